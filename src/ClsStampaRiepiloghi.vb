''' <summary>
''' Runs a print preview of a career-reconstruction report, chosen by a table name assigned to
''' Nometabella. Setting that property copies printer and page settings from the shared sample
''' document, attaches the PrintPage handler that matches the name, and shows a preview dialog, all
''' during the assignment. The handler draws one page per PrintPage event: three frame lines, a grid
''' of cells and a page-number footer. It steps through pages 1 to 3 with a per-instance static
''' counter that is reset after the third page, so a later print starts again at page 1. A separate
''' function lays out a thirteen-column salary table into a two-dimensional array of print cells,
''' with a header row followed by one row per DataRow, until a vertical limit is reached.
''' </summary>
Public Class ClsStampaRiepiloghi
    ''' <summary>
    ''' Threshold for page 1: if the reconstruction calculation date is on or before this value, the
    ''' confirmation date is used in its place.
    ''' </summary>
    Friend DataErrata As Date = DataErrataP
    Private StampaTabella As New Printing.PrintDocument
    Friend TabellaDati As New DataTable
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog
    Private _Nometabella As String
    Private _DatoErrore As String = "Stampa Ricostruzione: "

    ''' <summary>
    ''' Holds the result of the last StampaTab run and is set only through the Nometabella setter.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    ''' <summary>
    ''' Assigning a value runs the whole preview synchronously, and StampaEffettuata is updated only
    ''' once the dialog closes; assigning the same name twice shows the preview twice.
    ''' </summary>
    Friend WriteOnly Property Nometabella() As String
        Set(value As String)
            _Nometabella = value
            StampaEffettuata = StampaTab()
        End Set
    End Property
    Friend ValoreErrato As Integer = -1000
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Returns False for an unknown name or an exception; DatoErrore then tells which.
    ''' </summary>
    Private Function StampaTab() As Boolean
        Try
            With StampaTabella
                ' The settings are copied from the shared sample document before every preview, so
                ' the preview uses whatever that document holds at that moment.
                .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
                .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            End With
            Select Case _Nometabella
                Case "StampaRicostruzioneCarriera"
                    StampaTabella.DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Stampa Ricostruzione Carriera"
                    ' The handler is removed and then added, so repeated assignments leave exactly
                    ' one subscription; without the removal each PrintPage would draw the page
                    ' once per earlier call. RemoveHandler does nothing if the handler is not
                    ' attached.
                    RemoveHandler Me.StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                    AddHandler Me.StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                Case Else
                    DatoErrore = "NomeTabella errata"
                    Return False
            End Select
            ' ShowDialog blocks until the preview closes, and printing from the preview raises
            ' PrintPage again for every page.
            frmAnteprima.Document = StampaTabella
            frmAnteprima.ShowDialog()
        Catch EX As Exception
            ' The message is prefixed with _DatoErrore so the caller can tell which routine
            ' failed.
            DatoErrore = _DatoErrore & EX.Message
            Return False
        End Try
        Return True
    End Function

    Private Font8 As New Font("Arial", 8, FontStyle.Regular)
    Private Font9 As New Font("Arial", 9, FontStyle.Regular)
    Private Font9B As New Font("Arial", 9, FontStyle.Bold)
    Private Font9I As New Font("Arial", 9, FontStyle.Italic)
    Private Font10 As New Font("Arial", 10, FontStyle.Regular)
    Private Font10I As New Font("Arial", 10, FontStyle.Italic)

    Private Font10IB As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Italic)

    Private Font14 As New Font("Arial", 14, FontStyle.Regular)
    Private Font14I As New Font("Arial", 14, FontStyle.Italic)
    Private Font14BI As New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

    ''' <summary>
    ''' A single thin pen draws both the cell borders and the cell text.
    ''' </summary>
    Private PennaCor As New Pen(Color.Black, 0.05)

    ''' <summary>
    ''' The line heights are taken once from the fonts' Height when the instance is built; Altezza10
    ''' comes from the italic font.
    ''' </summary>
    Private Altezza8 As Integer = Font8.Height
    Private Altezza9 As Integer = Font9.Height
    Private Altezza10 As Integer = Font10I.Height

    ''' <summary>
    ''' Fills DatiStampa with row 1 as the captions and row 2 onward as one row per DataRow of
    ''' DatiPreRuolo. IndiceCor ends as the number of rows visited, and YIN is read but not changed.
    ''' The array must already be sized to at least (NumCol, rows placed + 1); an index error in the
    ''' header loop reaches the caller, while one in the row loop is swallowed per cell. Returns
    ''' False only when the outer Try catches an error.
    ''' </summary>
    Private Function BakStampaCorpoRiepilogoImportiStipendi_StampaPagina(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, YFIN As Int32, e As Printing.PrintPageEventArgs) As Boolean
        Dim AltezzaRiga As Integer = Altezza8

        Dim RigaCor As VbStampaFunzioni.TipoDatiStampa()
        Dim ColX() As Integer
        Dim LarghezzaPagina As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa()
        Dim Allineamento As StringAlignment

        Dim InizioSX As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn())
        Dim XFin As Int32 = VbStampaFunzioni.FoglioStampa.PosiXFIn()
        Dim YFinPagina As Int32 = VbStampaFunzioni.FoglioStampa.PosiYFin()
        Dim X As Integer = InizioSX.X
        Dim ULtimacolWord As Int32

        ' Indexes start at 1, and only 1 to 12 are assigned below, so column 13 keeps a zero width
        ' and empty strings and adds nothing to TotLarCol.
        Dim NumCol As Int32 = 13
        Dim DContratto(NumCol) As String
        Dim DContrattoNome(NumCol) As String
        Dim RigaTitolo(NumCol) As VbStampaFunzioni.TipoDatiStampa
        Dim XCol(NumCol) As Int32
        Dim LarghezzaCol(NumCol) As Int32
        Dim TotLarCol As Int32
        DContrattoNome(1) = "Data Corrente"
        DContrattoNome(2) = "Motivazione"
        DContrattoNome(3) = "Classe Stip"
        DContrattoNome(4) = "Scatti Stip"
        DContrattoNome(5) = "Stipendio"
        DContrattoNome(6) = "Contingenza"
        DContrattoNome(7) = "Retribuz Profess."
        DContrattoNome(8) = "Vacanza"
        DContrattoNome(9) = "AdPersonam"
        DContrattoNome(10) = "Importo Scatti Stip"
        DContrattoNome(11) = "Aumento"
        DContrattoNome(12) = "Totale"
        ' These are the DataRow column names, kept at the same index as the captions in
        ' DContrattoNome.
        DContratto(1) = "DataCorrente"
        DContratto(2) = "C_Motivazione"
        DContratto(3) = "NomeClasseStip"
        DContratto(4) = "PosizioneStipendio"
        DContratto(5) = "Stipendio"
        DContratto(6) = "Contingenza"
        DContratto(7) = "Funzione"
        DContratto(8) = "Vacanza"
        DContratto(9) = "AdPersonam"
        DContratto(10) = "ImportoScattostip"
        DContratto(11) = "Aumento"
        DContratto(12) = "Totale"

        ' Before conversion the widths add up to 265 units: 25+45+15+15, then seven columns of 20,
        ' then 25.
        LarghezzaCol(1) = VBGenerali.TrasformainCentPollici(25)
        LarghezzaCol(2) = VBGenerali.TrasformainCentPollici(45)
        LarghezzaCol(3) = VBGenerali.TrasformainCentPollici(15)
        LarghezzaCol(4) = VBGenerali.TrasformainCentPollici(15)
        LarghezzaCol(5) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(6) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(7) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(8) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(9) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(10) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(11) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(12) = VBGenerali.TrasformainCentPollici(25)

        TotLarCol = 0
        For IndCor = 1 To NumCol
            TotLarCol = TotLarCol + LarghezzaCol(IndCor)
        Next
        ' Centres the table in the printable width. For example, a width of 750 and a total of 700
        ' gives X+25. The division yields a Double that is converted implicitly with banker's
        ' rounding, so 25.5 becomes 26. Only a negative result is clamped to 10.
        XCol(1) = X + (LarghezzaPagina - TotLarCol) / 2
        If XCol(1) < 0 Then XCol(1) = 10
        For IndCor = 2 To NumCol
            XCol(IndCor) = XCol(IndCor - 1) + LarghezzaCol(IndCor - 1)
        Next

        Dim IndCol As Int32 = 1
        Dim Xpos As Int32
        ' The header row starts one line below YIN and is twice as tall (RapportoAltezzaRiga 2).
        ' With AltezzaRiga 13, the header sits at YIN+13 and the first data row at YIN+39.
        Dim Ypos As Int32 = YIN + AltezzaRiga
        Dim RapportoAltezzaRiga As Int32 = 2

        For Ncol = 1 To NumCol
            With DatiStampa(Ncol, IndCol)
                .Nome = "Nome"
                .Testo = DContrattoNome(Ncol)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor

                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = RapportoAltezzaRiga
                .Larghezza = LarghezzaCol(Ncol)
                .LarghezzaF = LarghezzaCol(Ncol)
                .AllineamentoF = StringAlignment.Center
                .PosiX = XCol(Ncol)
                .PosiY = Ypos
            End With
        Next
        Ypos = Ypos + (AltezzaRiga * RapportoAltezzaRiga)
        IndCol = IndCol + 1
        IndiceCor = 0
        Try

            ' Allineamento carries over from one column to the next. Each row ends with the amount
            ' columns setting Far, so column 1 is right-aligned on every row.
            Allineamento = StringAlignment.Far
            Dim Ncol As Int32
            For Each Riga As DataRow In DatiPreRuolo.Rows
                IndiceCor = IndiceCor + 1
                For Ncol = 1 To NumCol
                    Try
                        Select Case Ncol
                            Case 1
                                DatiStampa(Ncol, IndCol).Testo = Riga.Item(DContratto(Ncol))
                            Case 2
                                DatiStampa(Ncol, IndCol).Testo = Riga.Item(DContratto(Ncol))
                                Allineamento = StringAlignment.Near
                            Case 3
                                DatiStampa(Ncol, IndCol).Testo = Riga.Item(DContratto(Ncol))
                                Allineamento = StringAlignment.Center
                            Case 4
                                DatiStampa(Ncol, IndCol).Testo = Riga.Item(DContratto(Ncol))
                                Allineamento = StringAlignment.Center
                            Case 5, 6, 7, 8, 9, 10, 11, 12
                                ' A DBNull or non-numeric value throws here. The inner Catch then
                                ' skips the rest of that cell, which keeps whatever the array
                                ' already held, and the loop moves on to the next column.
                                Dim Importo As Decimal = Riga.Item(DContratto(Ncol))
                                ' N2 formats with two decimals and group separators in the current
                                ' culture; in en-US, 1234.5 becomes "1,234.50".
                                DatiStampa(Ncol, IndCol).Testo = Importo.ToString("N2")
                                Allineamento = StringAlignment.Far
                        End Select
                        With DatiStampa(Ncol, IndCol)
                            .Nome = DContrattoNome(Ncol)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor

                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = LarghezzaCol(Ncol)
                            .LarghezzaF = LarghezzaCol(Ncol)
                            .AllineamentoF = Allineamento
                            .PosiX = XCol(Ncol)
                            .PosiY = Ypos
                        End With
                    Catch ex As Exception
                    End Try
                Next
                IndCol = IndCol + 1

                Ypos = Ypos + AltezzaRiga

                ' The check comes after Ypos has advanced, so a row is placed whenever it starts
                ' at or above YFIN, and the first data row is always placed.
                If Ypos > YFIN Then
                    Exit For
                End If
            Next
        Catch Ex As Exception
            VBGenerali.MostraErrore(Ex, "", "")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Draws one page per call and relies on the static counter to decide which page it is.
    ''' HasMorePages is True after pages 1 and 2; after page 3 it is False and the counter returns
    ''' to 1.
    ''' </summary>
    Private Sub StampaRicostruzioneCarriera_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)

        Dim DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa
        Dim Dati() As VbStampaFunzioni.TipoDatiStampa
        Dim Cornice() As VbStampaFunzioni.TipoDatiStampa
        Dim Cornicevuota() As VbStampaFunzioni.TipoDatiStampa
        Dim MargineSinistro As Integer
        Dim MargineDestro As Integer
        Dim MargineSuperiore As Integer
        Dim MargineInferiore As Integer
        Dim InizioSxArea As Integer
        Dim FineDxArea As Integer
        Dim InizioSUArea As Integer
        Dim FineiGiulearea As Integer
        Dim NumColonne As Integer
        Dim NumRighe As Integer
        Dim Indice As Integer
        Dim LarghezzaColonna As Integer
        Try
            ' Static locals keep their values between PrintPage calls of the same instance, and
            ' their initialisers run only once.
            Static _indicePagina As Integer = 1, _PagTotale As Integer = 1
            ' Brings a counter above 3 back to page 1 before anything is drawn.
            If _indicePagina > 3 Then _indicePagina = 1
            If _indicePagina = 3 Then LarghezzaColonna = 0
            MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro()
            ' The right edge is computed as the left margin plus the printable width.
            MargineDestro = VbStampaFunzioni.FoglioStampa.MargineSinistro() + VbStampaFunzioni.FoglioStampa.BaseAreaStampa()
            MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore()
            MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore()
            StampaTabella.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings

            ReDim Cornicevuota(7)
            ReDim Cornice(2)
            ' These are default sizes; page 1 re-dimensions DatiStampa to match its row count.
            ReDim DatiStampa(2, 2)
            InizioSUArea = VbStampaFunzioni.FoglioStampa.PosiYIn() + 180
            FineiGiulearea = VbStampaFunzioni.FoglioStampa.PosiYFin() - 10

            NumColonne = 2
            NumRighe = 1

            Indice = 0

            If _indicePagina = 1 Then
                ReDim Dati(20)
                Dim RigheTabella As New DataTable
                Dim dataCorrenteCarriera As Date = VbAvvioPensione.DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione
                ' When the calculation date is not after DataErrata, the confirmation date drives
                ' both the filter and LimiteDataIniPreRuolo.
                If (dataCorrenteCarriera <= DataErrata) Then
                    dataCorrenteCarriera = VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermainruolo
                End If
                Dim LimiteDataIniPreRuolo As Date = dataCorrenteCarriera
                Dim DataIniserv As Date = Date.MinValue
                Dim DataFineServ As Date = Date.MinValue
                Dim CodMot As Int32 = 0
                Dim dese As String = ""
                Dim Annoprerutenzionato As Integer = CInt(VBGenerali.TrovaAnnoPerData(LimiteDataIniPreRuolo, DataIniserv, DataFineServ, CodMot, dese))

                ' Single quotes are doubled for the DataView expression, so a code AB'1 becomes
                ' 'AB''1'. The date is wrapped in # and formatted with the invariant culture, as
                ' DataColumn expressions require. The filter is set on the shared DefaultView, and
                ' it stays in place until pages 2 and 3 replace it.
                VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" + VbAvvioPensione.DatiAnagrafe.CodiceDipende.Replace("'", "''") + "'" & " and   C_DataInizio < #" & dataCorrenteCarriera.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                RigheTabella = VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable

                NumColonne = 5
                ' Eight cell rows are added beyond the number of filtered rows.
                NumRighe = RigheTabella.Rows.Count + 8
                ReDim DatiStampa(NumColonne, NumRighe)
                ' Three horizontal lines are placed at fixed offsets from the top and bottom of
                ' the print area; they are stored in Cornice(0) to Cornice(2).
                VbStampaFunzioni.StampaLinea(Cornice(0), VbStampaFunzioni.FoglioStampa.PosiYIn() + 55)
                VbStampaFunzioni.StampaLinea(Cornice(1), VbStampaFunzioni.FoglioStampa.PosiYIn() + 180)
                VbStampaFunzioni.StampaLinea(Cornice(2), VbStampaFunzioni.FoglioStampa.PosiYFin() - 10)

                ' The number of Altezza9-high lines that fit between the second and third frame
                ' lines, rounded by CInt.
                Dim NumMaxriga As Integer = CInt((Cornice(2).PosiY - Cornice(1).PosiY) / Altezza9)

                Try
                Catch ex As Exception
                    VBGenerali.ShowError()
                End Try

            ElseIf _indicePagina = 2 Then
                Try
                    ReDim Dati(15)
                    Dim RigheTabella As New DataTable

                    ' On this page the rows come from TabellaDati, not from the filtered view.
                    VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" + VbAvvioPensione.DatiAnagrafe.CodiceDipende.Replace("'", "''") + "'"
                    RigheTabella = TabellaDati

                    VbStampaFunzioni.StampaLinea(Cornice(0), VbStampaFunzioni.FoglioStampa.PosiYIn() + 55)
                    VbStampaFunzioni.StampaLinea(Cornice(1), VbStampaFunzioni.FoglioStampa.PosiYIn() + 180)
                    VbStampaFunzioni.StampaLinea(Cornice(2), VbStampaFunzioni.FoglioStampa.PosiYFin() - 10)
                    Dim NumMaxriga As Integer = CInt((Cornice(2).PosiY - Cornice(1).PosiY) / Altezza9)
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "Pagina2", "")
                    VBGenerali.ShowError()
                End Try

            ElseIf _indicePagina = 3 Then
                Try
                    ReDim Dati(15)
                    Dim RigheTabella As New DataTable

                    VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" + VbAvvioPensione.DatiAnagrafe.CodiceDipende.Replace("'", "''") + "'"
                    RigheTabella = VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable

                    VbStampaFunzioni.StampaLinea(Cornice(0), VbStampaFunzioni.FoglioStampa.PosiYIn() + 55)
                    VbStampaFunzioni.StampaLinea(Cornice(1), VbStampaFunzioni.FoglioStampa.PosiYIn() + 180)
                    VbStampaFunzioni.StampaLinea(Cornice(2), VbStampaFunzioni.FoglioStampa.PosiYFin() - 10)
                    Dim NumMaxriga As Integer = CInt((Cornice(2).PosiY - Cornice(1).PosiY) / Altezza9)
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "Pagina3", "")
                    VBGenerali.ShowError()
                End Try

            Else
                ' Reached only when the counter is below 1; it ends the job and resets the
                ' counter.
                e.HasMorePages = False
                _indicePagina = 1
                Exit Sub
            End If

            ' In VB a Nothing string compares equal to "", so only entries with a non-empty Nome
            ' are drawn.
            For Each c As VbStampaFunzioni.TipoDatiStampa In Dati
                If c.Nome > "" Then VbStampaFunzioni.StampaTestoCor(c, e)
            Next

            ' Frame lines are drawn without checking Nome.
            For Each c As VbStampaFunzioni.TipoDatiStampa In Cornice
                VbStampaFunzioni.StampaTestoCor(c, e)
            Next

            Dim Ocor As Integer = 0
            Dim Cella As String
            ' For Each walks every element of the two-dimensional array. Ocor counts the cells
            ' visited, and it is passed as the context in the error report so that one failing
            ' cell does not stop the page.
            For Each C As VbStampaFunzioni.TipoDatiStampa In DatiStampa
                Try
                    Ocor = Ocor + 1

                    If C.Nome > "" Then
                        If C.Testo > "" Then
                            Cella = C.Testo
                        End If
                        VbStampaFunzioni.StampaTestoCor(C, e)
                    End If
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, Ocor.ToString, "")
                End Try
            Next

            For Each c As VbStampaFunzioni.TipoDatiStampa In Cornicevuota
                If c.Nome > "" Then VbStampaFunzioni.StampaTestoCor(c, e)
            Next
            If _indicePagina <= 3 Then
                ' The footer is placed at fixed offsets converted with TrasformainCentPollici from
                ' the start of the print area.
                Dim yPos As Single = VbStampaFunzioni.FoglioStampa.PosiYIn() + VBGenerali.TrasformainCentPollici(278)
                Dim xPos As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn() + VBGenerali.TrasformainCentPollici(160)

                e.Graphics.DrawString("Pagina n." & _indicePagina, Font9B, Brushes.Black, xPos, yPos)
            End If


            ' This is the only place the page counter advances, and HasMorePages asks the printing
            ' system for another PrintPage event.
            If _indicePagina < 3 Then
                _indicePagina += 1
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                _indicePagina = 1
            End If
        Catch ex As Exception
            ' After an exception HasMorePages keeps its default of False, so the job ends, and the
            ' counter keeps its current value for the next print.
            VBGenerali.MostraErrore(ex, "Stampa Ricostruzione " & ex.StackTrace, "")
        End Try
    End Sub

End Class
