Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Xunit

Partial Public Class ArchiviTests

    ''' <summary>
    ''' Modifica Stipendi when the salary archive's file is gone from its folder: the failed date
    ''' query is shown and the form opens with no date, instead of converting an empty date.
    ''' </summary>
    <Fact>
    Public Sub ModificaStipendiSenzaArchivioMostraLErrore()
        Programma.Avvia()
        Dim Stringa = CnStipendi.ConnectionString
        CnStipendi.ConnectionString = Stringa.Replace(CnStipendi.DataSource, IO.Path.Combine(CartellaTest, "Assente.mdb"))
        Dim Modifica As New FrmModificaStipendi
        Try
            Assert.Contains("Errore in lettura date", Programma.Rispondi(DialogResult.OK, AddressOf Modifica.Show))
            Assert.Equal("", Modifica.DbcDate.Text)
        Finally
            CnStipendi.ConnectionString = Stringa
            Modifica.Close()
        End Try
    End Sub
End Class
