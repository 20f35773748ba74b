Partial Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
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
        Me.Etistipin = New System.Windows.Forms.Label()
        Me.EtiStipInNuovo01 = New System.Windows.Forms.Label()
        Me.EtiStipInNuovo = New System.Windows.Forms.Label()
        Me.Etistipmat = New System.Windows.Forms.Label()
        Me.Etistipmat01 = New System.Windows.Forms.Label()
        Me.EtiDiffStip = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.EtiClasseIniziale = New System.Windows.Forms.Label()
        Me.EtiClasseAssegnata = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EtiGiorniVecchiaMansione = New System.Windows.Forms.Label()
        Me.EtiMesiVecchiaMansione = New System.Windows.Forms.Label()
        Me.TxtGiorniEconomici = New System.Windows.Forms.TextBox()
        Me.TxtGiorniGiuridici = New System.Windows.Forms.TextBox()
        Me.EtiAnniVecchiaMansione = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CmbMansionePrecedente = New System.Windows.Forms.ComboBox()
        Me.TDataCalcolo = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMesiEconomici = New System.Windows.Forms.TextBox()
        Me.TxtAnniEconomici = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtMesiGiuridici = New System.Windows.Forms.TextBox()
        Me.TxtAnniGiuridici = New System.Windows.Forms.TextBox()
        Me.CmbMansioneSuccessiva = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EtistipIn01 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EtiDiffStip01 = New System.Windows.Forms.Label()
        Me.EtiStipMatNuovo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.EtiAdPersonam = New System.Windows.Forms.Label()
        Me.EtiStipMatNuovo01 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.EtiStipInf01 = New System.Windows.Forms.Label()
        Me.EtiStipInf = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EtiClasseAssegnata01 = New System.Windows.Forms.Label()
        Me.EtiAnzGiorni = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.EtiGiorniMaturati01 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.EtiAnzAnni = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiAnniMaturati01 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EtiAnzMesi = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.EtiMesiMaturati01 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.EtiMesiMaturati = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.EtiGiorniMaturati = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.EtiAnniMaturati = New System.Windows.Forms.Label()
        Me.EtigiorniTotalimaturati = New System.Windows.Forms.Label()
        Me.EtiDifStipClassi01 = New System.Windows.Forms.Label()
        Me.EtiAdPersonam02 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.EtiGiorniTotaliClasse = New System.Windows.Forms.Label()
        Me.EtiClassesuccessiva = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.EtiDataProssimoCambio = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.EtiAdPersonam01 = New System.Windows.Forms.Label()
        Me.EtiDifStipClassi = New System.Windows.Forms.Label()
        Me.EtiStipSup = New System.Windows.Forms.Label()
        Me.EtiGiorniTotaliClasse01 = New System.Windows.Forms.Label()
        Me.EtiAnniAssegnati = New System.Windows.Forms.Label()
        Me.EtiStipInf02 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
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
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 36)
        Me.Panel1.TabIndex = 7
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(441, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(147, 32)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Enabled = False
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.ForeColor = System.Drawing.Color.Black
        Me.CmdInserisci.Location = New System.Drawing.Point(294, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(147, 32)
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
        Me.CmdCalcola.Location = New System.Drawing.Point(147, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(147, 32)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdDatiInizialiCarriera
        '
        Me.CmdDatiInizialiCarriera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdDatiInizialiCarriera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdDatiInizialiCarriera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDatiInizialiCarriera.Enabled = False
        Me.CmdDatiInizialiCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDatiInizialiCarriera.ForeColor = System.Drawing.Color.Black
        Me.CmdDatiInizialiCarriera.Location = New System.Drawing.Point(0, 0)
        Me.CmdDatiInizialiCarriera.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdDatiInizialiCarriera.Name = "CmdDatiInizialiCarriera"
        Me.CmdDatiInizialiCarriera.Size = New System.Drawing.Size(147, 32)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(640, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(148, 32)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Etistipin
        '
        Me.Etistipin.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etistipin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etistipin.Location = New System.Drawing.Point(668, 39)
        Me.Etistipin.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etistipin.Name = "Etistipin"
        Me.Etistipin.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Etistipin.Size = New System.Drawing.Size(110, 25)
        Me.Etistipin.TabIndex = 81
        Me.Etistipin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInNuovo01
        '
        Me.EtiStipInNuovo01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipInNuovo01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInNuovo01.Location = New System.Drawing.Point(280, 119)
        Me.EtiStipInNuovo01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInNuovo01.Name = "EtiStipInNuovo01"
        Me.EtiStipInNuovo01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInNuovo01.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipInNuovo01.TabIndex = 79
        Me.EtiStipInNuovo01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInNuovo
        '
        Me.EtiStipInNuovo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInNuovo.Location = New System.Drawing.Point(280, 92)
        Me.EtiStipInNuovo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInNuovo.Name = "EtiStipInNuovo"
        Me.EtiStipInNuovo.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInNuovo.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipInNuovo.TabIndex = 77
        Me.EtiStipInNuovo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Etistipmat
        '
        Me.Etistipmat.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etistipmat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etistipmat.Location = New System.Drawing.Point(280, 39)
        Me.Etistipmat.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etistipmat.Name = "Etistipmat"
        Me.Etistipmat.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Etistipmat.Size = New System.Drawing.Size(110, 25)
        Me.Etistipmat.TabIndex = 73
        Me.Etistipmat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Etistipmat01
        '
        Me.Etistipmat01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Etistipmat01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etistipmat01.Location = New System.Drawing.Point(280, 66)
        Me.Etistipmat01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Etistipmat01.Name = "Etistipmat01"
        Me.Etistipmat01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Etistipmat01.Size = New System.Drawing.Size(110, 25)
        Me.Etistipmat01.TabIndex = 68
        Me.Etistipmat01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiffStip
        '
        Me.EtiDiffStip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffStip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStip.Location = New System.Drawing.Point(555, 66)
        Me.EtiDiffStip.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStip.Name = "EtiDiffStip"
        Me.EtiDiffStip.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStip.Size = New System.Drawing.Size(110, 25)
        Me.EtiDiffStip.TabIndex = 64
        Me.EtiDiffStip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 119)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(270, 25)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Stipendio ad personam"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiClasseIniziale
        '
        Me.EtiClasseIniziale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiClasseIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseIniziale.Location = New System.Drawing.Point(208, 11)
        Me.EtiClasseIniziale.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseIniziale.Name = "EtiClasseIniziale"
        Me.EtiClasseIniziale.Size = New System.Drawing.Size(70, 25)
        Me.EtiClasseIniziale.TabIndex = 49
        Me.EtiClasseIniziale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClasseAssegnata
        '
        Me.EtiClasseAssegnata.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseAssegnata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseAssegnata.Location = New System.Drawing.Point(208, 10)
        Me.EtiClasseAssegnata.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseAssegnata.Name = "EtiClasseAssegnata"
        Me.EtiClasseAssegnata.Size = New System.Drawing.Size(70, 25)
        Me.EtiClasseAssegnata.TabIndex = 50
        Me.EtiClasseAssegnata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 92)
        Me.Label23.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(270, 25)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Stipendio iniziale qualifica acquisita"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 66)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(270, 25)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Differenza importi"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 11)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(198, 25)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Classe mansione precedente"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 38)
        Me.Label20.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(270, 25)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Stipendio maturato qualifica provenienza"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.EtiGiorniVecchiaMansione)
        Me.GroupBox2.Controls.Add(Me.EtiMesiVecchiaMansione)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniEconomici)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniGiuridici)
        Me.GroupBox2.Controls.Add(Me.EtiAnniVecchiaMansione)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.CmbMansionePrecedente)
        Me.GroupBox2.Controls.Add(Me.TDataCalcolo)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtMesiEconomici)
        Me.GroupBox2.Controls.Add(Me.TxtAnniEconomici)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TxtMesiGiuridici)
        Me.GroupBox2.Controls.Add(Me.TxtAnniGiuridici)
        Me.GroupBox2.Controls.Add(Me.CmbMansioneSuccessiva)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(4, 44)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(785, 131)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(725, 14)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 27)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "GG"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniVecchiaMansione
        '
        Me.EtiGiorniVecchiaMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniVecchiaMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniVecchiaMansione.Location = New System.Drawing.Point(727, 101)
        Me.EtiGiorniVecchiaMansione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniVecchiaMansione.Name = "EtiGiorniVecchiaMansione"
        Me.EtiGiorniVecchiaMansione.Size = New System.Drawing.Size(47, 25)
        Me.EtiGiorniVecchiaMansione.TabIndex = 11
        Me.EtiGiorniVecchiaMansione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiVecchiaMansione
        '
        Me.EtiMesiVecchiaMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiVecchiaMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiVecchiaMansione.Location = New System.Drawing.Point(674, 100)
        Me.EtiMesiVecchiaMansione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiVecchiaMansione.Name = "EtiMesiVecchiaMansione"
        Me.EtiMesiVecchiaMansione.Size = New System.Drawing.Size(47, 25)
        Me.EtiMesiVecchiaMansione.TabIndex = 10
        Me.EtiMesiVecchiaMansione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtGiorniEconomici
        '
        Me.TxtGiorniEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniEconomici.Location = New System.Drawing.Point(726, 73)
        Me.TxtGiorniEconomici.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniEconomici.MaxLength = 15
        Me.TxtGiorniEconomici.Name = "TxtGiorniEconomici"
        Me.TxtGiorniEconomici.Size = New System.Drawing.Size(46, 22)
        Me.TxtGiorniEconomici.TabIndex = 8
        Me.TxtGiorniEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtGiorniGiuridici
        '
        Me.TxtGiorniGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniGiuridici.Location = New System.Drawing.Point(726, 45)
        Me.TxtGiorniGiuridici.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniGiuridici.MaxLength = 15
        Me.TxtGiorniGiuridici.Name = "TxtGiorniGiuridici"
        Me.TxtGiorniGiuridici.Size = New System.Drawing.Size(46, 22)
        Me.TxtGiorniGiuridici.TabIndex = 5
        Me.TxtGiorniGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiAnniVecchiaMansione
        '
        Me.EtiAnniVecchiaMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniVecchiaMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniVecchiaMansione.Location = New System.Drawing.Point(620, 99)
        Me.EtiAnniVecchiaMansione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniVecchiaMansione.Name = "EtiAnniVecchiaMansione"
        Me.EtiAnniVecchiaMansione.Size = New System.Drawing.Size(47, 25)
        Me.EtiAnniVecchiaMansione.TabIndex = 9
        Me.EtiAnniVecchiaMansione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 100)
        Me.Label25.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(173, 22)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Mansione Successiva"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 72)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(173, 22)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "Mansione precedente"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 44)
        Me.Label27.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(173, 22)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "Data Calcolo"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbMansionePrecedente
        '
        Me.CmbMansionePrecedente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMansionePrecedente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansionePrecedente.BackColor = System.Drawing.Color.Blue
        Me.CmbMansionePrecedente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansionePrecedente.ForeColor = System.Drawing.Color.White
        Me.CmbMansionePrecedente.FormattingEnabled = True
        Me.CmbMansionePrecedente.Location = New System.Drawing.Point(188, 71)
        Me.CmbMansionePrecedente.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbMansionePrecedente.Name = "CmbMansionePrecedente"
        Me.CmbMansionePrecedente.Size = New System.Drawing.Size(243, 24)
        Me.CmbMansionePrecedente.TabIndex = 1
        '
        'TDataCalcolo
        '
        Me.TDataCalcolo.BackColor = System.Drawing.Color.Blue
        Me.TDataCalcolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDataCalcolo.ForeColor = System.Drawing.Color.White
        Me.TDataCalcolo.Location = New System.Drawing.Point(188, 43)
        Me.TDataCalcolo.Mask = "00/00/0000"
        Me.TDataCalcolo.Name = "TDataCalcolo"
        Me.TDataCalcolo.Size = New System.Drawing.Size(100, 22)
        Me.TDataCalcolo.TabIndex = 0
        Me.TDataCalcolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(439, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 27)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Anzianità Posseduta"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(621, 15)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 27)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "AA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(674, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 27)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "MM"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtMesiEconomici
        '
        Me.TxtMesiEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtMesiEconomici.Location = New System.Drawing.Point(674, 73)
        Me.TxtMesiEconomici.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiEconomici.MaxLength = 15
        Me.TxtMesiEconomici.Name = "TxtMesiEconomici"
        Me.TxtMesiEconomici.Size = New System.Drawing.Size(46, 22)
        Me.TxtMesiEconomici.TabIndex = 7
        Me.TxtMesiEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniEconomici
        '
        Me.TxtAnniEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtAnniEconomici.Location = New System.Drawing.Point(621, 73)
        Me.TxtAnniEconomici.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniEconomici.MaxLength = 15
        Me.TxtAnniEconomici.Name = "TxtAnniEconomici"
        Me.TxtAnniEconomici.Size = New System.Drawing.Size(46, 22)
        Me.TxtAnniEconomici.TabIndex = 6
        Me.TxtAnniEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(440, 101)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 22)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Totale"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMesiGiuridici
        '
        Me.TxtMesiGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtMesiGiuridici.Location = New System.Drawing.Point(674, 45)
        Me.TxtMesiGiuridici.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiGiuridici.MaxLength = 15
        Me.TxtMesiGiuridici.Name = "TxtMesiGiuridici"
        Me.TxtMesiGiuridici.Size = New System.Drawing.Size(46, 22)
        Me.TxtMesiGiuridici.TabIndex = 4
        Me.TxtMesiGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniGiuridici
        '
        Me.TxtAnniGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtAnniGiuridici.Location = New System.Drawing.Point(621, 45)
        Me.TxtAnniGiuridici.MaxLength = 15
        Me.TxtAnniGiuridici.Name = "TxtAnniGiuridici"
        Me.TxtAnniGiuridici.Size = New System.Drawing.Size(46, 22)
        Me.TxtAnniGiuridici.TabIndex = 3
        Me.TxtAnniGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmbMansioneSuccessiva
        '
        Me.CmbMansioneSuccessiva.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMansioneSuccessiva.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansioneSuccessiva.BackColor = System.Drawing.Color.Blue
        Me.CmbMansioneSuccessiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansioneSuccessiva.ForeColor = System.Drawing.Color.White
        Me.CmbMansioneSuccessiva.FormattingEnabled = True
        Me.CmbMansioneSuccessiva.Location = New System.Drawing.Point(187, 99)
        Me.CmbMansioneSuccessiva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbMansioneSuccessiva.Name = "CmbMansioneSuccessiva"
        Me.CmbMansioneSuccessiva.Size = New System.Drawing.Size(242, 24)
        Me.CmbMansioneSuccessiva.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(440, 73)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(173, 22)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Solo Economica"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(440, 45)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 22)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Giuridica ed economica"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(396, 39)
        Me.Label10.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(270, 25)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "Stipendio iniziale qualifica provenienza"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtistipIn01
        '
        Me.EtistipIn01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtistipIn01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtistipIn01.Location = New System.Drawing.Point(420, 66)
        Me.EtistipIn01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtistipIn01.Name = "EtistipIn01"
        Me.EtistipIn01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtistipIn01.Size = New System.Drawing.Size(110, 25)
        Me.EtistipIn01.TabIndex = 92
        Me.EtistipIn01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(532, 66)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 25)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "="
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(397, 66)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 25)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "-"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(397, 119)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 25)
        Me.Label28.TabIndex = 100
        Me.Label28.Text = "+"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(532, 119)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 25)
        Me.Label29.TabIndex = 99
        Me.Label29.Text = "="
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiffStip01
        '
        Me.EtiDiffStip01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffStip01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStip01.Location = New System.Drawing.Point(420, 119)
        Me.EtiDiffStip01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStip01.Name = "EtiDiffStip01"
        Me.EtiDiffStip01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStip01.Size = New System.Drawing.Size(110, 25)
        Me.EtiDiffStip01.TabIndex = 98
        Me.EtiDiffStip01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipMatNuovo
        '
        Me.EtiStipMatNuovo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipMatNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipMatNuovo.Location = New System.Drawing.Point(555, 119)
        Me.EtiStipMatNuovo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipMatNuovo.Name = "EtiStipMatNuovo"
        Me.EtiStipMatNuovo.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipMatNuovo.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipMatNuovo.TabIndex = 97
        Me.EtiStipMatNuovo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.EtiDiffStip01)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.EtiStipMatNuovo)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.EtiClasseIniziale)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.EtiDiffStip)
        Me.Panel2.Controls.Add(Me.Etistipmat01)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Etistipmat)
        Me.Panel2.Controls.Add(Me.EtiStipInNuovo)
        Me.Panel2.Controls.Add(Me.EtistipIn01)
        Me.Panel2.Controls.Add(Me.EtiStipInNuovo01)
        Me.Panel2.Controls.Add(Me.Etistipin)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(4, 182)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(785, 159)
        Me.Panel2.TabIndex = 92
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.EtiAdPersonam)
        Me.Panel3.Controls.Add(Me.EtiStipMatNuovo01)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.EtiStipInf01)
        Me.Panel3.Controls.Add(Me.EtiClasseAssegnata)
        Me.Panel3.Controls.Add(Me.EtiStipInf)
        Me.Panel3.Controls.Add(Me.Label50)
        Me.Panel3.Location = New System.Drawing.Point(4, 347)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(785, 78)
        Me.Panel3.TabIndex = 93
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 10)
        Me.Label32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(198, 25)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "Classe Assegnata"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(8, 38)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(270, 25)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "Calcolo ad personam"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(397, 38)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 25)
        Me.Label40.TabIndex = 106
        Me.Label40.Text = "-"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAdPersonam
        '
        Me.EtiAdPersonam.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAdPersonam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdPersonam.Location = New System.Drawing.Point(555, 38)
        Me.EtiAdPersonam.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAdPersonam.Name = "EtiAdPersonam"
        Me.EtiAdPersonam.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAdPersonam.Size = New System.Drawing.Size(110, 25)
        Me.EtiAdPersonam.TabIndex = 99
        Me.EtiAdPersonam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipMatNuovo01
        '
        Me.EtiStipMatNuovo01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipMatNuovo01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipMatNuovo01.Location = New System.Drawing.Point(280, 38)
        Me.EtiStipMatNuovo01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipMatNuovo01.Name = "EtiStipMatNuovo01"
        Me.EtiStipMatNuovo01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipMatNuovo01.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipMatNuovo01.TabIndex = 100
        Me.EtiStipMatNuovo01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(532, 38)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(20, 25)
        Me.Label43.TabIndex = 105
        Me.Label43.Text = "="
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiStipInf01
        '
        Me.EtiStipInf01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipInf01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInf01.Location = New System.Drawing.Point(420, 38)
        Me.EtiStipInf01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInf01.Name = "EtiStipInf01"
        Me.EtiStipInf01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInf01.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipInf01.TabIndex = 104
        Me.EtiStipInf01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInf
        '
        Me.EtiStipInf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInf.Location = New System.Drawing.Point(668, 11)
        Me.EtiStipInf.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInf.Name = "EtiStipInf"
        Me.EtiStipInf.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInf.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipInf.TabIndex = 102
        Me.EtiStipInf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(396, 11)
        Me.Label50.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(270, 25)
        Me.Label50.TabIndex = 103
        Me.Label50.Text = "Stipendio classe assegnata"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.EtiClasseAssegnata01)
        Me.Panel4.Controls.Add(Me.EtiAnzGiorni)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.EtiGiorniMaturati01)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.EtiAnzAnni)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.EtiAnniMaturati01)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.EtiAnzMesi)
        Me.Panel4.Controls.Add(Me.Label80)
        Me.Panel4.Controls.Add(Me.EtiMesiMaturati01)
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.Label77)
        Me.Panel4.Controls.Add(Me.EtiMesiMaturati)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.EtiGiorniMaturati)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.EtiAnniMaturati)
        Me.Panel4.Controls.Add(Me.EtigiorniTotalimaturati)
        Me.Panel4.Controls.Add(Me.EtiDifStipClassi01)
        Me.Panel4.Controls.Add(Me.EtiAdPersonam02)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.Label52)
        Me.Panel4.Controls.Add(Me.EtiGiorniTotaliClasse)
        Me.Panel4.Controls.Add(Me.EtiClassesuccessiva)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.EtiDataProssimoCambio)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.EtiAdPersonam01)
        Me.Panel4.Controls.Add(Me.EtiDifStipClassi)
        Me.Panel4.Controls.Add(Me.EtiStipSup)
        Me.Panel4.Controls.Add(Me.EtiGiorniTotaliClasse01)
        Me.Panel4.Controls.Add(Me.EtiAnniAssegnati)
        Me.Panel4.Controls.Add(Me.EtiStipInf02)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Location = New System.Drawing.Point(4, 431)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(784, 187)
        Me.Panel4.TabIndex = 94
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(356, -238)
        Me.Label12.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 25)
        Me.Label12.TabIndex = 158
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClasseAssegnata01
        '
        Me.EtiClasseAssegnata01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseAssegnata01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseAssegnata01.Location = New System.Drawing.Point(595, 12)
        Me.EtiClasseAssegnata01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseAssegnata01.Name = "EtiClasseAssegnata01"
        Me.EtiClasseAssegnata01.Size = New System.Drawing.Size(70, 25)
        Me.EtiClasseAssegnata01.TabIndex = 157
        Me.EtiClasseAssegnata01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnzGiorni
        '
        Me.EtiAnzGiorni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnzGiorni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnzGiorni.Location = New System.Drawing.Point(417, 147)
        Me.EtiAnzGiorni.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnzGiorni.Name = "EtiAnzGiorni"
        Me.EtiAnzGiorni.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnzGiorni.Size = New System.Drawing.Size(85, 25)
        Me.EtiAnzGiorni.TabIndex = 156
        Me.EtiAnzGiorni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(394, 147)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(21, 25)
        Me.Label57.TabIndex = 155
        Me.Label57.Text = "="
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniMaturati01
        '
        Me.EtiGiorniMaturati01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniMaturati01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniMaturati01.Location = New System.Drawing.Point(305, 147)
        Me.EtiGiorniMaturati01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniMaturati01.Name = "EtiGiorniMaturati01"
        Me.EtiGiorniMaturati01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniMaturati01.Size = New System.Drawing.Size(85, 25)
        Me.EtiGiorniMaturati01.TabIndex = 154
        Me.EtiGiorniMaturati01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(281, 147)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 25)
        Me.Label62.TabIndex = 153
        Me.Label62.Text = "+"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnzAnni
        '
        Me.EtiAnzAnni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnzAnni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnzAnni.Location = New System.Drawing.Point(417, 92)
        Me.EtiAnzAnni.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnzAnni.Name = "EtiAnzAnni"
        Me.EtiAnzAnni.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnzAnni.Size = New System.Drawing.Size(85, 25)
        Me.EtiAnzAnni.TabIndex = 152
        Me.EtiAnzAnni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(394, 92)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 25)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "="
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniMaturati01
        '
        Me.EtiAnniMaturati01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniMaturati01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniMaturati01.Location = New System.Drawing.Point(305, 92)
        Me.EtiAnniMaturati01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniMaturati01.Name = "EtiAnniMaturati01"
        Me.EtiAnniMaturati01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniMaturati01.Size = New System.Drawing.Size(85, 25)
        Me.EtiAnniMaturati01.TabIndex = 150
        Me.EtiAnniMaturati01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(281, 92)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 25)
        Me.Label33.TabIndex = 149
        Me.Label33.Text = "+"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnzMesi
        '
        Me.EtiAnzMesi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnzMesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnzMesi.Location = New System.Drawing.Point(417, 120)
        Me.EtiAnzMesi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnzMesi.Name = "EtiAnzMesi"
        Me.EtiAnzMesi.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnzMesi.Size = New System.Drawing.Size(85, 25)
        Me.EtiAnzMesi.TabIndex = 148
        Me.EtiAnzMesi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(394, 120)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 25)
        Me.Label80.TabIndex = 147
        Me.Label80.Text = "="
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiMaturati01
        '
        Me.EtiMesiMaturati01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiMaturati01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiMaturati01.Location = New System.Drawing.Point(305, 120)
        Me.EtiMesiMaturati01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiMaturati01.Name = "EtiMesiMaturati01"
        Me.EtiMesiMaturati01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiMaturati01.Size = New System.Drawing.Size(85, 25)
        Me.EtiMesiMaturati01.TabIndex = 146
        Me.EtiMesiMaturati01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(281, 120)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(21, 25)
        Me.Label79.TabIndex = 145
        Me.Label79.Text = "+"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(645, 65)
        Me.Label77.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label77.Size = New System.Drawing.Size(47, 25)
        Me.Label77.TabIndex = 144
        Me.Label77.Text = "Mesi"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiMaturati
        '
        Me.EtiMesiMaturati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiMaturati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiMaturati.Location = New System.Drawing.Point(609, 65)
        Me.EtiMesiMaturati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiMaturati.Name = "EtiMesiMaturati"
        Me.EtiMesiMaturati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiMaturati.Size = New System.Drawing.Size(35, 25)
        Me.EtiMesiMaturati.TabIndex = 143
        Me.EtiMesiMaturati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(730, 65)
        Me.Label75.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label75.Size = New System.Drawing.Size(48, 25)
        Me.Label75.TabIndex = 142
        Me.Label75.Text = "Giorni"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniMaturati
        '
        Me.EtiGiorniMaturati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniMaturati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniMaturati.Location = New System.Drawing.Point(694, 65)
        Me.EtiGiorniMaturati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniMaturati.Name = "EtiGiorniMaturati"
        Me.EtiGiorniMaturati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniMaturati.Size = New System.Drawing.Size(35, 25)
        Me.EtiGiorniMaturati.TabIndex = 141
        Me.EtiGiorniMaturati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(563, 65)
        Me.Label74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label74.Size = New System.Drawing.Size(44, 25)
        Me.Label74.TabIndex = 140
        Me.Label74.Text = "Anni"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(394, 65)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(21, 25)
        Me.Label73.TabIndex = 139
        Me.Label73.Text = "="
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(503, 65)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(21, 25)
        Me.Label72.TabIndex = 138
        Me.Label72.Text = "="
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(281, 65)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 25)
        Me.Label71.TabIndex = 137
        Me.Label71.Text = "/"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniMaturati
        '
        Me.EtiAnniMaturati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniMaturati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniMaturati.Location = New System.Drawing.Point(527, 65)
        Me.EtiAnniMaturati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniMaturati.Name = "EtiAnniMaturati"
        Me.EtiAnniMaturati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniMaturati.Size = New System.Drawing.Size(35, 25)
        Me.EtiAnniMaturati.TabIndex = 136
        Me.EtiAnniMaturati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtigiorniTotalimaturati
        '
        Me.EtigiorniTotalimaturati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtigiorniTotalimaturati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtigiorniTotalimaturati.Location = New System.Drawing.Point(417, 65)
        Me.EtigiorniTotalimaturati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtigiorniTotalimaturati.Name = "EtigiorniTotalimaturati"
        Me.EtigiorniTotalimaturati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtigiorniTotalimaturati.Size = New System.Drawing.Size(85, 25)
        Me.EtigiorniTotalimaturati.TabIndex = 135
        Me.EtigiorniTotalimaturati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDifStipClassi01
        '
        Me.EtiDifStipClassi01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDifStipClassi01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDifStipClassi01.Location = New System.Drawing.Point(305, 65)
        Me.EtiDifStipClassi01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDifStipClassi01.Name = "EtiDifStipClassi01"
        Me.EtiDifStipClassi01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDifStipClassi01.Size = New System.Drawing.Size(85, 25)
        Me.EtiDifStipClassi01.TabIndex = 134
        Me.EtiDifStipClassi01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAdPersonam02
        '
        Me.EtiAdPersonam02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdPersonam02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdPersonam02.Location = New System.Drawing.Point(128, 65)
        Me.EtiAdPersonam02.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAdPersonam02.Name = "EtiAdPersonam02"
        Me.EtiAdPersonam02.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAdPersonam02.Size = New System.Drawing.Size(78, 25)
        Me.EtiAdPersonam02.TabIndex = 133
        Me.EtiAdPersonam02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(208, 65)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 25)
        Me.Label66.TabIndex = 107
        Me.Label66.Text = "*"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(159, 147)
        Me.Label65.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(47, 25)
        Me.Label65.TabIndex = 132
        Me.Label65.Text = "Giorni"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(159, 92)
        Me.Label61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 25)
        Me.Label61.TabIndex = 131
        Me.Label61.Text = "Anni"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(159, 120)
        Me.Label52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 25)
        Me.Label52.TabIndex = 130
        Me.Label52.Text = "Mesi"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiGiorniTotaliClasse
        '
        Me.EtiGiorniTotaliClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniTotaliClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotaliClasse.Location = New System.Drawing.Point(208, 39)
        Me.EtiGiorniTotaliClasse.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTotaliClasse.Name = "EtiGiorniTotaliClasse"
        Me.EtiGiorniTotaliClasse.Size = New System.Drawing.Size(70, 25)
        Me.EtiGiorniTotaliClasse.TabIndex = 129
        Me.EtiGiorniTotaliClasse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClassesuccessiva
        '
        Me.EtiClassesuccessiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClassesuccessiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClassesuccessiva.Location = New System.Drawing.Point(208, 12)
        Me.EtiClassesuccessiva.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClassesuccessiva.Name = "EtiClassesuccessiva"
        Me.EtiClassesuccessiva.Size = New System.Drawing.Size(70, 25)
        Me.EtiClassesuccessiva.TabIndex = 107
        Me.EtiClassesuccessiva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(395, 39)
        Me.Label37.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(270, 25)
        Me.Label37.TabIndex = 128
        Me.Label37.Text = "Assegno da temporizzare"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(209, 147)
        Me.Label58.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label58.Size = New System.Drawing.Size(69, 25)
        Me.Label58.TabIndex = 120
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(209, 120)
        Me.Label60.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label60.Size = New System.Drawing.Size(69, 25)
        Me.Label60.TabIndex = 121
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDataProssimoCambio
        '
        Me.EtiDataProssimoCambio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataProssimoCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataProssimoCambio.Location = New System.Drawing.Point(667, 120)
        Me.EtiDataProssimoCambio.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataProssimoCambio.Name = "EtiDataProssimoCambio"
        Me.EtiDataProssimoCambio.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDataProssimoCambio.Size = New System.Drawing.Size(110, 25)
        Me.EtiDataProssimoCambio.TabIndex = 123
        Me.EtiDataProssimoCambio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(505, 120)
        Me.Label64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(159, 25)
        Me.Label64.TabIndex = 124
        Me.Label64.Text = "Prossimo cambio classe"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 12)
        Me.Label14.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(198, 25)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Stipendio classe successiva"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 39)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(198, 25)
        Me.Label18.TabIndex = 102
        Me.Label18.Text = "Differenza della classe"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 65)
        Me.Label34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(116, 25)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "Giorni maturati"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 92)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(149, 25)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "Anzianità assegnata"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAdPersonam01
        '
        Me.EtiAdPersonam01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAdPersonam01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdPersonam01.Location = New System.Drawing.Point(668, 39)
        Me.EtiAdPersonam01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAdPersonam01.Name = "EtiAdPersonam01"
        Me.EtiAdPersonam01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAdPersonam01.Size = New System.Drawing.Size(110, 25)
        Me.EtiAdPersonam01.TabIndex = 105
        Me.EtiAdPersonam01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDifStipClassi
        '
        Me.EtiDifStipClassi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDifStipClassi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDifStipClassi.Location = New System.Drawing.Point(280, 39)
        Me.EtiDifStipClassi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDifStipClassi.Name = "EtiDifStipClassi"
        Me.EtiDifStipClassi.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDifStipClassi.Size = New System.Drawing.Size(110, 25)
        Me.EtiDifStipClassi.TabIndex = 106
        Me.EtiDifStipClassi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipSup
        '
        Me.EtiStipSup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipSup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipSup.Location = New System.Drawing.Point(280, 12)
        Me.EtiStipSup.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipSup.Name = "EtiStipSup"
        Me.EtiStipSup.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipSup.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipSup.TabIndex = 107
        Me.EtiStipSup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniTotaliClasse01
        '
        Me.EtiGiorniTotaliClasse01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniTotaliClasse01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotaliClasse01.Location = New System.Drawing.Point(231, 65)
        Me.EtiGiorniTotaliClasse01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTotaliClasse01.Name = "EtiGiorniTotaliClasse01"
        Me.EtiGiorniTotaliClasse01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniTotaliClasse01.Size = New System.Drawing.Size(47, 25)
        Me.EtiGiorniTotaliClasse01.TabIndex = 108
        Me.EtiGiorniTotaliClasse01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAnniAssegnati
        '
        Me.EtiAnniAssegnati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniAssegnati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniAssegnati.Location = New System.Drawing.Point(209, 92)
        Me.EtiAnniAssegnati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniAssegnati.Name = "EtiAnniAssegnati"
        Me.EtiAnniAssegnati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniAssegnati.Size = New System.Drawing.Size(69, 25)
        Me.EtiAnniAssegnati.TabIndex = 109
        Me.EtiAnniAssegnati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInf02
        '
        Me.EtiStipInf02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInf02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInf02.Location = New System.Drawing.Point(668, 12)
        Me.EtiStipInf02.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInf02.Name = "EtiStipInf02"
        Me.EtiStipInf02.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInf02.Size = New System.Drawing.Size(110, 25)
        Me.EtiStipInf02.TabIndex = 110
        Me.EtiStipInf02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(396, 12)
        Me.Label55.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(195, 25)
        Me.Label55.TabIndex = 111
        Me.Label55.Text = "Stipendio classe assegnata"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmInquadramentoCambioMansione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 628)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmInquadramentoCambioMansione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inquadramento Cambio Mansione"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
