Imports Pensioni_2021
Imports Xunit

Partial Public Class StampaTests
    ''' <summary>
    ''' Riepilogo Stipendi, Stampa Tabella: the header row's borders stand where the first row's do,
    ''' so each header has its column's left edge and width.
    ''' </summary>
    <Fact>
    Public Sub RiepilogoStipendi_StampaTabellaIntestazioniSopraLeColonne()
        Calcola()
        Dim F As New FrmRiepilogoStipendi
        F.Show()
        Try
            Dim Pagina = Anteprima(AddressOf F.CmdStampaTabella.PerformClick)(0)
            Dim Griglia = F.GrdRiepilogoStipendi
            Dim Bordi = Function(Y As Integer) Enumerable.Range(0, Pagina.Width).Where(Function(X) Pagina.GetPixel(X, Y).ToArgb() = Griglia.GridColor.ToArgb()).ToArray()
            Dim Alto = F.StampaTabella.DefaultPageSettings.Margins.Top + 1
            Assert.Equal(Bordi(Alto + Griglia.ColumnHeadersHeight), Bordi(Alto))
        Finally
            F.Close()
        End Try
    End Sub
End Class
