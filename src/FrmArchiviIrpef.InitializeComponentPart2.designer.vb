Partial Class FrmArchiviIrpef
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.EtiImpRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiImpRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni07.Location = New System.Drawing.Point(262, 129)
        Me.EtiImpRiduzioni07.Name = "EtiImpRiduzioni07"
        Me.EtiImpRiduzioni07.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni07.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni07.TabIndex = 34
        Me.EtiImpRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni08
        '
        Me.EtiImpRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni08.Location = New System.Drawing.Point(262, 147)
        Me.EtiImpRiduzioni08.Name = "EtiImpRiduzioni08"
        Me.EtiImpRiduzioni08.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni08.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni08.TabIndex = 39
        Me.EtiImpRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni05
        '
        Me.EtiImpRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni05.Location = New System.Drawing.Point(262, 93)
        Me.EtiImpRiduzioni05.Name = "EtiImpRiduzioni05"
        Me.EtiImpRiduzioni05.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni05.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni05.TabIndex = 24
        Me.EtiImpRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni06
        '
        Me.EtiImpRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni06.Location = New System.Drawing.Point(262, 111)
        Me.EtiImpRiduzioni06.Name = "EtiImpRiduzioni06"
        Me.EtiImpRiduzioni06.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni06.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni06.TabIndex = 29
        Me.EtiImpRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni03
        '
        Me.EtiImpRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni03.Location = New System.Drawing.Point(262, 57)
        Me.EtiImpRiduzioni03.Name = "EtiImpRiduzioni03"
        Me.EtiImpRiduzioni03.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni03.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni03.TabIndex = 14
        Me.EtiImpRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni04
        '
        Me.EtiImpRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni04.Location = New System.Drawing.Point(262, 75)
        Me.EtiImpRiduzioni04.Name = "EtiImpRiduzioni04"
        Me.EtiImpRiduzioni04.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni04.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni04.TabIndex = 19
        Me.EtiImpRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni01
        '
        Me.EtiImpRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni01.Location = New System.Drawing.Point(262, 21)
        Me.EtiImpRiduzioni01.Name = "EtiImpRiduzioni01"
        Me.EtiImpRiduzioni01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni01.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni01.TabIndex = 4
        Me.EtiImpRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni02
        '
        Me.EtiImpRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni02.Location = New System.Drawing.Point(262, 39)
        Me.EtiImpRiduzioni02.Name = "EtiImpRiduzioni02"
        Me.EtiImpRiduzioni02.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni02.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni02.TabIndex = 9
        Me.EtiImpRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiSuRiduzioni09
        '
        Me.EtiSuRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni09.Location = New System.Drawing.Point(224, 165)
        Me.EtiSuRiduzioni09.Name = "EtiSuRiduzioni09"
        Me.EtiSuRiduzioni09.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni09.TabIndex = 43
        Me.EtiSuRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni10
        '
        Me.EtiSuRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni10.Location = New System.Drawing.Point(224, 183)
        Me.EtiSuRiduzioni10.Name = "EtiSuRiduzioni10"
        Me.EtiSuRiduzioni10.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni10.TabIndex = 48
        Me.EtiSuRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni07
        '
        Me.EtiSuRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni07.Location = New System.Drawing.Point(224, 129)
        Me.EtiSuRiduzioni07.Name = "EtiSuRiduzioni07"
        Me.EtiSuRiduzioni07.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni07.TabIndex = 33
        Me.EtiSuRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni08
        '
        Me.EtiSuRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni08.Location = New System.Drawing.Point(224, 147)
        Me.EtiSuRiduzioni08.Name = "EtiSuRiduzioni08"
        Me.EtiSuRiduzioni08.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni08.TabIndex = 38
        Me.EtiSuRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni05
        '
        Me.EtiSuRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni05.Location = New System.Drawing.Point(224, 93)
        Me.EtiSuRiduzioni05.Name = "EtiSuRiduzioni05"
        Me.EtiSuRiduzioni05.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni05.TabIndex = 23
        Me.EtiSuRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni06
        '
        Me.EtiSuRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni06.Location = New System.Drawing.Point(224, 111)
        Me.EtiSuRiduzioni06.Name = "EtiSuRiduzioni06"
        Me.EtiSuRiduzioni06.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni06.TabIndex = 28
        Me.EtiSuRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni03
        '
        Me.EtiSuRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni03.Location = New System.Drawing.Point(224, 57)
        Me.EtiSuRiduzioni03.Name = "EtiSuRiduzioni03"
        Me.EtiSuRiduzioni03.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni03.TabIndex = 13
        Me.EtiSuRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni04
        '
        Me.EtiSuRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni04.Location = New System.Drawing.Point(224, 75)
        Me.EtiSuRiduzioni04.Name = "EtiSuRiduzioni04"
        Me.EtiSuRiduzioni04.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni04.TabIndex = 18
        Me.EtiSuRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni01
        '
        Me.EtiSuRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni01.Location = New System.Drawing.Point(224, 21)
        Me.EtiSuRiduzioni01.Name = "EtiSuRiduzioni01"
        Me.EtiSuRiduzioni01.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni01.TabIndex = 3
        Me.EtiSuRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni02
        '
        Me.EtiSuRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni02.Location = New System.Drawing.Point(224, 39)
        Me.EtiSuRiduzioni02.Name = "EtiSuRiduzioni02"
        Me.EtiSuRiduzioni02.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni02.TabIndex = 8
        Me.EtiSuRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(195, 165)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 18)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Su"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(195, 183)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(27, 18)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Su"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(195, 129)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 18)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Su"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(195, 147)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 18)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "Su"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(195, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 18)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Su"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(195, 111)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 18)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = "Su"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(195, 57)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 18)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "Su"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(195, 75)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 18)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "Su"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(195, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 18)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Su"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(195, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 18)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Su"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDiRiduzioni09
        '
        Me.EtiDiRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni09.Location = New System.Drawing.Point(157, 165)
        Me.EtiDiRiduzioni09.Name = "EtiDiRiduzioni09"
        Me.EtiDiRiduzioni09.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni09.TabIndex = 41
        Me.EtiDiRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni10
        '
        Me.EtiDiRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni10.Location = New System.Drawing.Point(157, 183)
        Me.EtiDiRiduzioni10.Name = "EtiDiRiduzioni10"
        Me.EtiDiRiduzioni10.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni10.TabIndex = 46
        Me.EtiDiRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni07
        '
        Me.EtiDiRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni07.Location = New System.Drawing.Point(157, 129)
        Me.EtiDiRiduzioni07.Name = "EtiDiRiduzioni07"
        Me.EtiDiRiduzioni07.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni07.TabIndex = 31
        Me.EtiDiRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni08
        '
        Me.EtiDiRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni08.Location = New System.Drawing.Point(157, 147)
        Me.EtiDiRiduzioni08.Name = "EtiDiRiduzioni08"
        Me.EtiDiRiduzioni08.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni08.TabIndex = 36
        Me.EtiDiRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni05
        '
        Me.EtiDiRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni05.Location = New System.Drawing.Point(157, 93)
        Me.EtiDiRiduzioni05.Name = "EtiDiRiduzioni05"
        Me.EtiDiRiduzioni05.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni05.TabIndex = 21
        Me.EtiDiRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni06
        '
        Me.EtiDiRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni06.Location = New System.Drawing.Point(157, 111)
        Me.EtiDiRiduzioni06.Name = "EtiDiRiduzioni06"
        Me.EtiDiRiduzioni06.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni06.TabIndex = 26
        Me.EtiDiRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni03
        '
        Me.EtiDiRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni03.Location = New System.Drawing.Point(157, 57)
        Me.EtiDiRiduzioni03.Name = "EtiDiRiduzioni03"
        Me.EtiDiRiduzioni03.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni03.TabIndex = 11
        Me.EtiDiRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni04
        '
        Me.EtiDiRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni04.Location = New System.Drawing.Point(157, 75)
        Me.EtiDiRiduzioni04.Name = "EtiDiRiduzioni04"
        Me.EtiDiRiduzioni04.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni04.TabIndex = 16
        Me.EtiDiRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni01
        '
        Me.EtiDiRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni01.Location = New System.Drawing.Point(157, 21)
        Me.EtiDiRiduzioni01.Name = "EtiDiRiduzioni01"
        Me.EtiDiRiduzioni01.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni01.TabIndex = 1
        Me.EtiDiRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni02
        '
        Me.EtiDiRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni02.Location = New System.Drawing.Point(157, 39)
        Me.EtiDiRiduzioni02.Name = "EtiDiRiduzioni02"
        Me.EtiDiRiduzioni02.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni02.TabIndex = 6
        Me.EtiDiRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTipoRiduzioni09
        '
        Me.EtiTipoRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni09.Location = New System.Drawing.Point(6, 165)
        Me.EtiTipoRiduzioni09.Name = "EtiTipoRiduzioni09"
        Me.EtiTipoRiduzioni09.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni09.TabIndex = 40
        Me.EtiTipoRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni10
        '
        Me.EtiTipoRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni10.Location = New System.Drawing.Point(6, 183)
        Me.EtiTipoRiduzioni10.Name = "EtiTipoRiduzioni10"
        Me.EtiTipoRiduzioni10.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni10.TabIndex = 45
        Me.EtiTipoRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni07
        '
        Me.EtiTipoRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni07.Location = New System.Drawing.Point(6, 129)
        Me.EtiTipoRiduzioni07.Name = "EtiTipoRiduzioni07"
        Me.EtiTipoRiduzioni07.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni07.TabIndex = 30
        Me.EtiTipoRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni08
        '
        Me.EtiTipoRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni08.Location = New System.Drawing.Point(6, 147)
        Me.EtiTipoRiduzioni08.Name = "EtiTipoRiduzioni08"
        Me.EtiTipoRiduzioni08.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni08.TabIndex = 35
        Me.EtiTipoRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni05
        '
        Me.EtiTipoRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni05.Location = New System.Drawing.Point(6, 93)
        Me.EtiTipoRiduzioni05.Name = "EtiTipoRiduzioni05"
        Me.EtiTipoRiduzioni05.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni05.TabIndex = 20
        Me.EtiTipoRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni06
        '
        Me.EtiTipoRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni06.Location = New System.Drawing.Point(6, 111)
        Me.EtiTipoRiduzioni06.Name = "EtiTipoRiduzioni06"
        Me.EtiTipoRiduzioni06.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni06.TabIndex = 25
        Me.EtiTipoRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni03
        '
        Me.EtiTipoRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni03.Location = New System.Drawing.Point(6, 57)
        Me.EtiTipoRiduzioni03.Name = "EtiTipoRiduzioni03"
        Me.EtiTipoRiduzioni03.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni03.TabIndex = 10
        Me.EtiTipoRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni04
        '
        Me.EtiTipoRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni04.Location = New System.Drawing.Point(6, 75)
        Me.EtiTipoRiduzioni04.Name = "EtiTipoRiduzioni04"
        Me.EtiTipoRiduzioni04.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni04.TabIndex = 15
        Me.EtiTipoRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni01
        '
        Me.EtiTipoRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni01.Location = New System.Drawing.Point(6, 21)
        Me.EtiTipoRiduzioni01.Name = "EtiTipoRiduzioni01"
        Me.EtiTipoRiduzioni01.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni01.TabIndex = 0
        Me.EtiTipoRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni02
        '
        Me.EtiTipoRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni02.Location = New System.Drawing.Point(6, 39)
        Me.EtiTipoRiduzioni02.Name = "EtiTipoRiduzioni02"
        Me.EtiTipoRiduzioni02.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni02.TabIndex = 5
        Me.EtiTipoRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Fuchsia
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Yellow
        Me.Label43.Location = New System.Drawing.Point(4, 205)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(148, 20)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "Totale"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.EtiTotaleImpStipendio)
        Me.GroupBox1.Controls.Add(Me.Imp07)
        Me.GroupBox1.Controls.Add(Me.EtiStipImpTredicesima)
        Me.GroupBox1.Controls.Add(Me.EtiAdpersonam)
        Me.GroupBox1.Controls.Add(Me.Imp06)
        Me.GroupBox1.Controls.Add(Me.EtiAumentoContratto)
        Me.GroupBox1.Controls.Add(Me.EtiOreAggiuntive)
        Me.GroupBox1.Controls.Add(Me.EtiRetribuzioneProfessionale)
        Me.GroupBox1.Controls.Add(Me.EtiVacanzaContratto)
        Me.GroupBox1.Controls.Add(Me.EtiStipendioBase)
        Me.GroupBox1.Controls.Add(Me.EtiContingenzaBase)
        Me.GroupBox1.Controls.Add(Me.EtiImp07)
        Me.GroupBox1.Controls.Add(Me.EtiImp08)
        Me.GroupBox1.Controls.Add(Me.EtiImp05)
        Me.GroupBox1.Controls.Add(Me.EtiImp06)
        Me.GroupBox1.Controls.Add(Me.EtiImp03)
        Me.GroupBox1.Controls.Add(Me.Eti001)
        Me.GroupBox1.Controls.Add(Me.Label03)
        Me.GroupBox1.Controls.Add(Me.EtiImp02)
        Me.GroupBox1.Controls.Add(Me.Label01)
        Me.GroupBox1.Controls.Add(Me.Label02)
        Me.GroupBox1.Controls.Add(Me.Label04)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 243)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Importi"
        '
        'EtiTotaleImpStipendio
        '
        Me.EtiTotaleImpStipendio.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiTotaleImpStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotaleImpStipendio.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTotaleImpStipendio.Location = New System.Drawing.Point(133, 205)
        Me.EtiTotaleImpStipendio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiTotaleImpStipendio.Name = "EtiTotaleImpStipendio"
        Me.EtiTotaleImpStipendio.Size = New System.Drawing.Size(70, 20)
        Me.EtiTotaleImpStipendio.TabIndex = 21
        Me.EtiTotaleImpStipendio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Imp07
        '
        Me.Imp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Imp07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imp07.ForeColor = System.Drawing.Color.Black
        Me.Imp07.Location = New System.Drawing.Point(133, 165)
        Me.Imp07.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Imp07.Name = "Imp07"
        Me.Imp07.Size = New System.Drawing.Size(70, 18)
        Me.Imp07.TabIndex = 19
        Me.Imp07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipImpTredicesima
        '
        Me.EtiStipImpTredicesima.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipImpTredicesima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipImpTredicesima.ForeColor = System.Drawing.Color.Black
        Me.EtiStipImpTredicesima.Location = New System.Drawing.Point(133, 183)
        Me.EtiStipImpTredicesima.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipImpTredicesima.Name = "EtiStipImpTredicesima"
        Me.EtiStipImpTredicesima.Size = New System.Drawing.Size(70, 18)
        Me.EtiStipImpTredicesima.TabIndex = 20
        Me.EtiStipImpTredicesima.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAdpersonam
        '
        Me.EtiAdpersonam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdpersonam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdpersonam.ForeColor = System.Drawing.Color.Black
        Me.EtiAdpersonam.Location = New System.Drawing.Point(133, 129)
        Me.EtiAdpersonam.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAdpersonam.Name = "EtiAdpersonam"
        Me.EtiAdpersonam.Size = New System.Drawing.Size(70, 18)
        Me.EtiAdpersonam.TabIndex = 17
        Me.EtiAdpersonam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Imp06
        '
        Me.Imp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Imp06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imp06.ForeColor = System.Drawing.Color.Black
        Me.Imp06.Location = New System.Drawing.Point(133, 147)
        Me.Imp06.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Imp06.Name = "Imp06"
        Me.Imp06.Size = New System.Drawing.Size(70, 18)
        Me.Imp06.TabIndex = 18
        Me.Imp06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAumentoContratto
        '
        Me.EtiAumentoContratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAumentoContratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAumentoContratto.ForeColor = System.Drawing.Color.Black
        Me.EtiAumentoContratto.Location = New System.Drawing.Point(133, 93)
        Me.EtiAumentoContratto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAumentoContratto.Name = "EtiAumentoContratto"
        Me.EtiAumentoContratto.Size = New System.Drawing.Size(70, 18)
        Me.EtiAumentoContratto.TabIndex = 15
        Me.EtiAumentoContratto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiOreAggiuntive
        '
        Me.EtiOreAggiuntive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiOreAggiuntive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOreAggiuntive.ForeColor = System.Drawing.Color.Black
        Me.EtiOreAggiuntive.Location = New System.Drawing.Point(133, 111)
        Me.EtiOreAggiuntive.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiOreAggiuntive.Name = "EtiOreAggiuntive"
        Me.EtiOreAggiuntive.Size = New System.Drawing.Size(70, 18)
        Me.EtiOreAggiuntive.TabIndex = 16
        Me.EtiOreAggiuntive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRetribuzioneProfessionale
        '
        Me.EtiRetribuzioneProfessionale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRetribuzioneProfessionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRetribuzioneProfessionale.ForeColor = System.Drawing.Color.Black
        Me.EtiRetribuzioneProfessionale.Location = New System.Drawing.Point(133, 57)
        Me.EtiRetribuzioneProfessionale.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiRetribuzioneProfessionale.Name = "EtiRetribuzioneProfessionale"
        Me.EtiRetribuzioneProfessionale.Size = New System.Drawing.Size(70, 18)
        Me.EtiRetribuzioneProfessionale.TabIndex = 13
        Me.EtiRetribuzioneProfessionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiVacanzaContratto
        '
        Me.EtiVacanzaContratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiVacanzaContratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiVacanzaContratto.ForeColor = System.Drawing.Color.Black
        Me.EtiVacanzaContratto.Location = New System.Drawing.Point(133, 75)
        Me.EtiVacanzaContratto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiVacanzaContratto.Name = "EtiVacanzaContratto"
        Me.EtiVacanzaContratto.Size = New System.Drawing.Size(70, 18)
        Me.EtiVacanzaContratto.TabIndex = 14
        Me.EtiVacanzaContratto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipendioBase
        '
        Me.EtiStipendioBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipendioBase.ForeColor = System.Drawing.Color.Black
        Me.EtiStipendioBase.Location = New System.Drawing.Point(133, 21)
        Me.EtiStipendioBase.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipendioBase.Name = "EtiStipendioBase"
        Me.EtiStipendioBase.Size = New System.Drawing.Size(70, 18)
        Me.EtiStipendioBase.TabIndex = 11
        Me.EtiStipendioBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiContingenzaBase
        '
        Me.EtiContingenzaBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiContingenzaBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiContingenzaBase.ForeColor = System.Drawing.Color.Black
        Me.EtiContingenzaBase.Location = New System.Drawing.Point(133, 39)
        Me.EtiContingenzaBase.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiContingenzaBase.Name = "EtiContingenzaBase"
        Me.EtiContingenzaBase.Size = New System.Drawing.Size(70, 18)
        Me.EtiContingenzaBase.TabIndex = 12
        Me.EtiContingenzaBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImp07
        '
        Me.EtiImp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp07.ForeColor = System.Drawing.Color.Black
        Me.EtiImp07.Location = New System.Drawing.Point(6, 165)
        Me.EtiImp07.Name = "EtiImp07"
        Me.EtiImp07.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp07.TabIndex = 9
        Me.EtiImp07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp08
        '
        Me.EtiImp08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp08.ForeColor = System.Drawing.Color.Black
        Me.EtiImp08.Location = New System.Drawing.Point(6, 183)
        Me.EtiImp08.Name = "EtiImp08"
        Me.EtiImp08.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp08.TabIndex = 10
        Me.EtiImp08.Text = "Tredicesima"
        Me.EtiImp08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp05
        '
        Me.EtiImp05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp05.ForeColor = System.Drawing.Color.Black
        Me.EtiImp05.Location = New System.Drawing.Point(6, 129)
        Me.EtiImp05.Name = "EtiImp05"
        Me.EtiImp05.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp05.TabIndex = 7
        Me.EtiImp05.Text = "Adpersonam"
        Me.EtiImp05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp06
        '
        Me.EtiImp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp06.ForeColor = System.Drawing.Color.Black
        Me.EtiImp06.Location = New System.Drawing.Point(6, 147)
        Me.EtiImp06.Name = "EtiImp06"
        Me.EtiImp06.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp06.TabIndex = 8
        Me.EtiImp06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp03
        '
        Me.EtiImp03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp03.ForeColor = System.Drawing.Color.Black
        Me.EtiImp03.Location = New System.Drawing.Point(6, 93)
        Me.EtiImp03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.EtiImp03.Name = "EtiImp03"
        Me.EtiImp03.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp03.TabIndex = 5
        Me.EtiImp03.Text = "Aumento"
        Me.EtiImp03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Eti001
        '
        Me.Eti001.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti001.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti001.ForeColor = System.Drawing.Color.Black
        Me.Eti001.Location = New System.Drawing.Point(6, 111)
        Me.Eti001.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Eti001.Name = "Eti001"
        Me.Eti001.Size = New System.Drawing.Size(125, 18)
        Me.Eti001.TabIndex = 6
        Me.Eti001.Text = "Ore Aggiuntive"
        Me.Eti001.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label03
        '
        Me.Label03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label03.ForeColor = System.Drawing.Color.Black
        Me.Label03.Location = New System.Drawing.Point(6, 57)
        Me.Label03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(125, 18)
        Me.Label03.TabIndex = 3
        Me.Label03.Text = "Comp. Profess."
        Me.Label03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp02
        '
        Me.EtiImp02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp02.ForeColor = System.Drawing.Color.Black
        Me.EtiImp02.Location = New System.Drawing.Point(6, 75)
        Me.EtiImp02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.EtiImp02.Name = "EtiImp02"
        Me.EtiImp02.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp02.TabIndex = 4
        Me.EtiImp02.Text = "Vacanza Contratt."
        Me.EtiImp02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label01
        '
        Me.Label01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label01.ForeColor = System.Drawing.Color.Black
        Me.Label01.Location = New System.Drawing.Point(6, 21)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(125, 18)
        Me.Label01.TabIndex = 1
        Me.Label01.Text = "Stipendio"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label02
        '
        Me.Label02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label02.ForeColor = System.Drawing.Color.Black
        Me.Label02.Location = New System.Drawing.Point(6, 39)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(125, 18)
        Me.Label02.TabIndex = 2
        Me.Label02.Text = "Contingenza"
        Me.Label02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label04
        '
        Me.Label04.BackColor = System.Drawing.Color.Fuchsia
        Me.Label04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label04.ForeColor = System.Drawing.Color.Yellow
        Me.Label04.Location = New System.Drawing.Point(4, 205)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(125, 20)
        Me.Label04.TabIndex = 3
        Me.Label04.Text = "Totale"
        Me.Label04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
