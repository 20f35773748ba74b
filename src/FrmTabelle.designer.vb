<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabelle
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
        Me.GrdTabelle = New System.Windows.Forms.DataGridView
        Me.LstTabelleDataset = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CmdEsportaArchivio = New System.Windows.Forms.Button
        Me.CmdStampa = New System.Windows.Forms.Button
        Me.CmdElimina = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmdSalva = New System.Windows.Forms.Button
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.TabCcontrol1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.LstDsCalcoli = New System.Windows.Forms.ListBox
        Me.GrdCalcoli = New System.Windows.Forms.DataGridView
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.LstDsArchivi = New System.Windows.Forms.ListBox
        Me.GrdArchivi = New System.Windows.Forms.DataGridView
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GrdPensione = New System.Windows.Forms.DataGridView
        Me.LstDsPensione = New System.Windows.Forms.ListBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GrdStipendi = New System.Windows.Forms.DataGridView
        Me.LstDsStipendi = New System.Windows.Forms.ListBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.LstDsCarriera = New System.Windows.Forms.ListBox
        Me.GrdCarriera = New System.Windows.Forms.DataGridView
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.LstRiepilogoStipendi = New System.Windows.Forms.ListBox
        Me.GrdRiepilogoStipendi = New System.Windows.Forms.DataGridView
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.LstResoconti = New System.Windows.Forms.ListBox
        Me.GrdResoconti = New System.Windows.Forms.DataGridView
        CType(Me.GrdTabelle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabCcontrol1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.GrdCalcoli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.GrdArchivi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.GrdPensione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.GrdStipendi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.GrdRiepilogoStipendi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.GrdResoconti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrdTabelle
        '
        Me.GrdTabelle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdTabelle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdTabelle.Location = New System.Drawing.Point(4, 80)
        Me.GrdTabelle.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdTabelle.Name = "GrdTabelle"
        Me.GrdTabelle.Size = New System.Drawing.Size(1058, 553)
        Me.GrdTabelle.TabIndex = 0
        '
        'LstTabelleDataset
        '
        Me.LstTabelleDataset.FormattingEnabled = True
        Me.LstTabelleDataset.ItemHeight = 16
        Me.LstTabelleDataset.Location = New System.Drawing.Point(4, 4)
        Me.LstTabelleDataset.Margin = New System.Windows.Forms.Padding(4)
        Me.LstTabelleDataset.Name = "LstTabelleDataset"
        Me.LstTabelleDataset.Size = New System.Drawing.Size(439, 68)
        Me.LstTabelleDataset.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdEsportaArchivio)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1086, 28)
        Me.Panel1.TabIndex = 9
        Me.Panel1.TabStop = True
        '
        'CmdEsportaArchivio
        '
        Me.CmdEsportaArchivio.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdEsportaArchivio.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdEsportaArchivio.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdEsportaArchivio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEsportaArchivio.ForeColor = System.Drawing.Color.Black
        Me.CmdEsportaArchivio.Location = New System.Drawing.Point(342, 0)
        Me.CmdEsportaArchivio.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdEsportaArchivio.Name = "CmdEsportaArchivio"
        Me.CmdEsportaArchivio.Size = New System.Drawing.Size(120, 26)
        Me.CmdEsportaArchivio.TabIndex = 7
        Me.CmdEsportaArchivio.Text = "Esporta"
        Me.CmdEsportaArchivio.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Enabled = False
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(222, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(120, 26)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(102, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(120, 26)
        Me.CmdElimina.TabIndex = 2
        Me.CmdElimina.Text = "&Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 38)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(735, 60)
        Me.Panel2.TabIndex = 3
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(102, 26)
        Me.CmdSalva.TabIndex = 1
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(982, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(102, 26)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'TabCcontrol1
        '
        Me.TabCcontrol1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabCcontrol1.Controls.Add(Me.TabPage1)
        Me.TabCcontrol1.Controls.Add(Me.TabPage2)
        Me.TabCcontrol1.Controls.Add(Me.TabPage3)
        Me.TabCcontrol1.Controls.Add(Me.TabPage4)
        Me.TabCcontrol1.Controls.Add(Me.TabPage5)
        Me.TabCcontrol1.Controls.Add(Me.TabPage6)
        Me.TabCcontrol1.Controls.Add(Me.TabPage7)
        Me.TabCcontrol1.Controls.Add(Me.TabPage8)
        Me.TabCcontrol1.Location = New System.Drawing.Point(7, 39)
        Me.TabCcontrol1.Name = "TabCcontrol1"
        Me.TabCcontrol1.SelectedIndex = 0
        Me.TabCcontrol1.Size = New System.Drawing.Size(1079, 679)
        Me.TabCcontrol1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LstTabelleDataset)
        Me.TabPage1.Controls.Add(Me.GrdTabelle)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "DsArcPensDip"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LstDsCalcoli)
        Me.TabPage2.Controls.Add(Me.GrdCalcoli)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "DsCalcoli"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LstDsCalcoli
        '
        Me.LstDsCalcoli.FormattingEnabled = True
        Me.LstDsCalcoli.ItemHeight = 16
        Me.LstDsCalcoli.Location = New System.Drawing.Point(6, 4)
        Me.LstDsCalcoli.Margin = New System.Windows.Forms.Padding(4)
        Me.LstDsCalcoli.Name = "LstDsCalcoli"
        Me.LstDsCalcoli.Size = New System.Drawing.Size(439, 68)
        Me.LstDsCalcoli.TabIndex = 10
        '
        'GrdCalcoli
        '
        Me.GrdCalcoli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdCalcoli.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCalcoli.Location = New System.Drawing.Point(6, 80)
        Me.GrdCalcoli.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdCalcoli.Name = "GrdCalcoli"
        Me.GrdCalcoli.Size = New System.Drawing.Size(1058, 566)
        Me.GrdCalcoli.TabIndex = 9
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LstDsArchivi)
        Me.TabPage3.Controls.Add(Me.GrdArchivi)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "DsArchivi"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LstDsArchivi
        '
        Me.LstDsArchivi.FormattingEnabled = True
        Me.LstDsArchivi.ItemHeight = 16
        Me.LstDsArchivi.Location = New System.Drawing.Point(6, 4)
        Me.LstDsArchivi.Margin = New System.Windows.Forms.Padding(4)
        Me.LstDsArchivi.Name = "LstDsArchivi"
        Me.LstDsArchivi.Size = New System.Drawing.Size(439, 68)
        Me.LstDsArchivi.TabIndex = 12
        '
        'GrdArchivi
        '
        Me.GrdArchivi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdArchivi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdArchivi.Location = New System.Drawing.Point(6, 80)
        Me.GrdArchivi.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdArchivi.Name = "GrdArchivi"
        Me.GrdArchivi.Size = New System.Drawing.Size(1058, 566)
        Me.GrdArchivi.TabIndex = 11
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GrdPensione)
        Me.TabPage4.Controls.Add(Me.LstDsPensione)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Pensione"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GrdPensione
        '
        Me.GrdPensione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdPensione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPensione.Location = New System.Drawing.Point(7, 88)
        Me.GrdPensione.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdPensione.Name = "GrdPensione"
        Me.GrdPensione.Size = New System.Drawing.Size(1058, 566)
        Me.GrdPensione.TabIndex = 14
        '
        'LstDsPensione
        '
        Me.LstDsPensione.FormattingEnabled = True
        Me.LstDsPensione.ItemHeight = 16
        Me.LstDsPensione.Location = New System.Drawing.Point(7, 16)
        Me.LstDsPensione.Margin = New System.Windows.Forms.Padding(4)
        Me.LstDsPensione.Name = "LstDsPensione"
        Me.LstDsPensione.Size = New System.Drawing.Size(439, 68)
        Me.LstDsPensione.TabIndex = 13
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GrdStipendi)
        Me.TabPage5.Controls.Add(Me.LstDsStipendi)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Stipendi"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GrdStipendi
        '
        Me.GrdStipendi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdStipendi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdStipendi.Location = New System.Drawing.Point(6, 78)
        Me.GrdStipendi.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdStipendi.Name = "GrdStipendi"
        Me.GrdStipendi.Size = New System.Drawing.Size(1058, 566)
        Me.GrdStipendi.TabIndex = 16
        '
        'LstDsStipendi
        '
        Me.LstDsStipendi.FormattingEnabled = True
        Me.LstDsStipendi.ItemHeight = 16
        Me.LstDsStipendi.Location = New System.Drawing.Point(6, 6)
        Me.LstDsStipendi.Margin = New System.Windows.Forms.Padding(4)
        Me.LstDsStipendi.Name = "LstDsStipendi"
        Me.LstDsStipendi.Size = New System.Drawing.Size(439, 68)
        Me.LstDsStipendi.TabIndex = 15
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.LstDsCarriera)
        Me.TabPage6.Controls.Add(Me.GrdCarriera)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Carriera"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'LstDsCarriera
        '
        Me.LstDsCarriera.FormattingEnabled = True
        Me.LstDsCarriera.ItemHeight = 16
        Me.LstDsCarriera.Location = New System.Drawing.Point(6, 11)
        Me.LstDsCarriera.Margin = New System.Windows.Forms.Padding(4)
        Me.LstDsCarriera.Name = "LstDsCarriera"
        Me.LstDsCarriera.Size = New System.Drawing.Size(439, 68)
        Me.LstDsCarriera.TabIndex = 10
        '
        'GrdCarriera
        '
        Me.GrdCarriera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdCarriera.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCarriera.Location = New System.Drawing.Point(6, 87)
        Me.GrdCarriera.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdCarriera.Name = "GrdCarriera"
        Me.GrdCarriera.Size = New System.Drawing.Size(1058, 553)
        Me.GrdCarriera.TabIndex = 9
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.LstRiepilogoStipendi)
        Me.TabPage7.Controls.Add(Me.GrdRiepilogoStipendi)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Riepilogo Stipendi"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'LstRiepilogoStipendi
        '
        Me.LstRiepilogoStipendi.FormattingEnabled = True
        Me.LstRiepilogoStipendi.ItemHeight = 16
        Me.LstRiepilogoStipendi.Location = New System.Drawing.Point(6, 11)
        Me.LstRiepilogoStipendi.Margin = New System.Windows.Forms.Padding(4)
        Me.LstRiepilogoStipendi.Name = "LstRiepilogoStipendi"
        Me.LstRiepilogoStipendi.Size = New System.Drawing.Size(439, 68)
        Me.LstRiepilogoStipendi.TabIndex = 10
        '
        'GrdRiepilogoStipendi
        '
        Me.GrdRiepilogoStipendi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdRiepilogoStipendi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRiepilogoStipendi.Location = New System.Drawing.Point(6, 87)
        Me.GrdRiepilogoStipendi.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdRiepilogoStipendi.Name = "GrdRiepilogoStipendi"
        Me.GrdRiepilogoStipendi.Size = New System.Drawing.Size(1058, 553)
        Me.GrdRiepilogoStipendi.TabIndex = 9
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.LstResoconti)
        Me.TabPage8.Controls.Add(Me.GrdResoconti)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1071, 650)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Resoconti"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'LstResoconti
        '
        Me.LstResoconti.FormattingEnabled = True
        Me.LstResoconti.ItemHeight = 16
        Me.LstResoconti.Location = New System.Drawing.Point(6, 11)
        Me.LstResoconti.Margin = New System.Windows.Forms.Padding(4)
        Me.LstResoconti.Name = "LstResoconti"
        Me.LstResoconti.Size = New System.Drawing.Size(439, 68)
        Me.LstResoconti.TabIndex = 12
        '
        'GrdResoconti
        '
        Me.GrdResoconti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdResoconti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdResoconti.Location = New System.Drawing.Point(6, 87)
        Me.GrdResoconti.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdResoconti.Name = "GrdResoconti"
        Me.GrdResoconti.Size = New System.Drawing.Size(1058, 553)
        Me.GrdResoconti.TabIndex = 11
        '
        'FrmTabelle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1086, 722)
        Me.Controls.Add(Me.TabCcontrol1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmTabelle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmTabelle"
        CType(Me.GrdTabelle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabCcontrol1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.GrdCalcoli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.GrdArchivi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.GrdPensione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.GrdStipendi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.GrdRiepilogoStipendi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.GrdResoconti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrdTabelle As System.Windows.Forms.DataGridView
    Friend WithEvents LstTabelleDataset As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents TabCcontrol1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LstDsCalcoli As System.Windows.Forms.ListBox
    Friend WithEvents GrdCalcoli As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents LstDsArchivi As System.Windows.Forms.ListBox
    Friend WithEvents GrdArchivi As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GrdPensione As System.Windows.Forms.DataGridView
    Friend WithEvents LstDsPensione As System.Windows.Forms.ListBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GrdStipendi As System.Windows.Forms.DataGridView
    Friend WithEvents LstDsStipendi As System.Windows.Forms.ListBox
    Friend WithEvents CmdEsportaArchivio As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents LstDsCarriera As System.Windows.Forms.ListBox
    Friend WithEvents GrdCarriera As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents LstRiepilogoStipendi As System.Windows.Forms.ListBox
    Friend WithEvents GrdRiepilogoStipendi As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents LstResoconti As System.Windows.Forms.ListBox
    Friend WithEvents GrdResoconti As System.Windows.Forms.DataGridView
End Class
