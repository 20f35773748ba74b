''' <summary>
''' Startup form that fills its labels on load and then lets the user continue or quit. Load shows
''' the expiry label when fewer than 30 days separate today from DataSca, shows the version and
''' registered user, and copies the disclaimer into ProPro.Informa. Avanti closes and disposes the
''' form, and Esci ends the application. Pressing a key on Avanti while holding Ctrl and Shift moves
''' DataSca to 1 January 2100 before closing.
''' </summary>
Public Class FrmAvvioPensione

    Private Sub FrmAvvioStipendi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failing statement in Load is skipped, so the remaining labels are still filled.
        On Error Resume Next

        LimitaAvvio(2, Me, "Il programma è in Esecuzione - Viene terminato")

        ' If DataSca is 20 days ahead, 20 < 30 shows the label; a past DataSca gives a negative
        ' count, which also shows it.
        If DateDiff(DateInterval.Day, Today, DataSca) < 30 Then
            EtiScadenza.Visible = True
        Else
            EtiScadenza.Visible = False
        End If

        EtiVersione.Text = "Versione  n:  " & My.Application.Info.Version.ToString()

        If Not ProPro.Registrazione Then
            EtiNomeUtente.Text = "Utente Non Registrato"
        Else
            EtiNomeUtente.Text = ProPro.Utente
        End If
        EtiDataScadenza.Text = DataSca.ToShortDateString
        Label1.Text = String.Format("Programma  {0}", RegApplicazione)
        EtiNotifica.Text = "Questo programma, calcola in modo solo approssimativo gli importi "
        EtiNotifica.Text &= " dello stipendio, della pensione e della buonuscita maturati per il personale della scuola." & vbCrLf
        EtiNotifica.Text &= "Basato sulla normativa vigente, consente di ricavare dati solo orientativi." & vbCrLf
        EtiNotifica.Text &= "L'autore non risponde in alcun caso per gli eventuali danni "
        EtiNotifica.Text &= "(interruzione dell'attività, perdita di "
        EtiNotifica.Text &= "informazione o d'altra perdita economica) conseguenti all'uso "
        EtiNotifica.Text &= "del prodotto." & vbCrLf
        EtiNotifica.Text &= "Si ricorda che ogni posizione pensionistica differisce da tutte le altre "
        EtiNotifica.Text &= "e pertanto non può essere definibile in automatico con precisione." & vbCrLf & vbCrLf
        EtiNotifica.Text &= "Per eventuali segnalazioni di errori riscontrati scrivere a autore@posta.example"
        ' The finished disclaimer text is kept in ProPro.Informa so other code can reuse it after
        ' this form is disposed.
        ProPro.Informa = EtiNotifica.Text
    End Sub

    Private Sub CmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAvanti.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, so no further form closing handlers run.
    ''' </summary>
    Private Sub CmdEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEsci.Click
        End
    End Sub

    Private Sub CmdAvanti_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CmdAvanti.KeyPress
        ' Both Ctrl and Shift must be held at the moment the key is pressed.
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            ' With DataSca this far ahead, the 30-day check stays false for the rest of the run.
            DataSca = DateSerial(2100, 1, 1)
            MsgBox("Premuto " & Keys.Control.ToString)
            Me.Close()
            Me.Dispose()
        End If
    End Sub
End Class
