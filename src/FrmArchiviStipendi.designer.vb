<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviStipendi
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdModifica = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdImporti = New System.Windows.Forms.DataGridView()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbcTabelle = New System.Windows.Forms.ComboBox()
        Me.DbcDate = New System.Windows.Forms.ComboBox()
        Me.EtiTipoAumento = New System.Windows.Forms.Label()
        Me.EtiTipoImporto = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdImporti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdModifica)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 30)
        Me.Panel1.TabIndex = 13
        Me.Panel1.TabStop = True
        '
        'CmdModifica
        '
        Me.CmdModifica.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdModifica.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdModifica.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdModifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdModifica.ForeColor = System.Drawing.Color.Black
        Me.CmdModifica.Location = New System.Drawing.Point(0, 0)
        Me.CmdModifica.Margin = New System.Windows.Forms.Padding(6)
        Me.CmdModifica.Name = "CmdModifica"
        Me.CmdModifica.Size = New System.Drawing.Size(113, 28)
        Me.CmdModifica.TabIndex = 7
        Me.CmdModifica.Text = "&Modifica"
        Me.CmdModifica.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(5, 54)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1143, 85)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(775, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(113, 28)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdImporti
        '
        Me.GrdImporti.AllowUserToAddRows = False
        Me.GrdImporti.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdImporti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdImporti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdImporti.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdImporti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GrdImporti.ColumnHeadersHeight = 35
        Me.GrdImporti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataInizio, Me.Anno, Me.C20, Me.C21, Me.C30, Me.C31, Me.C40, Me.C41, Me.C50, Me.C60, Me.C61, Me.C70, Me.C71, Me.C72, Me.C80, Me.C90, Me.C100})
        Me.GrdImporti.Location = New System.Drawing.Point(6, 90)
        Me.GrdImporti.Margin = New System.Windows.Forms.Padding(6)
        Me.GrdImporti.Name = "GrdImporti"
        Me.GrdImporti.RowHeadersWidth = 20
        Me.GrdImporti.Size = New System.Drawing.Size(869, 519)
        Me.GrdImporti.TabIndex = 12
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataInizio.Frozen = True
        Me.DataInizio.HeaderText = "DataInizio"
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.Visible = False
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "Anno"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.Frozen = True
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 50
        '
        'C20
        '
        Me.C20.DataPropertyName = "20"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.C20.DefaultCellStyle = DataGridViewCellStyle4
        Me.C20.HeaderText = "20"
        Me.C20.Name = "C20"
        Me.C20.Width = 80
        '
        'C21
        '
        Me.C21.DataPropertyName = "21"
        Me.C21.HeaderText = "21"
        Me.C21.Name = "C21"
        Me.C21.Width = 80
        '
        'C30
        '
        Me.C30.DataPropertyName = "30"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C30.DefaultCellStyle = DataGridViewCellStyle5
        Me.C30.HeaderText = "30"
        Me.C30.Name = "C30"
        Me.C30.Width = 80
        '
        'C31
        '
        Me.C31.DataPropertyName = "31"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C31.DefaultCellStyle = DataGridViewCellStyle6
        Me.C31.HeaderText = "31"
        Me.C31.Name = "C31"
        Me.C31.Width = 80
        '
        'C40
        '
        Me.C40.DataPropertyName = "40"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C40.DefaultCellStyle = DataGridViewCellStyle7
        Me.C40.HeaderText = "40"
        Me.C40.Name = "C40"
        Me.C40.Width = 80
        '
        'C41
        '
        Me.C41.DataPropertyName = "41"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        Me.C41.DefaultCellStyle = DataGridViewCellStyle20
        Me.C41.HeaderText = "41"
        Me.C41.Name = "C41"
        Me.C41.Width = 80
        '
        'C50
        '
        Me.C50.DataPropertyName = "50"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C50.DefaultCellStyle = DataGridViewCellStyle16
        Me.C50.HeaderText = "50"
        Me.C50.Name = "C50"
        Me.C50.Width = 80
        '
        'C60
        '
        Me.C60.DataPropertyName = "60"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C60.DefaultCellStyle = DataGridViewCellStyle12
        Me.C60.HeaderText = "60"
        Me.C60.Name = "C60"
        Me.C60.Width = 80
        '
        'C61
        '
        Me.C61.DataPropertyName = "61"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C61.DefaultCellStyle = DataGridViewCellStyle8
        Me.C61.HeaderText = "61"
        Me.C61.Name = "C61"
        Me.C61.Width = 80
        '
        'C70
        '
        Me.C70.DataPropertyName = "70"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C70.DefaultCellStyle = DataGridViewCellStyle9
        Me.C70.HeaderText = "70"
        Me.C70.Name = "C70"
        Me.C70.Width = 80
        '
        'C71
        '
        Me.C71.DataPropertyName = "71"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C71.DefaultCellStyle = DataGridViewCellStyle11
        Me.C71.HeaderText = "71"
        Me.C71.Name = "C71"
        Me.C71.Width = 80
        '
        'C72
        '
        Me.C72.DataPropertyName = "72"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C72.DefaultCellStyle = DataGridViewCellStyle13
        Me.C72.HeaderText = "72"
        Me.C72.Name = "C72"
        Me.C72.Width = 80
        '
        'C80
        '
        Me.C80.DataPropertyName = "80"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C80.DefaultCellStyle = DataGridViewCellStyle14
        Me.C80.HeaderText = "80"
        Me.C80.Name = "C80"
        Me.C80.Width = 80
        '
        'C90
        '
        Me.C90.DataPropertyName = "90"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C90.DefaultCellStyle = DataGridViewCellStyle15
        Me.C90.HeaderText = "90"
        Me.C90.Name = "C90"
        Me.C90.Width = 80
        '
        'C100
        '
        Me.C100.DataPropertyName = "100"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C100.DefaultCellStyle = DataGridViewCellStyle17
        Me.C100.HeaderText = "DSGA "
        Me.C100.Name = "C100"
        Me.C100.Width = 80
        '
        'DbcTabelle
        '
        Me.DbcTabelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcTabelle.FormattingEnabled = True
        Me.DbcTabelle.Items.AddRange(New Object() {"Stipendi", "Contingenza", "Compenso Aggiuntivo", "Aumenti e Vacanze Contrattuali", "Indennità di funzione", "Elemento Perequativo"})
        Me.DbcTabelle.Location = New System.Drawing.Point(14, 48)
        Me.DbcTabelle.Name = "DbcTabelle"
        Me.DbcTabelle.Size = New System.Drawing.Size(275, 24)
        Me.DbcTabelle.TabIndex = 15
        '
        'DbcDate
        '
        Me.DbcDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcDate.FormattingEnabled = True
        Me.DbcDate.Location = New System.Drawing.Point(295, 48)
        Me.DbcDate.Name = "DbcDate"
        Me.DbcDate.Size = New System.Drawing.Size(172, 24)
        Me.DbcDate.TabIndex = 16
        '
        'EtiTipoAumento
        '
        Me.EtiTipoAumento.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoAumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoAumento.Location = New System.Drawing.Point(618, 51)
        Me.EtiTipoAumento.Name = "EtiTipoAumento"
        Me.EtiTipoAumento.Size = New System.Drawing.Size(113, 21)
        Me.EtiTipoAumento.TabIndex = 17
        '
        'EtiTipoImporto
        '
        Me.EtiTipoImporto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoImporto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoImporto.Location = New System.Drawing.Point(737, 51)
        Me.EtiTipoImporto.Name = "EtiTipoImporto"
        Me.EtiTipoImporto.Size = New System.Drawing.Size(138, 21)
        Me.EtiTipoImporto.TabIndex = 18
        '
        'FrmArchiviStipendi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 614)
        Me.Controls.Add(Me.EtiTipoImporto)
        Me.Controls.Add(Me.EtiTipoAumento)
        Me.Controls.Add(Me.DbcDate)
        Me.Controls.Add(Me.DbcTabelle)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GrdImporti)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmArchiviStipendi"
        Me.Text = "Importi Emolumenti"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdImporti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdImporti As System.Windows.Forms.DataGridView
    Friend WithEvents CmdModifica As System.Windows.Forms.Button
    Friend WithEvents DbcTabelle As System.Windows.Forms.ComboBox
    Friend WithEvents DbcDate As System.Windows.Forms.ComboBox
    Friend WithEvents EtiTipoAumento As System.Windows.Forms.Label
    Friend WithEvents EtiTipoImporto As System.Windows.Forms.Label
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C100 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
