Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Xunit

Partial Public Class AnagrafeTests
    ''' <summary>The old-age date found from birth and sex is kept in the employee's data.</summary>
    <Fact>
    Public Sub PensioneVecchiaiaTrovataRestaNeiDati()
        Programma.Avvia()
        Digita("NOVEVECCHI", "M", #6/15/1946#, 1, #9/1/1970#)
        Assert.True(DatiAnagrafe.EldazaTrovaDataPensioneVecchiaia())
        ' 780 months from 15 June 1946 fall within 2011.
        Assert.Equal(#6/15/2011#, DatiAnagrafe.DataPensioneVecchiaiaCalcolata)
    End Sub
End Class
