Imports Pensioni_2021
Imports Xunit

Partial Public Class InquadramentiTests

    ''' <summary>
    ''' Ricostruzione Carriera's Inserisci over a stored career whose first row another workstation
    ''' has already removed: the deletion fails, and the save stops without writing the new rows.
    ''' </summary>
    <Fact>
    Public Sub RicostruzioneCarrieraInserisciSiFermaSeLaCancellazioneFallisce()
        Dipendente(DateSerial(1985, 9, 1), 2)
        VbAvvioPensione.DatiAnagrafe.CodiceDipende = "RUOLO30"
        Dim Filtro = "CodiceLavoratore = 'RUOLO30'"
        Dim Altra As New DataSet
        Using F As New FrmImmissioneRuolo
            Try
                ' The employee is stored first, in the program's tables and in the archive.
                CalcolaTests.Inserisci("RUOLO30", DateSerial(1960, 3, 15), "F", 2, DateSerial(1985, 9, 1), DateSerial(2025, 9, 1), New Object()() {})
                VbAvvioPensione.DaAnagrafe.Fill(Altra, "Anagrafe")
                Altra.Tables("Anagrafe").ImportRow(VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find("RUOLO30"))
                Altra.Tables("Anagrafe").Rows.Find("RUOLO30").SetAdded()
                VbAvvioPensione.DaAnagrafe.Update(Altra, "Anagrafe")
                Programma.Rispondi(DialogResult.OK, AddressOf F.Show)
                Programma.Rispondi(DialogResult.Yes, AddressOf F.CmdInserisci.PerformClick)
                VbAvvioPensione.DaServiziRuolo.Fill(Altra, "ServiziRuolo")
                Dim Salvate = Altra.Tables("ServiziRuolo").Select(Filtro, "DataInizio")
                Salvate(0).Delete()
                VbAvvioPensione.DaServiziRuolo.Update(Altra, "ServiziRuolo")
                Programma.Rispondi(DialogResult.Yes, AddressOf F.CmdInserisci.PerformClick)
                Altra.Clear()
                VbAvvioPensione.DaServiziRuolo.Fill(Altra, "ServiziRuolo")
                Assert.Equal(Salvate.Length - 1, Altra.Tables("ServiziRuolo").Select(Filtro).Length)
                ' Inserisci again: the new rows fail to go out too, and stay pending rather than shown as saved.
                Programma.Rispondi(DialogResult.OK, AddressOf F.CmdInserisci.PerformClick)
                Assert.Equal(New DataRowState() {DataRowState.Added}, VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(Filtro).Select(Function(R) R.RowState).Distinct().ToArray())
            Finally
                ' The employee leaves the archive and the program's tables.
                Altra.Clear()
                VbAvvioPensione.DaServiziRuolo.Fill(Altra, "ServiziRuolo")
                VbAvvioPensione.DaAnagrafe.Fill(Altra, "Anagrafe")
                For Each Tabella As String In {"ServiziRuolo", "Anagrafe"}
                    For Each R In Altra.Tables(Tabella).Select(Filtro) : R.Delete() : Next
                    For Each R In VbAvvioPensione.DsArcPensDip.Tables(Tabella).Select(Filtro, "", DataViewRowState.CurrentRows Or DataViewRowState.Deleted)
                        If R.RowState <> DataRowState.Deleted Then R.Delete()
                        If R.RowState <> DataRowState.Detached Then R.AcceptChanges()
                    Next
                Next
                VbAvvioPensione.DaServiziRuolo.Update(Altra, "ServiziRuolo")
                VbAvvioPensione.DaAnagrafe.Update(Altra, "Anagrafe")
            End Try
        End Using
    End Sub
End Class
