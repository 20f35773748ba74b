' Shows or hides Eti12_13 each time EtiDataPensione's text changes, following
' VbAvvioPensione.FlagContributivo12_13 as read at that moment.
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    Private Sub EtiDataPensione_TextChanged(sender As Object, e As EventArgs) Handles EtiDataPensione.TextChanged
        If VbAvvioPensione.FlagContributivo12_13 Then
            Eti12_13.Visible = True
        Else
            Eti12_13.Visible = False
        End If
    End Sub
End Class
