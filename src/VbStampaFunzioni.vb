' Lays out and draws A4 report pages with System.Drawing.Printing. DocumentoCampione carries the
' page settings set by ImpostaDocumentoCampione, and TipoFoglioStampa recomputes margins and
' print-area bounds from it on every call, so that setup must run before any layout is computed.
' The layout routines fill arrays of TipoDatiStampa records (text, font, position, box sizes,
' alignment, row-height ratio) for the report header, the closing note, rule lines and grid
' columns. StampaTestoCor and C_StampaTestoCor turn one record into a line, a frame or a filled
' text box on a page's Graphics. StampaInizioReport and EldazaStampaFinePagina also draw directly,
' StampaGriglia prints a calibration grid, and DocumentoStampa takes its settings from
' DocumentoCampione and is shown through StampaEtichette.
Imports System.IO.Path
Imports System.Drawing.Printing 'per Printing.PrintDocument
Imports System.Drawing.Drawing2D

Module VbStampaFunzioni

    ''' <summary>
    ''' DocumentoCampione is the reference document. Every TipoFoglioStampa measurement reads its
    ''' DefaultPageSettings at the moment it is called, so the A4 size and the 39-unit margins set
    ''' by ImpostaDocumentoCampione must already be in place when any layout coordinate is computed.
    ''' </summary>
    Public DocumentoCampione As New PrintDocument()
    ''' <summary>
    ''' DocumentoStampa is the document handed to the print and preview dialogs in StampaEtichette.
    ''' DocumentoStampa_SettaPaginaStampa makes it share DocumentoCampione's printer and page
    ''' settings.
    ''' </summary>
    Public DocumentoStampa As New PrintDocument()
    ''' <summary>
    ''' FoglioStampa stores no page data apart from AltezzaIntestazione. Its functions recompute
    ''' margins and area bounds from DocumentoCampione on each call, so the default instance is
    ''' enough.
    ''' </summary>
    Friend FoglioStampa As TipoFoglioStampa
    ''' <summary>
    ''' StampaInizioReport compares the early-retirement date against this cut-off and prints that
    ''' date only when it is later.
    ''' </summary>
    Friend DataErrata As Date = DataErrataP

    ''' <summary>
    ''' Turns the page settings into print-area coordinates in PageSettings units, which are
    ''' hundredths of an inch. With the A4 size 827 × 1169 and margins of 39, the printable width is
    ''' 749 and the printable height is 1091.
    ''' </summary>
    Structure TipoFoglioStampa
        Friend AltezzaIntestazione As Integer
        ''' <summary>
        ''' The top offset is the margin minus the printer's non-printable hard margin. For example,
        ''' a HardMarginY of 15 gives 39 - 15 = 24, so the value depends on the default printer.
        ''' </summary>
        Friend Function MargineSuperiore() As Integer
            Return DocumentoCampione.DefaultPageSettings.Margins.Top - DocumentoCampione.DefaultPageSettings.HardMarginY
        End Function
        Friend Function MargineSinistro() As Integer
            Return DocumentoCampione.DefaultPageSettings.Margins.Left - DocumentoCampione.DefaultPageSettings.HardMarginX
        End Function
        ''' <summary>
        ''' Right and bottom return the raw margin with no hard-margin correction, unlike
        ''' MargineSuperiore and MargineSinistro.
        ''' </summary>
        Friend Function MargineDestro() As Integer
            Return DocumentoCampione.DefaultPageSettings.Margins.Right
        End Function
        Friend Function MargineInferiore() As Integer
            Return DocumentoCampione.DefaultPageSettings.Margins.Bottom
        End Function
        ''' <summary>
        ''' Bounds follows the paper size and orientation, so portrait A4 gives a width of 827 and a
        ''' height of 1169.
        ''' </summary>
        Friend Function LarghezzaPagina() As Integer
            Return DocumentoCampione.DefaultPageSettings.Bounds.Width
        End Function
        Friend Function AltezzaPagina() As Integer
            Return DocumentoCampione.DefaultPageSettings.Bounds.Height
        End Function
        ''' <summary>
        ''' This is the height between the top and bottom margins: 1169 - (39 + 39) = 1091. It uses
        ''' the raw margins, so it does not change with the printer's hard margin.
        ''' </summary>
        Friend Function AltezzaAreaStampa() As Integer
            Return AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function
        ''' <summary>
        ''' Uses the same formula as AltezzaAreaStampa and therefore returns the same value.
        ''' </summary>
        Friend Function AltezzaAreaIntestazione() As Integer
            Return AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function
        ''' <summary>
        ''' This is the width between the left and right margins: 827 - (39 + 39) = 749. Layout code
        ''' uses it as the full-width box size for titles and rule lines.
        ''' </summary>
        Friend Function BaseAreaStampa() As Integer
            Return LarghezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Left + DocumentoCampione.DefaultPageSettings.Margins.Right)
        End Function
        Friend Function LimiteStampaSuperiore() As Integer
            Return MargineSuperiore()
        End Function
        ''' <summary>
        ''' The bottom limit is measured from the top edge of the page: 1169 - 39 = 1130. Unlike
        ''' LimiteStampaSuperiore, it is not shifted by the hard margin.
        ''' </summary>
        Friend Function LimiteStampaInferiore() As Integer
            Return AltezzaPagina() - MargineInferiore()
        End Function
        Friend Function PosiXIn() As Integer
            Return MargineSinistro()
        End Function
        ''' <summary>
        ''' Right edge of the print area: the hard-margin-corrected left margin plus the 749 width.
        ''' With a HardMarginX of 15 this is 24 + 749 = 773.
        ''' </summary>
        Friend Function PosiXFIn() As Integer
            Return MargineSinistro() + BaseAreaStampa()
        End Function
        Friend Function PosiYIn() As Integer
            Return MargineSuperiore()
        End Function
        ''' <summary>
        ''' Bottom of the print area in the same shifted frame as PosiYIn. StampaNotaBene builds the
        ''' closing note upward from this value.
        ''' </summary>
        Friend Function PosiYFin() As Integer
            Return MargineSuperiore() + AltezzaAreaStampa()
        End Function
    End Structure
    ''' <summary>
    ''' Holds one tab stop as two independent integers. The conversion functions read these fields
    ''' but never update one from the other.
    ''' </summary>
    Friend Structure TipoTabulatore


        ''' <summary>
        ''' StampaInizioReport and StampaGriglia set this to the column index times 10, giving 0,
        ''' 10, 20 and so on.
        ''' </summary>
        Public mill As Integer  'CENTESIMO di pollice
        ''' <summary>
        ''' Divides poll, not mill, by 2.539 and rounds with CInt. For example, poll 254 gives
        ''' 100.04, which is returned as 100.
        ''' </summary>
        Friend Function mm() As Integer
            Return CInt(poll / 2.539)
        End Function
        ''' <summary>
        ''' Multiplies mill by 2.539 and rounds with CInt. For example, mill 100 gives 253.9, which
        ''' is returned as 254.
        ''' </summary>
        Friend Function pp() As Integer
            Return CInt(mill * 2.539)
        End Function


        Public poll As Integer  'In Mm.

    End Structure
    ''' <summary>
    ''' Describes one printable item: text, font, pens and brushes, a top-left position, an outer
    ''' box size (Larghezza/Altezza), a text box size (LarghezzaF/AltezzaF), alignment and a
    ''' row-height ratio. StampaTestoCor reads a record to decide whether to draw a line, a bare
    ''' frame, or a filled and framed text box. Because it is a Structure, it is copied on
    ''' assignment, so layout code writes through With arr(i) to change the array element itself.
    ''' </summary>
    Friend Structure TipoDatiStampa
        Public IndiceColonna As Integer
        Public NumeroPagina As Integer
        Public Nome As String
        Public Testo As String
        Public Font As Font
        Public PennaTesto As Pen
        Public PennaRettangolo As Pen
        Public ColoreRettangolo As Brush
        Public Coloretesto As Brush
        ''' <summary>
        ''' PosiX and PosiY are the shared top-left corner of both the outer box and the text box in
        ''' StampaTestoCor.
        ''' </summary>
        Public PosiX As Integer  'In CentesimiDiPOllice
        Public PosiY As Integer
        Public PosiXRet As Integer
        Public PosiYRet As Integer
        Public Larghezza As Integer
        Public Altezza As Integer
        ''' <summary>
        ''' LarghezzaF and AltezzaF size the text layout rectangle. AltezzaF also acts as the switch
        ''' in Dimensioni and DimensioniF: a value of 0 means the font-based row height is used
        ''' instead.
        ''' </summary>
        Public LarghezzaF As Integer
        Public AltezzaF As Integer
        Public ColoraRettangolo As Boolean
        Public DisegnaRettangolo As Boolean
        Public AllineamentoCor As StringAlignment
        Public AllineamentoF As StringAlignment 'Allineamento del testo all'interno dell'area di stampa TipoDatiStampa
        ''' <summary>
        ''' StampaTestoCor treats exactly -1 as a horizontal rule and exactly -2 as an empty frame.
        ''' Any value of 0 or below gives a row height of 0.
        ''' </summary>
        Public RapportoAltezzaRiga As Single ' RapportoAltezzaRiga<0 Indica righe orizzontali o verticali
        'Default =1 (Altezza riga normale) 0 Altezza Zero
        Public FormatoStampa As String
        ''' <summary>
        ''' DatiColonneGriglia copies this flag from the grid column's Visible property.
        ''' </summary>
        Public Visibile As Boolean
        ''' <summary>
        ''' Clamps the ratio so that zero and every negative marker (-1, -2) yield 0. This keeps
        ''' rule and frame records from getting a text row height.
        ''' </summary>
        Private Function PriRapportoAltezzaRiga() As Single
            If Me.RapportoAltezzaRiga > 0 Then
                Return Me.RapportoAltezzaRiga
            Else
                Return 0
            End If
        End Function
        Friend Function Colore() As Color
            Return Color.Black
        End Function
        Friend Function PuntoIN() As Point
            Dim P As Point
            P.X = Me.PosiX
            P.Y = Me.PosiY
            Return P
        End Function
        Friend Function PuntoINRett() As Point
            Dim P As Point
            P.X = Me.PosiXRet
            P.Y = Me.PosiYRet
            Return P
        End Function
        ''' <summary>
        ''' Outer box size: the height is Altezza when AltezzaF is non-zero, otherwise the font row
        ''' height. Because the test is on AltezzaF, setting Altezza alone has no effect while
        ''' AltezzaF is 0. For example, ratio 1, Font.Height 14 and AltezzaF 0 give a box 14 high.
        ''' </summary>
        Friend Function Dimensioni() As Size
            Dim s As Size
            If AltezzaF = 0 Then
                s.Height = Me.AltezzaRiga()
            Else
                s.Height = Me.Altezza
            End If
            s.Width = Me.Larghezza
            Return s
        End Function
        ''' <summary>
        ''' Builds the text box size the same way, from LarghezzaF and AltezzaF.
        ''' </summary>
        Friend Function DimensioniF() As Size
            Dim s As Size
            If AltezzaF = 0 Then
                s.Height = Me.AltezzaRiga()
            Else
                s.Height = Me.AltezzaF
            End If
            s.Width = Me.LarghezzaF
            Return s
        End Function
        ''' <summary>
        ''' Multiplies Font.Height by the ratio and converts the result to Integer on return, with
        ''' VB's round-half-to-even. For example, height 22 with ratio 2 gives 44, and 15 × 1.5 =
        ''' 22.5 becomes 22. Font is read only when the ratio is positive, so line and frame records
        ''' may leave Font as Nothing.
        ''' </summary>
        Friend Function AltezzaRiga() As Integer
            If Me.PriRapportoAltezzaRiga > 0 Then
                Return Me.Font.Height * PriRapportoAltezzaRiga()
            Else
                Return 0
            End If
        End Function

        ''' <summary>
        ''' Returns Font.Size in the font's own unit, which is points for these Arial fonts,
        ''' converted to Integer.
        ''' </summary>
        Friend Function LarghezzaFont() As Integer
            Return Me.Font.Size
        End Function
        ''' <summary>
        ''' Estimates text width as the character count times LarghezzaFont, without measuring
        ''' through Graphics. For example, 10 characters at size 9 give 90.
        ''' </summary>
        Friend Function LarghezzaTesto() As Integer
            Return CStr(Me.Testo).Length * Me.LarghezzaFont
        End Function

    End Structure


    ''' <summary>
    ''' Points DocumentoCampione at the default printer with portrait A4 (827 × 1169) and margins of
    ''' 39 on every side. All TipoFoglioStampa values depend on these settings. The function always
    ''' returns True.
    ''' </summary>
    Public Function ImpostaDocumentoCampione() As Boolean
        Dim NomeStampantePredefinita As String = StampantePredefinita()
        ' A new PrinterSettings refers to the default printer, so the hard margins later read by
        ' MargineSuperiore and MargineSinistro come from that printer.
        DocumentoCampione.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
        With DocumentoCampione.DefaultPageSettings
            ' settaggio dimensioni e orientamento della pagina
            .PaperSize = New Printing.PaperSize("A4", 827, 1169)
            .Landscape = False

            ' settaggio margini
            .Margins.Top = 39
            .Margins.Bottom = 39
            .Margins.Left = 39
            .Margins.Right = 39
        End With
        Return True
    End Function
    Public Function StampaInizioPagina() As Boolean
        Return False

    End Function
    ''' <summary>
    ''' Fills entries 1 through 21 with the header layout: title, subtitle, personal data labels and
    ''' values, the pension row and a rule line. It draws nothing. Entry 0 is left alone, so the
    ''' array needs at least 22 elements; a shorter one raises IndexOutOfRangeException, because
    ''' there is no error handling here. Coordinates derive from FoglioStampa, so
    ''' ImpostaDocumentoCampione must run first.
    ''' </summary>
    Public Function RptInizioReport(DatiStampaInizioReport() As VbStampaFunzioni.TipoDatiStampa, Testo01 As String, Testo02 As String) As Boolean
        Dim Fintestazione As New Font("Arial", 9, FontStyle.Regular)
        Dim FintestazioneC As Font = New Font("Arial", 9, FontStyle.Italic)
        Dim FintestazioneBI As Font = New Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

        Dim Fc As New Font("Arial", 12, FontStyle.Regular)
        Dim Fcn As Font = New Font("Arial", 12, FontStyle.Bold)
        Dim Fcbi As Font = New Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim FTit As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim FCIT As Font = New Font("Arial", 14, FontStyle.Italic)
        Dim FTitbi As Font = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

        ' This one pen instance is shared by every record set below, as both frame pen and text
        ' pen.
        Dim PennaGrigliaSottile As Pen = New Pen(Color.Black, 0.05)
        ' Base step for vertical spacing. Row gaps below are multiples of this 9-point line
        ' height.
        Dim AltezzaCarattere As Integer = Fintestazione.Height
        Dim Centro As StringAlignment = StringAlignment.Center
        Dim Sinistra As StringAlignment = StringAlignment.Near
        ' punto1 is the print-area top-left corner; only its Y is used, as the starting value of
        ' Criga.
        Dim punto1 As Point = New Point(FoglioStampa.PosiXIn(), FoglioStampa.PosiYIn())
        Dim punto2 As New Point

        Dim Criga As Integer
        Dim XIn As Integer = FoglioStampa.PosiXIn()
        Dim XFin As Integer = FoglioStampa.PosiXFIn()
        Dim X1 As Integer
        Dim X2 As Integer
        Dim X3 As Integer
        Dim X4 As Integer
        Dim X5 As Integer
        Dim X6 As Integer
        Dim X7 As Integer
        Dim X8 As Integer
        Dim nr As Integer

        ' Column anchors: each X is PosiXIn plus an offset passed through TrasformainCentPollici,
        ' with offsets 16, 86, 97, 117, 137, 150 and 175. Cells placed at X3, X4 and X5 therefore
        ' line up across the label and value rows.
        X1 = XIn
        X2 = CInt(CSng(XIn) + TrasformainCentPollici(16))
        X3 = CInt(CSng(XIn) + TrasformainCentPollici(86))
        X4 = CInt(CSng(XIn) + TrasformainCentPollici(97))
        X5 = CInt(CSng(XIn) + TrasformainCentPollici(117))
        X6 = CInt(CSng(XIn) + TrasformainCentPollici(137))
        X7 = CInt(CSng(XIn) + TrasformainCentPollici(150))
        X8 = CInt(CSng(XIn) + TrasformainCentPollici(175))

        'Tabella 1 

        For nr = 1 To DatiStampaInizioReport.Count - 1
            ' Resets every entry from 1 to the end to the defaults before any entry is
            ' specialised. Nome, Testo, PosiX, PosiY, Altezza and AltezzaF are not reset, so a
            ' slot keeps its earlier values for these fields unless they are assigned below.
            With DatiStampaInizioReport(nr)
                .Font = Fintestazione
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaGrigliaSottile
                .PennaTesto = PennaGrigliaSottile
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next nr
        ' The first row sits TrasformainCentPollici(11) below the print-area top. Criga only grows
        ' after this, so rows are placed top to bottom in the order they are written.
        Criga = CInt(CSng(punto1.Y) + TrasformainCentPollici(11))
        nr = 1

        ' Title box: AltezzaF is non-zero, so Dimensioni uses Altezza (1.1 title-font heights) and
        ' RapportoAltezzaRiga 2 does not change the box. The box is filled Bisque, framed, spans
        ' the full width and holds right-aligned text.
        With DatiStampaInizioReport(nr)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = FTitbi
            .PosiX = X1
            .PosiY = Criga
            .Altezza = FTitbi.Height * 1.1
            .AltezzaF = FTitbi.Height * 1.1
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2

        End With
        ' The step of 1.3 title heights clears the 1.1-height box. For example, Criga 50 with
        ' Height 22 gives 78.6, which rounds to 79.
        Criga = CInt(CSng(Criga) + 1.3 * FTitbi.Height)

        nr = nr + 1
        ' The subtitle keeps the default ratio 1 and whatever AltezzaF the slot held. With
        ' DisegnaRettangolo False, only the centred italic text is drawn.
        With DatiStampaInizioReport(nr)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = X1
            .PosiY = Criga
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = FintestazioneC
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        ' Leaves two base heights below the subtitle before the label row.
        Criga = Criga + 2 * AltezzaCarattere
        ' ******************************************************************************************
        '                   RIGA 1
        '          Cognome              Sesso       Nato il         Nato a
        ' ******************************************************************************************
        nr = nr + 1
        ' Labels in this row have no frame. The values in the next row reuse X1, X3, X4 and X5, so
        ' each value sits under its label.
        With DatiStampaInizioReport(nr)
            .Nome = "EtiCognomeNome"
            .Testo = "Cognome e Nome"
            .PosiX = X1
            .PosiY = Criga
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(85)
            .Larghezza = TrasformainCentPollici(85)
            .AllineamentoF = StringAlignment.Center
        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = X3
            .PosiY = Criga
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center

        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = X4
            .PosiY = Criga
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "EtiNatoA"
            .Testo = "Nato a"
            .PosiX = X5
            .PosiY = Criga
            .DisegnaRettangolo = False
            ' The width runs from TrasformainCentPollici(116) past the left edge up to XFin. The
            ' value cell for NatoA uses the same expression, so the label and value widths match.
            .LarghezzaF = (CSng(XFin) - (TrasformainCentPollici(116) + X1))
            .Larghezza = (CSng(XFin) - (TrasformainCentPollici(116) + X1))
            .AllineamentoF = StringAlignment.Center

        End With
        ' Values sit 1.1 base heights under the labels, so framed value boxes one base height tall
        ' leave a small gap.
        Criga = CInt(CSng(Criga) + 1.1 * AltezzaCarattere)

        ' ******************************************************************************************
        '                   RIGA 2
        '          Cognome              Sesso         Nato il          Nato a
        ' ******************************************************************************************
        nr = nr + 1
        ' Value rows keep DisegnaRettangolo True from the reset loop, so each value is framed.
        ' Surname and name are joined with two spaces.
        With DatiStampaInizioReport(nr)
            .Nome = "CognomeNome"
            .Testo = VbAvvioPensione.DatiAnagrafe.Cognome & "  " & VbAvvioPensione.DatiAnagrafe.Nome
            .PosiX = X1
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With

        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "Sesso"
            .Testo = VbAvvioPensione.DatiAnagrafe.Sesso
            .PosiX = X3
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center

        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "NatoIl"
            ' CStr of a Date gives the short date, with the time added only when it is not
            ' midnight, unlike the ToShortDateString used for DataPensione.
            .Testo = CStr(VbAvvioPensione.DatiAnagrafe.DataNascita)
            .PosiX = X4
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center

        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "NatoA"
            .Testo = VbAvvioPensione.DatiAnagrafe.CodiceComuneNasc
            .PosiX = X5
            .PosiY = Criga
            .LarghezzaF = (CSng(XFin) - (TrasformainCentPollici(116) + X1))
            .Larghezza = (CSng(XFin) - (TrasformainCentPollici(116) + X1))
            .AllineamentoF = StringAlignment.Center

        End With

        ' ******************************************************************************************
        '                   RIGA 3
        '  Qualifica         Imm Giuridica         Imm. Economica              
        ' ******************************************************************************************
        Criga = CInt(CSng(Criga) + 1.5 * AltezzaCarattere)


        nr = nr + 1

        With DatiStampaInizioReport(nr)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = X1
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "Qualifica"
            .Testo = VbAvvioPensione.DatiAnagrafe.NomeMansioneImmissione

            .PosiX = X2
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(69)
            .Larghezza = TrasformainCentPollici(69)
        End With

        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = X3
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(31)
            .Larghezza = TrasformainCentPollici(31)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "ImmGiuridica"
            .Testo = CStr(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica)
            ' The value is shifted one offset unit right of X5. The right-aligned label before it
            ' starts at offset 86 and is 31 wide, so it ends at offset 117 (X5), and the value
            ' then begins at 118.
            .PosiX = X5 + TrasformainCentPollici(1)
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center

        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            ' The label starts at offset 137 + 8 = 145 and is 27 wide, so it ends at 172, just
            ' before the value that is anchored from the right edge.
            .PosiX = X6 + TrasformainCentPollici(8)
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "ImmEconomica"
            .Testo = CStr(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica)
            ' Anchored from the right: the value starts 19 offset units before XFin and is 20
            ' wide.
            .PosiX = XFin - TrasformainCentPollici(19)
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With
        Criga = CInt(CSng(Criga) + 1.5 * AltezzaCarattere)
        'PPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPP
        'PENSIONE 
        '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
        nr = nr + 1
        With DatiStampaInizioReport(nr)

            .Nome = "EtiTipoPensione"
            .Testo = "Pensione"
            .PosiX = X1
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False

        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "TipoPensione"
            ' Prints the option's own ToString text directly as the pension type.
            .Testo = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo.ToString

            .PosiX = X2
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(69)
            .Larghezza = TrasformainCentPollici(69)
        End With
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "EtiDataPensione"
            .Testo = "Data Pensione"
            .PosiX = X3
            .PosiY = Criga
            .LarghezzaF = TrasformainCentPollici(31)
            .Larghezza = TrasformainCentPollici(31)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        ' Keeps the default width of 20 and the frame from the reset loop.
        nr = nr + 1
        With DatiStampaInizioReport(nr)
            .Nome = "DataPensione"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataCalcoloPensione.ToShortDateString
            .PosiX = X5 + TrasformainCentPollici(1)
            .PosiY = Criga
            .AllineamentoF = StringAlignment.Center
        End With

        ' Leaves a gap of three base heights before the closing rule.
        Criga = Criga + 3 * AltezzaCarattere

        nr = nr + 1
        ' Ratio -1 with DisegnaRettangolo True makes StampaTestoCor draw only a horizontal line of
        ' width BaseAreaStampa at Criga. The empty Testo is never drawn.
        With DatiStampaInizioReport(nr)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = X1
            .PosiY = Criga
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        Return True

    End Function
    ''' <summary>
    ''' Draws the frame for the personal data block immediately on e.Graphics, then fills entries 1
    ''' to 22 with the header layout, so the array needs at least 23 elements. Unlike
    ''' RptInizioReport, the data rows use fixed Y values from RigheF rather than a running Criga.
    ''' It also reads the career table to pick the job title. The records it fills are not drawn
    ''' here.
    ''' </summary>
    Public Function StampaInizioReport(DatiStampaInizioReport() As VbStampaFunzioni.TipoDatiStampa, Testo01 As String, Testo02 As String, ByRef e As Printing.PrintPageEventArgs) As Boolean
        Dim Fintestazione As New Font("Arial", 9, FontStyle.Regular)
        Dim FintestazioneC As Font = New Font("Arial", 9, FontStyle.Italic)
        Dim FintestazioneBI As Font = New Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

        Dim Fc As New Font("Arial", 12, FontStyle.Regular)
        Dim Fcn As Font = New Font("Arial", 12, FontStyle.Bold)
        Dim Fcbi As Font = New Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim FTit As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim FCIT As Font = New Font("Arial", 14, FontStyle.Italic)
        Dim FTitbi As Font = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

        Dim PennaGrigliaSottile As Pen = New Pen(Color.Black, 0.05)
        Dim AltezzaCarattere As Integer = Fintestazione.Height
        Dim Centro As StringAlignment = StringAlignment.Center
        Dim Sinistra As StringAlignment = StringAlignment.Near
        Dim WAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim HAreaStampa As Integer = FoglioStampa.AltezzaAreaStampa

        Dim punto2 As Point
        Dim P2 As Size
        Dim AltezzaListrino As Integer

        Dim Criga As Integer
        Dim NumColonne As Integer
        Dim XIn As Integer = FoglioStampa.PosiXIn()
        Dim XFin As Integer = FoglioStampa.PosiXFIn()
        Dim X1 As Integer
        Dim X2 As Integer
        Dim X3 As Integer
        Dim X4 As Integer
        Dim X5 As Integer
        Dim X6 As Integer
        Dim X7 As Integer
        Dim X8 As Integer
        Dim X9 As Integer
        Dim Pol As Single
        Dim lnPollice As Single
        Dim NumRigheF As Integer
        Dim RettangoloLstrino As Rectangle
        Dim StrSql3 As String
        Dim NomeQualifica As String
        Dim Nr As Integer

        Dim PrimaR As Integer = FoglioStampa.MargineSuperiore
        Dim UltimaR As Integer = FoglioStampa.LimiteStampaInferiore
        Dim PuntoC As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        Dim IndiceColInizio As Integer = 6 'Indice colonne iniziale stampanti laser A4
        Dim IndiceColFine As Integer = 18
        ' NumRigheF is 18 - 6 = 12, so RigheF has indices 0 to 12 and only 1 to 12 are set.
        NumRigheF = IndiceColFine - IndiceColInizio
        Dim DrStato() As DataRow
        Dim RigheF(NumRigheF) As Integer
        ' RigheF(Cr) is line (5 + Cr) plus half a line, measured from page coordinate 0 rather
        ' than from PosiYIn. With a line height of 14: RigheF(1) = 91, RigheF(3) = 119, RigheF(5)
        ' = 147 and RigheF(7) = 175.
        For Cr As Integer = 1 To NumRigheF
            RigheF(Cr) = CInt(((IndiceColInizio + Cr) - 1) * AltezzaCarattere + (AltezzaCarattere * 0.5))
        Next

        ' Integer division by 10: a width of 749 gives 74 columns. Pol is then about 10.12 and
        ' lnPollice about 14.74 (1091 / 74). Tab has 75 elements, and the loop fills indices 0 to
        ' 73 with 0, 10, … 730.
        NumColonne = WAreaStampa \ 10

        Pol = CSng(WAreaStampa / NumColonne)
        lnPollice = CSng(HAreaStampa / NumColonne)
        Dim Tab(NumColonne) As TipoTabulatore

        ' Impostazione dei tabulatori
        Dim mm As Integer = 10
        For cc As Integer = 0 To NumColonne - 1
            Tab(cc).mill = cc * mm
        Next

        ' Column anchors here are offsets 2, 20, 70, 100, 110, 120, 150 and 170 from XIn. The data
        ' rows mostly use X2, X3, X7 and X9.
        X1 = XIn
        X2 = CInt(CSng(XIn) + TrasformainCentPollici(2))
        X3 = CInt(CSng(XIn) + TrasformainCentPollici(20))
        X4 = CInt(CSng(XIn) + TrasformainCentPollici(70))
        X5 = CInt(CSng(XIn) + TrasformainCentPollici(100))
        X6 = CInt(CSng(XIn) + TrasformainCentPollici(110))
        X7 = CInt(CSng(XIn) + TrasformainCentPollici(120))
        X8 = CInt(CSng(XIn) + TrasformainCentPollici(150))
        X9 = CInt(CSng(XIn) + TrasformainCentPollici(170))

        'disegno bordo intestazione
        punto2 = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + AltezzaCarattere * 4)
        ' The frame starts four base heights below PosiYIn and is eight base heights tall,
        ' spanning the full print width. For example, line height 14 with PosiYIn 24 gives a top
        ' of 80 and a bottom of 192. It is drawn before the records are filled, so anything drawn
        ' later on the page lies over it.
        AltezzaListrino = AltezzaCarattere * 8
        P2 = New Size(WAreaStampa, AltezzaListrino)
        RettangoloLstrino = New Rectangle(punto2, P2)
        e.Graphics.DrawRectangle(PennaGrigliaSottile, RettangoloLstrino)

        'Tabella 1 
        For Nr = 1 To DatiStampaInizioReport.Count - 1
            ' This is the same reset as in RptInizioReport. Nome, Testo, PosiX, PosiY, Altezza and
            ' AltezzaF are not cleared.
            With DatiStampaInizioReport(Nr)
                .Font = Fintestazione
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaGrigliaSottile
                .PennaTesto = PennaGrigliaSottile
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

        ' Title row two lines below the print-area top.
        Criga = PuntoC.Y + AltezzaCarattere * 2
        Nr = 1

        With DatiStampaInizioReport(Nr)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = FTitbi
            .PosiX = X1
            .PosiY = Criga
            .Altezza = FTitbi.Height * 1.1
            .AltezzaF = FTitbi.Height * 1.1
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With
        ' The explanation starts 1.3 title heights down, below the 1.1-height title box.
        Criga = CInt(CSng(Criga) + 1.3 * FTitbi.Height)

        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = X1
            .PosiY = Criga
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = FintestazioneC
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        ' The job title defaults to NomeMansioneImmissione. It is replaced by NomeMansione from
        ' the first career row whose CodiceMOtivazione equals 3, and with no match the default
        ' stays.
        NomeQualifica = VbAvvioPensione.DatiAnagrafe.NomeMansioneImmissione
        StrSql3 = "CodiceMOtivazione = 3"
        DrStato = VbAvvioPensione.DsCarriera.DatiCarriera.Select(StrSql3)
        If DrStato.Length > 0 Then
            ' CStr on a DBNull field raises InvalidCastException, which is not caught in this
            ' function.
            NomeQualifica = CStr(DrStato(0)("NomeMansione"))
        End If

        ' ******************************************************************************************
        '                   Data richiesta
        ' ******************************************************************************************
        Nr = Nr + 1
        ' The Data Richiesta row is at RigheF(1): the label at X2, and the date at X3 plus 5
        ' offset units, framed, with the default width of 20.
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"
            .PosiX = X2
            .PosiY = RigheF(1)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "DataRichiesta"
            ' Date.Now supplies the date on which the layout is built.
            .Testo = Date.Now.ToShortDateString
            .PosiX = X3 + TrasformainCentPollici(5)
            .PosiY = RigheF(1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center
        End With

        ' ******************************************************************************************
        '          Nome              Sesso       Nato il
        ' ******************************************************************************************
        Nr = Nr + 1
        ' The Nome label keeps the default width of 20 and near alignment.
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = X2
            .PosiY = RigheF(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            ' Right-aligned labels end just before their value. This label starts 12 units before
            ' X7 (offset 108) and is 11 wide, ending at 119, one unit before the Sesso value at
            ' offset 120.
            .PosiX = X7 - TrasformainCentPollici(12)
            .PosiY = RigheF(3)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Far
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            ' The label at X9 - 21 (offset 149) keeps the default width of 20, ending at 169 just
            ' before the value at X9 (170).
            .PosiX = X9 - TrasformainCentPollici(21)
            .PosiY = RigheF(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Far
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "CognomeNome"
            .Testo = VbAvvioPensione.DatiAnagrafe.Cognome & "  " & VbAvvioPensione.DatiAnagrafe.Nome
            .PosiX = X3
            .PosiY = RigheF(3)
            .DisegnaRettangolo = True
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "Sesso"
            .Testo = VbAvvioPensione.DatiAnagrafe.Sesso
            .PosiX = X7
            .PosiY = RigheF(3)
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "NatoIl"
            .Testo = CStr(VbAvvioPensione.DatiAnagrafe.DataNascita)
            .PosiX = X9
            .PosiY = RigheF(3)
            .AllineamentoF = StringAlignment.Center
        End With

        ' ******************************************************************************************
        '  Qualifica         Imm Giuridica         Imm. Economica
        ' ******************************************************************************************
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = X2
            .PosiY = RigheF(5)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "Qualifica"
            .Testo = NomeQualifica
            .PosiX = X3
            .PosiY = RigheF(5)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
            .DisegnaRettangolo = True
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            ' Same right-aligned pattern: 120 - 28 = 92, plus width 27, ends at 119 before the
            ' value at X7. The X9 labels do the same from 142 to 169.
            .PosiX = X7 - TrasformainCentPollici(28)
            .PosiY = RigheF(5)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "ImmGiuridica"
            .Testo = CStr(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica)
            .PosiX = X7
            .PosiY = RigheF(5)
            .AllineamentoF = StringAlignment.Center
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = X9 - TrasformainCentPollici(28)
            .PosiY = RigheF(5)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "ImmEconomica"
            .Testo = CStr(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica)
            .PosiX = X9
            .PosiY = RigheF(5)
            .AllineamentoF = StringAlignment.Center
        End With

        'PPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPPP
        'PENSIONE 
        '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiTipoPensione"
            .Testo = "Pensione"
            .PosiX = X2
            .PosiY = RigheF(7)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "TipoPensione"
            ' Prints NomeTipoPensione as the pension type.
            .Testo = VbAvvioPensione.DatiAnagrafe.NomeTipoPensione
            .PosiX = X3
            .PosiY = RigheF(7)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiDataPensione"
            .Testo = "Pens. Vecchiaia "
            .PosiX = X7 - TrasformainCentPollici(28)
            .PosiY = RigheF(7)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "DataPensione"
            ' The old-age pension date is formatted with ToShortDateString, which follows the
            ' current culture.
            .Testo = VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia.ToShortDateString
            .PosiX = X7
            .PosiY = RigheF(7)
            .AllineamentoF = StringAlignment.Center
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "EtiDataPensioneAnz"
            .Testo = "Pens. Anzianità"
            .PosiX = X9 - TrasformainCentPollici(28)
            .PosiY = RigheF(7)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        Nr = Nr + 1
        With DatiStampaInizioReport(Nr)
            .Nome = "DataPensioneAnz"
            ' Text is set only when the early date is later than DataErrata. Otherwise Testo keeps
            ' what the slot already held, because the reset loop does not clear it. On a fresh
            ' array that is Nothing, and StampaTestoCor then draws no text.
            If VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata > DataErrata Then
                .Testo = (VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata).ToShortDateString
            End If
            .PosiX = X9
            .PosiY = RigheF(7)
            .AllineamentoF = StringAlignment.Center
        End With

        ' Always returns True; nothing in this function reports failure.
        Return True

    End Function

    Public Function StampaFineReport() As Boolean
        Return False

    End Function
    ''' <summary>
    ''' Fills entries 1 to 7 with the closing note: a rule, two information lines, a date label and
    ''' value, and a program line, placed upward from the print-area bottom. Any exception,
    ''' including an array shorter than 8 elements, goes to MostraErrore and returns False, leaving
    ''' entries already filled as they are. There is no reset loop, so fields not set here, such as
    ''' AltezzaF or AllineamentoCor, keep their earlier values.
    ''' </summary>
    Public Function StampaNotaBene(DatiStampaNotaBene() As VbStampaFunzioni.TipoDatiStampa) As Boolean
        Try
            Dim Fc As New Font("Arial", 9, FontStyle.Regular)
            Dim NotaBene As New Font("Arial", 9, FontStyle.Italic)
            Dim PennaGrigliaSottile As Pen = New Pen(Color.Black, 0.02)
            ' Setta variabili iniziali
            Dim MargineSinistro As Integer = FoglioStampa.MargineSinistro
            ' This local holds PosiYFin, the bottom of the print area. The block starts four
            ' 9-point line heights above it.
            Dim MargineSuperiore As Integer = FoglioStampa.PosiYFin
            Dim HCaratteri As Integer = Fc.Height
            ' Example: PosiYFin 1115 and Fc.Height 14 put the rule at 1059. The text rows then
            ' follow at 1066, 1080, 1094 and 1108.
            Dim CorYIniziale As Integer = MargineSuperiore - (4 * HCaratteri)
            Dim nr As Integer
            nr = 1
            ' The rule record sets no Font. That is fine, because a ratio of -1 never reads the
            ' font.
            With DatiStampaNotaBene(nr)
                .Nome = "Linea"
                .Testo = ""
                .PosiX = MargineSinistro
                .PosiY = CorYIniziale
                .PennaRettangolo = PennaGrigliaSottile
                .ColoreRettangolo = Brushes.Black
                .LarghezzaF = FoglioStampa.BaseAreaStampa
                .Larghezza = FoglioStampa.BaseAreaStampa
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = -1
                .AllineamentoF = StringAlignment.Center
            End With


            ' The first text row is half a line below the rule, and the date label and value share
            ' this row with Testo01.
            CorYIniziale = CInt(CSng(CorYIniziale) + (0.5 * HCaratteri))
            nr = nr + 1

            With DatiStampaNotaBene(nr)
                .Nome = "Testo01"
                .Testo = "Gli importi sono solo indicativi"
                .Font = NotaBene
                .PennaRettangolo = PennaGrigliaSottile
                .PosiX = MargineSinistro
                .PosiY = CorYIniziale
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With

            nr = nr + 1

            With DatiStampaNotaBene(nr)

                .Nome = "Data"
                .Testo = "Data"
                .Font = Fc
                ' The date label at offset 150 (15 wide) and the value at offset 165 (20 wide)
                ' place the date at the right end of the first row.
                .PosiX = MargineSinistro + TrasformainCentPollici(150)
                .PosiY = CorYIniziale
                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Center
                .RapportoAltezzaRiga = 1
                .PennaRettangolo = PennaGrigliaSottile
            End With

            nr = nr + 1
            With DatiStampaNotaBene(nr)
                .Nome = "Data"
                ' This entry has the same Nome, "Data", as the label entry before it.
                .Testo = Date.Now.ToShortDateString
                .Font = NotaBene
                .PosiX = MargineSinistro + TrasformainCentPollici(165)
                .PosiY = CorYIniziale
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            CorYIniziale = CorYIniziale + HCaratteri

            nr = nr + 1
            With DatiStampaNotaBene(nr)


                .Nome = "Testo02"
                .Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2019"
                .Font = NotaBene
                .PosiX = MargineSinistro
                .PosiY = CorYIniziale
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With

            CorYIniziale = CInt(CSng(CorYIniziale) + HCaratteri)
            nr = nr + 1
            With DatiStampaNotaBene(nr)
                .Nome = "Testo03"
                .Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"
                .Font = NotaBene
                .PosiX = MargineSinistro
                .PosiY = CorYIniziale
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            CorYIniziale = CInt(CSng(CorYIniziale) + HCaratteri)
            nr = nr + 1
            With DatiStampaNotaBene(nr)

                .Nome = "Testo04"
                ' The program name is the assembly name with any extension removed, using
                ' GetFileNameWithoutExtension from the imported System.IO.Path.
                .Testo = "Elaborazione: Programma " & GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
                .Font = NotaBene
                ' Right-aligned inside a box from offset 120 to 185, so the text ends toward the
                ' right of the row.
                .PosiX = CInt(CSng(MargineSinistro) + TrasformainCentPollici(120))
                .PosiY = CorYIniziale
                .PennaRettangolo = PennaGrigliaSottile
                .LarghezzaF = TrasformainCentPollici(65)
                .Larghezza = TrasformainCentPollici(65)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 1
            End With
        Catch ex As Exception
            MostraErrore(ex, "Stampa Nota Bene - Funzione Stampa", "")
            Return False

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Draws a calibration page: a frame around the print area, NumColonne vertical and NumColonne
    ''' horizontal blue lines, and two columns of 100 labels showing each row's index and Y value at
    ''' 9-point and 12-point spacing. Each label goes through StampaTestoCor, reusing one local
    ''' TipoDatiStampa.
    ''' </summary>
    Friend Sub StampaGriglia(e As System.Drawing.Printing.PrintPageEventArgs)
        Dim DatiStampa As TipoDatiStampa
        Dim Fintestazione As New Font("Arial", 9, FontStyle.Regular)
        Dim FintestazioneC As Font = New Font("Arial", 9, FontStyle.Italic)
        Dim FintestazioneBI As Font = New Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

        Dim Fc As New Font("Arial", 12, FontStyle.Regular)
        Dim Fcn As Font = New Font("Arial", 12, FontStyle.Bold)
        Dim Fcbi As Font = New Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim FTit As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim FCIT As Font = New Font("Arial", 14, FontStyle.Italic)
        Dim FTitbi As Font = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

        Dim AltezzaCarattere As Integer = Fintestazione.Height
        Dim AltezzaCarattereTit As Integer = Fc.Height
        Dim PennaGrigliaSottile As Pen = New Pen(Color.Black, 0.05)
        Dim WAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim HAreaStampa As Integer = FoglioStampa.AltezzaAreaStampa
        Dim MargineSinistro As Integer = FoglioStampa.MargineSinistro
        Dim XFin As Integer = MargineSinistro + WAreaStampa
        Dim PrimaR As Integer = FoglioStampa.MargineSuperiore
        Dim UltimaR As Integer = FoglioStampa.LimiteStampaInferiore
        Dim PuntoC As New Point(MargineSinistro, PrimaR)
        Dim ArealistrinoSproc As New Size(WAreaStampa, HAreaStampa)
        Dim RettangoloLstrino As New Rectangle(PuntoC, ArealistrinoSproc)

        ' With width 749 and height 1091: NumColonne is 74, Pol is 749 / 74 ≈ 10.12 and lnPollice
        ' is 1091 / 74 ≈ 14.74. Both line sets therefore have 74 lines whatever the page height.
        Dim NumColonne As Integer = WAreaStampa \ 10
        Dim Pol As Single = CSng(WAreaStampa / NumColonne)
        Dim lnPollice As Single = CSng(HAreaStampa / NumColonne)
        Dim Tab(NumColonne) As TipoTabulatore
        Dim mm As Integer = 10
        Dim CorX As Integer
        Dim CorY As Integer
        Dim PuntoINizio As Point
        Dim punto2 As Point
        Dim Rig As Integer

        For cc As Integer = 0 To NumColonne - 1
            Tab(cc).mill = cc * mm
        Next
        ' Pens.Black is a shared system pen, not the thin grid pen used for the labels.
        e.Graphics.DrawRectangle(Pens.Black, RettangoloLstrino)

        For cc As Integer = 0 To NumColonne - 1
            ' Lines are spaced Pol apart, so the last one stays inside the print width.
            CorX = CInt(cc * Pol) + MargineSinistro
            CorY = PrimaR
            PuntoINizio = New Point(CorX, CorY)
            punto2 = New Point(CorX, CorY + HAreaStampa)
            e.Graphics.DrawLine(Pens.Blue, PuntoINizio, punto2)
        Next


        ' Horizontal line cc sits at PrimaR + cc × lnPollice, rounded. For example, cc 10 gives
        ' PrimaR + 147. The last line, cc 73, is at PrimaR + 1076, so the bottom edge comes from
        ' the frame.
        For cc As Integer = 0 To NumColonne - 1
            CorX = MargineSinistro
            CorY = CInt(PrimaR + cc * lnPollice)
            PuntoINizio = New Point(CorX, CorY)
            punto2 = New Point(CorX + WAreaStampa, CorY)
            e.Graphics.DrawLine(Pens.Blue, PuntoINizio, punto2)
        Next

        ' Left label column: Rig starts at PrimaR and steps by the 9-point height, and each label
        ' prints its index followed by its own Y value.
        Rig = PrimaR

        For Nr As Integer = 1 To 100
            ' With on the local structure changes DatiStampa itself. RapportoAltezzaRiga and
            ' AltezzaF stay 0, so Dimensioni gives a height of 0 and each frame is a zero-height
            ' box along the label's top edge.
            With DatiStampa
                .Font = Fintestazione
                .Coloretesto = Brushes.Black
                .Nome = "TipoServizi"
                .Testo = Nr.ToString & "  " & Rig.ToString

                .PosiX = MargineSinistro
                .PosiY = Rig
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaGrigliaSottile
                .PennaTesto = PennaGrigliaSottile
                .ColoreRettangolo = Brushes.Black
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .ColoraRettangolo = False
                .AllineamentoF = StringAlignment.Near
                StampaTestoCor(DatiStampa, e)

            End With
            ' All 100 steps are taken whatever the page height; at 14 units per step, the last
            ' label is 1386 below PrimaR.
            Rig = Rig + AltezzaCarattere
        Next
        Rig = PrimaR
        ' The second column sits 30 offset units right of the margin, uses the 12-point font and a
        ' width of 30, and steps by Fc.Height. Fields left from the first loop, such as
        ' ColoraRettangolo, are set again here.
        For Nr As Integer = 1 To 100
            With DatiStampa
                .Font = Fc
                .Coloretesto = Brushes.Black
                .Nome = "TipoServizi"
                .Testo = Nr.ToString & "  " & Rig.ToString

                .PosiX = MargineSinistro + TrasformainCentPollici(30)
                .PosiY = Rig
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaGrigliaSottile
                .PennaTesto = PennaGrigliaSottile
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .LarghezzaF = TrasformainCentPollici(30)
                .Larghezza = TrasformainCentPollici(30)

                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
                StampaTestoCor(DatiStampa, e)

            End With
            Rig = Rig + AltezzaCarattereTit
        Next Nr

    End Sub
    ''' <summary>
    ''' Has the PrintPage handler signature and draws the calibration grid. HasMorePages is left
    ''' false, so printing stops after this page.
    ''' </summary>
    Friend Sub DocumentoStampa_StampaPagina(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        StampaGriglia(e)
    End Sub
    Friend Sub DocumentoStampa_IniziaStampa()
    End Sub
    ''' <summary>
    ''' Assigns the same PrinterSettings and PageSettings objects rather than copies, so later
    ''' changes through either document affect both.
    ''' </summary>
    Friend Sub DocumentoStampa_SettaPaginaStampa()
        DocumentoStampa.PrinterSettings = DocumentoCampione.PrinterSettings
        DocumentoStampa.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
    End Sub
    ''' <summary>
    ''' After Dispose, the module field still refers to this same instance.
    ''' </summary>
    Friend Sub DocumentoStampa_FineStampa()
        DocumentoStampa.Dispose()
    End Sub
    ''' <summary>
    ''' Draws one TipoDatiStampa on e.Graphics. Ratio -1 with a frame gives a horizontal line at
    ''' PosiY, and ratio -2 with a frame gives a bare outline of the outer box. Otherwise it draws
    ''' an optional fill, an optional outline, then the text in the DimensioniF rectangle with
    ''' horizontal alignment AllineamentoF. It returns True when drawn, or False after MostraErrore
    ''' reports an exception.
    ''' </summary>
    Friend Function StampaTestoCor(TeSt As VbStampaFunzioni.TipoDatiStampa, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' Sizes are computed before the Try. An exception here, such as a Nothing Font with a
        ' positive ratio, reaches the caller rather than MostraErrore.
        Dim S As Size = New Size(TeSt.Dimensioni)
        Dim sf As Size = New Size(TeSt.DimensioniF)
        Dim F As Font = TeSt.Font
        Dim pen As Pen = TeSt.PennaTesto
        Dim stringFormat As New StringFormat
        Dim puntoIn As New Point(TeSt.PosiX, TeSt.PosiY)
        Dim puntoInF As PointF = puntoIn
        ' The outer box Rt (frame and fill) and the layout box p (text) share the top-left corner
        ' but can differ in size. For example, Larghezza 200 with LarghezzaF 180 frames 200 wide
        ' while the text aligns within the first 180.
        Dim Rt As Rectangle = New Rectangle(puntoIn, S)
        Dim p As RectangleF = New RectangleF(puntoInF, sf)
        Dim CoFo As New StringFormat(TeSt.AllineamentoCor)
        stringFormat.Alignment = TeSt.AllineamentoF

        Try

            ' And evaluates both sides. The line runs from PosiX to PosiX + Larghezza at PosiY and
            ' ignores all heights. A -1 record without DisegnaRettangolo skips this branch and
            ' falls through to the normal path.
            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo = True Then
                Dim PunIn As New Point(TeSt.PosiX, TeSt.PosiY)
                Dim PunFin As New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)
                e.Graphics.DrawLine(TeSt.PennaRettangolo, PunIn, PunFin)
                Return True
            End If
            ' Ratio -2 draws only the outline of Rt; fill and text are skipped even when they are
            ' set.
            If TeSt.RapportoAltezzaRiga = -2 And TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, Rt)
                Return True
            End If
            ' The fill comes before the outline and the text comes last, so the border stays
            ' visible and the text sits on top of the colour.
            If TeSt.ColoraRettangolo = True Then
                e.Graphics.FillRectangle(TeSt.ColoreRettangolo, Rt)
            End If
            If TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, Rt)
            End If
            ' In VB a Testo of Nothing compares equal to "", so such records draw no text.
            If TeSt.Testo <> "" Then
                e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, p, stringFormat)
            End If
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Stampa", "")
            Return False
        Finally
            ' Both StringFormat objects are disposed on every path, including the early returns
            ' for lines and frames.
            stringFormat.Dispose()
            CoFo.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Applies the same steps as StampaTestoCor to a ClsTipoDatiStampa object instead of the
    ''' structure. Changes to the drawing rules need to be made in both.
    ''' </summary>
    Friend Function C_StampaTestoCor(TeSt As ClsTipoDatiStampa, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim S As Size = New Size(TeSt.Dimensioni)
        Dim sf As Size = New Size(TeSt.DimensioniF)
        Dim F As Font = TeSt.Font
        Dim pen As Pen = TeSt.PennaTesto
        Dim stringFormat As New StringFormat
        Dim puntoIn As New Point(TeSt.PosiX, TeSt.PosiY)
        Dim puntoInF As PointF = puntoIn
        Dim Rt As Rectangle = New Rectangle(puntoIn, S)
        Dim p As RectangleF = New RectangleF(puntoInF, sf)
        Dim CoFo As New StringFormat(TeSt.AllineamentoCor)
        stringFormat.Alignment = TeSt.AllineamentoF

        Try

            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo = True Then
                Dim PunIn As New Point(TeSt.PosiX, TeSt.PosiY)
                Dim PunFin As New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)
                e.Graphics.DrawLine(TeSt.PennaRettangolo, PunIn, PunFin)
                Return True
            End If
            If TeSt.RapportoAltezzaRiga = -2 And TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, Rt)
                Return True
            End If
            If TeSt.ColoraRettangolo = True Then
                e.Graphics.FillRectangle(TeSt.ColoreRettangolo, Rt)
            End If
            If TeSt.DisegnaRettangolo = True Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, Rt)
            End If
            If TeSt.Testo <> "" Then
                e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, p, stringFormat)
            End If
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Stampa", "")
            Return False
        Finally
            stringFormat.Dispose()
            CoFo.Dispose()
        End Try

    End Function




    Public Function StampantePredefinita() As String
        ' Returns name of default printer
        Dim pd As New Drawing.Printing.PrinterSettings ' if no argument, PrinterSettings represents the user's default printer.
        ' Any exception while reading PrinterName produces an empty string instead.
        Try
            Return pd.PrinterName
        Catch
            Return ""
        Finally
            pd = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Copies each visible DataGridView column into the array slot whose index equals the column's
    ''' Index, so DatiColonne needs an element for the highest column index. Hidden columns get only
    ''' IndiceColonna reset to 0; their other fields keep old values. ColonneVisibili is ByRef and
    ''' is incremented, not reset, so the caller must pass 0 to get a count. Example: columns 0 and
    ''' 2 visible and 1 hidden fill slots 0 and 2 and add 2.
    ''' </summary>
    Friend Function DatiColonneGriglia(ByRef DatiColonne() As VbStampaFunzioni.TipoDatiStampa, DatiGriglia As DataGridView, Optional ByRef ColonneVisibili As Integer = 0, Optional TestoConIndice As Boolean = False) As Boolean

        Dim nc As Integer
        Dim ic As Integer
        Dim Colonna As DataGridViewColumn

        ' IndiceColonna 0 is both the cleared value and the index of column 0, so it does not by
        ' itself tell a hidden slot from column 0.
        For nc = 0 To DatiColonne.Count - 1
            DatiColonne(nc).IndiceColonna = 0
        Next
        For Each Colonna In DatiGriglia.Columns
            If Colonna.Visible = True Then
                ColonneVisibili = ColonneVisibili + 1
                ic = Colonna.Index
                With DatiColonne(ic)
                    .IndiceColonna = ic
                    .Nome = Colonna.DataPropertyName
                    If TestoConIndice = False Then
                        .Testo = Colonna.HeaderText
                    Else
                        .Testo = Colonna.HeaderText & " " & Colonna.Index.ToString
                    End If
                    ' The on-screen column width in pixels goes directly into both print widths,
                    ' with no unit conversion.
                    .Larghezza = Colonna.Width
                    .LarghezzaF = Colonna.Width
                    ' Centre variants map to Center and left variants to Near. Right alignments
                    ' and every other value, such as TopRight or NotSet, end up Far through the
                    ' right case or Case Else.
                    Select Case Colonna.DefaultCellStyle.Alignment
                        Case DataGridViewContentAlignment.BottomCenter, Windows.Forms.DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter
                            .AllineamentoF = StringAlignment.Center
                        Case DataGridViewContentAlignment.BottomLeft, Windows.Forms.DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.TopLeft
                            .AllineamentoF = StringAlignment.Near
                        Case DataGridViewContentAlignment.BottomRight, Windows.Forms.DataGridViewContentAlignment.MiddleRight, Windows.Forms.DataGridViewContentAlignment.MiddleRight
                            .AllineamentoF = StringAlignment.Far
                        Case Else
                            .AllineamentoF = StringAlignment.Far
                    End Select
                    .Visibile = Colonna.Visible
                End With
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Turns the given record into a full-width horizontal rule at PosiYCor, starting at the left
    ''' margin; because the record is passed ByRef, the caller's element changes. StampaTestoCor
    ''' draws it as a line because of the -1 ratio.
    ''' </summary>
    Public Function StampaLinea(ByRef DatiStampa As TipoDatiStampa, PosiYCor As Integer) As Boolean

        Dim Fc As New Font("Arial", 9, FontStyle.Regular)
        Dim PennaGrigliaSottile As Pen = New Pen(Color.Black, 0.02)
        ' Setta variabili iniziali
        Dim MargineSinistro As Integer = FoglioStampa.MargineSinistro
        Dim MargineSuperiore As Integer = FoglioStampa.PosiYFin
        Dim HCaratteri As Integer = Fc.Height
        With DatiStampa
            .Nome = "Linea"
            .Testo = ""
            .PosiX = MargineSinistro
            .PosiY = PosiYCor
            .PennaRettangolo = PennaGrigliaSottile
            .ColoreRettangolo = Brushes.Black
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        Return True
    End Function
    ''' <summary>
    ''' Shows DocumentoStampa in a print preview. PrintPreview is fixed at True, so the print-dialog
    ''' branch is not reached as written. Any exception in either path shows a message box instead
    ''' of propagating.
    ''' </summary>
    Public Sub StampaEtichette()
        Dim PrintPreview As Boolean = True

        Try
            If PrintPreview = False Then

                ' **************** STAMPA *********************************
                Dim ddPrint As New PrintDialog()
                ddPrint.Document = DocumentoStampa

                ' Print runs only when the user confirms the dialog with OK.
                If ddPrint.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    DocumentoStampa.Print()
                    ' ****************STAMPA*********************************
                End If
            Else

                ' **************** PRINT PREVIEW *********************************
                Using dd2 As New PrintPreviewDialog()
                dd2.Document = DocumentoStampa
                ' Shows two pages side by side in the preview control.
                dd2.PrintPreviewControl.Columns = 2

                dd2.ShowDialog()
                End Using
                ' **************** PRINT PREVIEW *********************************
            End If
        Catch exc As Exception
            MessageBox.Show("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", "me.ext", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Draws the page footer directly: a thin line across the print width 6 offset units above the
    ''' area's bottom, then today's date at the left margin and "pag. N" and "di  M" at fixed X
    ''' positions. For example, page 2 of 5 prints "pag. 2" and "di  5". It always returns True.
    ''' </summary>
    Public Function EldazaStampaFinePagina(PaginaCorrente As Integer, PagineTotali As Integer, Testo As String, ByRef e As Printing.PrintPageEventArgs) As Boolean
        Dim FormatoStampa As StringFormat
        Dim AltezzaCaratteri As Integer
        Dim stringa As Boolean
        Dim Altezz As Size
        Dim DimTesto As SizeF
        Dim Qdati As Boolean
        Dim AF As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim Larghezza As Integer
        Dim Pen1 As Pen = New Pen(Color.Black, 0.05)
        Dim CorX1 As Integer
        Dim MargineSinistro As Integer = FoglioStampa.MargineSinistro
        Dim CorX2 As Integer = MargineSinistro + FoglioStampa.BaseAreaStampa
        Dim CorY As Integer
        Dim MargineSuperiore As Integer = FoglioStampa.MargineSuperiore
        ' Here MargineInferiore means the print-area bottom: MargineSuperiore + 1091.
        Dim MargineInferiore As Integer = MargineSuperiore + FoglioStampa.AltezzaAreaStampa
        Dim Pstamp As Point
        Dim RettangoloIntestazione As Rectangle
        Dim DatiStampa As TipoDatiStampa
        Dim Caption As String

        ' Sistema punto di inizio tracce: margine sinistro e inferiore
        CorX1 = MargineSinistro
        CorY = CInt(MargineInferiore - TrasformainCentPollici(6))
        AltezzaCaratteri = AF.Height
        Larghezza = CInt(TrasformainCentPollici(30))
        Pstamp = New Point(CorX1, CorY)
        DimTesto = New SizeF(Larghezza, AltezzaCaratteri)
        Altezz = New Size(Larghezza, AltezzaCaratteri)
        RettangoloIntestazione = New Rectangle(Pstamp, Altezz)
        FormatoStampa = New StringFormat
        stringa = False
        Qdati = False
        Caption = ""

        'linea orizzontale prima del testo del footer
        e.Graphics.DrawLine(Pen1, MargineSinistro, Pstamp.Y, CorX2, Pstamp.Y)

        FormatoStampa.Alignment = StringAlignment.Near
        ' The footer text starts one offset unit below the line.
        Pstamp.Y = CInt(Pstamp.Y + TrasformainCentPollici(1))
        Caption = System.DateTime.Today.ToShortDateString
        e.Graphics.DrawString(Caption, AF, Brushes.Black, Pstamp, FormatoStampa)

        ' These X values come straight from TrasformainCentPollici(140) and (155) without adding
        ' the left margin, unlike the date at CorX1.
        Pstamp.X = CInt(TrasformainCentPollici(140))
        Caption = "pag. " & PaginaCorrente.ToString
        e.Graphics.DrawString(Caption, AF, Brushes.Black, Pstamp, FormatoStampa)
        Pstamp.X = CInt(TrasformainCentPollici(155))
        Caption = "di  " & PagineTotali.ToString
        e.Graphics.DrawString(Caption, AF, Brushes.Black, Pstamp, FormatoStampa)
        Return True

    End Function

End Module
