Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label25
        '
        Me.Label25.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(775, 22)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Pensione"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseWaitCursor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Location = New System.Drawing.Point(4, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(783, 280)
        Me.Panel3.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.EtiAnnoPens)
        Me.Panel5.Controls.Add(Me.Etipensfinale)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.EtiDataPensione)
        Me.Panel5.Controls.Add(Me.Label55)
        Me.Panel5.Location = New System.Drawing.Point(658, 55)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(120, 218)
        Me.Panel5.TabIndex = 4
        '
        'EtiAnnoPens
        '
        Me.EtiAnnoPens.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiAnnoPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnnoPens.ForeColor = System.Drawing.Color.Yellow
        Me.EtiAnnoPens.Location = New System.Drawing.Point(6, 97)
        Me.EtiAnnoPens.Name = "EtiAnnoPens"
        Me.EtiAnnoPens.Size = New System.Drawing.Size(110, 23)
        Me.EtiAnnoPens.TabIndex = 24
        Me.EtiAnnoPens.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Etipensfinale
        '
        Me.Etipensfinale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Etipensfinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etipensfinale.ForeColor = System.Drawing.Color.Yellow
        Me.Etipensfinale.Location = New System.Drawing.Point(5, 190)
        Me.Etipensfinale.Name = "Etipensfinale"
        Me.Etipensfinale.Size = New System.Drawing.Size(111, 20)
        Me.Etipensfinale.TabIndex = 23
        Me.Etipensfinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Yellow
        Me.Label57.Location = New System.Drawing.Point(5, 160)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(108, 20)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "Importo"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensione
        '
        Me.EtiDataPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione.ForeColor = System.Drawing.Color.Yellow
        Me.EtiDataPensione.Location = New System.Drawing.Point(5, 52)
        Me.EtiDataPensione.Name = "EtiDataPensione"
        Me.EtiDataPensione.Size = New System.Drawing.Size(110, 23)
        Me.EtiDataPensione.TabIndex = 21
        Me.EtiDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Yellow
        Me.Label55.Location = New System.Drawing.Point(5, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(109, 20)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "Data pensione"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.EtiPensDetLavDip)
        Me.Panel4.Controls.Add(Me.EtiIrpefSuPens)
        Me.Panel4.Controls.Add(Me.EtiPensDetAltriFam)
        Me.Panel4.Controls.Add(Me.EtiPensIrpefRegionale)
        Me.Panel4.Controls.Add(Me.EtiPensDetConiuge)
        Me.Panel4.Controls.Add(Me.EtiPensDetFigli)
        Me.Panel4.Controls.Add(Me.EtiPensImponibileIrpef)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Location = New System.Drawing.Point(430, 55)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 218)
        Me.Panel4.TabIndex = 3
        '
        'EtiPensDetLavDip
        '
        Me.EtiPensDetLavDip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensDetLavDip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetLavDip.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetLavDip.Location = New System.Drawing.Point(151, 78)
        Me.EtiPensDetLavDip.Name = "EtiPensDetLavDip"
        Me.EtiPensDetLavDip.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetLavDip.TabIndex = 29
        Me.EtiPensDetLavDip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiIrpefSuPens
        '
        Me.EtiIrpefSuPens.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiIrpefSuPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiIrpefSuPens.ForeColor = System.Drawing.Color.Yellow
        Me.EtiIrpefSuPens.Location = New System.Drawing.Point(151, 195)
        Me.EtiIrpefSuPens.Name = "EtiIrpefSuPens"
        Me.EtiIrpefSuPens.Size = New System.Drawing.Size(68, 18)
        Me.EtiIrpefSuPens.TabIndex = 28
        Me.EtiIrpefSuPens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensDetAltriFam
        '
        Me.EtiPensDetAltriFam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensDetAltriFam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetAltriFam.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetAltriFam.Location = New System.Drawing.Point(151, 141)
        Me.EtiPensDetAltriFam.Name = "EtiPensDetAltriFam"
        Me.EtiPensDetAltriFam.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetAltriFam.TabIndex = 27
        Me.EtiPensDetAltriFam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensIrpefRegionale
        '
        Me.EtiPensIrpefRegionale.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiPensIrpefRegionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensIrpefRegionale.ForeColor = System.Drawing.Color.Yellow
        Me.EtiPensIrpefRegionale.Location = New System.Drawing.Point(151, 174)
        Me.EtiPensIrpefRegionale.Name = "EtiPensIrpefRegionale"
        Me.EtiPensIrpefRegionale.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensIrpefRegionale.TabIndex = 26
        Me.EtiPensIrpefRegionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensDetConiuge
        '
        Me.EtiPensDetConiuge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensDetConiuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetConiuge.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetConiuge.Location = New System.Drawing.Point(151, 99)
        Me.EtiPensDetConiuge.Name = "EtiPensDetConiuge"
        Me.EtiPensDetConiuge.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetConiuge.TabIndex = 25
        Me.EtiPensDetConiuge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensDetFigli
        '
        Me.EtiPensDetFigli.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensDetFigli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetFigli.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetFigli.Location = New System.Drawing.Point(151, 120)
        Me.EtiPensDetFigli.Name = "EtiPensDetFigli"
        Me.EtiPensDetFigli.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetFigli.TabIndex = 24
        Me.EtiPensDetFigli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensImponibileIrpef
        '
        Me.EtiPensImponibileIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensImponibileIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensImponibileIrpef.ForeColor = System.Drawing.Color.Black
        Me.EtiPensImponibileIrpef.Location = New System.Drawing.Point(151, 51)
        Me.EtiPensImponibileIrpef.Name = "EtiPensImponibileIrpef"
        Me.EtiPensImponibileIrpef.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensImponibileIrpef.TabIndex = 23
        Me.EtiPensImponibileIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(151, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(151, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 18)
        Me.Label8.TabIndex = 21
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Fuchsia
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.Location = New System.Drawing.Point(2, 195)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(146, 18)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = "IRPEF"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Fuchsia
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Yellow
        Me.Label37.Location = New System.Drawing.Point(3, 174)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(145, 18)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "IRPEF Regionale"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(3, 141)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(145, 18)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Ded. Altri"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(3, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(145, 18)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "Ded. Figli"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(3, 99)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(145, 18)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "Ded. Coniuge"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(3, 78)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(145, 18)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "Ded. Lav. Dipendente"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(3, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(145, 18)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Imponibile IRPEF"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 18)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Deduzioni Familiari"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 18)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Deduzione Base"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.EtiTipoPensione)
        Me.Panel2.Controls.Add(Me.EtiTipoCalcolo)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(776, 49)
        Me.Panel2.TabIndex = 1
        '
        'EtiTipoPensione
        '
        Me.EtiTipoPensione.BackColor = System.Drawing.Color.Green
        Me.EtiTipoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoPensione.ForeColor = System.Drawing.Color.White
        Me.EtiTipoPensione.Location = New System.Drawing.Point(133, 23)
        Me.EtiTipoPensione.Name = "EtiTipoPensione"
        Me.EtiTipoPensione.Size = New System.Drawing.Size(597, 18)
        Me.EtiTipoPensione.TabIndex = 3
        Me.EtiTipoPensione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoCalcolo
        '
        Me.EtiTipoCalcolo.BackColor = System.Drawing.Color.Green
        Me.EtiTipoCalcolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoCalcolo.ForeColor = System.Drawing.Color.White
        Me.EtiTipoCalcolo.Location = New System.Drawing.Point(133, 4)
        Me.EtiTipoCalcolo.Name = "EtiTipoCalcolo"
        Me.EtiTipoCalcolo.Size = New System.Drawing.Size(597, 18)
        Me.EtiTipoCalcolo.TabIndex = 2
        Me.EtiTipoCalcolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Green
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(5, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 18)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Tipo Pensione"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Green
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(5, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 18)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Tipo Calcolo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Eti12_13)
        Me.Panel6.Controls.Add(Me.EtiPercIIS)
        Me.Panel6.Controls.Add(Me.EtiPensIIS)
        Me.Panel6.Controls.Add(Me.EtiImpIIS)
        Me.Panel6.Controls.Add(Me.Label79)
        Me.Panel6.Controls.Add(Me.EtiPercContributivo)
        Me.Panel6.Controls.Add(Me.EtiDetrazioni)
        Me.Panel6.Controls.Add(Me.ImportoDetrazPartime)
        Me.Panel6.Controls.Add(Me.EtiAggiuntaOrfani)
        Me.Panel6.Controls.Add(Me.EtiPercQuotaA)
        Me.Panel6.Controls.Add(Me.EtiPercQuotaB)
        Me.Panel6.Controls.Add(Me.EtiPercDetrazioni)
        Me.Panel6.Controls.Add(Me.EtiPercDetrazione)
        Me.Panel6.Controls.Add(Me.EtiPercOrfani)
        Me.Panel6.Controls.Add(Me.EtiPensioneTotaleRidotta)
        Me.Panel6.Controls.Add(Me.EtiPensioneTotaleLorda)
        Me.Panel6.Controls.Add(Me.EtiPensContributivo)
        Me.Panel6.Controls.Add(Me.EtiPensQuotaA)
        Me.Panel6.Controls.Add(Me.EtiPensQuotaB)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.EtiPensionePrivilegiata)
        Me.Panel6.Controls.Add(Me.EtiBaseDetrazioni)
        Me.Panel6.Controls.Add(Me.EtiImpMontanteContributivo)
        Me.Panel6.Controls.Add(Me.EtiBaseDetrazione)
        Me.Panel6.Controls.Add(Me.EtiBaseOrfani336)
        Me.Panel6.Controls.Add(Me.EtiStipQuotaA)
        Me.Panel6.Controls.Add(Me.EtiStipMedQuotaB)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.EtiTipoDetrazione)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Location = New System.Drawing.Point(3, 54)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(424, 218)
        Me.Panel6.TabIndex = 2
        '
        'Eti12_13
        '
        Me.Eti12_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti12_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti12_13.ForeColor = System.Drawing.Color.Black
        Me.Eti12_13.Location = New System.Drawing.Point(234, 57)
        Me.Eti12_13.Margin = New System.Windows.Forms.Padding(0)
        Me.Eti12_13.Name = "Eti12_13"
        Me.Eti12_13.Size = New System.Drawing.Size(46, 18)
        Me.Eti12_13.TabIndex = 34
        Me.Eti12_13.Text = "*12/13"
        Me.Eti12_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Eti12_13.Visible = False
        '
        'EtiPercIIS
        '
        Me.EtiPercIIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPercIIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercIIS.ForeColor = System.Drawing.Color.Black
        Me.EtiPercIIS.Location = New System.Drawing.Point(281, 39)
        Me.EtiPercIIS.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.EtiPercIIS.Name = "EtiPercIIS"
        Me.EtiPercIIS.Size = New System.Drawing.Size(68, 18)
        Me.EtiPercIIS.TabIndex = 33
        Me.EtiPercIIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensIIS
        '
        Me.EtiPensIIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensIIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensIIS.ForeColor = System.Drawing.Color.Black
        Me.EtiPensIIS.Location = New System.Drawing.Point(351, 39)
        Me.EtiPensIIS.Name = "EtiPensIIS"
        Me.EtiPensIIS.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensIIS.TabIndex = 32
        Me.EtiPensIIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpIIS
        '
        Me.EtiImpIIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpIIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpIIS.ForeColor = System.Drawing.Color.Black
        Me.EtiImpIIS.Location = New System.Drawing.Point(164, 39)
        Me.EtiImpIIS.Name = "EtiImpIIS"
        Me.EtiImpIIS.Size = New System.Drawing.Size(68, 18)
        Me.EtiImpIIS.TabIndex = 31
        Me.EtiImpIIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(3, 39)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(159, 18)
        Me.Label79.TabIndex = 30
        Me.Label79.Text = "Percentuale Totale"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiPercContributivo
        '
        Me.EtiPercContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercContributivo.ForeColor = System.Drawing.Color.Black
        Me.EtiPercContributivo.Location = New System.Drawing.Point(281, 57)
        Me.EtiPercContributivo.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.EtiPercContributivo.Name = "EtiPercContributivo"
        Me.EtiPercContributivo.Size = New System.Drawing.Size(68, 18)
        Me.EtiPercContributivo.TabIndex = 29
        Me.EtiPercContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDetrazioni
        '
        Me.EtiDetrazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDetrazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDetrazioni.ForeColor = System.Drawing.Color.Black
        Me.EtiDetrazioni.Location = New System.Drawing.Point(350, 165)
        Me.EtiDetrazioni.Name = "EtiDetrazioni"
        Me.EtiDetrazioni.Size = New System.Drawing.Size(68, 18)
        Me.EtiDetrazioni.TabIndex = 28
        Me.EtiDetrazioni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImportoDetrazPartime
        '
        Me.ImportoDetrazPartime.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImportoDetrazPartime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportoDetrazPartime.ForeColor = System.Drawing.Color.Black
        Me.ImportoDetrazPartime.Location = New System.Drawing.Point(350, 125)
        Me.ImportoDetrazPartime.Name = "ImportoDetrazPartime"
        Me.ImportoDetrazPartime.Size = New System.Drawing.Size(68, 18)
        Me.ImportoDetrazPartime.TabIndex = 26
        Me.ImportoDetrazPartime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAggiuntaOrfani
        '
        Me.EtiAggiuntaOrfani.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAggiuntaOrfani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAggiuntaOrfani.ForeColor = System.Drawing.Color.Black
        Me.EtiAggiuntaOrfani.Location = New System.Drawing.Point(350, 145)
        Me.EtiAggiuntaOrfani.Name = "EtiAggiuntaOrfani"
        Me.EtiAggiuntaOrfani.Size = New System.Drawing.Size(68, 18)
        Me.EtiAggiuntaOrfani.TabIndex = 27
        Me.EtiAggiuntaOrfani.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercQuotaA
        '
        Me.EtiPercQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPercQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercQuotaA.ForeColor = System.Drawing.Color.Black
        Me.EtiPercQuotaA.Location = New System.Drawing.Point(281, 3)
        Me.EtiPercQuotaA.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.EtiPercQuotaA.Name = "EtiPercQuotaA"
        Me.EtiPercQuotaA.Size = New System.Drawing.Size(68, 18)
        Me.EtiPercQuotaA.TabIndex = 24
        Me.EtiPercQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercQuotaB
        '
        Me.EtiPercQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercQuotaB.ForeColor = System.Drawing.Color.Black
        Me.EtiPercQuotaB.Location = New System.Drawing.Point(281, 21)
        Me.EtiPercQuotaB.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.EtiPercQuotaB.Name = "EtiPercQuotaB"
        Me.EtiPercQuotaB.Size = New System.Drawing.Size(68, 18)
        Me.EtiPercQuotaB.TabIndex = 25
        Me.EtiPercQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercDetrazioni
        '
        Me.EtiPercDetrazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercDetrazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercDetrazioni.ForeColor = System.Drawing.Color.Black
        Me.EtiPercDetrazioni.Location = New System.Drawing.Point(235, 165)
        Me.EtiPercDetrazioni.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiPercDetrazioni.Name = "EtiPercDetrazioni"
        Me.EtiPercDetrazioni.Size = New System.Drawing.Size(45, 18)
        Me.EtiPercDetrazioni.TabIndex = 23
        Me.EtiPercDetrazioni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercDetrazione
        '
        Me.EtiPercDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercDetrazione.ForeColor = System.Drawing.Color.Black
        Me.EtiPercDetrazione.Location = New System.Drawing.Point(235, 125)
        Me.EtiPercDetrazione.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiPercDetrazione.Name = "EtiPercDetrazione"
        Me.EtiPercDetrazione.Size = New System.Drawing.Size(45, 18)
        Me.EtiPercDetrazione.TabIndex = 21
        Me.EtiPercDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercOrfani
        '
        Me.EtiPercOrfani.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPercOrfani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercOrfani.ForeColor = System.Drawing.Color.Black
        Me.EtiPercOrfani.Location = New System.Drawing.Point(235, 145)
        Me.EtiPercOrfani.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiPercOrfani.Name = "EtiPercOrfani"
        Me.EtiPercOrfani.Size = New System.Drawing.Size(45, 18)
        Me.EtiPercOrfani.TabIndex = 22
        Me.EtiPercOrfani.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensioneTotaleRidotta
        '
        Me.EtiPensioneTotaleRidotta.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiPensioneTotaleRidotta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneTotaleRidotta.ForeColor = System.Drawing.Color.Yellow
        Me.EtiPensioneTotaleRidotta.Location = New System.Drawing.Point(350, 195)
        Me.EtiPensioneTotaleRidotta.Name = "EtiPensioneTotaleRidotta"
        Me.EtiPensioneTotaleRidotta.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensioneTotaleRidotta.TabIndex = 20
        Me.EtiPensioneTotaleRidotta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensioneTotaleLorda
        '
        Me.EtiPensioneTotaleLorda.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiPensioneTotaleLorda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneTotaleLorda.ForeColor = System.Drawing.Color.Yellow
        Me.EtiPensioneTotaleLorda.Location = New System.Drawing.Point(351, 78)
        Me.EtiPensioneTotaleLorda.Name = "EtiPensioneTotaleLorda"
        Me.EtiPensioneTotaleLorda.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensioneTotaleLorda.TabIndex = 19
        Me.EtiPensioneTotaleLorda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensContributivo
        '
        Me.EtiPensContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensContributivo.ForeColor = System.Drawing.Color.Black
        Me.EtiPensContributivo.Location = New System.Drawing.Point(351, 57)
        Me.EtiPensContributivo.Name = "EtiPensContributivo"
        Me.EtiPensContributivo.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensContributivo.TabIndex = 18
        Me.EtiPensContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensQuotaA
        '
        Me.EtiPensQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensQuotaA.ForeColor = System.Drawing.Color.Black
        Me.EtiPensQuotaA.Location = New System.Drawing.Point(351, 3)
        Me.EtiPensQuotaA.Name = "EtiPensQuotaA"
        Me.EtiPensQuotaA.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensQuotaA.TabIndex = 16
        Me.EtiPensQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensQuotaB
        '
        Me.EtiPensQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensQuotaB.ForeColor = System.Drawing.Color.Black
        Me.EtiPensQuotaB.Location = New System.Drawing.Point(351, 21)
        Me.EtiPensQuotaB.Name = "EtiPensQuotaB"
        Me.EtiPensQuotaB.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensQuotaB.TabIndex = 17
        Me.EtiPensQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(234, 3)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 18)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "*1,18"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(234, 21)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 18)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "*1,18"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Visible = False
        '
        'EtiPensionePrivilegiata
        '
        Me.EtiPensionePrivilegiata.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensionePrivilegiata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensionePrivilegiata.ForeColor = System.Drawing.Color.Black
        Me.EtiPensionePrivilegiata.Location = New System.Drawing.Point(165, 105)
        Me.EtiPensionePrivilegiata.Name = "EtiPensionePrivilegiata"
        Me.EtiPensionePrivilegiata.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensionePrivilegiata.TabIndex = 12
        Me.EtiPensionePrivilegiata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBaseDetrazioni
        '
        Me.EtiBaseDetrazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBaseDetrazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBaseDetrazioni.ForeColor = System.Drawing.Color.Black
        Me.EtiBaseDetrazioni.Location = New System.Drawing.Point(165, 165)
        Me.EtiBaseDetrazioni.Name = "EtiBaseDetrazioni"
        Me.EtiBaseDetrazioni.Size = New System.Drawing.Size(68, 18)
        Me.EtiBaseDetrazioni.TabIndex = 10
        Me.EtiBaseDetrazioni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImpMontanteContributivo
        '
        Me.EtiImpMontanteContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpMontanteContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpMontanteContributivo.ForeColor = System.Drawing.Color.Black
        Me.EtiImpMontanteContributivo.Location = New System.Drawing.Point(164, 57)
        Me.EtiImpMontanteContributivo.Name = "EtiImpMontanteContributivo"
        Me.EtiImpMontanteContributivo.Size = New System.Drawing.Size(68, 18)
        Me.EtiImpMontanteContributivo.TabIndex = 7
        Me.EtiImpMontanteContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBaseDetrazione
        '
        Me.EtiBaseDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBaseDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBaseDetrazione.ForeColor = System.Drawing.Color.Black
        Me.EtiBaseDetrazione.Location = New System.Drawing.Point(165, 125)
        Me.EtiBaseDetrazione.Name = "EtiBaseDetrazione"
        Me.EtiBaseDetrazione.Size = New System.Drawing.Size(68, 18)
        Me.EtiBaseDetrazione.TabIndex = 8
        Me.EtiBaseDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBaseOrfani336
        '
        Me.EtiBaseOrfani336.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBaseOrfani336.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBaseOrfani336.ForeColor = System.Drawing.Color.Black
        Me.EtiBaseOrfani336.Location = New System.Drawing.Point(165, 145)
        Me.EtiBaseOrfani336.Name = "EtiBaseOrfani336"
        Me.EtiBaseOrfani336.Size = New System.Drawing.Size(68, 18)
        Me.EtiBaseOrfani336.TabIndex = 9
        Me.EtiBaseOrfani336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiStipQuotaA
        '
        Me.EtiStipQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipQuotaA.ForeColor = System.Drawing.Color.Black
        Me.EtiStipQuotaA.Location = New System.Drawing.Point(164, 3)
        Me.EtiStipQuotaA.Name = "EtiStipQuotaA"
        Me.EtiStipQuotaA.Size = New System.Drawing.Size(68, 18)
        Me.EtiStipQuotaA.TabIndex = 5
        Me.EtiStipQuotaA.Text = "9.999.999"
        Me.EtiStipQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipMedQuotaB
        '
        Me.EtiStipMedQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipMedQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipMedQuotaB.ForeColor = System.Drawing.Color.Black
        Me.EtiStipMedQuotaB.Location = New System.Drawing.Point(164, 21)
        Me.EtiStipMedQuotaB.Name = "EtiStipMedQuotaB"
        Me.EtiStipMedQuotaB.Size = New System.Drawing.Size(68, 18)
        Me.EtiStipMedQuotaB.TabIndex = 6
        Me.EtiStipMedQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Fuchsia
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(3, 195)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(345, 18)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Importo Lordo Pensione"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 18)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Detrazione"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 145)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(159, 18)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Aggiun. Legge 336/70"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoDetrazione
        '
        Me.EtiTipoDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoDetrazione.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoDetrazione.Location = New System.Drawing.Point(3, 125)
        Me.EtiTipoDetrazione.Name = "EtiTipoDetrazione"
        Me.EtiTipoDetrazione.Size = New System.Drawing.Size(159, 18)
        Me.EtiTipoDetrazione.TabIndex = 6
        Me.EtiTipoDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(3, 105)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(159, 18)
        Me.Label17.TabIndex = 5
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Fuchsia
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(3, 78)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(347, 18)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Totale"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(159, 18)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Contributivo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(3, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(159, 18)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Imp. medio  (Quota B)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(159, 18)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Importo fine 92 -Quota A"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabTFS_TFR
        '
        Me.TabTFS_TFR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabTFS_TFR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabTFS_TFR.Controls.Add(Me.Label33)
        Me.TabTFS_TFR.Controls.Add(Me.EtiTFRTFSFinale)
        Me.TabTFS_TFR.Controls.Add(Me.Label56)
        Me.TabTFS_TFR.Controls.Add(Me.Panel7)
        Me.TabTFS_TFR.Controls.Add(Me.Panel8)
        Me.TabTFS_TFR.Controls.Add(Me.Panel9)
        Me.TabTFS_TFR.Controls.Add(Me.Panel10)
        Me.TabTFS_TFR.Controls.Add(Me.Panel11)
        Me.TabTFS_TFR.Location = New System.Drawing.Point(4, 25)
        Me.TabTFS_TFR.Name = "TabTFS_TFR"
        Me.TabTFS_TFR.Padding = New System.Windows.Forms.Padding(3)
        Me.TabTFS_TFR.Size = New System.Drawing.Size(792, 333)
        Me.TabTFS_TFR.TabIndex = 3
        Me.TabTFS_TFR.Text = "TFS TFR"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(5, 3)
        Me.Label33.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(775, 22)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "TFS -  TFR"
    End Sub
End Class
