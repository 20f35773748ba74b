Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'EtiStip92
        '
        Me.EtiStip92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStip92.ForeColor = System.Drawing.Color.Black
        Me.EtiStip92.Location = New System.Drawing.Point(174, 3)
        Me.EtiStip92.Name = "EtiStip92"
        Me.EtiStip92.Size = New System.Drawing.Size(85, 19)
        Me.EtiStip92.TabIndex = 5
        Me.EtiStip92.Text = "Stipendio"
        Me.EtiStip92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonStipendioBase
        '
        Me.EtiBuonStipendioBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonStipendioBase.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonStipendioBase.Location = New System.Drawing.Point(175, 26)
        Me.EtiBuonStipendioBase.Name = "EtiBuonStipendioBase"
        Me.EtiBuonStipendioBase.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonStipendioBase.TabIndex = 6
        Me.EtiBuonStipendioBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Fuchsia
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Yellow
        Me.Label80.Location = New System.Drawing.Point(7, 68)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(165, 19)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "Buonuscita Lorda"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(7, 45)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(165, 19)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Imp. anni non riscattati"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(7, 26)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(165, 19)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "Importi Totali"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Fuchsia
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Yellow
        Me.Label83.Location = New System.Drawing.Point(7, 3)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(171, 19)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Buonuscita / TFS"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabDate
        '
        Me.TabDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabDate.Controls.Add(Me.EtiDataOpzioneDonna)
        Me.TabDate.Controls.Add(Me.Label121)
        Me.TabDate.Controls.Add(Me.Label120)
        Me.TabDate.Controls.Add(Me.Label109)
        Me.TabDate.Controls.Add(Me.Panel12)
        Me.TabDate.Controls.Add(Me.EtiData35AnniOpzioneDonna)
        Me.TabDate.Controls.Add(Me.EtiDataEtaOpzioneDonna)
        Me.TabDate.Controls.Add(Me.Label103)
        Me.TabDate.Controls.Add(Me.EtiDataPensioneQuota100)
        Me.TabDate.Controls.Add(Me.Label105)
        Me.TabDate.Controls.Add(Me.EtiSpiega)
        Me.TabDate.Controls.Add(Me.EtiData65Anni)
        Me.TabDate.Controls.Add(Me.Label90)
        Me.TabDate.Controls.Add(Me.EtiDataPensioneDufficio)
        Me.TabDate.Controls.Add(Me.Label91)
        Me.TabDate.Controls.Add(Me.EtiDataCessazione)
        Me.TabDate.Controls.Add(Me.Label88)
        Me.TabDate.Controls.Add(Me.EtiDataPensioneVecchiaiaDufficio)
        Me.TabDate.Controls.Add(Me.EtiDataPensioneVecchiaiaDomanda)
        Me.TabDate.Controls.Add(Me.Label87)
        Me.TabDate.Controls.Add(Me.Label26)
        Me.TabDate.Controls.Add(Me.EtiMesiTotalizzazione)
        Me.TabDate.Controls.Add(Me.EtiAnniTotalizzazione)
        Me.TabDate.Controls.Add(Me.Label86)
        Me.TabDate.Controls.Add(Me.EtiMesiPensione)
        Me.TabDate.Controls.Add(Me.EtiAnniPensione)
        Me.TabDate.Controls.Add(Me.Label18)
        Me.TabDate.Controls.Add(Me.EtiDataPensione_D)
        Me.TabDate.Controls.Add(Me.Label16)
        Me.TabDate.Controls.Add(Me.EtiDataPensioneVecchiaia)
        Me.TabDate.Controls.Add(Me.EtiDataPensioneAnticipata)
        Me.TabDate.Controls.Add(Me.Label84)
        Me.TabDate.Controls.Add(Me.Label85)
        Me.TabDate.Location = New System.Drawing.Point(4, 25)
        Me.TabDate.Name = "TabDate"
        Me.TabDate.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDate.Size = New System.Drawing.Size(792, 333)
        Me.TabDate.TabIndex = 4
        Me.TabDate.Text = "Date Pensioni"
        '
        'EtiDataOpzioneDonna
        '
        Me.EtiDataOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataOpzioneDonna.ForeColor = System.Drawing.Color.Black
        Me.EtiDataOpzioneDonna.Location = New System.Drawing.Point(604, 277)
        Me.EtiDataOpzioneDonna.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataOpzioneDonna.Name = "EtiDataOpzioneDonna"
        Me.EtiDataOpzioneDonna.Size = New System.Drawing.Size(122, 20)
        Me.EtiDataOpzioneDonna.TabIndex = 64
        Me.EtiDataOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(529, 277)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(68, 20)
        Me.Label121.TabIndex = 63
        Me.Label121.Text = "Data Utile"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(329, 277)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(62, 20)
        Me.Label120.TabIndex = 62
        Me.Label120.Text = "Anzianità"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(187, 277)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(37, 20)
        Me.Label109.TabIndex = 61
        Me.Label109.Text = "Età"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Label104)
        Me.Panel12.Controls.Add(Me.Label118)
        Me.Panel12.Controls.Add(Me.Label102)
        Me.Panel12.Controls.Add(Me.Label119)
        Me.Panel12.Controls.Add(Me.Label107)
        Me.Panel12.Controls.Add(Me.Label117)
        Me.Panel12.Controls.Add(Me.Label108)
        Me.Panel12.Controls.Add(Me.Label114)
        Me.Panel12.Controls.Add(Me.EtiMesiPerVecchiaia)
        Me.Panel12.Controls.Add(Me.Label111)
        Me.Panel12.Controls.Add(Me.EtiAnniPerVecchiaia)
        Me.Panel12.Controls.Add(Me.EtiAnniPerAnticipata)
        Me.Panel12.Controls.Add(Me.Label110)
        Me.Panel12.Controls.Add(Me.EtiMesiPerAnticipata)
        Me.Panel12.Controls.Add(Me.Label116)
        Me.Panel12.Controls.Add(Me.Label115)
        Me.Panel12.Location = New System.Drawing.Point(375, 17)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(396, 123)
        Me.Panel12.TabIndex = 60
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(19, 39)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(137, 20)
        Me.Label104.TabIndex = 44
        Me.Label104.Text = "Pensione Vecchiaia"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(227, 94)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(36, 20)
        Me.Label118.TabIndex = 59
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(22, 10)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(351, 16)
        Me.Label102.TabIndex = 43
        Me.Label102.Text = "Dati necessari per andare in pensione alla data di calcolo"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(352, 94)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(36, 20)
        Me.Label119.TabIndex = 58
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(162, 39)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(37, 20)
        Me.Label107.TabIndex = 45
        Me.Label107.Text = "Anni"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(287, 94)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(59, 20)
        Me.Label117.TabIndex = 57
        Me.Label117.Text = "Anni Utili"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(287, 39)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(37, 20)
        Me.Label108.TabIndex = 46
        Me.Label108.Text = "Mesi"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(162, 94)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(58, 20)
        Me.Label114.TabIndex = 56
        Me.Label114.Text = "Anni Eta"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiPerVecchiaia
        '
        Me.EtiMesiPerVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPerVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPerVecchiaia.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiPerVecchiaia.Location = New System.Drawing.Point(329, 39)
        Me.EtiMesiPerVecchiaia.Name = "EtiMesiPerVecchiaia"
        Me.EtiMesiPerVecchiaia.Size = New System.Drawing.Size(36, 20)
        Me.EtiMesiPerVecchiaia.TabIndex = 48
        Me.EtiMesiPerVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(19, 94)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(137, 20)
        Me.Label111.TabIndex = 55
        Me.Label111.Text = "Pensione Quota 100"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAnniPerVecchiaia
        '
        Me.EtiAnniPerVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniPerVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPerVecchiaia.ForeColor = System.Drawing.Color.Black
        Me.EtiAnniPerVecchiaia.Location = New System.Drawing.Point(204, 39)
        Me.EtiAnniPerVecchiaia.Name = "EtiAnniPerVecchiaia"
        Me.EtiAnniPerVecchiaia.Size = New System.Drawing.Size(36, 20)
        Me.EtiAnniPerVecchiaia.TabIndex = 49
        Me.EtiAnniPerVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAnniPerAnticipata
        '
        Me.EtiAnniPerAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPerAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPerAnticipata.ForeColor = System.Drawing.Color.Black
        Me.EtiAnniPerAnticipata.Location = New System.Drawing.Point(204, 69)
        Me.EtiAnniPerAnticipata.Name = "EtiAnniPerAnticipata"
        Me.EtiAnniPerAnticipata.Size = New System.Drawing.Size(36, 20)
        Me.EtiAnniPerAnticipata.TabIndex = 54
        Me.EtiAnniPerAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(19, 69)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(137, 20)
        Me.Label110.TabIndex = 50
        Me.Label110.Text = "Pensione Anticipata"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiPerAnticipata
        '
        Me.EtiMesiPerAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiPerAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPerAnticipata.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiPerAnticipata.Location = New System.Drawing.Point(329, 69)
        Me.EtiMesiPerAnticipata.Name = "EtiMesiPerAnticipata"
        Me.EtiMesiPerAnticipata.Size = New System.Drawing.Size(36, 20)
        Me.EtiMesiPerAnticipata.TabIndex = 53
        Me.EtiMesiPerAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(162, 69)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(37, 20)
        Me.Label116.TabIndex = 51
        Me.Label116.Text = "Anni"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(287, 69)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(37, 20)
        Me.Label115.TabIndex = 52
        Me.Label115.Text = "Mesi"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiData35AnniOpzioneDonna
        '
        Me.EtiData35AnniOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiData35AnniOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiData35AnniOpzioneDonna.ForeColor = System.Drawing.Color.Black
        Me.EtiData35AnniOpzioneDonna.Location = New System.Drawing.Point(399, 277)
        Me.EtiData35AnniOpzioneDonna.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiData35AnniOpzioneDonna.Name = "EtiData35AnniOpzioneDonna"
        Me.EtiData35AnniOpzioneDonna.Size = New System.Drawing.Size(122, 20)
        Me.EtiData35AnniOpzioneDonna.TabIndex = 42
        Me.EtiData35AnniOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataEtaOpzioneDonna
        '
        Me.EtiDataEtaOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataEtaOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataEtaOpzioneDonna.ForeColor = System.Drawing.Color.Black
        Me.EtiDataEtaOpzioneDonna.Location = New System.Drawing.Point(227, 277)
        Me.EtiDataEtaOpzioneDonna.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataEtaOpzioneDonna.Name = "EtiDataEtaOpzioneDonna"
        Me.EtiDataEtaOpzioneDonna.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataEtaOpzioneDonna.TabIndex = 41
        Me.EtiDataEtaOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(19, 277)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(162, 20)
        Me.Label103.TabIndex = 40
        Me.Label103.Text = "Opzione Donna"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneQuota100
        '
        Me.EtiDataPensioneQuota100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataPensioneQuota100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneQuota100.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneQuota100.Location = New System.Drawing.Point(191, 240)
        Me.EtiDataPensioneQuota100.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneQuota100.Name = "EtiDataPensioneQuota100"
        Me.EtiDataPensioneQuota100.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneQuota100.TabIndex = 39
        Me.EtiDataPensioneQuota100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(19, 240)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(162, 20)
        Me.Label105.TabIndex = 38
        Me.Label105.Text = "Pensione Quota 100"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiSpiega
        '
        Me.EtiSpiega.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSpiega.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EtiSpiega.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSpiega.ForeColor = System.Drawing.Color.Black
        Me.EtiSpiega.Location = New System.Drawing.Point(3, 310)
        Me.EtiSpiega.Name = "EtiSpiega"
        Me.EtiSpiega.Size = New System.Drawing.Size(786, 20)
        Me.EtiSpiega.TabIndex = 35
        Me.EtiSpiega.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiData65Anni
        '
        Me.EtiData65Anni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiData65Anni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiData65Anni.ForeColor = System.Drawing.Color.Black
        Me.EtiData65Anni.Location = New System.Drawing.Point(638, 205)
        Me.EtiData65Anni.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiData65Anni.Name = "EtiData65Anni"
        Me.EtiData65Anni.Size = New System.Drawing.Size(99, 20)
        Me.EtiData65Anni.TabIndex = 34
        Me.EtiData65Anni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(469, 205)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(163, 20)
        Me.Label90.TabIndex = 33
        Me.Label90.Text = "Data compimento 65 Anni"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneDufficio
        '
        Me.EtiDataPensioneDufficio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneDufficio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneDufficio.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneDufficio.Location = New System.Drawing.Point(191, 205)
        Me.EtiDataPensioneDufficio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneDufficio.Name = "EtiDataPensioneDufficio"
        Me.EtiDataPensioneDufficio.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneDufficio.TabIndex = 32
        Me.EtiDataPensioneDufficio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(19, 205)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(162, 20)
        Me.Label91.TabIndex = 31
        Me.Label91.Text = "Pensione D'Ufficio"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataCessazione
        '
        Me.EtiDataCessazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataCessazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCessazione.ForeColor = System.Drawing.Color.Black
        Me.EtiDataCessazione.Location = New System.Drawing.Point(191, 50)
        Me.EtiDataCessazione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataCessazione.Name = "EtiDataCessazione"
        Me.EtiDataCessazione.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataCessazione.TabIndex = 30
        Me.EtiDataCessazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(19, 50)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(162, 20)
        Me.Label88.TabIndex = 29
        Me.Label88.Text = "Data Termine Servizio"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneVecchiaiaDufficio
        '
        Me.EtiDataPensioneVecchiaiaDufficio.AccessibleDescription = ""
        Me.EtiDataPensioneVecchiaiaDufficio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaiaDufficio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaiaDufficio.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaiaDufficio.Location = New System.Drawing.Point(638, 155)
        Me.EtiDataPensioneVecchiaiaDufficio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaiaDufficio.Name = "EtiDataPensioneVecchiaiaDufficio"
        Me.EtiDataPensioneVecchiaiaDufficio.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneVecchiaiaDufficio.TabIndex = 28
        Me.EtiDataPensioneVecchiaiaDufficio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensioneVecchiaiaDomanda
        '
        Me.EtiDataPensioneVecchiaiaDomanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaiaDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaiaDomanda.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaiaDomanda.Location = New System.Drawing.Point(383, 155)
        Me.EtiDataPensioneVecchiaiaDomanda.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaiaDomanda.Name = "EtiDataPensioneVecchiaiaDomanda"
        Me.EtiDataPensioneVecchiaiaDomanda.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneVecchiaiaDomanda.TabIndex = 27
        Me.EtiDataPensioneVecchiaiaDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(573, 155)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(59, 20)
        Me.Label87.TabIndex = 26
        Me.Label87.Text = "d'ufficio"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(297, 155)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 20)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "a domanda"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiTotalizzazione
        '
        Me.EtiMesiTotalizzazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiTotalizzazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotalizzazione.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiTotalizzazione.Location = New System.Drawing.Point(242, 105)
        Me.EtiMesiTotalizzazione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiMesiTotalizzazione.Name = "EtiMesiTotalizzazione"
        Me.EtiMesiTotalizzazione.Size = New System.Drawing.Size(48, 20)
        Me.EtiMesiTotalizzazione.TabIndex = 24
        Me.EtiMesiTotalizzazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTotalizzazione
        '
        Me.EtiAnniTotalizzazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTotalizzazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotalizzazione.ForeColor = System.Drawing.Color.Black
        Me.EtiAnniTotalizzazione.Location = New System.Drawing.Point(191, 105)
        Me.EtiAnniTotalizzazione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAnniTotalizzazione.Name = "EtiAnniTotalizzazione"
        Me.EtiAnniTotalizzazione.Size = New System.Drawing.Size(48, 20)
        Me.EtiAnniTotalizzazione.TabIndex = 23
        Me.EtiAnniTotalizzazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(19, 105)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(162, 20)
        Me.Label86.TabIndex = 22
        Me.Label86.Text = "Anzianità Totalizzazione"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiPensione
        '
        Me.EtiMesiPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensione.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiPensione.Location = New System.Drawing.Point(242, 80)
        Me.EtiMesiPensione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiMesiPensione.Name = "EtiMesiPensione"
        Me.EtiMesiPensione.Size = New System.Drawing.Size(48, 20)
        Me.EtiMesiPensione.TabIndex = 21
        Me.EtiMesiPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensione
        '
        Me.EtiAnniPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensione.ForeColor = System.Drawing.Color.Black
        Me.EtiAnniPensione.Location = New System.Drawing.Point(191, 80)
        Me.EtiAnniPensione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAnniPensione.Name = "EtiAnniPensione"
        Me.EtiAnniPensione.Size = New System.Drawing.Size(48, 20)
        Me.EtiAnniPensione.TabIndex = 20
        Me.EtiAnniPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(19, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(162, 20)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Anzianità Utile Pensione"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensione_D
        '
        Me.EtiDataPensione_D.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensione_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione_D.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensione_D.Location = New System.Drawing.Point(191, 25)
        Me.EtiDataPensione_D.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensione_D.Name = "EtiDataPensione_D"
        Me.EtiDataPensione_D.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensione_D.TabIndex = 18
        Me.EtiDataPensione_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(19, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(162, 20)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Data Calcolo Pensione"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneVecchiaia
        '
        Me.EtiDataPensioneVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaia.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaia.Location = New System.Drawing.Point(191, 155)
        Me.EtiDataPensioneVecchiaia.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaia.Name = "EtiDataPensioneVecchiaia"
        Me.EtiDataPensioneVecchiaia.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneVecchiaia.TabIndex = 15
        Me.EtiDataPensioneVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensioneAnticipata
        '
        Me.EtiDataPensioneAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataPensioneAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneAnticipata.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneAnticipata.Location = New System.Drawing.Point(191, 180)
        Me.EtiDataPensioneAnticipata.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneAnticipata.Name = "EtiDataPensioneAnticipata"
        Me.EtiDataPensioneAnticipata.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneAnticipata.TabIndex = 16
        Me.EtiDataPensioneAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(19, 155)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(162, 20)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "Pensione Vecchiaia"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(19, 180)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(162, 20)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Pensione Anticipata"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmResoconti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(800, 362)
        Me.Controls.Add(Me.TabTabelle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 215)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmResoconti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Resoconti"
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTabelle.ResumeLayout(False)
        Me.TabCarriera.ResumeLayout(False)
        Me.TabStipendio.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPensione.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TabTFS_TFR.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.TabDate.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
