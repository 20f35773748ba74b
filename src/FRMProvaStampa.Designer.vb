<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMProvaStampa
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue  richiesta da Progettazione Windows Form
    'Pu essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PPCProvaStampa = New System.Windows.Forms.PrintPreviewControl()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PPCProvaStampa
        '
        Me.PPCProvaStampa.Location = New System.Drawing.Point(110, 34)
        Me.PPCProvaStampa.Name = "PPCProvaStampa"
        Me.PPCProvaStampa.Size = New System.Drawing.Size(392, 408)
        Me.PPCProvaStampa.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Location = New System.Drawing.Point(18, 37)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(72, 27)
        Me.CmdChiudi.TabIndex = 1
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = True
        '
        'FRMProvaStampa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 469)
        Me.Controls.Add(Me.CmdChiudi)
        Me.Controls.Add(Me.PPCProvaStampa)
        Me.Name = "FRMProvaStampa"
        Me.Text = "FRMProvaStampa"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PPCProvaStampa As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
End Class
