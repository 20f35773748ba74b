Imports Pensioni_2021
Imports Xunit

Partial Public Class CalcolaTests
    ''' <summary>Job 23: a teacher on 12 of 24 hours keeps 12 hours on the salary date and the end of work, which carry no hours of their own.</summary>
    <Fact>
    Public Sub AggiornaCarriera_PartTimeSulleDateSenzaOre()
        Programma.Avvia()
        Inserisci("PT1990", #5/1/1962#, "F", 5, #9/1/1990#, #9/1/2025#,
                  {New Object() {#9/1/1990#, 101, 0, 12}, New Object() {#1/1/1996#, 110, 9, 12}})
        VBLeggeArchivi.LeggeDipende("PT1990")
        Assert.True(VbCarriera.AggiornaCarriera())
        Dim Righe = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Select("CodiceMotivazione IN (2, 27)")
        Assert.Equal({12, 12}, Righe.Select(Function(R) CInt(R("OreFatte"))).ToArray())
    End Sub
End Class
