Partial Class FrmInquadramento96
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdDatiInizialiCarriera = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMesiFunzione = New System.Windows.Forms.TextBox()
        Me.TxtAnniFunzione = New System.Windows.Forms.TextBox()
        Me.TxtMesiEconomici = New System.Windows.Forms.TextBox()
        Me.EtiCodiceMotivazione = New System.Windows.Forms.Label()
        Me.TxtAnniEconomici = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtMesiGiuridici = New System.Windows.Forms.TextBox()
        Me.TxtAnniGiuridici = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbTipoMansione = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EtiAnniGiuridEcon = New System.Windows.Forms.Label()
        Me.EtiAnniComplessivi = New System.Windows.Forms.Label()
        Me.EtiAnniSoloEcon = New System.Windows.Forms.Label()
        Me.EtiMesiGiuridEcon = New System.Windows.Forms.Label()
        Me.EtiMesiComplessivi = New System.Windows.Forms.Label()
        Me.EtiMesiSoloEcon = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.EtiMesiComplessivi97 = New System.Windows.Forms.Label()
        Me.EtiMesiComplessivi96 = New System.Windows.Forms.Label()
        Me.EtiMesiMaturati97 = New System.Windows.Forms.Label()
        Me.EtiMesiMaturati96 = New System.Windows.Forms.Label()
        Me.EtiAdpersonaMensile = New System.Windows.Forms.Label()
        Me.EtiRateo96Mensile = New System.Windows.Forms.Label()
        Me.EtiRateo96 = New System.Windows.Forms.Label()
        Me.EtiRateo97 = New System.Windows.Forms.Label()
        Me.EtiAdpersona = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.EtiRateo97Mensile = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.EtistipTot95 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.EtiAumeni95 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.EtistipTot96 = New System.Windows.Forms.Label()
        Me.EtiFunz95 = New System.Windows.Forms.Label()
        Me.EtiIncremento96 = New System.Windows.Forms.Label()
        Me.EtiIncremento97 = New System.Windows.Forms.Label()
        Me.EtiStip96 = New System.Windows.Forms.Label()
        Me.EtiStip95 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Etioreaggiornamento = New System.Windows.Forms.Label()
        Me.Etiprossimocambio = New System.Windows.Forms.Label()
        Me.EtiClasseSuccessiva = New System.Windows.Forms.Label()
        Me.Etiannimancanti = New System.Windows.Forms.Label()
        Me.Etianninellaclasse = New System.Windows.Forms.Label()
        Me.Eticlasse96 = New System.Windows.Forms.Label()
        Me.EtiPosiz95 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Etianni95 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdDatiInizialiCarriera)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 30)
        Me.Panel1.TabIndex = 6
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(330, 0)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 26)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.ForeColor = System.Drawing.Color.Black
        Me.CmdInserisci.Location = New System.Drawing.Point(220, 0)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(110, 26)
        Me.CmdInserisci.TabIndex = 2
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(110, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(110, 26)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdDatiInizialiCarriera
        '
        Me.CmdDatiInizialiCarriera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdDatiInizialiCarriera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdDatiInizialiCarriera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDatiInizialiCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDatiInizialiCarriera.ForeColor = System.Drawing.Color.Black
        Me.CmdDatiInizialiCarriera.Location = New System.Drawing.Point(0, 0)
        Me.CmdDatiInizialiCarriera.Name = "CmdDatiInizialiCarriera"
        Me.CmdDatiInizialiCarriera.Size = New System.Drawing.Size(110, 26)
        Me.CmdDatiInizialiCarriera.TabIndex = 1
        Me.CmdDatiInizialiCarriera.Text = "Dati Iniziali"
        Me.CmdDatiInizialiCarriera.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(507, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(111, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtMesiFunzione)
        Me.GroupBox2.Controls.Add(Me.TxtAnniFunzione)
        Me.GroupBox2.Controls.Add(Me.TxtMesiEconomici)
        Me.GroupBox2.Controls.Add(Me.EtiCodiceMotivazione)
        Me.GroupBox2.Controls.Add(Me.TxtAnniEconomici)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TxtMesiGiuridici)
        Me.GroupBox2.Controls.Add(Me.TxtAnniGiuridici)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CmbTipoMansione)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(5, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(610, 115)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(325, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 22)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Anzianità"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(525, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 22)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "AA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(565, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 22)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "MM"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtMesiFunzione
        '
        Me.TxtMesiFunzione.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiFunzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiFunzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiFunzione.ForeColor = System.Drawing.Color.White
        Me.TxtMesiFunzione.Location = New System.Drawing.Point(565, 85)
        Me.TxtMesiFunzione.MaxLength = 15
        Me.TxtMesiFunzione.Name = "TxtMesiFunzione"
        Me.TxtMesiFunzione.Size = New System.Drawing.Size(35, 22)
        Me.TxtMesiFunzione.TabIndex = 6
        Me.TxtMesiFunzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniFunzione
        '
        Me.TxtAnniFunzione.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniFunzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniFunzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniFunzione.ForeColor = System.Drawing.Color.White
        Me.TxtAnniFunzione.Location = New System.Drawing.Point(525, 85)
        Me.TxtAnniFunzione.MaxLength = 15
        Me.TxtAnniFunzione.Name = "TxtAnniFunzione"
        Me.TxtAnniFunzione.Size = New System.Drawing.Size(35, 22)
        Me.TxtAnniFunzione.TabIndex = 5
        Me.TxtAnniFunzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiEconomici
        '
        Me.TxtMesiEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtMesiEconomici.Location = New System.Drawing.Point(565, 60)
        Me.TxtMesiEconomici.MaxLength = 15
        Me.TxtMesiEconomici.Name = "TxtMesiEconomici"
        Me.TxtMesiEconomici.Size = New System.Drawing.Size(35, 22)
        Me.TxtMesiEconomici.TabIndex = 4
        Me.TxtMesiEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiCodiceMotivazione
        '
        Me.EtiCodiceMotivazione.BackColor = System.Drawing.Color.Transparent
        Me.EtiCodiceMotivazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCodiceMotivazione.Location = New System.Drawing.Point(10, 65)
        Me.EtiCodiceMotivazione.Name = "EtiCodiceMotivazione"
        Me.EtiCodiceMotivazione.Size = New System.Drawing.Size(300, 22)
        Me.EtiCodiceMotivazione.TabIndex = 37
        Me.EtiCodiceMotivazione.Text = "I dati da inserire sono quell posseduti a fine 1995"
        '
        'TxtAnniEconomici
        '
        Me.TxtAnniEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtAnniEconomici.Location = New System.Drawing.Point(525, 60)
        Me.TxtAnniEconomici.MaxLength = 15
        Me.TxtAnniEconomici.Name = "TxtAnniEconomici"
        Me.TxtAnniEconomici.Size = New System.Drawing.Size(35, 22)
        Me.TxtAnniEconomici.TabIndex = 3
        Me.TxtAnniEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(325, 85)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(195, 22)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Nella Funzione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMesiGiuridici
        '
        Me.TxtMesiGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtMesiGiuridici.Location = New System.Drawing.Point(565, 35)
        Me.TxtMesiGiuridici.MaxLength = 15
        Me.TxtMesiGiuridici.Name = "TxtMesiGiuridici"
        Me.TxtMesiGiuridici.Size = New System.Drawing.Size(35, 22)
        Me.TxtMesiGiuridici.TabIndex = 2
        Me.TxtMesiGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniGiuridici
        '
        Me.TxtAnniGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtAnniGiuridici.Location = New System.Drawing.Point(525, 35)
        Me.TxtAnniGiuridici.MaxLength = 15
        Me.TxtAnniGiuridici.Name = "TxtAnniGiuridici"
        Me.TxtAnniGiuridici.Size = New System.Drawing.Size(35, 22)
        Me.TxtAnniGiuridici.TabIndex = 1
        Me.TxtAnniGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 22)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Mansione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CmbTipoMansione
        '
        Me.CmbTipoMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbTipoMansione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbTipoMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbTipoMansione.DisplayMember = "CodicePensione"
        Me.CmbTipoMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoMansione.ForeColor = System.Drawing.Color.White
        Me.CmbTipoMansione.FormattingEnabled = True
        Me.CmbTipoMansione.Location = New System.Drawing.Point(10, 35)
        Me.CmbTipoMansione.Name = "CmbTipoMansione"
        Me.CmbTipoMansione.Size = New System.Drawing.Size(300, 24)
        Me.CmbTipoMansione.TabIndex = 0
        Me.CmbTipoMansione.ValueMember = "CodicePensione"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(325, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(195, 22)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Solo Economica"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(325, 35)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 22)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Giuridica ed economica"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(206, 20)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Anzianità al 31.12.1995"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.Location = New System.Drawing.Point(-2, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 18)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "giur + ec"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label9.Location = New System.Drawing.Point(68, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "solo ec."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.Location = New System.Drawing.Point(138, 20)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 18)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "completa"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniGiuridEcon
        '
        Me.EtiAnniGiuridEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniGiuridEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniGiuridEcon.Location = New System.Drawing.Point(-2, 58)
        Me.EtiAnniGiuridEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniGiuridEcon.Name = "EtiAnniGiuridEcon"
        Me.EtiAnniGiuridEcon.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniGiuridEcon.TabIndex = 36
        Me.EtiAnniGiuridEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniComplessivi
        '
        Me.EtiAnniComplessivi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniComplessivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniComplessivi.Location = New System.Drawing.Point(138, 58)
        Me.EtiAnniComplessivi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniComplessivi.Name = "EtiAnniComplessivi"
        Me.EtiAnniComplessivi.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniComplessivi.TabIndex = 37
        Me.EtiAnniComplessivi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniSoloEcon
        '
        Me.EtiAnniSoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniSoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniSoloEcon.Location = New System.Drawing.Point(68, 58)
        Me.EtiAnniSoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniSoloEcon.Name = "EtiAnniSoloEcon"
        Me.EtiAnniSoloEcon.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniSoloEcon.TabIndex = 38
        Me.EtiAnniSoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiGiuridEcon
        '
        Me.EtiMesiGiuridEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiGiuridEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiGiuridEcon.Location = New System.Drawing.Point(33, 58)
        Me.EtiMesiGiuridEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiGiuridEcon.Name = "EtiMesiGiuridEcon"
        Me.EtiMesiGiuridEcon.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiGiuridEcon.TabIndex = 39
        Me.EtiMesiGiuridEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiComplessivi
        '
        Me.EtiMesiComplessivi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiComplessivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiComplessivi.Location = New System.Drawing.Point(173, 58)
        Me.EtiMesiComplessivi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiComplessivi.Name = "EtiMesiComplessivi"
        Me.EtiMesiComplessivi.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiComplessivi.TabIndex = 40
        Me.EtiMesiComplessivi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiSoloEcon
        '
        Me.EtiMesiSoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiSoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiSoloEcon.Location = New System.Drawing.Point(103, 58)
        Me.EtiMesiSoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiSoloEcon.Name = "EtiMesiSoloEcon"
        Me.EtiMesiSoloEcon.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiSoloEcon.TabIndex = 41
        Me.EtiMesiSoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.EtiMesiComplessivi97)
        Me.GroupBox1.Controls.Add(Me.EtiMesiComplessivi96)
        Me.GroupBox1.Controls.Add(Me.EtiMesiMaturati97)
        Me.GroupBox1.Controls.Add(Me.EtiMesiMaturati96)
        Me.GroupBox1.Controls.Add(Me.EtiAdpersonaMensile)
        Me.GroupBox1.Controls.Add(Me.EtiRateo96Mensile)
        Me.GroupBox1.Controls.Add(Me.EtiRateo96)
        Me.GroupBox1.Controls.Add(Me.EtiRateo97)
        Me.GroupBox1.Controls.Add(Me.EtiAdpersona)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.EtiRateo97Mensile)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.EtistipTot95)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.EtiAumeni95)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.EtistipTot96)
        Me.GroupBox1.Controls.Add(Me.EtiFunz95)
        Me.GroupBox1.Controls.Add(Me.EtiIncremento96)
        Me.GroupBox1.Controls.Add(Me.EtiIncremento97)
        Me.GroupBox1.Controls.Add(Me.EtiStip96)
        Me.GroupBox1.Controls.Add(Me.EtiStip95)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Etioreaggiornamento)
        Me.GroupBox1.Controls.Add(Me.Etiprossimocambio)
        Me.GroupBox1.Controls.Add(Me.EtiClasseSuccessiva)
        Me.GroupBox1.Controls.Add(Me.Etiannimancanti)
        Me.GroupBox1.Controls.Add(Me.Etianninellaclasse)
        Me.GroupBox1.Controls.Add(Me.Eticlasse96)
        Me.GroupBox1.Controls.Add(Me.EtiPosiz95)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Etianni95)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(5, 145)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(613, 265)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inquadramento"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.EtiAnniSoloEcon)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.EtiMesiGiuridEcon)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.EtiAnniComplessivi)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.EtiMesiComplessivi)
        Me.Panel2.Controls.Add(Me.EtiAnniGiuridEcon)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.EtiMesiSoloEcon)
        Me.Panel2.Location = New System.Drawing.Point(10, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 80)
        Me.Panel2.TabIndex = 43
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(103, 38)
        Me.Label12.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 20)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "m"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(-2, 38)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 20)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "a"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(173, 38)
        Me.Label14.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 20)
        Me.Label14.TabIndex = 93
        Me.Label14.Text = "m"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(138, 38)
        Me.Label15.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 20)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "a"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(33, 38)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 20)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "m"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(68, 38)
        Me.Label17.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 20)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "a"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(225, 15)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(180, 20)
        Me.Label63.TabIndex = 88
        Me.Label63.Text = "Anzianità"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(270, 242)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(105, 20)
        Me.Label62.TabIndex = 87
        Me.Label62.Text = "2*0,75 / 12"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(270, 222)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(105, 20)
        Me.Label61.TabIndex = 86
        Me.Label61.Text = "2*0,75 / 18"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiComplessivi97
        '
        Me.EtiMesiComplessivi97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiComplessivi97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiComplessivi97.Location = New System.Drawing.Point(378, 242)
        Me.EtiMesiComplessivi97.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiComplessivi97.Name = "EtiMesiComplessivi97"
        Me.EtiMesiComplessivi97.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiComplessivi97.TabIndex = 85
        Me.EtiMesiComplessivi97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiComplessivi96
        '
        Me.EtiMesiComplessivi96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiComplessivi96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiComplessivi96.Location = New System.Drawing.Point(378, 222)
        Me.EtiMesiComplessivi96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiComplessivi96.Name = "EtiMesiComplessivi96"
        Me.EtiMesiComplessivi96.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiComplessivi96.TabIndex = 84
        Me.EtiMesiComplessivi96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiMaturati97
        '
        Me.EtiMesiMaturati97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiMaturati97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiMaturati97.Location = New System.Drawing.Point(230, 242)
        Me.EtiMesiMaturati97.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiMaturati97.Name = "EtiMesiMaturati97"
        Me.EtiMesiMaturati97.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiMaturati97.TabIndex = 83
        Me.EtiMesiMaturati97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiMaturati96
        '
        Me.EtiMesiMaturati96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiMaturati96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiMaturati96.Location = New System.Drawing.Point(230, 222)
        Me.EtiMesiMaturati96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiMaturati96.Name = "EtiMesiMaturati96"
        Me.EtiMesiMaturati96.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiMaturati96.TabIndex = 82
        Me.EtiMesiMaturati96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAdpersonaMensile
        '
        Me.EtiAdpersonaMensile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdpersonaMensile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdpersonaMensile.Location = New System.Drawing.Point(522, 195)
        Me.EtiAdpersonaMensile.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAdpersonaMensile.Name = "EtiAdpersonaMensile"
        Me.EtiAdpersonaMensile.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiAdpersonaMensile.Size = New System.Drawing.Size(82, 20)
        Me.EtiAdpersonaMensile.TabIndex = 81
        Me.EtiAdpersonaMensile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRateo96Mensile
        '
        Me.EtiRateo96Mensile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRateo96Mensile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRateo96Mensile.Location = New System.Drawing.Point(522, 222)
        Me.EtiRateo96Mensile.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRateo96Mensile.Name = "EtiRateo96Mensile"
        Me.EtiRateo96Mensile.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiRateo96Mensile.Size = New System.Drawing.Size(82, 20)
        Me.EtiRateo96Mensile.TabIndex = 80
        Me.EtiRateo96Mensile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRateo96
        '
        Me.EtiRateo96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRateo96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRateo96.Location = New System.Drawing.Point(420, 222)
        Me.EtiRateo96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRateo96.Name = "EtiRateo96"
        Me.EtiRateo96.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiRateo96.Size = New System.Drawing.Size(96, 20)
        Me.EtiRateo96.TabIndex = 79
        Me.EtiRateo96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRateo97
        '
        Me.EtiRateo97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRateo97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRateo97.Location = New System.Drawing.Point(420, 242)
        Me.EtiRateo97.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRateo97.Name = "EtiRateo97"
        Me.EtiRateo97.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiRateo97.Size = New System.Drawing.Size(96, 20)
        Me.EtiRateo97.TabIndex = 78
        Me.EtiRateo97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAdpersona
        '
        Me.EtiAdpersona.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdpersona.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdpersona.Location = New System.Drawing.Point(420, 195)
        Me.EtiAdpersona.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAdpersona.Name = "EtiAdpersona"
        Me.EtiAdpersona.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiAdpersona.Size = New System.Drawing.Size(96, 20)
        Me.EtiAdpersona.TabIndex = 77
        Me.EtiAdpersona.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(519, 135)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(87, 20)
        Me.Label50.TabIndex = 76
        Me.Label50.Text = "Mensile"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiRateo97Mensile
        '
        Me.EtiRateo97Mensile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRateo97Mensile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRateo97Mensile.Location = New System.Drawing.Point(522, 242)
        Me.EtiRateo97Mensile.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRateo97Mensile.Name = "EtiRateo97Mensile"
        Me.EtiRateo97Mensile.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiRateo97Mensile.Size = New System.Drawing.Size(82, 20)
        Me.EtiRateo97Mensile.TabIndex = 75
        Me.EtiRateo97Mensile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(417, 135)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(102, 20)
        Me.Label48.TabIndex = 74
        Me.Label48.Text = "Totale"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtistipTot95
        '
        Me.EtistipTot95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtistipTot95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtistipTot95.Location = New System.Drawing.Point(420, 155)
        Me.EtistipTot95.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtistipTot95.Name = "EtistipTot95"
        Me.EtistipTot95.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtistipTot95.Size = New System.Drawing.Size(96, 20)
        Me.EtistipTot95.TabIndex = 73
        Me.EtistipTot95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(325, 135)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(92, 20)
        Me.Label46.TabIndex = 72
        Me.Label46.Text = "Aumento"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAumeni95
        '
        Me.EtiAumeni95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAumeni95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAumeni95.Location = New System.Drawing.Point(325, 155)
        Me.EtiAumeni95.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAumeni95.Name = "EtiAumeni95"
        Me.EtiAumeni95.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiAumeni95.Size = New System.Drawing.Size(89, 20)
        Me.EtiAumeni95.TabIndex = 71
        Me.EtiAumeni95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(225, 135)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 20)
        Me.Label45.TabIndex = 70
        Me.Label45.Text = "Ind. Funzione"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtistipTot96
        '
        Me.EtistipTot96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtistipTot96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtistipTot96.Location = New System.Drawing.Point(420, 175)
        Me.EtistipTot96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtistipTot96.Name = "EtistipTot96"
        Me.EtistipTot96.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtistipTot96.Size = New System.Drawing.Size(96, 20)
        Me.EtistipTot96.TabIndex = 68
        Me.EtistipTot96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiFunz95
        '
        Me.EtiFunz95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiFunz95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiFunz95.Location = New System.Drawing.Point(230, 155)
        Me.EtiFunz95.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiFunz95.Name = "EtiFunz95"
        Me.EtiFunz95.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiFunz95.Size = New System.Drawing.Size(90, 20)
        Me.EtiFunz95.TabIndex = 69
        Me.EtiFunz95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiIncremento96
        '
        Me.EtiIncremento96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiIncremento96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiIncremento96.Location = New System.Drawing.Point(135, 222)
        Me.EtiIncremento96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiIncremento96.Name = "EtiIncremento96"
        Me.EtiIncremento96.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiIncremento96.Size = New System.Drawing.Size(90, 20)
        Me.EtiIncremento96.TabIndex = 66
        Me.EtiIncremento96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiIncremento97
        '
        Me.EtiIncremento97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiIncremento97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiIncremento97.Location = New System.Drawing.Point(135, 242)
        Me.EtiIncremento97.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiIncremento97.Name = "EtiIncremento97"
        Me.EtiIncremento97.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiIncremento97.Size = New System.Drawing.Size(90, 20)
        Me.EtiIncremento97.TabIndex = 67
        Me.EtiIncremento97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStip96
        '
        Me.EtiStip96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStip96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStip96.Location = New System.Drawing.Point(135, 175)
        Me.EtiStip96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStip96.Name = "EtiStip96"
        Me.EtiStip96.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiStip96.Size = New System.Drawing.Size(90, 20)
        Me.EtiStip96.TabIndex = 64
        Me.EtiStip96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStip95
        '
        Me.EtiStip95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStip95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStip95.Location = New System.Drawing.Point(135, 155)
        Me.EtiStip95.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStip95.Name = "EtiStip95"
        Me.EtiStip95.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.EtiStip95.Size = New System.Drawing.Size(90, 20)
        Me.EtiStip95.TabIndex = 65
        Me.EtiStip95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(10, 242)
        Me.Label38.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 20)
        Me.Label38.TabIndex = 63
        Me.Label38.Text = "Rateo Gennaio 97"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(135, 135)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 20)
        Me.Label37.TabIndex = 62
        Me.Label37.Text = "Stipendio"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(10, 195)
        Me.Label33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 20)
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "Ad Personam"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(10, 222)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 20)
        Me.Label34.TabIndex = 60
        Me.Label34.Text = "Rateo Luglio 96"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 175)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 20)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Inizio 96"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 155)
        Me.Label36.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 20)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "Fine 95"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Etioreaggiornamento
        '
        Me.Etioreaggiornamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Etioreaggiornamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etioreaggiornamento.Location = New System.Drawing.Point(490, 95)
        Me.Etioreaggiornamento.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etioreaggiornamento.Name = "Etioreaggiornamento"
        Me.Etioreaggiornamento.Size = New System.Drawing.Size(35, 20)
        Me.Etioreaggiornamento.TabIndex = 57
        Me.Etioreaggiornamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Etiprossimocambio
        '
        Me.Etiprossimocambio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etiprossimocambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etiprossimocambio.Location = New System.Drawing.Point(530, 75)
        Me.Etiprossimocambio.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etiprossimocambio.Name = "Etiprossimocambio"
        Me.Etiprossimocambio.Size = New System.Drawing.Size(75, 20)
        Me.Etiprossimocambio.TabIndex = 56
        Me.Etiprossimocambio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClasseSuccessiva
        '
        Me.EtiClasseSuccessiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseSuccessiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseSuccessiva.Location = New System.Drawing.Point(490, 75)
        Me.EtiClasseSuccessiva.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseSuccessiva.Name = "EtiClasseSuccessiva"
        Me.EtiClasseSuccessiva.Size = New System.Drawing.Size(35, 20)
        Me.EtiClasseSuccessiva.TabIndex = 55
        Me.EtiClasseSuccessiva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Etiannimancanti
        '
        Me.Etiannimancanti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Etiannimancanti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etiannimancanti.Location = New System.Drawing.Point(490, 55)
        Me.Etiannimancanti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etiannimancanti.Name = "Etiannimancanti"
        Me.Etiannimancanti.Size = New System.Drawing.Size(35, 20)
        Me.Etiannimancanti.TabIndex = 54
        Me.Etiannimancanti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Etianninellaclasse
        '
        Me.Etianninellaclasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etianninellaclasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etianninellaclasse.Location = New System.Drawing.Point(530, 35)
        Me.Etianninellaclasse.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etianninellaclasse.Name = "Etianninellaclasse"
        Me.Etianninellaclasse.Size = New System.Drawing.Size(35, 20)
        Me.Etianninellaclasse.TabIndex = 53
        Me.Etianninellaclasse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eticlasse96
        '
        Me.Eticlasse96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eticlasse96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eticlasse96.Location = New System.Drawing.Point(490, 35)
        Me.Eticlasse96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Eticlasse96.Name = "Eticlasse96"
        Me.Eticlasse96.Size = New System.Drawing.Size(35, 20)
        Me.Eticlasse96.TabIndex = 52
        Me.Eticlasse96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPosiz95
        '
        Me.EtiPosiz95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPosiz95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPosiz95.Location = New System.Drawing.Point(450, 35)
        Me.EtiPosiz95.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPosiz95.Name = "EtiPosiz95"
        Me.EtiPosiz95.Size = New System.Drawing.Size(35, 20)
        Me.EtiPosiz95.TabIndex = 51
        Me.EtiPosiz95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(410, 55)
        Me.Label24.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 20)
        Me.Label24.TabIndex = 49
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Visible = False
        '
        'Etianni95
        '
        Me.Etianni95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etianni95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etianni95.Location = New System.Drawing.Point(410, 35)
        Me.Etianni95.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etianni95.Name = "Etianni95"
        Me.Etianni95.Size = New System.Drawing.Size(35, 20)
        Me.Etianni95.TabIndex = 50
        Me.Etianni95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(225, 75)
        Me.Label23.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(180, 20)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Classe Succ. Data Cambio"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(225, 95)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(180, 20)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Ore Aggiornamento da fare"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(225, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 20)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Anni mancanti per cambio"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(225, 35)
        Me.Label20.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 20)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Giuridica ed economica"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(490, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 20)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Inizio 96"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(410, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 20)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Fine 95"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmInquadramento96
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 413)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmInquadramento96"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inquadramento 96"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
