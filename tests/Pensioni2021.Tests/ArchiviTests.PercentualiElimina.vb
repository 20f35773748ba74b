Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Xunit

Partial Public Class ArchiviTests
    ''' <summary>Percentuali Contributivo: a row deleted in the table and saved is gone from the archive, with no error.</summary>
    <Fact>
    Public Sub PercentualiContributivoSalvaCancellaLaRiga()
        Programma.Avvia()
        Dim Quadro As New FrmPercentualiContributivo
        Quadro.Show()
        Dim Tabella = DsStipendi.Tables("PercentualePensioneContributivo")
        Dim Riga = Tabella.Rows(Tabella.Rows.Count - 1)
        Dim Valori = Riga.ItemArray
        Riga.Delete()
        Try
            Assert.Equal("", Programma.Rispondi(DialogResult.OK, AddressOf Quadro.CmdSalva.PerformClick))
            Dim Ricarica As New DataSet
            DaPercentualePensioneContributivo.Fill(Ricarica, "PercentualePensioneContributivo")
            Assert.Null(Ricarica.Tables(0).Rows.Find(New Object() {Valori(0), Valori(1)}))
        Finally
            If Tabella.Rows.Find(New Object() {Valori(0), Valori(1)}) Is Nothing Then Tabella.Rows.Add(Valori)
            Programma.Rispondi(DialogResult.OK, AddressOf Quadro.CmdSalva.PerformClick)
            Quadro.Close()
        End Try
    End Sub
End Class
