<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrevisioni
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampaTabella = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdDatiFuturi = New System.Windows.Forms.DataGridView()
        Me.EtiSpiegazione = New System.Windows.Forms.Label()
        Me.PrevisioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtsCalcoli = New Pensioni_2021.DtsCalcoli()
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anno0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniPensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiPensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniBuonuscita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Buonuscita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdDatiFuturi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrevisioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsCalcoli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdStampaTabella)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 30)
        Me.Panel1.TabIndex = 4
        Me.Panel1.TabStop = True
        '
        'CmdStampaTabella
        '
        Me.CmdStampaTabella.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaTabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaTabella.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampaTabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaTabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaTabella.Location = New System.Drawing.Point(208, 0)
        Me.CmdStampaTabella.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.CmdStampaTabella.Name = "CmdStampaTabella"
        Me.CmdStampaTabella.Size = New System.Drawing.Size(150, 28)
        Me.CmdStampaTabella.TabIndex = 8
        Me.CmdStampaTabella.Text = "&Stampa Tabella"
        Me.CmdStampaTabella.UseVisualStyleBackColor = False
        Me.CmdStampaTabella.Visible = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(104, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(104, 28)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(104, 28)
        Me.CmdCalcola.TabIndex = 7
        Me.CmdCalcola.Text = "Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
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
        Me.CmdChiudi.Location = New System.Drawing.Point(674, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(104, 28)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdDatiFuturi
        '
        Me.GrdDatiFuturi.AllowUserToOrderColumns = True
        Me.GrdDatiFuturi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdDatiFuturi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiFuturi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.Eta, Me.Mesi, Me.Stipendio, Me.Anno0, Me.AnniPensione, Me.MesiPensione, Me.Pensione, Me.AnniBuonuscita, Me.Buonuscita})
        Me.GrdDatiFuturi.Location = New System.Drawing.Point(7, 48)
        Me.GrdDatiFuturi.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdDatiFuturi.Name = "GrdDatiFuturi"
        Me.GrdDatiFuturi.Size = New System.Drawing.Size(773, 355)
        Me.GrdDatiFuturi.TabIndex = 5
        '
        'EtiSpiegazione
        '
        Me.EtiSpiegazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiSpiegazione.Location = New System.Drawing.Point(7, 407)
        Me.EtiSpiegazione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiSpiegazione.Name = "EtiSpiegazione"
        Me.EtiSpiegazione.Size = New System.Drawing.Size(1083, 52)
        Me.EtiSpiegazione.TabIndex = 6
        '
        'PrevisioniBindingSource
        '
        Me.PrevisioniBindingSource.DataMember = "Previsioni"
        Me.PrevisioniBindingSource.DataSource = Me.DtsCalcoli
        '
        'DtsCalcoli
        '
        Me.DtsCalcoli.DataSetName = "DtsCalcoli"
        Me.DtsCalcoli.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StampaTabella
        '
        Me.StampaTabella.DocumentName = "Tabella Riepilogo Stipendi"
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "AnnoStipendio"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 50
        '
        'Eta
        '
        Me.Eta.DataPropertyName = "Eta"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Eta.DefaultCellStyle = DataGridViewCellStyle4
        Me.Eta.HeaderText = "Età Anni"
        Me.Eta.Name = "Eta"
        Me.Eta.Width = 50
        '
        'Mesi
        '
        Me.Mesi.DataPropertyName = "Mesi"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Mesi.DefaultCellStyle = DataGridViewCellStyle10
        Me.Mesi.HeaderText = "Età Mesi"
        Me.Mesi.Name = "Mesi"
        Me.Mesi.Width = 50
        '
        'Stipendio
        '
        Me.Stipendio.DataPropertyName = "ImpStipendio"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Stipendio.DefaultCellStyle = DataGridViewCellStyle11
        Me.Stipendio.HeaderText = "Stipendio"
        Me.Stipendio.Name = "Stipendio"
        Me.Stipendio.Width = 120
        '
        'Anno0
        '
        Me.Anno0.DataPropertyName = "AnnoPensione"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Anno0.DefaultCellStyle = DataGridViewCellStyle12
        Me.Anno0.HeaderText = "Anno"
        Me.Anno0.Name = "Anno0"
        Me.Anno0.Width = 50
        '
        'AnniPensione
        '
        Me.AnniPensione.DataPropertyName = "AnniPensione"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "0"
        Me.AnniPensione.DefaultCellStyle = DataGridViewCellStyle5
        Me.AnniPensione.HeaderText = "Anni"
        Me.AnniPensione.Name = "AnniPensione"
        Me.AnniPensione.Width = 50
        '
        'MesiPensione
        '
        Me.MesiPensione.DataPropertyName = "MesiPensione"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "0"
        Me.MesiPensione.DefaultCellStyle = DataGridViewCellStyle7
        Me.MesiPensione.HeaderText = "Mesi"
        Me.MesiPensione.Name = "MesiPensione"
        Me.MesiPensione.Width = 50
        '
        'Pensione
        '
        Me.Pensione.DataPropertyName = "ImpPensione"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Pensione.DefaultCellStyle = DataGridViewCellStyle8
        Me.Pensione.HeaderText = "Pensione"
        Me.Pensione.Name = "Pensione"
        Me.Pensione.Width = 120
        '
        'AnniBuonuscita
        '
        Me.AnniBuonuscita.DataPropertyName = "AnniBuonuscita"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "0"
        Me.AnniBuonuscita.DefaultCellStyle = DataGridViewCellStyle2
        Me.AnniBuonuscita.HeaderText = "Anni"
        Me.AnniBuonuscita.Name = "AnniBuonuscita"
        Me.AnniBuonuscita.Width = 50
        '
        'Buonuscita
        '
        Me.Buonuscita.DataPropertyName = "ImpBuonuscita"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Buonuscita.DefaultCellStyle = DataGridViewCellStyle1
        Me.Buonuscita.HeaderText = "Buonuscita"
        Me.Buonuscita.Name = "Buonuscita"
        Me.Buonuscita.Width = 120
        '
        'FrmPrevisioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 464)
        Me.Controls.Add(Me.EtiSpiegazione)
        Me.Controls.Add(Me.GrdDatiFuturi)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmPrevisioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Previsioni"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdDatiFuturi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrevisioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsCalcoli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdDatiFuturi As System.Windows.Forms.DataGridView
    Friend WithEvents EtiSpiegazione As System.Windows.Forms.Label
    Friend WithEvents PrevisioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtsCalcoli As Pensioni_2021.DtsCalcoli
    Friend WithEvents CmdStampaTabella As System.Windows.Forms.Button
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anno0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniPensione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiPensione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pensione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniBuonuscita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Buonuscita As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
