Partial Class FrmRiepilogoPensione
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CmdCalcola = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.TabPensione = New System.Windows.Forms.TabControl
        Me.TbStipendioMedio = New System.Windows.Forms.TabPage
        Me.CmdStampaMedia_tabella = New System.Windows.Forms.Button
        Me.CmdStampaMedia = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.EtiStipendioMedio = New System.Windows.Forms.Label
        Me.EtiMedioMensile = New System.Windows.Forms.Label
        Me.EtiComplessivoTecnico = New System.Windows.Forms.Label
        Me.EtiMesiTotali = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GrdStipendioMedio = New System.Windows.Forms.DataGridView
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StipendioAnno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImpMed18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotaleCon18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Contingenza = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotaleAnno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PuntoPerAnno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoefRivalutazione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StipendioRivalutato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NUmeroMesi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StipendioTecnico = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Totale = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IndiceIstatAnno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TbMontanteContributivoPreruolo = New System.Windows.Forms.TabPage
        Me.CmdStampaMontanteContributivoPreruolo_tabella = New System.Windows.Forms.Button
        Me.GrdMontanteContributivoPreruolo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TbMontanteContributivo = New System.Windows.Forms.TabPage
        Me.CmdStampaMontanteContributivo_tabella = New System.Windows.Forms.Button
        Me.CmdStampaMontanteContributivo = New System.Windows.Forms.Button
        Me.GrdMontanteContributivo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Imp18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImpRetrAnnoCorrenteCon18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TbMontanteContriButivoFigurativo95 = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.CmdStampaFigurativo = New System.Windows.Forms.Button
        Me.EtiMontanteContributiviFigurativo95 = New System.Windows.Forms.Label
        Me.EtiMOntanteContributivoFigurativo = New System.Windows.Forms.Label
        Me.EtiAliquotaMedia = New System.Windows.Forms.Label
        Me.EtiGiorniServizio92 = New System.Windows.Forms.Label
        Me.EtiGiorni9395 = New System.Windows.Forms.Label
        Me.EtiContribuzioneFigurativamedia = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GrdMontanteContriButivoFigurativo95 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MontanteContrRivalutato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AliquotaContribuzione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MontanteContrAnnoCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MontanteCompRivalutato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TbMedioFigurativoInabilita = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.TxtEtaRiferimento = New System.Windows.Forms.Label
        Me.TxtMontanteContributivoInabilita = New System.Windows.Forms.Label
        Me.TxtImpMedInabContributivo = New System.Windows.Forms.Label
        Me.TxtEtaPensione = New System.Windows.Forms.Label
        Me.TxtMesifigurativi = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GrdMedioFigurativoInabilita = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TbContributivoFigurativoInabilita = New System.Windows.Forms.TabPage
        Me.EtiGiorniRiferimentoTotali = New System.Windows.Forms.Label
        Me.EtiContribuzioneTeoricaTotale = New System.Windows.Forms.Label
        Me.EtiContribuzioneTeoricaFigurativaMedia = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GrdMontanteContributivoFigurativoInabilita = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TbPensione = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.IndiciIstat = New System.Windows.Forms.TabPage
        Me.GrdIndiciIstat = New System.Windows.Forms.DataGridView
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        Me.TabPensione.SuspendLayout()
        Me.TbStipendioMedio.SuspendLayout()
        CType(Me.GrdStipendioMedio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbMontanteContributivoPreruolo.SuspendLayout()
        CType(Me.GrdMontanteContributivoPreruolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbMontanteContributivo.SuspendLayout()
        CType(Me.GrdMontanteContributivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbMontanteContriButivoFigurativo95.SuspendLayout()
        CType(Me.GrdMontanteContriButivoFigurativo95, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbMedioFigurativoInabilita.SuspendLayout()
        CType(Me.GrdMedioFigurativoInabilita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbContributivoFigurativoInabilita.SuspendLayout()
        CType(Me.GrdMontanteContributivoFigurativoInabilita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbPensione.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.IndiciIstat.SuspendLayout()
        CType(Me.GrdIndiciIstat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(905, 28)
        Me.Panel1.TabIndex = 3
        Me.Panel1.TabStop = True
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(136, 26)
        Me.CmdCalcola.TabIndex = 6
        Me.CmdCalcola.Text = "c&Alcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(979, 74)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(767, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(136, 26)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'TabPensione
        '
        Me.TabPensione.AllowDrop = True
        Me.TabPensione.Controls.Add(Me.TbStipendioMedio)
        Me.TabPensione.Controls.Add(Me.TbMontanteContributivoPreruolo)
        Me.TabPensione.Controls.Add(Me.TbMontanteContributivo)
        Me.TabPensione.Controls.Add(Me.TbMontanteContriButivoFigurativo95)
        Me.TabPensione.Controls.Add(Me.TbMedioFigurativoInabilita)
        Me.TabPensione.Controls.Add(Me.TbContributivoFigurativoInabilita)
        Me.TabPensione.Controls.Add(Me.TbPensione)
        Me.TabPensione.Controls.Add(Me.IndiciIstat)
        Me.TabPensione.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPensione.HotTrack = True
        Me.TabPensione.ItemSize = New System.Drawing.Size(168, 22)
        Me.TabPensione.Location = New System.Drawing.Point(0, 48)
        Me.TabPensione.Multiline = True
        Me.TabPensione.Name = "TabPensione"
        Me.TabPensione.Padding = New System.Drawing.Point(2, 1)
        Me.TabPensione.SelectedIndex = 0
        Me.TabPensione.Size = New System.Drawing.Size(905, 495)
        Me.TabPensione.TabIndex = 4
        '
        'TbStipendioMedio
        '
        Me.TbStipendioMedio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbStipendioMedio.Controls.Add(Me.CmdStampaMedia_tabella)
        Me.TbStipendioMedio.Controls.Add(Me.CmdStampaMedia)
        Me.TbStipendioMedio.Controls.Add(Me.Label10)
        Me.TbStipendioMedio.Controls.Add(Me.Label9)
        Me.TbStipendioMedio.Controls.Add(Me.Label8)
        Me.TbStipendioMedio.Controls.Add(Me.EtiStipendioMedio)
        Me.TbStipendioMedio.Controls.Add(Me.EtiMedioMensile)
        Me.TbStipendioMedio.Controls.Add(Me.EtiComplessivoTecnico)
        Me.TbStipendioMedio.Controls.Add(Me.EtiMesiTotali)
        Me.TbStipendioMedio.Controls.Add(Me.Label1)
        Me.TbStipendioMedio.Controls.Add(Me.GrdStipendioMedio)
        Me.TbStipendioMedio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbStipendioMedio.Location = New System.Drawing.Point(4, 48)
        Me.TbStipendioMedio.Name = "TbStipendioMedio"
        Me.TbStipendioMedio.Padding = New System.Windows.Forms.Padding(3)
        Me.TbStipendioMedio.Size = New System.Drawing.Size(897, 443)
        Me.TbStipendioMedio.TabIndex = 0
        Me.TbStipendioMedio.Text = "Stipendio Medio                      "
        Me.TbStipendioMedio.UseVisualStyleBackColor = True
        '
        'CmdStampaMedia_tabella
        '
        Me.CmdStampaMedia_tabella.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMedia_tabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMedia_tabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMedia_tabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMedia_tabella.Location = New System.Drawing.Point(644, 388)
        Me.CmdStampaMedia_tabella.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMedia_tabella.Name = "CmdStampaMedia_tabella"
        Me.CmdStampaMedia_tabella.Size = New System.Drawing.Size(128, 26)
        Me.CmdStampaMedia_tabella.TabIndex = 19
        Me.CmdStampaMedia_tabella.Text = "Stampa &Tabella"
        Me.CmdStampaMedia_tabella.UseVisualStyleBackColor = False
        '
        'CmdStampaMedia
        '
        Me.CmdStampaMedia.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMedia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMedia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMedia.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMedia.Location = New System.Drawing.Point(784, 388)
        Me.CmdStampaMedia.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMedia.Name = "CmdStampaMedia"
        Me.CmdStampaMedia.Size = New System.Drawing.Size(90, 26)
        Me.CmdStampaMedia.TabIndex = 18
        Me.CmdStampaMedia.Text = "&Stampa"
        Me.CmdStampaMedia.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(15, 379)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 21)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Importo Tecnico Complessivo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(15, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 21)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Stipendio Medio"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(496, 351)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(207, 21)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Calcolo Stipendio Medio"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiStipendioMedio
        '
        Me.EtiStipendioMedio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipendioMedio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipendioMedio.Location = New System.Drawing.Point(228, 402)
        Me.EtiStipendioMedio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipendioMedio.Name = "EtiStipendioMedio"
        Me.EtiStipendioMedio.Size = New System.Drawing.Size(121, 21)
        Me.EtiStipendioMedio.TabIndex = 12
        Me.EtiStipendioMedio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMedioMensile
        '
        Me.EtiMedioMensile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMedioMensile.Location = New System.Drawing.Point(371, 402)
        Me.EtiMedioMensile.Name = "EtiMedioMensile"
        Me.EtiMedioMensile.Size = New System.Drawing.Size(91, 21)
        Me.EtiMedioMensile.TabIndex = 10
        '
        'EtiComplessivoTecnico
        '
        Me.EtiComplessivoTecnico.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiComplessivoTecnico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiComplessivoTecnico.Location = New System.Drawing.Point(228, 379)
        Me.EtiComplessivoTecnico.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiComplessivoTecnico.Name = "EtiComplessivoTecnico"
        Me.EtiComplessivoTecnico.Size = New System.Drawing.Size(121, 21)
        Me.EtiComplessivoTecnico.TabIndex = 9
        Me.EtiComplessivoTecnico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiTotali
        '
        Me.EtiMesiTotali.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiTotali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotali.Location = New System.Drawing.Point(228, 356)
        Me.EtiMesiTotali.Name = "EtiMesiTotali"
        Me.EtiMesiTotali.Size = New System.Drawing.Size(38, 21)
        Me.EtiMesiTotali.TabIndex = 7
        Me.EtiMesiTotali.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 355)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 21)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Numero Mesi Totali"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrdStipendioMedio
        '
        Me.GrdStipendioMedio.AllowUserToAddRows = False
        Me.GrdStipendioMedio.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdStipendioMedio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdStipendioMedio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdStipendioMedio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.StipendioAnno, Me.ImpMed18, Me.TotaleCon18, Me.Contingenza, Me.TotaleAnno, Me.PuntoPerAnno, Me.CoefRivalutazione, Me.StipendioRivalutato, Me.NUmeroMesi, Me.StipendioTecnico, Me.Totale, Me.IndiceIstatAnno})
        Me.GrdStipendioMedio.Location = New System.Drawing.Point(6, 6)
        Me.GrdStipendioMedio.Name = "GrdStipendioMedio"
        Me.GrdStipendioMedio.ReadOnly = True
        Me.GrdStipendioMedio.RowHeadersVisible = False
        Me.GrdStipendioMedio.Size = New System.Drawing.Size(868, 335)
        Me.GrdStipendioMedio.TabIndex = 5
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "anno"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle2
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.ReadOnly = True
        Me.Anno.Width = 50
        '
        'StipendioAnno
        '
        Me.StipendioAnno.DataPropertyName = "stipendioanno"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "n2"
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.StipendioAnno.DefaultCellStyle = DataGridViewCellStyle3
        Me.StipendioAnno.HeaderText = "Stipendio"
        Me.StipendioAnno.Name = "StipendioAnno"
        Me.StipendioAnno.ReadOnly = True
        Me.StipendioAnno.Width = 85
        '
        'ImpMed18
        '
        Me.ImpMed18.DataPropertyName = "Imp18"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.ImpMed18.DefaultCellStyle = DataGridViewCellStyle4
        Me.ImpMed18.HeaderText = "Imp 18%"
        Me.ImpMed18.Name = "ImpMed18"
        Me.ImpMed18.ReadOnly = True
        Me.ImpMed18.Width = 70
        '
        'TotaleCon18
        '
        Me.TotaleCon18.DataPropertyName = "StipendioCon18"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TotaleCon18.DefaultCellStyle = DataGridViewCellStyle5
        Me.TotaleCon18.HeaderText = "Stipendio Maggiorato 18%"
        Me.TotaleCon18.Name = "TotaleCon18"
        Me.TotaleCon18.ReadOnly = True
        Me.TotaleCon18.Width = 90
        '
        'Contingenza
        '
        Me.Contingenza.DataPropertyName = "IIS"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Contingenza.DefaultCellStyle = DataGridViewCellStyle6
        Me.Contingenza.HeaderText = "I I S"
        Me.Contingenza.Name = "Contingenza"
        Me.Contingenza.ReadOnly = True
        Me.Contingenza.Width = 70
        '
        'TotaleAnno
        '
        Me.TotaleAnno.DataPropertyName = "TotaleAnnoCon18"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TotaleAnno.DefaultCellStyle = DataGridViewCellStyle7
        Me.TotaleAnno.HeaderText = "Totale Anno"
        Me.TotaleAnno.Name = "TotaleAnno"
        Me.TotaleAnno.ReadOnly = True
        Me.TotaleAnno.Width = 90
        '
        'PuntoPerAnno
        '
        Me.PuntoPerAnno.DataPropertyName = "PuntoPeranni"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N4"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.PuntoPerAnno.DefaultCellStyle = DataGridViewCellStyle8
        Me.PuntoPerAnno.HeaderText = "Punto Per Anno"
        Me.PuntoPerAnno.Name = "PuntoPerAnno"
        Me.PuntoPerAnno.ReadOnly = True
        Me.PuntoPerAnno.Width = 65
        '
        'CoefRivalutazione
        '
        Me.CoefRivalutazione.DataPropertyName = "CoefRivalutazione"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N4"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.CoefRivalutazione.DefaultCellStyle = DataGridViewCellStyle9
        Me.CoefRivalutazione.FillWeight = 80.0!
        Me.CoefRivalutazione.HeaderText = "Coeffic. Rivalutazione"
        Me.CoefRivalutazione.Name = "CoefRivalutazione"
        Me.CoefRivalutazione.ReadOnly = True
        Me.CoefRivalutazione.Width = 80
        '
        'StipendioRivalutato
        '
        Me.StipendioRivalutato.DataPropertyName = "StipendioRivalutato"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.StipendioRivalutato.DefaultCellStyle = DataGridViewCellStyle10
        Me.StipendioRivalutato.HeaderText = "Stipendio Rivalutato"
        Me.StipendioRivalutato.Name = "StipendioRivalutato"
        Me.StipendioRivalutato.ReadOnly = True
        Me.StipendioRivalutato.Width = 90
        '
        'NUmeroMesi
        '
        Me.NUmeroMesi.DataPropertyName = "NumeroMesi"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.NUmeroMesi.DefaultCellStyle = DataGridViewCellStyle11
        Me.NUmeroMesi.HeaderText = "Numero Mesi"
        Me.NUmeroMesi.Name = "NUmeroMesi"
        Me.NUmeroMesi.ReadOnly = True
        Me.NUmeroMesi.Width = 50
        '
        'StipendioTecnico
        '
        Me.StipendioTecnico.DataPropertyName = "StipendioTecnico"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.StipendioTecnico.DefaultCellStyle = DataGridViewCellStyle12
        Me.StipendioTecnico.HeaderText = "Stipendio Tecnico"
        Me.StipendioTecnico.Name = "StipendioTecnico"
        Me.StipendioTecnico.ReadOnly = True
        Me.StipendioTecnico.Width = 110
        '
        'Totale
        '
        Me.Totale.DataPropertyName = "IndiceIstatIniziale"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Totale.DefaultCellStyle = DataGridViewCellStyle13
        Me.Totale.HeaderText = "Indice Istat Iniziale"
        Me.Totale.Name = "Totale"
        Me.Totale.ReadOnly = True
        Me.Totale.Visible = False
        Me.Totale.Width = 80
        '
        'IndiceIstatAnno
        '
        Me.IndiceIstatAnno.DataPropertyName = "IndiceIstatAnno"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.IndiceIstatAnno.DefaultCellStyle = DataGridViewCellStyle14
        Me.IndiceIstatAnno.HeaderText = "Indice Istat  Anno"
        Me.IndiceIstatAnno.Name = "IndiceIstatAnno"
        Me.IndiceIstatAnno.ReadOnly = True
        Me.IndiceIstatAnno.Visible = False
        Me.IndiceIstatAnno.Width = 80
        '
        'TbMontanteContributivoPreruolo
        '
        Me.TbMontanteContributivoPreruolo.Controls.Add(Me.CmdStampaMontanteContributivoPreruolo_tabella)
        Me.TbMontanteContributivoPreruolo.Controls.Add(Me.GrdMontanteContributivoPreruolo)
        Me.TbMontanteContributivoPreruolo.Location = New System.Drawing.Point(4, 48)
        Me.TbMontanteContributivoPreruolo.Name = "TbMontanteContributivoPreruolo"
        Me.TbMontanteContributivoPreruolo.Padding = New System.Windows.Forms.Padding(3)
        Me.TbMontanteContributivoPreruolo.Size = New System.Drawing.Size(897, 443)
        Me.TbMontanteContributivoPreruolo.TabIndex = 6
        Me.TbMontanteContributivoPreruolo.Text = "Montante Contributivo preruolo"
        Me.TbMontanteContributivoPreruolo.UseVisualStyleBackColor = True
        '
        'CmdStampaMontanteContributivoPreruolo_tabella
        '
        Me.CmdStampaMontanteContributivoPreruolo_tabella.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMontanteContributivoPreruolo_tabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Location = New System.Drawing.Point(598, 411)
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Name = "CmdStampaMontanteContributivoPreruolo_tabella"
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Size = New System.Drawing.Size(128, 26)
        Me.CmdStampaMontanteContributivoPreruolo_tabella.TabIndex = 21
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Text = "Stampa &Tabella"
        Me.CmdStampaMontanteContributivoPreruolo_tabella.UseVisualStyleBackColor = False
        '
        'GrdMontanteContributivoPreruolo
        '
        Me.GrdMontanteContributivoPreruolo.AllowUserToAddRows = False
        Me.GrdMontanteContributivoPreruolo.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdMontanteContributivoPreruolo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdMontanteContributivoPreruolo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GrdMontanteContributivoPreruolo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdMontanteContributivoPreruolo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.GrdMontanteContributivoPreruolo.Location = New System.Drawing.Point(8, 6)
        Me.GrdMontanteContributivoPreruolo.Name = "GrdMontanteContributivoPreruolo"
        Me.GrdMontanteContributivoPreruolo.ReadOnly = True
        Me.GrdMontanteContributivoPreruolo.RowHeadersVisible = False
        Me.GrdMontanteContributivoPreruolo.Size = New System.Drawing.Size(871, 387)
        Me.GrdMontanteContributivoPreruolo.TabIndex = 7
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "anno"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn24.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MontanteAnniPrecedenti"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn26.HeaderText = "Montante Anni Precedenti"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 95
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "PIL"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N6"
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn27.HeaderText = "PIL"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 65
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MontanteContrRivalutato"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn30.HeaderText = "Montante Contributivo Rivalutato"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 95
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ImpRetrAnnoCorrente"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn31.HeaderText = "Retribuzione Anno"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 95
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "ImpPerc18"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn32.HeaderText = "Imp 18%"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 70
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ImpRetrAnnoCorrenteCon18"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn33.HeaderText = "Stipendio Maggiorato del 18%"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "AliquotaContribuzione"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn34.HeaderText = "Aliquota Contribuz."
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 70
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MontanteContrAnnoCorrente"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn35.HeaderText = "Montante Contributivo Anno Corrente"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MontanteCompRivalutato"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        DataGridViewCellStyle26.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn36.HeaderText = "Montante Complessivo  Rivalutato"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'TbMontanteContributivo
        '
        Me.TbMontanteContributivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbMontanteContributivo.Controls.Add(Me.CmdStampaMontanteContributivo_tabella)
        Me.TbMontanteContributivo.Controls.Add(Me.CmdStampaMontanteContributivo)
        Me.TbMontanteContributivo.Controls.Add(Me.GrdMontanteContributivo)
        Me.TbMontanteContributivo.Location = New System.Drawing.Point(4, 48)
        Me.TbMontanteContributivo.Name = "TbMontanteContributivo"
        Me.TbMontanteContributivo.Padding = New System.Windows.Forms.Padding(3)
        Me.TbMontanteContributivo.Size = New System.Drawing.Size(897, 443)
        Me.TbMontanteContributivo.TabIndex = 1
        Me.TbMontanteContributivo.Text = "Montante Contributivo                     "
        Me.TbMontanteContributivo.UseVisualStyleBackColor = True
        '
        'CmdStampaMontanteContributivo_tabella
        '
        Me.CmdStampaMontanteContributivo_tabella.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMontanteContributivo_tabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMontanteContributivo_tabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMontanteContributivo_tabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMontanteContributivo_tabella.Location = New System.Drawing.Point(578, 413)
        Me.CmdStampaMontanteContributivo_tabella.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMontanteContributivo_tabella.Name = "CmdStampaMontanteContributivo_tabella"
        Me.CmdStampaMontanteContributivo_tabella.Size = New System.Drawing.Size(128, 26)
        Me.CmdStampaMontanteContributivo_tabella.TabIndex = 20
        Me.CmdStampaMontanteContributivo_tabella.Text = "Stampa &Tabella"
        Me.CmdStampaMontanteContributivo_tabella.UseVisualStyleBackColor = False
        '
        'CmdStampaMontanteContributivo
        '
        Me.CmdStampaMontanteContributivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdStampaMontanteContributivo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMontanteContributivo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMontanteContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMontanteContributivo.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMontanteContributivo.Location = New System.Drawing.Point(748, 454)
        Me.CmdStampaMontanteContributivo.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMontanteContributivo.Name = "CmdStampaMontanteContributivo"
        Me.CmdStampaMontanteContributivo.Size = New System.Drawing.Size(136, 26)
        Me.CmdStampaMontanteContributivo.TabIndex = 7
        Me.CmdStampaMontanteContributivo.Text = "&Stampa"
        Me.CmdStampaMontanteContributivo.UseVisualStyleBackColor = False
        '
        'GrdMontanteContributivo
        '
        Me.GrdMontanteContributivo.AllowUserToAddRows = False
        Me.GrdMontanteContributivo.AllowUserToDeleteRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdMontanteContributivo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdMontanteContributivo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.GrdMontanteContributivo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdMontanteContributivo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.Imp18, Me.ImpRetrAnnoCorrenteCon18, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.GrdMontanteContributivo.Location = New System.Drawing.Point(6, 6)
        Me.GrdMontanteContributivo.Name = "GrdMontanteContributivo"
        Me.GrdMontanteContributivo.ReadOnly = True
        Me.GrdMontanteContributivo.RowHeadersVisible = False
        Me.GrdMontanteContributivo.Size = New System.Drawing.Size(871, 387)
        Me.GrdMontanteContributivo.TabIndex = 6
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "anno"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn5.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MontanteAnniPrecedenti"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn7.HeaderText = "Montante Anni Precedenti"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 95
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PIL"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N6"
        DataGridViewCellStyle31.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn8.HeaderText = "PIL"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 65
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "MontanteContrRivalutato"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        DataGridViewCellStyle32.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn17.HeaderText = "Montante Contributivo Rivalutato"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 95
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ImpRetrAnnoCorrente"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N2"
        DataGridViewCellStyle33.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn18.HeaderText = "Retribuzione Anno"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 95
        '
        'Imp18
        '
        Me.Imp18.DataPropertyName = "ImpPerc18"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N2"
        DataGridViewCellStyle34.NullValue = Nothing
        DataGridViewCellStyle34.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Imp18.DefaultCellStyle = DataGridViewCellStyle34
        Me.Imp18.HeaderText = "Imp 18%"
        Me.Imp18.Name = "Imp18"
        Me.Imp18.ReadOnly = True
        Me.Imp18.Width = 70
        '
        'ImpRetrAnnoCorrenteCon18
        '
        Me.ImpRetrAnnoCorrenteCon18.DataPropertyName = "ImpRetrAnnoCorrenteCon18"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "N2"
        DataGridViewCellStyle35.NullValue = Nothing
        DataGridViewCellStyle35.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ImpRetrAnnoCorrenteCon18.DefaultCellStyle = DataGridViewCellStyle35
        Me.ImpRetrAnnoCorrenteCon18.HeaderText = "Stipendio Maggiorato del 18%"
        Me.ImpRetrAnnoCorrenteCon18.Name = "ImpRetrAnnoCorrenteCon18"
        Me.ImpRetrAnnoCorrenteCon18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "AliquotaContribuzione"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn20.HeaderText = "Aliquota Contribuz."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MontanteContrAnnoCorrente"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn21.HeaderText = "Montante Contributivo Anno Corrente"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MontanteCompRivalutato"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        DataGridViewCellStyle38.NullValue = Nothing
        DataGridViewCellStyle38.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn22.HeaderText = "Montante Complessivo  Rivalutato"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'TbMontanteContriButivoFigurativo95
        '
        Me.TbMontanteContriButivoFigurativo95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.Label23)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.CmdStampaFigurativo)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.EtiMontanteContributiviFigurativo95)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.EtiMOntanteContributivoFigurativo)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.EtiAliquotaMedia)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.EtiGiorniServizio92)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.EtiGiorni9395)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.EtiContribuzioneFigurativamedia)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.Label6)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.Label5)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.Label4)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.Label3)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.Label2)
        Me.TbMontanteContriButivoFigurativo95.Controls.Add(Me.GrdMontanteContriButivoFigurativo95)
        Me.TbMontanteContriButivoFigurativo95.Location = New System.Drawing.Point(4, 48)
        Me.TbMontanteContriButivoFigurativo95.Name = "TbMontanteContriButivoFigurativo95"
        Me.TbMontanteContriButivoFigurativo95.Size = New System.Drawing.Size(897, 443)
        Me.TbMontanteContriButivoFigurativo95.TabIndex = 2
        Me.TbMontanteContriButivoFigurativo95.Text = "Contributivo Figurativo   95             "
        Me.TbMontanteContriButivoFigurativo95.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(18, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(364, 21)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Contributivo Figurativo Opzione tutto Contributivo"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmdStampaFigurativo
        '
        Me.CmdStampaFigurativo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaFigurativo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaFigurativo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaFigurativo.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaFigurativo.Location = New System.Drawing.Point(791, 404)
        Me.CmdStampaFigurativo.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaFigurativo.Name = "CmdStampaFigurativo"
        Me.CmdStampaFigurativo.Size = New System.Drawing.Size(90, 32)
        Me.CmdStampaFigurativo.TabIndex = 19
        Me.CmdStampaFigurativo.Text = "&Stampa"
        Me.CmdStampaFigurativo.UseVisualStyleBackColor = False
        '
        'EtiMontanteContributiviFigurativo95
        '
        Me.EtiMontanteContributiviFigurativo95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMontanteContributiviFigurativo95.Location = New System.Drawing.Point(278, 321)
        Me.EtiMontanteContributiviFigurativo95.Name = "EtiMontanteContributiviFigurativo95"
        Me.EtiMontanteContributiviFigurativo95.Size = New System.Drawing.Size(91, 21)
        Me.EtiMontanteContributiviFigurativo95.TabIndex = 18
        Me.EtiMontanteContributiviFigurativo95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMOntanteContributivoFigurativo
        '
        Me.EtiMOntanteContributivoFigurativo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMOntanteContributivoFigurativo.Location = New System.Drawing.Point(278, 342)
        Me.EtiMOntanteContributivoFigurativo.Name = "EtiMOntanteContributivoFigurativo"
        Me.EtiMOntanteContributivoFigurativo.Size = New System.Drawing.Size(91, 21)
        Me.EtiMOntanteContributivoFigurativo.TabIndex = 17
        Me.EtiMOntanteContributivoFigurativo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAliquotaMedia
        '
        Me.EtiAliquotaMedia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAliquotaMedia.Location = New System.Drawing.Point(691, 375)
        Me.EtiAliquotaMedia.Name = "EtiAliquotaMedia"
        Me.EtiAliquotaMedia.Size = New System.Drawing.Size(91, 21)
        Me.EtiAliquotaMedia.TabIndex = 16
        Me.EtiAliquotaMedia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniServizio92
        '
        Me.EtiGiorniServizio92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniServizio92.Location = New System.Drawing.Point(691, 342)
        Me.EtiGiorniServizio92.Name = "EtiGiorniServizio92"
        Me.EtiGiorniServizio92.Size = New System.Drawing.Size(91, 21)
        Me.EtiGiorniServizio92.TabIndex = 15
        Me.EtiGiorniServizio92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorni9395
        '
        Me.EtiGiorni9395.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorni9395.Location = New System.Drawing.Point(278, 363)
        Me.EtiGiorni9395.Name = "EtiGiorni9395"
        Me.EtiGiorni9395.Size = New System.Drawing.Size(91, 21)
        Me.EtiGiorni9395.TabIndex = 14
        Me.EtiGiorni9395.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiContribuzioneFigurativamedia
        '
        Me.EtiContribuzioneFigurativamedia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiContribuzioneFigurativamedia.Location = New System.Drawing.Point(278, 384)
        Me.EtiContribuzioneFigurativamedia.Name = "EtiContribuzioneFigurativamedia"
        Me.EtiContribuzioneFigurativamedia.Size = New System.Drawing.Size(91, 21)
        Me.EtiContribuzioneFigurativamedia.TabIndex = 13
        Me.EtiContribuzioneFigurativamedia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 342)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(233, 21)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Montante Contributivo Figurativo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 363)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(233, 21)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Giorni Figurativi 93 95"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(452, 342)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(233, 21)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Giorni Servizio Fino 92"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(452, 375)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(233, 21)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Aliquota Media Finale"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 21)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Contribuzione Figurativa Media"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrdMontanteContriButivoFigurativo95
        '
        Me.GrdMontanteContriButivoFigurativo95.AllowUserToAddRows = False
        Me.GrdMontanteContriButivoFigurativo95.AllowUserToDeleteRows = False
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdMontanteContriButivoFigurativo95.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle39
        Me.GrdMontanteContriButivoFigurativo95.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdMontanteContriButivoFigurativo95.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4, Me.MontanteContrRivalutato, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.AliquotaContribuzione, Me.MontanteContrAnnoCorrente, Me.MontanteCompRivalutato})
        Me.GrdMontanteContriButivoFigurativo95.Location = New System.Drawing.Point(50, 34)
        Me.GrdMontanteContriButivoFigurativo95.Name = "GrdMontanteContriButivoFigurativo95"
        Me.GrdMontanteContriButivoFigurativo95.ReadOnly = True
        Me.GrdMontanteContriButivoFigurativo95.RowHeadersVisible = False
        Me.GrdMontanteContriButivoFigurativo95.Size = New System.Drawing.Size(781, 270)
        Me.GrdMontanteContriButivoFigurativo95.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "anno"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn1.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MontanteAnniPrecedenti"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "N2"
        DataGridViewCellStyle41.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn6.HeaderText = "Montante Anni Precedenti"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PIL"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N6"
        DataGridViewCellStyle42.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn4.HeaderText = "PIL"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 65
        '
        'MontanteContrRivalutato
        '
        Me.MontanteContrRivalutato.DataPropertyName = "MontanteContrRivalutato"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N2"
        DataGridViewCellStyle43.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.MontanteContrRivalutato.DefaultCellStyle = DataGridViewCellStyle43
        Me.MontanteContrRivalutato.HeaderText = "Montante Contributivo Rivalutato"
        Me.MontanteContrRivalutato.Name = "MontanteContrRivalutato"
        Me.MontanteContrRivalutato.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ImpRetrAnnoCorrente"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "n2"
        DataGridViewCellStyle44.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn3.HeaderText = "Retribuzione Anno"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NumeroGiorni"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn2.HeaderText = "NumeroGiorni"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 45
        '
        'AliquotaContribuzione
        '
        Me.AliquotaContribuzione.DataPropertyName = "AliquotaContribuzione"
        Me.AliquotaContribuzione.HeaderText = "Aliquota Contribuz."
        Me.AliquotaContribuzione.Name = "AliquotaContribuzione"
        Me.AliquotaContribuzione.ReadOnly = True
        Me.AliquotaContribuzione.Width = 70
        '
        'MontanteContrAnnoCorrente
        '
        Me.MontanteContrAnnoCorrente.DataPropertyName = "MontanteContrAnnoCorrente"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "N2"
        DataGridViewCellStyle46.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.MontanteContrAnnoCorrente.DefaultCellStyle = DataGridViewCellStyle46
        Me.MontanteContrAnnoCorrente.HeaderText = "Montante Contributivo Anno Corrente"
        Me.MontanteContrAnnoCorrente.Name = "MontanteContrAnnoCorrente"
        Me.MontanteContrAnnoCorrente.ReadOnly = True
        '
        'MontanteCompRivalutato
        '
        Me.MontanteCompRivalutato.DataPropertyName = "MontanteCompRivalutato"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "N2"
        DataGridViewCellStyle47.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.MontanteCompRivalutato.DefaultCellStyle = DataGridViewCellStyle47
        Me.MontanteCompRivalutato.HeaderText = "Montante Complessivo  Rivalutato"
        Me.MontanteCompRivalutato.Name = "MontanteCompRivalutato"
        Me.MontanteCompRivalutato.ReadOnly = True
        '
        'TbMedioFigurativoInabilita
        '
        Me.TbMedioFigurativoInabilita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.Button1)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.TxtEtaRiferimento)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.TxtMontanteContributivoInabilita)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.TxtImpMedInabContributivo)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.TxtEtaPensione)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.TxtMesifigurativi)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.Label16)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.Label17)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.Label18)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.Label19)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.Label20)
        Me.TbMedioFigurativoInabilita.Controls.Add(Me.GrdMedioFigurativoInabilita)
        Me.TbMedioFigurativoInabilita.Location = New System.Drawing.Point(4, 48)
        Me.TbMedioFigurativoInabilita.Name = "TbMedioFigurativoInabilita"
        Me.TbMedioFigurativoInabilita.Size = New System.Drawing.Size(897, 443)
        Me.TbMedioFigurativoInabilita.TabIndex = 3
        Me.TbMedioFigurativoInabilita.Text = "Figurativo Medio Inabilità                  "
        Me.TbMedioFigurativoInabilita.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(753, 390)
        Me.Button1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 32)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "&Stampa"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TxtEtaRiferimento
        '
        Me.TxtEtaRiferimento.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEtaRiferimento.Location = New System.Drawing.Point(270, 344)
        Me.TxtEtaRiferimento.Name = "TxtEtaRiferimento"
        Me.TxtEtaRiferimento.Size = New System.Drawing.Size(59, 21)
        Me.TxtEtaRiferimento.TabIndex = 28
        Me.TxtEtaRiferimento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMontanteContributivoInabilita
        '
        Me.TxtMontanteContributivoInabilita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtMontanteContributivoInabilita.Location = New System.Drawing.Point(681, 379)
        Me.TxtMontanteContributivoInabilita.Name = "TxtMontanteContributivoInabilita"
        Me.TxtMontanteContributivoInabilita.Size = New System.Drawing.Size(97, 21)
        Me.TxtMontanteContributivoInabilita.TabIndex = 27
        Me.TxtMontanteContributivoInabilita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtImpMedInabContributivo
        '
        Me.TxtImpMedInabContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtImpMedInabContributivo.Location = New System.Drawing.Point(681, 351)
        Me.TxtImpMedInabContributivo.Name = "TxtImpMedInabContributivo"
        Me.TxtImpMedInabContributivo.Size = New System.Drawing.Size(99, 21)
        Me.TxtImpMedInabContributivo.TabIndex = 26
        Me.TxtImpMedInabContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtEtaPensione
        '
        Me.TxtEtaPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtEtaPensione.Location = New System.Drawing.Point(270, 365)
        Me.TxtEtaPensione.Name = "TxtEtaPensione"
        Me.TxtEtaPensione.Size = New System.Drawing.Size(59, 21)
        Me.TxtEtaPensione.TabIndex = 25
        Me.TxtEtaPensione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMesifigurativi
        '
        Me.TxtMesifigurativi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtMesifigurativi.Location = New System.Drawing.Point(270, 386)
        Me.TxtMesifigurativi.Name = "TxtMesifigurativi"
        Me.TxtMesifigurativi.Size = New System.Drawing.Size(59, 21)
        Me.TxtMesifigurativi.TabIndex = 24
        Me.TxtMesifigurativi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(42, 344)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(217, 21)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Anni Età riferimento"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(42, 365)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(217, 21)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Eta Data Pensione (AA/MM)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(365, 351)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(308, 21)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Imp. Medio  Stipendio Inabilità Contributivo"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(365, 379)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(308, 21)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Montante Contributivo Inabilita"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(42, 386)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(217, 21)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Mesi Figuativi"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrdMedioFigurativoInabilita
        '
        Me.GrdMedioFigurativoInabilita.AllowUserToAddRows = False
        Me.GrdMedioFigurativoInabilita.AllowUserToDeleteRows = False
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdMedioFigurativoInabilita.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle48
        Me.GrdMedioFigurativoInabilita.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdMedioFigurativoInabilita.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.GrdMedioFigurativoInabilita.Location = New System.Drawing.Point(40, 15)
        Me.GrdMedioFigurativoInabilita.Name = "GrdMedioFigurativoInabilita"
        Me.GrdMedioFigurativoInabilita.ReadOnly = True
        Me.GrdMedioFigurativoInabilita.RowHeadersVisible = False
        Me.GrdMedioFigurativoInabilita.Size = New System.Drawing.Size(790, 310)
        Me.GrdMedioFigurativoInabilita.TabIndex = 6
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "anno"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn9.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "stipendioanno"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "n2"
        DataGridViewCellStyle50.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn10.HeaderText = "Stipendio"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PuntoPeranni"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Format = "N2"
        DataGridViewCellStyle51.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn11.HeaderText = "Punto Per Anno"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "IndiceIstatIniziale"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "N2"
        DataGridViewCellStyle52.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn12.HeaderText = "Indice Istat Iniziale"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 110
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "IndiceIstatAnno"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Format = "N2"
        DataGridViewCellStyle53.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn13.HeaderText = "Indice Istat  Anno"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "StipendioRivalutato"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Format = "N2"
        DataGridViewCellStyle54.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewTextBoxColumn14.HeaderText = "Stipendio Rivalutato"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "NumeroMesi"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Numero Mesi"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "StipendioTecnico"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N2"
        DataGridViewCellStyle55.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewTextBoxColumn16.HeaderText = "Stipendio Tecnico"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'TbContributivoFigurativoInabilita
        '
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.EtiGiorniRiferimentoTotali)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.EtiContribuzioneTeoricaTotale)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.EtiContribuzioneTeoricaFigurativaMedia)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.Label30)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.Label31)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.Label34)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.Label24)
        Me.TbContributivoFigurativoInabilita.Controls.Add(Me.GrdMontanteContributivoFigurativoInabilita)
        Me.TbContributivoFigurativoInabilita.Location = New System.Drawing.Point(4, 48)
        Me.TbContributivoFigurativoInabilita.Name = "TbContributivoFigurativoInabilita"
        Me.TbContributivoFigurativoInabilita.Padding = New System.Windows.Forms.Padding(3)
        Me.TbContributivoFigurativoInabilita.Size = New System.Drawing.Size(897, 443)
        Me.TbContributivoFigurativoInabilita.TabIndex = 5
        Me.TbContributivoFigurativoInabilita.Text = "Contributivo Figurativo   Inabilita"
        Me.TbContributivoFigurativoInabilita.UseVisualStyleBackColor = True
        '
        'EtiGiorniRiferimentoTotali
        '
        Me.EtiGiorniRiferimentoTotali.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniRiferimentoTotali.Location = New System.Drawing.Point(282, 374)
        Me.EtiGiorniRiferimentoTotali.Name = "EtiGiorniRiferimentoTotali"
        Me.EtiGiorniRiferimentoTotali.Size = New System.Drawing.Size(91, 21)
        Me.EtiGiorniRiferimentoTotali.TabIndex = 31
        Me.EtiGiorniRiferimentoTotali.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiContribuzioneTeoricaTotale
        '
        Me.EtiContribuzioneTeoricaTotale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiContribuzioneTeoricaTotale.Location = New System.Drawing.Point(282, 395)
        Me.EtiContribuzioneTeoricaTotale.Name = "EtiContribuzioneTeoricaTotale"
        Me.EtiContribuzioneTeoricaTotale.Size = New System.Drawing.Size(91, 21)
        Me.EtiContribuzioneTeoricaTotale.TabIndex = 28
        Me.EtiContribuzioneTeoricaTotale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiContribuzioneTeoricaFigurativaMedia
        '
        Me.EtiContribuzioneTeoricaFigurativaMedia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiContribuzioneTeoricaFigurativaMedia.Location = New System.Drawing.Point(282, 416)
        Me.EtiContribuzioneTeoricaFigurativaMedia.Name = "EtiContribuzioneTeoricaFigurativaMedia"
        Me.EtiContribuzioneTeoricaFigurativaMedia.Size = New System.Drawing.Size(91, 21)
        Me.EtiContribuzioneTeoricaFigurativaMedia.TabIndex = 27
        Me.EtiContribuzioneTeoricaFigurativaMedia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(22, 374)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(233, 21)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Giorni Riferimento Totali"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(22, 395)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(233, 21)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "Contribuzione Teorica Totale"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 416)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(233, 21)
        Me.Label34.TabIndex = 22
        Me.Label34.Text = "Contribuzione Figurativa Media"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(22, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(364, 21)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Contribuzione  Figurativa Media"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrdMontanteContributivoFigurativoInabilita
        '
        Me.GrdMontanteContributivoFigurativoInabilita.AllowUserToAddRows = False
        Me.GrdMontanteContributivoFigurativoInabilita.AllowUserToDeleteRows = False
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdMontanteContributivoFigurativoInabilita.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle56
        Me.GrdMontanteContributivoFigurativoInabilita.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdMontanteContributivoFigurativoInabilita.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.GrdMontanteContributivoFigurativoInabilita.Location = New System.Drawing.Point(167, 51)
        Me.GrdMontanteContributivoFigurativoInabilita.Name = "GrdMontanteContributivoFigurativoInabilita"
        Me.GrdMontanteContributivoFigurativoInabilita.ReadOnly = True
        Me.GrdMontanteContributivoFigurativoInabilita.RowHeadersVisible = False
        Me.GrdMontanteContributivoFigurativoInabilita.Size = New System.Drawing.Size(577, 310)
        Me.GrdMontanteContributivoFigurativoInabilita.TabIndex = 7
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "AnnoRif"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn19.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "RetribuzioneMedia"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Format = "n2"
        DataGridViewCellStyle58.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn23.HeaderText = "Retribuzione Media"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 120
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Indice"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle59.Format = "N2"
        DataGridViewCellStyle59.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn25.HeaderText = "Indice"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 90
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "GiorniRiferimento"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Giorni Riferimento"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 130
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ContribuzioneTeorica"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle60.Format = "N2"
        DataGridViewCellStyle60.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn29.HeaderText = "Contribuzione Teorica"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 150
        '
        'TbPensione
        '
        Me.TbPensione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbPensione.Controls.Add(Me.GroupBox1)
        Me.TbPensione.Location = New System.Drawing.Point(4, 48)
        Me.TbPensione.Name = "TbPensione"
        Me.TbPensione.Size = New System.Drawing.Size(897, 443)
        Me.TbPensione.TabIndex = 4
        Me.TbPensione.Text = "Pensione                          "
        Me.TbPensione.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(394, 253)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 21)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Importo Tecnico Complessivo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(6, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 21)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Stipendio Medio"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(15, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(207, 21)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Calcolo Stipendio Medio"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(219, 76)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 21)
        Me.Label13.TabIndex = 21
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(249, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 21)
        Me.Label14.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(219, 53)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 21)
        Me.Label15.TabIndex = 19
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(219, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 21)
        Me.Label21.TabIndex = 18
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(6, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(200, 21)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Numero Mesi Totali"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndiciIstat
        '
        Me.IndiciIstat.Controls.Add(Me.GrdIndiciIstat)
        Me.IndiciIstat.Location = New System.Drawing.Point(4, 48)
        Me.IndiciIstat.Name = "IndiciIstat"
        Me.IndiciIstat.Padding = New System.Windows.Forms.Padding(3)
        Me.IndiciIstat.Size = New System.Drawing.Size(897, 443)
        Me.IndiciIstat.TabIndex = 7
        Me.IndiciIstat.Text = "Indici Istat"
        Me.IndiciIstat.UseVisualStyleBackColor = True
        '
        'GrdIndiciIstat
        '
        Me.GrdIndiciIstat.AllowUserToAddRows = False
        Me.GrdIndiciIstat.AllowUserToDeleteRows = False
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdIndiciIstat.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle61
        Me.GrdIndiciIstat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdIndiciIstat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn44})
        Me.GrdIndiciIstat.Location = New System.Drawing.Point(232, 6)
        Me.GrdIndiciIstat.Name = "GrdIndiciIstat"
        Me.GrdIndiciIstat.ReadOnly = True
        Me.GrdIndiciIstat.RowHeadersVisible = False
        Me.GrdIndiciIstat.Size = New System.Drawing.Size(424, 429)
        Me.GrdIndiciIstat.TabIndex = 6
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Anno"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn37.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 50
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "IndiceTrovato"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle63.Format = "N4"
        DataGridViewCellStyle63.NullValue = Nothing
        DataGridViewCellStyle63.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn45.HeaderText = "Indice Trovato"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 90
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "IndiceFinale"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle64.Format = "N4"
        DataGridViewCellStyle64.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn48.HeaderText = "Indice Istat Iniziale"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 80
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "IndiceAnno"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.Format = "N4"
        DataGridViewCellStyle65.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn49.HeaderText = "Indice Istat  Anno"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 80
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Coefficiente"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.Format = "N4"
        DataGridViewCellStyle66.NullValue = Nothing
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn44.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn44.HeaderText = "Coeffic. Rivalutazione"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 80
        '
        'FrmRiepilogoPensione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 543)
        Me.Controls.Add(Me.TabPensione)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmRiepilogoPensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riepilogo Pensione"
        Me.Panel1.ResumeLayout(False)
        Me.TabPensione.ResumeLayout(False)
        Me.TbStipendioMedio.ResumeLayout(False)
        CType(Me.GrdStipendioMedio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbMontanteContributivoPreruolo.ResumeLayout(False)
        CType(Me.GrdMontanteContributivoPreruolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbMontanteContributivo.ResumeLayout(False)
        CType(Me.GrdMontanteContributivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbMontanteContriButivoFigurativo95.ResumeLayout(False)
        CType(Me.GrdMontanteContriButivoFigurativo95, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbMedioFigurativoInabilita.ResumeLayout(False)
        CType(Me.GrdMedioFigurativoInabilita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbContributivoFigurativoInabilita.ResumeLayout(False)
        CType(Me.GrdMontanteContributivoFigurativoInabilita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbPensione.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.IndiciIstat.ResumeLayout(False)
        CType(Me.GrdIndiciIstat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
