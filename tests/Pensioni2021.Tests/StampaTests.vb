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

    ''' <summary>
    ''' Runs Azione while a timer closes every message box it opens and, once the print preview it
    ''' opens has drawn its pages, takes those pages and closes the preview.
    ''' </summary>
    Private Shared Function Anteprima(ByVal Azione As Action) As Bitmap()
        Dim Pagine() As Bitmap = Nothing
        ConOrologio(Sub()
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Finestra.GetType().Name = "MessageBoxForm" Then Finestra.DialogResult = DialogResult.OK
                    Dim Dialogo = TryCast(Finestra, ClsPrintPreviewDialogSelectPrinter)
                    If Dialogo Is Nothing Then Continue For
                    Dim Info = CType(GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo.PrintPreviewControl), PreviewPageInfo())
                    If Info Is Nothing Then Continue For
                    Pagine = Info.Select(Function(P) New Bitmap(P.Image)).ToArray()
                    Dialogo.Close()
                Next
            End Sub, Azione)
        Return Pagine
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

    ''' <summary>The role services of DOC1985 (24-hour role) as Utili Stipendio prints them, the first made part-time.</summary>
    Private Shared Function ServiziRuoloDaStampare() As DataTable
        Avvia()
        CalcolaTests.LeggeDocente1985()
        Dim Vista As New DataView(DsArcPensDip.Tables("ServiziRuolo")) With {.RowFilter = "CodiceLavoratore = 'DOC1985'"}
        Dim Tabella = Vista.ToTable()
        With Tabella.Rows(0)
            .Item("NomeClasseStipendio") = "C0" : .Item("PosizioneStipendio") = 5
            .Item("OrarioSvolto") = 12 : .Item("OreAggiuntive") = 3
        End With
        Return Tabella
    End Function

    ''' <summary>
    ''' Stampa of Utili Stipendio: each figure of a part-time service stands under its own title
    ''' (titles are on row 1 to 10, the first service on row 12).
    ''' </summary>
    <Fact>
    Public Sub DatiRuolo_OgniValoreSottoIlSuoTitolo()
        Dim Tabella = ServiziRuoloDaStampare()
        Dim Celle(11, Tabella.Rows.Count + 21) As TipoDatiStampa
        Assert.True(StampaCorpoDatiRuolo(Celle, Tabella, 0, Nothing))
        Dim Sotto = Function(Titolo As String) Celle(Enumerable.Range(1, 10).FirstOrDefault(Function(C) Celle(C, C).Testo = Titolo), 12).Testo
        Assert.Equal({"C0", "5", "12", "3", "24"}, {"Classe", "Scatto", "Ore Fatte", "Ore Agg.", "Ore Mansione"}.Select(Sotto))
    End Sub

    ''' <summary>A projection row with an empty class name is laid out whole: every cell is drawn on its row.</summary>
    <Fact>
    Public Sub DatiPrevisioni_CampoVuotoStampato()
        Dim Tabella = ServiziRuoloDaStampare()
        Tabella.Rows(0)("NomeClasseStipendio") = DBNull.Value
        Dim Celle(11, Tabella.Rows.Count + 21) As TipoDatiStampa
        Assert.True(StampaCorpoDatiPrevisioni(Celle, Tabella, 0, Nothing))
        Assert.All(Enumerable.Range(1, 10), Sub(C) Assert.True(Celle(C, 12).Nome > "" AndAlso Celle(C, 12).PosiY = Celle(1, 12).PosiY, "column " & C))
    End Sub

    ''' <summary>Pre-role useful data: the "Rg. Str" column shows the row's structural reasons flag.</summary>
    <Fact>
    Public Sub DatiUtiliPreruolo_RagioniStrutturaliNellaSuaColonna()
        Avvia()
        Dim Tabella = DsCarriera.Tables("DatiUtiliPreruolo")
        Dim Riga = Tabella.NewRow()
        Riga("CodiceDipende") = "PRE0001" : Riga("CodiceAnno") = 1
        Riga("PossessoTitolo") = True : Riga("ValidoCarriera") = False : Riga("RagioniStrutturali") = True
        Tabella.Rows.Add(Riga)
        Try
            Dim Celle(6, 8) As TipoDatiStampa
            Dim Argomenti = New Object() {Celle, New DataView(Tabella) With {.RowFilter = "CodiceDipende = 'PRE0001'"}.ToTable(), 0, 0, 10000, Nothing}
            Dim Metodo = GetType(ClsStampaCorpoReporter).GetMethod("StampaCorpoDatiUtiliPreruolo_StampaPagina", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.True(CBool(Metodo.Invoke(New ClsStampaCorpoReporter, Argomenti)))
            Assert.Equal("Rg. Str", Celle(5, 5).Testo)
            Assert.Equal("SI", Celle(5, 8).Testo)
        Finally
            Tabella.Rows.Remove(Riga)
        End Try
    End Sub

    ''' <summary>
    ''' A grid longer than the print template: the second page goes on from the row after the
    ''' first page's last, and IndiceCor returns each page's last row.
    ''' </summary>
    <Fact>
    Public Sub GrigliaBak_LaPaginaSeguenteProsegue()
        Avvia()
        Dim Carriera = DsCarriera.Tables("DatiCarriera")
        Riempi(Carriera, 10, 0)
        Try
            Dim Griglia = Finestre.FrmResoconti.GrdCarriera
            Dim Prima(5, Griglia.Columns.Count) As TipoDatiStampa
            Dim Seconda(5, Griglia.Columns.Count) As TipoDatiStampa
            Dim Indice = 0
            Assert.True(BakStampaCorpoDatiGriglia(Prima, Griglia, Indice, Nothing))
            Assert.Equal(3, Indice)
            Indice += 1
            Assert.True(BakStampaCorpoDatiGriglia(Seconda, Griglia, Indice, Nothing))
            Assert.Equal(7, Indice)
            Assert.Equal(Griglia.Rows(4).Cells(1).FormattedValue.ToString, Seconda(2, 1).Testo)
        Finally
            Carriera.Clear()
        End Try
    End Sub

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

    ''' <summary>Stampa Tabella of a career with no rows prints the headers' page and ends.</summary>
    <Fact>
    Public Sub Griglia_VuotaStampaUnaPagina()
        Avvia()
        Riempi(DsCarriera.Tables("DatiCarriera"), 0, 0)
        Finestre.MdiFrmBase.StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        Assert.Single(PagineStampate(Finestre.MdiFrmBase.StampaTabella))
    End Sub

    ''' <summary>Tabelle Date Pensione, Stampa: the last page, here the only one, shows its page number.</summary>
    <Fact>
    Public Sub TabelleDatePensione_LUltimaPaginaHaIlNumero()
        Avvia()
        Dim F As New FrmTabelleDatePensione
        F.Show()
        Try
            Dim Anteprima As New PreviewPrintController
            F.StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            F.StampaTabella.PrintController = Anteprima
            F.StampaTabella.Print()
            Dim Pagina = CType(Anteprima.GetPreviewPageInfo().Last().Image, Bitmap)
            Assert.Contains(True, From X In Enumerable.Range(100, 60), Y In Enumerable.Range(20, 12) Select Pagina.GetPixel(X, Y).A > 0 AndAlso Pagina.GetPixel(X, Y).GetBrightness() < 0.5)
        Finally
            F.Close()
        End Try
    End Sub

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

    ''' <summary>
    ''' Stipendi Mensili: the months go on over as many pages as they need, 44 a page, and the print
    ''' ends; a figure among the second page's months reaches that page only. Error boxes are
    ''' closed and a page past the 20th cancels the print, so a broken print fails, not waits.
    ''' </summary>
    <Fact>
    Public Sub StipendiMensili_StampaTuttiIMesiEFinisce()
        Calcola()
        Dim Mesi = DsCalcoli.Tables("ImportiStipendiMensili")
        Dim F As New FrmRiepilogoStipendiMensili
        Dim Conta = 0
        Dim Limite As PrintPageEventHandler = Sub(s, e)
                                                  Conta += 1
                                                  e.Cancel = Conta > 20
                                              End Sub
        AddHandler CType(GetType(FrmRiepilogoStipendiMensili).GetField("StampaTabella", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F), PrintDocument).PrintPage, Limite
        Dim Report As Func(Of String()) = Function()
                                              Dim Pagine() As String = Nothing
                                              Conta = 0
                                              Anteprima(Sub() Pagine = Stampa(F, "StampaTabella", "StampaTabella_PrintPage"))
                                              Return Pagine
                                          End Function
        Dim Prima = Report()
        Assert.Equal(CInt(Math.Ceiling(Mesi.Rows.Count / 44)), Prima.Length)
        Dim Dato = Mesi.Rows(60)("Stipendio")
        Assert.NotEqual(0D, CDec(Dato))
        Mesi.Rows(60)("Stipendio") = 0
        Try
            Dim SenzaDato = Report()
            Assert.Equal(Prima(0), SenzaDato(0))
            Assert.NotEqual(Prima(1), SenzaDato(1))
        Finally
            Mesi.Rows(60)("Stipendio") = Dato
            F.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Stipendi Mensili, Stampa: below the footer's rule (the lowest line longer than the table's, 672
    ''' points against 585) no line of the table is drawn on any page.
    ''' </summary>
    <Fact>
    Public Sub StipendiMensili_RigheSopraIlPiePagina()
        Calcola()
        Dim F As New FrmRiepilogoStipendiMensili
        F.Show()
        Dim Pagine = Anteprima(AddressOf F.CmdStampa.PerformClick)
        F.Close()
        Assert.NotNull(Pagine)
        For Each P In Pagine
            Dim Y = P.Height
            Do
                Y -= 1
                Dim Scuri = Enumerable.Range(0, P.Width).Count(Function(X) P.GetPixel(X, Y).A > 0 AndAlso P.GetPixel(X, Y).GetBrightness() < 0.5)
                If Scuri > 640 Then Exit Do
                Assert.True(Scuri < 580, "table line at " & Y & " under the footer")
            Loop
        Next
    End Sub

    ''' <summary>
    ''' Pensione Importi Annuali, Stampa: the page shows the window's figures (dark text), not only
    ''' its bare background. The button prints its page to the printer, as in the program.
    ''' </summary>
    <Fact>
    Public Sub ImportiAnnuali_LaPaginaMostraLaFinestra()
        Calcola()
        Dim F As New FrmPensioneIndpdap
        F.Show()
        Application.DoEvents()
        Try
            F.CmdStampa.PerformClick()
            Dim Documento = CType(GetType(FrmPensioneIndpdap).GetProperty("mPrintDocument", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F), PrintDocument)
            Dim Controllo As New PreviewPrintController
            Documento.PrintController = Controllo
            Documento.Print()
            Dim Pagina = CType(Controllo.GetPreviewPageInfo().Single().Image, Bitmap)
            Dim Scuri = 0
            For Y = 0 To Pagina.Height - 1 Step 2
                For X = 0 To Pagina.Width - 1 Step 2
                    If Pagina.GetPixel(X, Y).A > 0 AndAlso Pagina.GetPixel(X, Y).GetBrightness() < 0.3 Then Scuri += 1
                Next
            Next
            Assert.True(Scuri > 200, Scuri & " dark points")
        Finally
            F.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Riepilogo Pensione, Stipendio Medio tab, Stampa Tabella: the print button of the preview prints
    ''' the document once more, and those pages are the average salary grid the preview showed.
    ''' </summary>
    <Fact>
    Public Sub RiepilogoPensione_StampaTabellaStipendioMedioStampaLaSuaGriglia()
        Calcola()
        Dim F As New FrmRiepilogoPensione
        F.Show()
        F.TabPensione.SelectedTab = F.TbStipendioMedio
        Application.DoEvents()
        Try
            Dim Pagine = Anteprima(AddressOf F.CmdStampaMedia_tabella.PerformClick)
            Assert.NotNull(Pagine)
            Assert.Equal(PagineStampate(F.StampaTabella), Pagine.Select(Function(P) Pixel(P)).ToArray())
        Finally
            F.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Riepilogo Pensione, Montante tab, Stampa Tabella: the landscape page the button prints is
    ''' wider than high and holds the grid's last column (its first figure reaches the page).
    ''' </summary>
    <Fact>
    Public Sub RiepilogoPensione_StampaTabellaOrizzontaleConLUltimaColonna()
        Calcola()
        Dim F As New FrmRiepilogoPensione
        F.Show()
        F.TabPensione.SelectedTab = F.TbMontanteContributivo
        Application.DoEvents()
        Dim Riga = DsPensione.MontanteContributivo.Rows(0)
        Dim Dato = Riga("MontanteCompRivalutato")
        Try
            Dim Pagina = Anteprima(AddressOf F.CmdStampaMontanteContributivo_tabella.PerformClick)(0)
            Assert.True(Pagina.Width > Pagina.Height, Pagina.Size.ToString())
            Assert.NotEqual(0D, CDec(Dato))
            Riga("MontanteCompRivalutato") = 0
            Assert.NotEqual(Pixel(Pagina), PagineStampate(F.StampaTabella)(0))
        Finally
            Riga("MontanteCompRivalutato") = Dato
            F.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Riepilogo Stipendi, Stampa Tabella twice, the preview closed in between without printing:
    ''' the form's one document gives the second preview pages too.
    ''' </summary>
    <Fact>
    Public Sub RiepilogoStipendi_StampaTabellaDueVolteHaPagine()
        Calcola()
        Dim F As New FrmRiepilogoStipendi
        F.Show()
        Try
            Assert.NotEmpty(Anteprima(AddressOf F.CmdStampaTabella.PerformClick))
            Assert.NotEmpty(Anteprima(AddressOf F.CmdStampaTabella.PerformClick))
        Finally
            F.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Riepilogo Stipendi, Stampa Tabella: the header row's borders stand where the first row's do,
    ''' so each header has its column's left edge and width.
    ''' </summary>
    <Fact>
    Public Sub RiepilogoStipendi_StampaTabellaIntestazioniSopraLeColonne()
        Calcola()
        Dim F As New FrmRiepilogoStipendi
        F.Show()
        Try
            Dim Pagina = Anteprima(AddressOf F.CmdStampaTabella.PerformClick)(0)
            Dim Griglia = F.GrdRiepilogoStipendi
            Dim Bordi = Function(Y As Integer) Enumerable.Range(0, Pagina.Width).Where(Function(X) Pagina.GetPixel(X, Y).ToArgb() = Griglia.GridColor.ToArgb()).ToArray()
            Dim Alto = F.StampaTabella.DefaultPageSettings.Margins.Top + 1
            Assert.Equal(Bordi(Alto + Griglia.ColumnHeadersHeight), Bordi(Alto))
        Finally
            F.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Ricostruzione Carriera, Stampa Tabella: the table prints landscape, and the sample page that
    ''' the next reports take keeps its portrait orientation and margins.
    ''' </summary>
    <Fact>
    Public Sub RicostruzioneCarriera_StampaTabellaLasciaIlFoglioCampione()
        Calcola()
        Dim Margini = DocumentoCampione.DefaultPageSettings.Margins.Clone()
        Dim F As New FrmImmissioneRuolo
        Try
            Assert.NotNull(Anteprima(Sub()
                                         F.Show()
                                         F.CmdStampaTabella.PerformClick()
                                     End Sub))
            Assert.True(F.StampaTabella.DefaultPageSettings.Landscape)
        Finally
            F.Close()
        End Try
        Assert.False(DocumentoCampione.DefaultPageSettings.Landscape)
        Assert.Equal(Margini, DocumentoCampione.DefaultPageSettings.Margins)
    End Sub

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

    ''' <summary>
    ''' File > Imposta Pagina, Printer..., OK: the left margin typed in the dialog becomes the
    ''' sample page's. A timer works the dialog and its printer window as a user does.
    ''' </summary>
    <Fact>
    Public Sub ImpostaPagina_DopoStampanteTieneIlMargineScelto()
        Avvia()
        Dim Dialogo = Finestre.MdiFrmBase.PgImpostaPagina
        Dim Copia = DocumentoCampione.DefaultPageSettings.Clone()
        Dim Campo = Function(Nome As String) CType(GetType(PageSetupDialog).GetField(Nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo), Control)
        Dim Passo = 0
        Try
            ConOrologio(Sub()
                    Dim Finestra = CType(GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo), Form)
                    Dim Stampanti = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(S) S.GetType().Name = "PrinterForm")
                    If Stampanti IsNot Nothing Then
                        Stampanti.DialogResult = DialogResult.OK
                        Passo = 2
                    ElseIf Finestra IsNot Nothing AndAlso Finestra.Visible AndAlso Passo = 0 Then
                        Passo = 1
                        Finestra.BeginInvoke(New MethodInvoker(AddressOf CType(Campo("button_printer"), Button).PerformClick))
                    ElseIf Finestra IsNot Nothing AndAlso Finestra.Visible AndAlso Passo = 2 Then
                        Passo = 3
                        Campo("textbox_left").Text = "20"
                        CType(Campo("button_ok"), Button).PerformClick()
                    End If
                End Sub, AddressOf Finestre.MdiFrmBase.MnuImpostaPagina.PerformClick)
            Assert.Equal(3, Passo)
            Assert.NotEqual(Copia.Margins.Left, Dialogo.PageSettings.Margins.Left)
            Assert.Equal(Dialogo.PageSettings.Margins.Left, DocumentoCampione.DefaultPageSettings.Margins.Left)
        Finally
            DocumentoCampione.DefaultPageSettings = Copia
        End Try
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
