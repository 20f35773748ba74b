Imports Pensioni_2021
Imports Xunit

Partial Public Class StampaTests
    ''' <summary>Stampa Tabella of a career with no rows prints the headers' page and ends.</summary>
    <Fact>
    Public Sub Griglia_VuotaStampaUnaPagina()
        Avvia()
        Riempi(DsCarriera.Tables("DatiCarriera"), 0, 0)
        Finestre.MdiFrmBase.StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        Assert.Single(PagineStampate(Finestre.MdiFrmBase.StampaTabella))
    End Sub
End Class
