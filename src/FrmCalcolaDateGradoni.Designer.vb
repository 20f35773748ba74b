<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalcolaDateGradoni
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmbTipoMansione = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpzPrecedente = New System.Windows.Forms.RadioButton()
        Me.OpzSuccessiva = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EtiDataTrovata = New System.Windows.Forms.Label()
        Me.EtiPosizioneTrovata = New System.Windows.Forms.Label()
        Me.MDataCorrente = New System.Windows.Forms.MaskedTextBox()
        Me.CmbPosizioneStipendio = New System.Windows.Forms.ComboBox()
        Me.EtiChiamante = New System.Windows.Forms.Label()
        Me.EtiFasciaStipendio = New System.Windows.Forms.Label()
        Me.EtiPosizioneStipendio = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(406, 29)
        Me.Panel1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 74)
        Me.Panel2.TabIndex = 3
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.Location = New System.Drawing.Point(107, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(107, 27)
        Me.CmdInserisci.TabIndex = 2
        Me.CmdInserisci.Text = "&Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(107, 27)
        Me.CmdCalcola.TabIndex = 1
        Me.CmdCalcola.Text = "c&Alcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(297, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(107, 27)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CmbTipoMansione
        '
        Me.CmbTipoMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbTipoMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoMansione.ForeColor = System.Drawing.Color.White
        Me.CmbTipoMansione.FormattingEnabled = True
        Me.CmbTipoMansione.Location = New System.Drawing.Point(125, 76)
        Me.CmbTipoMansione.Name = "CmbTipoMansione"
        Me.CmbTipoMansione.Size = New System.Drawing.Size(265, 24)
        Me.CmbTipoMansione.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Data Corrente"
        '
        'OpzPrecedente
        '
        Me.OpzPrecedente.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzPrecedente.BackColor = System.Drawing.SystemColors.Control
        Me.OpzPrecedente.Location = New System.Drawing.Point(307, 162)
        Me.OpzPrecedente.Name = "OpzPrecedente"
        Me.OpzPrecedente.Size = New System.Drawing.Size(87, 25)
        Me.OpzPrecedente.TabIndex = 3
        Me.OpzPrecedente.Text = "Precedente"
        Me.OpzPrecedente.UseVisualStyleBackColor = False
        '
        'OpzSuccessiva
        '
        Me.OpzSuccessiva.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzSuccessiva.BackColor = System.Drawing.SystemColors.Control
        Me.OpzSuccessiva.Checked = True
        Me.OpzSuccessiva.Location = New System.Drawing.Point(307, 130)
        Me.OpzSuccessiva.Name = "OpzSuccessiva"
        Me.OpzSuccessiva.Size = New System.Drawing.Size(87, 25)
        Me.OpzSuccessiva.TabIndex = 4
        Me.OpzSuccessiva.TabStop = True
        Me.OpzSuccessiva.Text = "Successiva"
        Me.OpzSuccessiva.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Data"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Posiz. Retribut."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Qualifica"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Posiz. Retribut."
        '
        'EtiDataTrovata
        '
        Me.EtiDataTrovata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataTrovata.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiDataTrovata.Location = New System.Drawing.Point(125, 137)
        Me.EtiDataTrovata.Name = "EtiDataTrovata"
        Me.EtiDataTrovata.Size = New System.Drawing.Size(95, 20)
        Me.EtiDataTrovata.TabIndex = 12
        '
        'EtiPosizioneTrovata
        '
        Me.EtiPosizioneTrovata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPosizioneTrovata.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiPosizioneTrovata.Location = New System.Drawing.Point(125, 164)
        Me.EtiPosizioneTrovata.Name = "EtiPosizioneTrovata"
        Me.EtiPosizioneTrovata.Size = New System.Drawing.Size(55, 20)
        Me.EtiPosizioneTrovata.TabIndex = 1
        '
        'MDataCorrente
        '
        Me.MDataCorrente.BackColor = System.Drawing.Color.Blue
        Me.MDataCorrente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MDataCorrente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDataCorrente.ForeColor = System.Drawing.Color.White
        Me.MDataCorrente.Location = New System.Drawing.Point(125, 51)
        Me.MDataCorrente.Mask = "00/00/0000"
        Me.MDataCorrente.Name = "MDataCorrente"
        Me.MDataCorrente.Size = New System.Drawing.Size(100, 22)
        Me.MDataCorrente.TabIndex = 6
        Me.MDataCorrente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MDataCorrente.ValidatingType = GetType(Date)
        '
        'CmbPosizioneStipendio
        '
        Me.CmbPosizioneStipendio.BackColor = System.Drawing.Color.Blue
        Me.CmbPosizioneStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbPosizioneStipendio.ForeColor = System.Drawing.Color.White
        Me.CmbPosizioneStipendio.FormattingEnabled = True
        Me.CmbPosizioneStipendio.Location = New System.Drawing.Point(125, 101)
        Me.CmbPosizioneStipendio.Name = "CmbPosizioneStipendio"
        Me.CmbPosizioneStipendio.Size = New System.Drawing.Size(100, 24)
        Me.CmbPosizioneStipendio.TabIndex = 10
        '
        'EtiChiamante
        '
        Me.EtiChiamante.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiChiamante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiChiamante.Location = New System.Drawing.Point(340, 53)
        Me.EtiChiamante.Name = "EtiChiamante"
        Me.EtiChiamante.Size = New System.Drawing.Size(50, 20)
        Me.EtiChiamante.TabIndex = 20
        Me.EtiChiamante.Visible = False
        '
        'EtiFasciaStipendio
        '
        Me.EtiFasciaStipendio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiFasciaStipendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiFasciaStipendio.Location = New System.Drawing.Point(186, 165)
        Me.EtiFasciaStipendio.Name = "EtiFasciaStipendio"
        Me.EtiFasciaStipendio.Size = New System.Drawing.Size(83, 20)
        Me.EtiFasciaStipendio.TabIndex = 21
        '
        'EtiPosizioneStipendio
        '
        Me.EtiPosizioneStipendio.BackColor = System.Drawing.Color.Blue
        Me.EtiPosizioneStipendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiPosizioneStipendio.ForeColor = System.Drawing.Color.White
        Me.EtiPosizioneStipendio.Location = New System.Drawing.Point(247, 103)
        Me.EtiPosizioneStipendio.Name = "EtiPosizioneStipendio"
        Me.EtiPosizioneStipendio.Size = New System.Drawing.Size(83, 20)
        Me.EtiPosizioneStipendio.TabIndex = 22
        Me.EtiPosizioneStipendio.Visible = False
        '
        'FrmCalcolaDateGradoni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 196)
        Me.Controls.Add(Me.EtiPosizioneStipendio)
        Me.Controls.Add(Me.EtiFasciaStipendio)
        Me.Controls.Add(Me.EtiChiamante)
        Me.Controls.Add(Me.CmbPosizioneStipendio)
        Me.Controls.Add(Me.MDataCorrente)
        Me.Controls.Add(Me.EtiPosizioneTrovata)
        Me.Controls.Add(Me.EtiDataTrovata)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.OpzSuccessiva)
        Me.Controls.Add(Me.OpzPrecedente)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbTipoMansione)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmCalcolaDateGradoni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calcola Date Gradoni"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmbTipoMansione As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpzPrecedente As System.Windows.Forms.RadioButton
    Friend WithEvents OpzSuccessiva As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EtiDataTrovata As System.Windows.Forms.Label
    Friend WithEvents EtiPosizioneTrovata As System.Windows.Forms.Label
    Friend WithEvents MDataCorrente As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CmbPosizioneStipendio As System.Windows.Forms.ComboBox
    Friend WithEvents EtiChiamante As System.Windows.Forms.Label
    Friend WithEvents EtiFasciaStipendio As System.Windows.Forms.Label
    Friend WithEvents EtiPosizioneStipendio As System.Windows.Forms.Label
End Class
