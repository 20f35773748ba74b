Imports System.Drawing.Printing

''' <summary>
''' Builds the reports by name: setting Nometabella picks a PrintPage handler and opens the preview
''' modally. No handler sets e.HasMorePages, so every report is a single page, and rows past the
''' bottom of the page are not carried to another one.
''' </summary>
Public Class ClsStampa
    Inherits Pensioni_2021.ClsStampaCorpoReporter
    ''' <summary>
    ''' One drawn item: its text, pens, brushes, position, size and alignment.
    ''' </summary>
    Friend Structure EldazaTipoDatiStampa
        Public Testo As String
        Public Font As Font
        Public PennaTesto As Pen
        Public PennaRettangolo As Pen
        Public ColoreRettangolo As Brush
        Public Coloretesto As Brush
        Public PosiX As Integer
        Public PosiY As Integer
        ''' <summary>
        ''' DimensioniF and Dimensioni hold the same size, one as floating-point and one as Integer;
        ''' nothing in the structure keeps them in step, so code that changes one has to set the
        ''' other itself.
        ''' </summary>
        Public DimensioniF As SizeF
        Public Dimensioni As Size
        ''' <summary>
        ''' AllineamentoF holds a whole StringFormat object, not just an alignment value.
        ''' </summary>
        Public AllineamentoF As StringFormat
        Public ColoraRettangolo As Boolean
        Public DisegnaRettangolo As Boolean
        ''' <summary>
        ''' Line height is 1.2 times the font height, rounded to nearest on the Integer return. A
        ''' Font.Height of 15 gives 18; 14 gives 16.8, which becomes 17.
        ''' </summary>
        Friend Function AltezzaRiga() As Integer
            AltezzaRiga = Font.Height * 1.2
        End Function
        ''' <summary>
        ''' The function name serves as the return variable. X and Y are set on it one at a time,
        ''' and a Point starts at (0, 0), so the result is (PosiX, PosiY).
        ''' </summary>
        Friend Function PuntoIN() As Point
            PuntoIN.X = PosiX
            PuntoIN.Y = PosiY
        End Function
    End Structure
    ''' <summary>
    ''' Person record that StampaInizioReport_No_Pensione reads for name, sex, birth date and entry
    ''' dates, and, indexed with True, for the job title lookup. It is Nothing until assigned.
    ''' </summary>
    Friend Anagrafe As ClsAnagrafe
    Private _DatoErrore As String = "Stampa: "
    ''' <summary>
    ''' Holds the result of the last StampaTab run, written by the Nometabella setter. It is True
    ''' after a preview was shown and closed, and False for an unknown report name or an exception.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    Friend ValoreErrato As Integer = -1000
    ''' <summary>
    ''' Backing field for BakRigaIniziale; the report handlers count rows in their own local
    ''' RigaAttuale variables instead.
    ''' </summary>
    Private _RigaIniziale As Integer
    Private _RigaFinale As Integer

    Private _RighePerPagina As Integer
    ''' <summary>
    ''' Inside StampaDatiUtiliPreruolo_StampaPagina, a local of the same name hides this field.
    ''' </summary>
    Friend NomiColonne As DataTable
    ''' <summary>
    ''' The report handlers declare locals named DatiStampa inside their loops, which hide this
    ''' field there; BakStampaCorpoReport passes the field itself to StampaTestoCor.
    ''' </summary>
    Friend DatiStampa As VbStampaFunzioni.TipoDatiStampa
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Data for StampaDatiUtiliPensione, StampaStipendioMese and StampaTFS. It is created together
    ''' with the object, so it starts as a table with no rows rather than Nothing. Inside
    ''' StampaCarriera_StampaPagina a local array of the same name hides it.
    ''' </summary>
    Friend TabellaDati As New DataTable
    ''' <summary>
    ''' Second data source, passed only to the TFS body builder, as its last argument.
    ''' </summary>
    Friend TabellaDati_2 As New DataTable
    ''' <summary>
    ''' Grid for the salary summary, average salary and contributory amount reports. It starts as
    ''' Nothing. Those handlers read ColumnCount first, so an unset grid throws at once and the
    ''' exception ends up in their Catch.
    ''' </summary>
    Friend GrigliaDati As DataGridView
    Friend Rigadati As DataRow
    ''' <summary>
    ''' The three Bak properties only pass values to and from their backing fields, with no range or
    ''' order checks.
    ''' </summary>
    Public Property BakRigaIniziale() As Integer
        Get
            BakRigaIniziale = _RigaIniziale
        End Get
        Set(ByVal value As Integer)
            _RigaIniziale = value
        End Set
    End Property
    Public Property BakRigaFinale() As Integer
        Get
            BakRigaFinale = _RigaFinale
        End Get
        Set(ByVal value As Integer)
            _RigaFinale = value
        End Set
    End Property
    Public Property BakRighePerPagina() As Integer
        Get
            BakRighePerPagina = _RighePerPagina
        End Get
        Set(ByVal value As Integer)
            _RighePerPagina = value
        End Set
    End Property
    ''' <summary>
    ''' Report key. It must equal one of the Case strings in StampaTab; otherwise that call sets
    ''' DatoErrore and returns False.
    ''' </summary>
    Private _Nometabella As String
    ''' <summary>
    ''' A single PrintDocument for the life of this object. Each StampaTab call reconfigures it, and
    ''' the handlers read its DocumentName and reset its DefaultPageSettings while drawing.
    ''' </summary>
    Private _StampaTabella As New PrintDocument
    ''' <summary>
    ''' Setting the name runs the preview at once and stores the outcome in StampaEffettuata.
    ''' Whatever data the chosen report reads (TabellaDati, TabellaDati_2, GrigliaDati,
    ''' RigaDatiUtiliPensione) must be assigned before this.
    ''' </summary>
    Friend WriteOnly Property Nometabella() As String
        Set(ByVal value As String)
            ' Stored before StampaTab runs, because StampaTab selects the report on this value.
            _Nometabella = value
            StampaEffettuata = StampaTab()
        End Set
    End Property
    ''' <summary>
    ''' Preview dialog used by StampaTab, created once with the object and reused for every report.
    ''' </summary>
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog
    ''' <summary>
    ''' Row handed to StampaCorpoDatiUtiliPensione together with TabellaDati; it is Nothing until
    ''' assigned.
    ''' </summary>
    Friend RigaDatiUtiliPensione As DataRow
    ''' <summary>
    ''' Returns True once the modal preview has been closed. Returns False for an unknown
    ''' _Nometabella, in which case DatoErrore is set and no preview opens. Also returns False on
    ''' any exception, after reporting it through MostraErrore.
    ''' </summary>
    Private Function StampaTab() As Boolean
        Try
            With _StampaTabella
                ' Printer and page settings are copied from DocumentoCampione on every call,
                ' before each report sets its own orientation.
                .PrinterSettings = DocumentoCampione.PrinterSettings
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
                ' Every branch follows the same pattern: a DocumentName made of surname, a space,
                ' first name and a report title, then the orientation, then one PrintPage handler.
                ' For example, "CalcolaTFS" produces the two names followed by "     -   Stampa
                ' TFS".
                Select Case _Nometabella
                    ' This key has the same Stampa Carriera title as the next one, but it attaches
                    ' StampaPaginaBase_StampaPagina.
                    Case "StampaPaginaBase"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa Carriera"
                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaPaginaBase_StampaPagina
                    Case "StampaCarriera"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa Carriera"
                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaCarriera_StampaPagina
                    ' Unlike the other titles, this one has no dash separator: surname, first
                    ' name, then " Dati Utili Pensione " with its surrounding spaces.
                    Case "StampaDatiUtiliPensione"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Dati Utili Pensione "
                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaDatiUtiliPensione_StampaPagina
                    Case "StipendioMese"
                        ' DocumentName is also printed as the page title:
                        ' StampaStipendioMese_StampaPagina and StampaTFS_StampaPagina read it into
                        ' NOmeStampa.
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa Stipendio Mensile"
                        .DefaultPageSettings.Landscape = False

                        AddHandler _StampaTabella.PrintPage, AddressOf StampaStipendioMese_StampaPagina
                    Case "CalcolaTFS"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa TFS"
                        .DefaultPageSettings.Landscape = False

                        AddHandler _StampaTabella.PrintPage, AddressOf StampaTFS_StampaPagina
                    Case "MontanteContributivo"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa Montante Contributivo"
                        .DefaultPageSettings.Landscape = False

                        AddHandler _StampaTabella.PrintPage, AddressOf StampaMontanteContributivo_StampaPagina
                    Case "StampaRiepilogoStipendi"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa Riepilogo Stipendi"
                        ' Only the salary summary prints landscape; every other report sets
                        ' portrait explicitly.
                        .DefaultPageSettings.Landscape = True
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaRiepilogoImportiStipendi_StampaPagina
                    Case "StampaStipendioMedio"
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     -   Stampa Stipendio Medio"
                        .DefaultPageSettings.Landscape = False

                        AddHandler _StampaTabella.PrintPage, AddressOf StampaStipendioMedio_StampaPagina
                    ' An unknown name attaches no handler and returns before the preview. The
                    ' Return runs inside Try, so neither Catch takes part.
                    Case Else
                        DatoErrore = "Nome Tabella errata"
                        Return False
                End Select
                ' The configured document goes to the preview dialog. ShowDialog is modal, so the
                ' Return True below runs only after the user closes the window.
                With frmAnteprima
                    .Document = _StampaTabella
                    .ShowDialog()
                End With
            End With
        Catch ex As SyntaxErrorException
            VBGenerali.MostraErrore(ex, ex.StackTrace, "")
            Return False
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, ex.StackTrace, "")
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Prepares the same header, grid columns and footer as StampaCarriera_StampaPagina, but with
    ''' no body. Of these, only the frame that StampaInizioReport paints itself reaches the page,
    ''' because no loop here passes the filled arrays to StampaTestoCor.
    ''' </summary>
    Private Sub StampaPaginaBase_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim MargineInferiore As Integer
        Dim MargineSinistro As Integer
        Dim MargineSuperiore, PosiXFin As Integer
        Dim NumeroColonneDati As Integer
        Dim NumeroRigheDati As Integer
        Dim NumeroColonneNoteBene As Integer
        Dim RigaAttuale As Integer

        MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro
        PosiXFin = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore
        _StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa

        NumeroColonneDati = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Columns.Count
        ' Adds five spare rows to the DatiCarriera row count; for example, 12 rows give an upper
        ' bound of 17.
        NumeroRigheDati = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Rows.Count + 5
        ' The dimensions here are (columns, rows), the reverse of the (rows, columns) order that
        ' StampaCarriera_StampaPagina uses for its array of the same name.
        Dim TabellaDati(NumeroColonneDati, NumeroRigheDati) As VbStampaFunzioni.TipoDatiStampa

        NumeroColonneNoteBene = 7
        Dim DatiNotaBene(NumeroColonneNoteBene) As VbStampaFunzioni.TipoDatiStampa

        RigaAttuale = 0

        Dim NumColonne As Integer
        Dim Colonne(20) As VbStampaFunzioni.TipoDatiStampa

        DatiColonneGriglia(Colonne, FrmResoconti.GrdCarriera, NumColonne, False)
        ' "Forniti" becomes the centred explanation text, drawn over the same band as the title.
        StampaInizioReport(DatiStampaInizioReport, "Dati carrriera", "Forniti", e)
        StampaNotaBene(DatiNotaBene)
    End Sub
    ''' <summary>
    ''' Header, body and footer are built first, then drawn in that order, so later items paint over
    ''' earlier ones.
    ''' </summary>
    Private Sub StampaCarriera_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim MargineInferiore As Integer
        Dim MargineSinistro As Integer
        Dim MargineSuperiore, PosiXFin As Integer
        Dim NumeroColonneDati As Integer
        Dim NumeroRigheDati As Integer
        Dim NumeroColonneNoteBene As Integer
        Dim RigaAttuale As Integer

        MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro
        PosiXFin = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore
        ' Page settings are copied from DocumentoCampione again at the start of each page, on top
        ' of the copy StampaTab made before the preview.
        _StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        ' StampaInizioReport fills slots 1 to 22, so the upper bound of 35 leaves spare slots.
        Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa

        NumeroColonneDati = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Columns.Count
        ' Example: a DatiCarriera table with 9 columns and 30 rows gives NumeroRigheDati = 35, so
        ' the local grid below has indices 0 to 35 by 0 to 9.
        NumeroRigheDati = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Rows.Count + 5
        ' This local TabellaDati shadows the class field of the same name inside this handler. It
        ' is indexed (row, column), as StampaCorpoCarriera fills it, and has five spare rows. It is
        ' sized from the DatiCarriera table but filled from GrdCarriera, so the grid must fit within
        ' that table's columns and its rows plus five.
        Dim TabellaDati(NumeroRigheDati, NumeroColonneDati) As VbStampaFunzioni.TipoDatiStampa

        NumeroColonneNoteBene = 7
        ' The upper bound of 7 matches the seven slots that StampaNotaBene fills.
        Dim DatiNotaBene(NumeroColonneNoteBene) As VbStampaFunzioni.TipoDatiStampa

        RigaAttuale = 0

        Dim NumColonne As Integer
        Dim Colonne(20) As VbStampaFunzioni.TipoDatiStampa

        DatiColonneGriglia(Colonne, FrmResoconti.GrdCarriera, NumColonne, False)
        StampaInizioReport(DatiStampaInizioReport, "Dati carrriera", "Forniti", e)
        ' The body is built from the form's GrdCarriera grid, starting with RigaAttuale = 0. It
        ' receives e as well as the array.
        StampaCorpoCarriera(TabellaDati, FrmResoconti.GrdCarriera, RigaAttuale, e)
        ' The footer slots are filled before any drawing starts, but they are painted last, after
        ' the header and the body.
        StampaNotaBene(DatiNotaBene)
        For I = 1 To 35
            ' This local DatiStampa shadows the class field of the same name.
            Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = DatiStampaInizioReport(I)
            ' Nome > "" skips slots that were never filled. VB string comparison treats Nothing as
            ' "", so an unset Nome counts as empty and is not drawn. The loop starts at 1, so slot
            ' 0 is never drawn here.
            If DatiStampa.Nome > "" Then
                StampaTestoCor(DatiStampa, e)
            End If
        Next I
        ' Both loops start at 1, so row 0 and column 0 of the local grid are never drawn. The body
        ' is drawn row by row, left to right.
        For R = 1 To NumeroRigheDati
            For C = 1 To NumeroColonneDati

                Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = TabellaDati(R, C)
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next C
        Next R
        For K = 1 To 7
            ' Each footer entry has its own Try, so an entry that fails to draw is reported and
            ' the others still print.
            Try
                Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = DatiNotaBene(K)
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Catch ex As Exception
                MostraErrore(ex, "Nota bene", "")
            End Try
        Next K

    End Sub

    ''' <summary>
    ''' Draws the header, then body entries 1 to RigaAttuale, then the footer. RigaDatiUtiliPensione
    ''' and TabellaDati must be set before Nometabella triggers the preview.
    ''' </summary>
    Private Sub StampaDatiUtiliPensione_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim RigaAttuale As Integer
        Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa
        ' 131 slots, indices 0 to 130. The body builder writes into them, and the draw loop below
        ' starts at 1, so slot 0 is never drawn.
        Dim DatiUtili(130) As VbStampaFunzioni.TipoDatiStampa
        Dim NoteBene(7) As VbStampaFunzioni.TipoDatiStampa
        RigaAttuale = 0
        ' An empty explanation still leaves an EtiSpiegazione slot with a non-empty Nome, so that
        ' slot is drawn and shows no text.
        StampaInizioReport(DatiStampaInizioReport, "Dati Utili Pensione", "", e)
        ' A failure while building the body is reported, but the header and footer still print.
        ' Only the entries up to the current RigaAttuale are drawn.
        Try
            ' The body reads both class fields, TabellaDati and RigaDatiUtiliPensione. If either
            ' is not ready, the exception surfaces here and one of the Catch clauses below reports
            ' it.
            StampaCorpoDatiUtiliPensione(DatiUtili, TabellaDati, RigaDatiUtiliPensione, RigaAttuale)
        Catch ex As SyntaxErrorException
            MostraErrore(ex, ex.StackTrace, "")
        Catch ex As Exception
            MostraErrore(ex, ex.StackTrace, "")
        End Try
        StampaNotaBene(NoteBene)


        ' Header slots 1 to 35 are drawn first. Only slots 1 to 22 carry a Nome, so the rest are
        ' skipped.
        For I = 1 To 35
            Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = DatiStampaInizioReport(I)
            If DatiStampa.Nome > "" Then
                StampaTestoCor(DatiStampa, e)
            End If
        Next I
        ' RigaAttuale comes back from StampaCorpoDatiUtiliPensione and must not exceed 130, the
        ' upper bound of DatiUtili.
        For K = 1 To RigaAttuale
            Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = DatiUtili(K)
            If DatiStampa.Nome > "" Then
                StampaTestoCor(DatiStampa, e)
            End If
        Next K
        ' The footer is drawn last, over anything the header or body left in that area.
        For J As Integer = 1 To 7


            Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = NoteBene(J)
            If DatiStampa.Nome > "" Then
                StampaTestoCor(DatiStampa, e)
            End If
        Next J

    End Sub
    ''' <summary>
    ''' Uses the DocumentName set in StampaTab as the page title and TabellaDati as the data. Any
    ''' exception stops the rest of the page and is reported as "Stampa Stipendio Mese".
    ''' </summary>
    Private Sub StampaStipendioMese_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim MargineInferiore As Integer
        Dim MargineSinistro As Integer
        Dim MargineSuperiore, PosiXFin As Integer
        Dim RigaAttuale As Integer

        Dim NoteBene(7) As VbStampaFunzioni.TipoDatiStampa
        Dim Piede(2) As VbStampaFunzioni.TipoDatiStampa
        Dim NOmeStampa As String
        Dim righe, PosiYInizio, PosiYFin As Integer
        Dim Font As Font
        Dim Colonne As Integer
        Try
            MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro
            PosiXFin = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore
            _StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            RigaAttuale = 0
            Dim tipoDati(35) As VbStampaFunzioni.TipoDatiStampa
            righe = 12
            Colonne = 30
            ' The title is whatever StampaTab stored in DocumentName: for the StipendioMese key,
            ' the surname and name followed by "     -   Stampa Stipendio Mensile".
            NOmeStampa = _StampaTabella.DocumentName
            ' tipoDati has an upper bound of 35, which is above the 22 header slots
            ' StampaInizioReport fills.
            StampaInizioReport(tipoDati, NOmeStampa, "", e)
            ' StampaLinea stores a rule in Piede(0) at PosiYIn + 55, just under the title band.
            ' The next call stores the body's top rule in Piede(1) at PosiYIn + 180.
            VbStampaFunzioni.StampaLinea(Piede(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            VbStampaFunzioni.StampaLinea(Piede(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
            ' Arial 9 is created only to read its pixel height and is disposed right away; the
            ' Integer AltezzaRiga keeps the value.
            Font = New Font("Arial", 9, FontStyle.Regular)
            Dim AltezzaRiga As Integer = Font.Height
            Font.Dispose()
            Dim RighePerPagina As Integer = (Piede(2).PosiY - Piede(1).PosiY) / AltezzaRiga
            ' The body starts at the second rule (PosiYIn + 180) and must end by PosiYFin - 10.
            PosiYInizio = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
            PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin - 10
            Dim ColonneDati(100) As VBClassiStampa.StrTipoDatiStampa

            ' The body gets the vertical band from PosiYInizio to PosiYFin, fills ColonneDati from
            ' TabellaDati, and starts with RigaAttuale = 0.
            StampaCorpoStipendioMensile_StampaPagina(ColonneDati, TabellaDati, RigaAttuale, PosiYInizio, PosiYFin)


            ' The footer slots are filled now but painted only after the table.
            StampaNotaBene(NoteBene)
            ' For Each also visits slot 0; the Nome check skips slots that were never filled.
            For Each DatiStampa In tipoDati
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
            ' The rule entries are drawn with no Nome check, all three slots included.
            For Dx As Integer = 0 To 2
                StampaTestoCor(Piede(Dx), e)
            Next
            For Each _Colonne As VBClassiStampa.StrTipoDatiStampa In ColonneDati
                ' A column that throws while drawing is skipped without a message, so the rest of
                ' the table still prints.
                Try
                    If _Colonne.TipoDati <> "" Then
                        _Colonne.StampaTestoCor(e)
                    End If
                Catch ex As Exception
                End Try
            Next
            ' The footer is drawn last. For Each also visits slot 0, which StampaNotaBene never
            ' fills, so the Nome check skips it.
            For Each DatiStampa In NoteBene
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
        Catch ex As Exception
            ' Any exception ends the page here. Items already painted on e stay, and the later
            ' ones are not drawn.
            MostraErrore(ex, "Stampa Stipendio Mese", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same layout as StampaStipendioMese_StampaPagina. The body takes both TabellaDati and
    ''' TabellaDati_2, so both must be filled before the preview.
    ''' </summary>
    Private Sub StampaTFS_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim MargineInferiore As Integer
        Dim MargineSinistro As Integer
        Dim MargineSuperiore, PosiXFin As Integer
        Dim RigaAttuale As Integer

        Dim NoteBene(7) As VbStampaFunzioni.TipoDatiStampa
        Dim Piede(2) As VbStampaFunzioni.TipoDatiStampa
        Dim NOmeStampa As String
        Dim righe, PosiYInizio, PosiYFin As Integer
        Dim Font As Font
        Dim Colonne As Integer
        Try
            MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro
            PosiXFin = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore
            _StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            RigaAttuale = 0
            Dim tipoDati(35) As VbStampaFunzioni.TipoDatiStampa
            righe = 12
            Colonne = 30
            ' The title is read back from DocumentName, so under the CalcolaTFS key it ends with "
            ' -   Stampa TFS".
            NOmeStampa = _StampaTabella.DocumentName
            StampaInizioReport(tipoDati, NOmeStampa, "", e)
            VbStampaFunzioni.StampaLinea(Piede(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            VbStampaFunzioni.StampaLinea(Piede(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
            Font = New Font("Arial", 9, FontStyle.Regular)
            Dim AltezzaRiga As Integer = Font.Height
            Font.Dispose()
            Dim RighePerPagina As Integer = (Piede(2).PosiY - Piede(1).PosiY) / AltezzaRiga
            PosiYInizio = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
            PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin - 10
            Dim ColonneDati(100) As VBClassiStampa.StrTipoDatiStampa

            ' Same call as the monthly salary body, with TabellaDati_2 added as the last argument.
            StampaCorpoTFS_StampaPagina(ColonneDati, TabellaDati, RigaAttuale, PosiYInizio, PosiYFin, TabellaDati_2)


            StampaNotaBene(NoteBene)
            For Each DatiStampa In tipoDati
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
            For Dx As Integer = 0 To 2
                StampaTestoCor(Piede(Dx), e)
            Next
            ' Entries with an empty TipoDati are skipped. An entry that throws while drawing is
            ' swallowed, so the rest of the table still prints.
            For Each _Colonne As VBClassiStampa.StrTipoDatiStampa In ColonneDati
                Try
                    If _Colonne.TipoDati <> "" Then
                        _Colonne.StampaTestoCor(e)
                    End If
                Catch ex As Exception
                End Try
            Next
            For Each DatiStampa In NoteBene
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
        Catch ex As Exception
            MostraErrore(ex, "Stampa Stipendio Mese", "")
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other grids in this class, TabStampa is indexed (row, column) and drawn one
    ''' column at a time.
    ''' </summary>
    Private Sub StampaDatiUtiliPreruolo_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim MargineInferiore As Integer
        Dim MargineSinistro As Integer
        Dim MargineSuperiore, PosiXFin As Integer
        Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa
        ' This local hides the NomiColonne field and is not assigned in this method.
        Dim NomiColonne As DataTable
        Dim RigaAttuale As Integer

        Dim NoteBene(7) As VbStampaFunzioni.TipoDatiStampa
        Dim Piede(2) As VbStampaFunzioni.TipoDatiStampa
        Dim righe As Integer
        Dim Font As Font
        Try
            MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro
            PosiXFin = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore
            _StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            righe = 12
            RigaAttuale = 0
            Dim Colonne As Integer = 20
            ' TabStampa is 13 by 21 (indices 0 to 12 by 0 to 20) and is indexed (row, column).
            Dim TabStampa(righe, Colonne) As VbStampaFunzioni.TipoDatiStampa
            StampaInizioReport(DatiStampaInizioReport, ("DOCENTI RELIGIONE  -  Dati Utili Preruolo "), "", e)
            ' Three rules: under the title band at PosiYIn + 55, at the top of the body at PosiYIn
            ' + 180, and at the bottom of the body at PosiYFin - 10.
            StampaLinea(Piede(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            StampaLinea(Piede(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
            StampaLinea(Piede(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
            Font = New Font("Arial", 9, FontStyle.Regular)
            Dim AltezzaRiga As Integer = Font.Height
            Font.Dispose()
            ' Example: rules 700 units apart with a 15-unit Arial 9 line give 46.67, which becomes
            ' 47 when assigned to Integer.
            Dim RighePerPagina As Integer = (Piede(2).PosiY - Piede(1).PosiY) / AltezzaRiga
            Dim PosiYInizio As Integer = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
            Dim PosiYFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin - 10
            For Dx As Integer = 1 To 35
                Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = DatiStampaInizioReport(Dx)
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
            ' All three rules are drawn with no Nome check.
            For Dx As Integer = 0 To 2
                StampaTestoCor(Piede(Dx), e)
            Next
            ' Column-major order: each column is drawn from row 1 to row 12 before moving right.
            ' Row 0 and column 0 are skipped.
            For C As Integer = 1 To Colonne
                For R As Integer = 1 To righe
                    Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = TabStampa(R, C)
                    If DatiStampa.Nome > "" Then
                        StampaTestoCor(DatiStampa, e)
                    End If
                Next
            Next
            For Dx As Integer = 1 To 7
                Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = NoteBene(Dx)
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next

        Catch ex As Exception
            ' Errors are reported under "Stampa Tabella", the same label the grid-based reports
            ' use.
            MostraErrore(ex, "Stampa Tabella", "")
        End Try
    End Sub
    ''' <summary>
    ''' GrigliaDati must be set first: its column count is read before anything else. If that read
    ''' throws, the error is reported as "Stampa Tabella" and nothing is drawn.
    ''' </summary>
    Private Sub StampaRiepilogoImportiStipendi_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim MargineInferiore As Integer
        Dim MargineSinistro As Integer
        Dim MargineSuperiore, PosiXFin As Integer
        Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa
        Dim RigaAttuale As Integer

        Dim NoteBene(7) As VbStampaFunzioni.TipoDatiStampa
        Dim Criga, Ccolonne As Integer
        Dim Font As Font
        Try
            MargineSinistro = VbStampaFunzioni.FoglioStampa.MargineSinistro
            PosiXFin = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            MargineSuperiore = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            MargineInferiore = VbStampaFunzioni.FoglioStampa.MargineInferiore
            Ccolonne = GrigliaDati.ColumnCount
            ' Leaves fifteen spare rows beyond the grid's rows. DataGridView.RowCount also counts
            ' the new-row placeholder when AllowUserToAddRows is True.
            Criga = GrigliaDati.RowCount + 10 + 5
            ' Indexed (column, row). Example: a grid with 8 columns and 20 rows gives Ccolonne = 8
            ' and Criga = 35, so the array is 9 by 36.
            Dim TabellaDatiRiepilogoStipendio(Ccolonne, Criga) As VbStampaFunzioni.TipoDatiStampa
            Dim Dtipo(2) As VbStampaFunzioni.TipoDatiStampa

            RigaAttuale = 0
            ' The title keeps its leading and trailing spaces when drawn.
            StampaInizioReport(DatiStampaInizioReport, (" Riepilogo Importi Stipendi "), "", e)
            ' The three rules go into Dtipo at the same heights as in the other grid reports:
            ' PosiYIn + 55, PosiYIn + 180 and PosiYFin - 10.
            StampaLinea(Dtipo(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            StampaLinea(Dtipo(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
            StampaLinea(Dtipo(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
            Font = New Font("Arial", 9, FontStyle.Regular)
            Dim AltezzaRiga As Integer = Font.Height
            Font.Dispose()
            ' The / operator yields a Double, and assigning it to an Integer rounds to nearest
            ' (half to even) rather than truncating. For example, 760 / 14 = 54.29 gives 54.
            Dim RighePerPagina As Integer = (Dtipo(2).PosiY - Dtipo(1).PosiY) / AltezzaRiga
            ' The body gets the column-first array, the grid and e, and starts with RigaAttuale =
            ' 0.
            StampaCorpoRiepilogoImportiStipendi_StampaPagina(TabellaDatiRiepilogoStipendio, GrigliaDati, RigaAttuale, e)
            StampaNotaBene(NoteBene)
            For I As Integer = 1 To 35
                Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = DatiStampaInizioReport(I)
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next

            For Dx As Integer = 0 To 2
                StampaTestoCor(Dtipo(Dx), e)
            Next
            ' Rows drive the outer loop, but the array is indexed column first, so the lookup is
            ' (IC, IR). Index 0 in either dimension is skipped.
            For IR As Integer = 1 To Criga

                For IC As Integer = 1 To Ccolonne
                    Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = TabellaDatiRiepilogoStipendio(IC, IR)
                    If DatiStampa.Nome > "" Then
                        StampaTestoCor(DatiStampa, e)
                    End If

                Next
            Next
            ' The footer is drawn last, after the table.
            For K As Integer = 1 To 7
                Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa = NoteBene(K)
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next


        Catch ex As Exception
            ' A failure anywhere in the handler, including an unset GrigliaDati, ends the page
            ' with this message.
            MostraErrore(ex, "Stampa Tabella", "")
        End Try
    End Sub

    ''' <summary>
    ''' The header is drawn before the body call and the footer after it, so anything the body draws
    ''' through e sits between them in paint order. GrigliaDati must be set first.
    ''' </summary>
    Private Sub StampaStipendioMedio_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa
            Dim Criga, Ccolonne As Integer

            Ccolonne = GrigliaDati.ColumnCount
            ' Example: 12 grid rows give Criga = 12 + 10 + 5 = 27.
            Criga = GrigliaDati.RowCount + 10 + 5
            Dim colonne As New List(Of ClsTipoDatiStampa)
            Dim TabellaDatiStipendiMedio(Ccolonne, Criga) As ClsTipoDatiStampa
            ' In this handler Piede holds the footer notes and OTab holds the rules. This is the
            ' reverse of StampaStipendioMese_StampaPagina, where Piede holds the rules.
            Dim Piede(7) As VbStampaFunzioni.TipoDatiStampa
            ' Row counter handed to the body builder, starting at 0.
            Dim CCRigaAttule As Integer = 0
            StampaInizioReport(DatiStampaInizioReport, (" Calcolo Stipendio medio "), "", e)
            Dim OTab(2) As VbStampaFunzioni.TipoDatiStampa
            StampaLinea(OTab(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            StampaLinea(OTab(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
            StampaLinea(OTab(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)

            ' The footer is filled before any drawing. StampaNotaBene reports its own errors and
            ' returns False rather than throwing, so this handler carries on either way.
            StampaNotaBene(Piede)
            For K = 1 To 35
                If DatiStampaInizioReport(K).Nome > "" Then
                    StampaTestoCor(DatiStampaInizioReport(K), e)
                End If
            Next
            ' Only the grid, the counter and e are passed; no array of entries comes back to be
            ' drawn here.
            StampaCorpoStipendioMedio_StampaPagina(GrigliaDati, CCRigaAttule, e)
            For K = 1 To 7
                If Piede(K).Nome > "" Then
                    StampaTestoCor(Piede(K), e)
                End If
            Next
        Catch ex As Exception
            MostraErrore(ex, "Stampa Tabella", "")
        End Try
    End Sub
    ''' <summary>
    ''' Same drawing order as StampaStipendioMedio_StampaPagina; here the error text also carries
    ''' the stack trace.
    ''' </summary>
    Private Sub StampaMontanteContributivo_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim DatiStampaInizioReport(35) As VbStampaFunzioni.TipoDatiStampa
            Dim Criga, Ccolonne As Integer
            Ccolonne = GrigliaDati.ColumnCount
            Criga = GrigliaDati.RowCount + 10 + 5
            Dim TabellaDatiMontante(Ccolonne, Criga) As ClsTipoDatiStampa
            Dim Piede(7) As VbStampaFunzioni.TipoDatiStampa
            Dim CCRigaAttule As Integer = 0
            StampaInizioReport(DatiStampaInizioReport, (" Calcolo Montante contributivo "), "", e)
            Dim OTab(2) As VbStampaFunzioni.TipoDatiStampa
            StampaLinea(OTab(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            StampaLinea(OTab(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
            StampaLinea(OTab(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
            ' Here too Piede is the footer array and OTab holds the rules.
            StampaNotaBene(Piede)
            For K = 1 To 35
                If DatiStampaInizioReport(K).Nome > "" Then
                    StampaTestoCor(DatiStampaInizioReport(K), e)
                End If
            Next

            StampaCorpoMontanteContributivo_StampaPagina(GrigliaDati, CCRigaAttule, e)

            For K = 1 To 7
                If Piede(K).Nome > "" Then
                    StampaTestoCor(Piede(K), e)
                End If
            Next
        Catch ex As Exception
            MostraErrore(ex, "Stampa Tabella " & ex.StackTrace, "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills slots 1 to 22 of the header array and returns True, so the array needs an upper bound
    ''' of at least 22. Slot 0 is left as the caller passed it. The array is passed ByVal, but that
    ''' passes its reference, so the caller sees the filled entries. The outer frame is drawn on
    ''' e.Graphics right here, so it lies under the fields the caller draws afterwards.
    ''' </summary>
    Private Function StampaInizioReport(ByVal DatiStampaInizioReport() As VbStampaFunzioni.TipoDatiStampa, ByVal Testo01 As String, ByVal Testo02 As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim PosiY As Integer
        Dim AllineamentoCentrato As StringAlignment = StringAlignment.Center
        Dim AllineamentoSinistro As StringAlignment = StringAlignment.Near
        Dim NumRighe As Integer
        ' Full width of the print area. It is used as the frame width and, divided by 10, as the
        ' number of tab stops.
        Dim LimiteMargine As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa()
        Dim PuntoPartenza As Point
        ' Height of the print area; only LimiteInfMargine below uses it.
        NumRighe = VbStampaFunzioni.FoglioStampa.AltezzaAreaStampa()
        Dim PosiX, PosiXFin, LimiteStampaInferiore As Integer

        PosiX = VbStampaFunzioni.FoglioStampa.PosiXIn()
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn()
        Dim PosiY2 As Integer
        PosiY = VbStampaFunzioni.FoglioStampa.MargineSuperiore()
        LimiteStampaInferiore = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore()
        ' Top-left corner of the print area. Its Y is the base for the title band.
        PuntoPartenza = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn())
        Dim InizioTipo As New Point()
        Dim PosiX1 As Integer
        Dim PosiX2 As Integer
        Dim PosiX3 As Integer
        Dim PosiX4 As Integer
        Dim PosiX5 As Integer
        Dim PosiX6 As Integer
        Dim PosiX7 As Integer
        Dim PosiX8 As Integer
        Dim PosiX9 As Integer

        ' Row positions follow Tab(RT) = (RT + 5.5) * Altezza9, for RT from 1 to 12. With Altezza9
        ' = 14 this gives Tab(1) = 91, Tab(3) = 119, Tab(5) = 147 and Tab(7) = 175. Only the odd
        ' rows are used, two line heights apart, and the values do not include PosiYIn.
        Dim mmq As Integer = 6
        Dim mqq As Integer = 18
        Dim ND, RT, AltezzaArea As Integer
        ' ND = 18 - 6 = 12, so Tab has slots 0 to 12, and Tab(0) stays 0.
        ND = mqq - mmq
        Dim Tab(ND) As Integer
        For RT = 1 To ND
            ' With an odd Altezza9 the half step ends in .5, and CInt rounds half to even. For
            ' example, Altezza9 = 15 gives Tab(1) = 90 + 7.5 = 97.5, which becomes 98.
            Tab(RT) = CInt((((mmq + RT) - 1) * Altezza9) + (Altezza9 * 0.5))
        Next RT
        Dim LimiteSupMargine, LimiteInfMargine As Single

        Dim N, NR As Integer
        ' Integer division. A width of 750 gives NR = 75, so tab1 has slots 0 to 75; the loop sets
        ' mill to 0, 10, ..., 740 and leaves slot 75 at 0. LimiteSupMargine is then 750 / 75 = 10.
        NR = LimiteMargine \ 10
        ' If the width were under 10, NR would be 0. The floating-point divisions would then give
        ' infinity or NaN instead of throwing, and the loop below would not run.
        LimiteSupMargine = CDbl(LimiteMargine) / NR
        LimiteInfMargine = CDbl(NumRighe) / NR
        Dim tab1(NR) As VbStampaFunzioni.TipoTabulatore
        N = 10
        For M = 0 To NR - 1
            tab1(M).mill = M * N
        Next M
        PosiX1 = PosiX
        ' Column offsets of 2, 20, 70, 100, 110, 120, 150 and 170 go through
        ' TrasformainCentPollici and are added to PosiXIn. The fields below use PosiX1, PosiX2,
        ' PosiX3, PosiX7 and PosiX9.
        PosiX2 = PosiX + VBGenerali.TrasformainCentPollici(2)
        PosiX3 = PosiX + VBGenerali.TrasformainCentPollici(20)
        PosiX4 = PosiX + VBGenerali.TrasformainCentPollici(70)
        PosiX5 = PosiX + VBGenerali.TrasformainCentPollici(100)
        PosiX6 = PosiX + VBGenerali.TrasformainCentPollici(110)
        PosiX7 = PosiX + VBGenerali.TrasformainCentPollici(120)
        PosiX8 = PosiX + VBGenerali.TrasformainCentPollici(150)
        PosiX9 = PosiX + VBGenerali.TrasformainCentPollici(170)
        ' The frame starts four Altezza9 below PosiYIn, is eight Altezza9 tall (AltezzaArea) and
        ' spans the full width BaseAreaStampa.
        InizioTipo = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn() + (Altezza9 * 4))
        AltezzaArea = Altezza9 * 8
        Dim Size As New Size(LimiteMargine, AltezzaArea)
        Dim AreaR As New Rectangle(InizioTipo, Size)

        ' Painted on e straight away, before the caller draws any slot.
        e.Graphics.DrawRectangle(PennaCor, AreaR)
        Dim RegCol As Integer
        Dim pos As Integer
        ' Defaults go into every slot from 1 up before the named fields are set. Any property a
        ' field below leaves out keeps these values: a box (DisegnaRettangolo True), Font9, near
        ' alignment and the width from TrasformainCentPollici(20). Moving this loop after the
        ' fields would overwrite their settings.
        For pos = 1 To DatiStampaInizioReport.Count - 1
            With DatiStampaInizioReport(pos)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = VBGenerali.TrasformainCentPollici(20)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next
        ' Title and explanation share the band two Altezza9 below PosiYIn. The title is
        ' right-aligned in a filled, full-width box; the explanation is centred over the same band
        ' with no box.
        PosiY2 = PuntoPartenza.Y + (Altezza9 * 2)
        RegCol = 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = Font14BI
            .PosiX = PosiX1
            .PosiY = PosiY2
            ' Font height times 1.1, rounded on assignment: a height of 22 gives 24.2, stored as
            ' 24.
            .Altezza = Font14BI.Height * 1.1
            .AltezzaF = Font14BI.Height * 1.1
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With

        RegCol = RegCol + 1
        ' Only text, position, width, font, centring and the missing box differ from the defaults.
        ' With an empty Testo02 the slot is still drawn and shows nothing.
        With DatiStampaInizioReport(RegCol)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02


            .PosiX = PosiX1
            .PosiY = PosiY2

            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        RegCol = RegCol + 1
        With DatiStampaInizioReport(RegCol)
            ' First header row, on Tab(1): a label, then the request date in a centred box.
            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"
            .PosiX = PosiX2
            .PosiY = Tab(1)
            .DisegnaRettangolo = False
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
        End With
        RegCol += 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "DataRichiesta"
            ' ToShortDateString uses the current culture's short date pattern, so the printed
            ' format follows the machine's regional settings.
            .Testo = Date.Now.ToShortDateString
            .PosiX = PosiX3 + VBGenerali.TrasformainCentPollici(5)
            .PosiY = Tab(1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center
        End With
        RegCol += 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = PosiX2
            .PosiY = Tab(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            ' The remaining fields are nested inside this With, but each inner With names its own
            ' slot. Writes therefore go to the slot indexed there, not to slot 5. The Return True
            ' below leaves the function from inside the block.
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiSesso"
                .Testo = "Sesso"
                ' Right-aligned labels are one unit narrower than their offset from the value
                ' column (12 against 11 here, 28 against 27 below). This leaves a one-unit gap
                ' before the value.
                .PosiX = PosiX7 - VBGenerali.TrasformainCentPollici(12)
                .PosiY = Tab(3)
                .DisegnaRettangolo = False
                .LarghezzaF = VBGenerali.TrasformainCentPollici(11)
                .Larghezza = VBGenerali.TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Far
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiNatoil"
                .Testo = "Nato il"
                ' Right-aligned in the default 20-unit width: it starts at 170 - 21 = 149 and ends
                ' at 169, one unit before the birth date box at 170.
                .PosiX = PosiX9 - VBGenerali.TrasformainCentPollici(21)
                .PosiY = Tab(3)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Far
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                ' Two Chr(32) spaces separate surname and name. The 86-unit box starts at PosiX3
                ' (20) and ends at 106, before the sex label starts at 120 - 12 = 108.
                .Nome = "CognomeNome"
                .Testo = VbAvvioPensione.DatiAnagrafe.Cognome & Chr(32) & Chr(32) & VbAvvioPensione.DatiAnagrafe.Nome
                .PosiX = PosiX3
                .PosiY = Tab(3)
                .DisegnaRettangolo = True
                .LarghezzaF = VBGenerali.TrasformainCentPollici(86)
                .Larghezza = VBGenerali.TrasformainCentPollici(86)
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "Sesso"
                ' The sex value box runs from 120 to 131 units, with the text centred.
                .Testo = VbAvvioPensione.DatiAnagrafe.Sesso
                .PosiX = PosiX7
                .PosiY = Tab(3)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(11)
                .Larghezza = VBGenerali.TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "NatoIl"
                ' Default 20-unit box at PosiX9, so it spans 170 to 190 units.
                .Testo = VbAvvioPensione.DatiAnagrafe.DataNascita
                .PosiX = PosiX9
                .PosiY = Tab(3)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "EtiQualifica"
                .Testo = "Qualifica"
                .PosiX = PosiX2
                ' Row 5 carries the job title, the legal entry date and the economic entry date.
                .PosiY = Tab(5)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "Qualifica"
                ' The job title here comes from NomeMansioneImmissione on the shared DatiAnagrafe;
                ' StampaInizioReport_No_Pensione looks it up through TrovaNomeMansione instead.
                .Testo = VbAvvioPensione.DatiAnagrafe.NomeMansioneImmissione
                .PosiX = PosiX3
                .PosiY = Tab(5)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(73)
                .Larghezza = VBGenerali.TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiImmGiuridica"
                .Testo = "Imm Giuridica"
                ' The label spans 92 to 119 units, right-aligned, leaving one unit before the date
                ' at 120.
                .PosiX = PosiX7 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = Tab(5)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "ImmGiuridica"
                .Testo = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
                .PosiX = PosiX7
                .PosiY = Tab(5)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiImmEconomica"
                .Testo = "Imm. Economica"
                ' Same pattern against PosiX9: the label runs from 142 to 169 and the value starts
                ' at 170.
                .PosiX = PosiX9 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = Tab(5)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "ImmEconomica"
                .Testo = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
                .PosiX = PosiX9
                .PosiY = Tab(5)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                ' Row 7 carries the pension type and the two pension dates.
                .Nome = "EtiTipoPensione"
                .Testo = "Pensione"
                .PosiX = PosiX2
                .PosiY = Tab(7)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                ' TipoPensione keeps the default box, because DisegnaRettangolo is not overridden
                ' here.
                .Nome = "TipoPensione"
                .Testo = VbAvvioPensione.DatiAnagrafe.NomeTipoPensione
                .PosiX = PosiX3
                .PosiY = Tab(7)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(73)
                .Larghezza = VBGenerali.TrasformainCentPollici(73)
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiDataPensione"
                .Testo = "Pens. Vecchiaia "
                .PosiX = PosiX7 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = Tab(7)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "DataPensione"
                ' DataPensioneVecchiaia is formatted with ToShortDateString, so it follows the
                ' machine's short date pattern.
                .Testo = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.ToShortDateString
                .PosiX = PosiX7
                .PosiY = Tab(7)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiDataPensioneAnz"
                .Testo = "Pens. Anzianità"
                .PosiX = PosiX9 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = Tab(7)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "DataPensioneAnz"
                ' This date is read from CAV_DatePensionamento, not from DatiAnagrafe.
                .Testo = VbAvvioPensione.CAV_DatePensionamento.DataPensioneAnzianita
                .PosiX = PosiX9
                .PosiY = Tab(7)
                .AllineamentoF = StringAlignment.Center
            End With

            ' This is the only exit; at this point slots 1 to 22 are filled.
            Return True

        End With

    End Function
    ''' <summary>
    ''' Same header as StampaInizioReport, but the left-hand labels and values sit one column
    ''' further right, and a Ruolo row replaces the pension rows. It uses slots 0 to 18. Person data
    ''' comes from the Anagrafe field, which must be set beforehand; only Ruolo reads
    ''' VbAvvioPensione.DatiAnagrafe. No frame is drawn here: it is stored in slot 0, which the
    ''' defaults loop skips, so a caller must draw slot 0 to show it.
    ''' </summary>
    Private Function StampaInizioReport_No_Pensione(ByVal DatiStampaInizioReport() As VbStampaFunzioni.TipoDatiStampa, ByVal Testo01 As String, ByVal Testo02 As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim PosiY As Integer
        Dim AllineamentoCentrato As StringAlignment = StringAlignment.Center
        Dim NumRighe As Integer
        Dim LimiteMargine As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa()
        Dim PuntoPartenza As Point
        NumRighe = VbStampaFunzioni.FoglioStampa.AltezzaAreaStampa()
        Dim PosiX, PosiXFin, LimiteStampaInferiore As Integer

        PosiX = VbStampaFunzioni.FoglioStampa.PosiXIn()
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn()
        ' PosiY1 and PosiY2 are Int16, so PosiYIn + 2 * Altezza9 must stay within 32767; the same
        ' limit applies to AltezzaVoce.
        Dim PosiY1, PosiY2 As Int16
        PosiY = VbStampaFunzioni.FoglioStampa.MargineSuperiore()
        LimiteStampaInferiore = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore()
        PuntoPartenza = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn())
        Dim InizioTipo As New Point()
        Dim PosiX1 As Integer
        Dim PosiX2 As Integer
        Dim PosiX3 As Integer
        Dim PosiX4 As Integer
        Dim PosiX5 As Integer
        Dim PosiX6 As Integer
        Dim PosiX7 As Integer
        Dim PosiX8 As Integer
        Dim PosiX9 As Integer

        Dim mmq As Integer = 6
        Dim mqq As Integer = 18
        Dim ND, RT, AltezzaArea As Integer
        ' Row height for Tab, taken from Altezza9 into an Int16. The Tab formula itself matches
        ' StampaInizioReport.
        Dim AltezzaVoce As Int16 = Altezza9
        ND = mqq - mmq
        Dim Tab(ND) As Integer
        For RT = 1 To ND
            Tab(RT) = CInt((((mmq + RT) - 1) * AltezzaVoce) + (AltezzaVoce * 0.5))
        Next RT
        Dim LimiteSupMargine, LimiteInfMargine As Single

        Dim N, NR As Integer
        NR = LimiteMargine \ 10
        LimiteSupMargine = CDbl(LimiteMargine) / NR
        LimiteInfMargine = CDbl(NumRighe) / NR
        Dim tab1(NR) As VbStampaFunzioni.TipoTabulatore
        N = 10
        For M = 0 To NR - 1
            tab1(M).mill = M * N
        Next M
        PosiX1 = PosiX
        PosiX2 = PosiX + VBGenerali.TrasformainCentPollici(2)
        PosiX3 = PosiX + VBGenerali.TrasformainCentPollici(20)
        PosiX4 = PosiX + VBGenerali.TrasformainCentPollici(70)
        PosiX5 = PosiX + VBGenerali.TrasformainCentPollici(100)
        PosiX6 = PosiX + VBGenerali.TrasformainCentPollici(110)
        PosiX7 = PosiX + VBGenerali.TrasformainCentPollici(120)
        PosiX8 = PosiX + VBGenerali.TrasformainCentPollici(150)
        PosiX9 = PosiX + VBGenerali.TrasformainCentPollici(170)
        InizioTipo = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn() + (Altezza9 * 4))
        AltezzaArea = Altezza9 * 8
        Dim Size As New Size(LimiteMargine, AltezzaArea)
        Dim AreaR As New Rectangle(InizioTipo, Size)
        ' The frame is stored as data in slot 0 instead of being painted. Its top is
        ' MargineSuperiore + 4 Altezza9, while StampaInizioReport places its frame from PosiYIn.
        With DatiStampaInizioReport(0)
            .Nome = "Rettangolo"
            .Testo = "Rettangolo"
            .PennaRettangolo = PennaCor
            .Font = Font14BI
            .PosiX = PosiX
            .PosiY = PosiY + (Altezza9 * 4)
            .Altezza = AltezzaArea
            .AltezzaF = AltezzaArea
            .LarghezzaF = LimiteMargine
            .Larghezza = LimiteMargine
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = -2
        End With

        ' RegCol starts at 0 and is incremented before each use, so the title lands in slot 1.
        Dim RegCol As Integer = 0
        ' pos is an Int16, so the array's upper bound must stay within 32767.
        Dim pos As Int16
        For pos = 1 To DatiStampaInizioReport.Count - 1
            With DatiStampaInizioReport(pos)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = VBGenerali.TrasformainCentPollici(20)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next
        PosiY2 = PuntoPartenza.Y + (Altezza9 * 2)
        RegCol = RegCol + 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = Font14BI
            ' Title and explanation start at PosiX2 instead of PosiX1, still with the full
            ' BaseAreaStampa width.
            .PosiX = PosiX2
            .PosiY = PosiY2
            .Altezza = Font14BI.Height * 1.1
            .AltezzaF = Font14BI.Height * 1.1
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With

        RegCol = RegCol + 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02


            .PosiX = PosiX2
            .PosiY = PosiY2

            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        ' PosiY1 indexes Tab and steps by 2 for each row (1, 3, 5, 7), giving the same rows
        ' StampaInizioReport uses as literals.
        RegCol = RegCol + 1
        PosiY1 = 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"
            ' Left-hand labels move from PosiX2 to PosiX3, and values from PosiX3 to PosiX4: one
            ' column further right than in StampaInizioReport.
            .PosiX = PosiX3
            .PosiY = Tab(PosiY1)
            .DisegnaRettangolo = False
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
        End With
        RegCol += 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "DataRichiesta"
            .Testo = Date.Now.ToShortDateString
            .PosiX = PosiX4 + VBGenerali.TrasformainCentPollici(5)
            .PosiY = Tab(PosiY1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center
        End With
        PosiY1 = PosiY1 + 2
        RegCol += 1
        With DatiStampaInizioReport(RegCol)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = PosiX3
            .PosiY = Tab(PosiY1)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiSesso"
                .Testo = "Sesso"
                .PosiX = PosiX7 - VBGenerali.TrasformainCentPollici(12)
                .PosiY = Tab(PosiY1)
                .DisegnaRettangolo = False
                .LarghezzaF = VBGenerali.TrasformainCentPollici(11)
                .Larghezza = VBGenerali.TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Far
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiNatoil"
                .Testo = "Nato il"
                .PosiX = PosiX9 - VBGenerali.TrasformainCentPollici(21)
                .PosiY = Tab(PosiY1)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Far
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "CognomeNome"
                ' Name, sex, birth date and entry dates come from the Anagrafe field, so a Nothing
                ' Anagrafe throws here.
                .Testo = Anagrafe.Cognome & Chr(32) & Chr(32) & Anagrafe.Nome
                .PosiX = PosiX4
                .PosiY = Tab(PosiY1)
                .DisegnaRettangolo = True
                .LarghezzaF = VBGenerali.TrasformainCentPollici(86)
                .Larghezza = VBGenerali.TrasformainCentPollici(86)
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "Sesso"
                .Testo = Anagrafe.Sesso
                .PosiX = PosiX7
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(11)
                .Larghezza = VBGenerali.TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "NatoIl"
                .Testo = Anagrafe.DataNascita
                .PosiX = PosiX9
                .PosiY = Tab(PosiY1)
                .AllineamentoF = StringAlignment.Center
            End With
            PosiY1 = PosiY1 + 2
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "EtiQualifica"
                .Testo = "Qualifica"
                .PosiX = PosiX3
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "Qualifica"
                ' The job title is looked up through TrovaNomeMansione, with Anagrafe indexed with
                ' True.
                .Testo = VBGenerali.TrovaNomeMansione(Anagrafe(True))
                .PosiX = PosiX4
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(73)
                .Larghezza = VBGenerali.TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With
            ' Advancing to row 7 here means the entry dates below share row 7 with the Ruolo
            ' entries, instead of sitting on row 5.
            PosiY1 = PosiY1 + 2

            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "EtiRuolo"
                .Testo = "Ruolo "
                ' The Ruolo label sits at PosiX4 and its value at PosiX5, further right than the
                ' other left-hand pairs.
                .PosiX = PosiX4
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)

                .Nome = "Ruolo"
                .Testo = VbAvvioPensione.DatiAnagrafe.C_Carriera.TipoRuolo
                .PosiX = PosiX5
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(73)
                .Larghezza = VBGenerali.TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiImmGiuridica"
                .Testo = "Imm Giuridica"
                .PosiX = PosiX7 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "ImmGiuridica"
                .Testo = Anagrafe.DataImmissioneGiuridica
                .PosiX = PosiX7
                .PosiY = Tab(PosiY1)
                .AllineamentoF = StringAlignment.Center
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "EtiImmEconomica"
                .Testo = "Imm. Economica"
                .PosiX = PosiX9 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = Tab(PosiY1)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With
            RegCol = RegCol + 1
            With DatiStampaInizioReport(RegCol)
                .Nome = "ImmEconomica"
                .Testo = Anagrafe.DataImmissioneEconomica
                .PosiX = PosiX9
                .PosiY = Tab(PosiY1)
                .AllineamentoF = StringAlignment.Center
            End With

            ' Returns with slots 0 to 18 filled.
            Return True

        End With

    End Function

    ''' <summary>
    ''' Fills slots 1 to 7 of the footer array, so callers need an upper bound of at least 7. If
    ''' anything throws, it reports through MostraErrore and returns False. Two slots share the Nome
    ''' "Data"; the draw loops only need Nome to be non-empty.
    ''' </summary>
    Private Function StampaNotaBene(ByVal DatiStampaNotaBene() As VbStampaFunzioni.TipoDatiStampa) As Boolean
        Dim AltezzaRiga As Integer
        Dim PosiX As Integer
        Dim PosiY As Integer
        Dim RegCol As Integer
        Try
            Dim PosiYFin As Integer

            ' The footer is placed from MargineSinistro, while the header uses PosiXIn.
            PosiX = VbStampaFunzioni.FoglioStampa.MargineSinistro()
            PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin()
            ' Every vertical step below is a multiple of Font9's height.
            AltezzaRiga = Font9.Height
            PosiY = PosiYFin

            ' Layout counts from PosiYFin with h = Font9.Height. The rule sits at -2h, the
            ' disclaimer and date row at -1.5h, and the next rows at -0.5h, +0.5h and +1.5h. With
            ' h = 14 that is -28, -21, -7, +7 and +21, so the last two rows fall below PosiYFin.
            ' With an odd h the half step is rounded half to even.
            PosiY = PosiY - (2 * AltezzaRiga)
            RegCol = 1
            ' Slot 1 is the rule: no text, a full-width box, and RapportoAltezzaRiga = -1.
            With DatiStampaNotaBene(RegCol)
                .Nome = "Linea"
                .Testo = ""
                .PosiX = PosiX
                .PosiY = PosiY
                .PennaRettangolo = PennaCor
                .ColoreRettangolo = Brushes.Black
                .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
                .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = -1
                .AllineamentoF = StringAlignment.Center
            End With
            ' Example with an odd h = 15 and PosiYFin = 1000: PosiY goes to 970, then 970 + 7.5 =
            ' 977.5, which is stored as 978.
            PosiY = PosiY + (0.5 * AltezzaRiga)

            RegCol = RegCol + 1
            With DatiStampaNotaBene(RegCol)
                ' Slots 2 to 4 share one row: the disclaimer from the left margin, 130 units wide,
                ' a "Data" label at 150, and today's date at 165.
                .Nome = "Testo01"
                .Testo = "Gli importi sono solo indicativi"
                .Font = Font9I
                .PennaRettangolo = PennaCor
                .PosiX = PosiX
                .PosiY = PosiY
                .LarghezzaF = VBGenerali.TrasformainCentPollici(130)
                .Larghezza = VBGenerali.TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            RegCol = RegCol + 1
            With DatiStampaNotaBene(RegCol)
                .Nome = "Data"
                .Testo = "Data"
                .Font = Font9
                .PosiX = PosiX + VBGenerali.TrasformainCentPollici(150)
                .PosiY = PosiY
                .PennaRettangolo = PennaCor
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Center
                .RapportoAltezzaRiga = 1
                .PennaRettangolo = PennaCor
            End With
            RegCol = RegCol + 1
            With DatiStampaNotaBene(RegCol)
                .Nome = "Data"
                ' Today's date from ToShortDateString, in the current culture's short format.
                .Testo = Date.Now.ToShortDateString
                .Font = Font9I
                .PosiX = PosiX + VBGenerali.TrasformainCentPollici(165)
                .PosiY = PosiY
                .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
                .Larghezza = VBGenerali.TrasformainCentPollici(20)
                .PennaRettangolo = PennaCor
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With


            ' Each following note moves down one full line.
            PosiY = PosiY + AltezzaRiga

            RegCol = RegCol + 1
            With DatiStampaNotaBene(RegCol)
                .Nome = "Testo02"
                .Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2019"
                .Font = Font9I
                .PosiX = PosiX
                .PosiY = PosiY
                ' This note gets 230 units, wider than the other notes.
                .LarghezzaF = VBGenerali.TrasformainCentPollici(230)
                .Larghezza = VBGenerali.TrasformainCentPollici(230)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            PosiY = PosiY + AltezzaRiga

            RegCol = RegCol + 1
            With DatiStampaNotaBene(RegCol)

                .Nome = "Testo03"
                .Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"
                .Font = Font9I
                .PosiX = PosiX
                .PosiY = PosiY
                .LarghezzaF = VBGenerali.TrasformainCentPollici(130)
                .Larghezza = VBGenerali.TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            PosiY = PosiY + AltezzaRiga

            RegCol = RegCol + 1
            With DatiStampaNotaBene(RegCol)
                .Nome = "Testo04"
                .Testo = "Elaborazione: Programma Pensioni2020"
                .Font = Font9I
                ' Right-aligned in a box from 120 to 185 units, so its right edge lines up with
                ' the end of the date box (165 + 20).
                .PosiX = PosiX + VBGenerali.TrasformainCentPollici(120)
                .PosiY = PosiY
                .PennaRettangolo = PennaCor
                .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
                .Larghezza = VBGenerali.TrasformainCentPollici(65)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 1
            End With
            Return True
        Catch ex As Exception
            ' Errors are reported and turned into False. The handlers in this class ignore that
            ' value, so drawing continues with whatever slots were already filled.
            MostraErrore(ex, "Stampa Nota Bene", "")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Always returns False and draws nothing.
    ''' </summary>
    Friend Function BakStampaInizioPagina(ByVal Testo As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Return False

    End Function
    ''' <summary>
    ''' Always returns False and draws nothing.
    ''' </summary>
    Public Function BakStampaInizioReport(ByVal Testo As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Return False

    End Function
    ''' <summary>
    ''' Always returns False.
    ''' </summary>
    Public Function BakStampaCorpoReport(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        For Riga As Integer = 1 To 40

            StampaTestoCor(DatiStampa, e)
        Next Riga
        Return False

    End Function
End Class
