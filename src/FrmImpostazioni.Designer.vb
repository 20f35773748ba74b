<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImpostazioni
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
        Me.EtiComuni = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EtiCartellaArchivi = New System.Windows.Forms.Label()
        Me.CmdCambiaCartellaArchivi = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiArchiviIrpef = New System.Windows.Forms.Label()
        Me.CmdCambiaIrpef = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiArchiviDipende = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdCambiaDipende = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.EtiArchiviStipendi = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCambiaStipendi = New System.Windows.Forms.Button()
        Me.GrdArchivi = New System.Windows.Forms.DataGridView()
        Me.TrovaCartellaFF = New System.Windows.Forms.FolderBrowserDialog()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomiStringhe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdArchivi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EtiComuni
        '
        Me.EtiComuni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiComuni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiComuni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiComuni.Location = New System.Drawing.Point(63, 175)
        Me.EtiComuni.Name = "EtiComuni"
        Me.EtiComuni.Size = New System.Drawing.Size(515, 26)
        Me.EtiComuni.TabIndex = 34
        Me.EtiComuni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(583, 175)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(71, 26)
        Me.Button3.TabIndex = 33
        Me.Button3.Text = "Cambia"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 180)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Comuni"
        '
        'EtiCartellaArchivi
        '
        Me.EtiCartellaArchivi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiCartellaArchivi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCartellaArchivi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiCartellaArchivi.Location = New System.Drawing.Point(63, 145)
        Me.EtiCartellaArchivi.Name = "EtiCartellaArchivi"
        Me.EtiCartellaArchivi.Size = New System.Drawing.Size(515, 26)
        Me.EtiCartellaArchivi.TabIndex = 31
        Me.EtiCartellaArchivi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmdCambiaCartellaArchivi
        '
        Me.CmdCambiaCartellaArchivi.Enabled = False
        Me.CmdCambiaCartellaArchivi.Location = New System.Drawing.Point(583, 145)
        Me.CmdCambiaCartellaArchivi.Name = "CmdCambiaCartellaArchivi"
        Me.CmdCambiaCartellaArchivi.Size = New System.Drawing.Size(71, 26)
        Me.CmdCambiaCartellaArchivi.TabIndex = 30
        Me.CmdCambiaCartellaArchivi.Text = "Cambia"
        Me.CmdCambiaCartellaArchivi.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Cartella"
        '
        'EtiArchiviIrpef
        '
        Me.EtiArchiviIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiArchiviIrpef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiArchiviIrpef.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiArchiviIrpef.Location = New System.Drawing.Point(63, 115)
        Me.EtiArchiviIrpef.Name = "EtiArchiviIrpef"
        Me.EtiArchiviIrpef.Size = New System.Drawing.Size(515, 26)
        Me.EtiArchiviIrpef.TabIndex = 28
        Me.EtiArchiviIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmdCambiaIrpef
        '
        Me.CmdCambiaIrpef.Location = New System.Drawing.Point(583, 115)
        Me.CmdCambiaIrpef.Name = "CmdCambiaIrpef"
        Me.CmdCambiaIrpef.Size = New System.Drawing.Size(71, 26)
        Me.CmdCambiaIrpef.TabIndex = 27
        Me.CmdCambiaIrpef.Text = "Cambia"
        Me.CmdCambiaIrpef.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Irpef"
        '
        'EtiArchiviDipende
        '
        Me.EtiArchiviDipende.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiArchiviDipende.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiArchiviDipende.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiArchiviDipende.Location = New System.Drawing.Point(63, 85)
        Me.EtiArchiviDipende.Name = "EtiArchiviDipende"
        Me.EtiArchiviDipende.Size = New System.Drawing.Size(515, 26)
        Me.EtiArchiviDipende.TabIndex = 25
        Me.EtiArchiviDipende.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Archivi "
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(592, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(75, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CmdCambiaDipende
        '
        Me.CmdCambiaDipende.Location = New System.Drawing.Point(583, 85)
        Me.CmdCambiaDipende.Name = "CmdCambiaDipende"
        Me.CmdCambiaDipende.Size = New System.Drawing.Size(71, 26)
        Me.CmdCambiaDipende.TabIndex = 24
        Me.CmdCambiaDipende.Text = "Cambia"
        Me.CmdCambiaDipende.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(671, 30)
        Me.Panel1.TabIndex = 22
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(75, 26)
        Me.CmdSalva.TabIndex = 1
        Me.CmdSalva.Text = "Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        Me.CmdSalva.Visible = False
        '
        'EtiArchiviStipendi
        '
        Me.EtiArchiviStipendi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiArchiviStipendi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiArchiviStipendi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiArchiviStipendi.Location = New System.Drawing.Point(63, 55)
        Me.EtiArchiviStipendi.Name = "EtiArchiviStipendi"
        Me.EtiArchiviStipendi.Size = New System.Drawing.Size(515, 26)
        Me.EtiArchiviStipendi.TabIndex = 21
        Me.EtiArchiviStipendi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Stipendi"
        '
        'CmdCambiaStipendi
        '
        Me.CmdCambiaStipendi.Location = New System.Drawing.Point(583, 55)
        Me.CmdCambiaStipendi.Name = "CmdCambiaStipendi"
        Me.CmdCambiaStipendi.Size = New System.Drawing.Size(71, 26)
        Me.CmdCambiaStipendi.TabIndex = 19
        Me.CmdCambiaStipendi.Text = "Cambia"
        Me.CmdCambiaStipendi.UseVisualStyleBackColor = True
        '
        'GrdArchivi
        '
        Me.GrdArchivi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdArchivi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nome, Me.NomiStringhe, Me.Tipo, Me.Dati})
        Me.GrdArchivi.Location = New System.Drawing.Point(13, 232)
        Me.GrdArchivi.Name = "GrdArchivi"
        Me.GrdArchivi.Size = New System.Drawing.Size(641, 194)
        Me.GrdArchivi.TabIndex = 35
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.FillWeight = 50.0!
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        Me.Nome.Width = 80
        '
        'NomiStringhe
        '
        Me.NomiStringhe.DataPropertyName = "NOmiStringhe"
        Me.NomiStringhe.FillWeight = 200.0!
        Me.NomiStringhe.HeaderText = "Stringa"
        Me.NomiStringhe.Name = "NomiStringhe"
        '
        'Tipo
        '
        Me.Tipo.DataPropertyName = "Tipo"
        Me.Tipo.FillWeight = 200.0!
        Me.Tipo.HeaderText = "Tipo"
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Width = 50
        '
        'Dati
        '
        Me.Dati.DataPropertyName = "dati"
        Me.Dati.HeaderText = "Dati"
        Me.Dati.Name = "Dati"
        Me.Dati.Width = 350
        '
        'FrmImpostazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 438)
        Me.Controls.Add(Me.GrdArchivi)
        Me.Controls.Add(Me.EtiComuni)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.EtiCartellaArchivi)
        Me.Controls.Add(Me.CmdCambiaCartellaArchivi)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.EtiArchiviIrpef)
        Me.Controls.Add(Me.CmdCambiaIrpef)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EtiArchiviDipende)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CmdCambiaDipende)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EtiArchiviStipendi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCambiaStipendi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmImpostazioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmImpostazioni"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdArchivi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EtiComuni As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EtiCartellaArchivi As System.Windows.Forms.Label
    Friend WithEvents CmdCambiaCartellaArchivi As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EtiArchiviIrpef As System.Windows.Forms.Label
    Friend WithEvents CmdCambiaIrpef As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EtiArchiviDipende As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdCambiaDipende As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EtiArchiviStipendi As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdCambiaStipendi As System.Windows.Forms.Button
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents GrdArchivi As System.Windows.Forms.DataGridView
    Friend WithEvents TrovaCartellaFF As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomiStringhe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dati As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
