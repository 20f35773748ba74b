Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.UseWaitCursor = True
        Me.EtiTFRTFSFinale.BackColor = System.Drawing.Color.Red
        Me.EtiTFRTFSFinale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTFRTFSFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRTFSFinale.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTFRTFSFinale.Location = New System.Drawing.Point(627, 266)
        Me.EtiTFRTFSFinale.Name = "EtiTFRTFSFinale"
        Me.EtiTFRTFSFinale.Size = New System.Drawing.Size(153, 45)
        Me.EtiTFRTFSFinale.TabIndex = 14
        Me.EtiTFRTFSFinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.BackColor = System.Drawing.Color.Red
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Yellow
        Me.Label56.Location = New System.Drawing.Point(627, 232)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(153, 22)
        Me.Label56.TabIndex = 12
        Me.Label56.Text = "Importo Totale"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.EtiDataTFS_TFR)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Location = New System.Drawing.Point(618, 124)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(170, 89)
        Me.Panel7.TabIndex = 18
        Me.EtiDataTFS_TFR.BackColor = System.Drawing.Color.Red
        Me.EtiDataTFS_TFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataTFS_TFR.ForeColor = System.Drawing.Color.Yellow
        Me.EtiDataTFS_TFR.Location = New System.Drawing.Point(7, 42)
        Me.EtiDataTFS_TFR.Name = "EtiDataTFS_TFR"
        Me.EtiDataTFS_TFR.Size = New System.Drawing.Size(155, 22)
        Me.EtiDataTFS_TFR.TabIndex = 2
        Me.EtiDataTFS_TFR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.BackColor = System.Drawing.Color.Red
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(7, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(157, 22)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Data Calcolo"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Location = New System.Drawing.Point(619, 29)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(169, 92)
        Me.Panel8.TabIndex = 17
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(157, 84)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Attenzione nel calcolo del TFS non si tiene conto del Part Time"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.EtiTFRInteressiAccantonati_1)
        Me.Panel9.Controls.Add(Me.EtiTFRIrpefSuAccantonamento)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label60)
        Me.Panel9.Controls.Add(Me.Label59)
        Me.Panel9.Controls.Add(Me.Label58)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.EtiTFRLordo_1)
        Me.Panel9.Controls.Add(Me.EtiTFRIrpefSuInteressi)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.EtiTFRPercAccantonamento)
        Me.Panel9.Controls.Add(Me.EtiTfrNetto)
        Me.Panel9.Controls.Add(Me.EtiTFRLordo)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.Label35)
        Me.Panel9.Controls.Add(Me.Label54)
        Me.Panel9.Controls.Add(Me.EtiTFRInteressiAccantonati)
        Me.Panel9.Controls.Add(Me.Label61)
        Me.Panel9.Controls.Add(Me.Label62)
        Me.Panel9.Controls.Add(Me.Label63)
        Me.Panel9.Controls.Add(Me.Label64)
        Me.Panel9.Controls.Add(Me.Label65)
        Me.Panel9.Controls.Add(Me.Label66)
        Me.Panel9.Controls.Add(Me.Label67)
        Me.Panel9.Controls.Add(Me.Label68)
        Me.Panel9.Controls.Add(Me.EtiTfrAccantonato)
        Me.Panel9.Location = New System.Drawing.Point(1, 214)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(613, 106)
        Me.Panel9.TabIndex = 16
        Me.EtiTFRInteressiAccantonati_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTFRInteressiAccantonati_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRInteressiAccantonati_1.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRInteressiAccantonati_1.Location = New System.Drawing.Point(175, 62)
        Me.EtiTFRInteressiAccantonati_1.Name = "EtiTFRInteressiAccantonati_1"
        Me.EtiTFRInteressiAccantonati_1.Size = New System.Drawing.Size(85, 19)
        Me.EtiTFRInteressiAccantonati_1.TabIndex = 36
        Me.EtiTFRInteressiAccantonati_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiTFRIrpefSuAccantonamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTFRIrpefSuAccantonamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRIrpefSuAccantonamento.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRIrpefSuAccantonamento.Location = New System.Drawing.Point(517, 43)
        Me.EtiTFRIrpefSuAccantonamento.Name = "EtiTFRIrpefSuAccantonamento"
        Me.EtiTFRIrpefSuAccantonamento.Size = New System.Drawing.Size(85, 19)
        Me.EtiTFRIrpefSuAccantonamento.TabIndex = 35
        Me.EtiTFRIrpefSuAccantonamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(337, 64)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 19)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "%"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(488, 3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(120, 19)
        Me.Label60.TabIndex = 33
        Me.Label60.Text = "Totale lordo"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(346, 3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(120, 19)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "Interesse"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(183, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 19)
        Me.Label58.TabIndex = 31
        Me.Label58.Text = "Accantonato"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(7, 62)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(165, 19)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Tasse su interessi"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiTFRLordo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTFRLordo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRLordo_1.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRLordo_1.Location = New System.Drawing.Point(175, 43)
        Me.EtiTFRLordo_1.Name = "EtiTFRLordo_1"
        Me.EtiTFRLordo_1.Size = New System.Drawing.Size(85, 19)
        Me.EtiTFRLordo_1.TabIndex = 29
        Me.EtiTFRLordo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiTFRIrpefSuInteressi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTFRIrpefSuInteressi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRIrpefSuInteressi.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRIrpefSuInteressi.Location = New System.Drawing.Point(517, 62)
        Me.EtiTFRIrpefSuInteressi.Name = "EtiTFRIrpefSuInteressi"
        Me.EtiTFRIrpefSuInteressi.Size = New System.Drawing.Size(85, 19)
        Me.EtiTFRIrpefSuInteressi.TabIndex = 28
        Me.EtiTFRIrpefSuInteressi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(523, 207)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 22)
        Me.Label31.TabIndex = 28
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiTFRPercAccantonamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTFRPercAccantonamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRPercAccantonamento.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRPercAccantonamento.Location = New System.Drawing.Point(373, 43)
        Me.EtiTFRPercAccantonamento.Name = "EtiTFRPercAccantonamento"
        Me.EtiTFRPercAccantonamento.Size = New System.Drawing.Size(82, 19)
        Me.EtiTFRPercAccantonamento.TabIndex = 27
        Me.EtiTFRPercAccantonamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiTfrNetto.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiTfrNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTfrNetto.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTfrNetto.Location = New System.Drawing.Point(517, 84)
        Me.EtiTfrNetto.Name = "EtiTfrNetto"
        Me.EtiTfrNetto.Size = New System.Drawing.Size(85, 19)
        Me.EtiTfrNetto.TabIndex = 20
        Me.EtiTfrNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiTFRLordo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTFRLordo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRLordo.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRLordo.Location = New System.Drawing.Point(517, 22)
        Me.EtiTFRLordo.Name = "EtiTFRLordo"
        Me.EtiTFRLordo.Size = New System.Drawing.Size(85, 19)
        Me.EtiTFRLordo.TabIndex = 26
        Me.EtiTFRLordo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(347, 207)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 22)
        Me.Label32.TabIndex = 23
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(337, 44)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 19)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "%"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.BackColor = System.Drawing.Color.Fuchsia
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Yellow
        Me.Label54.Location = New System.Drawing.Point(527, 240)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(104, 22)
        Me.Label54.TabIndex = 20
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiTFRInteressiAccantonati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTFRInteressiAccantonati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTFRInteressiAccantonati.ForeColor = System.Drawing.Color.Black
        Me.EtiTFRInteressiAccantonati.Location = New System.Drawing.Point(335, 22)
        Me.EtiTFRInteressiAccantonati.Name = "EtiTFRInteressiAccantonati"
        Me.EtiTFRInteressiAccantonati.Size = New System.Drawing.Size(120, 19)
        Me.EtiTFRInteressiAccantonati.TabIndex = 24
        Me.EtiTFRInteressiAccantonati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(241, 207)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(104, 22)
        Me.Label61.TabIndex = 10
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.BackColor = System.Drawing.Color.Fuchsia
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Yellow
        Me.Label62.Location = New System.Drawing.Point(7, 240)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(512, 22)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Importo Lordo Pensione"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(7, 207)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(230, 22)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "Detrazione"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.BackColor = System.Drawing.Color.Magenta
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Yellow
        Me.Label64.Location = New System.Drawing.Point(7, 3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(165, 19)
        Me.Label64.TabIndex = 5
        Me.Label64.Text = "TFR"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(7, 22)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(165, 19)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "Importi"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(373, 62)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(82, 19)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "11"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(7, 43)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(165, 19)
        Me.Label67.TabIndex = 7
        Me.Label67.Text = "Tasse su accantonato"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.BackColor = System.Drawing.Color.Fuchsia
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Yellow
        Me.Label68.Location = New System.Drawing.Point(7, 83)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(165, 19)
        Me.Label68.TabIndex = 9
        Me.Label68.Text = "TFR netto"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiTfrAccantonato.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTfrAccantonato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTfrAccantonato.ForeColor = System.Drawing.Color.Black
        Me.EtiTfrAccantonato.Location = New System.Drawing.Point(175, 22)
        Me.EtiTfrAccantonato.Name = "EtiTfrAccantonato"
        Me.EtiTfrAccantonato.Size = New System.Drawing.Size(85, 19)
        Me.EtiTfrAccantonato.TabIndex = 8
        Me.EtiTfrAccantonato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.EtiBuonIrpef)
        Me.Panel10.Controls.Add(Me.EtiTotalePerRiduzione)
        Me.Panel10.Controls.Add(Me.EtiBuonImponibileIrpef0)
        Me.Panel10.Controls.Add(Me.Label89)
        Me.Panel10.Controls.Add(Me.EtiBuonRiduzione)
        Me.Panel10.Controls.Add(Me.EtiBuonNetto)
        Me.Panel10.Controls.Add(Me.EtiBuonImponibileIrpef)
        Me.Panel10.Controls.Add(Me.Label69)
        Me.Panel10.Controls.Add(Me.Label70)
        Me.Panel10.Controls.Add(Me.EtiBuonPercMed)
        Me.Panel10.Controls.Add(Me.Label71)
        Me.Panel10.Controls.Add(Me.EtiBuonEsente)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.Label72)
        Me.Panel10.Controls.Add(Me.Label73)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Label74)
        Me.Panel10.Controls.Add(Me.Label75)
        Me.Panel10.Controls.Add(Me.Label76)
        Me.Panel10.Controls.Add(Me.Label77)
        Me.Panel10.Controls.Add(Me.EtiBuonTotale1)
        Me.Panel10.Controls.Add(Me.EtiBuonRiduzione0)
        Me.Panel10.Location = New System.Drawing.Point(1, 124)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(613, 88)
        Me.Panel10.TabIndex = 15
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(331, 45)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 19)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiBuonIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonIrpef.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonIrpef.Location = New System.Drawing.Point(517, 43)
        Me.EtiBuonIrpef.Name = "EtiBuonIrpef"
        Me.EtiBuonIrpef.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonIrpef.TabIndex = 31
        Me.EtiBuonIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiTotalePerRiduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTotalePerRiduzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotalePerRiduzione.ForeColor = System.Drawing.Color.Black
        Me.EtiTotalePerRiduzione.Location = New System.Drawing.Point(175, 5)
        Me.EtiTotalePerRiduzione.Name = "EtiTotalePerRiduzione"
        Me.EtiTotalePerRiduzione.Size = New System.Drawing.Size(85, 19)
        Me.EtiTotalePerRiduzione.TabIndex = 30
        Me.EtiTotalePerRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonImponibileIrpef0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonImponibileIrpef0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonImponibileIrpef0.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonImponibileIrpef0.Location = New System.Drawing.Point(175, 43)
        Me.EtiBuonImponibileIrpef0.Name = "EtiBuonImponibileIrpef0"
        Me.EtiBuonImponibileIrpef0.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonImponibileIrpef0.TabIndex = 28
        Me.EtiBuonImponibileIrpef0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(523, 207)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(104, 22)
        Me.Label89.TabIndex = 28
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiBuonRiduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonRiduzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonRiduzione.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonRiduzione.Location = New System.Drawing.Point(359, 5)
        Me.EtiBuonRiduzione.Name = "EtiBuonRiduzione"
        Me.EtiBuonRiduzione.Size = New System.Drawing.Size(70, 19)
        Me.EtiBuonRiduzione.TabIndex = 27
        Me.EtiBuonRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonNetto.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiBuonNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonNetto.ForeColor = System.Drawing.Color.Yellow
        Me.EtiBuonNetto.Location = New System.Drawing.Point(517, 65)
        Me.EtiBuonNetto.Name = "EtiBuonNetto"
        Me.EtiBuonNetto.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonNetto.TabIndex = 20
        Me.EtiBuonNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonImponibileIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonImponibileIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonImponibileIrpef.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonImponibileIrpef.Location = New System.Drawing.Point(434, 24)
        Me.EtiBuonImponibileIrpef.Name = "EtiBuonImponibileIrpef"
        Me.EtiBuonImponibileIrpef.Size = New System.Drawing.Size(75, 19)
        Me.EtiBuonImponibileIrpef.TabIndex = 26
        Me.EtiBuonImponibileIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(347, 207)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(62, 22)
        Me.Label69.TabIndex = 23
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(274, 5)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 19)
        Me.Label70.TabIndex = 22
        Me.Label70.Text = "26,04%"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiBuonPercMed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonPercMed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonPercMed.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonPercMed.Location = New System.Drawing.Point(274, 43)
        Me.EtiBuonPercMed.Name = "EtiBuonPercMed"
        Me.EtiBuonPercMed.Size = New System.Drawing.Size(57, 19)
        Me.EtiBuonPercMed.TabIndex = 16
        Me.EtiBuonPercMed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.BackColor = System.Drawing.Color.Fuchsia
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Yellow
        Me.Label71.Location = New System.Drawing.Point(527, 240)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(104, 22)
        Me.Label71.TabIndex = 20
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiBuonEsente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonEsente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonEsente.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonEsente.Location = New System.Drawing.Point(359, 24)
        Me.EtiBuonEsente.Name = "EtiBuonEsente"
        Me.EtiBuonEsente.Size = New System.Drawing.Size(70, 19)
        Me.EtiBuonEsente.TabIndex = 24
        Me.EtiBuonEsente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(241, 207)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 22)
        Me.Label106.TabIndex = 10
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.BackColor = System.Drawing.Color.Fuchsia
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Yellow
        Me.Label112.Location = New System.Drawing.Point(7, 240)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(512, 22)
        Me.Label112.TabIndex = 9
        Me.Label112.Text = "Importo Lordo Pensione"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(346, 25)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(10, 19)
        Me.Label72.TabIndex = 21
        Me.Label72.Text = "-"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(262, 24)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(10, 19)
        Me.Label73.TabIndex = 23
        Me.Label73.Text = "-"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(7, 207)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(230, 22)
        Me.Label113.TabIndex = 8
        Me.Label113.Text = "Detrazione"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(7, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(165, 19)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Importo riduzione"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(7, 24)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(165, 19)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "Imponibile Irpef"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(7, 43)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(165, 19)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "Irpef"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label77.BackColor = System.Drawing.Color.Fuchsia
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Yellow
        Me.Label77.Location = New System.Drawing.Point(7, 65)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(165, 19)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "Buonuscita netta"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiBuonTotale1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonTotale1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonTotale1.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonTotale1.Location = New System.Drawing.Point(175, 24)
        Me.EtiBuonTotale1.Name = "EtiBuonTotale1"
        Me.EtiBuonTotale1.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonTotale1.TabIndex = 8
        Me.EtiBuonTotale1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonRiduzione0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonRiduzione0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonRiduzione0.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonRiduzione0.Location = New System.Drawing.Point(274, 24)
        Me.EtiBuonRiduzione0.Name = "EtiBuonRiduzione0"
        Me.EtiBuonRiduzione0.Size = New System.Drawing.Size(70, 19)
        Me.EtiBuonRiduzione0.TabIndex = 10
        Me.EtiBuonRiduzione0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.EtiBuonAnniRuolo)
        Me.Panel11.Controls.Add(Me.Label6)
        Me.Panel11.Controls.Add(Me.Label5)
        Me.Panel11.Controls.Add(Me.EtiBuonBuonuscitaAnniRuolo)
        Me.Panel11.Controls.Add(Me.Label3)
        Me.Panel11.Controls.Add(Me.EtiBuonStipUtile)
        Me.Panel11.Controls.Add(Me.EtiBuonTotale)
        Me.Panel11.Controls.Add(Me.EtiBuonTFSLordo)
        Me.Panel11.Controls.Add(Me.EtiBuonAnniValidi)
        Me.Panel11.Controls.Add(Me.Label78)
        Me.Panel11.Controls.Add(Me.EtiBuonStipUtile_01)
        Me.Panel11.Controls.Add(Me.EtiStip92)
        Me.Panel11.Controls.Add(Me.EtiBuonStipendioBase)
        Me.Panel11.Controls.Add(Me.Label80)
        Me.Panel11.Controls.Add(Me.Label81)
        Me.Panel11.Controls.Add(Me.Label82)
        Me.Panel11.Controls.Add(Me.Label83)
        Me.Panel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel11.Location = New System.Drawing.Point(2, 29)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(612, 92)
        Me.Panel11.TabIndex = 13
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(302, 45)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(37, 19)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "/12"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiBuonAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonAnniRuolo.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonAnniRuolo.Location = New System.Drawing.Point(264, 45)
        Me.EtiBuonAnniRuolo.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiBuonAnniRuolo.Name = "EtiBuonAnniRuolo"
        Me.EtiBuonAnniRuolo.Size = New System.Drawing.Size(38, 19)
        Me.EtiBuonAnniRuolo.TabIndex = 30
        Me.EtiBuonAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(441, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 19)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Anni"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(346, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 19)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Utile"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiBuonBuonuscitaAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonBuonuscitaAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonBuonuscitaAnniRuolo.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonBuonuscitaAnniRuolo.Location = New System.Drawing.Point(346, 45)
        Me.EtiBuonBuonuscitaAnniRuolo.Name = "EtiBuonBuonuscitaAnniRuolo"
        Me.EtiBuonBuonuscitaAnniRuolo.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonBuonuscitaAnniRuolo.TabIndex = 27
        Me.EtiBuonBuonuscitaAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(470, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 19)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "/12"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiBuonStipUtile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonStipUtile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonStipUtile.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonStipUtile.Location = New System.Drawing.Point(346, 26)
        Me.EtiBuonStipUtile.Name = "EtiBuonStipUtile"
        Me.EtiBuonStipUtile.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonStipUtile.TabIndex = 25
        Me.EtiBuonStipUtile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonTotale.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiBuonTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonTotale.ForeColor = System.Drawing.Color.Yellow
        Me.EtiBuonTotale.Location = New System.Drawing.Point(516, 68)
        Me.EtiBuonTotale.Name = "EtiBuonTotale"
        Me.EtiBuonTotale.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonTotale.TabIndex = 19
        Me.EtiBuonTotale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonTFSLordo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonTFSLordo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonTFSLordo.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonTFSLordo.Location = New System.Drawing.Point(517, 26)
        Me.EtiBuonTFSLordo.Name = "EtiBuonTFSLordo"
        Me.EtiBuonTFSLordo.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonTFSLordo.TabIndex = 17
        Me.EtiBuonTFSLordo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiBuonAnniValidi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonAnniValidi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonAnniValidi.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonAnniValidi.Location = New System.Drawing.Point(441, 26)
        Me.EtiBuonAnniValidi.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiBuonAnniValidi.Name = "EtiBuonAnniValidi"
        Me.EtiBuonAnniValidi.Size = New System.Drawing.Size(30, 19)
        Me.EtiBuonAnniValidi.TabIndex = 13
        Me.EtiBuonAnniValidi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(264, 26)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(75, 19)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "0,8*13/12"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiBuonStipUtile_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonStipUtile_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonStipUtile_01.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonStipUtile_01.Location = New System.Drawing.Point(175, 45)
        Me.EtiBuonStipUtile_01.Name = "EtiBuonStipUtile_01"
        Me.EtiBuonStipUtile_01.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonStipUtile_01.TabIndex = 7
        Me.EtiBuonStipUtile_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiStip92.BackColor = System.Drawing.Color.Transparent

    End Sub

End Class
