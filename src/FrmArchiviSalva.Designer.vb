<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviSalva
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmArchiviSalva))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdConsole = New System.Windows.Forms.Button()
        Me.CmdScegli = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdRipristina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdAprefile = New System.Windows.Forms.FolderBrowserDialog()
        Me.CercaCartella = New System.DirectoryServices.DirectorySearcher()
        Me.GrdAnagrafe = New System.Windows.Forms.DataGridView()
        Me.CodiceLavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataNascita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sesso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdvAnagrafe = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripFiltroDipende = New System.Windows.Forms.ToolStripTextBox()
        Me.TSNomeTabellaRipristinata = New System.Windows.Forms.ToolStripTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdAnagrafe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdvAnagrafe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdvAnagrafe.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdConsole)
        Me.Panel1.Controls.Add(Me.CmdScegli)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdRipristina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(633, 28)
        Me.Panel1.TabIndex = 3
        Me.Panel1.TabStop = True
        '
        'CmdConsole
        '
        Me.CmdConsole.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdConsole.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdConsole.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdConsole.Enabled = False
        Me.CmdConsole.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdConsole.ForeColor = System.Drawing.Color.Black
        Me.CmdConsole.Location = New System.Drawing.Point(225, 0)
        Me.CmdConsole.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdConsole.Name = "CmdConsole"
        Me.CmdConsole.Size = New System.Drawing.Size(70, 26)
        Me.CmdConsole.TabIndex = 8
        Me.CmdConsole.Text = "&Console"
        Me.CmdConsole.UseVisualStyleBackColor = False
        Me.CmdConsole.Visible = False
        '
        'CmdScegli
        '
        Me.CmdScegli.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdScegli.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdScegli.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdScegli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdScegli.ForeColor = System.Drawing.Color.Black
        Me.CmdScegli.Location = New System.Drawing.Point(155, 0)
        Me.CmdScegli.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdScegli.Name = "CmdScegli"
        Me.CmdScegli.Size = New System.Drawing.Size(70, 26)
        Me.CmdScegli.TabIndex = 7
        Me.CmdScegli.Text = "&Scegli"
        Me.CmdScegli.UseVisualStyleBackColor = False
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Enabled = False
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(85, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(70, 26)
        Me.CmdSalva.TabIndex = 6
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdRipristina
        '
        Me.CmdRipristina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdRipristina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdRipristina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdRipristina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRipristina.ForeColor = System.Drawing.Color.Black
        Me.CmdRipristina.Location = New System.Drawing.Point(0, 0)
        Me.CmdRipristina.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdRipristina.Name = "CmdRipristina"
        Me.CmdRipristina.Size = New System.Drawing.Size(85, 26)
        Me.CmdRipristina.TabIndex = 5
        Me.CmdRipristina.Text = "&Ripristina"
        Me.CmdRipristina.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 38)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(735, 60)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(529, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(102, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CercaCartella
        '
        Me.CercaCartella.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.CercaCartella.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.CercaCartella.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'GrdAnagrafe
        '
        Me.GrdAnagrafe.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdAnagrafe.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdAnagrafe.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdAnagrafe.ColumnHeadersHeight = 35
        Me.GrdAnagrafe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceLavoratore, Me.Cognome, Me.Column2, Me.DataNascita, Me.Sesso})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdAnagrafe.DefaultCellStyle = DataGridViewCellStyle4
        Me.GrdAnagrafe.Location = New System.Drawing.Point(4, 42)
        Me.GrdAnagrafe.Name = "GrdAnagrafe"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdAnagrafe.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GrdAnagrafe.Size = New System.Drawing.Size(623, 357)
        Me.GrdAnagrafe.TabIndex = 4
        '
        'CodiceLavoratore
        '
        Me.CodiceLavoratore.DataPropertyName = "CodiceLavoratore"
        Me.CodiceLavoratore.HeaderText = "Codice"
        Me.CodiceLavoratore.Name = "CodiceLavoratore"
        '
        'Cognome
        '
        Me.Cognome.DataPropertyName = "Cognome"
        Me.Cognome.HeaderText = "Cognome"
        Me.Cognome.Name = "Cognome"
        Me.Cognome.Width = 150
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Nome"
        Me.Column2.HeaderText = "Nome"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'DataNascita
        '
        Me.DataNascita.DataPropertyName = "DataNascita"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataNascita.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataNascita.HeaderText = "Data Nascita"
        Me.DataNascita.Name = "DataNascita"
        '
        'Sesso
        '
        Me.Sesso.DataPropertyName = "Sesso"
        Me.Sesso.HeaderText = "Sesso"
        Me.Sesso.Name = "Sesso"
        Me.Sesso.Width = 50
        '
        'BdvAnagrafe
        '
        Me.BdvAnagrafe.AddNewItem = Me.ToolStripButton1
        Me.BdvAnagrafe.CountItem = Me.ToolStripLabel1
        Me.BdvAnagrafe.DeleteItem = Me.ToolStripButton2
        Me.BdvAnagrafe.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdvAnagrafe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripFiltroDipende, Me.TSNomeTabellaRipristinata})
        Me.BdvAnagrafe.Location = New System.Drawing.Point(0, 413)
        Me.BdvAnagrafe.MoveFirstItem = Me.ToolStripButton3
        Me.BdvAnagrafe.MoveLastItem = Me.ToolStripButton6
        Me.BdvAnagrafe.MoveNextItem = Me.ToolStripButton5
        Me.BdvAnagrafe.MovePreviousItem = Me.ToolStripButton4
        Me.BdvAnagrafe.Name = "BdvAnagrafe"
        Me.BdvAnagrafe.PositionItem = Me.ToolStripTextBox1
        Me.BdvAnagrafe.Size = New System.Drawing.Size(633, 25)
        Me.BdvAnagrafe.TabIndex = 10
        Me.BdvAnagrafe.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Aggiungi nuovo"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel1.Text = "di {0}"
        Me.ToolStripLabel1.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Elimina"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Sposta in prima posizione"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Sposta indietro"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Posizione"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Sposta avanti"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripFiltroDipende
        '
        Me.ToolStripFiltroDipende.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripFiltroDipende.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripFiltroDipende.Name = "ToolStripFiltroDipende"
        Me.ToolStripFiltroDipende.Size = New System.Drawing.Size(150, 25)
        '
        'TSNomeTabellaRipristinata
        '
        Me.TSNomeTabellaRipristinata.Name = "TSNomeTabellaRipristinata"
        Me.TSNomeTabellaRipristinata.Size = New System.Drawing.Size(150, 25)
        '
        'FrmArchiviSalva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(633, 438)
        Me.Controls.Add(Me.BdvAnagrafe)
        Me.Controls.Add(Me.GrdAnagrafe)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmArchiviSalva"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivi Ripristina"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdAnagrafe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdvAnagrafe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdvAnagrafe.ResumeLayout(False)
        Me.BdvAnagrafe.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdRipristina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdAprefile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CercaCartella As System.DirectoryServices.DirectorySearcher
    Friend WithEvents GrdAnagrafe As System.Windows.Forms.DataGridView
    Friend WithEvents CodiceLavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataNascita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sesso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdScegli As System.Windows.Forms.Button
    Friend WithEvents CmdConsole As System.Windows.Forms.Button
    Friend WithEvents BdvAnagrafe As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripFiltroDipende As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TSNomeTabellaRipristinata As System.Windows.Forms.ToolStripTextBox
End Class
