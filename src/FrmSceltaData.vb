''' <summary>
''' Asks the date from which TFR applies (menu Tipo Buonuscita, TFR). Conferma stores it in
''' DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita, which the "DataTFR" calculation set by the
''' caller after ShowDialog reads; Annulla leaves it as it was.
''' </summary>
Public Class FrmSceltaData

    Private Sub FrmSceltaData_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        With VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR
            If .DataInizioTFR_Fornita > .DataErrata Then
                MtxtDataTFR.Text = .DataInizioTFR_Fornita.ToShortDateString
            Else
                MtxtDataTFR.Text = DateSerial(2001, 1, 1).ToShortDateString
            End If
        End With
    End Sub

    Private Sub CmdConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdConferma.Click
        If Not IsDate(MtxtDataTFR.Text) Then
            MsgBox("La data di inizio TFR non è esatta", MsgBoxStyle.Critical, "Attenzione")
            MtxtDataTFR.Focus()
            Exit Sub
        End If
        VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita = MtxtDataTFR.Text
        Me.Close()
    End Sub

    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        Me.Close()
    End Sub
End Class
