Partial Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CmdEmolumenti = New System.Windows.Forms.Button
        Me.CmdUtiliPensione = New System.Windows.Forms.Button
        Me.CmdUtiliStipendi = New System.Windows.Forms.Button
        Me.CmdPrevisioni = New System.Windows.Forms.Button
        Me.CmdQuadroCarriera = New System.Windows.Forms.Button
        Me.CmdQuadroPensione = New System.Windows.Forms.Button
        Me.CmdQuadroBuonuscita = New System.Windows.Forms.Button
        Me.CmdQuadroStipendio = New System.Windows.Forms.Button
        Me.CmdCalcola = New System.Windows.Forms.Button
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.MenuFrmBase = New System.Windows.Forms.MenuStrip
        Me.MnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNuovo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuScegli = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSalva = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuSalvaConNome = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSalvaInChiusura = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuCalcola = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuStampante = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuImpostaPagina = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuChiudi = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuInquadramenti = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRicostruzioneCarriera = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuInquadramento96 = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuCambioMansione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuInquadramentoDSGA = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuDGSATemporizzazione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuDGSARicostruzioneCarriera = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuDatiInizialiCarriera = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuDatiInput = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuUtiliStipendio = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuUtiliPensione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuServiziPreruolo = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEmolumenti = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuImportoRiscattoContributivo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuTipoPensione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuSupervalutazioni = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuCmbSettore = New System.Windows.Forms.ToolStripComboBox
        Me.MnuTipoBuonuscita = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuAutomaticoTFS_TFR = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuTuttoTFS = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuDataTFS_TFR = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuQuadri = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuCarriera = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStipendio = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPensione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuBuonuscita = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPrevisione = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuRiepilogoStipendi = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRiepilogoPensione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRiepilogoGiorniOre = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRiepilogoTFR = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStipendiMensili = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPensioneTipoInpdap = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuDatePensioneVecchiaia = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStampe = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStampaCarriera = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStampaPensioneEBuonuscita = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStampaUtiliPensione = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuStampaStipendio = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUStampaPensione = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUStampaTFS = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuStampa = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStampaGriglia = New System.Windows.Forms.ToolStripMenuItem
        Me.FoglioCampioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuArchvi = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRegione = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuTabelleStipendi = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuTabellePensione = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabellePensioneAnticipataEAnzianita = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPensioneSuperstitiTabelle = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPercentualiContributivo = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPercentualiRiscattoLaurea = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportiMassimiPensionabiliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuIrpef = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuIndiciIstat = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuIndiciPIL = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuEsportaCopia = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEsporta_In_XLS = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEsporta_In_XML = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRipristinaArchivi = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuAzzeraArchivi = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuCodiciMotivazioni = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuTabelle = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEsportaTabelle = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEsportaDatiCalcolati = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEsportaCalcoli = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEsportaTabellePensione = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuInterrogativo = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPeriodi = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuCalcolatrice = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistrazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuInforma = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAggiornaSettaggio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImpostazioni = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuCancellaDatiNessuno = New System.Windows.Forms.ToolStripMenuItem
        Me.BarraStato = New System.Windows.Forms.StatusBar
        Me.BpMessaggio = New System.Windows.Forms.StatusBarPanel
        Me.BpTFS_TFR = New System.Windows.Forms.StatusBarPanel
        Me.BpCodiceDipende = New System.Windows.Forms.StatusBarPanel
        Me.BpTipoDatiStipendio = New System.Windows.Forms.StatusBarPanel
        Me.BpDataCorrente = New System.Windows.Forms.StatusBarPanel
        Me.BpDataPensioneVecchiaia = New System.Windows.Forms.StatusBarPanel
        Me.BpDataPensioneAnticipata = New System.Windows.Forms.StatusBarPanel
        Me.BpDataPensioneQuota100 = New System.Windows.Forms.StatusBarPanel
        Me.cmdApreFile = New System.Windows.Forms.OpenFileDialog
        Me.StampaDialogoBase = New System.Windows.Forms.PrintDialog
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument
        Me.PgImpostaPagina = New System.Windows.Forms.PageSetupDialog
        Me.CmdBrowserFile = New System.Windows.Forms.FolderBrowserDialog
        Me.CKTuttoContributivo = New System.Windows.Forms.CheckBox
        Me.CmdVaria = New System.Windows.Forms.Button
        Me.CKQuota96 = New System.Windows.Forms.CheckBox
        Me.EtiSpiega96 = New System.Windows.Forms.Label
        Me.ProgressCalcola = New System.Windows.Forms.ProgressBar
        Me.CkEmolumenti = New System.Windows.Forms.CheckBox
        Me.Ck18_100 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CmdTabelle = New System.Windows.Forms.Button
        Me.CmdAPE = New System.Windows.Forms.Button
        Me.CmdRicostruzioneCarriera = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdInquadro96 = New System.Windows.Forms.Button
        Me.CmdTemporizzazione = New System.Windows.Forms.Button
        Me.CmdRiscattoUniversità = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.CmdSettoreScuola = New System.Windows.Forms.Button
        Me.CmdAltroSettore = New System.Windows.Forms.Button
        Me.CkEmolumento = New System.Windows.Forms.CheckBox
        Me.TlpScuola = New System.Windows.Forms.TableLayoutPanel
        Me.CmdEmolStipendi = New System.Windows.Forms.Button
        Me.EtiSettore = New System.Windows.Forms.Label
        Me.TlpAnagrafe = New System.Windows.Forms.TableLayoutPanel
        Me.TlpAltraAmministrazione = New System.Windows.Forms.TableLayoutPanel
        Me.CkSettoreAutonomo = New System.Windows.Forms.RadioButton
        Me.CkSettorePrivato = New System.Windows.Forms.RadioButton
        Me.CkSettorePubblico = New System.Windows.Forms.RadioButton
        Me.CmbDatoErrore = New System.Windows.Forms.ComboBox
        Me.EtiMessaggio = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1.SuspendLayout()
        Me.MenuFrmBase.SuspendLayout()
        CType(Me.BpMessaggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpTFS_TFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpCodiceDipende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpTipoDatiStipendio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpDataCorrente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpDataPensioneVecchiaia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpDataPensioneAnticipata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BpDataPensioneQuota100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TlpScuola.SuspendLayout()
        Me.TlpAltraAmministrazione.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdEmolumenti)
        Me.Panel1.Controls.Add(Me.CmdUtiliPensione)
        Me.Panel1.Controls.Add(Me.CmdUtiliStipendi)
        Me.Panel1.Controls.Add(Me.CmdPrevisioni)
        Me.Panel1.Controls.Add(Me.CmdQuadroCarriera)
        Me.Panel1.Controls.Add(Me.CmdQuadroPensione)
        Me.Panel1.Controls.Add(Me.CmdQuadroBuonuscita)
        Me.Panel1.Controls.Add(Me.CmdQuadroStipendio)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1471, 29)
        Me.Panel1.TabIndex = 4
        '
        'CmdEmolumenti
        '
        Me.CmdEmolumenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdEmolumenti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdEmolumenti.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdEmolumenti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdEmolumenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEmolumenti.ForeColor = System.Drawing.Color.Black
        Me.CmdEmolumenti.Location = New System.Drawing.Point(210, 0)
        Me.CmdEmolumenti.Name = "CmdEmolumenti"
        Me.CmdEmolumenti.Size = New System.Drawing.Size(105, 27)
        Me.CmdEmolumenti.TabIndex = 14
        Me.CmdEmolumenti.Text = "&Emolumenti"
        Me.CmdEmolumenti.UseVisualStyleBackColor = False
        '
        'CmdUtiliPensione
        '
        Me.CmdUtiliPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdUtiliPensione.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdUtiliPensione.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdUtiliPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdUtiliPensione.Location = New System.Drawing.Point(105, 0)
        Me.CmdUtiliPensione.Name = "CmdUtiliPensione"
        Me.CmdUtiliPensione.Size = New System.Drawing.Size(105, 27)
        Me.CmdUtiliPensione.TabIndex = 2
        Me.CmdUtiliPensione.Text = "Utili  &Pensione"
        Me.CmdUtiliPensione.UseVisualStyleBackColor = False
        '
        'CmdUtiliStipendi
        '
        Me.CmdUtiliStipendi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdUtiliStipendi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdUtiliStipendi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdUtiliStipendi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdUtiliStipendi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdUtiliStipendi.ForeColor = System.Drawing.Color.Black
        Me.CmdUtiliStipendi.Location = New System.Drawing.Point(0, 0)
        Me.CmdUtiliStipendi.Name = "CmdUtiliStipendi"
        Me.CmdUtiliStipendi.Size = New System.Drawing.Size(105, 27)
        Me.CmdUtiliStipendi.TabIndex = 1
        Me.CmdUtiliStipendi.Text = "Utili  &Stipendi"
        Me.CmdUtiliStipendi.UseVisualStyleBackColor = False
        '
        'CmdPrevisioni
        '
        Me.CmdPrevisioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdPrevisioni.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdPrevisioni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdPrevisioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdPrevisioni.ForeColor = System.Drawing.Color.Black
        Me.CmdPrevisioni.Location = New System.Drawing.Point(426, 0)
        Me.CmdPrevisioni.Name = "CmdPrevisioni"
        Me.CmdPrevisioni.Size = New System.Drawing.Size(105, 27)
        Me.CmdPrevisioni.TabIndex = 32
        Me.CmdPrevisioni.Text = "&Previsioni"
        Me.ToolTip1.SetToolTip(Me.CmdPrevisioni, "Effettua un calcolo approssimato di previsione ")
        Me.CmdPrevisioni.UseVisualStyleBackColor = False
        '
        'CmdQuadroCarriera
        '
        Me.CmdQuadroCarriera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdQuadroCarriera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdQuadroCarriera.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdQuadroCarriera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdQuadroCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdQuadroCarriera.ForeColor = System.Drawing.Color.Black
        Me.CmdQuadroCarriera.Location = New System.Drawing.Point(944, 0)
        Me.CmdQuadroCarriera.Name = "CmdQuadroCarriera"
        Me.CmdQuadroCarriera.Size = New System.Drawing.Size(105, 27)
        Me.CmdQuadroCarriera.TabIndex = 13
        Me.CmdQuadroCarriera.Text = "Carriera"
        Me.CmdQuadroCarriera.UseVisualStyleBackColor = False
        Me.CmdQuadroCarriera.Visible = False
        '
        'CmdQuadroPensione
        '
        Me.CmdQuadroPensione.BackColor = System.Drawing.SystemColors.Control
        Me.CmdQuadroPensione.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdQuadroPensione.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdQuadroPensione.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdQuadroPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdQuadroPensione.ForeColor = System.Drawing.Color.Black
        Me.CmdQuadroPensione.Location = New System.Drawing.Point(1049, 0)
        Me.CmdQuadroPensione.Name = "CmdQuadroPensione"
        Me.CmdQuadroPensione.Size = New System.Drawing.Size(105, 27)
        Me.CmdQuadroPensione.TabIndex = 12
        Me.CmdQuadroPensione.Text = "Pensione"
        Me.CmdQuadroPensione.UseVisualStyleBackColor = False
        Me.CmdQuadroPensione.Visible = False
        '
        'CmdQuadroBuonuscita
        '
        Me.CmdQuadroBuonuscita.BackColor = System.Drawing.SystemColors.Control
        Me.CmdQuadroBuonuscita.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdQuadroBuonuscita.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdQuadroBuonuscita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdQuadroBuonuscita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdQuadroBuonuscita.ForeColor = System.Drawing.Color.Black
        Me.CmdQuadroBuonuscita.Location = New System.Drawing.Point(1154, 0)
        Me.CmdQuadroBuonuscita.Name = "CmdQuadroBuonuscita"
        Me.CmdQuadroBuonuscita.Size = New System.Drawing.Size(105, 27)
        Me.CmdQuadroBuonuscita.TabIndex = 11
        Me.CmdQuadroBuonuscita.Text = "TFS / TFR"
        Me.CmdQuadroBuonuscita.UseVisualStyleBackColor = False
        Me.CmdQuadroBuonuscita.Visible = False
        '
        'CmdQuadroStipendio
        '
        Me.CmdQuadroStipendio.BackColor = System.Drawing.SystemColors.Control
        Me.CmdQuadroStipendio.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdQuadroStipendio.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdQuadroStipendio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdQuadroStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdQuadroStipendio.ForeColor = System.Drawing.Color.Black
        Me.CmdQuadroStipendio.Location = New System.Drawing.Point(1259, 0)
        Me.CmdQuadroStipendio.Name = "CmdQuadroStipendio"
        Me.CmdQuadroStipendio.Size = New System.Drawing.Size(105, 27)
        Me.CmdQuadroStipendio.TabIndex = 8
        Me.CmdQuadroStipendio.Text = "Stipendio"
        Me.CmdQuadroStipendio.UseVisualStyleBackColor = False
        Me.CmdQuadroStipendio.Visible = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(537, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(105, 27)
        Me.CmdCalcola.TabIndex = 7
        Me.CmdCalcola.Text = "&Calcola"
        Me.ToolTip1.SetToolTip(Me.CmdCalcola, "Effettua il calcolo della pensione e del TFS/TFR")
        Me.CmdCalcola.UseVisualStyleBackColor = True
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(1364, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(105, 27)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'MenuFrmBase
        '
        Me.MenuFrmBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuFrmBase.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFile, Me.MnuInquadramenti, Me.MnuDatiInput, Me.MnuQuadri, Me.MnuStampe, Me.MnuArchvi, Me.MnuInterrogativo})
        Me.MenuFrmBase.Location = New System.Drawing.Point(0, 0)
        Me.MenuFrmBase.Name = "MenuFrmBase"
        Me.MenuFrmBase.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuFrmBase.Size = New System.Drawing.Size(1471, 24)
        Me.MenuFrmBase.TabIndex = 6
        Me.MenuFrmBase.Text = "MenuFrmBase"
        '
        'MnuFile
        '
        Me.MnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNuovo, Me.mnuScegli, Me.mnuSalva, Me.MnuSalvaConNome, Me.mnuSalvaInChiusura, Me.ToolStripSeparator2, Me.MnuCalcola, Me.ToolStripSeparator3, Me.MnuStampante, Me.MnuImpostaPagina, Me.ToolStripSeparator5, Me.mnuChiudi})
        Me.MnuFile.Name = "MnuFile"
        Me.MnuFile.Size = New System.Drawing.Size(42, 20)
        Me.MnuFile.Text = "File"
        '
        'mnuNuovo
        '
        Me.mnuNuovo.Name = "mnuNuovo"
        Me.mnuNuovo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNuovo.Size = New System.Drawing.Size(205, 22)
        Me.mnuNuovo.Text = "Nuovo"
        '
        'mnuScegli
        '
        Me.mnuScegli.Name = "mnuScegli"
        Me.mnuScegli.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuScegli.Size = New System.Drawing.Size(205, 22)
        Me.mnuScegli.Text = "Leggi"
        '
        'mnuSalva
        '
        Me.mnuSalva.Name = "mnuSalva"
        Me.mnuSalva.Size = New System.Drawing.Size(205, 22)
        Me.mnuSalva.Text = "Salva"
        '
        'MnuSalvaConNome
        '
        Me.MnuSalvaConNome.Enabled = False
        Me.MnuSalvaConNome.Name = "MnuSalvaConNome"
        Me.MnuSalvaConNome.Size = New System.Drawing.Size(205, 22)
        Me.MnuSalvaConNome.Text = "Salva con nome"
        '
        'mnuSalvaInChiusura
        '
        Me.mnuSalvaInChiusura.Name = "mnuSalvaInChiusura"
        Me.mnuSalvaInChiusura.Size = New System.Drawing.Size(205, 22)
        Me.mnuSalvaInChiusura.Text = "Salva quando Chiude"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(202, 6)
        '
        'MnuCalcola
        '
        Me.MnuCalcola.Name = "MnuCalcola"
        Me.MnuCalcola.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.MnuCalcola.Size = New System.Drawing.Size(205, 22)
        Me.MnuCalcola.Text = "Calcola"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(202, 6)
        '
        'MnuStampante
        '
        Me.MnuStampante.Enabled = False
        Me.MnuStampante.Name = "MnuStampante"
        Me.MnuStampante.Size = New System.Drawing.Size(205, 22)
        Me.MnuStampante.Text = "Stampante"
        '
        'MnuImpostaPagina
        '
        Me.MnuImpostaPagina.Name = "MnuImpostaPagina"
        Me.MnuImpostaPagina.Size = New System.Drawing.Size(205, 22)
        Me.MnuImpostaPagina.Text = "Imposta Pagina"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(202, 6)
        '
        'mnuChiudi
        '
        Me.mnuChiudi.Name = "mnuChiudi"
        Me.mnuChiudi.Size = New System.Drawing.Size(205, 22)
        Me.mnuChiudi.Text = "Chiudi"
        '
        'MnuInquadramenti
        '
        Me.MnuInquadramenti.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuRicostruzioneCarriera, Me.MnuInquadramento96, Me.MnuCambioMansione, Me.MnuInquadramentoDSGA, Me.ToolStripSeparator6, Me.MnuDatiInizialiCarriera})
        Me.MnuInquadramenti.Name = "MnuInquadramenti"
        Me.MnuInquadramenti.Size = New System.Drawing.Size(105, 20)
        Me.MnuInquadramenti.Text = "Inquadramenti"
        '
        'MnuRicostruzioneCarriera
        '
        Me.MnuRicostruzioneCarriera.Name = "MnuRicostruzioneCarriera"
        Me.MnuRicostruzioneCarriera.Size = New System.Drawing.Size(208, 22)
        Me.MnuRicostruzioneCarriera.Text = "Ricostruzione Carriera"
        '
        'MnuInquadramento96
        '
        Me.MnuInquadramento96.Name = "MnuInquadramento96"
        Me.MnuInquadramento96.Size = New System.Drawing.Size(208, 22)
        Me.MnuInquadramento96.Text = "Inquadramento 96"
        '
        'MnuCambioMansione
        '
        Me.MnuCambioMansione.Name = "MnuCambioMansione"
        Me.MnuCambioMansione.Size = New System.Drawing.Size(208, 22)
        Me.MnuCambioMansione.Text = "Cambio Mansione"
        '
        'MnuInquadramentoDSGA
        '
        Me.MnuInquadramentoDSGA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuDGSATemporizzazione, Me.MnuDGSARicostruzioneCarriera})
        Me.MnuInquadramentoDSGA.Name = "MnuInquadramentoDSGA"
        Me.MnuInquadramentoDSGA.Size = New System.Drawing.Size(208, 22)
        Me.MnuInquadramentoDSGA.Text = "Inquadramento DSGA"
        '
        'MnuDGSATemporizzazione
        '
        Me.MnuDGSATemporizzazione.Name = "MnuDGSATemporizzazione"
        Me.MnuDGSATemporizzazione.Size = New System.Drawing.Size(210, 22)
        Me.MnuDGSATemporizzazione.Text = "Temporizzazione 2000"
        '
        'MnuDGSARicostruzioneCarriera
        '
        Me.MnuDGSARicostruzioneCarriera.Name = "MnuDGSARicostruzioneCarriera"
        Me.MnuDGSARicostruzioneCarriera.Size = New System.Drawing.Size(210, 22)
        Me.MnuDGSARicostruzioneCarriera.Text = "Ricostruzione Carriera"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(205, 6)
        '
        'MnuDatiInizialiCarriera
        '
        Me.MnuDatiInizialiCarriera.Name = "MnuDatiInizialiCarriera"
        Me.MnuDatiInizialiCarriera.Size = New System.Drawing.Size(208, 22)
        Me.MnuDatiInizialiCarriera.Text = "Iniziali Carriera"
        '
        'MnuDatiInput
        '
        Me.MnuDatiInput.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuUtiliStipendio, Me.MnuUtiliPensione, Me.MnuServiziPreruolo, Me.MnuEmolumenti, Me.ToolStripSeparator7, Me.MnuImportoRiscattoContributivo, Me.ToolStripSeparator14, Me.MnuTipoPensione, Me.MnuSupervalutazioni, Me.ToolStripSeparator13, Me.MnuCmbSettore, Me.MnuTipoBuonuscita})
        Me.MnuDatiInput.Name = "MnuDatiInput"
        Me.MnuDatiInput.Size = New System.Drawing.Size(48, 20)
        Me.MnuDatiInput.Text = "Tipo"
        '
        'MnuUtiliStipendio
        '
        Me.MnuUtiliStipendio.Name = "MnuUtiliStipendio"
        Me.MnuUtiliStipendio.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MnuUtiliStipendio.Size = New System.Drawing.Size(246, 22)
        Me.MnuUtiliStipendio.Text = "Utili Stipendio"
        '
        'MnuUtiliPensione
        '
        Me.MnuUtiliPensione.Name = "MnuUtiliPensione"
        Me.MnuUtiliPensione.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.MnuUtiliPensione.Size = New System.Drawing.Size(246, 22)
        Me.MnuUtiliPensione.Text = "Utili Pensione"
        '
        'MnuServiziPreruolo
        '
        Me.MnuServiziPreruolo.Name = "MnuServiziPreruolo"
        Me.MnuServiziPreruolo.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuServiziPreruolo.Size = New System.Drawing.Size(246, 22)
        Me.MnuServiziPreruolo.Text = "Preruolo"
        '
        'MnuEmolumenti
        '
        Me.MnuEmolumenti.Name = "MnuEmolumenti"
        Me.MnuEmolumenti.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.MnuEmolumenti.Size = New System.Drawing.Size(246, 22)
        Me.MnuEmolumenti.Text = "Emolumenti"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(243, 6)
        '
        'MnuImportoRiscattoContributivo
        '
        Me.MnuImportoRiscattoContributivo.Name = "MnuImportoRiscattoContributivo"
        Me.MnuImportoRiscattoContributivo.Size = New System.Drawing.Size(246, 22)
        Me.MnuImportoRiscattoContributivo.Text = "Importo Riscatto Contributivo"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(243, 6)
        '
        'MnuTipoPensione
        '
        Me.MnuTipoPensione.Name = "MnuTipoPensione"
        Me.MnuTipoPensione.Size = New System.Drawing.Size(246, 22)
        Me.MnuTipoPensione.Text = "Tipo Pensione"
        '
        'MnuSupervalutazioni
        '
        Me.MnuSupervalutazioni.Name = "MnuSupervalutazioni"
        Me.MnuSupervalutazioni.Size = New System.Drawing.Size(246, 22)
        Me.MnuSupervalutazioni.Text = "Supervalutazioni"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(243, 6)
        '
        'MnuCmbSettore
        '
        Me.MnuCmbSettore.Enabled = False
        Me.MnuCmbSettore.Items.AddRange(New Object() {"SCUOLA", "ALTRO SETTORE"})
        Me.MnuCmbSettore.Name = "MnuCmbSettore"
        Me.MnuCmbSettore.Size = New System.Drawing.Size(121, 23)
        Me.MnuCmbSettore.Visible = False
        '
        'MnuTipoBuonuscita
        '
        Me.MnuTipoBuonuscita.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuAutomaticoTFS_TFR, Me.MnuTuttoTFS, Me.MnuDataTFS_TFR})
        Me.MnuTipoBuonuscita.Name = "MnuTipoBuonuscita"
        Me.MnuTipoBuonuscita.Size = New System.Drawing.Size(246, 22)
        Me.MnuTipoBuonuscita.Text = "Tipo Buonuscita"
        '
        'MnuAutomaticoTFS_TFR
        '
        Me.MnuAutomaticoTFS_TFR.Checked = True
        Me.MnuAutomaticoTFS_TFR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuAutomaticoTFS_TFR.Name = "MnuAutomaticoTFS_TFR"
        Me.MnuAutomaticoTFS_TFR.Size = New System.Drawing.Size(143, 22)
        Me.MnuAutomaticoTFS_TFR.Text = "Automatico"
        '
        'MnuTuttoTFS
        '
        Me.MnuTuttoTFS.Name = "MnuTuttoTFS"
        Me.MnuTuttoTFS.Size = New System.Drawing.Size(143, 22)
        Me.MnuTuttoTFS.Text = "Tutto TFS"
        '
        'MnuDataTFS_TFR
        '
        Me.MnuDataTFS_TFR.Name = "MnuDataTFS_TFR"
        Me.MnuDataTFS_TFR.Size = New System.Drawing.Size(143, 22)
        Me.MnuDataTFS_TFR.Text = "TFR "
        '
        'MnuQuadri
        '
        Me.MnuQuadri.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuCarriera, Me.MnuStipendio, Me.MnuPensione, Me.MnuBuonuscita, Me.MnuPrevisione, Me.ToolStripSeparator1, Me.MnuRiepilogoStipendi, Me.MnuRiepilogoPensione, Me.MnuRiepilogoGiorniOre, Me.MnuRiepilogoTFR, Me.MnuStipendiMensili, Me.MnuPensioneTipoInpdap, Me.ToolStripSeparator11, Me.MnuDatePensioneVecchiaia})
        Me.MnuQuadri.Name = "MnuQuadri"
        Me.MnuQuadri.ShowShortcutKeys = False
        Me.MnuQuadri.Size = New System.Drawing.Size(60, 20)
        Me.MnuQuadri.Text = "Quadri"
        '
        'MnuCarriera
        '
        Me.MnuCarriera.Name = "MnuCarriera"
        Me.MnuCarriera.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.MnuCarriera.Size = New System.Drawing.Size(257, 22)
        Me.MnuCarriera.Text = "Carriera"
        '
        'MnuStipendio
        '
        Me.MnuStipendio.Name = "MnuStipendio"
        Me.MnuStipendio.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MnuStipendio.Size = New System.Drawing.Size(257, 22)
        Me.MnuStipendio.Text = "Stipendio"
        '
        'MnuPensione
        '
        Me.MnuPensione.Name = "MnuPensione"
        Me.MnuPensione.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuPensione.Size = New System.Drawing.Size(257, 22)
        Me.MnuPensione.Text = "Pensione"
        '
        'MnuBuonuscita
        '
        Me.MnuBuonuscita.Name = "MnuBuonuscita"
        Me.MnuBuonuscita.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.MnuBuonuscita.Size = New System.Drawing.Size(257, 22)
        Me.MnuBuonuscita.Text = "Buonuscita"
        '
        'MnuPrevisione
        '
        Me.MnuPrevisione.Name = "MnuPrevisione"
        Me.MnuPrevisione.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuPrevisione.Size = New System.Drawing.Size(257, 22)
        Me.MnuPrevisione.Text = "Previsione"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(254, 6)
        '
        'MnuRiepilogoStipendi
        '
        Me.MnuRiepilogoStipendi.Name = "MnuRiepilogoStipendi"
        Me.MnuRiepilogoStipendi.Size = New System.Drawing.Size(257, 22)
        Me.MnuRiepilogoStipendi.Text = "Riepilogo Stipendi"
        '
        'MnuRiepilogoPensione
        '
        Me.MnuRiepilogoPensione.Name = "MnuRiepilogoPensione"
        Me.MnuRiepilogoPensione.Size = New System.Drawing.Size(257, 22)
        Me.MnuRiepilogoPensione.Text = "Riepilogo Pensione"
        '
        'MnuRiepilogoGiorniOre
        '
        Me.MnuRiepilogoGiorniOre.Name = "MnuRiepilogoGiorniOre"
        Me.MnuRiepilogoGiorniOre.Size = New System.Drawing.Size(257, 22)
        Me.MnuRiepilogoGiorniOre.Text = "Riepilogo Giorni Ore"
        '
        'MnuRiepilogoTFR
        '
        Me.MnuRiepilogoTFR.Name = "MnuRiepilogoTFR"
        Me.MnuRiepilogoTFR.Size = New System.Drawing.Size(257, 22)
        Me.MnuRiepilogoTFR.Text = "Riepilogo TFR"
        '
        'MnuStipendiMensili
        '
        Me.MnuStipendiMensili.Name = "MnuStipendiMensili"
        Me.MnuStipendiMensili.Size = New System.Drawing.Size(257, 22)
        Me.MnuStipendiMensili.Text = "Stipendi Mensili"
        '
        'MnuPensioneTipoInpdap
        '
        Me.MnuPensioneTipoInpdap.Name = "MnuPensioneTipoInpdap"
        Me.MnuPensioneTipoInpdap.Size = New System.Drawing.Size(257, 22)
        Me.MnuPensioneTipoInpdap.Text = "Pensione Importi Annuali"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(254, 6)
        '
        'MnuDatePensioneVecchiaia
        '
        Me.MnuDatePensioneVecchiaia.Name = "MnuDatePensioneVecchiaia"
        Me.MnuDatePensioneVecchiaia.Size = New System.Drawing.Size(257, 22)
        Me.MnuDatePensioneVecchiaia.Text = "Date Pensione Vecchiaia"
        '
        'MnuStampe
        '
        Me.MnuStampe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuStampaCarriera, Me.MnuStampaPensioneEBuonuscita, Me.MnuStampaUtiliPensione, Me.ToolStripSeparator8, Me.MnuStampaStipendio, Me.MNUStampaPensione, Me.MNUStampaTFS, Me.ToolStripSeparator12, Me.MnuStampa})
        Me.MnuStampe.Name = "MnuStampe"
        Me.MnuStampe.Size = New System.Drawing.Size(67, 20)
        Me.MnuStampe.Text = "Stampa"
        '
        'MnuStampaCarriera
        '
        Me.MnuStampaCarriera.Name = "MnuStampaCarriera"
        Me.MnuStampaCarriera.Size = New System.Drawing.Size(213, 22)
        Me.MnuStampaCarriera.Text = "Carriera"
        '
        'MnuStampaPensioneEBuonuscita
        '
        Me.MnuStampaPensioneEBuonuscita.Name = "MnuStampaPensioneEBuonuscita"
        Me.MnuStampaPensioneEBuonuscita.Size = New System.Drawing.Size(213, 22)
        Me.MnuStampaPensioneEBuonuscita.Text = "Pensione e Buonuscita"
        '
        'MnuStampaUtiliPensione
        '
        Me.MnuStampaUtiliPensione.Name = "MnuStampaUtiliPensione"
        Me.MnuStampaUtiliPensione.Size = New System.Drawing.Size(213, 22)
        Me.MnuStampaUtiliPensione.Text = "Utili Pensione "
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(210, 6)
        '
        'MnuStampaStipendio
        '
        Me.MnuStampaStipendio.Name = "MnuStampaStipendio"
        Me.MnuStampaStipendio.Size = New System.Drawing.Size(213, 22)
        Me.MnuStampaStipendio.Text = "Stipendio"
        '
        'MNUStampaPensione
        '
        Me.MNUStampaPensione.Name = "MNUStampaPensione"
        Me.MNUStampaPensione.Size = New System.Drawing.Size(213, 22)
        Me.MNUStampaPensione.Text = "Pensione"
        '
        'MNUStampaTFS
        '
        Me.MNUStampaTFS.Enabled = False
        Me.MNUStampaTFS.Name = "MNUStampaTFS"
        Me.MNUStampaTFS.Size = New System.Drawing.Size(213, 22)
        Me.MNUStampaTFS.Text = "TFS"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(210, 6)
        '
        'MnuStampa
        '
        Me.MnuStampa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuStampaGriglia, Me.FoglioCampioneToolStripMenuItem})
        Me.MnuStampa.Enabled = False
        Me.MnuStampa.Name = "MnuStampa"
        Me.MnuStampa.Size = New System.Drawing.Size(213, 22)
        Me.MnuStampa.Text = "Stampa"
        '
        'MnuStampaGriglia
        '
        Me.MnuStampaGriglia.Name = "MnuStampaGriglia"
        Me.MnuStampaGriglia.Size = New System.Drawing.Size(179, 22)
        Me.MnuStampaGriglia.Text = "Griglia"
        '
        'FoglioCampioneToolStripMenuItem
        '
        Me.FoglioCampioneToolStripMenuItem.Enabled = False
        Me.FoglioCampioneToolStripMenuItem.Name = "FoglioCampioneToolStripMenuItem"
        Me.FoglioCampioneToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.FoglioCampioneToolStripMenuItem.Text = "Foglio Campione"
        '
        'MnuArchvi
        '
        Me.MnuArchvi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuRegione, Me.ToolStripSeparator4, Me.MnuTabelleStipendi, Me.MnuTabellePensione, Me.MnuIrpef, Me.MnuIndiciIstat, Me.MnuIndiciPIL, Me.ToolStripSeparator10, Me.MnuEsportaCopia, Me.MnuRipristinaArchivi, Me.MnuAzzeraArchivi, Me.ToolStripSeparator9, Me.MnuCodiciMotivazioni, Me.MnuTabelle, Me.MnuEsportaTabelle})
        Me.MnuArchvi.Name = "MnuArchvi"
        Me.MnuArchvi.Size = New System.Drawing.Size(60, 20)
        Me.MnuArchvi.Text = "Archivi"
        '
        'MnuRegione
        '
        Me.MnuRegione.Name = "MnuRegione"
        Me.MnuRegione.Size = New System.Drawing.Size(433, 22)
        Me.MnuRegione.Text = "Regione"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(430, 6)
        '
        'MnuTabelleStipendi
        '
        Me.MnuTabelleStipendi.Name = "MnuTabelleStipendi"
        Me.MnuTabelleStipendi.Size = New System.Drawing.Size(433, 22)
        Me.MnuTabelleStipendi.Text = "Tabelle Stipendi"
        '
        'MnuTabellePensione
        '
        Me.MnuTabellePensione.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTabellePensioneAnticipataEAnzianita, Me.MnuPensioneSuperstitiTabelle, Me.MnuPercentualiContributivo, Me.MnuPercentualiRiscattoLaurea, Me.ImportiMassimiPensionabiliToolStripMenuItem})
        Me.MnuTabellePensione.Name = "MnuTabellePensione"
        Me.MnuTabellePensione.Size = New System.Drawing.Size(433, 22)
        Me.MnuTabellePensione.Text = "Tabelle Pensione"
        '
        'mnuTabellePensioneAnticipataEAnzianita
        '
        Me.mnuTabellePensioneAnticipataEAnzianita.Name = "mnuTabellePensioneAnticipataEAnzianita"
        Me.mnuTabellePensioneAnticipataEAnzianita.Size = New System.Drawing.Size(310, 22)
        Me.mnuTabellePensioneAnticipataEAnzianita.Text = "TabellePensione Anticipata e Anzianita"
        '
        'MnuPensioneSuperstitiTabelle
        '
        Me.MnuPensioneSuperstitiTabelle.Name = "MnuPensioneSuperstitiTabelle"
        Me.MnuPensioneSuperstitiTabelle.Size = New System.Drawing.Size(310, 22)
        Me.MnuPensioneSuperstitiTabelle.Text = "Pensione Superstiti Tabelle"
        '
        'MnuPercentualiContributivo
        '
        Me.MnuPercentualiContributivo.Name = "MnuPercentualiContributivo"
        Me.MnuPercentualiContributivo.Size = New System.Drawing.Size(310, 22)
        Me.MnuPercentualiContributivo.Text = "Percentuali Contributivo"
        '
        'MnuPercentualiRiscattoLaurea
        '
        Me.MnuPercentualiRiscattoLaurea.Enabled = False
        Me.MnuPercentualiRiscattoLaurea.Name = "MnuPercentualiRiscattoLaurea"
        Me.MnuPercentualiRiscattoLaurea.Size = New System.Drawing.Size(310, 22)
        Me.MnuPercentualiRiscattoLaurea.Text = "Percentuali Riscatto Laurea"
        '
        'ImportiMassimiPensionabiliToolStripMenuItem
        '
        Me.ImportiMassimiPensionabiliToolStripMenuItem.Name = "ImportiMassimiPensionabiliToolStripMenuItem"
        Me.ImportiMassimiPensionabiliToolStripMenuItem.Size = New System.Drawing.Size(310, 22)
        Me.ImportiMassimiPensionabiliToolStripMenuItem.Text = "Importi Massimi Pensionabili"
        '
        'MnuIrpef
        '
        Me.MnuIrpef.Name = "MnuIrpef"
        Me.MnuIrpef.Size = New System.Drawing.Size(433, 22)
        Me.MnuIrpef.Text = "Irpef"
        '
        'MnuIndiciIstat
        '
        Me.MnuIndiciIstat.Name = "MnuIndiciIstat"
        Me.MnuIndiciIstat.Size = New System.Drawing.Size(433, 22)
        Me.MnuIndiciIstat.Text = "Indici Istat"
        '
        'MnuIndiciPIL
        '
        Me.MnuIndiciPIL.Name = "MnuIndiciPIL"
        Me.MnuIndiciPIL.Size = New System.Drawing.Size(433, 22)
        Me.MnuIndiciPIL.Text = "Indici PIL Coefficiente Capitalizzazione Montante Contributivo"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(430, 6)
        '
        'MnuEsportaCopia
        '
        Me.MnuEsportaCopia.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuEsporta_In_XLS, Me.MnuEsporta_In_XML})
        Me.MnuEsportaCopia.Name = "MnuEsportaCopia"
        Me.MnuEsportaCopia.Size = New System.Drawing.Size(433, 22)
        Me.MnuEsportaCopia.Text = "Esporta Archivi"
        '
        'MnuEsporta_In_XLS
        '
        Me.MnuEsporta_In_XLS.Name = "MnuEsporta_In_XLS"
        Me.MnuEsporta_In_XLS.Size = New System.Drawing.Size(127, 22)
        Me.MnuEsporta_In_XLS.Text = "File XLS"
        '
        'MnuEsporta_In_XML
        '
        Me.MnuEsporta_In_XML.Name = "MnuEsporta_In_XML"
        Me.MnuEsporta_In_XML.Size = New System.Drawing.Size(127, 22)
        Me.MnuEsporta_In_XML.Text = "File XML"
        '
        'MnuRipristinaArchivi
        '
        Me.MnuRipristinaArchivi.Name = "MnuRipristinaArchivi"
        Me.MnuRipristinaArchivi.Size = New System.Drawing.Size(433, 22)
        Me.MnuRipristinaArchivi.Text = "Ripristina Archivi"
        '
        'MnuAzzeraArchivi
        '
        Me.MnuAzzeraArchivi.Name = "MnuAzzeraArchivi"
        Me.MnuAzzeraArchivi.Size = New System.Drawing.Size(433, 22)
        Me.MnuAzzeraArchivi.Text = "Azzera Archivi"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(430, 6)
        '
        'MnuCodiciMotivazioni
        '
        Me.MnuCodiciMotivazioni.Name = "MnuCodiciMotivazioni"
        Me.MnuCodiciMotivazioni.Size = New System.Drawing.Size(433, 22)
        Me.MnuCodiciMotivazioni.Text = "Codici Motivi"
        '
        'MnuTabelle
        '
        Me.MnuTabelle.Name = "MnuTabelle"
        Me.MnuTabelle.ShowShortcutKeys = False
        Me.MnuTabelle.Size = New System.Drawing.Size(433, 22)
        Me.MnuTabelle.Text = "Tabelle"
        '
        'MnuEsportaTabelle
        '
        Me.MnuEsportaTabelle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuEsportaDatiCalcolati, Me.MnuEsportaCalcoli, Me.MnuEsportaTabellePensione})
        Me.MnuEsportaTabelle.Enabled = False
        Me.MnuEsportaTabelle.Name = "MnuEsportaTabelle"
        Me.MnuEsportaTabelle.Size = New System.Drawing.Size(433, 22)
        Me.MnuEsportaTabelle.Text = "Esporta tabelle"
        '
        'MnuEsportaDatiCalcolati
        '
        Me.MnuEsportaDatiCalcolati.Name = "MnuEsportaDatiCalcolati"
        Me.MnuEsportaDatiCalcolati.Size = New System.Drawing.Size(166, 22)
        Me.MnuEsportaDatiCalcolati.Text = "Dati Calcolati"
        '
        'MnuEsportaCalcoli
        '
        Me.MnuEsportaCalcoli.Name = "MnuEsportaCalcoli"
        Me.MnuEsportaCalcoli.Size = New System.Drawing.Size(166, 22)
        Me.MnuEsportaCalcoli.Text = "Tutte Calcoli"
        '
        'MnuEsportaTabellePensione
        '
        Me.MnuEsportaTabellePensione.Name = "MnuEsportaTabellePensione"
        Me.MnuEsportaTabellePensione.Size = New System.Drawing.Size(166, 22)
        Me.MnuEsportaTabellePensione.Text = "Tutte Pensione"
        '
        'MnuInterrogativo
        '
        Me.MnuInterrogativo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuPeriodi, Me.MnuCalcolatrice, Me.RegistrazioneToolStripMenuItem, Me.MnuInforma, Me.mnuAggiornaSettaggio, Me.mnuImpostazioni, Me.MnuCancellaDatiNessuno})
        Me.MnuInterrogativo.Name = "MnuInterrogativo"
        Me.MnuInterrogativo.Size = New System.Drawing.Size(27, 20)
        Me.MnuInterrogativo.Text = "?"
        '
        'MnuPeriodi
        '
        Me.MnuPeriodi.Name = "MnuPeriodi"
        Me.MnuPeriodi.Size = New System.Drawing.Size(223, 22)
        Me.MnuPeriodi.Text = "Periodi"
        '
        'MnuCalcolatrice
        '
        Me.MnuCalcolatrice.Name = "MnuCalcolatrice"
        Me.MnuCalcolatrice.Size = New System.Drawing.Size(223, 22)
        Me.MnuCalcolatrice.Text = "Calcolatrice"
        '
        'RegistrazioneToolStripMenuItem
        '
        Me.RegistrazioneToolStripMenuItem.Enabled = False
        Me.RegistrazioneToolStripMenuItem.Name = "RegistrazioneToolStripMenuItem"
        Me.RegistrazioneToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.RegistrazioneToolStripMenuItem.Text = "Registrazione"
        '
        'MnuInforma
        '
        Me.MnuInforma.Name = "MnuInforma"
        Me.MnuInforma.Size = New System.Drawing.Size(223, 22)
        Me.MnuInforma.Text = "Informa"
        '
        'mnuAggiornaSettaggio
        '
        Me.mnuAggiornaSettaggio.Name = "mnuAggiornaSettaggio"
        Me.mnuAggiornaSettaggio.Size = New System.Drawing.Size(223, 22)
        Me.mnuAggiornaSettaggio.Text = "Aggiorna Settaggio"
        '
        'mnuImpostazioni
        '
        Me.mnuImpostazioni.Name = "mnuImpostazioni"
        Me.mnuImpostazioni.Size = New System.Drawing.Size(223, 22)
        Me.mnuImpostazioni.Text = "Impostazioni"
        '
        'MnuCancellaDatiNessuno
        '
        Me.MnuCancellaDatiNessuno.Name = "MnuCancellaDatiNessuno"
        Me.MnuCancellaDatiNessuno.Size = New System.Drawing.Size(223, 22)
        Me.MnuCancellaDatiNessuno.Text = "Cancella Dati ""Nessuno"""
        '
        'BarraStato
        '
        Me.BarraStato.Location = New System.Drawing.Point(0, 747)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.BpMessaggio, Me.BpTFS_TFR, Me.BpCodiceDipende, Me.BpTipoDatiStipendio, Me.BpDataCorrente, Me.BpDataPensioneVecchiaia, Me.BpDataPensioneAnticipata, Me.BpDataPensioneQuota100})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(1471, 30)
        Me.BarraStato.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.BarraStato, "Data Pensione Quota 100")
        '
        'BpMessaggio
        '
        Me.BpMessaggio.Name = "BpMessaggio"
        Me.BpMessaggio.Text = "Pronto"
        Me.BpMessaggio.ToolTipText = "Messaggio Errore o avviso"
        Me.BpMessaggio.Width = 600
        '
        'BpTFS_TFR
        '
        Me.BpTFS_TFR.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpTFS_TFR.Name = "BpTFS_TFR"
        Me.BpTFS_TFR.ToolTipText = "Tipo Calcolo TFS - TFR"
        Me.BpTFS_TFR.Width = 130
        '
        'BpCodiceDipende
        '
        Me.BpCodiceDipende.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpCodiceDipende.Name = "BpCodiceDipende"
        Me.BpCodiceDipende.ToolTipText = "Codice  dipendente"
        Me.BpCodiceDipende.Width = 90
        '
        'BpTipoDatiStipendio
        '
        Me.BpTipoDatiStipendio.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpTipoDatiStipendio.Name = "BpTipoDatiStipendio"
        Me.BpTipoDatiStipendio.Text = "R"
        Me.BpTipoDatiStipendio.ToolTipText = "Tipo Pensione"
        Me.BpTipoDatiStipendio.Width = 20
        '
        'BpDataCorrente
        '
        Me.BpDataCorrente.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpDataCorrente.Name = "BpDataCorrente"
        Me.BpDataCorrente.Text = "__/__/____"
        Me.BpDataCorrente.ToolTipText = "Data Corrente"
        Me.BpDataCorrente.Width = 90
        '
        'BpDataPensioneVecchiaia
        '
        Me.BpDataPensioneVecchiaia.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpDataPensioneVecchiaia.Name = "BpDataPensioneVecchiaia"
        Me.BpDataPensioneVecchiaia.Text = "__/__/____"
        Me.BpDataPensioneVecchiaia.ToolTipText = "Data Pensione Vecchiaia"
        '
        'BpDataPensioneAnticipata
        '
        Me.BpDataPensioneAnticipata.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpDataPensioneAnticipata.Name = "BpDataPensioneAnticipata"
        Me.BpDataPensioneAnticipata.Text = "__/__/____"
        Me.BpDataPensioneAnticipata.ToolTipText = "Data Pensione Anticipata"
        Me.BpDataPensioneAnticipata.Width = 90
        '
        'BpDataPensioneQuota100
        '
        Me.BpDataPensioneQuota100.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BpDataPensioneQuota100.Name = "BpDataPensioneQuota100"
        Me.BpDataPensioneQuota100.Text = "__/__/____"
        Me.BpDataPensioneQuota100.Width = 90
        '
        'cmdApreFile
        '
        Me.cmdApreFile.FileName = "cmdApreFile"
        '
        'StampaDialogoBase
        '
        Me.StampaDialogoBase.AllowSelection = True
        Me.StampaDialogoBase.AllowSomePages = True
        Me.StampaDialogoBase.UseEXDialog = True
        '
        'CKTuttoContributivo
        '
        Me.CKTuttoContributivo.Appearance = System.Windows.Forms.Appearance.Button
        Me.CKTuttoContributivo.AutoSize = True
        Me.CKTuttoContributivo.BackColor = System.Drawing.SystemColors.Control
        Me.CKTuttoContributivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CKTuttoContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKTuttoContributivo.Location = New System.Drawing.Point(5, 32)
        Me.CKTuttoContributivo.Name = "CKTuttoContributivo"
        Me.CKTuttoContributivo.Size = New System.Drawing.Size(140, 26)
        Me.CKTuttoContributivo.TabIndex = 21
        Me.CKTuttoContributivo.Text = "Tutto Contribut."
        Me.CKTuttoContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CKTuttoContributivo, "Impone il calcolo tutto contributivo per le donne ""Opzione Donna""")
        Me.CKTuttoContributivo.UseVisualStyleBackColor = False
        '
        'CmdVaria
        '
        Me.CmdVaria.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdVaria.Location = New System.Drawing.Point(6, 146)
        Me.CmdVaria.Name = "CmdVaria"
        Me.CmdVaria.Size = New System.Drawing.Size(109, 26)
        Me.CmdVaria.TabIndex = 23
        Me.CmdVaria.Text = "Varia"
        Me.CmdVaria.UseVisualStyleBackColor = False
        '
        'CKQuota96
        '
        Me.CKQuota96.Appearance = System.Windows.Forms.Appearance.Button
        Me.CKQuota96.BackColor = System.Drawing.SystemColors.Control
        Me.CKQuota96.Location = New System.Drawing.Point(6, 21)
        Me.CKQuota96.Name = "CKQuota96"
        Me.CKQuota96.Size = New System.Drawing.Size(109, 26)
        Me.CKQuota96.TabIndex = 25
        Me.CKQuota96.Text = "Quota 96"
        Me.CKQuota96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CKQuota96.UseVisualStyleBackColor = False
        '
        'EtiSpiega96
        '
        Me.EtiSpiega96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSpiega96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EtiSpiega96.Location = New System.Drawing.Point(234, 0)
        Me.EtiSpiega96.Name = "EtiSpiega96"
        Me.EtiSpiega96.Size = New System.Drawing.Size(1234, 30)
        Me.EtiSpiega96.TabIndex = 27
        Me.EtiSpiega96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressCalcola
        '
        Me.ProgressCalcola.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressCalcola.Location = New System.Drawing.Point(1230, 753)
        Me.ProgressCalcola.Maximum = 10
        Me.ProgressCalcola.Minimum = 1
        Me.ProgressCalcola.Name = "ProgressCalcola"
        Me.ProgressCalcola.Size = New System.Drawing.Size(229, 21)
        Me.ProgressCalcola.TabIndex = 29
        Me.ProgressCalcola.Value = 1
        '
        'CkEmolumenti
        '
        Me.CkEmolumenti.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkEmolumenti.BackColor = System.Drawing.SystemColors.Control
        Me.CkEmolumenti.Location = New System.Drawing.Point(6, 114)
        Me.CkEmolumenti.Name = "CkEmolumenti"
        Me.CkEmolumenti.Size = New System.Drawing.Size(109, 26)
        Me.CkEmolumenti.TabIndex = 30
        Me.CkEmolumenti.Text = "Emolumenti"
        Me.CkEmolumenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkEmolumenti.UseVisualStyleBackColor = False
        '
        'Ck18_100
        '
        Me.Ck18_100.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ck18_100.BackColor = System.Drawing.SystemColors.Control
        Me.Ck18_100.Checked = True
        Me.Ck18_100.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ck18_100.Location = New System.Drawing.Point(6, 53)
        Me.Ck18_100.Name = "Ck18_100"
        Me.Ck18_100.Size = New System.Drawing.Size(109, 26)
        Me.Ck18_100.TabIndex = 32
        Me.Ck18_100.Text = "18 x 100"
        Me.Ck18_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ck18_100.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox1.Controls.Add(Me.CmdTabelle)
        Me.GroupBox1.Controls.Add(Me.CKQuota96)
        Me.GroupBox1.Controls.Add(Me.Ck18_100)
        Me.GroupBox1.Controls.Add(Me.CmdVaria)
        Me.GroupBox1.Controls.Add(Me.CkEmolumenti)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 329)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(139, 193)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'CmdTabelle
        '
        Me.CmdTabelle.Location = New System.Drawing.Point(9, 82)
        Me.CmdTabelle.Name = "CmdTabelle"
        Me.CmdTabelle.Size = New System.Drawing.Size(109, 26)
        Me.CmdTabelle.TabIndex = 33
        Me.CmdTabelle.Text = "Tabelle"
        Me.CmdTabelle.UseVisualStyleBackColor = True
        '
        'CmdAPE
        '
        Me.CmdAPE.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAPE.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdAPE.Enabled = False
        Me.CmdAPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAPE.ForeColor = System.Drawing.Color.Black
        Me.CmdAPE.Location = New System.Drawing.Point(5, 295)
        Me.CmdAPE.Name = "CmdAPE"
        Me.CmdAPE.Size = New System.Drawing.Size(140, 26)
        Me.CmdAPE.TabIndex = 40
        Me.CmdAPE.Text = "APE"
        Me.ToolTip1.SetToolTip(Me.CmdAPE, "Apre il quadro inquadramento gennaio 1996")
        Me.CmdAPE.UseVisualStyleBackColor = False
        Me.CmdAPE.Visible = False
        '
        'CmdRicostruzioneCarriera
        '
        Me.CmdRicostruzioneCarriera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdRicostruzioneCarriera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdRicostruzioneCarriera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdRicostruzioneCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRicostruzioneCarriera.ForeColor = System.Drawing.Color.Black
        Me.CmdRicostruzioneCarriera.Location = New System.Drawing.Point(5, 112)
        Me.CmdRicostruzioneCarriera.Name = "CmdRicostruzioneCarriera"
        Me.CmdRicostruzioneCarriera.Size = New System.Drawing.Size(140, 26)
        Me.CmdRicostruzioneCarriera.TabIndex = 36
        Me.CmdRicostruzioneCarriera.Text = "Ric. Carriera"
        Me.ToolTip1.SetToolTip(Me.CmdRicostruzioneCarriera, "Apre il quadro per la ricostruzione di carriera")
        Me.CmdRicostruzioneCarriera.UseVisualStyleBackColor = False
        '
        'CmdInquadro96
        '
        Me.CmdInquadro96.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInquadro96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInquadro96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdInquadro96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInquadro96.ForeColor = System.Drawing.Color.Black
        Me.CmdInquadro96.Location = New System.Drawing.Point(5, 146)
        Me.CmdInquadro96.Name = "CmdInquadro96"
        Me.CmdInquadro96.Size = New System.Drawing.Size(140, 26)
        Me.CmdInquadro96.TabIndex = 38
        Me.CmdInquadro96.Text = "Inquadram. 96"
        Me.ToolTip1.SetToolTip(Me.CmdInquadro96, "Apre il quadro inquadramento gennaio 1996")
        Me.CmdInquadro96.UseVisualStyleBackColor = False
        '
        'CmdTemporizzazione
        '
        Me.CmdTemporizzazione.BackColor = System.Drawing.SystemColors.Control
        Me.CmdTemporizzazione.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdTemporizzazione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdTemporizzazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdTemporizzazione.ForeColor = System.Drawing.Color.Black
        Me.CmdTemporizzazione.Location = New System.Drawing.Point(5, 180)
        Me.CmdTemporizzazione.Name = "CmdTemporizzazione"
        Me.CmdTemporizzazione.Size = New System.Drawing.Size(140, 26)
        Me.CmdTemporizzazione.TabIndex = 42
        Me.CmdTemporizzazione.Text = "Temporizzazione"
        Me.ToolTip1.SetToolTip(Me.CmdTemporizzazione, "Apre il quadro calcolo temporizzazione")
        Me.CmdTemporizzazione.UseVisualStyleBackColor = False
        '
        'CmdRiscattoUniversità
        '
        Me.CmdRiscattoUniversità.BackColor = System.Drawing.SystemColors.Control
        Me.CmdRiscattoUniversità.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdRiscattoUniversità.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdRiscattoUniversità.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRiscattoUniversità.ForeColor = System.Drawing.Color.Black
        Me.CmdRiscattoUniversità.Location = New System.Drawing.Point(5, 261)
        Me.CmdRiscattoUniversità.Name = "CmdRiscattoUniversità"
        Me.CmdRiscattoUniversità.Size = New System.Drawing.Size(140, 26)
        Me.CmdRiscattoUniversità.TabIndex = 44
        Me.CmdRiscattoUniversità.Text = "Riscatto Università"
        Me.ToolTip1.SetToolTip(Me.CmdRiscattoUniversità, "Apre il quadro calcolo temporizzazione")
        Me.CmdRiscattoUniversità.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 24)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "ALTRO SETTORE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label2, "Personale  NON scolastico")
        '
        'CmdSettoreScuola
        '
        Me.CmdSettoreScuola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSettoreScuola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSettoreScuola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSettoreScuola.ForeColor = System.Drawing.Color.Black
        Me.CmdSettoreScuola.Location = New System.Drawing.Point(5, 633)
        Me.CmdSettoreScuola.Name = "CmdSettoreScuola"
        Me.CmdSettoreScuola.Size = New System.Drawing.Size(140, 26)
        Me.CmdSettoreScuola.TabIndex = 54
        Me.CmdSettoreScuola.Text = "Dip. Scuola"
        Me.ToolTip1.SetToolTip(Me.CmdSettoreScuola, "Passa al calcolo per i dipendenti scuola")
        Me.CmdSettoreScuola.UseVisualStyleBackColor = False
        '
        'CmdAltroSettore
        '
        Me.CmdAltroSettore.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAltroSettore.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAltroSettore.Enabled = False
        Me.CmdAltroSettore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAltroSettore.ForeColor = System.Drawing.Color.Black
        Me.CmdAltroSettore.Location = New System.Drawing.Point(5, 633)
        Me.CmdAltroSettore.Name = "CmdAltroSettore"
        Me.CmdAltroSettore.Size = New System.Drawing.Size(140, 26)
        Me.CmdAltroSettore.TabIndex = 55
        Me.CmdAltroSettore.Text = "Altro Settore"
        Me.ToolTip1.SetToolTip(Me.CmdAltroSettore, "Passa al calcolo per i dipendenti di un altro settore")
        Me.CmdAltroSettore.UseVisualStyleBackColor = False
        '
        'CkEmolumento
        '
        Me.CkEmolumento.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkEmolumento.AutoSize = True
        Me.CkEmolumento.BackColor = System.Drawing.SystemColors.Control
        Me.CkEmolumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CkEmolumento.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CkEmolumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkEmolumento.Location = New System.Drawing.Point(5, 66)
        Me.CkEmolumento.Name = "CkEmolumento"
        Me.CkEmolumento.Size = New System.Drawing.Size(140, 26)
        Me.CkEmolumento.TabIndex = 46
        Me.CkEmolumento.Text = "Emolumenti"
        Me.CkEmolumento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkEmolumento.UseVisualStyleBackColor = False
        '
        'TlpScuola
        '
        Me.TlpScuola.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlpScuola.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TlpScuola.ColumnCount = 1
        Me.TlpScuola.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpScuola.Controls.Add(Me.CmdAltroSettore, 0, 11)
        Me.TlpScuola.Controls.Add(Me.GroupBox1, 0, 10)
        Me.TlpScuola.Controls.Add(Me.CkEmolumento, 0, 2)
        Me.TlpScuola.Controls.Add(Me.CmdRicostruzioneCarriera, 0, 4)
        Me.TlpScuola.Controls.Add(Me.CmdRiscattoUniversità, 0, 8)
        Me.TlpScuola.Controls.Add(Me.CmdInquadro96, 0, 5)
        Me.TlpScuola.Controls.Add(Me.CmdAPE, 0, 9)
        Me.TlpScuola.Controls.Add(Me.CmdTemporizzazione, 0, 6)
        Me.TlpScuola.Controls.Add(Me.CKTuttoContributivo, 0, 1)
        Me.TlpScuola.Controls.Add(Me.CmdEmolStipendi, 0, 7)
        Me.TlpScuola.Controls.Add(Me.EtiSettore, 0, 0)
        Me.TlpScuola.Dock = System.Windows.Forms.DockStyle.Left
        Me.TlpScuola.Location = New System.Drawing.Point(0, 53)
        Me.TlpScuola.Name = "TlpScuola"
        Me.TlpScuola.RowCount = 12
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpScuola.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpScuola.Size = New System.Drawing.Size(150, 664)
        Me.TlpScuola.TabIndex = 46
        '
        'CmdEmolStipendi
        '
        Me.CmdEmolStipendi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdEmolStipendi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdEmolStipendi.Location = New System.Drawing.Point(5, 214)
        Me.CmdEmolStipendi.Name = "CmdEmolStipendi"
        Me.CmdEmolStipendi.Size = New System.Drawing.Size(140, 39)
        Me.CmdEmolStipendi.TabIndex = 47
        Me.CmdEmolStipendi.Tag = "1"
        Me.CmdEmolStipendi.Text = "Solo Stipendi"
        Me.CmdEmolStipendi.UseVisualStyleBackColor = False
        '
        'EtiSettore
        '
        Me.EtiSettore.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSettore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EtiSettore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSettore.Location = New System.Drawing.Point(5, 2)
        Me.EtiSettore.Name = "EtiSettore"
        Me.EtiSettore.Size = New System.Drawing.Size(140, 25)
        Me.EtiSettore.TabIndex = 48
        Me.EtiSettore.Text = "DIP. SCUOLA"
        Me.EtiSettore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlpAnagrafe
        '
        Me.TlpAnagrafe.AutoSize = True
        Me.TlpAnagrafe.BackColor = System.Drawing.Color.LightSeaGreen
        Me.TlpAnagrafe.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TlpAnagrafe.ColumnCount = 2
        Me.TlpAnagrafe.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 77.40741!))
        Me.TlpAnagrafe.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.59259!))
        Me.TlpAnagrafe.Location = New System.Drawing.Point(520, 59)
        Me.TlpAnagrafe.Name = "TlpAnagrafe"
        Me.TlpAnagrafe.RowCount = 2
        Me.TlpAnagrafe.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 212.0!))
        Me.TlpAnagrafe.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpAnagrafe.Size = New System.Drawing.Size(812, 528)
        Me.TlpAnagrafe.TabIndex = 48
        '
        'TlpAltraAmministrazione
        '
        Me.TlpAltraAmministrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlpAltraAmministrazione.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TlpAltraAmministrazione.ColumnCount = 1
        Me.TlpAltraAmministrazione.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpAltraAmministrazione.Controls.Add(Me.CkSettoreAutonomo, 0, 4)
        Me.TlpAltraAmministrazione.Controls.Add(Me.CmdSettoreScuola, 0, 6)
        Me.TlpAltraAmministrazione.Controls.Add(Me.CkSettorePrivato, 0, 3)
        Me.TlpAltraAmministrazione.Controls.Add(Me.Label2, 0, 0)
        Me.TlpAltraAmministrazione.Controls.Add(Me.CkSettorePubblico, 0, 2)
        Me.TlpAltraAmministrazione.Dock = System.Windows.Forms.DockStyle.Left
        Me.TlpAltraAmministrazione.Location = New System.Drawing.Point(150, 53)
        Me.TlpAltraAmministrazione.Name = "TlpAltraAmministrazione"
        Me.TlpAltraAmministrazione.RowCount = 7
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpAltraAmministrazione.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TlpAltraAmministrazione.Size = New System.Drawing.Size(150, 664)
        Me.TlpAltraAmministrazione.TabIndex = 50
        Me.TlpAltraAmministrazione.Visible = False
        '
        'CkSettoreAutonomo
        '
        Me.CkSettoreAutonomo.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkSettoreAutonomo.AutoSize = True
        Me.CkSettoreAutonomo.BackColor = System.Drawing.SystemColors.Control
        Me.CkSettoreAutonomo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CkSettoreAutonomo.Location = New System.Drawing.Point(5, 110)
        Me.CkSettoreAutonomo.Name = "CkSettoreAutonomo"
        Me.CkSettoreAutonomo.Size = New System.Drawing.Size(140, 26)
        Me.CkSettoreAutonomo.TabIndex = 52
        Me.CkSettoreAutonomo.Text = "Autonomo"
        Me.CkSettoreAutonomo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkSettoreAutonomo.UseVisualStyleBackColor = False
        '
        'CkSettorePrivato
        '
        Me.CkSettorePrivato.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkSettorePrivato.AutoSize = True
        Me.CkSettorePrivato.BackColor = System.Drawing.SystemColors.Control
        Me.CkSettorePrivato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CkSettorePrivato.Location = New System.Drawing.Point(5, 76)
        Me.CkSettorePrivato.Name = "CkSettorePrivato"
        Me.CkSettorePrivato.Size = New System.Drawing.Size(140, 26)
        Me.CkSettorePrivato.TabIndex = 51
        Me.CkSettorePrivato.Text = "Settore Privato"
        Me.CkSettorePrivato.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkSettorePrivato.UseVisualStyleBackColor = False
        '
        'CkSettorePubblico
        '
        Me.CkSettorePubblico.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkSettorePubblico.AutoSize = True
        Me.CkSettorePubblico.BackColor = System.Drawing.SystemColors.Control
        Me.CkSettorePubblico.Checked = True
        Me.CkSettorePubblico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CkSettorePubblico.Location = New System.Drawing.Point(5, 42)
        Me.CkSettorePubblico.Name = "CkSettorePubblico"
        Me.CkSettorePubblico.Size = New System.Drawing.Size(140, 26)
        Me.CkSettorePubblico.TabIndex = 53
        Me.CkSettorePubblico.TabStop = True
        Me.CkSettorePubblico.Text = "Settore Pubblico"
        Me.CkSettorePubblico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkSettorePubblico.UseVisualStyleBackColor = False
        '
        'CmbDatoErrore
        '
        Me.CmbDatoErrore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDatoErrore.FormattingEnabled = True
        Me.CmbDatoErrore.Location = New System.Drawing.Point(3, 3)
        Me.CmbDatoErrore.Name = "CmbDatoErrore"
        Me.CmbDatoErrore.Size = New System.Drawing.Size(225, 21)
        Me.CmbDatoErrore.TabIndex = 86
        '
        'EtiMessaggio
        '
        Me.EtiMessaggio.BackColor = System.Drawing.Color.Cyan
        Me.EtiMessaggio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiMessaggio.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EtiMessaggio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMessaggio.Location = New System.Drawing.Point(300, 683)
        Me.EtiMessaggio.Name = "EtiMessaggio"
        Me.EtiMessaggio.Size = New System.Drawing.Size(1171, 34)
        Me.EtiMessaggio.TabIndex = 87
        Me.EtiMessaggio.Text = "Pronto"
        Me.EtiMessaggio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.77158!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.22842!))
        Me.TableLayoutPanel1.Controls.Add(Me.EtiSpiega96, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbDatoErrore, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 717)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1471, 30)
        Me.TableLayoutPanel1.TabIndex = 89
        '
        'MdiFrmBase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1471, 777)
        Me.Controls.Add(Me.EtiMessaggio)
        Me.Controls.Add(Me.TlpAltraAmministrazione)
        Me.Controls.Add(Me.TlpScuola)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TlpAnagrafe)
        Me.Controls.Add(Me.ProgressCalcola)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuFrmBase)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuFrmBase
        Me.MinimizeBox = False
        Me.Name = "MdiFrmBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pensione 2020"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.MenuFrmBase.ResumeLayout(False)
        Me.MenuFrmBase.PerformLayout()
        CType(Me.BpMessaggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpTFS_TFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpCodiceDipende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpTipoDatiStipendio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpDataCorrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpDataPensioneVecchiaia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpDataPensioneAnticipata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BpDataPensioneQuota100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TlpScuola.ResumeLayout(False)
        Me.TlpScuola.PerformLayout()
        Me.TlpAltraAmministrazione.ResumeLayout(False)
        Me.TlpAltraAmministrazione.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
