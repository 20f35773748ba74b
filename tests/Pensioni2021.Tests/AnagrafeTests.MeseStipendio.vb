Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Xunit

Partial Public Class AnagrafeTests
    ''' <summary>Job 2: with no salary date, a January pension takes December of the year before.</summary>
    <Fact>
    Public Sub PensioneGennaioDaStipendioDicembrePrima()
        Programma.Avvia()
        Digita("NOVEBLU", "F", #3/15/1962#, 1, #9/1/1990#)
        DatiAnagrafe.AnnoPensione(True) = "2027"
        DatiAnagrafe.MesePensione(True) = "1"
        DatiAnagrafe.AnnoCalcoloStipendio = "1900"
        Pensioni_2021.My.MyProject.Forms.FrmAnagrafe.AggiornaControlli()
        Assert.Equal("12", DatiAnagrafe.MeseCalcoloStipendio)
        Assert.Equal("2026", DatiAnagrafe.AnnoCalcoloStipendio)
    End Sub
End Class
