Imports Pensioni_2021
Imports Xunit

Partial Public Class ArchiviTests
    ''' <summary>
    ''' Ripristina Archivi: a restored employee retiring in January gets December of the year before
    ''' as salary date, and a service with no role gets its class name.
    ''' </summary>
    <Fact>
    Public Sub RipristinaCompletaDataStipendioENomeClasse()
        Programma.Avvia()
        Dim Copia As New DataSet
        Dim Anagrafe = Copia.Tables.Add("Anagrafe")
        Anagrafe.Columns.Add("CodiceLavoratore") : Anagrafe.Columns.Add("DataPensione", GetType(Date))
        Anagrafe.Rows.Add("RIPR001", #1/1/2027#)
        Dim Servizi = Copia.Tables.Add("ServiziRuolo")
        Servizi.Columns.Add("CodiceLavoratore") : Servizi.Columns.Add("DataInizio", GetType(Date))
        Servizi.Columns.Add("AnnoClasseStipendio", GetType(Short)) : Servizi.Columns.Add("CodiceMansione", GetType(Short))
        Servizi.Columns.Add("NomeClasseStipendio")
        Servizi.Rows.Add("RIPR001", #1/1/1996#, 9, DBNull.Value, DBNull.Value)
        Dim Quadro As New FrmArchiviSalva With {.DsRipristina = Copia}
        Quadro.Show()
        Try
            Rispondi(DialogResult.OK, Sub() Quadro.CmdRipristina.PerformClick())
            Dim Riga = DsArcPensDip.Tables("Anagrafe").Rows.Find("RIPR001")
            Assert.Equal({"2026", "12"}, {Riga("AnnoCalcoloStipendio"), Riga("MeseCalcoloStipendio")})
            Assert.False(DsArcPensDip.Tables("ServiziRuolo").Select("CodiceLavoratore = 'RIPR001'")(0).IsNull("NomeClasseStipendio"))
        Finally
            DsArcPensDip.RejectChanges()
            Quadro.Close()
        End Try
    End Sub
End Class
