<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabelleReversibilità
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.CmdNuov = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab01 = New System.Windows.Forms.TabPage()
        Me.GrdMisuraPensioneSuperstiti = New System.Windows.Forms.DataGridView()
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Beneficiari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percentuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab02 = New System.Windows.Forms.TabPage()
        Me.GrdRiduzionePensioneSuperstiti = New System.Windows.Forms.DataGridView()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.da = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.finoa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.impda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.impfinoa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.percntuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab03 = New System.Windows.Forms.TabPage()
        Me.GrdPensioneMinima = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoMensile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoAnnuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab01.SuspendLayout()
        CType(Me.GrdMisuraPensioneSuperstiti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab02.SuspendLayout()
        CType(Me.GrdRiduzionePensioneSuperstiti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab03.SuspendLayout()
        CType(Me.GrdPensioneMinima, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdElimina
        '
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.Location = New System.Drawing.Point(210, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(105, 32)
        Me.CmdElimina.TabIndex = 3
        Me.CmdElimina.Text = "&Elimina"
        '
        'CmdNuov
        '
        Me.CmdNuov.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuov.Location = New System.Drawing.Point(315, 0)
        Me.CmdNuov.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdNuov.Name = "CmdNuov"
        Me.CmdNuov.Size = New System.Drawing.Size(105, 32)
        Me.CmdNuov.TabIndex = 2
        Me.CmdNuov.Text = "&Nuovo"
        '
        'CmdSalva
        '
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(105, 32)
        Me.CmdSalva.TabIndex = 1
        Me.CmdSalva.Text = "&Salva"
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.Location = New System.Drawing.Point(503, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(105, 32)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CmdChiudi)
        Me.Panel2.Controls.Add(Me.CmdNuov)
        Me.Panel2.Controls.Add(Me.CmdElimina)
        Me.Panel2.Controls.Add(Me.CmdStampa)
        Me.Panel2.Controls.Add(Me.CmdSalva)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(610, 34)
        Me.Panel2.TabIndex = 47
        Me.Panel2.TabStop = True
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Enabled = False
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(105, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(105, 32)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(4, 47)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 74)
        Me.Panel3.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab01)
        Me.TabControl1.Controls.Add(Me.Tab02)
        Me.TabControl1.Controls.Add(Me.Tab03)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(48, 54)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 387)
        Me.TabControl1.TabIndex = 48
        '
        'Tab01
        '
        Me.Tab01.Controls.Add(Me.GrdMisuraPensioneSuperstiti)
        Me.Tab01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab01.Location = New System.Drawing.Point(4, 24)
        Me.Tab01.Name = "Tab01"
        Me.Tab01.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab01.Size = New System.Drawing.Size(528, 359)
        Me.Tab01.TabIndex = 0
        Me.Tab01.Text = "Misura Pensione Superstiti"
        Me.Tab01.UseVisualStyleBackColor = True
        '
        'GrdMisuraPensioneSuperstiti
        '
        Me.GrdMisuraPensioneSuperstiti.AllowUserToAddRows = False
        Me.GrdMisuraPensioneSuperstiti.AllowUserToDeleteRows = False
        Me.GrdMisuraPensioneSuperstiti.AllowUserToOrderColumns = True
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdMisuraPensioneSuperstiti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdMisuraPensioneSuperstiti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GrdMisuraPensioneSuperstiti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdMisuraPensioneSuperstiti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codice, Me.Beneficiari, Me.Percentuale})
        Me.GrdMisuraPensioneSuperstiti.Location = New System.Drawing.Point(3, 16)
        Me.GrdMisuraPensioneSuperstiti.Name = "GrdMisuraPensioneSuperstiti"
        Me.GrdMisuraPensioneSuperstiti.Size = New System.Drawing.Size(482, 320)
        Me.GrdMisuraPensioneSuperstiti.TabIndex = 0
        '
        'Codice
        '
        Me.Codice.DataPropertyName = "Codice"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Codice.DefaultCellStyle = DataGridViewCellStyle10
        Me.Codice.HeaderText = "Codice"
        Me.Codice.Name = "Codice"
        Me.Codice.Width = 50
        '
        'Beneficiari
        '
        Me.Beneficiari.DataPropertyName = "Beneficiari"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Beneficiari.DefaultCellStyle = DataGridViewCellStyle11
        Me.Beneficiari.HeaderText = "Beneficiari"
        Me.Beneficiari.Name = "Beneficiari"
        Me.Beneficiari.Width = 250
        '
        'Percentuale
        '
        Me.Percentuale.DataPropertyName = "Percentuale"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Percentuale.DefaultCellStyle = DataGridViewCellStyle12
        Me.Percentuale.HeaderText = "Percent."
        Me.Percentuale.Name = "Percentuale"
        Me.Percentuale.Width = 60
        '
        'Tab02
        '
        Me.Tab02.Controls.Add(Me.GrdRiduzionePensioneSuperstiti)
        Me.Tab02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab02.Location = New System.Drawing.Point(4, 24)
        Me.Tab02.Name = "Tab02"
        Me.Tab02.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab02.Size = New System.Drawing.Size(528, 359)
        Me.Tab02.TabIndex = 1
        Me.Tab02.Text = "Riduzione Pensione Superstiti"
        Me.Tab02.UseVisualStyleBackColor = True
        '
        'GrdRiduzionePensioneSuperstiti
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdRiduzionePensioneSuperstiti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRiduzionePensioneSuperstiti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdRiduzionePensioneSuperstiti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRiduzionePensioneSuperstiti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.da, Me.finoa, Me.impda, Me.impfinoa, Me.percntuale})
        Me.GrdRiduzionePensioneSuperstiti.Location = New System.Drawing.Point(7, 18)
        Me.GrdRiduzionePensioneSuperstiti.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdRiduzionePensioneSuperstiti.Name = "GrdRiduzionePensioneSuperstiti"
        Me.GrdRiduzionePensioneSuperstiti.RowHeadersWidth = 20
        Me.GrdRiduzionePensioneSuperstiti.Size = New System.Drawing.Size(491, 323)
        Me.GrdRiduzionePensioneSuperstiti.TabIndex = 1
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "anno"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 40
        '
        'da
        '
        Me.da.DataPropertyName = "da"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.da.DefaultCellStyle = DataGridViewCellStyle8
        Me.da.HeaderText = "da"
        Me.da.Name = "da"
        Me.da.Width = 60
        '
        'finoa
        '
        Me.finoa.DataPropertyName = "finoa"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.finoa.DefaultCellStyle = DataGridViewCellStyle5
        Me.finoa.HeaderText = "finoa"
        Me.finoa.Name = "finoa"
        Me.finoa.Width = 60
        '
        'impda
        '
        Me.impda.DataPropertyName = "impda"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.impda.DefaultCellStyle = DataGridViewCellStyle6
        Me.impda.HeaderText = "imp da"
        Me.impda.Name = "impda"
        Me.impda.Width = 90
        '
        'impfinoa
        '
        Me.impfinoa.DataPropertyName = "impfinoa"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.impfinoa.DefaultCellStyle = DataGridViewCellStyle7
        Me.impfinoa.HeaderText = "imp fino a"
        Me.impfinoa.Name = "impfinoa"
        Me.impfinoa.Width = 90
        '
        'percntuale
        '
        Me.percntuale.DataPropertyName = "percentuale"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.percntuale.DefaultCellStyle = DataGridViewCellStyle4
        Me.percntuale.HeaderText = "Percent."
        Me.percntuale.Name = "percntuale"
        Me.percntuale.Width = 60
        '
        'Tab03
        '
        Me.Tab03.Controls.Add(Me.GrdPensioneMinima)
        Me.Tab03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab03.Location = New System.Drawing.Point(4, 24)
        Me.Tab03.Name = "Tab03"
        Me.Tab03.Size = New System.Drawing.Size(528, 359)
        Me.Tab03.TabIndex = 2
        Me.Tab03.Text = "Pensione Minima"
        Me.Tab03.UseVisualStyleBackColor = True
        '
        'GrdPensioneMinima
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdPensioneMinima.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdPensioneMinima.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GrdPensioneMinima.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPensioneMinima.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.ImportoMensile, Me.ImportoAnnuale})
        Me.GrdPensioneMinima.Location = New System.Drawing.Point(19, 18)
        Me.GrdPensioneMinima.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdPensioneMinima.Name = "GrdPensioneMinima"
        Me.GrdPensioneMinima.RowHeadersWidth = 20
        Me.GrdPensioneMinima.Size = New System.Drawing.Size(467, 323)
        Me.GrdPensioneMinima.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "anno"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn1.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'ImportoMensile
        '
        Me.ImportoMensile.DataPropertyName = "ImportoMensile"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.ImportoMensile.DefaultCellStyle = DataGridViewCellStyle16
        Me.ImportoMensile.HeaderText = "ImportoMensile"
        Me.ImportoMensile.Name = "ImportoMensile"
        '
        'ImportoAnnuale
        '
        Me.ImportoAnnuale.DataPropertyName = "ImportoAnnuale"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.ImportoAnnuale.DefaultCellStyle = DataGridViewCellStyle17
        Me.ImportoAnnuale.HeaderText = "ImportoAnnuale"
        Me.ImportoAnnuale.Name = "ImportoAnnuale"
        '
        'FrmTabelleReversibilità
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 453)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmTabelleReversibilità"
        Me.Text = "Tabelle Reversibilità"
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab01.ResumeLayout(False)
        CType(Me.GrdMisuraPensioneSuperstiti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab02.ResumeLayout(False)
        CType(Me.GrdRiduzionePensioneSuperstiti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab03.ResumeLayout(False)
        CType(Me.GrdPensioneMinima, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents CmdNuov As System.Windows.Forms.Button
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab01 As System.Windows.Forms.TabPage
    Friend WithEvents Tab02 As System.Windows.Forms.TabPage
    Friend WithEvents Tab03 As System.Windows.Forms.TabPage
    Friend WithEvents GrdMisuraPensioneSuperstiti As System.Windows.Forms.DataGridView
    Friend WithEvents GrdRiduzionePensioneSuperstiti As System.Windows.Forms.DataGridView
    Friend WithEvents GrdPensioneMinima As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoMensile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoAnnuale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Beneficiari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percentuale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents da As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents finoa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents impda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents impfinoa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents percntuale As System.Windows.Forms.DataGridViewTextBoxColumn


End Class
