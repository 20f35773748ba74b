Imports System.Drawing.Printing
Imports Pensioni_2021
Imports Xunit

Partial Public Class StampaTests
    ''' <summary>
    ''' Ricostruzione Carriera, Stampa Tabella on the small paper Imposta Pagina set (Envelope
    ''' Monarch): the career's rows go on to a second page.
    ''' </summary>
    <Fact>
    Public Sub RicostruzioneCarriera_StampaTabellaSuFoglioPiccoloProsegue()
        Calcola()
        Dim Copia = DocumentoCampione.DefaultPageSettings.Clone()
        DocumentoCampione.DefaultPageSettings.PaperSize = New PaperSize("Envelope Monarch", 387, 750)
        Dim F As New FrmImmissioneRuolo
        Try
            Dim Pagine = Anteprima(Sub()
                                       F.Show()
                                       F.CmdStampaTabella.PerformClick()
                                   End Sub)
            Assert.True(Pagine.Length > 1, Pagine.Length & " pages for " & F.GrdDipende.Rows.Count & " rows")
        Finally
            F.Close()
            DocumentoCampione.DefaultPageSettings = Copia
        End Try
    End Sub
End Class
