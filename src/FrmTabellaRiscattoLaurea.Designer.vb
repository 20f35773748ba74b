<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabellaRiscattoLaurea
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
        Me.GrdRiscattoLaurea = New System.Windows.Forms.DataGridView()
        Me.CodiceNorma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniUtiliPensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percentuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdRiscattoLaurea, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Size = New System.Drawing.Size(440, 26)
        Me.Panel1.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.Location = New System.Drawing.Point(326, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(112, 24)
        Me.CmdChiudi.TabIndex = 1
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdRiscattoLaurea
        '
        Me.GrdRiscattoLaurea.AllowUserToAddRows = False
        Me.GrdRiscattoLaurea.AllowUserToDeleteRows = False
        Me.GrdRiscattoLaurea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRiscattoLaurea.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceNorma, Me.Eta, Me.AnniUtiliPensione, Me.Percentuale})
        Me.GrdRiscattoLaurea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdRiscattoLaurea.Location = New System.Drawing.Point(0, 26)
        Me.GrdRiscattoLaurea.Name = "GrdRiscattoLaurea"
        Me.GrdRiscattoLaurea.ReadOnly = True
        Me.GrdRiscattoLaurea.RowHeadersVisible = False
        Me.GrdRiscattoLaurea.Size = New System.Drawing.Size(440, 574)
        Me.GrdRiscattoLaurea.TabIndex = 2
        '
        'CodiceNorma
        '
        Me.CodiceNorma.DataPropertyName = "CodiceNorma"
        Me.CodiceNorma.HeaderText = "Norma"
        Me.CodiceNorma.Name = "CodiceNorma"
        '
        'Eta
        '
        Me.Eta.DataPropertyName = "Eta"
        Me.Eta.HeaderText = "Età"
        Me.Eta.Name = "Eta"
        '
        'AnniUtiliPensione
        '
        Me.AnniUtiliPensione.DataPropertyName = "AnniUtiliPensione"
        Me.AnniUtiliPensione.HeaderText = "Anni Utili Pensione"
        Me.AnniUtiliPensione.Name = "AnniUtiliPensione"
        '
        'Percentuale
        '
        Me.Percentuale.DataPropertyName = "Percentuale"
        Me.Percentuale.HeaderText = "Percentuale"
        Me.Percentuale.Name = "Percentuale"
        '
        'FrmTabellaRiscattoLaurea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 600)
        Me.Controls.Add(Me.GrdRiscattoLaurea)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTabellaRiscattoLaurea"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Percentuali Riscatto Laurea"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdRiscattoLaurea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdRiscattoLaurea As System.Windows.Forms.DataGridView
    Friend WithEvents CodiceNorma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniUtiliPensione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percentuale As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
