<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRiepilogoStipendiMensili
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRiepilogoStipendiMensili))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CkStipendi = New System.Windows.Forms.CheckBox
        Me.CmdStampa = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.GrdStipendiMensili = New System.Windows.Forms.DataGridView
        Me.BdvStipendiMensili = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripFiltraTipoRuolo = New System.Windows.Forms.ToolStripComboBox
        Me.SalvaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StampaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripFiltraDateStipendi = New System.Windows.Forms.ToolStripComboBox
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mese = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrarioMansione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stipendio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IIS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Totale = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Aggiuntivi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiciottoPerCento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Maggiore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StipendioBase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OreFatte = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StipendioEffettivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContingenzaEffettiva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotaleEffettivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompensiAggiuntiviEffettivi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DiciottoPerCentoEffettivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaggioreEffettivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        CType(Me.GrdStipendiMensili, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdvStipendiMensili, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdvStipendiMensili.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CkStipendi)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(765, 30)
        Me.Panel1.TabIndex = 3
        Me.Panel1.TabStop = True
        '
        'CkStipendi
        '
        Me.CkStipendi.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkStipendi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CkStipendi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkStipendi.Location = New System.Drawing.Point(136, 0)
        Me.CkStipendi.Name = "CkStipendi"
        Me.CkStipendi.Size = New System.Drawing.Size(111, 28)
        Me.CkStipendi.TabIndex = 8
        Me.CkStipendi.Text = "Effettivi"
        Me.CkStipendi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkStipendi.UseVisualStyleBackColor = True
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(0, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(136, 28)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 58)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1305, 91)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(639, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(124, 28)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdStipendiMensili
        '
        Me.GrdStipendiMensili.AllowUserToAddRows = False
        Me.GrdStipendiMensili.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdStipendiMensili.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.GrdStipendiMensili.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdStipendiMensili.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.Mese, Me.OrarioMansione, Me.Stipendio, Me.IIS, Me.Totale, Me.Aggiuntivi, Me.DiciottoPerCento, Me.Maggiore, Me.StipendioBase, Me.OreFatte, Me.StipendioEffettivo, Me.ContingenzaEffettiva, Me.TotaleEffettivo, Me.CompensiAggiuntiviEffettivi, Me.DiciottoPerCentoEffettivo, Me.MaggioreEffettivo})
        Me.GrdStipendiMensili.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdStipendiMensili.Location = New System.Drawing.Point(0, 30)
        Me.GrdStipendiMensili.Name = "GrdStipendiMensili"
        Me.GrdStipendiMensili.ReadOnly = True
        Me.GrdStipendiMensili.RowHeadersVisible = False
        Me.GrdStipendiMensili.Size = New System.Drawing.Size(765, 543)
        Me.GrdStipendiMensili.TabIndex = 4
        '
        'BdvStipendiMensili
        '
        Me.BdvStipendiMensili.AddNewItem = Nothing
        Me.BdvStipendiMensili.CountItem = Me.BindingNavigatorCountItem
        Me.BdvStipendiMensili.DeleteItem = Nothing
        Me.BdvStipendiMensili.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdvStipendiMensili.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripFiltraTipoRuolo, Me.SalvaToolStripButton, Me.StampaToolStripButton, Me.ToolStripFiltraDateStipendi})
        Me.BdvStipendiMensili.Location = New System.Drawing.Point(0, 548)
        Me.BdvStipendiMensili.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdvStipendiMensili.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdvStipendiMensili.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdvStipendiMensili.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdvStipendiMensili.Name = "BdvStipendiMensili"
        Me.BdvStipendiMensili.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdvStipendiMensili.Size = New System.Drawing.Size(765, 25)
        Me.BdvStipendiMensili.TabIndex = 15
        Me.BdvStipendiMensili.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripFiltraTipoRuolo
        '
        Me.ToolStripFiltraTipoRuolo.Items.AddRange(New Object() {"Ruolo", "Preruolo"})
        Me.ToolStripFiltraTipoRuolo.Name = "ToolStripFiltraTipoRuolo"
        Me.ToolStripFiltraTipoRuolo.Size = New System.Drawing.Size(121, 25)
        '
        'SalvaToolStripButton
        '
        Me.SalvaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SalvaToolStripButton.Image = CType(resources.GetObject("SalvaToolStripButton.Image"), System.Drawing.Image)
        Me.SalvaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalvaToolStripButton.Name = "SalvaToolStripButton"
        Me.SalvaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SalvaToolStripButton.Text = "&Salva"
        '
        'StampaToolStripButton
        '
        Me.StampaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StampaToolStripButton.Image = CType(resources.GetObject("StampaToolStripButton.Image"), System.Drawing.Image)
        Me.StampaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StampaToolStripButton.Name = "StampaToolStripButton"
        Me.StampaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.StampaToolStripButton.Text = "&Stampa"
        '
        'ToolStripFiltraDateStipendi
        '
        Me.ToolStripFiltraDateStipendi.Name = "ToolStripFiltraDateStipendi"
        Me.ToolStripFiltraDateStipendi.Size = New System.Drawing.Size(121, 25)
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "anno"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle17
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.ReadOnly = True
        Me.Anno.Width = 50
        '
        'Mese
        '
        Me.Mese.DataPropertyName = "mese"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mese.DefaultCellStyle = DataGridViewCellStyle18
        Me.Mese.HeaderText = "Mese"
        Me.Mese.Name = "Mese"
        Me.Mese.ReadOnly = True
        Me.Mese.Width = 45
        '
        'OrarioMansione
        '
        Me.OrarioMansione.DataPropertyName = "OrarioMansione"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OrarioMansione.DefaultCellStyle = DataGridViewCellStyle19
        Me.OrarioMansione.HeaderText = "Orario Mans."
        Me.OrarioMansione.Name = "OrarioMansione"
        Me.OrarioMansione.ReadOnly = True
        Me.OrarioMansione.Width = 50
        '
        'Stipendio
        '
        Me.Stipendio.DataPropertyName = "stipendio"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "n2"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Stipendio.DefaultCellStyle = DataGridViewCellStyle20
        Me.Stipendio.HeaderText = "Stipendio"
        Me.Stipendio.Name = "Stipendio"
        Me.Stipendio.ReadOnly = True
        Me.Stipendio.Width = 90
        '
        'IIS
        '
        Me.IIS.DataPropertyName = "contingenza"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.IIS.DefaultCellStyle = DataGridViewCellStyle21
        Me.IIS.HeaderText = "I.I.S."
        Me.IIS.Name = "IIS"
        Me.IIS.ReadOnly = True
        Me.IIS.Width = 90
        '
        'Totale
        '
        Me.Totale.DataPropertyName = "totale"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Totale.DefaultCellStyle = DataGridViewCellStyle22
        Me.Totale.HeaderText = "Totale"
        Me.Totale.Name = "Totale"
        Me.Totale.ReadOnly = True
        Me.Totale.Width = 110
        '
        'Aggiuntivi
        '
        Me.Aggiuntivi.DataPropertyName = "Aggiuntivi"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Aggiuntivi.DefaultCellStyle = DataGridViewCellStyle23
        Me.Aggiuntivi.HeaderText = "Comp. Aggiuntivi"
        Me.Aggiuntivi.Name = "Aggiuntivi"
        Me.Aggiuntivi.ReadOnly = True
        Me.Aggiuntivi.Width = 90
        '
        'DiciottoPerCento
        '
        Me.DiciottoPerCento.DataPropertyName = "18Stipendio"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DiciottoPerCento.DefaultCellStyle = DataGridViewCellStyle24
        Me.DiciottoPerCento.HeaderText = "18% Stipendio"
        Me.DiciottoPerCento.Name = "DiciottoPerCento"
        Me.DiciottoPerCento.ReadOnly = True
        Me.DiciottoPerCento.Width = 90
        '
        'Maggiore
        '
        Me.Maggiore.DataPropertyName = "Maggiore"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Maggiore.DefaultCellStyle = DataGridViewCellStyle1
        Me.Maggiore.HeaderText = "Maggiore  tra 18%  e C. A."
        Me.Maggiore.Name = "Maggiore"
        Me.Maggiore.ReadOnly = True
        Me.Maggiore.Width = 110
        '
        'StipendioBase
        '
        Me.StipendioBase.DataPropertyName = "StipendioBase"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.StipendioBase.DefaultCellStyle = DataGridViewCellStyle2
        Me.StipendioBase.HeaderText = "Stipendio Base"
        Me.StipendioBase.Name = "StipendioBase"
        Me.StipendioBase.ReadOnly = True
        Me.StipendioBase.Visible = False
        '
        'OreFatte
        '
        Me.OreFatte.DataPropertyName = "OreFatte"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OreFatte.DefaultCellStyle = DataGridViewCellStyle3
        Me.OreFatte.HeaderText = "Orario Svolto"
        Me.OreFatte.Name = "OreFatte"
        Me.OreFatte.ReadOnly = True
        Me.OreFatte.Visible = False
        Me.OreFatte.Width = 50
        '
        'StipendioEffettivo
        '
        Me.StipendioEffettivo.DataPropertyName = "StipendioEffettivo"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.StipendioEffettivo.DefaultCellStyle = DataGridViewCellStyle4
        Me.StipendioEffettivo.HeaderText = "Stipendio Effettivo"
        Me.StipendioEffettivo.Name = "StipendioEffettivo"
        Me.StipendioEffettivo.ReadOnly = True
        Me.StipendioEffettivo.Visible = False
        Me.StipendioEffettivo.Width = 90
        '
        'ContingenzaEffettiva
        '
        Me.ContingenzaEffettiva.DataPropertyName = "ContingenzaEffettiva"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ContingenzaEffettiva.DefaultCellStyle = DataGridViewCellStyle5
        Me.ContingenzaEffettiva.HeaderText = "I.I.S. Effettiva"
        Me.ContingenzaEffettiva.Name = "ContingenzaEffettiva"
        Me.ContingenzaEffettiva.ReadOnly = True
        Me.ContingenzaEffettiva.Visible = False
        Me.ContingenzaEffettiva.Width = 90
        '
        'TotaleEffettivo
        '
        Me.TotaleEffettivo.DataPropertyName = "TotaleEffettivo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TotaleEffettivo.DefaultCellStyle = DataGridViewCellStyle6
        Me.TotaleEffettivo.HeaderText = "Totale Effettivo"
        Me.TotaleEffettivo.Name = "TotaleEffettivo"
        Me.TotaleEffettivo.ReadOnly = True
        Me.TotaleEffettivo.Visible = False
        '
        'CompensiAggiuntiviEffettivi
        '
        Me.CompensiAggiuntiviEffettivi.DataPropertyName = "CompensiAggiuntiviEffettivi"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.CompensiAggiuntiviEffettivi.DefaultCellStyle = DataGridViewCellStyle7
        Me.CompensiAggiuntiviEffettivi.HeaderText = "Comp. Agg. Effettivi"
        Me.CompensiAggiuntiviEffettivi.Name = "CompensiAggiuntiviEffettivi"
        Me.CompensiAggiuntiviEffettivi.ReadOnly = True
        Me.CompensiAggiuntiviEffettivi.Visible = False
        Me.CompensiAggiuntiviEffettivi.Width = 90
        '
        'DiciottoPerCentoEffettivo
        '
        Me.DiciottoPerCentoEffettivo.DataPropertyName = "18StipendioEffettivo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DiciottoPerCentoEffettivo.DefaultCellStyle = DataGridViewCellStyle8
        Me.DiciottoPerCentoEffettivo.HeaderText = "18% Effettivo"
        Me.DiciottoPerCentoEffettivo.Name = "DiciottoPerCentoEffettivo"
        Me.DiciottoPerCentoEffettivo.ReadOnly = True
        Me.DiciottoPerCentoEffettivo.Visible = False
        Me.DiciottoPerCentoEffettivo.Width = 90
        '
        'MaggioreEffettivo
        '
        Me.MaggioreEffettivo.DataPropertyName = "MaggioreEffettivo"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.MaggioreEffettivo.DefaultCellStyle = DataGridViewCellStyle9
        Me.MaggioreEffettivo.HeaderText = "Maggiore Effettivo"
        Me.MaggioreEffettivo.Name = "MaggioreEffettivo"
        Me.MaggioreEffettivo.ReadOnly = True
        Me.MaggioreEffettivo.Visible = False
        '
        'FrmRiepilogoStipendiMensili
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 573)
        Me.Controls.Add(Me.BdvStipendiMensili)
        Me.Controls.Add(Me.GrdStipendiMensili)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmRiepilogoStipendiMensili"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riepilogo Stipendi Mensili"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdStipendiMensili, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdvStipendiMensili, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdvStipendiMensili.ResumeLayout(False)
        Me.BdvStipendiMensili.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdStipendiMensili As System.Windows.Forms.DataGridView
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CkStipendi As System.Windows.Forms.CheckBox
    Friend WithEvents BdvStipendiMensili As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripFiltraTipoRuolo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SalvaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StampaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripFiltraDateStipendi As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mese As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrarioMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Totale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aggiuntivi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiciottoPerCento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Maggiore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioBase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreFatte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioEffettivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContingenzaEffettiva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleEffettivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompensiAggiuntiviEffettivi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiciottoPerCentoEffettivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaggioreEffettivo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
