<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImmissioneRuolo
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TxtMaggiorazioni = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtGiorniPreruolo = New System.Windows.Forms.TextBox()
        Me.TxtMesiPreruolo = New System.Windows.Forms.TextBox()
        Me.TxtAnniPreruolo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MtxtDataImmissioneEconomica = New System.Windows.Forms.MaskedTextBox()
        Me.CmbMansione = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MtxtDataImmissioneGiuridica = New System.Windows.Forms.MaskedTextBox()
        Me.PannelloRisultati = New System.Windows.Forms.Panel()
        Me.EtiDataConfermaRuolo = New System.Windows.Forms.Label()
        Me.EtiClasseAssegnataConfermaRuolo = New System.Windows.Forms.Label()
        Me.EtiAnniAssegnatiConfermaRuolo = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EtiGiorniTotaleConfermaRuolo = New System.Windows.Forms.Label()
        Me.EtiMesiTotaleConfermaRuolo = New System.Windows.Forms.Label()
        Me.EtiAnniTotaleConfermaRuolo = New System.Windows.Forms.Label()
        Me.EtiGiorniRuolo = New System.Windows.Forms.Label()
        Me.EtiMesiRuolo = New System.Windows.Forms.Label()
        Me.EtiAnniRuolo = New System.Windows.Forms.Label()
        Me.EtiGiorniPreRuoloEcon = New System.Windows.Forms.Label()
        Me.EtiMesiPreRuoloEcon = New System.Windows.Forms.Label()
        Me.EtiAnniPreRuoloEcon = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiGiorniPreRuoloGiur = New System.Windows.Forms.Label()
        Me.EtiMesiPreRuoloGiur = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EtiAnniPreRuoloGiur = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampaTabella = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdDipende = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADpersonam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TxtGiorniMIlitare = New System.Windows.Forms.TextBox()
        Me.TxtMesiMilitare = New System.Windows.Forms.TextBox()
        Me.TxtAnniMilitare = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiTipoMansione = New System.Windows.Forms.Label()
        Me.MTxtDataConfermaRuolo = New System.Windows.Forms.MaskedTextBox()
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.DatoErrore = New System.Windows.Forms.StatusBarPanel()
        Me.Tipo = New System.Windows.Forms.StatusBarPanel()
        Me.Quota = New System.Windows.Forms.StatusBarPanel()
        Me.Codice_Trasformazione = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MtxtDataCalcoloRicostruzione = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CkPreruoloRidotto = New System.Windows.Forms.CheckBox()
        Me.PannelloRisultati.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdDipende, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtMaggiorazioni
        '
        Me.TxtMaggiorazioni.BackColor = System.Drawing.Color.Blue
        Me.TxtMaggiorazioni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMaggiorazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMaggiorazioni.ForeColor = System.Drawing.Color.White
        Me.TxtMaggiorazioni.Location = New System.Drawing.Point(372, 113)
        Me.TxtMaggiorazioni.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMaggiorazioni.Name = "TxtMaggiorazioni"
        Me.TxtMaggiorazioni.Size = New System.Drawing.Size(42, 22)
        Me.TxtMaggiorazioni.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 22)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Preruolo AA MM GG"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGiorniPreruolo
        '
        Me.TxtGiorniPreruolo.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniPreruolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniPreruolo.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniPreruolo.Location = New System.Drawing.Point(276, 113)
        Me.TxtGiorniPreruolo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniPreruolo.Name = "TxtGiorniPreruolo"
        Me.TxtGiorniPreruolo.Size = New System.Drawing.Size(42, 22)
        Me.TxtGiorniPreruolo.TabIndex = 6
        '
        'TxtMesiPreruolo
        '
        Me.TxtMesiPreruolo.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiPreruolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiPreruolo.ForeColor = System.Drawing.Color.White
        Me.TxtMesiPreruolo.Location = New System.Drawing.Point(226, 113)
        Me.TxtMesiPreruolo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiPreruolo.Name = "TxtMesiPreruolo"
        Me.TxtMesiPreruolo.Size = New System.Drawing.Size(42, 22)
        Me.TxtMesiPreruolo.TabIndex = 5
        '
        'TxtAnniPreruolo
        '
        Me.TxtAnniPreruolo.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniPreruolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniPreruolo.ForeColor = System.Drawing.Color.White
        Me.TxtAnniPreruolo.Location = New System.Drawing.Point(178, 113)
        Me.TxtAnniPreruolo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniPreruolo.Name = "TxtAnniPreruolo"
        Me.TxtAnniPreruolo.Size = New System.Drawing.Size(41, 22)
        Me.TxtAnniPreruolo.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 22)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Data Conferma Ruolo"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 22)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Decorenza Economica"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 22)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Mansione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtDataImmissioneEconomica
        '
        Me.MtxtDataImmissioneEconomica.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataImmissioneEconomica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataImmissioneEconomica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataImmissioneEconomica.ForeColor = System.Drawing.Color.White
        Me.MtxtDataImmissioneEconomica.Location = New System.Drawing.Point(177, 33)
        Me.MtxtDataImmissioneEconomica.Mask = "00/00/0000"
        Me.MtxtDataImmissioneEconomica.Name = "MtxtDataImmissioneEconomica"
        Me.MtxtDataImmissioneEconomica.Size = New System.Drawing.Size(90, 22)
        Me.MtxtDataImmissioneEconomica.TabIndex = 1
        Me.MtxtDataImmissioneEconomica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataImmissioneEconomica.ValidatingType = GetType(Date)
        '
        'CmbMansione
        '
        Me.CmbMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMansione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbMansione.DisplayMember = "CodicePensione"
        Me.CmbMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansione.ForeColor = System.Drawing.Color.White
        Me.CmbMansione.FormattingEnabled = True
        Me.CmbMansione.Location = New System.Drawing.Point(177, 58)
        Me.CmbMansione.Name = "CmbMansione"
        Me.CmbMansione.Size = New System.Drawing.Size(241, 24)
        Me.CmbMansione.TabIndex = 2
        Me.CmbMansione.ValueMember = "CodicePensione"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 22)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Decorrenza Guiridica"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtDataImmissioneGiuridica
        '
        Me.MtxtDataImmissioneGiuridica.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataImmissioneGiuridica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataImmissioneGiuridica.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.MtxtDataImmissioneGiuridica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataImmissioneGiuridica.ForeColor = System.Drawing.Color.White
        Me.MtxtDataImmissioneGiuridica.Location = New System.Drawing.Point(177, 7)
        Me.MtxtDataImmissioneGiuridica.Mask = "00/00/0000"
        Me.MtxtDataImmissioneGiuridica.Name = "MtxtDataImmissioneGiuridica"
        Me.MtxtDataImmissioneGiuridica.Size = New System.Drawing.Size(90, 22)
        Me.MtxtDataImmissioneGiuridica.TabIndex = 0
        Me.MtxtDataImmissioneGiuridica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataImmissioneGiuridica.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataImmissioneGiuridica.ValidatingType = GetType(Date)
        '
        'PannelloRisultati
        '
        Me.PannelloRisultati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PannelloRisultati.Controls.Add(Me.EtiDataConfermaRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiClasseAssegnataConfermaRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniAssegnatiConfermaRuolo)
        Me.PannelloRisultati.Controls.Add(Me.Label24)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniTotaleConfermaRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiTotaleConfermaRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniTotaleConfermaRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniPreRuoloEcon)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiPreRuoloEcon)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniPreRuoloEcon)
        Me.PannelloRisultati.Controls.Add(Me.Label11)
        Me.PannelloRisultati.Controls.Add(Me.Label10)
        Me.PannelloRisultati.Controls.Add(Me.Label7)
        Me.PannelloRisultati.Controls.Add(Me.Label4)
        Me.PannelloRisultati.Controls.Add(Me.Label3)
        Me.PannelloRisultati.Controls.Add(Me.Label13)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniPreRuoloGiur)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiPreRuoloGiur)
        Me.PannelloRisultati.Controls.Add(Me.Label16)
        Me.PannelloRisultati.Controls.Add(Me.Label17)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniPreRuoloGiur)
        Me.PannelloRisultati.Location = New System.Drawing.Point(445, 68)
        Me.PannelloRisultati.Name = "PannelloRisultati"
        Me.PannelloRisultati.Size = New System.Drawing.Size(348, 166)
        Me.PannelloRisultati.TabIndex = 54
        '
        'EtiDataConfermaRuolo
        '
        Me.EtiDataConfermaRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataConfermaRuolo.Location = New System.Drawing.Point(197, 3)
        Me.EtiDataConfermaRuolo.Name = "EtiDataConfermaRuolo"
        Me.EtiDataConfermaRuolo.Size = New System.Drawing.Size(141, 20)
        Me.EtiDataConfermaRuolo.TabIndex = 112
        Me.EtiDataConfermaRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClasseAssegnataConfermaRuolo
        '
        Me.EtiClasseAssegnataConfermaRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseAssegnataConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseAssegnataConfermaRuolo.Location = New System.Drawing.Point(245, 132)
        Me.EtiClasseAssegnataConfermaRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseAssegnataConfermaRuolo.Name = "EtiClasseAssegnataConfermaRuolo"
        Me.EtiClasseAssegnataConfermaRuolo.Size = New System.Drawing.Size(93, 19)
        Me.EtiClasseAssegnataConfermaRuolo.TabIndex = 111
        Me.EtiClasseAssegnataConfermaRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniAssegnatiConfermaRuolo
        '
        Me.EtiAnniAssegnatiConfermaRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniAssegnatiConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniAssegnatiConfermaRuolo.Location = New System.Drawing.Point(197, 132)
        Me.EtiAnniAssegnatiConfermaRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniAssegnatiConfermaRuolo.Name = "EtiAnniAssegnatiConfermaRuolo"
        Me.EtiAnniAssegnatiConfermaRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniAssegnatiConfermaRuolo.TabIndex = 109
        Me.EtiAnniAssegnatiConfermaRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 132)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(183, 19)
        Me.Label24.TabIndex = 108
        Me.Label24.Text = "Classe assegnata"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiGiorniTotaleConfermaRuolo
        '
        Me.EtiGiorniTotaleConfermaRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniTotaleConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotaleConfermaRuolo.Location = New System.Drawing.Point(293, 111)
        Me.EtiGiorniTotaleConfermaRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTotaleConfermaRuolo.Name = "EtiGiorniTotaleConfermaRuolo"
        Me.EtiGiorniTotaleConfermaRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniTotaleConfermaRuolo.TabIndex = 106
        Me.EtiGiorniTotaleConfermaRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiTotaleConfermaRuolo
        '
        Me.EtiMesiTotaleConfermaRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiTotaleConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotaleConfermaRuolo.Location = New System.Drawing.Point(245, 111)
        Me.EtiMesiTotaleConfermaRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTotaleConfermaRuolo.Name = "EtiMesiTotaleConfermaRuolo"
        Me.EtiMesiTotaleConfermaRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiTotaleConfermaRuolo.TabIndex = 107
        Me.EtiMesiTotaleConfermaRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTotaleConfermaRuolo
        '
        Me.EtiAnniTotaleConfermaRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTotaleConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotaleConfermaRuolo.Location = New System.Drawing.Point(197, 111)
        Me.EtiAnniTotaleConfermaRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTotaleConfermaRuolo.Name = "EtiAnniTotaleConfermaRuolo"
        Me.EtiAnniTotaleConfermaRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniTotaleConfermaRuolo.TabIndex = 105
        Me.EtiAnniTotaleConfermaRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniRuolo
        '
        Me.EtiGiorniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniRuolo.Location = New System.Drawing.Point(293, 90)
        Me.EtiGiorniRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniRuolo.Name = "EtiGiorniRuolo"
        Me.EtiGiorniRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniRuolo.TabIndex = 103
        Me.EtiGiorniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiRuolo
        '
        Me.EtiMesiRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiRuolo.Location = New System.Drawing.Point(245, 90)
        Me.EtiMesiRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiRuolo.Name = "EtiMesiRuolo"
        Me.EtiMesiRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiRuolo.TabIndex = 104
        Me.EtiMesiRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniRuolo
        '
        Me.EtiAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRuolo.Location = New System.Drawing.Point(197, 90)
        Me.EtiAnniRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniRuolo.Name = "EtiAnniRuolo"
        Me.EtiAnniRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniRuolo.TabIndex = 102
        Me.EtiAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniPreRuoloEcon
        '
        Me.EtiGiorniPreRuoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniPreRuoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniPreRuoloEcon.Location = New System.Drawing.Point(293, 48)
        Me.EtiGiorniPreRuoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniPreRuoloEcon.Name = "EtiGiorniPreRuoloEcon"
        Me.EtiGiorniPreRuoloEcon.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniPreRuoloEcon.TabIndex = 100
        Me.EtiGiorniPreRuoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPreRuoloEcon
        '
        Me.EtiMesiPreRuoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPreRuoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPreRuoloEcon.Location = New System.Drawing.Point(245, 48)
        Me.EtiMesiPreRuoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPreRuoloEcon.Name = "EtiMesiPreRuoloEcon"
        Me.EtiMesiPreRuoloEcon.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiPreRuoloEcon.TabIndex = 101
        Me.EtiMesiPreRuoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPreRuoloEcon
        '
        Me.EtiAnniPreRuoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPreRuoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPreRuoloEcon.Location = New System.Drawing.Point(197, 48)
        Me.EtiAnniPreRuoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPreRuoloEcon.Name = "EtiAnniPreRuoloEcon"
        Me.EtiAnniPreRuoloEcon.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniPreRuoloEcon.TabIndex = 99
        Me.EtiAnniPreRuoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(183, 20)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "Anzianità al"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(183, 19)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Preruolo Economico"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(183, 19)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Ruolo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 19)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Preruolo Giuridico"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(183, 19)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Totale = Ruolo + Giuridici"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(197, 27)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 19)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "a"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniPreRuoloGiur
        '
        Me.EtiGiorniPreRuoloGiur.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniPreRuoloGiur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniPreRuoloGiur.Location = New System.Drawing.Point(293, 69)
        Me.EtiGiorniPreRuoloGiur.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniPreRuoloGiur.Name = "EtiGiorniPreRuoloGiur"
        Me.EtiGiorniPreRuoloGiur.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniPreRuoloGiur.TabIndex = 38
        Me.EtiGiorniPreRuoloGiur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPreRuoloGiur
        '
        Me.EtiMesiPreRuoloGiur.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPreRuoloGiur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPreRuoloGiur.Location = New System.Drawing.Point(245, 69)
        Me.EtiMesiPreRuoloGiur.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPreRuoloGiur.Name = "EtiMesiPreRuoloGiur"
        Me.EtiMesiPreRuoloGiur.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiPreRuoloGiur.TabIndex = 39
        Me.EtiMesiPreRuoloGiur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(245, 27)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 19)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "m"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(293, 27)
        Me.Label17.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 19)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "g"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPreRuoloGiur
        '
        Me.EtiAnniPreRuoloGiur.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPreRuoloGiur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPreRuoloGiur.Location = New System.Drawing.Point(197, 69)
        Me.EtiAnniPreRuoloGiur.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPreRuoloGiur.Name = "EtiAnniPreRuoloGiur"
        Me.EtiAnniPreRuoloGiur.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniPreRuoloGiur.TabIndex = 36
        Me.EtiAnniPreRuoloGiur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdStampaTabella)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 30)
        Me.Panel1.TabIndex = 55
        '
        'CmdStampaTabella
        '
        Me.CmdStampaTabella.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampaTabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaTabella.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampaTabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaTabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaTabella.Location = New System.Drawing.Point(330, 0)
        Me.CmdStampaTabella.Name = "CmdStampaTabella"
        Me.CmdStampaTabella.Size = New System.Drawing.Size(136, 26)
        Me.CmdStampaTabella.TabIndex = 5
        Me.CmdStampaTabella.Text = "Stampa Tabella"
        Me.CmdStampaTabella.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(220, 0)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 26)
        Me.CmdStampa.TabIndex = 2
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
        Me.CmdInserisci.Location = New System.Drawing.Point(110, 0)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(110, 26)
        Me.CmdInserisci.TabIndex = 1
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
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(110, 26)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(685, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(111, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdDipende
        '
        Me.GrdDipende.AllowUserToAddRows = False
        Me.GrdDipende.AllowUserToDeleteRows = False
        Me.GrdDipende.AllowUserToOrderColumns = True
        Me.GrdDipende.AllowUserToResizeColumns = False
        Me.GrdDipende.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.GrdDipende.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDipende.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDipende.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdDipende.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDipende.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataCorrente, Me.NomeClasseStip, Me.Motivazione, Me.Mansione, Me.AnniGiuridici, Me.MesiGiuridici, Me.AnniEconomici, Me.MesiEconomici, Me.ADpersonam})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDipende.DefaultCellStyle = DataGridViewCellStyle8
        Me.GrdDipende.Location = New System.Drawing.Point(6, 239)
        Me.GrdDipende.MultiSelect = False
        Me.GrdDipende.Name = "GrdDipende"
        Me.GrdDipende.ReadOnly = True
        Me.GrdDipende.RowHeadersVisible = False
        Me.GrdDipende.RowHeadersWidth = 30
        Me.GrdDipende.Size = New System.Drawing.Size(790, 286)
        Me.GrdDipende.TabIndex = 56
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        Me.CodiceMotivazione.FillWeight = 9.390445!
        Me.CodiceMotivazione.HeaderText = "Mot."
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.ReadOnly = True
        Me.CodiceMotivazione.Width = 30
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataCorrente"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataCorrente.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataCorrente.FillWeight = 37.48186!
        Me.DataCorrente.HeaderText = "Data"
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.ReadOnly = True
        Me.DataCorrente.Width = 70
        '
        'NomeClasseStip
        '
        Me.NomeClasseStip.DataPropertyName = "NomeClasseStip"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeClasseStip.DefaultCellStyle = DataGridViewCellStyle10
        Me.NomeClasseStip.FillWeight = 334.6274!
        Me.NomeClasseStip.HeaderText = "Classe /ab"
        Me.NomeClasseStip.Name = "NomeClasseStip"
        Me.NomeClasseStip.ReadOnly = True
        Me.NomeClasseStip.Width = 49
        '
        'Motivazione
        '
        Me.Motivazione.DataPropertyName = "C_NomeMotivazione"
        DataGridViewCellStyle11.Format = "d"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Motivazione.DefaultCellStyle = DataGridViewCellStyle11
        Me.Motivazione.FillWeight = 130.1621!
        Me.Motivazione.HeaderText = "Motivazione"
        Me.Motivazione.Name = "Motivazione"
        Me.Motivazione.ReadOnly = True
        Me.Motivazione.Width = 188
        '
        'Mansione
        '
        Me.Mansione.DataPropertyName = "Mansione"
        Me.Mansione.FillWeight = 57.88138!
        Me.Mansione.HeaderText = "Qualifica"
        Me.Mansione.Name = "Mansione"
        Me.Mansione.ReadOnly = True
        Me.Mansione.Width = 180
        '
        'AnniGiuridici
        '
        Me.AnniGiuridici.DataPropertyName = "AnniGiuridici"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AnniGiuridici.DefaultCellStyle = DataGridViewCellStyle12
        Me.AnniGiuridici.FillWeight = 30.45686!
        Me.AnniGiuridici.HeaderText = "Anni  Giu/Ec"
        Me.AnniGiuridici.Name = "AnniGiuridici"
        Me.AnniGiuridici.ReadOnly = True
        Me.AnniGiuridici.Width = 45
        '
        'MesiGiuridici
        '
        Me.MesiGiuridici.DataPropertyName = "MesiGiuridici"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.MesiGiuridici.DefaultCellStyle = DataGridViewCellStyle13
        Me.MesiGiuridici.HeaderText = "Mesi Giu/Ec"
        Me.MesiGiuridici.Name = "MesiGiuridici"
        Me.MesiGiuridici.ReadOnly = True
        Me.MesiGiuridici.Width = 45
        '
        'AnniEconomici
        '
        Me.AnniEconomici.DataPropertyName = "AnniEconomici"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AnniEconomici.DefaultCellStyle = DataGridViewCellStyle14
        Me.AnniEconomici.HeaderText = "Anni SoloEc"
        Me.AnniEconomici.Name = "AnniEconomici"
        Me.AnniEconomici.ReadOnly = True
        Me.AnniEconomici.Width = 45
        '
        'MesiEconomici
        '
        Me.MesiEconomici.DataPropertyName = "MesiEconomici"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.MesiEconomici.DefaultCellStyle = DataGridViewCellStyle15
        Me.MesiEconomici.HeaderText = "Mesi SoloEc"
        Me.MesiEconomici.Name = "MesiEconomici"
        Me.MesiEconomici.ReadOnly = True
        Me.MesiEconomici.Width = 45
        '
        'ADpersonam
        '
        Me.ADpersonam.DataPropertyName = "AdPersonam"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ADpersonam.DefaultCellStyle = DataGridViewCellStyle16
        Me.ADpersonam.HeaderText = "Ad Personam"
        Me.ADpersonam.Name = "ADpersonam"
        Me.ADpersonam.ReadOnly = True
        Me.ADpersonam.Width = 71
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TxtGiorniMIlitare)
        Me.Panel3.Controls.Add(Me.TxtMesiMilitare)
        Me.Panel3.Controls.Add(Me.TxtAnniMilitare)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.EtiTipoMansione)
        Me.Panel3.Controls.Add(Me.MTxtDataConfermaRuolo)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.MtxtDataImmissioneGiuridica)
        Me.Panel3.Controls.Add(Me.MtxtDataImmissioneEconomica)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.TxtMaggiorazioni)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.CmbMansione)
        Me.Panel3.Controls.Add(Me.TxtGiorniPreruolo)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.TxtMesiPreruolo)
        Me.Panel3.Controls.Add(Me.TxtAnniPreruolo)
        Me.Panel3.Location = New System.Drawing.Point(6, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(431, 168)
        Me.Panel3.TabIndex = 57
        '
        'TxtGiorniMIlitare
        '
        Me.TxtGiorniMIlitare.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniMIlitare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniMIlitare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniMIlitare.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniMIlitare.Location = New System.Drawing.Point(277, 140)
        Me.TxtGiorniMIlitare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniMIlitare.Name = "TxtGiorniMIlitare"
        Me.TxtGiorniMIlitare.Size = New System.Drawing.Size(42, 22)
        Me.TxtGiorniMIlitare.TabIndex = 114
        '
        'TxtMesiMilitare
        '
        Me.TxtMesiMilitare.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiMilitare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiMilitare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiMilitare.ForeColor = System.Drawing.Color.White
        Me.TxtMesiMilitare.Location = New System.Drawing.Point(227, 140)
        Me.TxtMesiMilitare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiMilitare.Name = "TxtMesiMilitare"
        Me.TxtMesiMilitare.Size = New System.Drawing.Size(42, 22)
        Me.TxtMesiMilitare.TabIndex = 113
        '
        'TxtAnniMilitare
        '
        Me.TxtAnniMilitare.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniMilitare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniMilitare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniMilitare.ForeColor = System.Drawing.Color.White
        Me.TxtAnniMilitare.Location = New System.Drawing.Point(179, 140)
        Me.TxtAnniMilitare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniMilitare.Name = "TxtAnniMilitare"
        Me.TxtAnniMilitare.Size = New System.Drawing.Size(41, 22)
        Me.TxtAnniMilitare.TabIndex = 112
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 22)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Servizio Militare"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoMansione
        '
        Me.EtiTipoMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoMansione.Location = New System.Drawing.Point(363, 15)
        Me.EtiTipoMansione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiTipoMansione.Name = "EtiTipoMansione"
        Me.EtiTipoMansione.Size = New System.Drawing.Size(45, 19)
        Me.EtiTipoMansione.TabIndex = 110
        Me.EtiTipoMansione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MTxtDataConfermaRuolo
        '
        Me.MTxtDataConfermaRuolo.BackColor = System.Drawing.Color.Blue
        Me.MTxtDataConfermaRuolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MTxtDataConfermaRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtDataConfermaRuolo.ForeColor = System.Drawing.Color.White
        Me.MTxtDataConfermaRuolo.Location = New System.Drawing.Point(178, 87)
        Me.MTxtDataConfermaRuolo.Mask = "00/00/0000"
        Me.MTxtDataConfermaRuolo.Name = "MTxtDataConfermaRuolo"
        Me.MTxtDataConfermaRuolo.Size = New System.Drawing.Size(90, 22)
        Me.MTxtDataConfermaRuolo.TabIndex = 3
        Me.MTxtDataConfermaRuolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTxtDataConfermaRuolo.ValidatingType = GetType(Date)
        '
        'StampaTabella
        '
        '
        'BarraStato
        '
        Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraStato.Location = New System.Drawing.Point(0, 528)
        Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.DatoErrore, Me.Tipo, Me.Quota, Me.Codice_Trasformazione, Me.StatusBarPanel1})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(800, 25)
        Me.BarraStato.SizingGrip = False
        Me.BarraStato.TabIndex = 58
        '
        'DatoErrore
        '
        Me.DatoErrore.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.DatoErrore.Name = "DatoErrore"
        Me.DatoErrore.Text = "Pronto"
        Me.DatoErrore.Width = 500
        '
        'Tipo
        '
        Me.Tipo.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.Tipo.Width = 50
        '
        'Quota
        '
        Me.Quota.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Quota.Name = "Quota"
        Me.Quota.Width = 50
        '
        'Codice_Trasformazione
        '
        Me.Codice_Trasformazione.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Codice_Trasformazione.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Codice_Trasformazione.Name = "Codice_Trasformazione"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.StatusBarPanel1.Text = "GG"
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CkPreruoloRidotto)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.MtxtDataCalcoloRicostruzione)
        Me.Panel2.Location = New System.Drawing.Point(5, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(790, 30)
        Me.Panel2.TabIndex = 121
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(314, 22)
        Me.Label12.TabIndex = 119
        Me.Label12.Text = "Data Calcolo Ricostruzione"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtDataCalcoloRicostruzione
        '
        Me.MtxtDataCalcoloRicostruzione.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataCalcoloRicostruzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataCalcoloRicostruzione.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.MtxtDataCalcoloRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataCalcoloRicostruzione.ForeColor = System.Drawing.Color.White
        Me.MtxtDataCalcoloRicostruzione.Location = New System.Drawing.Point(328, 3)
        Me.MtxtDataCalcoloRicostruzione.Mask = "00/00/0000"
        Me.MtxtDataCalcoloRicostruzione.Name = "MtxtDataCalcoloRicostruzione"
        Me.MtxtDataCalcoloRicostruzione.Size = New System.Drawing.Size(90, 22)
        Me.MtxtDataCalcoloRicostruzione.TabIndex = 118
        Me.MtxtDataCalcoloRicostruzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataCalcoloRicostruzione.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataCalcoloRicostruzione.ValidatingType = GetType(Date)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(440, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(255, 22)
        Me.Label14.TabIndex = 120
        Me.Label14.Text = "Preruolo calcolato senza riduzione"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CkPreruoloRidotto
        '
        Me.CkPreruoloRidotto.AutoSize = True
        Me.CkPreruoloRidotto.Location = New System.Drawing.Point(733, 5)
        Me.CkPreruoloRidotto.Name = "CkPreruoloRidotto"
        Me.CkPreruoloRidotto.Size = New System.Drawing.Size(15, 14)
        Me.CkPreruoloRidotto.TabIndex = 121
        Me.CkPreruoloRidotto.UseVisualStyleBackColor = True
        '
        'FrmImmissioneRuolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 553)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GrdDipende)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PannelloRisultati)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmImmissioneRuolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carriera"
        Me.PannelloRisultati.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdDipende, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtMaggiorazioni As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniPreruolo As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiPreruolo As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniPreruolo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataImmissioneEconomica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CmbMansione As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataImmissioneGiuridica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PannelloRisultati As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniPreRuoloGiur As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPreRuoloGiur As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPreRuoloGiur As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniTotaleConfermaRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiMesiTotaleConfermaRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniTotaleConfermaRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiMesiRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniPreRuoloEcon As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPreRuoloEcon As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPreRuoloEcon As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GrdDipende As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MTxtDataConfermaRuolo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EtiDataConfermaRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiClasseAssegnataConfermaRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniAssegnatiConfermaRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiTipoMansione As System.Windows.Forms.Label
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    Friend WithEvents TxtGiorniMIlitare As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiMilitare As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniMilitare As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Public WithEvents DatoErrore As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Tipo As System.Windows.Forms.StatusBarPanel
    Public WithEvents Quota As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Codice_Trasformazione As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataCalcoloRicostruzione As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataCorrente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeClasseStip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Motivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADpersonam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdStampaTabella As System.Windows.Forms.Button
    Friend WithEvents CkPreruoloRidotto As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
