Imports System.Drawing.Printing
Imports Pensioni_2021
Imports Xunit

Partial Public Class StampaTests
    ''' <summary>Tabelle Date Pensione, Stampa: the last page, here the only one, shows its page number.</summary>
    <Fact>
    Public Sub TabelleDatePensione_LUltimaPaginaHaIlNumero()
        Avvia()
        Dim F As New FrmTabelleDatePensione
        F.Show()
        Try
            Dim Anteprima As New PreviewPrintController
            F.StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            F.StampaTabella.PrintController = Anteprima
            F.StampaTabella.Print()
            Dim Pagina = CType(Anteprima.GetPreviewPageInfo().Last().Image, Bitmap)
            Assert.Contains(True, From X In Enumerable.Range(100, 60), Y In Enumerable.Range(20, 12) Select Pagina.GetPixel(X, Y).A > 0 AndAlso Pagina.GetPixel(X, Y).GetBrightness() < 0.5)
        Finally
            F.Close()
        End Try
    End Sub
End Class
