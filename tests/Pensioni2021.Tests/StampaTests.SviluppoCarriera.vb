Imports Pensioni_2021
Imports Xunit

Partial Public Class StampaTests
    ''' <summary>
    ''' Ricostruzione Carriera, Stampa, with a career of 40 rows: on the third page no line of the
    ''' career table is drawn below the footer's rule (the lowest line as wide as the page's rules).
    ''' </summary>
    <Fact>
    Public Sub RicostruzioneCarriera_SviluppoSopraIlPiePagina()
        Calcola()
        Dim F As New FrmImmissioneRuolo
        Dim Carriera = DsCarriera.Tables("CarrieraRuolo")
        Dim Pagine() As Bitmap
        Try
            Pagine = Anteprima(Sub()
                                   F.Show()
                                   Riempi(Carriera, 40, 0)
                                   F.CmdStampa.PerformClick()
                               End Sub)
        Finally
            F.Close()
            Carriera.Clear()
        End Try
        Dim P = Pagine(2)
        Dim Y = P.Height
        Do
            Y -= 1
            Dim Scuri = Enumerable.Range(0, P.Width).Count(Function(X) P.GetPixel(X, Y).A > 0 AndAlso P.GetPixel(X, Y).GetBrightness() < 0.5)
            If Scuri > 640 Then Exit Do
            Assert.True(Scuri < 300, "table line at " & Y & " under the footer")
        Loop
    End Sub
End Class
