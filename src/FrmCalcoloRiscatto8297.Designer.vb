Partial Class FrmCalcoloRiscatto8297
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EtiSesso = New System.Windows.Forms.Label()
        Me.EtiMesiRichiestiArrotondati = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.EtiAnniRichiestiArrotondati = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EtiMesiRiscattoRichiesti = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.EtiGiorniRiscattoRichiesti = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EtiAnniRiscattoRichiesti = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EtiDataPresentazioneDomanda = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiMesiTotaliArrotondati = New System.Windows.Forms.Label()
        Me.EtiAnniTotaliArrotondati = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiGiorniTotaliPosseduti = New System.Windows.Forms.Label()
        Me.EtiAnniArrotondati = New System.Windows.Forms.Label()
        Me.EtiMesiTotaliPosseduti = New System.Windows.Forms.Label()
        Me.EtiAnniTotaliPosseduti = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EtiDataNascita = New System.Windows.Forms.Label()
        Me.EtiCoefficienteRiservaMatematica = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.EtiAliquotaPensione = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.EtiEtaMesi = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.EtiEtaGiorni = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.EtiEtaAnni = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Codice_Trasformazione = New System.Windows.Forms.StatusBarPanel()
        Me.Quota = New System.Windows.Forms.StatusBarPanel()
        Me.Tipo = New System.Windows.Forms.StatusBarPanel()
        Me.DatoErrore = New System.Windows.Forms.StatusBarPanel()
        Me.CmdDatiProva = New System.Windows.Forms.Button()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.EtiAliquotaPensione1 = New System.Windows.Forms.Label()
        Me.EtiStipTotaleLordoDataDomanda1 = New System.Windows.Forms.Label()
        Me.TxtAnniRiscattoRichiesti = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.MTxtStipLordoDataDomanda = New System.Windows.Forms.MaskedTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MtxtDataPresentazioneDomanda = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtGiorniTotaliPosseduti = New System.Windows.Forms.TextBox()
        Me.TxtMesiTotaliPosseduti = New System.Windows.Forms.TextBox()
        Me.TxtAnniTotaliPosseduti = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtGiorniRiscattoRichiesti = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMesiRiscattoRichiesti = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EtiStipLordoDataDomanda = New System.Windows.Forms.Label()
        Me.EtiTotaleContributiRiscattoArrotondato = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtNumeroRate = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CkEuro = New System.Windows.Forms.RadioButton()
        Me.CkLire = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EtiCoefficienteRiservaMatematica1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EtiImportoRata = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.EtiQuotaPensioneCorrispondente1 = New System.Windows.Forms.Label()
        Me.EtiImportoTredicesima = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EtiTotaleContributiRiscatto = New System.Windows.Forms.Label()
        Me.EtiStipTotaleLordoDataDomanda = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.EtiQuotaPensioneCorrispondente = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(585, 98)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 20)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "="
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Enabled = False
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(114, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(114, 31)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(114, 31)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.EtiSesso)
        Me.Panel2.Controls.Add(Me.EtiMesiRichiestiArrotondati)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.EtiAnniRichiestiArrotondati)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.EtiMesiRiscattoRichiesti)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.EtiGiorniRiscattoRichiesti)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.EtiAnniRiscattoRichiesti)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.EtiDataPresentazioneDomanda)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.EtiMesiTotaliArrotondati)
        Me.Panel2.Controls.Add(Me.EtiAnniTotaliArrotondati)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.EtiGiorniTotaliPosseduti)
        Me.Panel2.Controls.Add(Me.EtiAnniArrotondati)
        Me.Panel2.Controls.Add(Me.EtiMesiTotaliPosseduti)
        Me.Panel2.Controls.Add(Me.EtiAnniTotaliPosseduti)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.EtiDataNascita)
        Me.Panel2.Controls.Add(Me.EtiCoefficienteRiservaMatematica)
        Me.Panel2.Controls.Add(Me.Label65)
        Me.Panel2.Controls.Add(Me.Label77)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.EtiAliquotaPensione)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.EtiEtaMesi)
        Me.Panel2.Controls.Add(Me.Label75)
        Me.Panel2.Controls.Add(Me.EtiEtaGiorni)
        Me.Panel2.Controls.Add(Me.Label74)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.EtiEtaAnni)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Location = New System.Drawing.Point(3, 191)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(711, 272)
        Me.Panel2.TabIndex = 105
        '
        'EtiSesso
        '
        Me.EtiSesso.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSesso.Location = New System.Drawing.Point(500, 50)
        Me.EtiSesso.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiSesso.Name = "EtiSesso"
        Me.EtiSesso.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiSesso.Size = New System.Drawing.Size(35, 18)
        Me.EtiSesso.TabIndex = 177
        Me.EtiSesso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiRichiestiArrotondati
        '
        Me.EtiMesiRichiestiArrotondati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiRichiestiArrotondati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiRichiestiArrotondati.Location = New System.Drawing.Point(450, 200)
        Me.EtiMesiRichiestiArrotondati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiRichiestiArrotondati.Name = "EtiMesiRichiestiArrotondati"
        Me.EtiMesiRichiestiArrotondati.Size = New System.Drawing.Size(35, 18)
        Me.EtiMesiRichiestiArrotondati.TabIndex = 176
        Me.EtiMesiRichiestiArrotondati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(450, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 18)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "Sesso"
        '
        'EtiAnniRichiestiArrotondati
        '
        Me.EtiAnniRichiestiArrotondati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniRichiestiArrotondati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRichiestiArrotondati.Location = New System.Drawing.Point(362, 200)
        Me.EtiAnniRichiestiArrotondati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniRichiestiArrotondati.Name = "EtiAnniRichiestiArrotondati"
        Me.EtiAnniRichiestiArrotondati.Size = New System.Drawing.Size(35, 18)
        Me.EtiAnniRichiestiArrotondati.TabIndex = 175
        Me.EtiAnniRichiestiArrotondati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(4, 200)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(350, 18)
        Me.Label33.TabIndex = 174
        Me.Label33.Text = "Periodo da riscattare arrotondato"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(490, 200)
        Me.Label38.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 18)
        Me.Label38.TabIndex = 173
        Me.Label38.Text = "Mesi"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(401, 200)
        Me.Label39.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 18)
        Me.Label39.TabIndex = 172
        Me.Label39.Text = "Anni"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(490, 180)
        Me.Label11.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label11.Size = New System.Drawing.Size(45, 18)
        Me.Label11.TabIndex = 171
        Me.Label11.Text = "Mesi"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiRiscattoRichiesti
        '
        Me.EtiMesiRiscattoRichiesti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiRiscattoRichiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiRiscattoRichiesti.Location = New System.Drawing.Point(450, 180)
        Me.EtiMesiRiscattoRichiesti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiRiscattoRichiesti.Name = "EtiMesiRiscattoRichiesti"
        Me.EtiMesiRiscattoRichiesti.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiRiscattoRichiesti.Size = New System.Drawing.Size(35, 18)
        Me.EtiMesiRiscattoRichiesti.TabIndex = 170
        Me.EtiMesiRiscattoRichiesti.Text = "60"
        Me.EtiMesiRiscattoRichiesti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(579, 180)
        Me.Label25.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label25.Size = New System.Drawing.Size(50, 18)
        Me.Label25.TabIndex = 169
        Me.Label25.Text = "Giorni"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniRiscattoRichiesti
        '
        Me.EtiGiorniRiscattoRichiesti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniRiscattoRichiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniRiscattoRichiesti.Location = New System.Drawing.Point(541, 180)
        Me.EtiGiorniRiscattoRichiesti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniRiscattoRichiesti.Name = "EtiGiorniRiscattoRichiesti"
        Me.EtiGiorniRiscattoRichiesti.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniRiscattoRichiesti.Size = New System.Drawing.Size(35, 18)
        Me.EtiGiorniRiscattoRichiesti.TabIndex = 168
        Me.EtiGiorniRiscattoRichiesti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(401, 180)
        Me.Label27.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label27.Size = New System.Drawing.Size(45, 18)
        Me.Label27.TabIndex = 167
        Me.Label27.Text = "Anni"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 180)
        Me.Label29.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(350, 18)
        Me.Label29.TabIndex = 165
        Me.Label29.Text = "Periodo da riscattare"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAnniRiscattoRichiesti
        '
        Me.EtiAnniRiscattoRichiesti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniRiscattoRichiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRiscattoRichiesti.Location = New System.Drawing.Point(362, 180)
        Me.EtiAnniRiscattoRichiesti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniRiscattoRichiesti.Name = "EtiAnniRiscattoRichiesti"
        Me.EtiAnniRiscattoRichiesti.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniRiscattoRichiesti.Size = New System.Drawing.Size(35, 18)
        Me.EtiAnniRiscattoRichiesti.TabIndex = 166
        Me.EtiAnniRiscattoRichiesti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 30)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(350, 18)
        Me.Label17.TabIndex = 163
        Me.Label17.Text = "Data Domanda"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPresentazioneDomanda
        '
        Me.EtiDataPresentazioneDomanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPresentazioneDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPresentazioneDomanda.Location = New System.Drawing.Point(362, 30)
        Me.EtiDataPresentazioneDomanda.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataPresentazioneDomanda.Name = "EtiDataPresentazioneDomanda"
        Me.EtiDataPresentazioneDomanda.Size = New System.Drawing.Size(84, 18)
        Me.EtiDataPresentazioneDomanda.TabIndex = 164
        Me.EtiDataPresentazioneDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(231, 27)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "Elementi Necessari al calcolo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiTotaliArrotondati
        '
        Me.EtiMesiTotaliArrotondati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiTotaliArrotondati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotaliArrotondati.Location = New System.Drawing.Point(450, 155)
        Me.EtiMesiTotaliArrotondati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTotaliArrotondati.Name = "EtiMesiTotaliArrotondati"
        Me.EtiMesiTotaliArrotondati.Size = New System.Drawing.Size(35, 18)
        Me.EtiMesiTotaliArrotondati.TabIndex = 161
        Me.EtiMesiTotaliArrotondati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTotaliArrotondati
        '
        Me.EtiAnniTotaliArrotondati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTotaliArrotondati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotaliArrotondati.Location = New System.Drawing.Point(362, 155)
        Me.EtiAnniTotaliArrotondati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTotaliArrotondati.Name = "EtiAnniTotaliArrotondati"
        Me.EtiAnniTotaliArrotondati.Size = New System.Drawing.Size(35, 18)
        Me.EtiAnniTotaliArrotondati.TabIndex = 160
        Me.EtiAnniTotaliArrotondati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 155)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(350, 18)
        Me.Label10.TabIndex = 159
        Me.Label10.Text = "Servizio utile arrotondato a"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(579, 115)
        Me.Label9.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label9.Size = New System.Drawing.Size(50, 37)
        Me.Label9.TabIndex = 158
        Me.Label9.Text = "Giorni"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(401, 115)
        Me.Label8.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label8.Size = New System.Drawing.Size(45, 37)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "Anni"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(401, 90)
        Me.Label6.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label6.Size = New System.Drawing.Size(45, 18)
        Me.Label6.TabIndex = 146
        Me.Label6.Text = "Anni"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniTotaliPosseduti
        '
        Me.EtiGiorniTotaliPosseduti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniTotaliPosseduti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotaliPosseduti.Location = New System.Drawing.Point(541, 115)
        Me.EtiGiorniTotaliPosseduti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTotaliPosseduti.Name = "EtiGiorniTotaliPosseduti"
        Me.EtiGiorniTotaliPosseduti.Size = New System.Drawing.Size(35, 37)
        Me.EtiGiorniTotaliPosseduti.TabIndex = 11
        Me.EtiGiorniTotaliPosseduti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniArrotondati
        '
        Me.EtiAnniArrotondati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniArrotondati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniArrotondati.Location = New System.Drawing.Point(362, 90)
        Me.EtiAnniArrotondati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniArrotondati.Name = "EtiAnniArrotondati"
        Me.EtiAnniArrotondati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniArrotondati.Size = New System.Drawing.Size(35, 18)
        Me.EtiAnniArrotondati.TabIndex = 145
        Me.EtiAnniArrotondati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiTotaliPosseduti
        '
        Me.EtiMesiTotaliPosseduti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiTotaliPosseduti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotaliPosseduti.Location = New System.Drawing.Point(450, 115)
        Me.EtiMesiTotaliPosseduti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTotaliPosseduti.Name = "EtiMesiTotaliPosseduti"
        Me.EtiMesiTotaliPosseduti.Size = New System.Drawing.Size(35, 37)
        Me.EtiMesiTotaliPosseduti.TabIndex = 10
        Me.EtiMesiTotaliPosseduti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTotaliPosseduti
        '
        Me.EtiAnniTotaliPosseduti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniTotaliPosseduti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotaliPosseduti.Location = New System.Drawing.Point(362, 115)
        Me.EtiAnniTotaliPosseduti.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTotaliPosseduti.Name = "EtiAnniTotaliPosseduti"
        Me.EtiAnniTotaliPosseduti.Size = New System.Drawing.Size(35, 37)
        Me.EtiAnniTotaliPosseduti.TabIndex = 9
        Me.EtiAnniTotaliPosseduti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 50)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(350, 18)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Data Nascita"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 225)
        Me.Label20.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(350, 18)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Aliquota di pensione complessiva"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 115)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 37)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Servizio utile a pensione alla data della domanda " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           (c" &
    "ompreso servizio da riscattare)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 245)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(350, 18)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Coefficiente riserva matematica"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataNascita
        '
        Me.EtiDataNascita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataNascita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataNascita.Location = New System.Drawing.Point(362, 50)
        Me.EtiDataNascita.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataNascita.Name = "EtiDataNascita"
        Me.EtiDataNascita.Size = New System.Drawing.Size(84, 18)
        Me.EtiDataNascita.TabIndex = 49
        Me.EtiDataNascita.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiCoefficienteRiservaMatematica
        '
        Me.EtiCoefficienteRiservaMatematica.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCoefficienteRiservaMatematica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCoefficienteRiservaMatematica.Location = New System.Drawing.Point(362, 245)
        Me.EtiCoefficienteRiservaMatematica.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiCoefficienteRiservaMatematica.Name = "EtiCoefficienteRiservaMatematica"
        Me.EtiCoefficienteRiservaMatematica.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiCoefficienteRiservaMatematica.Size = New System.Drawing.Size(84, 18)
        Me.EtiCoefficienteRiservaMatematica.TabIndex = 68
        Me.EtiCoefficienteRiservaMatematica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(490, 155)
        Me.Label65.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(45, 18)
        Me.Label65.TabIndex = 132
        Me.Label65.Text = "Mesi"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(490, 70)
        Me.Label77.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label77.Size = New System.Drawing.Size(45, 18)
        Me.Label77.TabIndex = 144
        Me.Label77.Text = "Mesi"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(401, 155)
        Me.Label61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 18)
        Me.Label61.TabIndex = 131
        Me.Label61.Text = "Anni"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAliquotaPensione
        '
        Me.EtiAliquotaPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAliquotaPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAliquotaPensione.Location = New System.Drawing.Point(362, 225)
        Me.EtiAliquotaPensione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAliquotaPensione.Name = "EtiAliquotaPensione"
        Me.EtiAliquotaPensione.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAliquotaPensione.Size = New System.Drawing.Size(84, 18)
        Me.EtiAliquotaPensione.TabIndex = 73
        Me.EtiAliquotaPensione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(490, 115)
        Me.Label52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 37)
        Me.Label52.TabIndex = 130
        Me.Label52.Text = "Mesi"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiEtaMesi
        '
        Me.EtiEtaMesi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiEtaMesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaMesi.Location = New System.Drawing.Point(450, 70)
        Me.EtiEtaMesi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiEtaMesi.Name = "EtiEtaMesi"
        Me.EtiEtaMesi.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiEtaMesi.Size = New System.Drawing.Size(35, 18)
        Me.EtiEtaMesi.TabIndex = 143
        Me.EtiEtaMesi.Text = "60"
        Me.EtiEtaMesi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(579, 70)
        Me.Label75.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label75.Size = New System.Drawing.Size(50, 18)
        Me.Label75.TabIndex = 142
        Me.Label75.Text = "Giorni"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiEtaGiorni
        '
        Me.EtiEtaGiorni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiEtaGiorni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaGiorni.Location = New System.Drawing.Point(541, 70)
        Me.EtiEtaGiorni.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiEtaGiorni.Name = "EtiEtaGiorni"
        Me.EtiEtaGiorni.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiEtaGiorni.Size = New System.Drawing.Size(35, 18)
        Me.EtiEtaGiorni.TabIndex = 141
        Me.EtiEtaGiorni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(401, 70)
        Me.Label74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label74.Size = New System.Drawing.Size(45, 18)
        Me.Label74.TabIndex = 140
        Me.Label74.Text = "Anni"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(5, 70)
        Me.Label34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(350, 18)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "Età alla data della domanda"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiEtaAnni
        '
        Me.EtiEtaAnni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiEtaAnni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaAnni.Location = New System.Drawing.Point(362, 70)
        Me.EtiEtaAnni.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiEtaAnni.Name = "EtiEtaAnni"
        Me.EtiEtaAnni.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiEtaAnni.Size = New System.Drawing.Size(35, 18)
        Me.EtiEtaAnni.TabIndex = 136
        Me.EtiEtaAnni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(5, 90)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(350, 18)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "Età Arrotondata"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Codice_Trasformazione
        '
        Me.Codice_Trasformazione.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Codice_Trasformazione.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Codice_Trasformazione.Name = "Codice_Trasformazione"
        '
        'Quota
        '
        Me.Quota.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Quota.Name = "Quota"
        Me.Quota.Width = 50
        '
        'Tipo
        '
        Me.Tipo.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        '
        'DatoErrore
        '
        Me.DatoErrore.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.DatoErrore.Name = "DatoErrore"
        Me.DatoErrore.Text = "Pronto"
        Me.DatoErrore.Width = 500
        '
        'CmdDatiProva
        '
        Me.CmdDatiProva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdDatiProva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdDatiProva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDatiProva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDatiProva.ForeColor = System.Drawing.Color.Black
        Me.CmdDatiProva.Location = New System.Drawing.Point(228, 0)
        Me.CmdDatiProva.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdDatiProva.Name = "CmdDatiProva"
        Me.CmdDatiProva.Size = New System.Drawing.Size(114, 31)
        Me.CmdDatiProva.TabIndex = 1
        Me.CmdDatiProva.Text = "Dati Prova"
        Me.CmdDatiProva.UseVisualStyleBackColor = False
        '
        'BarraStato
        '
        Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraStato.Location = New System.Drawing.Point(0, 647)
        Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.DatoErrore, Me.Tipo, Me.Quota, Me.Codice_Trasformazione})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(729, 25)
        Me.BarraStato.SizingGrip = False
        Me.BarraStato.TabIndex = 107
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdDatiProva)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(729, 35)
        Me.Panel1.TabIndex = 104
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(611, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(114, 31)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'EtiAliquotaPensione1
        '
        Me.EtiAliquotaPensione1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAliquotaPensione1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAliquotaPensione1.Location = New System.Drawing.Point(362, 98)
        Me.EtiAliquotaPensione1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAliquotaPensione1.Name = "EtiAliquotaPensione1"
        Me.EtiAliquotaPensione1.Size = New System.Drawing.Size(78, 20)
        Me.EtiAliquotaPensione1.TabIndex = 129
        Me.EtiAliquotaPensione1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiStipTotaleLordoDataDomanda1
        '
        Me.EtiStipTotaleLordoDataDomanda1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipTotaleLordoDataDomanda1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipTotaleLordoDataDomanda1.Location = New System.Drawing.Point(470, 98)
        Me.EtiStipTotaleLordoDataDomanda1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipTotaleLordoDataDomanda1.Name = "EtiStipTotaleLordoDataDomanda1"
        Me.EtiStipTotaleLordoDataDomanda1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipTotaleLordoDataDomanda1.Size = New System.Drawing.Size(110, 20)
        Me.EtiStipTotaleLordoDataDomanda1.TabIndex = 106
        Me.EtiStipTotaleLordoDataDomanda1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAnniRiscattoRichiesti
        '
        Me.TxtAnniRiscattoRichiesti.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniRiscattoRichiesti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniRiscattoRichiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniRiscattoRichiesti.ForeColor = System.Drawing.Color.White
        Me.TxtAnniRiscattoRichiesti.Location = New System.Drawing.Point(366, 90)
        Me.TxtAnniRiscattoRichiesti.MaxLength = 15
        Me.TxtAnniRiscattoRichiesti.Name = "TxtAnniRiscattoRichiesti"
        Me.TxtAnniRiscattoRichiesti.Size = New System.Drawing.Size(46, 22)
        Me.TxtAnniRiscattoRichiesti.TabIndex = 2
        Me.TxtAnniRiscattoRichiesti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(445, 122)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 20)
        Me.Label66.TabIndex = 107
        Me.Label66.Text = "*"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MTxtStipLordoDataDomanda
        '
        Me.MTxtStipLordoDataDomanda.BackColor = System.Drawing.Color.Blue
        Me.MTxtStipLordoDataDomanda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MTxtStipLordoDataDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtStipLordoDataDomanda.ForeColor = System.Drawing.Color.White
        Me.MTxtStipLordoDataDomanda.Location = New System.Drawing.Point(366, 40)
        Me.MTxtStipLordoDataDomanda.Mask = "999 999 000"
        Me.MTxtStipLordoDataDomanda.Name = "MTxtStipLordoDataDomanda"
        Me.MTxtStipLordoDataDomanda.Size = New System.Drawing.Size(109, 22)
        Me.MTxtStipLordoDataDomanda.TabIndex = 1
        Me.MTxtStipLordoDataDomanda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTxtStipLordoDataDomanda.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(42, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(313, 15)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "Stipendio Annuo Lordo alla data della domanda"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(196, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 15)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "Data Domanda Riscatto"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MtxtDataPresentazioneDomanda
        '
        Me.MtxtDataPresentazioneDomanda.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataPresentazioneDomanda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataPresentazioneDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataPresentazioneDomanda.ForeColor = System.Drawing.Color.White
        Me.MtxtDataPresentazioneDomanda.Location = New System.Drawing.Point(366, 12)
        Me.MtxtDataPresentazioneDomanda.Mask = "00/00/0000"
        Me.MtxtDataPresentazioneDomanda.Name = "MtxtDataPresentazioneDomanda"
        Me.MtxtDataPresentazioneDomanda.Size = New System.Drawing.Size(109, 22)
        Me.MtxtDataPresentazioneDomanda.TabIndex = 0
        Me.MtxtDataPresentazioneDomanda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(30, 116)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(325, 15)
        Me.Label16.TabIndex = 52
        Me.Label16.Tag = "Servizio utile a pensione alla data della domanda  (compreso servizio da riscatta" &
    "re)"
        Me.Label16.Text = "Servizio utile a pensione alla data della domanda"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGiorniTotaliPosseduti
        '
        Me.TxtGiorniTotaliPosseduti.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniTotaliPosseduti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniTotaliPosseduti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniTotaliPosseduti.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniTotaliPosseduti.Location = New System.Drawing.Point(471, 114)
        Me.TxtGiorniTotaliPosseduti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniTotaliPosseduti.MaxLength = 15
        Me.TxtGiorniTotaliPosseduti.Name = "TxtGiorniTotaliPosseduti"
        Me.TxtGiorniTotaliPosseduti.Size = New System.Drawing.Size(46, 22)
        Me.TxtGiorniTotaliPosseduti.TabIndex = 7
        Me.TxtGiorniTotaliPosseduti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiTotaliPosseduti
        '
        Me.TxtMesiTotaliPosseduti.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiTotaliPosseduti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiTotaliPosseduti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiTotaliPosseduti.ForeColor = System.Drawing.Color.White
        Me.TxtMesiTotaliPosseduti.Location = New System.Drawing.Point(419, 114)
        Me.TxtMesiTotaliPosseduti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiTotaliPosseduti.MaxLength = 15
        Me.TxtMesiTotaliPosseduti.Name = "TxtMesiTotaliPosseduti"
        Me.TxtMesiTotaliPosseduti.Size = New System.Drawing.Size(46, 22)
        Me.TxtMesiTotaliPosseduti.TabIndex = 6
        Me.TxtMesiTotaliPosseduti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniTotaliPosseduti
        '
        Me.TxtAnniTotaliPosseduti.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniTotaliPosseduti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniTotaliPosseduti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniTotaliPosseduti.ForeColor = System.Drawing.Color.White
        Me.TxtAnniTotaliPosseduti.Location = New System.Drawing.Point(366, 114)
        Me.TxtAnniTotaliPosseduti.MaxLength = 15
        Me.TxtAnniTotaliPosseduti.Name = "TxtAnniTotaliPosseduti"
        Me.TxtAnniTotaliPosseduti.Size = New System.Drawing.Size(46, 22)
        Me.TxtAnniTotaliPosseduti.TabIndex = 5
        Me.TxtAnniTotaliPosseduti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(470, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 22)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "GG"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtGiorniRiscattoRichiesti
        '
        Me.TxtGiorniRiscattoRichiesti.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniRiscattoRichiesti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniRiscattoRichiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniRiscattoRichiesti.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniRiscattoRichiesti.Location = New System.Drawing.Point(471, 90)
        Me.TxtGiorniRiscattoRichiesti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniRiscattoRichiesti.MaxLength = 15
        Me.TxtGiorniRiscattoRichiesti.Name = "TxtGiorniRiscattoRichiesti"
        Me.TxtGiorniRiscattoRichiesti.Size = New System.Drawing.Size(46, 22)
        Me.TxtGiorniRiscattoRichiesti.TabIndex = 4
        Me.TxtGiorniRiscattoRichiesti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(366, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 22)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "AA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(419, 65)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 22)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "MM"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtMesiRiscattoRichiesti
        '
        Me.TxtMesiRiscattoRichiesti.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiRiscattoRichiesti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiRiscattoRichiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiRiscattoRichiesti.ForeColor = System.Drawing.Color.White
        Me.TxtMesiRiscattoRichiesti.Location = New System.Drawing.Point(419, 90)
        Me.TxtMesiRiscattoRichiesti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiRiscattoRichiesti.MaxLength = 15
        Me.TxtMesiRiscattoRichiesti.Name = "TxtMesiRiscattoRichiesti"
        Me.TxtMesiRiscattoRichiesti.Size = New System.Drawing.Size(46, 22)
        Me.TxtMesiRiscattoRichiesti.TabIndex = 3
        Me.TxtMesiRiscattoRichiesti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(209, 91)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 15)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Periodo da Riscattare"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(231, 27)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Calcolo del contributo"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 26)
        Me.Label23.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(350, 20)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Stipendio Annuo Lordo alla data della domanda"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiStipLordoDataDomanda
        '
        Me.EtiStipLordoDataDomanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipLordoDataDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipLordoDataDomanda.Location = New System.Drawing.Point(362, 26)
        Me.EtiStipLordoDataDomanda.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipLordoDataDomanda.Name = "EtiStipLordoDataDomanda"
        Me.EtiStipLordoDataDomanda.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipLordoDataDomanda.Size = New System.Drawing.Size(110, 20)
        Me.EtiStipLordoDataDomanda.TabIndex = 77
        Me.EtiStipLordoDataDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTotaleContributiRiscattoArrotondato
        '
        Me.EtiTotaleContributiRiscattoArrotondato.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTotaleContributiRiscattoArrotondato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotaleContributiRiscattoArrotondato.Location = New System.Drawing.Point(362, 147)
        Me.EtiTotaleContributiRiscattoArrotondato.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiTotaleContributiRiscattoArrotondato.Name = "EtiTotaleContributiRiscattoArrotondato"
        Me.EtiTotaleContributiRiscattoArrotondato.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiTotaleContributiRiscattoArrotondato.Size = New System.Drawing.Size(85, 20)
        Me.EtiTotaleContributiRiscattoArrotondato.TabIndex = 105
        Me.EtiTotaleContributiRiscattoArrotondato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox2.Controls.Add(Me.TxtNumeroRate)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.CkEuro)
        Me.GroupBox2.Controls.Add(Me.CkLire)
        Me.GroupBox2.Controls.Add(Me.MTxtStipLordoDataDomanda)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.MtxtDataPresentazioneDomanda)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniTotaliPosseduti)
        Me.GroupBox2.Controls.Add(Me.TxtMesiTotaliPosseduti)
        Me.GroupBox2.Controls.Add(Me.TxtAnniTotaliPosseduti)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniRiscattoRichiesti)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtMesiRiscattoRichiesti)
        Me.GroupBox2.Controls.Add(Me.TxtAnniRiscattoRichiesti)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(3, 45)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(711, 143)
        Me.GroupBox2.TabIndex = 103
        Me.GroupBox2.TabStop = False
        '
        'TxtNumeroRate
        '
        Me.TxtNumeroRate.BackColor = System.Drawing.Color.Blue
        Me.TxtNumeroRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNumeroRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNumeroRate.ForeColor = System.Drawing.Color.White
        Me.TxtNumeroRate.Location = New System.Drawing.Point(623, 90)
        Me.TxtNumeroRate.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtNumeroRate.MaxLength = 15
        Me.TxtNumeroRate.Name = "TxtNumeroRate"
        Me.TxtNumeroRate.Size = New System.Drawing.Size(46, 22)
        Me.TxtNumeroRate.TabIndex = 8
        Me.TxtNumeroRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(525, 91)
        Me.Label30.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(92, 15)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "Numero Rate"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CkEuro
        '
        Me.CkEuro.AutoSize = True
        Me.CkEuro.Checked = True
        Me.CkEuro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkEuro.Location = New System.Drawing.Point(623, 45)
        Me.CkEuro.Name = "CkEuro"
        Me.CkEuro.Size = New System.Drawing.Size(51, 17)
        Me.CkEuro.TabIndex = 63
        Me.CkEuro.TabStop = True
        Me.CkEuro.Text = "Euro"
        Me.CkEuro.UseVisualStyleBackColor = True
        '
        'CkLire
        '
        Me.CkLire.AutoSize = True
        Me.CkLire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkLire.Location = New System.Drawing.Point(623, 17)
        Me.CkLire.Name = "CkLire"
        Me.CkLire.Size = New System.Drawing.Size(46, 17)
        Me.CkLire.TabIndex = 62
        Me.CkLire.Text = "Lire"
        Me.CkLire.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 50)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(350, 20)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Tredicesima mensilità"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(445, 98)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 20)
        Me.Label28.TabIndex = 100
        Me.Label28.Text = "*"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiCoefficienteRiservaMatematica1
        '
        Me.EtiCoefficienteRiservaMatematica1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiCoefficienteRiservaMatematica1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCoefficienteRiservaMatematica1.Location = New System.Drawing.Point(362, 122)
        Me.EtiCoefficienteRiservaMatematica1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiCoefficienteRiservaMatematica1.Name = "EtiCoefficienteRiservaMatematica1"
        Me.EtiCoefficienteRiservaMatematica1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiCoefficienteRiservaMatematica1.Size = New System.Drawing.Size(78, 20)
        Me.EtiCoefficienteRiservaMatematica1.TabIndex = 133
        Me.EtiCoefficienteRiservaMatematica1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.EtiImportoRata)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.EtiStipLordoDataDomanda)
        Me.Panel3.Controls.Add(Me.EtiTotaleContributiRiscattoArrotondato)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.EtiQuotaPensioneCorrispondente1)
        Me.Panel3.Controls.Add(Me.EtiImportoTredicesima)
        Me.Panel3.Controls.Add(Me.EtiCoefficienteRiservaMatematica1)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.EtiTotaleContributiRiscatto)
        Me.Panel3.Controls.Add(Me.EtiStipTotaleLordoDataDomanda)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.EtiQuotaPensioneCorrispondente)
        Me.Panel3.Controls.Add(Me.Label73)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.EtiAliquotaPensione1)
        Me.Panel3.Controls.Add(Me.EtiStipTotaleLordoDataDomanda1)
        Me.Panel3.Location = New System.Drawing.Point(3, 466)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(711, 178)
        Me.Panel3.TabIndex = 106
        '
        'EtiImportoRata
        '
        Me.EtiImportoRata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImportoRata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImportoRata.Location = New System.Drawing.Point(612, 147)
        Me.EtiImportoRata.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiImportoRata.Name = "EtiImportoRata"
        Me.EtiImportoRata.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImportoRata.Size = New System.Drawing.Size(85, 20)
        Me.EtiImportoRata.TabIndex = 154
        Me.EtiImportoRata.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(559, 147)
        Me.Label12.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "Rata"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 147)
        Me.Label37.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(350, 20)
        Me.Label37.TabIndex = 128
        Me.Label37.Text = "Totale contributi di riscatto"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiQuotaPensioneCorrispondente1
        '
        Me.EtiQuotaPensioneCorrispondente1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiQuotaPensioneCorrispondente1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiQuotaPensioneCorrispondente1.Location = New System.Drawing.Point(470, 122)
        Me.EtiQuotaPensioneCorrispondente1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiQuotaPensioneCorrispondente1.Name = "EtiQuotaPensioneCorrispondente1"
        Me.EtiQuotaPensioneCorrispondente1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiQuotaPensioneCorrispondente1.Size = New System.Drawing.Size(107, 20)
        Me.EtiQuotaPensioneCorrispondente1.TabIndex = 134
        Me.EtiQuotaPensioneCorrispondente1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImportoTredicesima
        '
        Me.EtiImportoTredicesima.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImportoTredicesima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImportoTredicesima.Location = New System.Drawing.Point(362, 50)
        Me.EtiImportoTredicesima.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiImportoTredicesima.Name = "EtiImportoTredicesima"
        Me.EtiImportoTredicesima.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImportoTredicesima.Size = New System.Drawing.Size(110, 20)
        Me.EtiImportoTredicesima.TabIndex = 79
        Me.EtiImportoTredicesima.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 74)
        Me.Label14.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(350, 20)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Totale"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTotaleContributiRiscatto
        '
        Me.EtiTotaleContributiRiscatto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTotaleContributiRiscatto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotaleContributiRiscatto.Location = New System.Drawing.Point(612, 122)
        Me.EtiTotaleContributiRiscatto.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiTotaleContributiRiscatto.Name = "EtiTotaleContributiRiscatto"
        Me.EtiTotaleContributiRiscatto.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiTotaleContributiRiscatto.Size = New System.Drawing.Size(85, 20)
        Me.EtiTotaleContributiRiscatto.TabIndex = 135
        Me.EtiTotaleContributiRiscatto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipTotaleLordoDataDomanda
        '
        Me.EtiStipTotaleLordoDataDomanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipTotaleLordoDataDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipTotaleLordoDataDomanda.Location = New System.Drawing.Point(362, 74)
        Me.EtiStipTotaleLordoDataDomanda.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipTotaleLordoDataDomanda.Name = "EtiStipTotaleLordoDataDomanda"
        Me.EtiStipTotaleLordoDataDomanda.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipTotaleLordoDataDomanda.Size = New System.Drawing.Size(110, 20)
        Me.EtiStipTotaleLordoDataDomanda.TabIndex = 107
        Me.EtiStipTotaleLordoDataDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(5, 122)
        Me.Label55.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(350, 20)
        Me.Label55.TabIndex = 111
        Me.Label55.Text = "Riserva matematica"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiQuotaPensioneCorrispondente
        '
        Me.EtiQuotaPensioneCorrispondente.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiQuotaPensioneCorrispondente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiQuotaPensioneCorrispondente.Location = New System.Drawing.Point(612, 98)
        Me.EtiQuotaPensioneCorrispondente.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiQuotaPensioneCorrispondente.Name = "EtiQuotaPensioneCorrispondente"
        Me.EtiQuotaPensioneCorrispondente.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiQuotaPensioneCorrispondente.Size = New System.Drawing.Size(85, 20)
        Me.EtiQuotaPensioneCorrispondente.TabIndex = 152
        Me.EtiQuotaPensioneCorrispondente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(583, 122)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(21, 20)
        Me.Label73.TabIndex = 139
        Me.Label73.Text = "="
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 98)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(350, 20)
        Me.Label18.TabIndex = 102
        Me.Label18.Text = "Quota Pensione corrispondente al periodo da riscattare"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmCalcoloRiscatto8297
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 672)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "FrmCalcoloRiscatto8297"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcolo Riscatto Domanda fatta Prima del  luglio  1997"
        Me.Panel2.ResumeLayout(False)
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
