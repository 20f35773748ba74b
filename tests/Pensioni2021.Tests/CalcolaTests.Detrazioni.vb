Imports Pensioni_2021
Imports Xunit

Partial Public Class CalcolaTests
    ''' <summary>Job 23: before 2004 the deductions that ImpDetrazioni finds reach its caller (2003, income 20000: 537 a year for work).</summary>
    <Fact>
    Public Sub DetrazioniPrima2004()
        Programma.Avvia()
        Dim Moglie, Figli, Fam, Lav As Single
        Assert.True(VBLeggeImporti.ImpDetrazioni(#1/1/2003#, 20000, Moglie, Figli, Fam, Lav))
        Assert.Equal(537 / 12, Lav, 2)
    End Sub
End Class
