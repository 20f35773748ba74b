' Builds and previews a three-page printed report of one person's career reconstruction. Assigning
' Nometabella is the only entry point: its setter calls StampaTab, which copies printer and page
' settings from the shared DocumentoCampione, attaches the PrintPage handler and opens the preview
' dialog. On each call the handler uses a Static page counter to pick the page. It has a header
' routine and one body routine fill arrays of TipoDatiStampa descriptors (text, font, box,
' position), then passes every named descriptor to StampaTestoCor to draw. Page 1 lists pre-role
' records, page 2 the seniority calculation, and page 3 the career-development rows taken from
' TabellaDati.
Imports System.Drawing.Printing
Imports System.Drawing
Public Class ClsStampaRicostruzione

    ''' <summary>
    ''' Sentinel date: the code treats any date not later than DataErrata as unset. For example, the
    ''' immission dates on page 1 print as empty and the page-1 reference date falls back to the
    ''' role-confirmation date. It starts from the shared DataErrataP.
    ''' </summary>
    Friend DataErrata As Date = DataErrataP
    ''' <summary>
    ''' One PrintDocument serves every page. Its PrintPage event is wired in StampaTab, and its page
    ''' settings are refreshed from DocumentoCampione at the start of each page.
    ''' </summary>
    Private StampaTabella As New PrintDocument
    ''' <summary>
    ''' Source rows for page 3, read as DatiCarriera in StampaCorpoRicostruzione_SviluppoCarriera.
    ''' When the pages are rendered it must already carry the columns DataCorrente,
    ''' C_NomeMotivazione, NomeClasseStip, ScattoStip, AnniGiuridici, MesiGiuridici, AnniEconomici
    ''' and MesiEconomici.
    ''' </summary>
    Friend TabellaDati As New DataTable
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog

    Private _Nometabella As String
    ''' <summary>
    ''' Person whose C_Carriera values fill the bodies of all three pages. Assign it before
    ''' Nometabella, because the setter opens the preview at once. The page headers read the shared
    ''' DatiAnagrafe instead.
    ''' </summary>
    Friend Carriera As ClsAnagrafe
    ''' <summary>
    ''' Fonts and the pen are created once per instance and shared by every descriptor. Descriptors
    ''' store references to them, so they have to remain usable for as long as pages are being
    ''' drawn.
    ''' </summary>
    Private Font8 As New Font("Arial", 8, FontStyle.Regular)
    Private Font9 As New Font("Arial", 9, FontStyle.Regular)
    Private Font9B As New Font("Arial", 9, FontStyle.Bold)
    Private Font9I As New Font("Arial", 9, FontStyle.Italic)
    Private Font14 As New Font("Arial", 14, FontStyle.Regular)
    Private Font14I As New Font("Arial", 14, FontStyle.Italic)
    Private Font14BI As New Font("Arial", 14, FontStyle.Italic Or FontStyle.Bold)
    Private PennaCor As New Pen(Color.Black, 0.05)
    ''' <summary>
    ''' These are the line heights of the 8 and 9 point fonts, taken when the instance is built, and
    ''' they serve as the vertical units. B in the body routines is Altezza8, and the header grid is
    ''' spaced by Altezza9.
    ''' </summary>
    Private Altezza8 As Integer = Font8.Height
    Private Altezza9 As Integer = Font9.Height
    ''' <summary>
    ''' Prefix placed before an exception message when StampaTab stores it in DatoErrore.
    ''' </summary>
    Private _DatoErrore As String = "Stampa Ricostruzione: "
    ''' <summary>
    ''' True only when StampaTab got through showing the preview without an exception. It does not
    ''' tell whether the pages were actually sent to a printer.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    ''' <summary>
    ''' Write-only trigger: setting it stores the name and immediately runs StampaTab, so Carriera
    ''' and TabellaDati must be filled first. Only "StampaRicostruzioneCarriera" is accepted; any
    ''' other value sets DatoErrore and leaves StampaEffettuata False.
    ''' </summary>
    Friend WriteOnly Property Nometabella() As String
        Set(ByVal Value As String)
            _Nometabella = Value
            StampaEffettuata = StampaTab()
        End Set
    End Property
    Friend ValoreErrato As Integer = -1000
    ''' <summary>
    ''' Holds the last error text written by StampaTab. A later successful call does not clear it.
    ''' </summary>
    Friend DatoErrore As String = ""

    ''' <summary>
    ''' Prepares StampaTabella and shows the preview. Returns False, with DatoErrore filled, for an
    ''' unknown report name or any exception. Otherwise returns True once the modal dialog has
    ''' closed.
    ''' </summary>
    Private Function StampaTab() As Boolean
        Try
            With StampaTabella
                ' Printer and page settings are copied from the shared DocumentoCampione, so this
                ' report uses the printer, paper and margins chosen there.
                .PrinterSettings = DocumentoCampione.PrinterSettings
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings

                Select Case _Nometabella
                    Case "StampaRicostruzioneCarriera"
                        ' The document name (surname, name and a fixed title) is the job name that
                        ' the print system and the preview show.
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Stampa Ricostruzione Carriera"
                        ' The renderer is registered before the document is handed to the dialog,
                        ' so the first page request already reaches it.
                        AddHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                    Case Else
                        DatoErrore = "NomeTabella errata"
                        Return False
                End Select
            End With
            ' The dialog receives the configured document. ShowDialog is modal, so the function
            ' reaches its Return only after the preview is closed.
            frmAnteprima.Document = StampaTabella
            frmAnteprima.ShowDialog()
        Catch ex As Exception
            DatoErrore = _DatoErrore & ex.Message
            Return False

        End Try
        Return True

    End Function

    ''' <summary>
    ''' PrintPage handler that renders one of three pages per call, chosen by the Static counter
    ''' Giro, which keeps its value between calls and between jobs. Each page fills the header array
    ''' DatiStampaSviluppoCarriera, the rule array DatiStampaLinee and the body array
    ''' DatiStampaCalcoloRic. It then draws them in that order, writes "Pagina n." and sets
    ''' HasMorePages, so the print system calls again until page 3 is done and Giro is back at 1.
    ''' </summary>
    Private Sub StampaRicostruzioneCarriera_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim DatiStampaSviluppoCarriera() As TipoDatiStampa
        Dim Testo As String

        Try
            ' Static: it is initialised once and kept across calls, so the second call draws page
            ' 2. The guard on the next line brings any value above 3 back to 1.
            Static Giro As Integer = 1

            If Giro > 3 Then Giro = 1

            Dim Th As Integer
            Dim ThF As Integer
            Dim Tv As Integer
            Dim TvF As Integer
            Th = FoglioStampa.MargineSinistro
            ThF = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            Tv = FoglioStampa.MargineSuperiore
            TvF = FoglioStampa.MargineInferiore

            ' Page settings are re-applied from DocumentoCampione on every page, keeping each page
            ' on the template's paper and margins.
            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ' Local descriptor arrays. DatiStampaCalcoloRic is re-sized for page 1 below, and on
            ' pages 2 and 3 it is replaced by the body routines, which receive it ByRef.
            Dim DatiStampaInizio(0 To 7) As TipoDatiStampa
            Dim DatiStampaLinee(0 To 2) As TipoDatiStampa
            Dim DatiStampaCalcoloRic(0 To 2, 0 To 2) As TipoDatiStampa
            ' Body area: it starts 180 units below PosiYIn, at the same Y as the second rule drawn
            ' below, and ends 10 above PosiYFin at the third rule. The body routines stop adding
            ' rows once they pass YFOltre.
            Dim YOltre As Integer = FoglioStampa.PosiYIn + 180
            Dim YFOltre As Integer = FoglioStampa.PosiYFin - 10
            ' These default sizes give the body array a shape before a case runs; page 1 overrides
            ' them below.
            Dim NumeroDiVociMadre As Integer = 2
            Dim NumeroSecondaVoce As Integer = 1
            Dim NumeroTerzaVoce As Integer = 0

            Select Case Giro

                Case 1

                    ReDim DatiStampaSviluppoCarriera(0 To 20)
                    Dim TabellaDatiUtilixqqq As New DataTable
                    ' The reference date is the reconstruction date. If that date is not later
                    ' than DataErrata (unset), the role-confirmation date is used instead.
                    Dim DataDaConsiderare As Date = DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione
                    If DataDaConsiderare <= DataErrata Then DataDaConsiderare = DatiAnagrafe.C_Carriera.DataConfermainruolo
                    Dim AnniSColArr As Integer
                    Dim DatastampaArr As Date
                    Dim DataFineArr As Date
                    Dim MeseARR As Integer
                    Dim AnnoScolaRRx As String = ""

                    AnniSColArr = TrovaAnnoPerData(DataDaConsiderare, DatastampaArr, DataFineArr, MeseARR, AnnoScolaRRx)
                    With DsCarriera.DatiUtiliPreruolo.DefaultView
                        ' Selects this person's pre-role rows that start before the reference
                        ' date. Single quotes in the code are doubled so the value stays one
                        ' string literal. The date is written as #M/dd/yyyy# with the invariant
                        ' culture, because DataView filter expressions read # literals in that
                        ' month-first order on any locale; 5 March 2010 becomes #3/05/2010#.
                        .RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende.Replace("'", "''") & "' and   C_DataInizio < #" & DataDaConsiderare.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                    End With
                    ' ToTable copies the filtered rows into a new table, so the C_Mesi and
                    ' C_giorni values written later on page 1 go into the copy, not into
                    ' DsCarriera.
                    TabellaDatiUtilixqqq = DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable
                    NumeroDiVociMadre = 5
                    ' The second dimension must hold every body row. The body routine puts the
                    ' title at row 1 and the five column headers at rows 2 to 6, starts data at
                    ' row 8, and puts the closing lines one row past the last data row. With 3
                    ' rows the data use rows 8 to 10 and the summary row is 11, which is exactly
                    ' Rows.Count + 8.
                    NumeroSecondaVoce = TabellaDatiUtilixqqq.Rows.Count + 8
                    ' First dimension 0 to 5 matches the five table columns, which are indexed
                    ' from 1.
                    ReDim DatiStampaCalcoloRic(0 To NumeroDiVociMadre, 0 To NumeroSecondaVoce)
                    ' The header array is passed ByVal, but an array is a reference type, so the
                    ' descriptors filled inside the routine are the same ones drawn below.
                    StampaInizioReportPagina1(DatiStampaSviluppoCarriera, "  Ricostruzione Carriera ", "", e)

                    ' Three horizontal rules: one under the header area, one at the top of the
                    ' body (the same Y as YOltre) and one just above the bottom limit. StampaLinea
                    ' gives each entry its position, which is later read back as PosiY.
                    StampaLinea(DatiStampaLinee(0), FoglioStampa.PosiYIn + 55)
                    StampaLinea(DatiStampaLinee(1), FoglioStampa.PosiYIn + 180)
                    StampaLinea(DatiStampaLinee(2), FoglioStampa.PosiYFin - 10)

                    Dim RigheAD As Integer
                    RigheAD = (DatiStampaLinee(2).PosiY - DatiStampaLinee(1).PosiY) / Altezza9
                    Try
                        ' If the body routine reports failure, the handler leaves before drawing
                        ' any descriptor and without advancing Giro. HasMorePages is left unset,
                        ' and it is False unless set, so the job stops here and the next job
                        ' starts again from page 1.
                        If Not StampaCorpoRicostruzione_DatiUtiliCompleti(DatiStampaCalcoloRic, TabellaDatiUtilixqqq, NumeroTerzaVoce, YOltre, YFOltre, e) Then Exit Sub

                    Catch ex As Exception
                        ' If the body throws, ShowError is called and the page still goes on to
                        ' the drawing stage with whatever descriptors were filled.
                        ShowError()
                    End Try

                Case 2

                    Try
                        'Carico la tabella con i dati necessari per lo Sviluppo della carriera
                        ReDim DatiStampaSviluppoCarriera(0 To 15)
                        Dim TabellaDatiUtilixqqq As New DataTable
                        ' Page 2 only narrows the shared DsCarriera view to this person. The body
                        ' routine takes its figures from Carriera.C_Carriera.
                        DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende.Replace("'", "''") & "'"
                        TabellaDatiUtilixqqq = TabellaDati
                        StampaInizioReportPagina2(DatiStampaSviluppoCarriera, "  Ricostruzione Carriera", "", e)

                        StampaLinea(DatiStampaLinee(0), FoglioStampa.PosiYIn + 55)
                        StampaLinea(DatiStampaLinee(1), FoglioStampa.PosiYIn + 180)
                        StampaLinea(DatiStampaLinee(2), FoglioStampa.PosiYFin - 10)

                        Dim RigheAD As Integer
                        RigheAD = (DatiStampaLinee(2).PosiY - DatiStampaLinee(1).PosiY) / Altezza9
                        ' DatiStampaCalcoloRic is passed ByRef because the routine re-dimensions
                        ' it. The new array it builds is the one the drawing loop below walks.
                        StampaCorpoRicostruzione_CalcoloRicostruzione(DatiStampaCalcoloRic, TabellaDatiUtilixqqq, NumeroTerzaVoce, YOltre, YFOltre)

                    Catch ex As Exception
                        ' Errors on pages 2 and 3 are reported through MostraErrore (naming the
                        ' page) and through ShowError. The page is still drawn, numbered and
                        ' followed by the next one.
                        MostraErrore(ex, "Pagina2", "")
                        ShowError()
                    End Try
                Case 3
                    Try
                        'Carico la tabella con i dati necessari per lo Sviluppo della carriera
                        ReDim DatiStampaSviluppoCarriera(0 To 15)
                        Dim TabellaDatiUtilixqqq As New DataTable
                        DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende.Replace("'", "''") & "'"
                        TabellaDatiUtilixqqq = DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable
                        StampaInizioReportPagina2(DatiStampaSviluppoCarriera, " Ricostruzione Carriera", "", e)

                        StampaLinea(DatiStampaLinee(0), FoglioStampa.PosiYIn + 55)
                        StampaLinea(DatiStampaLinee(1), FoglioStampa.PosiYIn + 180)
                        StampaLinea(DatiStampaLinee(2), FoglioStampa.PosiYFin - 10)

                        Dim RigheAD As Integer
                        RigheAD = (DatiStampaLinee(2).PosiY - DatiStampaLinee(1).PosiY) / Altezza9
                        ' Page 3 rows come from the TabellaDati field set by the caller. The
                        ' routine replaces DatiStampaCalcoloRic with an array sized to those rows.
                        StampaCorpoRicostruzione_SviluppoCarriera(DatiStampaCalcoloRic, TabellaDati, NumeroTerzaVoce, YOltre, YFOltre, e)

                    Catch ex As Exception
                        MostraErrore(ex, "Pagina3", "")
                        ShowError()
                    End Try
                Case Else

                    ' Any counter value outside 1 to 3 ends the job and restarts the numbering.
                    e.HasMorePages = False
                    Giro = 1
                    Exit Sub

            End Select

            ' Descriptors with an empty Nome are placeholders, such as index 0 and slots left
            ' unfilled by the header routine, and are skipped. StampaTestoCor draws the rest.
            For Each D As TipoDatiStampa In DatiStampaSviluppoCarriera
                If D.Nome > "" Then
                    StampaTestoCor(D, e)
                End If
            Next

            ' Rules are drawn without the Nome check, so all three entries have to be set up by
            ' StampaLinea first.
            For Each D As TipoDatiStampa In DatiStampaLinee
                StampaTestoCor(D, e)
            Next

            Dim k As Integer = 0
            ' For Each over a two-dimensional array visits every element, so the array shape does
            ' not limit what is drawn. A cell appears only if it has a Nome, which is also how the
            ' covered cells of page 2's spanning headers are hidden. Each cell has its own Try, so
            ' one failing cell does not stop the rest, and k gives its position in visiting order
            ' for the error message.
            For Each D As TipoDatiStampa In DatiStampaCalcoloRic
                Try
                    k = k + 1
                    If D.Nome > "" Then
                        If D.Testo > "" Then Testo = D.Testo
                        StampaTestoCor(D, e)
                    End If

                Catch ex As Exception
                    MostraErrore(ex, k.ToString, "")

                End Try
            Next

            For Each D As TipoDatiStampa In DatiStampaInizio
                If D.Nome > "" Then

                    StampaTestoCor(D, e)
                End If
            Next
            Dim xPage As Integer
            Dim YPage As Single
            ' The page label goes 278 units down and 160 units across from the printable origin
            ' (through TrasformainCentPollici). Giro still holds the current page number here,
            ' because it is advanced only afterwards.
            If Giro <= 3 Then
                YPage = FoglioStampa.PosiYIn + CType(TrasformainCentPollici(278), Single)
                xPage = FoglioStampa.PosiXIn + TrasformainCentPollici(160)

                e.Graphics.DrawString("Pagina n." & Giro, Font9B, Brushes.Black, xPage, YPage)
            End If
            ' Pages 1 and 2 ask for another call. Page 3 ends the job and resets Giro to 1, so a
            ' second preview, or a real print after the preview, starts again from page 1.
            If Giro < 3 Then
                Giro = Giro + 1
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                Giro = 1
            End If

        Catch ex As Exception
            ' Any other exception is only reported. If it happened before HasMorePages was set,
            ' that flag stays False and the job ends after this page.
            MostraErrore(ex, "Stampa Ricostruzione " & ex.StackTrace, "")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the page-1 header descriptors: title bar, print date, name, sex, birth date,
    ''' qualification, role type and the two immission dates. It also draws the surrounding box
    ''' directly on the page. Slots 1 to 18 are used; in the caller's 0 to 20 array, slots 0, 19 and
    ''' 20 stay unnamed and are not drawn. Returns False only after reporting an exception.
    ''' </summary>
    Private Function StampaInizioReportPagina1(ByVal DatiStampaInizioReport As TipoDatiStampa(), ByVal Testo01 As String, ByVal Testo02 As String, ByRef e As PrintPageEventArgs) As Boolean
        Try

            Dim Al As StringAlignment = StringAlignment.Center
            Dim Al2 As StringAlignment = StringAlignment.Near
            Dim LarghezzaArea As Integer = FoglioStampa.BaseAreaStampa
            Dim AltezzaArea As Integer = FoglioStampa.AltezzaAreaStampa
            Dim XIni As Integer
            Dim XIni1 As Integer

            Dim YL1 As Integer

            Dim RigaCor As Integer
            Dim ColonnaCor As Integer

            Dim XGI As Integer
            Dim XGF As Integer
            Dim XNI As Integer

            Dim XRuoloI As Integer
            Dim XRuoloFIN As Integer
            Dim Xqualific0 As Integer
            Dim Xqualific1 As Integer

            Dim Th As Integer
            Dim ThF As Integer
            Dim Tv As Integer
            Dim TvF As Integer

            Dim RigaPartenza As Integer
            Dim RigaFine As Integer
            Dim TabSottiliUsati As Integer
            Dim RigaIni() As Integer

            Dim Pointxy As Point
            Dim PuntoOrigine As Point
            Dim AltezzaRettangoloGenerale As Integer
            Dim DSG1 As Size
            Dim rect As System.Drawing.Rectangle

            Th = FoglioStampa.PosiXIn
            ThF = FoglioStampa.PosiXFIn
            Tv = FoglioStampa.MargineSuperiore
            TvF = FoglioStampa.LimiteStampaInferiore

            Pointxy = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

            ' Row grid: RigaIni(i) = (RigaPartenza + i - 1) * Altezza9 + Altezza9 / 2 for i from 1
            ' to 12. With Altezza9 = 14, RigaIni(1) = 6*14 + 7 = 91 and RigaIni(3) = 8*14 + 7 =
            ' 119. These are page Y values without PosiYIn added. The Integer conversion rounds
            ' halves to even, so with Altezza9 = 15, RigaIni(1) = 97.5 becomes 98.
            RigaPartenza = 6
            RigaFine = 18
            TabSottiliUsati = RigaFine - RigaPartenza
            ReDim RigaIni(0 To TabSottiliUsati)

            For i As Integer = 1 To TabSottiliUsati
                RigaIni(i) = (RigaPartenza + (i - 1)) * Altezza9 + (Altezza9 * 0.5)
            Next

            Dim InterCarat As Integer
            Dim LarghezzaLettere As Single
            Dim AltezzaLettere As Single
            Dim LetteraTabulatore() As TipoTabulatore
            Dim Tabbi As Integer

            Tabbi = LarghezzaArea \ 10
            InterCarat = 10
            LarghezzaLettere = LarghezzaArea / Tabbi
            AltezzaLettere = AltezzaArea / Tabbi
            ReDim LetteraTabulatore(0 To Tabbi)

            For i As Integer = 0 To Tabbi - 1
                LetteraTabulatore(i).mill = i * InterCarat
            Next
            ColonnaCor = 1

            XIni = Th

            ' Column anchors are offsets from the left printable edge Th. Labels start at XIni1
            ' and most values at XGI. XRuoloFIN and Xqualific1 are the value columns of the middle
            ' and right groups. The labels beside them are placed by subtracting their width plus
            ' a small gap from those anchors.
            XIni1 = Th + TrasformainCentPollici(2)

            XGI = Th + TrasformainCentPollici(20)
            XGF = Th + TrasformainCentPollici(70)
            XNI = Th + TrasformainCentPollici(100)

            XRuoloI = Th + TrasformainCentPollici(110)
            XRuoloFIN = Th + TrasformainCentPollici(120)
            Xqualific0 = Th + TrasformainCentPollici(150)
            Xqualific1 = Th + TrasformainCentPollici(170)

            ' Outer box: it starts four 9-point lines below PosiYIn, is eight lines tall and spans
            ' the full printable width. It is drawn immediately, not through a descriptor.
            PuntoOrigine = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + Altezza9 * 4)
            AltezzaRettangoloGenerale = Altezza9 * 8

            DSG1 = New Size(LarghezzaArea, AltezzaRettangoloGenerale)
            rect = New Rectangle(PuntoOrigine, DSG1)
            e.Graphics.DrawRectangle(PennaCor, rect)
            ' Common defaults for every slot from 1 upward (index 0 is not touched): 9-point black
            ' text, thin black box, no fill, one line tall, 20 units wide through
            ' TrasformainCentPollici. The blocks below override only what differs.
            For Index As Integer = 1 To DatiStampaInizioReport.Count - 1

                With DatiStampaInizioReport(Index)
                    .Font = Font9
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = True
                    .RapportoAltezzaRiga = 1
                    .Larghezza = TrasformainCentPollici(20)
                    .LarghezzaF = TrasformainCentPollici(20)
                    .AllineamentoF = StringAlignment.Near
                    .AllineamentoCor = StringAlignment.Near
                End With
            Next

            ' YL1 is two lines below PosiYIn, above the outer box, and is where the title bar
            ' goes.
            YL1 = Pointxy.Y + (Altezza9 * 2)

            '-------------------------------------------Comunicazione

            RigaCor = 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "Comunicazione"
                .Testo = Testo01
                ' Title bar: 14-point bold italic, full width, filled with Bisque, 1.1 times the
                ' font's line height, with the text aligned to the far end.
                .Font = Font14BI

                .PosiX = XIni
                .PosiY = YL1
                .Altezza = CType(Font14BI.Height * 1.1, Integer)
                .AltezzaF = CType(Font14BI.Height * 1.1, Integer)
                .LarghezzaF = FoglioStampa.BaseAreaStampa
                .Larghezza = FoglioStampa.BaseAreaStampa
                .DisegnaRettangolo = True
                .ColoraRettangolo = True
                .ColoreRettangolo = Brushes.Bisque
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 2
            End With
            RigaCor = RigaCor + 1

            '2     Spiegazione
            With DatiStampaInizioReport(RigaCor)
                ' The explanation line shares YL1 with the title, is centred and has no box. The
                ' caller passes an empty Testo02.
                .Nome = "EtiSpiegazione"
                .Testo = Testo02
                .PosiX = XIni
                .PosiY = YL1
                .LarghezzaF = FoglioStampa.BaseAreaStampa
                .Larghezza = FoglioStampa.BaseAreaStampa
                .Font = Font9I
                .AllineamentoF = StringAlignment.Center
                .DisegnaRettangolo = False

            End With

            RigaCor = RigaCor + 1
            ColonnaCor = 1

            ' ColonnaCor is used here as the index into RigaIni. It is 1 for the print date and 3,
            ' 5 and 7 for the following groups, which leaves an empty grid line between groups.
            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiDataRichiesta"
                .Testo = "Data Stampa"
                .PosiX = XIni1
                .PosiY = RigaIni(ColonnaCor)
                .DisegnaRettangolo = False
                .LarghezzaF = TrasformainCentPollici(25)
                .Larghezza = TrasformainCentPollici(25)
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "DataStampa"
                ' ToShortDateString formats the current date in the current culture's short
                ' pattern.
                .Testo = Now.ToShortDateString
                .PosiX = XGI + TrasformainCentPollici(5)
                .PosiY = RigaIni(ColonnaCor)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Center
            End With

            RigaCor = RigaCor + 1
            ColonnaCor = ColonnaCor + 2
            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiCognomeNome"
                .Testo = "Nome"
                .PosiX = XIni1
                .PosiY = RigaIni(ColonnaCor)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Near
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiSesso"
                .Testo = "Sesso"
                ' The label is right-aligned in an 11-unit box starting at 120 - 12 = 108, so it
                ' ends at 119, just before the value at XRuoloFIN.
                .PosiX = XRuoloFIN - TrasformainCentPollici(12)
                .PosiY = RigaIni(ColonnaCor)
                .DisegnaRettangolo = False
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Far
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiNatoil"
                .Testo = "Nato il"
                ' Placed 21 units left of the birth-date value. With the default 20-unit width it
                ' ends 1 unit before Xqualific1.
                .PosiX = Xqualific1 - TrasformainCentPollici(21)
                .PosiY = RigaIni(ColonnaCor)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Far
            End With
            'Colonne
            '4 - 5       Cognome e Nome

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "CognomeNome"
                ' The name value spans 86 units from XGI, that is from 20 to 106, stopping before
                ' the sex label that starts at 108.
                .Testo = DatiAnagrafe.Cognome & "  " & DatiAnagrafe.Nome
                .PosiX = XGI
                .PosiY = RigaIni(ColonnaCor)
                .DisegnaRettangolo = True
                .LarghezzaF = TrasformainCentPollici(86)
                .Larghezza = TrasformainCentPollici(86)
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "Sesso"
                .Testo = DatiAnagrafe.Sesso
                .PosiX = XRuoloFIN
                .PosiY = RigaIni(ColonnaCor)
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Center
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "NatoIl"
                .Testo = DatiAnagrafe.DataNascita
                .PosiX = Xqualific1
                .PosiY = RigaIni(ColonnaCor)
                .AllineamentoF = StringAlignment.Center
            End With

            RigaCor = RigaCor + 1
            ColonnaCor = ColonnaCor + 2
            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiQualifica"
                .Testo = "Qualifica"
                .PosiX = XIni1
                .PosiY = RigaIni(ColonnaCor)
                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "Qualifica"
                ' The qualification box runs 73 units from XGI (20 to 93), stopping before the
                ' immission label that starts at 92 + ... no, at 120 - 28 = 92 on the following
                ' line.
                .Testo = DatiAnagrafe.C_Carriera.NomeMansione
                .PosiX = XGI
                .PosiY = RigaIni(ColonnaCor)
                .LarghezzaF = TrasformainCentPollici(73)
                .Larghezza = TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With

            RigaCor = RigaCor + 1
            ColonnaCor = ColonnaCor + 2

            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiRuolo"
                .Testo = "Ruolo "
                .PosiX = XIni1
                .PosiY = RigaIni(ColonnaCor)
                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With

            RigaCor = RigaCor + 1
            With DatiStampaInizioReport(RigaCor)
                .Nome = "Ruolo"
                .Testo = DatiAnagrafe.C_Carriera.TipoRuolo
                .PosiX = XGI
                .PosiY = RigaIni(ColonnaCor)
                .LarghezzaF = TrasformainCentPollici(73)
                .Larghezza = TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With

            'Colonne
            '1       Etichetta Immissione Giuridica

            RigaCor = RigaCor + 1

            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiImmGiuridica"
                .Testo = "Imm Giuridica"

                ' Label on the role line, to the right of the role value: 27 units wide starting
                ' at 92, ending at 119, just before the legal immission value at 120.
                .PosiX = XRuoloFIN - TrasformainCentPollici(28)
                .PosiY = RigaIni(ColonnaCor)

                .LarghezzaF = TrasformainCentPollici(27)
                .Larghezza = TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With

            RigaCor = RigaCor + 1

            With DatiStampaInizioReport(RigaCor)
                .Nome = "ImmGiuridica"
                ' The legal immission date is printed only when D_DataImmissioneGiuridica is later
                ' than the DataErrata sentinel; otherwise an empty box is drawn. The text comes
                ' from DataImmissioneGiuridica(True).
                If DatiAnagrafe.C_Carriera.D_DataImmissioneGiuridica > DataErrata Then
                    .Testo = DatiAnagrafe.C_Carriera.DataImmissioneGiuridica(True)
                Else
                    .Testo = ""
                End If

                .PosiX = XRuoloFIN
                .PosiY = RigaIni(ColonnaCor)

                .AllineamentoF = StringAlignment.Center
            End With

            'Colonne
            '1       Etichetta Immissione Economica

            RigaCor = RigaCor + 1

            With DatiStampaInizioReport(RigaCor)
                .Nome = "EtiImmEconomica"
                .Testo = "Imm. Economica"

                .PosiX = Xqualific1 - TrasformainCentPollici(28)
                .PosiY = RigaIni(ColonnaCor)

                .LarghezzaF = TrasformainCentPollici(27)
                .Larghezza = TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With

            RigaCor = RigaCor + 1

            With DatiStampaInizioReport(RigaCor)
                .Nome = "ImmEconomica"

                ' Same rule for the economic immission date, compared through
                ' D_DataImmissioneEconomica.
                If DatiAnagrafe.C_Carriera.D_DataImmissioneEconomica > DataErrata Then
                    .Testo = DatiAnagrafe.C_Carriera.DataImmissioneEconomica(True)
                Else
                    .Testo = ""
                End If

                .PosiX = Xqualific1
                .PosiY = RigaIni(ColonnaCor)

                .AllineamentoF = StringAlignment.Center

            End With

        Catch ex As Exception

            ' The stack trace goes into the message, and False tells the caller the header may be
            ' incomplete.
            MostraErrore(ex, "Stampa Inizio Pagina 1 " & ex.StackTrace, "")
            Return False
        End Try
        Return True
    End Function

    Private Function StampaInizioReportPagina2(ByRef DatiStampaInizioReport As TipoDatiStampa(), ByRef Testo01 As String, ByVal Testo02 As String, ByRef e As PrintPageEventArgs) As Boolean
        Dim MyPen As New Pen(Color.Black, 0.05F)
        Dim Al As StringAlignment = StringAlignment.Center
        Dim Al2 As StringAlignment = StringAlignment.Near

        Dim LarghezzaArea As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaArea As Integer = FoglioStampa.AltezzaAreaStampa
        Dim Th As Integer = FoglioStampa.PosiXIn
        Dim ThF As Integer = FoglioStampa.PosiXFIn
        Dim Tv As Integer = FoglioStampa.MargineSuperiore
        Dim TvF As Integer = FoglioStampa.LimiteStampaInferiore

        Dim Pointxy As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        Dim XIni As Integer
        Dim XIni1 As Integer

        Dim YL1 As Integer

        Dim ColonnaCor As Integer

        Dim XGI As Integer
        Dim XGF As Integer
        Dim XNI As Integer

        Dim XRuoloI As Integer
        Dim XRuoloFIN As Integer
        Dim Xqualific0 As Integer
        Dim Xqualific1 As Integer

        Dim RigaPartenza As Integer
        Dim RigaFine As Integer
        Dim TabSottiliUsati As Integer
        Dim RigaIni() As Integer

        Dim PuntoOrigine As Point
        Dim AltezzaRettangoloGenerale As Integer
        Dim DSG1 As Size
        Dim rect As System.Drawing.Rectangle

        RigaPartenza = 6
        RigaFine = 18
        TabSottiliUsati = RigaFine - RigaPartenza
        ReDim RigaIni(0 To TabSottiliUsati)

        For i As Integer = 1 To TabSottiliUsati
            RigaIni(i) = (RigaPartenza + (i - 1)) * Altezza9 + (Altezza9 * 0.5)
        Next

        Dim InterCarat As Integer
        Dim LarghezzaLettere As Single
        Dim AltezzaLettere As Single
        Dim LetteraTabulatore() As TipoTabulatore
        Dim Tabbi As Integer

        Tabbi = LarghezzaArea \ 10
        LarghezzaLettere = LarghezzaArea / Tabbi
        AltezzaLettere = AltezzaArea / Tabbi
        ReDim LetteraTabulatore(0 To Tabbi)
        InterCarat = 10

        For i As Integer = 0 To Tabbi - 1
            LetteraTabulatore(i).mill = i * InterCarat
        Next
        ColonnaCor = 1

        XIni = Th

        XIni1 = Th + TrasformainCentPollici(2)

        XGI = Th + TrasformainCentPollici(20)
        XGF = Th + TrasformainCentPollici(70)
        XNI = Th + TrasformainCentPollici(100)

        XRuoloI = Th + TrasformainCentPollici(110)
        XRuoloFIN = Th + TrasformainCentPollici(120)
        Xqualific0 = Th + TrasformainCentPollici(150)
        Xqualific1 = Th + TrasformainCentPollici(170)

        PuntoOrigine = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + Altezza9 * 4)
        ' Four lines tall instead of eight, since only the name row follows.
        AltezzaRettangoloGenerale = Altezza9 * 4

        DSG1 = New Size(LarghezzaArea, AltezzaRettangoloGenerale)
        rect = New Rectangle(PuntoOrigine, DSG1)
        e.Graphics.DrawRectangle(MyPen, rect)
        For Index As Integer = 1 To DatiStampaInizioReport.Count - 1

            With DatiStampaInizioReport(Index)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = MyPen
                .PennaTesto = MyPen
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next
        Dim RigaCor As Integer

        YL1 = Pointxy.Y + (Altezza9 * 2)

        '-------------------------------------------Comunicazione

        RigaCor = 1
        With DatiStampaInizioReport(RigaCor)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = Font14BI

            .PosiX = XIni
            .PosiY = YL1
            .Altezza = CType(Font14BI.Height * 1.1, Integer)
            .AltezzaF = CType(Font14BI.Height * 1.1, Integer)
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With
        RigaCor = RigaCor + 1

        '2     Spiegazione
        With DatiStampaInizioReport(RigaCor)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = XIni
            .PosiY = YL1
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        RigaCor = RigaCor + 1
        ColonnaCor = 1

        ' RigaCor and ColonnaCor are both advanced a second time here. Slot 3 stays unnamed, and
        ' the name goes on RigaIni(2); with Altezza9 = 14 that is 7*14 + 7 = 105.
        RigaCor = RigaCor + 1
        ColonnaCor = ColonnaCor + 1
        With DatiStampaInizioReport(RigaCor)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = XIni1
            .PosiY = RigaIni(ColonnaCor)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        RigaCor = RigaCor + 1
        With DatiStampaInizioReport(RigaCor)
            .Nome = "CognomeNome"
            .Testo = DatiAnagrafe.Cognome & "  " & DatiAnagrafe.Nome
            .PosiX = XGI
            .PosiY = RigaIni(ColonnaCor)
            .DisegnaRettangolo = True
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With

        Return True

    End Function

    ''' <summary>
    ''' Page-1 body. It builds a heading with the number of pre-role rows; a five-column table
    ''' (school year, months, days, useful months, note) with one row per record; a line with how
    ''' many records count for the career; the request date; and the years and months attributed.
    ''' Everything goes into DatiStampa(column, row) and nothing is drawn here. YIN is the body's
    ''' top and YFIN the limit past which rows stop. Returns False on exceptions outside the
    ''' per-cell Try.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_DatiUtiliCompleti(ByRef DatiStampa As TipoDatiStampa(,), ByRef TabellaDati As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As PrintPageEventArgs) As Boolean
        Try
            Dim B As Integer
            Dim A1 As Integer
            Dim PuntoIn As Point
            Dim ThF As Integer
            Dim TvF As Integer
            Dim X As Integer
            Dim NumeroTotaleColonne As Integer
            Dim NomiColonneTab() As String
            Dim testohead() As String
            Dim VociStampa() As TipoDatiStampa
            Dim PosiX() As Integer
            Dim LarColonne() As Integer
            Dim LarghezzaTotale As Integer
            Dim NumeroColonna As Integer
            Dim YDopoTitolo As Integer
            Dim RigaCor As Integer
            Dim RigheAMedianuova As Integer
            Dim Righebase As Integer
            Dim Testo As String
            Dim Importottali As Integer
            Dim Allinea As StringAlignment
            Dim DataDaConsiderare As Date
            Dim AnniPreruo As Integer
            Dim Mesipreruo As Integer

            ' Splits the total days into 30-day months and the remainder: Giorni = 200 gives
            ' C_Mesi = 6 and C_giorni = 20, because \ truncates. This writes into the table the
            ' caller passed, which on page 1 is a ToTable copy.
            For Each Rig As DataRow In TabellaDati.Rows
                Rig.Item("C_Mesi") = Rig.Item("Giorni") \ 30
                Rig.Item("C_giorni") = Rig.Item("Giorni") Mod 30
            Next

            B = Altezza8
            A1 = FoglioStampa.BaseAreaStampa

            PuntoIn = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
            ThF = FoglioStampa.PosiXFIn
            TvF = FoglioStampa.PosiYFin

            X = PuntoIn.X

            ' Column arrays run from 0 to 5 with index 0 left empty, so the loops go from 1 to
            ' NumeroTotaleColonne.
            NumeroTotaleColonne = 5
            ReDim NomiColonneTab(0 To NumeroTotaleColonne)
            ReDim testohead(0 To NumeroTotaleColonne)
            ReDim VociStampa(0 To NumeroTotaleColonne)
            ReDim PosiX(0 To NumeroTotaleColonne)
            ReDim LarColonne(0 To NumeroTotaleColonne)

            testohead(1) = "Anno SColastico"
            testohead(2) = "Mesi"
            testohead(3) = "Giorni"
            testohead(4) = "Mesi Utili"
            testohead(5) = "Nota"

            NomiColonneTab(1) = "C_AnnoSColastico"
            NomiColonneTab(2) = "C_Mesi"
            NomiColonneTab(3) = "C_Giorni"
            NomiColonneTab(4) = "MesiUtili"
            NomiColonneTab(5) = "C_NomeMotivazione"

            LarColonne(1) = TrasformainCentPollici(18)
            LarColonne(2) = TrasformainCentPollici(12)
            LarColonne(3) = TrasformainCentPollici(12)
            LarColonne(4) = TrasformainCentPollici(12)
            LarColonne(5) = TrasformainCentPollici(75)

            LarghezzaTotale = 0

            For NumeroColonna = 1 To NumeroTotaleColonne
                LarghezzaTotale = LarghezzaTotale + LarColonne(NumeroColonna)
            Next


            ' The table is centred in the printable width. The widths add up to
            ' TrasformainCentPollici of 18+12+12+12+75 = 129, so column 1 starts (A1 - total) / 2
            ' to the right of X, and each later column starts where the previous one ends. A start
            ' below 0 is replaced by 10.
            PosiX(1) = X + ((A1 - LarghezzaTotale) / 2)
            If PosiX(1) < 0 Then PosiX(1) = 10


            For NumeroColonna = 2 To NumeroTotaleColonne
                PosiX(NumeroColonna) = PosiX(NumeroColonna - 1) + LarColonne(NumeroColonna - 1)
            Next

            RigaCor = 1
            ' Vertical cursor: the count line sits two Altezza8 steps below YIN, and the header
            ' row two steps below that.
            YDopoTitolo = YIN + (B * 2)
            RigheAMedianuova = 1
            ' This counts the table's default view before any filter is set here, so it is the
            ' number of rows passed in; 4 rows print "...valutazione: 4".
            Righebase = TabellaDati.DefaultView.Count
            Testo = "Anni di preruolo di cui si chiede la valutazione: " & Righebase.ToString
            With DatiStampa(1, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = False
                .RapportoAltezzaRiga = RigheAMedianuova
                .Larghezza = TrasformainCentPollici(200)
                .LarghezzaF = TrasformainCentPollici(200)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YDopoTitolo
            End With
            YDopoTitolo = YDopoTitolo + (B * 2)
            RigaCor = RigaCor + 1
            ' Header cells share one Y, but RigaCor advances for each column, so they occupy
            ' (1,2), (2,3) and so on up to (5,6). The drawing loop uses each cell's own PosiX and
            ' PosiY, so array slots only need to be distinct. RigaCor ends at 7, and the extra
            ' step below makes data start at row 8, which the caller's Rows.Count + 8 bound relies
            ' on.
            For NumeroColonna = 1 To NumeroTotaleColonne
                With DatiStampa(NumeroColonna, RigaCor)
                    .Nome = "Nome"
                    .Testo = testohead(NumeroColonna)
                    .Font = Font8
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = True
                    .RapportoAltezzaRiga = RigheAMedianuova
                    .Larghezza = LarColonne(NumeroColonna)
                    .LarghezzaF = LarColonne(NumeroColonna)
                    .AllineamentoF = StringAlignment.Center
                    .PosiX = PosiX(NumeroColonna)
                    .PosiY = YDopoTitolo
                End With
                RigaCor = RigaCor + 1
            Next
            ' The header row is one Altezza8 tall, so the first data row starts right under it.
            YDopoTitolo = YDopoTitolo + (B * RigheAMedianuova)
            RigaCor = RigaCor + 1

            ' IndiceCor is ByRef, so the caller's NumeroTerzaVoce ends up holding the number of
            ' data rows that were processed.
            IndiceCor = 0

            Try
                Importottali = 0
                For Each Rig As DataRow In TabellaDati.Rows
                    Allinea = StringAlignment.Center
                    IndiceCor = IndiceCor + 1

                    Dim colcor As Integer = 1

                    ' Both branches set colcor to 2, so every data row is 2*B tall and its cells
                    ' use RapportoAltezzaRiga 2.
                    If Rig.Item("Giorni") <= 180 Then
                        colcor = 2
                    Else
                        colcor = 2
                    End If

                    For NumeroColonna = 1 To NumeroTotaleColonne
                        ' Per-cell Try with an empty handler. If a value fails to convert, for
                        ' example DBNull in a column, the With block is skipped. The cell then
                        ' keeps no Nome and is not drawn at all, box included, while the other
                        ' cells of the row still print.
                        Try

                            Select Case NumeroColonna
                                Case 1, 2, 3, 4
                                    ' Columns 1 to 4 are converted to text by late binding and
                                    ' centred. Column 5, the note, is left-aligned through
                                    ' Allinea.
                                    DatiStampa(NumeroColonna, RigaCor).Testo = Rig.Item(NomiColonneTab(NumeroColonna))
                                    Allinea = StringAlignment.Center
                                    DatiStampa(NumeroColonna, RigaCor).AllineamentoF = StringAlignment.Center
                                Case 5
                                    DatiStampa(NumeroColonna, RigaCor).Testo = Rig.Item(NomiColonneTab(NumeroColonna))
                                    Allinea = StringAlignment.Near
                            End Select

                            With DatiStampa(NumeroColonna, RigaCor)
                                .Nome = testohead(NumeroColonna)
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = colcor
                                .Larghezza = LarColonne(NumeroColonna)
                                .LarghezzaF = LarColonne(NumeroColonna)
                                .Altezza = B * colcor
                                .AltezzaF = B * colcor
                                .AllineamentoF = Allinea
                                .PosiX = PosiX(NumeroColonna)
                                .PosiY = YDopoTitolo
                            End With

                        Catch ex As Exception

                        End Try
                    Next
                    If Importottali = 2 Then Exit For

                    RigaCor = RigaCor + 1
                    YDopoTitolo = YDopoTitolo + (B * colcor)
                    ' Rows stop once the cursor passes YFIN, and the remaining records are not
                    ' carried to another page. The summary lines below are placed after the last
                    ' printed row.
                    If YDopoTitolo > YFIN Then Exit For

                Next
                ' Filtering the default view counts only rows whose C_validoCarriera is True.
                ' NumeroTotaleColonne is reused to hold that count, so 3 valid rows out of 4 print
                ' 3.
                TabellaDati.DefaultView.RowFilter = "C_validoCarriera = True"
                NumeroTotaleColonne = TabellaDati.DefaultView.Count


                Testo = "Considerata la documentazione allegata sono considerati validi: " & NumeroTotaleColonne.ToString & " anni ai fini della carriera"

                YDopoTitolo = YDopoTitolo + (B * 2)
                ' The three summary lines use columns 1, 2 and 3 of the same RigaCor, one past the
                ' last data row, so each has its own slot; they differ only in Y.
                With DatiStampa(1, RigaCor)
                    .Nome = "Testo"
                    .Testo = Testo
                    .Font = Font9B
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = False
                    .RapportoAltezzaRiga = RigheAMedianuova
                    .Larghezza = TrasformainCentPollici(200)
                    .LarghezzaF = TrasformainCentPollici(200)
                    .Altezza = Altezza9
                    .AltezzaF = Altezza9
                    .AllineamentoF = StringAlignment.Near
                    .PosiX = X + 10
                    .PosiY = YDopoTitolo
                End With

            Catch ex As Exception
                MostraErrore(ex, "", "")
                Return False

            End Try

            YDopoTitolo = YDopoTitolo + (B * 2)
            RigheAMedianuova = 1


            ' The request date is read through the Carriera field. It is appended only if it is
            ' later than DataErrata; otherwise the label prints alone.
            DataDaConsiderare = Carriera.C_Carriera.D_DataCalcoloRicostruzione
            Testo = "DataRichiesta ricostruzione carriera: "

            If DataDaConsiderare > DataErrata Then
                Testo = Testo & DataDaConsiderare.ToShortDateString & "   "
            End If

            With DatiStampa(2, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RigheAMedianuova
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YDopoTitolo
            End With
            YDopoTitolo = YDopoTitolo + (B * 2)
            RigheAMedianuova = 1

            ' Years and months come from C_Carriera with argument True and are concatenated as
            ' given, so 5 and 3 produce "Anni5; e Mesi 3".
            AnniPreruo = Carriera.C_Carriera.AnniPreruolo(True)
            Mesipreruo = Carriera.C_Carriera.MesiPreruolo(True)
            Testo = "Alla data della richiesta sono attribuiti: Anni" & AnniPreruo.ToString & "; e Mesi " & Mesipreruo.ToString
            With DatiStampa(3, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RigheAMedianuova
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YDopoTitolo
            End With

        Catch ex As Exception
            MostraErrore(ex, "Stampa Corpo dati utili " & ex.StackTrace, "")
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Page-2 body: three text lines (confirmation date, useful pre-role years, military service),
    ''' then a grid of five rows by seven columns of legal-and-economic and economic-only seniority,
    ''' then a sentence with the assigned economic position. All figures come from
    ''' Carriera.C_Carriera. DatiStampa is rebuilt through ByRef and extended by one row at the end.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_CalcoloRicostruzione(ByRef DatiStampa As TipoDatiStampa(,), ByRef TabellaDati As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer) As Boolean
        Try
            Dim B As Integer
            Dim RisultIstru As String
            Dim Testo As String

            Dim DataDaConsiderare As Date
            Dim A1 As Integer
            Dim TitoStampa As String
            Dim ClasseRic As String

            B = Altezza8
            A1 = FoglioStampa.BaseAreaStampa

            Dim YOltre As Integer
            Dim YDaPunto As Integer

            Dim PuntoIn As Point
            PuntoIn = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
            Dim ThF As Integer
            ThF = FoglioStampa.PosiXFIn
            Dim TvF As Integer
            TvF = FoglioStampa.PosiYFin


            Dim X As Integer
            X = PuntoIn.X

            Dim NumeroTotaleColonne As Integer
            Dim NumeroTotaleVoci As Integer
            Dim LarColonne() As Integer
            Dim PosiX() As Integer


            Dim LarghezzaTotale As Integer
            Dim NumeroColonna As Integer

            ' The first index of DatiStampa runs over the seven columns (NumeroTotaleVoci), the
            ' second over rows 1 to 6 (NumeroTotaleColonne).
            NumeroTotaleColonne = 6
            NumeroTotaleVoci = 7

            ' ReDim without Preserve discards the array the caller passed. Because the parameter
            ' is ByRef, the caller's variable now refers to this new array.
            ReDim DatiStampa(0 To NumeroTotaleVoci, 0 To NumeroTotaleColonne)
            ReDim LarColonne(0 To NumeroTotaleVoci)

            ' The label column is 50 units and the six figure columns are 15 each, 140 in total,
            ' which is then centred in the printable width.
            LarColonne(1) = TrasformainCentPollici(50)
            LarColonne(2) = TrasformainCentPollici(15)
            LarColonne(3) = TrasformainCentPollici(15)
            LarColonne(4) = TrasformainCentPollici(15)
            LarColonne(5) = TrasformainCentPollici(15)
            LarColonne(6) = TrasformainCentPollici(15)
            LarColonne(7) = TrasformainCentPollici(15)

            LarghezzaTotale = 0
            ReDim PosiX(0 To NumeroTotaleVoci)

            For NumeroColonna = 1 To NumeroTotaleVoci
                LarghezzaTotale = LarghezzaTotale + LarColonne(NumeroColonna)
            Next

            PosiX(1) = X + ((A1 - LarghezzaTotale) / 2)
            If PosiX(1) < 0 Then PosiX(1) = 10

            For NumeroColonna = 2 To NumeroTotaleVoci
                PosiX(NumeroColonna) = PosiX(NumeroColonna - 1) + LarColonne(NumeroColonna - 1)
            Next

            Dim RigaCor As Integer
            Dim Righe As Integer
            Dim Colondatemp As Integer
            Dim Lar As Integer

            RigaCor = 1
            ' The three text lines are placed at YIN + 2B, YIN + 4B and YIN + 6B.
            YOltre = YIN + (B * 2)
            Righe = 1

            DataDaConsiderare = Carriera.C_Carriera.DataCalcoloRicostruzione

            Testo = "Data conferma in ruoo: " & CStr(Carriera.C_Carriera.DataConfermainruolo)
            With DatiStampa(1, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = Righe
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YOltre
            End With

            YOltre = YOltre + (B * 2)
            RisultIstru = Carriera.C_Carriera.AnniPreruolo(True)
            Testo = "Anni di preruolo utili per la valutazione: " & RisultIstru.ToString
            With DatiStampa(2, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = Righe
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YOltre
            End With

            RisultIstru = Carriera.C_Carriera.AnniMilitare(True)
            ' Military service is shown as years, months and days, each read from C_Carriera with
            ' argument True.
            Testo = "Militare:   Anni" & RisultIstru.ToString & " -  Mesi " & Carriera.C_Carriera.MesiMilitare(True).ToString & "  -  Giorni " & Carriera.C_Carriera.GiorniMilitare(True).ToString
            YOltre = YOltre + (B * 2)
            With DatiStampa(3, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = Righe
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YOltre
            End With

            Righe = 1

            'Intestazione************************
            For RigaCor = 2 To NumeroTotaleColonne


                ' First pass over the grid (rows 2 to 6, columns 1 to 7) gives every cell its
                ' default look: empty 9-point right-aligned text, 1.5B tall, no box yet, and its
                ' column's X.
                For Colondatemp = 1 To NumeroTotaleVoci

                    Lar = LarColonne(Colondatemp)
                    With DatiStampa(Colondatemp, RigaCor)
                        .Nome = "Testo"
                        .Testo = ""
                        .Font = Font9
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .Larghezza = Lar
                        .LarghezzaF = Lar
                        .RapportoAltezzaRiga = Righe
                        ' B * 1.5 is rounded with halves to even, so B = 13 gives 19.5, stored as
                        ' 20.
                        .Altezza = CType(B * 1.5, Integer)
                        .AltezzaF = CType(B * 1.5, Integer)
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = False
                        .RapportoAltezzaRiga = 1
                        .AllineamentoF = StringAlignment.Far
                        .PosiX = PosiX(Colondatemp)
                    End With
                Next
            Next

            ' Second pass sets each grid row's Y and turns its boxes on. The grid starts 3B below
            ' the military line, and each row is stepped 1.5B further down first, so row 2 sits at
            ' YOltre + 4.5B and row 6 at YOltre + 10.5B, with each step rounded to an integer.
            YDaPunto = YOltre + (B * 3)

            For RigaCor = 2 To NumeroTotaleColonne

                YDaPunto = CType(YDaPunto + (B * 1.5), Integer)
                For Colondatemp = 1 To NumeroTotaleVoci

                    With DatiStampa(Colondatemp, RigaCor)
                        .DisegnaRettangolo = True
                        .PosiY = YDaPunto
                    End With

                Next
            Next
            ' Row 2 is a group header. Column 2 is widened to cover columns 2 to 4 and column 5 to
            ' cover 5 to 7. Columns 3, 4, 6 and 7 lose their Nome, so the drawing loop skips them
            ' and the wide cells are not drawn over.
            RigaCor = 2

            DatiStampa(1, RigaCor).Testo = ""
            DatiStampa(2, RigaCor).Testo = "Ai fini giuridici ed economci"
            DatiStampa(2, RigaCor).LarghezzaF = LarColonne(2) + LarColonne(3) + LarColonne(4)
            DatiStampa(2, RigaCor).Larghezza = LarColonne(2) + LarColonne(3) + LarColonne(4)
            DatiStampa(2, RigaCor).AllineamentoF = StringAlignment.Center
            DatiStampa(3, RigaCor).Nome = ""
            DatiStampa(4, RigaCor).Nome = ""
            DatiStampa(5, RigaCor).Testo = "Ai SoliFini economici"
            DatiStampa(5, RigaCor).LarghezzaF = LarColonne(5) + LarColonne(6) + LarColonne(7)
            ' Both width expressions come to 3 × 15 = 45 units, because every figure column is 15.
            DatiStampa(5, RigaCor).Larghezza = LarColonne(2) + LarColonne(3) + LarColonne(4)
            DatiStampa(5, RigaCor).AllineamentoF = StringAlignment.Center
            DatiStampa(6, RigaCor).Nome = ""
            DatiStampa(7, RigaCor).Nome = ""

            RigaCor = RigaCor + 1
            DatiStampa(2, RigaCor).Testo = "Anni"
            DatiStampa(3, RigaCor).Testo = "Mesi"
            DatiStampa(4, RigaCor).Testo = "Giorni"
            DatiStampa(5, RigaCor).Testo = "Anni"
            DatiStampa(6, RigaCor).Testo = "Mesi"
            DatiStampa(7, RigaCor).Testo = "Giorni"

            RigaCor = RigaCor + 1
            ' Row 4: pre-role seniority, with legal-and-economic figures in columns 2 to 4 and
            ' economic-only figures in columns 5 to 7.
            DatiStampa(1, RigaCor).Testo = "Anzianità complessiva preruolo"
            DatiStampa(2, RigaCor).Testo = Carriera.C_Carriera.AnniPreRuoloGiur.ToString
            DatiStampa(3, RigaCor).Testo = Carriera.C_Carriera.MesiPreRuoloGiur.ToString
            DatiStampa(4, RigaCor).Testo = Carriera.C_Carriera.GiorniPreRuoloGiur.ToString
            DatiStampa(5, RigaCor).Testo = Carriera.C_Carriera.AnniPreRuoloEcon.ToString
            DatiStampa(6, RigaCor).Testo = Carriera.C_Carriera.MesiPreRuoloEcon.ToString
            DatiStampa(7, RigaCor).Testo = Carriera.C_Carriera.GiorniPreRuoloEcon.ToString

            RigaCor = RigaCor + 1
            ' Row 5 fills only columns 2 to 4. Columns 5 to 7 keep empty text but still draw their
            ' boxes.
            DatiStampa(1, RigaCor).Testo = "Anzianità di ruolo"
            DatiStampa(2, RigaCor).Testo = Carriera.C_Carriera.AnniRuolo.ToString
            DatiStampa(3, RigaCor).Testo = Carriera.C_Carriera.MesiRuolo.ToString
            DatiStampa(4, RigaCor).Testo = Carriera.C_Carriera.GiorniRuolo.ToString

            RigaCor = RigaCor + 1
            ' Row 6 totals. The legal columns show the total up to role confirmation, while the
            ' economic columns repeat the pre-role economic figures of row 4.
            DatiStampa(1, RigaCor).Testo = "Totale"
            DatiStampa(2, RigaCor).Testo = Carriera.C_Carriera.AnniTotaleConfermaRuolo.ToString
            DatiStampa(3, RigaCor).Testo = Carriera.C_Carriera.MesiTotaleConfermaRuolo
            DatiStampa(4, RigaCor).Testo = Carriera.C_Carriera.GiorniTotaleConfermaRuolo
            DatiStampa(5, RigaCor).Testo = Carriera.C_Carriera.AnniPreRuoloEcon.ToString
            DatiStampa(6, RigaCor).Testo = Carriera.C_Carriera.MesiPreRuoloEcon.ToString
            DatiStampa(7, RigaCor).Testo = Carriera.C_Carriera.GiorniPreRuoloEcon.ToString

            ' ReDim Preserve may change only the last dimension, which is the row index here. It
            ' adds row 7 for the closing sentence and keeps rows 0 to 6.
            ReDim Preserve DatiStampa(0 To NumeroTotaleVoci, 0 To NumeroTotaleColonne + 1)
            RigaCor = RigaCor + 1
            TitoStampa = Carriera.C_Carriera.AnniTotaleConfermaRuolo
            ClasseRic = Carriera.C_Carriera.NomeClasseAssegnataRicostruzione
            ' The confirmation date and total years are joined as they are, so their text follows
            ' the implicit conversion of the C_Carriera values.
            Testo = "A decorrerre dal " & Carriera.C_Carriera.DataConfermainruolo & "è assegnata la posizione economica - " & _
                        ClasseRic & " - con anzianita totale di anni  " & TitoStampa

            ' The closing sentence sits 15B below the military line, which is 4.5B under grid row
            ' 6, and it is 210 units wide.
            YOltre = YOltre + (B * 15)
            With DatiStampa(1, RigaCor)
                .Nome = "Testo"
                .Testo = Testo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = Righe
                .Larghezza = TrasformainCentPollici(210)
                .LarghezzaF = TrasformainCentPollici(210)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = X + 10
                .PosiY = YOltre
            End With
        Catch ex As Exception
            MostraErrore(ex, "Ricostruzione", "")
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Page-3 body: a title and an eight-column table (date, reason, pay class, step, legal years
    ''' and months, economic years and months), one row per record of DatiCarriera. DatiStampa is
    ''' replaced through ByRef by a 0..8 by 0..Rows.Count+10 array. Row 1 holds the title, row 2 the
    ''' headers and data start at row 3, so the last record lands at Rows.Count + 2, inside the
    ''' bound. Returns False only if the outer loop throws.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_SviluppoCarriera(ByRef DatiStampa As TipoDatiStampa(,), ByRef DatiCarriera As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As PrintPageEventArgs) As Boolean
        Dim B As Integer = Altezza8
        Dim A1 As Integer = FoglioStampa.BaseAreaStampa
        Dim YOltre As Integer

        Dim PuntoIn As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim ThF As Integer = FoglioStampa.PosiXFIn
        Dim TvF As Integer = FoglioStampa.PosiYFin

        Dim ColonnaCor As Integer
        Dim X As Integer
        X = PuntoIn.X


        Dim RigheTotali As Integer
        RigheTotali = DatiCarriera.Rows.Count + 10
        Dim NumeroTotaleColonne As Integer = 8
        Dim NomiColonne(0 To NumeroTotaleColonne) As String
        Dim testohead(0 To NumeroTotaleColonne) As String
        Dim VociStampa(0 To NumeroTotaleColonne) As TipoDatiStampa
        Dim PosiX(0 To NumeroTotaleColonne) As Integer
        Dim LarColonne(0 To NumeroTotaleColonne) As Integer
        ReDim DatiStampa(0 To NumeroTotaleColonne, 0 To RigheTotali)

        Dim LarghezzaTotale As Integer
        Dim NumeroColonna As Integer
        Dim Allinea As StringAlignment
        Dim RigaCor As Integer = 1
        YOltre = YIN + (B * 2)
        ColonnaCor = 1
        Dim Testo As String
        Testo = CStr(Carriera.C_Carriera.AnniPreruolo(True))

        Dim Testo0 As String

        Testo0 = "Sviluppo della carriera"

        ' The title goes two Altezza8 steps below YIN; ColonnaCor, still 1 here, serves as its
        ' height factor.
        With DatiStampa(1, RigaCor)
            .Nome = "Testo"
            .Testo = Testo0
            .Font = Font9B
            .Coloretesto = Brushes.Black
            .PennaRettangolo = PennaCor
            .PennaTesto = PennaCor
            .RapportoAltezzaRiga = ColonnaCor
            .Larghezza = TrasformainCentPollici(100)
            .LarghezzaF = TrasformainCentPollici(100)
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = X + 10
            .PosiY = YOltre
        End With

        testohead(1) = "Data"
        testohead(2) = "Motivazione"
        testohead(3) = "Classe Retrib."
        testohead(4) = "Scatto Stip."
        testohead(5) = "Anni Giur."
        testohead(6) = "Mesi Giur."
        testohead(7) = "Anni Econ."
        testohead(8) = "Mesi Econ."

        LarColonne(1) = TrasformainCentPollici(20)
        LarColonne(2) = TrasformainCentPollici(48)
        LarColonne(3) = TrasformainCentPollici(12)
        LarColonne(4) = TrasformainCentPollici(12)
        LarColonne(5) = TrasformainCentPollici(10)
        LarColonne(6) = TrasformainCentPollici(10)
        LarColonne(7) = TrasformainCentPollici(10)
        LarColonne(8) = TrasformainCentPollici(10)


        LarghezzaTotale = 0

        For NumeroColonna = 1 To NumeroTotaleColonne
            LarghezzaTotale = LarghezzaTotale + LarColonne(NumeroColonna)
        Next

        ' Centring here is measured from 0 rather than from X. With widths adding up to 132 units
        ' through TrasformainCentPollici, the table starts at (A1 - total) / 2, and it is moved to
        ' X if that would fall left of the printable edge.
        PosiX(1) = (A1 - LarghezzaTotale) / 2
        If PosiX(1) < X Then PosiX(1) = X

        For NumeroColonna = 2 To NumeroTotaleColonne
            PosiX(NumeroColonna) = PosiX(NumeroColonna - 1) + LarColonne(NumeroColonna - 1)
        Next

        ' Scrive le intestazioni delle colonne
        RigaCor = RigaCor + 1
        ' Headers are placed at a fixed 70 units below PosiYIn, whatever YIN is, with a height
        ' factor of 2.1.
        YOltre = PuntoIn.Y + TrasformainCentPollici(70)
        For NumeroColonna = 1 To NumeroTotaleColonne
            With DatiStampa(NumeroColonna, RigaCor)
                .Nome = "NOme"
                .Testo = testohead(NumeroColonna)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2.1
                .Larghezza = LarColonne(NumeroColonna)
                .LarghezzaF = LarColonne(NumeroColonna)
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosiX(NumeroColonna)
                .PosiY = YOltre
            End With
        Next

        ' The first data row starts 2.5B below the header top. YOltre = 300 and B = 13 give 332.5,
        ' stored as 332 because the conversion rounds halves to even.
        YOltre = CType(YOltre + (B * 2.5), Integer)
        RigaCor = RigaCor + 1
        ' ColonnaCor is reused as the height factor, so every data row is 2B tall.
        ColonnaCor = 2
        Try
            For Each Rig As DataRow In DatiCarriera.Rows
                Try
                    For NumeroColonna = 1 To NumeroTotaleColonne
                        Allinea = StringAlignment.Center
                        Try
                            Select Case NumeroColonna
                                Case 1

                                    ' CDate fails on DBNull or a value it cannot parse. The cell's
                                    ' Try then reports the error and skips the With block, so that
                                    ' cell gets no Nome and is not drawn, while the row continues.
                                    Dim Datax As Date = CDate(Rig.Item("DataCorrente"))
                                    DatiStampa(1, RigaCor).Testo = Datax.ToShortDateString
                                Case 2
                                    ' ToString turns a DBNull reason into an empty string, so a
                                    ' missing reason still prints an empty box. The CStr columns
                                    ' below throw on DBNull instead.
                                    DatiStampa(2, RigaCor).Testo = Rig.Item("C_NomeMotivazione").ToString
                                    Allinea = StringAlignment.Near
                                Case 3
                                    DatiStampa(3, RigaCor).Testo = CStr(Rig.Item("NomeClasseStip"))
                                Case 4
                                    DatiStampa(4, RigaCor).Testo = CStr(Rig.Item("ScattoStip"))
                                Case 5
                                    DatiStampa(5, RigaCor).Testo = CStr(Rig.Item("AnniGiuridici"))
                                Case 6
                                    DatiStampa(6, RigaCor).Testo = CStr(Rig.Item("MesiGiuridici"))
                                Case 7
                                    DatiStampa(7, RigaCor).Testo = CStr(Rig.Item("AnniEconomici"))
                                Case 8
                                    DatiStampa(8, RigaCor).Testo = CStr(Rig.Item("MesiEconomici"))
                            End Select

                            With DatiStampa(NumeroColonna, RigaCor)
                                .Nome = testohead(NumeroColonna)
                                .Font = Font9
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = ColonnaCor
                                .Altezza = CType(B * ColonnaCor, Integer)
                                .AltezzaF = CType(B * ColonnaCor, Integer)
                                .Larghezza = LarColonne(NumeroColonna)
                                .LarghezzaF = LarColonne(NumeroColonna)
                                .AllineamentoF = Allinea
                                .PosiX = PosiX(NumeroColonna)
                                .PosiY = YOltre
                            End With
                        Catch ex As Exception
                            MostraErrore(ex, "Colonne" & CStr(NumeroColonna) & " Riga " & CStr(RigaCor), "")
                        End Try
                    Next
                    RigaCor = RigaCor + 1

                    YOltre = CType(YOltre + (B * ColonnaCor), Integer)
                    ' Stops when the next row's bottom would pass YFIN; this check looks one row
                    ' ahead. Later records are not printed.
                    If YOltre + (B * ColonnaCor) > YFIN Then Exit For

                Catch ex As Exception
                    ' A failure in a row's bookkeeping is reported, and the loop moves on to the
                    ' next record.
                    MostraErrore(ex, "Righe", "")
                End Try

            Next
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try
        Return True

    End Function

End Class
