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
                DtpDataTFR.Value = .DataInizioTFR_Fornita
            Else
                DtpDataTFR.Value = DateSerial(2001, 1, 1)
            End If
        End With
    End Sub

    Private Sub CmdConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdConferma.Click
        VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita = DtpDataTFR.Value.Date
        Me.Close()
    End Sub

    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        Me.Close()
    End Sub
End Class
