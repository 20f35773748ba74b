Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Xunit

Partial Public Class ArchiviTests

    ''' <summary>
    ''' Tabelle Stipendi opens on Stipendi at 1/1/1980: one grid row per seniority year, every level
    ''' of that year in its own column.
    ''' </summary>
    <Fact>
    Public Sub TabelleStipendiUnaRigaPerAnnoDellaDataScelta()
        Programma.Avvia()
        Dim Archivi As New FrmArchiviStipendi
        Archivi.Show()
        Try
            Dim Griglia = CType(Archivi.GrdImporti.DataSource, DataTable).Rows.Cast(Of DataRow)()
            Assert.Equal({0, 3, 8, 14, 20, 28, 35, 40}, Griglia.Select(Function(r) CInt(r("Anno"))).ToArray())
            Assert.Equal({4760000D, 5894000D}, {CDec(Griglia(0)("20")), CDec(Griglia(1)("30"))})
        Finally
            Archivi.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Modifica Stipendi's Elimina deletes the row chosen in the grid; once every row of the date is
    ''' gone, Elimina does nothing.
    ''' </summary>
    <Fact>
    Public Sub ModificaStipendiEliminaLaRigaScelta()
        Programma.Avvia()
        Dim Modifica As New FrmModificaStipendi
        Modifica.Show()
        Dim Griglia = Modifica.GrdVariaImporti
        Dim Vista = CType(Griglia.DataSource, DataView)
        Try
            Dim Scelta = Vista(2).Row
            Griglia.CurrentCell = Griglia.Rows(2).Cells("Importo")
            Modifica.CmdElimina.PerformClick()
            Assert.Equal(DataRowState.Deleted, Scelta.RowState)
            Assert.Equal(DataRowState.Unchanged, Vista(0).Row.RowState)
            For i = 1 To 63
                Griglia.CurrentCell = Griglia.Rows(0).Cells("Importo")
                Modifica.CmdElimina.PerformClick()
            Next
            Assert.Equal(0, Vista.Count)
            Modifica.CmdElimina.PerformClick()
        Finally
            DsStipendi.Tables("Stipendi").RejectChanges()
            Modifica.Close()
        End Try
    End Sub
End Class
