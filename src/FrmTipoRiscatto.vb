''' <summary>
''' Chooses the buy-back calculation by the date of the application: before July 1997
''' (FrmCalcoloRiscatto8297) or from July 1997 (FrmCalcoloRiscattoDal97).
''' </summary>
Public Class FrmTipoRiscatto

    Private Sub CmdRiscatto8297_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRiscatto8297.Click
        FrmCalcoloRiscatto8297.ShowDialog()
    End Sub

    Private Sub CmdRiscattoDal97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRiscattoDal97.Click
        FrmCalcoloRiscattoDal97.ShowDialog()
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
End Class
