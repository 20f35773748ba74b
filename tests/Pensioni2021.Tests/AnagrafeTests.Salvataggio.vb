Imports Pensioni_2021.VbAvvioPensione
Imports Pensioni_2021.VBLeggeArchivi
Imports Xunit

Partial Public Class AnagrafeTests
    ''' <summary>Job 6: finding the save code leaves the typed surname and name as they are.</summary>
    <Fact>
    Public Sub CodiceDiSalvataggioLasciaIlCognome()
        Programma.Avvia()
        Digita("D'AMICO NOVE", "M", #4/4/1960#, 1, #9/1/1988#)
        Dim Codice As String = ""
        Assert.True(DefinisciCodiceSalvataggio(Codice, ""))
        Assert.Equal("D'AMICO NOVE", DatiAnagrafe.Cognome)
    End Sub

    ''' <summary>Jobs 5 and 6: a supplied cessation date, saved, is supplied again when the employee is read back.</summary>
    <Fact>
    Public Sub CessazioneFornitaTornaConLeggi()
        Programma.Avvia()
        Digita("NOVECESSA", "M", #4/4/1960#, 1, #9/1/1988#)
        Dim Prima As Date = DatiAnagrafe.DataPensione.AddYears(-1)
        DatiAnagrafe.AnnoCessazioneFornito(True) = CStr(Prima.Year)
        DatiAnagrafe.MeseCessazioneFornito(True) = CStr(Prima.Month)
        DatiAnagrafe.FlagDataCessazioneFornita(True) = True
        Assert.True(SalvaDipende("J9CESSA", "NESSUNO", 0))
        Assert.True(LeggeDipende("J9CESSA"))
        Assert.Equal(DateSerial(Prima.Year, Prima.Month + 1, 1).AddDays(-1), DatiAnagrafe.DataCessazioneLavoro)
    End Sub

    ''' <summary>Job 5: Elimina removes an employee whose code holds a quote.</summary>
    <Fact>
    Public Sub CancellaCodiceConApostrofo()
        Programma.Avvia()
        Digita("NOVEAPICE", "M", #4/4/1960#, 1, #9/1/1988#)
        Assert.True(SalvaDipende("J9D'API", "NESSUNO", 0))
        Assert.True(CancellaDipende("J9D'API"))
        Assert.Equal(0, RigheInArchivio("Anagrafe", "J9D'API"))
    End Sub
End Class
