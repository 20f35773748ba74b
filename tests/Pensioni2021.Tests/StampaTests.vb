Imports System.Drawing.Printing
Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

''' <summary>
''' The reports of the Stampa menu, drawn by the program's own PrintPage code into the print
''' preview's pages: the pages are counted, and a page must change with the figures it shows. The
''' menu handlers end in a modal preview, so the tests print the document the handler prepares,
''' after a Calcola for an employee of their own (the grid's many pages with sample rows).
''' </summary>
Public Class StampaTests
    Private Shared ReadOnly Finestre As Pensioni_2021.My.MyProject.MyForms = Pensioni_2021.My.MyProject.Forms

    ''' <summary>The pages the print preview gets from Documento, each as a string of its pixels.</summary>
    Private Shared Function PagineStampate(ByVal Documento As PrintDocument) As String()
        Dim Anteprima As New PreviewPrintController
        Documento.PrintController = Anteprima
        Documento.Print()
        Return Anteprima.GetPreviewPageInfo().Select(Function(P) Pixel(CType(P.Image, Bitmap))).ToArray()
    End Function

    Private Shared Function Pixel(ByVal Immagine As Bitmap) As String
        Dim Testo As New Text.StringBuilder
        For Y = 0 To Immagine.Height - 1 Step 2
            For X = 0 To Immagine.Width - 1 Step 2
                Testo.Append(Immagine.GetPixel(X, Y).ToArgb().ToString("X"))
            Next
        Next
        Return Testo.ToString()
    End Function

    ''' <summary>Fills Tabella with Righe rows: amounts Importo + row, whole numbers and texts the row.</summary>
    Private Shared Sub Riempi(ByVal Tabella As DataTable, ByVal Righe As Integer, ByVal Importo As Decimal)
        Tabella.Clear()
        For R = 1 To Righe
            Dim Riga = Tabella.NewRow()
            For Each Colonna As DataColumn In Tabella.Columns
                If Colonna.ReadOnly OrElse Colonna.Expression <> "" Then Continue For
                Select Case Type.GetTypeCode(Colonna.DataType)
                    Case TypeCode.String : Riga(Colonna) = "V" & R
                    Case TypeCode.DateTime : Riga(Colonna) = DateSerial(1990, 9, 1).AddMonths(R)
                    Case TypeCode.Boolean : Riga(Colonna) = False
                    Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal : Riga(Colonna) = Importo + R
                    Case Else : Riga(Colonna) = R
                End Select
            Next
            Tabella.Rows.Add(Riga)
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The main window loaded as Sub Main shows it (grids bound, sample page set), not waited on.</summary>
    Private Shared Sub Avvia()
        Programma.Avvia()
        ImpostaDocumentoCampione()
        If Not Finestre.MdiFrmBase.Visible Then Finestre.MdiFrmBase.Show()
    End Sub

    ''' <summary>Prints a private report document of Oggetto with its private PrintPage handler.</summary>
    Private Shared Function Stampa(ByVal Oggetto As Object, ByVal Documento As String, ByVal Gestore As String) As String()
        Dim Tipo = Oggetto.GetType()
        Dim Doc = CType(Tipo.GetField(Documento, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Oggetto), PrintDocument)
        Dim Pagina = CType([Delegate].CreateDelegate(GetType(PrintPageEventHandler), Oggetto, Tipo.GetMethod(Gestore, BindingFlags.NonPublic Or BindingFlags.Instance)), PrintPageEventHandler)
        Doc.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        AddHandler Doc.PrintPage, Pagina
        Try
            Return PagineStampate(Doc)
        Finally
            RemoveHandler Doc.PrintPage, Pagina
        End Try
    End Function

    ''' <summary>The teacher of CalcolaTests entered and computed as Calcola (F5) does.</summary>
    Private Shared Sub Calcola()
        Avvia()
        CalcolaTests.LeggeDocente1985()
        Finestre.MdiFrmBase.CalcolaStipPensTFR()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The report prints one page, and that page changes when the computed figure Colonna of the
    ''' first row of Tabella is set to zero (the figure reached the page).
    ''' </summary>
    Private Shared Sub UnaPaginaColDato(ByVal Report As Func(Of String()), ByVal Tabella As DataTable, ByVal Colonna As String)
        Dim Pagine = Report()
        Dim Dato = Tabella.Rows(0)(Colonna)
        Assert.NotEqual(0D, CDec(Dato))
        Tabella.Rows(0)(Colonna) = 0
        Try
            Dim SenzaDato = Report()
            Assert.Single(Pagine)
            Assert.NotEqual(Pagine(0), SenzaDato(0))
        Finally
            Tabella.Rows(0)(Colonna) = Dato
        End Try
    End Sub

    <Fact>
    Public Sub Carriera_StampaLaCarrieraCalcolata()
        Calcola()
        UnaPaginaColDato(Function() Stampa(New ClsStampa With {.GrigliaDati = Finestre.FrmResoconti.GrdCarriera}, "_StampaTabella", "StampaCarriera_StampaPagina"),
                         DsCarriera.Tables("DatiCarriera"), "OreFatte")
    End Sub

    <Fact>
    Public Sub PensioneEBuonuscita_StampaGliImportiCalcolati()
        Calcola()
        UnaPaginaColDato(Function() Stampa(Finestre.MdiFrmBase, "StampaPensioneBuonuscita", "StampaPensioneBuonuscita_StampaPagina"),
                         DsPensione.Tables("Pensione"), "ImpPensioneNetta")
    End Sub

    <Fact>
    Public Sub UtiliPensione_StampaIDatiUtiliCalcolati()
        Calcola()
        Dim Riga = DsCalcoli.Tables("DatiUtiliPensione").Rows(0)
        UnaPaginaColDato(Function() Stampa(New ClsStampa With {.RigaDatiUtiliPensione = Riga, .TabellaDati = DsArcPensDip.Tables("DatiPeriodiPensione").Clone()}, "_StampaTabella", "StampaDatiUtiliPensione_StampaPagina"),
                         DsCalcoli.Tables("DatiUtiliPensione"), "PercentualeContributivo")
    End Sub

    ''' <summary>Every pay item of the month is printed, the professional pay among them.</summary>
    <Fact>
    Public Sub Stipendio_StampaLeVociDelMeseCalcolate()
        Calcola()
        UnaPaginaColDato(Function() Stampa(New ClsStampa With {.TabellaDati = DsCalcoli.Tables("StipendioMese")}, "_StampaTabella", "StampaStipendioMese_StampaPagina"),
                         DsCalcoli.Tables("StipendioMese"), "RetribuzioneProfessionale")
    End Sub

    ''' <summary>
    ''' The grid goes on over further pages from the row where the page before stopped; a second
    ''' print starts again from the first row.
    ''' </summary>
    <Fact>
    Public Sub Griglia_ProsegueSullePagineSeguentiERiparteDallaPrima()
        Avvia()
        Riempi(DsCarriera.Tables("DatiCarriera"), 120, 0)
        Finestre.MdiFrmBase.StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        Dim Prima = PagineStampate(Finestre.MdiFrmBase.StampaTabella)
        Dim Seconda = PagineStampate(Finestre.MdiFrmBase.StampaTabella)
        Assert.True(Prima.Length > 1)
        Assert.Equal(Prima, Seconda)
    End Sub

    <Fact>
    Public Sub FoglioCampione_UnaPagina()
        Programma.Avvia()
        AddHandler DocumentoStampa.PrintPage, AddressOf DocumentoStampa_StampaPagina
        Dim Pagine = PagineStampate(DocumentoStampa)
        RemoveHandler DocumentoStampa.PrintPage, AddressOf DocumentoStampa_StampaPagina
        Assert.Single(Pagine)
        Assert.Matches("[0-9A-E]", Pagine(0))
    End Sub
End Class
