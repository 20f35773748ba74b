Imports System.Drawing.Printing
Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

Partial Public Class StampaTests

    ''' <summary>
    ''' The main window's own career page: the computed career reaches the page, and the notes are
    ''' laid out with no error box.
    ''' </summary>
    <Fact>
    Public Sub CarrieraDellaFinestra_StampaLaCarrieraCalcolataSenzaErrori()
        Calcola()
        Dim Messaggi = ""
        UnaPaginaColDato(Function()
                             Dim Pagine() As String = Nothing
                             Messaggi &= Rispondi(DialogResult.OK, Sub() Pagine = Stampa(Finestre.MdiFrmBase, "StampaCarriera", "BakStampaCarriera_StampaPagina"))
                             Return Pagine
                         End Function, DsCarriera.Tables("DatiCarriera"), "OreFatte")
        Assert.Equal("", Messaggi)
    End Sub

    ''' <summary>
    ''' The main window's own career page: the explanation under the title ("Forniti") is not
    ''' written inside the title's filled box, so the middle third of that box holds only its fill.
    ''' </summary>
    <Fact>
    Public Sub CarrieraDellaFinestra_SpiegazioneFuoriDalRiquadroDelTitolo()
        Calcola()
        Dim Documento = CType(GetType(MdiFrmBase).GetField("StampaCarriera", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Finestre.MdiFrmBase), PrintDocument)
        Dim Pagina = CType([Delegate].CreateDelegate(GetType(PrintPageEventHandler), Finestre.MdiFrmBase, GetType(MdiFrmBase).GetMethod("BakStampaCarriera_StampaPagina", BindingFlags.NonPublic Or BindingFlags.Instance)), PrintPageEventHandler)
        Dim Controllo As New PreviewPrintController
        Documento.PrintController = Controllo
        AddHandler Documento.PrintPage, Pagina
        Try
            Rispondi(DialogResult.OK, AddressOf Documento.Print)
        Finally
            RemoveHandler Documento.PrintPage, Pagina
        End Try
        Dim P = CType(Controllo.GetPreviewPageInfo()(0).Image, Bitmap)
        Dim Fondo = Color.Bisque.ToArgb()
        Dim Riquadro = (From Y In Enumerable.Range(0, P.Height \ 4), X In Enumerable.Range(0, P.Width)
                        Where P.GetPixel(X, Y).ToArgb() = Fondo Select New Point(X, Y)).ToList()
        Dim Alto = Riquadro.Min(Function(Q) Q.Y), Basso = Riquadro.Max(Function(Q) Q.Y)
        Dim Sinistra = Riquadro.Min(Function(Q) Q.X), Terzo = (Riquadro.Max(Function(Q) Q.X) - Sinistra) \ 3
        Dim Scuri = From Y In Enumerable.Range(Alto, Basso - Alto + 1), X In Enumerable.Range(Sinistra + Terzo, Terzo)
                    Where P.GetPixel(X, Y).GetBrightness() < 0.5
        Assert.Empty(Scuri)
    End Sub
End Class
