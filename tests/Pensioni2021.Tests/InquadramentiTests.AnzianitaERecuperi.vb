Imports Pensioni_2021
Imports Xunit

''' <summary>Seniority before 1996 and the recovery of pre-role seniority in the career reconstruction.</summary>
Partial Public Class InquadramentiTests

    ''' <summary>Hired 1/9/1985, confirmed 1/1/1986, next class on 1/9/1988: at 31/12/1995 the rows before 1996 hold 10 years 4 months.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraAnzianitaFine1995()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Dim Fine95 = Riga(Carriera, 109, DateSerial(1995, 12, 31))
        Assert.Equal({10, 4}, {CInt(Fine95("AnniGiuridici")), CInt(Fine95("MesiGiuridici"))})
    End Sub

    ''' <summary>A code 3 employee hired 1/9/1999 with 6 years of pre-role recovers them on 1/9/2011, after the move to code 12: 18 years, class 15-20, code 12, in the career and in the rebuild from 2000.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraRecuperoDopoIlCodice12()
        Dipendente(DateSerial(1999, 9, 1), 3)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        With VbAvvioPensione.DatiAnagrafe.C_Carriera
            .TabellaCarriera = Carriera
            .AnniPreruolo = 6
            Try
                .CalcolaCarrieraDSGA_2000(7 * 360, 0)
                Dim Recupero = Riga(Carriera, 107, DateSerial(2011, 9, 1))
                Assert.Equal({"15-20", "18", "12"}, {CStr(Recupero("NomeClasseStip")), CStr(Recupero("AnniGiuridici")), CStr(Recupero("MansioneStipendio"))})
                .CalcolaCarriera()
                Recupero = Riga(Carriera, 107, DateSerial(2011, 9, 1))
                Assert.Equal({"15-20", "18", "12"}, {CStr(Recupero("NomeClasseStip")), CStr(Recupero("AnniGiuridici")), CStr(Recupero("MansioneStipendio"))})
            Finally
                .AnniPreruolo = 0
            End Try
        End With
    End Sub

    ''' <summary>8 years 4 months of legal service, under the 18-year minimum of code 3, move the recovery date 100 months on from the legal date.</summary>
    <Fact>
    Public Sub DataRecuperoAnzianitaSottoIlMinimo()
        Programma.Avvia()
        Assert.Equal(DateSerial(1999, 1, 1), VbInquadramenti.FDataRecuperoAnzianita(DateSerial(1990, 9, 1), 3, 3000))
    End Sub
End Class
