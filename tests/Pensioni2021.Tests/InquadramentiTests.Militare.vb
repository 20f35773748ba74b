Imports Pensioni_2021
Imports Xunit

Partial Public Class InquadramentiTests

    ''' <summary>Job 34 (issue 35): an employee read from the archive with 6 months of military service; Ricostruzione Carriera shows them in its Servizio Militare boxes.</summary>
    <Fact>
    Public Sub RicostruzioneCarriera_MostraIlServizioMilitareLetto()
        Programma.Avvia()
        CalcolaTests.Inserisci("MIL1990", #5/1/1965#, "M", 5, #9/1/1990#, #9/1/2030#, {New Object() {#9/1/1990#, 101, 0, 24}})
        VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find("MIL1990")("MesiMilitare") = 6
        VBLeggeArchivi.LeggeDipende("MIL1990")
        Using F As New FrmImmissioneRuolo
            Programma.Rispondi(DialogResult.OK, AddressOf F.Show)
            Assert.Equal({"0", "6", "0"}, {F.TxtAnniMilitare.Text, F.TxtMesiMilitare.Text, F.TxtGiorniMIlitare.Text})
        End Using
    End Sub
End Class
