<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabellaSup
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
        Me.components = New System.ComponentModel.Container
        Me.EtiAnniBuon = New System.Windows.Forms.Label
        Me.EtiMesiPensione9200 = New System.Windows.Forms.Label
        Me.EtiAnniPensione92 = New System.Windows.Forms.Label
        Me.EtiMesiPensioneFineAnno = New System.Windows.Forms.Label
        Me.EtiAnniPensioneFineAnno = New System.Windows.Forms.Label
        Me.EtiMesiPartTime = New System.Windows.Forms.Label
        Me.EtiMesiConvenzionaliBuon = New System.Windows.Forms.Label
        Me.EtiMesiPensione92 = New System.Windows.Forms.Label
        Me.EtiFlagOrfanoDiGuerra = New System.Windows.Forms.Label
        Me.EtiMesida92 = New System.Windows.Forms.Label
        Me.EtiEtaMesiPensione = New System.Windows.Forms.Label
        Me.EtiTipoPensione = New System.Windows.Forms.Label
        Me.EtiAnniPensione95 = New System.Windows.Forms.Label
        Me.EtiAnniPensione = New System.Windows.Forms.Label
        Me.EtiFlagPartTime = New System.Windows.Forms.Label
        Me.EtiMesiPensione95 = New System.Windows.Forms.Label
        Me.EtiAnniPartTime = New System.Windows.Forms.Label
        Me.EtiEtaAnniPensione = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.EtiClasse = New System.Windows.Forms.Label
        Me.EtiDataContributivo = New System.Windows.Forms.Label
        Me.EtiAnniRuolo = New System.Windows.Forms.Label
        Me.EtiDataCessazioneAttività = New System.Windows.Forms.Label
        Me.Eti01 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TTTabellaSup = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'EtiAnniBuon
        '
        Me.EtiAnniBuon.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiAnniBuon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniBuon.ForeColor = System.Drawing.Color.White
        Me.EtiAnniBuon.Location = New System.Drawing.Point(40, 30)
        Me.EtiAnniBuon.Name = "EtiAnniBuon"
        Me.EtiAnniBuon.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniBuon.TabIndex = 0
        Me.EtiAnniBuon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TTTabellaSup.SetToolTip(Me.EtiAnniBuon, "Anni utili alla buonuscita")
        '
        'EtiMesiPensione9200
        '
        Me.EtiMesiPensione9200.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiMesiPensione9200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensione9200.ForeColor = System.Drawing.Color.White
        Me.EtiMesiPensione9200.Location = New System.Drawing.Point(90, 30)
        Me.EtiMesiPensione9200.Name = "EtiMesiPensione9200"
        Me.EtiMesiPensione9200.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesiPensione9200.TabIndex = 1
        Me.EtiMesiPensione9200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensione92
        '
        Me.EtiAnniPensione92.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiAnniPensione92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensione92.ForeColor = System.Drawing.Color.White
        Me.EtiAnniPensione92.Location = New System.Drawing.Point(40, 70)
        Me.EtiAnniPensione92.Name = "EtiAnniPensione92"
        Me.EtiAnniPensione92.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniPensione92.TabIndex = 2
        Me.EtiAnniPensione92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPensioneFineAnno
        '
        Me.EtiMesiPensioneFineAnno.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiMesiPensioneFineAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensioneFineAnno.ForeColor = System.Drawing.Color.White
        Me.EtiMesiPensioneFineAnno.Location = New System.Drawing.Point(65, 50)
        Me.EtiMesiPensioneFineAnno.Name = "EtiMesiPensioneFineAnno"
        Me.EtiMesiPensioneFineAnno.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesiPensioneFineAnno.TabIndex = 3
        Me.EtiMesiPensioneFineAnno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensioneFineAnno
        '
        Me.EtiAnniPensioneFineAnno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiAnniPensioneFineAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensioneFineAnno.ForeColor = System.Drawing.Color.White
        Me.EtiAnniPensioneFineAnno.Location = New System.Drawing.Point(40, 50)
        Me.EtiAnniPensioneFineAnno.Name = "EtiAnniPensioneFineAnno"
        Me.EtiAnniPensioneFineAnno.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniPensioneFineAnno.TabIndex = 4
        Me.EtiAnniPensioneFineAnno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPartTime
        '
        Me.EtiMesiPartTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiMesiPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPartTime.ForeColor = System.Drawing.Color.White
        Me.EtiMesiPartTime.Location = New System.Drawing.Point(65, 110)
        Me.EtiMesiPartTime.Name = "EtiMesiPartTime"
        Me.EtiMesiPartTime.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesiPartTime.TabIndex = 5
        Me.EtiMesiPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiConvenzionaliBuon
        '
        Me.EtiMesiConvenzionaliBuon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiMesiConvenzionaliBuon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiConvenzionaliBuon.ForeColor = System.Drawing.Color.White
        Me.EtiMesiConvenzionaliBuon.Location = New System.Drawing.Point(65, 30)
        Me.EtiMesiConvenzionaliBuon.Name = "EtiMesiConvenzionaliBuon"
        Me.EtiMesiConvenzionaliBuon.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesiConvenzionaliBuon.TabIndex = 6
        Me.EtiMesiConvenzionaliBuon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPensione92
        '
        Me.EtiMesiPensione92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiMesiPensione92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensione92.ForeColor = System.Drawing.Color.White
        Me.EtiMesiPensione92.Location = New System.Drawing.Point(65, 70)
        Me.EtiMesiPensione92.Name = "EtiMesiPensione92"
        Me.EtiMesiPensione92.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesiPensione92.TabIndex = 7
        Me.EtiMesiPensione92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiFlagOrfanoDiGuerra
        '
        Me.EtiFlagOrfanoDiGuerra.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiFlagOrfanoDiGuerra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiFlagOrfanoDiGuerra.ForeColor = System.Drawing.Color.White
        Me.EtiFlagOrfanoDiGuerra.Location = New System.Drawing.Point(90, 130)
        Me.EtiFlagOrfanoDiGuerra.Name = "EtiFlagOrfanoDiGuerra"
        Me.EtiFlagOrfanoDiGuerra.Size = New System.Drawing.Size(25, 20)
        Me.EtiFlagOrfanoDiGuerra.TabIndex = 8
        Me.EtiFlagOrfanoDiGuerra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesida92
        '
        Me.EtiMesida92.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiMesida92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesida92.ForeColor = System.Drawing.Color.White
        Me.EtiMesida92.Location = New System.Drawing.Point(90, 70)
        Me.EtiMesida92.Name = "EtiMesida92"
        Me.EtiMesida92.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesida92.TabIndex = 9
        Me.EtiMesida92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiEtaMesiPensione
        '
        Me.EtiEtaMesiPensione.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiEtaMesiPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaMesiPensione.ForeColor = System.Drawing.Color.White
        Me.EtiEtaMesiPensione.Location = New System.Drawing.Point(65, 130)
        Me.EtiEtaMesiPensione.Name = "EtiEtaMesiPensione"
        Me.EtiEtaMesiPensione.Size = New System.Drawing.Size(25, 20)
        Me.EtiEtaMesiPensione.TabIndex = 10
        Me.EtiEtaMesiPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TTTabellaSup.SetToolTip(Me.EtiEtaMesiPensione, "Età: Mesi posseduti alla data di pensione")
        '
        'EtiTipoPensione
        '
        Me.EtiTipoPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiTipoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoPensione.ForeColor = System.Drawing.Color.White
        Me.EtiTipoPensione.Location = New System.Drawing.Point(90, 90)
        Me.EtiTipoPensione.Name = "EtiTipoPensione"
        Me.EtiTipoPensione.Size = New System.Drawing.Size(25, 20)
        Me.EtiTipoPensione.TabIndex = 11
        Me.EtiTipoPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensione95
        '
        Me.EtiAnniPensione95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiAnniPensione95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensione95.ForeColor = System.Drawing.Color.White
        Me.EtiAnniPensione95.Location = New System.Drawing.Point(40, 90)
        Me.EtiAnniPensione95.Name = "EtiAnniPensione95"
        Me.EtiAnniPensione95.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniPensione95.TabIndex = 12
        Me.EtiAnniPensione95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensione
        '
        Me.EtiAnniPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiAnniPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensione.ForeColor = System.Drawing.Color.White
        Me.EtiAnniPensione.Location = New System.Drawing.Point(90, 50)
        Me.EtiAnniPensione.Name = "EtiAnniPensione"
        Me.EtiAnniPensione.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniPensione.TabIndex = 13
        Me.EtiAnniPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiFlagPartTime
        '
        Me.EtiFlagPartTime.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiFlagPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiFlagPartTime.ForeColor = System.Drawing.Color.White
        Me.EtiFlagPartTime.Location = New System.Drawing.Point(90, 110)
        Me.EtiFlagPartTime.Name = "EtiFlagPartTime"
        Me.EtiFlagPartTime.Size = New System.Drawing.Size(25, 20)
        Me.EtiFlagPartTime.TabIndex = 14
        Me.EtiFlagPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPensione95
        '
        Me.EtiMesiPensione95.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiMesiPensione95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensione95.ForeColor = System.Drawing.Color.White
        Me.EtiMesiPensione95.Location = New System.Drawing.Point(65, 90)
        Me.EtiMesiPensione95.Name = "EtiMesiPensione95"
        Me.EtiMesiPensione95.Size = New System.Drawing.Size(25, 20)
        Me.EtiMesiPensione95.TabIndex = 15
        Me.EtiMesiPensione95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPartTime
        '
        Me.EtiAnniPartTime.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiAnniPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPartTime.ForeColor = System.Drawing.Color.White
        Me.EtiAnniPartTime.Location = New System.Drawing.Point(40, 110)
        Me.EtiAnniPartTime.Name = "EtiAnniPartTime"
        Me.EtiAnniPartTime.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniPartTime.TabIndex = 16
        Me.EtiAnniPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiEtaAnniPensione
        '
        Me.EtiEtaAnniPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiEtaAnniPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaAnniPensione.ForeColor = System.Drawing.Color.White
        Me.EtiEtaAnniPensione.Location = New System.Drawing.Point(40, 130)
        Me.EtiEtaAnniPensione.Name = "EtiEtaAnniPensione"
        Me.EtiEtaAnniPensione.Size = New System.Drawing.Size(25, 20)
        Me.EtiEtaAnniPensione.TabIndex = 17
        Me.EtiEtaAnniPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(90, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClasse
        '
        Me.EtiClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasse.ForeColor = System.Drawing.Color.White
        Me.EtiClasse.Location = New System.Drawing.Point(40, 10)
        Me.EtiClasse.Name = "EtiClasse"
        Me.EtiClasse.Size = New System.Drawing.Size(25, 20)
        Me.EtiClasse.TabIndex = 19
        Me.EtiClasse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataContributivo
        '
        Me.EtiDataContributivo.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiDataContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataContributivo.ForeColor = System.Drawing.Color.White
        Me.EtiDataContributivo.Location = New System.Drawing.Point(40, 155)
        Me.EtiDataContributivo.Name = "EtiDataContributivo"
        Me.EtiDataContributivo.Size = New System.Drawing.Size(75, 20)
        Me.EtiDataContributivo.TabIndex = 20
        '
        'EtiAnniRuolo
        '
        Me.EtiAnniRuolo.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRuolo.ForeColor = System.Drawing.Color.White
        Me.EtiAnniRuolo.Location = New System.Drawing.Point(65, 10)
        Me.EtiAnniRuolo.Name = "EtiAnniRuolo"
        Me.EtiAnniRuolo.Size = New System.Drawing.Size(25, 20)
        Me.EtiAnniRuolo.TabIndex = 21
        Me.EtiAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataCessazioneAttività
        '
        Me.EtiDataCessazioneAttività.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiDataCessazioneAttività.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCessazioneAttività.ForeColor = System.Drawing.Color.White
        Me.EtiDataCessazioneAttività.Location = New System.Drawing.Point(40, 175)
        Me.EtiDataCessazioneAttività.Name = "EtiDataCessazioneAttività"
        Me.EtiDataCessazioneAttività.Size = New System.Drawing.Size(75, 20)
        Me.EtiDataCessazioneAttività.TabIndex = 22
        '
        'Eti01
        '
        Me.Eti01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti01.Location = New System.Drawing.Point(0, 0)
        Me.Eti01.Name = "Eti01"
        Me.Eti01.Size = New System.Drawing.Size(25, 20)
        Me.Eti01.TabIndex = 24
        Me.Eti01.Visible = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 20)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Stip"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 110)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 20)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "P.T."
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 20)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "P95"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 20)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "P92"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 20)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Pen"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 20)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Buo"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 175)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 20)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "DCA"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 155)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 20)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Cont"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 20)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Età"
        '
        'FrmTabellaSup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(121, 205)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Eti01)
        Me.Controls.Add(Me.EtiDataCessazioneAttività)
        Me.Controls.Add(Me.EtiAnniRuolo)
        Me.Controls.Add(Me.EtiDataContributivo)
        Me.Controls.Add(Me.EtiClasse)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.EtiEtaAnniPensione)
        Me.Controls.Add(Me.EtiAnniPartTime)
        Me.Controls.Add(Me.EtiMesiPensione95)
        Me.Controls.Add(Me.EtiFlagPartTime)
        Me.Controls.Add(Me.EtiAnniPensione)
        Me.Controls.Add(Me.EtiAnniPensione95)
        Me.Controls.Add(Me.EtiTipoPensione)
        Me.Controls.Add(Me.EtiEtaMesiPensione)
        Me.Controls.Add(Me.EtiMesida92)
        Me.Controls.Add(Me.EtiFlagOrfanoDiGuerra)
        Me.Controls.Add(Me.EtiMesiPensione92)
        Me.Controls.Add(Me.EtiMesiConvenzionaliBuon)
        Me.Controls.Add(Me.EtiMesiPartTime)
        Me.Controls.Add(Me.EtiAnniPensioneFineAnno)
        Me.Controls.Add(Me.EtiMesiPensioneFineAnno)
        Me.Controls.Add(Me.EtiAnniPensione92)
        Me.Controls.Add(Me.EtiMesiPensione9200)
        Me.Controls.Add(Me.EtiAnniBuon)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmTabellaSup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = """"""
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EtiAnniBuon As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensione9200 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensione92 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensioneFineAnno As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensioneFineAnno As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPartTime As System.Windows.Forms.Label
    Friend WithEvents EtiMesiConvenzionaliBuon As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensione92 As System.Windows.Forms.Label
    Friend WithEvents EtiFlagOrfanoDiGuerra As System.Windows.Forms.Label
    Friend WithEvents EtiMesida92 As System.Windows.Forms.Label
    Friend WithEvents EtiEtaMesiPensione As System.Windows.Forms.Label
    Friend WithEvents EtiTipoPensione As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensione95 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensione As System.Windows.Forms.Label
    Friend WithEvents EtiFlagPartTime As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensione95 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPartTime As System.Windows.Forms.Label
    Friend WithEvents EtiEtaAnniPensione As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EtiClasse As System.Windows.Forms.Label
    Friend WithEvents EtiDataContributivo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiDataCessazioneAttività As System.Windows.Forms.Label
    Friend WithEvents Eti01 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TTTabellaSup As System.Windows.Forms.ToolTip
End Class
