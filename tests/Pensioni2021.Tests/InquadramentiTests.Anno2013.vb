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

Partial Public Class InquadramentiTests
    ''' <summary>Job 34, 2013 left out once: confirmed before, in and after 2013, or hired in 2013; class 9-14 on the given date and 15-20 six years later.</summary>
    <Theory>
    <InlineData(2010, 9, 2011, 9, 2020, 9)>
    <InlineData(2010, 9, 2013, 5, 2020, 9)>
    <InlineData(2012, 9, 2014, 9, 2022, 9)>
    <InlineData(2013, 9, 2014, 1, 2023, 1)>
    Public Sub RicostruzioneCarrieraSenzaIl2013(ByVal AnnoAssunto As Integer, ByVal MeseAssunto As Integer, ByVal AnnoConferma As Integer, ByVal MeseConferma As Integer, ByVal AnnoClasse9 As Integer, ByVal MeseClasse9 As Integer)
        Dipendente(DateSerial(AnnoAssunto, MeseAssunto, 1), 2)
        VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita = DateSerial(AnnoConferma, MeseConferma, 1).ToShortDateString
        VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiMilitare = 0
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Assert.Equal("9-14", Riga(Carriera, 137, DateSerial(AnnoClasse9, MeseClasse9, 1))("NomeClasseStip"))
        Assert.Equal("15-20", Riga(Carriera, 137, DateSerial(AnnoClasse9 + 6, MeseClasse9, 1))("NomeClasseStip"))
    End Sub
End Class
