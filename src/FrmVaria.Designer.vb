<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVaria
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
        Me.Resoconto = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GrdDatiStipendi = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GrdDiversi = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GrdDatiCalcolati = New System.Windows.Forms.DataGridView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GrdDatiUtiliPensione = New System.Windows.Forms.DataGridView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GrdDatitUtiliPensione = New System.Windows.Forms.DataGridView()
        Me.Resoconto.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GrdDatiStipendi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.GrdDiversi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.GrdDatiCalcolati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.GrdDatiUtiliPensione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.GrdDatitUtiliPensione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Resoconto
        '
        Me.Resoconto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Resoconto.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.Resoconto.Controls.Add(Me.TabPage1)
        Me.Resoconto.Controls.Add(Me.TabPage2)
        Me.Resoconto.Controls.Add(Me.TabPage3)
        Me.Resoconto.Controls.Add(Me.TabPage4)
        Me.Resoconto.Controls.Add(Me.TabPage5)
        Me.Resoconto.Location = New System.Drawing.Point(12, 12)
        Me.Resoconto.Name = "Resoconto"
        Me.Resoconto.SelectedIndex = 0
        Me.Resoconto.Size = New System.Drawing.Size(1214, 209)
        Me.Resoconto.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuItem
        Me.TabPage1.Controls.Add(Me.GrdDatiStipendi)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1206, 180)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Carriera"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GrdDatiStipendi
        '
        Me.GrdDatiStipendi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdDatiStipendi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiStipendi.Location = New System.Drawing.Point(4, 6)
        Me.GrdDatiStipendi.Name = "GrdDatiStipendi"
        Me.GrdDatiStipendi.Size = New System.Drawing.Size(1196, 168)
        Me.GrdDatiStipendi.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GrdDiversi)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1206, 180)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Varia"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GrdDiversi
        '
        Me.GrdDiversi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdDiversi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDiversi.Location = New System.Drawing.Point(6, 6)
        Me.GrdDiversi.Name = "GrdDiversi"
        Me.GrdDiversi.Size = New System.Drawing.Size(1200, 171)
        Me.GrdDiversi.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GrdDatiCalcolati)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1206, 180)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "DatiCalcolati"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GrdDatiCalcolati
        '
        Me.GrdDatiCalcolati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdDatiCalcolati.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiCalcolati.Location = New System.Drawing.Point(5, 5)
        Me.GrdDatiCalcolati.Name = "GrdDatiCalcolati"
        Me.GrdDatiCalcolati.Size = New System.Drawing.Size(1195, 172)
        Me.GrdDatiCalcolati.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GrdDatiUtiliPensione)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1206, 180)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Resoconto"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GrdDatiUtiliPensione
        '
        Me.GrdDatiUtiliPensione.Location = New System.Drawing.Point(6, 6)
        Me.GrdDatiUtiliPensione.Name = "GrdDatiUtiliPensione"
        Me.GrdDatiUtiliPensione.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.GrdDatiUtiliPensione.Size = New System.Drawing.Size(1194, 171)
        Me.GrdDatiUtiliPensione.TabIndex = 3
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GrdDatitUtiliPensione)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1206, 180)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Dati Utili"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GrdDatitUtiliPensione
        '
        Me.GrdDatitUtiliPensione.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdDatitUtiliPensione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatitUtiliPensione.Location = New System.Drawing.Point(5, 6)
        Me.GrdDatitUtiliPensione.Name = "GrdDatitUtiliPensione"
        Me.GrdDatitUtiliPensione.Size = New System.Drawing.Size(1198, 168)
        Me.GrdDatitUtiliPensione.TabIndex = 4
        '
        'FrmVaria
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1238, 226)
        Me.Controls.Add(Me.Resoconto)
        Me.Location = New System.Drawing.Point(0, 100)
        Me.Name = "FrmVaria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FrmVaria"
        Me.Resoconto.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GrdDatiStipendi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.GrdDiversi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.GrdDatiCalcolati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.GrdDatiUtiliPensione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.GrdDatitUtiliPensione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Resoconto As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GrdDatiStipendi As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GrdDiversi As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GrdDatiCalcolati As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GrdDatiUtiliPensione As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GrdDatitUtiliPensione As System.Windows.Forms.DataGridView
End Class
