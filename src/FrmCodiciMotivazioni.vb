''' <summary>
''' Shows the TabMotivazione_Archivio table of the shared VbAvvioPensione.DsCarriera dataset in a
''' grid on load, and closes when CmdChiudi is clicked.
''' </summary>
Public Class FrmCodiciMotivazioni

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
    Private Sub FrmCodiciMotivazioni_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.GrdCodiciMotivazioni.DataSource = VbAvvioPensione.DsCarriera.TabMotivazione_Archivio
    End Sub
End Class
