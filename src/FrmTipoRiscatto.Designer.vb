<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTipoRiscatto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdRiscatto8297 = New System.Windows.Forms.Button()
        Me.CmdRiscattoDal97 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 30)
        Me.Panel1.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Location = New System.Drawing.Point(279, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(99, 28)
        Me.CmdChiudi.TabIndex = 2
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CmdRiscatto8297
        '
        Me.CmdRiscatto8297.Location = New System.Drawing.Point(20, 45)
        Me.CmdRiscatto8297.Name = "CmdRiscatto8297"
        Me.CmdRiscatto8297.Size = New System.Drawing.Size(340, 32)
        Me.CmdRiscatto8297.TabIndex = 0
        Me.CmdRiscatto8297.Text = "Domanda presentata prima del luglio 1997"
        Me.CmdRiscatto8297.UseVisualStyleBackColor = True
        '
        'CmdRiscattoDal97
        '
        Me.CmdRiscattoDal97.Location = New System.Drawing.Point(20, 87)
        Me.CmdRiscattoDal97.Name = "CmdRiscattoDal97"
        Me.CmdRiscattoDal97.Size = New System.Drawing.Size(340, 32)
        Me.CmdRiscattoDal97.TabIndex = 1
        Me.CmdRiscattoDal97.Text = "Domanda presentata dal luglio 1997"
        Me.CmdRiscattoDal97.UseVisualStyleBackColor = True
        '
        'FrmTipoRiscatto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 135)
        Me.Controls.Add(Me.CmdRiscattoDal97)
        Me.Controls.Add(Me.CmdRiscatto8297)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTipoRiscatto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riscatto Laurea - Tipo di Calcolo"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdRiscatto8297 As System.Windows.Forms.Button
    Friend WithEvents CmdRiscattoDal97 As System.Windows.Forms.Button
End Class
