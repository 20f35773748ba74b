Imports Pensioni_2021
Imports Xunit

Partial Public Class CalcolaTests
    ''' <summary>
    ''' Total inability in 2010 (retributive) at 62 years 6 months: past 60 no months are added,
    ''' nor taken away, so the base allowance blends the service's own months.
    ''' </summary>
    <Fact>
    Public Sub InabilitaTotaleOltre60_MesiDiServizioInteri()
        Dim P = CalcolaConTipo("INT2010", #3/1/1948#, #9/1/1977#, #9/1/2010#, "InT", 1, 0)
        Dim D = Riga(VbAvvioPensione.DsCalcoli, "DatiCalcolati")
        Assert.Equal("R", CStr(D!TipoCalcoloPensione))
        Dim C = CDbl(P!ImpIIS) * 12
        Dim M = CDbl(P!AnniPensione * 12 + P!MesiPensione), M92 = CDbl(D!AnniPensione92 * 12 + D!MesiPensione92)
        Dim Base = ((CDbl(P!StipendioMedioQuotaB) + C) * M92 + ((CDbl(P!StipendioFinaleQuotaA) - C) / 1.18 + C) * (M - M92)) / M
        Assert.Equal(Base * 0.8 / 12, CDbl(P!ImpBasePensionabile80), 0.05)
    End Sub

    ''' <summary>The pension's share of the yearly contingency is the contingency times its percentage over 100.</summary>
    <Fact>
    Public Sub QuotaIIS_PercentualeSuCento()
        Dim P = CalcolaConTipo("INT2010", #3/1/1948#, #9/1/1977#, #9/1/2010#, "InT", 1, 0)
        Assert.True(P!ImpIIS > 0)
        Assert.Equal(CDbl(P!ImpIIS) * 12 * CDbl(P!PercIIS) / 100, CDbl(P!ImpPensIIS), 0.05)
    End Sub
End Class
