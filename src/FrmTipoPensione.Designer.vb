<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTipoPensione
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.OpzTipoCalcolo_00 = New System.Windows.Forms.RadioButton
        Me.OpzTipoCalcolo_01 = New System.Windows.Forms.RadioButton
        Me.OpzTFRTFS_01 = New System.Windows.Forms.RadioButton
        Me.OpzTFRTFS_00 = New System.Windows.Forms.RadioButton
        Me.CmbMesePensione = New System.Windows.Forms.ComboBox
        Me.CmbAnnoPensione = New System.Windows.Forms.ComboBox
        Me.CmbAnnoTFR = New System.Windows.Forms.ComboBox
        Me.CmbMeseTFR = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MtxtImportoRedditoBeneficiariReversibilita = New System.Windows.Forms.MaskedTextBox
        Me.CKReversibilita = New System.Windows.Forms.CheckBox
        Me.CmbMisuraReversibilita = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(439, 29)
        Me.Panel1.TabIndex = 5
        Me.Panel1.TabStop = True
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(5, 71)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1740, 112)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(322, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(115, 27)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'OpzTipoCalcolo_00
        '
        Me.OpzTipoCalcolo_00.AutoSize = True
        Me.OpzTipoCalcolo_00.Location = New System.Drawing.Point(17, 24)
        Me.OpzTipoCalcolo_00.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzTipoCalcolo_00.Name = "OpzTipoCalcolo_00"
        Me.OpzTipoCalcolo_00.Size = New System.Drawing.Size(93, 20)
        Me.OpzTipoCalcolo_00.TabIndex = 0
        Me.OpzTipoCalcolo_00.TabStop = True
        Me.OpzTipoCalcolo_00.Text = "Automatico"
        Me.OpzTipoCalcolo_00.UseVisualStyleBackColor = True
        '
        'OpzTipoCalcolo_01
        '
        Me.OpzTipoCalcolo_01.AutoSize = True
        Me.OpzTipoCalcolo_01.Location = New System.Drawing.Point(17, 53)
        Me.OpzTipoCalcolo_01.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzTipoCalcolo_01.Name = "OpzTipoCalcolo_01"
        Me.OpzTipoCalcolo_01.Size = New System.Drawing.Size(127, 20)
        Me.OpzTipoCalcolo_01.TabIndex = 2
        Me.OpzTipoCalcolo_01.TabStop = True
        Me.OpzTipoCalcolo_01.Text = "Tutto contributivo"
        Me.OpzTipoCalcolo_01.UseVisualStyleBackColor = True
        '
        'OpzTFRTFS_01
        '
        Me.OpzTFRTFS_01.AutoSize = True
        Me.OpzTFRTFS_01.Location = New System.Drawing.Point(16, 60)
        Me.OpzTFRTFS_01.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzTFRTFS_01.Name = "OpzTFRTFS_01"
        Me.OpzTFRTFS_01.Size = New System.Drawing.Size(78, 20)
        Me.OpzTFRTFS_01.TabIndex = 1
        Me.OpzTFRTFS_01.TabStop = True
        Me.OpzTFRTFS_01.Text = "TFR  dal"
        Me.OpzTFRTFS_01.UseVisualStyleBackColor = True
        '
        'OpzTFRTFS_00
        '
        Me.OpzTFRTFS_00.AutoSize = True
        Me.OpzTFRTFS_00.Location = New System.Drawing.Point(16, 26)
        Me.OpzTFRTFS_00.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzTFRTFS_00.Name = "OpzTFRTFS_00"
        Me.OpzTFRTFS_00.Size = New System.Drawing.Size(93, 20)
        Me.OpzTFRTFS_00.TabIndex = 0
        Me.OpzTFRTFS_00.TabStop = True
        Me.OpzTFRTFS_00.Text = "Automatico"
        Me.OpzTFRTFS_00.UseVisualStyleBackColor = True
        '
        'CmbMesePensione
        '
        Me.CmbMesePensione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMesePensione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMesePensione.BackColor = System.Drawing.Color.Blue
        Me.CmbMesePensione.DisplayMember = "NumeroMese"
        Me.CmbMesePensione.Enabled = False
        Me.CmbMesePensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMesePensione.ForeColor = System.Drawing.Color.White
        Me.CmbMesePensione.FormattingEnabled = True
        Me.CmbMesePensione.Location = New System.Drawing.Point(151, 52)
        Me.CmbMesePensione.Name = "CmbMesePensione"
        Me.CmbMesePensione.Size = New System.Drawing.Size(153, 24)
        Me.CmbMesePensione.TabIndex = 5
        Me.CmbMesePensione.ValueMember = "NumeroMese"
        '
        'CmbAnnoPensione
        '
        Me.CmbAnnoPensione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbAnnoPensione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnnoPensione.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoPensione.Enabled = False
        Me.CmbAnnoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoPensione.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoPensione.FormattingEnabled = True
        Me.CmbAnnoPensione.Location = New System.Drawing.Point(311, 52)
        Me.CmbAnnoPensione.Name = "CmbAnnoPensione"
        Me.CmbAnnoPensione.Size = New System.Drawing.Size(90, 24)
        Me.CmbAnnoPensione.TabIndex = 6
        '
        'CmbAnnoTFR
        '
        Me.CmbAnnoTFR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbAnnoTFR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnnoTFR.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoTFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoTFR.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoTFR.FormattingEnabled = True
        Me.CmbAnnoTFR.Location = New System.Drawing.Point(310, 56)
        Me.CmbAnnoTFR.Name = "CmbAnnoTFR"
        Me.CmbAnnoTFR.Size = New System.Drawing.Size(90, 24)
        Me.CmbAnnoTFR.TabIndex = 8
        '
        'CmbMeseTFR
        '
        Me.CmbMeseTFR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMeseTFR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMeseTFR.BackColor = System.Drawing.Color.Blue
        Me.CmbMeseTFR.DisplayMember = "NumeroMese"
        Me.CmbMeseTFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMeseTFR.ForeColor = System.Drawing.Color.White
        Me.CmbMeseTFR.FormattingEnabled = True
        Me.CmbMeseTFR.Location = New System.Drawing.Point(150, 56)
        Me.CmbMeseTFR.Name = "CmbMeseTFR"
        Me.CmbMeseTFR.Size = New System.Drawing.Size(153, 24)
        Me.CmbMeseTFR.TabIndex = 7
        Me.CmbMeseTFR.ValueMember = "NumeroMese"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MtxtImportoRedditoBeneficiariReversibilita)
        Me.GroupBox1.Controls.Add(Me.CKReversibilita)
        Me.GroupBox1.Controls.Add(Me.CmbMisuraReversibilita)
        Me.GroupBox1.Controls.Add(Me.OpzTipoCalcolo_01)
        Me.GroupBox1.Controls.Add(Me.OpzTipoCalcolo_00)
        Me.GroupBox1.Controls.Add(Me.CmbAnnoPensione)
        Me.GroupBox1.Controls.Add(Me.CmbMesePensione)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 170)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo Calcolo Pensione"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Beneficiari"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Reddito Beneficiari"
        '
        'MtxtImportoRedditoBeneficiariReversibilita
        '
        Me.MtxtImportoRedditoBeneficiariReversibilita.BackColor = System.Drawing.Color.Blue
        Me.MtxtImportoRedditoBeneficiariReversibilita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtImportoRedditoBeneficiariReversibilita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtImportoRedditoBeneficiariReversibilita.ForeColor = System.Drawing.Color.White
        Me.MtxtImportoRedditoBeneficiariReversibilita.Location = New System.Drawing.Point(232, 134)
        Me.MtxtImportoRedditoBeneficiariReversibilita.Mask = "000.000.000,000"
        Me.MtxtImportoRedditoBeneficiariReversibilita.Name = "MtxtImportoRedditoBeneficiariReversibilita"
        Me.MtxtImportoRedditoBeneficiariReversibilita.Size = New System.Drawing.Size(172, 22)
        Me.MtxtImportoRedditoBeneficiariReversibilita.TabIndex = 11
        Me.MtxtImportoRedditoBeneficiariReversibilita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtImportoRedditoBeneficiariReversibilita.ValidatingType = GetType(Date)
        '
        'CKReversibilita
        '
        Me.CKReversibilita.AutoSize = True
        Me.CKReversibilita.Location = New System.Drawing.Point(17, 79)
        Me.CKReversibilita.Name = "CKReversibilita"
        Me.CKReversibilita.Size = New System.Drawing.Size(102, 20)
        Me.CKReversibilita.TabIndex = 10
        Me.CKReversibilita.Text = "Reversibilità"
        Me.CKReversibilita.UseVisualStyleBackColor = True
        '
        'CmbMisuraReversibilita
        '
        Me.CmbMisuraReversibilita.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMisuraReversibilita.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMisuraReversibilita.BackColor = System.Drawing.Color.Blue
        Me.CmbMisuraReversibilita.DisplayMember = "NumeroMese"
        Me.CmbMisuraReversibilita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMisuraReversibilita.ForeColor = System.Drawing.Color.White
        Me.CmbMisuraReversibilita.FormattingEnabled = True
        Me.CmbMisuraReversibilita.Location = New System.Drawing.Point(155, 103)
        Me.CmbMisuraReversibilita.Name = "CmbMisuraReversibilita"
        Me.CmbMisuraReversibilita.Size = New System.Drawing.Size(249, 24)
        Me.CmbMisuraReversibilita.TabIndex = 7
        Me.CmbMisuraReversibilita.ValueMember = "NumeroMese"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CmbAnnoTFR)
        Me.GroupBox2.Controls.Add(Me.CmbMeseTFR)
        Me.GroupBox2.Controls.Add(Me.OpzTFRTFS_00)
        Me.GroupBox2.Controls.Add(Me.OpzTFRTFS_01)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 213)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(410, 93)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo Calcolo TFS / TFR"
        '
        'FrmTipoPensione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 318)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmTipoPensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipo Pensione"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents OpzTipoCalcolo_01 As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTipoCalcolo_00 As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTFRTFS_01 As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTFRTFS_00 As System.Windows.Forms.RadioButton
    Friend WithEvents CmbMesePensione As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAnnoTFR As System.Windows.Forms.ComboBox
    Friend WithEvents CmbMeseTFR As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAnnoPensione As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbMisuraReversibilita As System.Windows.Forms.ComboBox
    Friend WithEvents CKReversibilita As System.Windows.Forms.CheckBox
    Friend WithEvents MtxtImportoRedditoBeneficiariReversibilita As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
