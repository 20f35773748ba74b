''' <summary>
''' Shows the degree buy-back percentages of DsRiscatto.Percentuali_Riscatto_Laurea, as loaded
''' at start-up from the Irpef archive.
''' </summary>
Public Class FrmTabellaRiscattoLaurea

    Dim DvRiscatto As New DataView

    Private Sub FrmTabellaRiscattoLaurea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DvRiscatto.Table = VbAvvioPensione.DsRiscatto.Percentuali_Riscatto_Laurea
        DvRiscatto.Sort = "CodiceNorma, Eta, AnniUtiliPensione"

        GrdRiscattoLaurea.AutoGenerateColumns = False
        GrdRiscattoLaurea.DataSource = DvRiscatto
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
