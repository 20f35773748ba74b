<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnagrafe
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
        Me.components = New System.ComponentModel.Container()
        Me.TxtCognome = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.MtxtDataNascita = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtSesso = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbConiuge = New System.Windows.Forms.ComboBox()
        Me.TxtFigliMag3 = New System.Windows.Forms.TextBox()
        Me.TxtFigliMin3 = New System.Windows.Forms.TextBox()
        Me.TxtAltriFam = New System.Windows.Forms.TextBox()
        Me.CmbTipoPensione = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EtiAltroSettore = New System.Windows.Forms.Label()
        Me.CmbMansione = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiNomeRegione = New System.Windows.Forms.Label()
        Me.MtxtDataImmissioneEconomica = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbAnnoStipendio = New System.Windows.Forms.ComboBox()
        Me.CmbMeseStipendio = New System.Windows.Forms.ComboBox()
        Me.CmbAnnoPensione = New System.Windows.Forms.ComboBox()
        Me.CmbMesePensione = New System.Windows.Forms.ComboBox()
        Me.MtxtDataImmissioneGiuridica = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TTAnagrafe = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtCognome
        '
        Me.TxtCognome.BackColor = System.Drawing.Color.Blue
        Me.TxtCognome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCognome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCognome.ForeColor = System.Drawing.Color.White
        Me.TxtCognome.Location = New System.Drawing.Point(78, 21)
        Me.TxtCognome.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCognome.MaxLength = 40
        Me.TxtCognome.Name = "TxtCognome"
        Me.TxtCognome.Size = New System.Drawing.Size(246, 22)
        Me.TxtCognome.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cognome"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(327, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nome"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtNome
        '
        Me.TxtNome.BackColor = System.Drawing.Color.Blue
        Me.TxtNome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNome.ForeColor = System.Drawing.Color.White
        Me.TxtNome.Location = New System.Drawing.Point(408, 21)
        Me.TxtNome.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtNome.MaxLength = 40
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(246, 22)
        Me.TxtNome.TabIndex = 1
        '
        'MtxtDataNascita
        '
        Me.MtxtDataNascita.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataNascita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataNascita.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MtxtDataNascita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataNascita.ForeColor = System.Drawing.Color.White
        Me.MtxtDataNascita.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Insert
        Me.MtxtDataNascita.Location = New System.Drawing.Point(78, 51)
        Me.MtxtDataNascita.Margin = New System.Windows.Forms.Padding(0)
        Me.MtxtDataNascita.Mask = "00/00/0000"
        Me.MtxtDataNascita.Name = "MtxtDataNascita"
        Me.MtxtDataNascita.Size = New System.Drawing.Size(104, 22)
        Me.MtxtDataNascita.TabIndex = 2
        Me.MtxtDataNascita.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataNascita.ValidatingType = GetType(Date)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nato il"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSesso
        '
        Me.TxtSesso.BackColor = System.Drawing.Color.Blue
        Me.TxtSesso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSesso.ForeColor = System.Drawing.Color.White
        Me.TxtSesso.Location = New System.Drawing.Point(288, 51)
        Me.TxtSesso.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtSesso.MaxLength = 1
        Me.TxtSesso.Name = "TxtSesso"
        Me.TxtSesso.Size = New System.Drawing.Size(36, 22)
        Me.TxtSesso.TabIndex = 3
        Me.TxtSesso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(234, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Sesso"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(327, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 22)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Coniuge"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbConiuge
        '
        Me.CmbConiuge.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbConiuge.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbConiuge.BackColor = System.Drawing.Color.Blue
        Me.CmbConiuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbConiuge.ForeColor = System.Drawing.Color.White
        Me.CmbConiuge.FormattingEnabled = True
        Me.CmbConiuge.Items.AddRange(New Object() {"A carico", "Non a carico", "Senza"})
        Me.CmbConiuge.Location = New System.Drawing.Point(408, 51)
        Me.CmbConiuge.Name = "CmbConiuge"
        Me.CmbConiuge.Size = New System.Drawing.Size(147, 24)
        Me.CmbConiuge.TabIndex = 4
        '
        'TxtFigliMag3
        '
        Me.TxtFigliMag3.BackColor = System.Drawing.Color.Blue
        Me.TxtFigliMag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtFigliMag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFigliMag3.ForeColor = System.Drawing.Color.White
        Me.TxtFigliMag3.Location = New System.Drawing.Point(558, 51)
        Me.TxtFigliMag3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtFigliMag3.MaxLength = 3
        Me.TxtFigliMag3.Name = "TxtFigliMag3"
        Me.TxtFigliMag3.Size = New System.Drawing.Size(30, 22)
        Me.TxtFigliMag3.TabIndex = 5
        '
        'TxtFigliMin3
        '
        Me.TxtFigliMin3.BackColor = System.Drawing.Color.Blue
        Me.TxtFigliMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtFigliMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFigliMin3.ForeColor = System.Drawing.Color.White
        Me.TxtFigliMin3.Location = New System.Drawing.Point(591, 51)
        Me.TxtFigliMin3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtFigliMin3.MaxLength = 3
        Me.TxtFigliMin3.Name = "TxtFigliMin3"
        Me.TxtFigliMin3.Size = New System.Drawing.Size(30, 22)
        Me.TxtFigliMin3.TabIndex = 6
        '
        'TxtAltriFam
        '
        Me.TxtAltriFam.BackColor = System.Drawing.Color.Blue
        Me.TxtAltriFam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAltriFam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAltriFam.ForeColor = System.Drawing.Color.White
        Me.TxtAltriFam.Location = New System.Drawing.Point(624, 51)
        Me.TxtAltriFam.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAltriFam.MaxLength = 3
        Me.TxtAltriFam.Name = "TxtAltriFam"
        Me.TxtAltriFam.Size = New System.Drawing.Size(30, 22)
        Me.TxtAltriFam.TabIndex = 7
        '
        'CmbTipoPensione
        '
        Me.CmbTipoPensione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbTipoPensione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbTipoPensione.BackColor = System.Drawing.Color.Blue
        Me.CmbTipoPensione.DisplayMember = "CodicePensione"
        Me.CmbTipoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoPensione.ForeColor = System.Drawing.Color.White
        Me.CmbTipoPensione.FormattingEnabled = True
        Me.CmbTipoPensione.Location = New System.Drawing.Point(78, 51)
        Me.CmbTipoPensione.Name = "CmbTipoPensione"
        Me.CmbTipoPensione.Size = New System.Drawing.Size(246, 24)
        Me.CmbTipoPensione.TabIndex = 3
        Me.CmbTipoPensione.ValueMember = "CodicePensione"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtCognome)
        Me.GroupBox1.Controls.Add(Me.TxtAltriFam)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtFigliMin3)
        Me.GroupBox1.Controls.Add(Me.TxtNome)
        Me.GroupBox1.Controls.Add(Me.TxtFigliMag3)
        Me.GroupBox1.Controls.Add(Me.MtxtDataNascita)
        Me.GroupBox1.Controls.Add(Me.CmbConiuge)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtSesso)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(660, 80)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anagrafe"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EtiAltroSettore)
        Me.GroupBox2.Controls.Add(Me.CmbMansione)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.EtiNomeRegione)
        Me.GroupBox2.Controls.Add(Me.MtxtDataImmissioneEconomica)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CmbAnnoStipendio)
        Me.GroupBox2.Controls.Add(Me.CmbMeseStipendio)
        Me.GroupBox2.Controls.Add(Me.CmbAnnoPensione)
        Me.GroupBox2.Controls.Add(Me.CmbMesePensione)
        Me.GroupBox2.Controls.Add(Me.MtxtDataImmissioneGiuridica)
        Me.GroupBox2.Controls.Add(Me.CmbTipoPensione)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(4, 87)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(660, 110)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        '
        'EtiAltroSettore
        '
        Me.EtiAltroSettore.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAltroSettore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAltroSettore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAltroSettore.Location = New System.Drawing.Point(78, -2)
        Me.EtiAltroSettore.Margin = New System.Windows.Forms.Padding(3, 0, 30, 0)
        Me.EtiAltroSettore.Name = "EtiAltroSettore"
        Me.EtiAltroSettore.Size = New System.Drawing.Size(246, 24)
        Me.EtiAltroSettore.TabIndex = 31
        Me.EtiAltroSettore.Text = "     Altro Settore"
        Me.EtiAltroSettore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbMansione
        '
        Me.CmbMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMansione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansione.ForeColor = System.Drawing.Color.White
        Me.CmbMansione.FormattingEnabled = True
        Me.CmbMansione.Location = New System.Drawing.Point(78, 19)
        Me.CmbMansione.Name = "CmbMansione"
        Me.CmbMansione.Size = New System.Drawing.Size(246, 24)
        Me.CmbMansione.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 81)
        Me.Label12.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 22)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Regione"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(495, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 22)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Im. Eco."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 22)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Mansione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiNomeRegione
        '
        Me.EtiNomeRegione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiNomeRegione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiNomeRegione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNomeRegione.Location = New System.Drawing.Point(78, 81)
        Me.EtiNomeRegione.Name = "EtiNomeRegione"
        Me.EtiNomeRegione.Size = New System.Drawing.Size(246, 20)
        Me.EtiNomeRegione.TabIndex = 27
        '
        'MtxtDataImmissioneEconomica
        '
        Me.MtxtDataImmissioneEconomica.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataImmissioneEconomica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataImmissioneEconomica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataImmissioneEconomica.ForeColor = System.Drawing.Color.White
        Me.MtxtDataImmissioneEconomica.Location = New System.Drawing.Point(567, 21)
        Me.MtxtDataImmissioneEconomica.Mask = "00/00/0000"
        Me.MtxtDataImmissioneEconomica.Name = "MtxtDataImmissioneEconomica"
        Me.MtxtDataImmissioneEconomica.Size = New System.Drawing.Size(87, 22)
        Me.MtxtDataImmissioneEconomica.TabIndex = 2
        Me.MtxtDataImmissioneEconomica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataImmissioneEconomica.ValidatingType = GetType(Date)
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(327, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 22)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Data Stip."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(327, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 22)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Data Pens."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(327, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 22)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Imm. Giur."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 51)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 22)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Pensione"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbAnnoStipendio
        '
        Me.CmbAnnoStipendio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbAnnoStipendio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnnoStipendio.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoStipendio.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoStipendio.FormattingEnabled = True
        Me.CmbAnnoStipendio.Location = New System.Drawing.Point(564, 81)
        Me.CmbAnnoStipendio.Name = "CmbAnnoStipendio"
        Me.CmbAnnoStipendio.Size = New System.Drawing.Size(90, 24)
        Me.CmbAnnoStipendio.TabIndex = 7
        '
        'CmbMeseStipendio
        '
        Me.CmbMeseStipendio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMeseStipendio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMeseStipendio.BackColor = System.Drawing.Color.Blue
        Me.CmbMeseStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMeseStipendio.ForeColor = System.Drawing.Color.White
        Me.CmbMeseStipendio.FormattingEnabled = True
        Me.CmbMeseStipendio.Location = New System.Drawing.Point(408, 81)
        Me.CmbMeseStipendio.Name = "CmbMeseStipendio"
        Me.CmbMeseStipendio.Size = New System.Drawing.Size(153, 24)
        Me.CmbMeseStipendio.TabIndex = 6
        '
        'CmbAnnoPensione
        '
        Me.CmbAnnoPensione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbAnnoPensione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnnoPensione.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoPensione.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoPensione.FormattingEnabled = True
        Me.CmbAnnoPensione.Location = New System.Drawing.Point(564, 51)
        Me.CmbAnnoPensione.Name = "CmbAnnoPensione"
        Me.CmbAnnoPensione.Size = New System.Drawing.Size(90, 24)
        Me.CmbAnnoPensione.TabIndex = 5
        '
        'CmbMesePensione
        '
        Me.CmbMesePensione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMesePensione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMesePensione.BackColor = System.Drawing.Color.Blue
        Me.CmbMesePensione.DisplayMember = "NumeroMese"
        Me.CmbMesePensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMesePensione.ForeColor = System.Drawing.Color.White
        Me.CmbMesePensione.FormattingEnabled = True
        Me.CmbMesePensione.Location = New System.Drawing.Point(408, 51)
        Me.CmbMesePensione.Name = "CmbMesePensione"
        Me.CmbMesePensione.Size = New System.Drawing.Size(153, 24)
        Me.CmbMesePensione.TabIndex = 4
        Me.CmbMesePensione.ValueMember = "NumeroMese"
        '
        'MtxtDataImmissioneGiuridica
        '
        Me.MtxtDataImmissioneGiuridica.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataImmissioneGiuridica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataImmissioneGiuridica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataImmissioneGiuridica.ForeColor = System.Drawing.Color.White
        Me.MtxtDataImmissioneGiuridica.Location = New System.Drawing.Point(408, 21)
        Me.MtxtDataImmissioneGiuridica.Mask = "00/00/0000"
        Me.MtxtDataImmissioneGiuridica.Name = "MtxtDataImmissioneGiuridica"
        Me.MtxtDataImmissioneGiuridica.Size = New System.Drawing.Size(87, 22)
        Me.MtxtDataImmissioneGiuridica.TabIndex = 1
        Me.MtxtDataImmissioneGiuridica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataImmissioneGiuridica.ValidatingType = GetType(Date)
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Blue
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(117, 24)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(234, 24)
        Me.TextBox1.TabIndex = 0
        '
        'TTAnagrafe
        '
        Me.TTAnagrafe.IsBalloon = True
        '
        'FrmAnagrafe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(668, 205)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmAnagrafe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Anagrafe"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtCognome As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents MtxtDataNascita As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtSesso As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbConiuge As System.Windows.Forms.ComboBox
    Friend WithEvents TxtFigliMag3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFigliMin3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtAltriFam As System.Windows.Forms.TextBox
    Friend WithEvents CmbTipoPensione As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CmbAnnoPensione As System.Windows.Forms.ComboBox
    Friend WithEvents CmbMesePensione As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CmbAnnoStipendio As System.Windows.Forms.ComboBox
    Friend WithEvents CmbMeseStipendio As System.Windows.Forms.ComboBox
    Friend WithEvents MtxtDataImmissioneGiuridica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MtxtDataImmissioneEconomica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EtiNomeRegione As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TTAnagrafe As System.Windows.Forms.ToolTip
    Friend WithEvents CmbMansione As System.Windows.Forms.ComboBox
    Friend WithEvents EtiAltroSettore As System.Windows.Forms.Label
End Class
