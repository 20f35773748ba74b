<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAvvioPensione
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
    'Può essere modificata nella finestra di progettazione.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CmdAvanti = New System.Windows.Forms.Button()
        Me.CmdEsci = New System.Windows.Forms.Button()
        Me.EtiNotifica = New System.Windows.Forms.Label()
        Me.EtiAutore = New System.Windows.Forms.Label()
        Me.EtiVersione = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiDataScadenza = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiNomeUtente = New System.Windows.Forms.Label()
        Me.EtiScadenza = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CmdAvanti
        '
        Me.CmdAvanti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAvanti.Location = New System.Drawing.Point(522, 382)
        Me.CmdAvanti.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAvanti.Name = "CmdAvanti"
        Me.CmdAvanti.Size = New System.Drawing.Size(108, 54)
        Me.CmdAvanti.TabIndex = 0
        Me.CmdAvanti.Text = "&Avanti"
        Me.CmdAvanti.UseVisualStyleBackColor = True
        '
        'CmdEsci
        '
        Me.CmdEsci.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEsci.Location = New System.Drawing.Point(410, 382)
        Me.CmdEsci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdEsci.Name = "CmdEsci"
        Me.CmdEsci.Size = New System.Drawing.Size(108, 54)
        Me.CmdEsci.TabIndex = 1
        Me.CmdEsci.Text = "&Esci"
        Me.CmdEsci.UseVisualStyleBackColor = True
        '
        'EtiNotifica
        '
        Me.EtiNotifica.BackColor = System.Drawing.Color.White
        Me.EtiNotifica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNotifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNotifica.Location = New System.Drawing.Point(12, 155)
        Me.EtiNotifica.Margin = New System.Windows.Forms.Padding(5, 0, 1, 0)
        Me.EtiNotifica.Name = "EtiNotifica"
        Me.EtiNotifica.Size = New System.Drawing.Size(620, 209)
        Me.EtiNotifica.TabIndex = 2
        Me.EtiNotifica.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.EtiNotifica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAutore
        '
        Me.EtiAutore.BackColor = System.Drawing.Color.White
        Me.EtiAutore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAutore.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAutore.Location = New System.Drawing.Point(12, 382)
        Me.EtiAutore.Name = "EtiAutore"
        Me.EtiAutore.Size = New System.Drawing.Size(391, 24)
        Me.EtiAutore.TabIndex = 3
        Me.EtiAutore.Text = "Autore: ing. Mario Rossi - Roma"
        Me.EtiAutore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiVersione
        '
        Me.EtiVersione.BackColor = System.Drawing.Color.White
        Me.EtiVersione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiVersione.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiVersione.Location = New System.Drawing.Point(12, 411)
        Me.EtiVersione.Name = "EtiVersione"
        Me.EtiVersione.Size = New System.Drawing.Size(391, 24)
        Me.EtiVersione.TabIndex = 4
        Me.EtiVersione.Text = "Versione n° xxxxxxxxxxxxxxxxxxxxxxx"
        Me.EtiVersione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(618, 37)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Programma Calcolo Pensione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(237, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(257, 37)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Data scadenza del programma"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataScadenza
        '
        Me.EtiDataScadenza.BackColor = System.Drawing.Color.White
        Me.EtiDataScadenza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDataScadenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataScadenza.Location = New System.Drawing.Point(501, 68)
        Me.EtiDataScadenza.Name = "EtiDataScadenza"
        Me.EtiDataScadenza.Size = New System.Drawing.Size(129, 37)
        Me.EtiDataScadenza.TabIndex = 7
        Me.EtiDataScadenza.Text = "00/00/0000"
        Me.EtiDataScadenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(237, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 37)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Utente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiNomeUtente
        '
        Me.EtiNomeUtente.BackColor = System.Drawing.Color.White
        Me.EtiNomeUtente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNomeUtente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNomeUtente.Location = New System.Drawing.Point(319, 21)
        Me.EtiNomeUtente.Name = "EtiNomeUtente"
        Me.EtiNomeUtente.Size = New System.Drawing.Size(311, 37)
        Me.EtiNomeUtente.TabIndex = 9
        Me.EtiNomeUtente.Text = "XXXXXXXXXXXXXXXXXXXX"
        Me.EtiNomeUtente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiScadenza
        '
        Me.EtiScadenza.BackColor = System.Drawing.Color.Red
        Me.EtiScadenza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiScadenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiScadenza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiScadenza.Location = New System.Drawing.Point(5, 9)
        Me.EtiScadenza.Margin = New System.Windows.Forms.Padding(3)
        Me.EtiScadenza.Name = "EtiScadenza"
        Me.EtiScadenza.Size = New System.Drawing.Size(232, 96)
        Me.EtiScadenza.TabIndex = 10
        Me.EtiScadenza.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ATTENZIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mancano meno di 3" & _
    "0 giorni" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alla scadenza del programma" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scaricare la nuova versione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.EtiScadenza.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FrmAvvioPensione
        '
        Me.AcceptButton = Me.CmdEsci
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdEsci
        Me.ClientSize = New System.Drawing.Size(644, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.EtiScadenza)
        Me.Controls.Add(Me.EtiNomeUtente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EtiDataScadenza)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiVersione)
        Me.Controls.Add(Me.EtiAutore)
        Me.Controls.Add(Me.EtiNotifica)
        Me.Controls.Add(Me.CmdEsci)
        Me.Controls.Add(Me.CmdAvanti)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAvvioPensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pensione 2019"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdAvanti As System.Windows.Forms.Button
    Friend WithEvents CmdEsci As System.Windows.Forms.Button
    Friend WithEvents EtiNotifica As System.Windows.Forms.Label
    Friend WithEvents EtiAutore As System.Windows.Forms.Label
    Friend WithEvents EtiVersione As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EtiDataScadenza As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EtiNomeUtente As System.Windows.Forms.Label
    Friend WithEvents EtiScadenza As System.Windows.Forms.Label
End Class
