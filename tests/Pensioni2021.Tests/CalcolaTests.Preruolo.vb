Imports Pensioni_2021
Imports Xunit

Partial Public Class CalcolaTests
    ''' <summary>Job 23: pre-tenure months of 1995-1998, before any additional pay existed, carry no additional pay.</summary>
    <Fact>
    Public Sub PreruoloSenzaCompensiAggiuntivi()
        CalcolaDocente1998()
        Assert.Equal(0.0, CDbl(VbAvvioPensione.DsRiepilogoStipendi.Tables("ImpStipMensPreruolo").Compute("Sum(Aggiuntivi)", "")))
    End Sub
End Class
