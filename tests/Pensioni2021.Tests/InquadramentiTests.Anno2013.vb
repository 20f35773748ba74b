Imports Pensioni_2021
Imports Xunit

Partial Public Class InquadramentiTests
    ''' <summary>Job 34, hired 1/9/2013 and confirmed 1/1/2014: the four months of 2013 do not count, so class 9-14 comes nine years after 1/1/2014.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraAssuntoNel2013()
        Dipendente(DateSerial(2013, 9, 1), 2)
        VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiMilitare = 0 ' no military service (an earlier test reads 6 months)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Riga(Carriera, 104, DateSerial(2014, 1, 1))
        Assert.Equal("9-14", Riga(Carriera, 137, DateSerial(2023, 1, 1))("NomeClasseStip"))
    End Sub
End Class
