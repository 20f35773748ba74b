''' <summary>
''' Describes one printable element (a text box, a horizontal line or a rectangle) and draws it on a
''' page from a PrintPage event through StrTipoDatiStampa. Callers first call Aggiornavalori to load
''' defaults, then set TipoDati, position, size, font, alignments, pens and brushes, and finally
''' pass the page's event arguments to StampaTestoCor. The setters keep derived state in step:
''' position feeds the drawing anchor, font feeds estimated text metrics, and the alignment strings
''' become the StringAlignment values that the StringFormat uses when drawing.
''' </summary>
Module VBClassiStampa
    ''' <summary>
    ''' As a Structure this is a value type, so setting properties on a copy taken from an array or
    ''' another variable leaves the stored element unchanged.
    ''' </summary>
    Friend Structure StrTipoDatiStampa

        ''' <summary>
        ''' Holds "T", "L" or "R" once normalised; left empty, StampaTestoCor draws nothing and
        ''' returns False.
        ''' </summary>
        Private _TipoDati As String

        Private _Testo As String

        Friend PennaTesto As Drawing.Pen

        ''' <summary>
        ''' Lines and rectangle outlines are drawn with this pen.
        ''' </summary>
        Friend PennaRettangolo As Drawing.Pen

        ''' <summary>
        ''' Read only when ColoraRettangolo is True; if it is Nothing then, FillRectangle throws and
        ''' StampaTestoCor reports the error and returns False.
        ''' </summary>
        Friend ColoreRettangolo As Drawing.Brush

        Friend NumeroPagina As Integer

        ''' <summary>
        ''' Brush used by DrawString for the text.
        ''' </summary>
        Friend Coloretesto As Drawing.Brush

        Friend Nome As String

        Private _AllineamentoVerticale As String

        Private _AllineamentoOrizzontale As String

        Private _PosiX As Integer

        Private _PosiY As Integer
        Private _PosiXTesto As Integer
        Private _PosiYTesto As Integer

        Private _Larghezza As Integer

        Private _Altezza As Integer
        ''' <summary>
        ''' The rectangle used for drawing takes its size from _LarghezzaRett and _AltezzaRett,
        ''' which mirror Larghezza and Altezza.
        ''' </summary>
        Private _LarghezzaRett As Integer
        Private _LarghezzaTesto As Integer
        Private _AltezzaTesto As Integer
        Private _AltezzaRett As Integer

        Friend ColoraRettangolo As Boolean

        ''' <summary>
        ''' Besides adding an outline to text, this flag decides whether "L" and "R" elements are
        ''' drawn as shapes; when False they fall through to the text path.
        ''' </summary>
        Friend DisegnaRettangolo As Boolean

        ''' <summary>
        ''' Estimated per-character width (the font size, rounded) and line height; both stay 0
        ''' until the Font property is assigned.
        ''' </summary>
        Private _LarghezzaFont As Integer
        Private _AltezzaFont As Integer

        ''' <summary>
        ''' Vertical becomes StringFormat.LineAlignment and horizontal becomes
        ''' StringFormat.Alignment at drawing time.
        ''' </summary>
        Private _StAllineamentoVertTesto As Drawing.StringAlignment
        Private _StAllineamentoOrizTesto As Drawing.StringAlignment

        Private _Font As Drawing.Font
        ''' <summary>
        ''' Both anchors always get the same coordinates from the PosiX and PosiY setters, and
        ''' drawing reads only _PuntoINRett.
        ''' </summary>
        Private _PuntoINTesto As System.Drawing.Point
        Private _PuntoINRett As System.Drawing.Point

        Friend RapportoAltezzaRiga As Single


        ''' <summary>
        ''' Resets the element to defaults and normalises a type code that is already stored; unlike
        ''' the TipoDati setter, it leaves an unknown code as it is instead of throwing.
        ''' </summary>
        Friend Sub Aggiornavalori()
            Select Case _TipoDati
                Case "T", "Testo"

                    _TipoDati = "T"
                Case "L", "Linea"
                    _TipoDati = "L"

                Case "R", "Rettangolo", "Rettangolo "
                    _TipoDati = "R"
            End Select
            ' The string and its StringAlignment are set together here because
            ' AggiornaAllineamentoTesto isn't called.
            _AllineamentoVerticale = "Alto"
            _AllineamentoOrizzontale = "Vicino"
            _StAllineamentoVertTesto = StringAlignment.Near
            _StAllineamentoOrizTesto = StringAlignment.Near


            ' Assigned to the field directly, bypassing the Font setter, so text width and height
            ' stay 0 until Font is set.
            _Font = New Font("Arial", 8, FontStyle.Regular)
            _LarghezzaFont = 0
            _AltezzaFont = 0

            ColoraRettangolo = False
            DisegnaRettangolo = False

            RapportoAltezzaRiga = 1

        End Sub

        Friend Property TipoDati() As String
            Get
                Return _TipoDati
            End Get
            Set(ByVal Value As String)
                'tipo linea, testo o rettangolo
                _TipoDati = Value
                ' Long and short names both map to one letter; "Rettangolo" with a trailing space
                ' is accepted too.
                Select Case _TipoDati
                    Case "T", "Testo"

                        _TipoDati = "T"
                    Case "L", "Linea"
                        _TipoDati = "L"
                    Case "R", "Rettangolo", "Rettangolo "
                        _TipoDati = "R"
                    ' Any other value, the empty string included, throws, so an element can't be
                    ' set back to "no type" through this property.
                    Case Else
                        Throw New Exception("Valori Errati.")
                End Select
                ' Len returns 0 when no text has been set yet.
                _LarghezzaTesto = _LarghezzaFont * Len(_Testo)

                AggiornaDimensioniTesto()
            End Set
        End Property

        Friend Property Testo() As String
            Get
                Return _Testo
            End Get
            Set(ByVal Value As String)
                _Testo = Value
                ' Example: font size 8 and "Totale" (6 characters) give an estimated width of 48.
                _LarghezzaTesto = _LarghezzaFont * _Testo.Length
                AggiornaDimensioniTesto()
            End Set
        End Property

        Friend Property PosiX() As Integer
            Get
                Return _PosiX
            End Get
            Set(ByVal Value As Integer)
                _PosiX = Value
                _PuntoINRett.X = _PosiX
                _PuntoINTesto.X = _PosiX

                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property PosiY() As Integer
            Get
                Return _PosiY
            End Get
            Set(ByVal Value As Integer)
                _PosiY = Value
                _PuntoINRett.Y = _PosiY
                ' Reads through the property getter, which returns the value just stored.
                _PuntoINTesto.Y = PosiY
                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property Larghezza() As Integer
            Get
                Return _Larghezza
            End Get
            Set(ByVal Value As Integer)
                _Larghezza = Value
                ' Only the rectangle width changes; nothing is recalculated because the alignment
                ' does not depend on width.
                _LarghezzaRett = _Larghezza
            End Set
        End Property

        Friend Property Altezza() As Integer
            Get
                Return _Altezza
            End Get
            Set(ByVal Value As Integer)
                _Altezza = Value
                _AltezzaRett = _Altezza
                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property Font() As Drawing.Font
            Get
                Return _Font
            End Get
            Set(ByVal Value As Drawing.Font)
                _Font = Value

                ' Font.Height is the font's line spacing in pixels and becomes the text height.
                _AltezzaFont = Font.Height

                ' CInt rounds to the nearest even number on ties: 8.25 gives 8, 8.5 gives 8, 9.75
                ' gives 10.
                _LarghezzaFont = CInt(Font.Size)

                ' The metrics must be stored first, because AggiornaDimensioniTesto reads them.
                AggiornaDimensioniTesto()
                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property AllineamentoOrizzontale() As String
            Get
                Return _AllineamentoOrizzontale
            End Get
            Set(ByVal Value As String)
                'setto l'allineamento orizzontale

                _AllineamentoOrizzontale = Value
                ' Mapped directly here, so this setter has no need for AggiornaAllineamentoTesto.
                Select Case _AllineamentoOrizzontale

                    Case "Vicino", "V"
                        _StAllineamentoOrizTesto = StringAlignment.Near
                    Case "Lontano", "L"

                        _StAllineamentoOrizTesto = StringAlignment.Far
                    Case "Centro", "C"

                        _StAllineamentoOrizTesto = StringAlignment.Center
                    ' An unknown value quietly falls back to "V"/Near, whereas the vertical setter
                    ' throws.
                    Case Else

                        _AllineamentoOrizzontale = "V"
                        _StAllineamentoOrizTesto = StringAlignment.Near
                End Select

            End Set
        End Property

        Friend Property AllineamentoVerticale() As String
            Get
                Return _AllineamentoVerticale
            End Get
            Set(ByVal Value As String)

                _AllineamentoVerticale = Value


                Select Case _AllineamentoVerticale
                    Case "Alto", "A"
                    Case "Basso", "B"
                    Case "Centro", "C"

                    Case Else
                        Throw New Exception("Valore allinemanto errato.")
                End Select
                AggiornaAllineamentoTesto()

            End Set
        End Property

        ''' <summary>
        ''' Text height is the font line height and width is per-character width times length; empty
        ''' text gives a 0 by 0 size.
        ''' </summary>
        Private Sub AggiornaDimensioniTesto()
            'aggiorno l'altezza della riga 
            'aggiorno la larghezza largehzza del testo

            If _Testo <> "" Then
                _AltezzaTesto = _AltezzaFont
                _LarghezzaTesto = _LarghezzaFont * _Testo.Length
            Else
                _AltezzaTesto = 0
                _LarghezzaTesto = 0
            End If
        End Sub

        Private Sub AggiornaAllineamentoTesto()

            'aggiorno l'allineamento.
            Select Case _AllineamentoVerticale
                Case "Alto", "A"
                    _StAllineamentoVertTesto = StringAlignment.Near

                Case "Basso", "B"
                    _StAllineamentoVertTesto = StringAlignment.Far

                Case "Centro", "C"

                    _StAllineamentoVertTesto = StringAlignment.Center
                ' Reached by any other value, such as a field never set (Nothing compares like
                ' ""); it resets to "A" and Near.
                Case Else

                    _AllineamentoVerticale = "A"
                    _StAllineamentoVertTesto = StringAlignment.Near
            End Select

        End Sub

        ''' <summary>
        ''' Returns True when the element is drawn or there is nothing to draw, and False when the
        ''' type is empty or a drawing call throws.
        ''' </summary>
        Friend Function StampaTestoCor(ByRef e As Printing.PrintPageEventArgs) As Boolean
            Dim MyFormatosTRINGALLINEA As StringFormat = Nothing
            Dim FontTesto As Font
            Dim PennaLinea As Pen

            Try

                Dim DimensioniRettangolo As New Size(_LarghezzaRett, _AltezzaRett)
                Dim DimensioniTesto As New Size(_LarghezzaTesto, _AltezzaTesto)

                ' Both rectangles share the anchor and size: the integer one is for fill and
                ' outline, the float one is the layout box for DrawString.
                Dim Rettangolotesto As Rectangle = New Rectangle(_PuntoINRett, DimensioniRettangolo)
                Dim Rettangolotesto2 As RectangleF = New RectangleF(_PuntoINRett, DimensioniRettangolo)
                FontTesto = _Font

                PennaLinea = Me.PennaTesto

                MyFormatosTRINGALLINEA = New StringFormat

                MyFormatosTRINGALLINEA.LineAlignment = _StAllineamentoVertTesto
                MyFormatosTRINGALLINEA.Alignment = _StAllineamentoOrizTesto

                ' A structure whose type was never set stops here; the Finally block still
                ' disposes the StringFormat.
                If TipoDati = "" Then Return False
                ' Lines are always horizontal and ignore Altezza: PosiX 100, PosiY 40 and
                ' Larghezza 50 draw from (100,40) to (150,40).
                If TipoDati = "L" And DisegnaRettangolo = True Then
                    'se sono linee le stampo e esco
                    Dim P1 As New Point(PosiX, PosiY)
                    Dim P2 As New Point((PosiX + Larghezza), PosiY)
                    e.Graphics.DrawLine(Me.PennaRettangolo, P1, P2)
                    Return True
                ElseIf TipoDati = "R" And DisegnaRettangolo = True Then
                    'se sono Rettangoli li stampo e esco
                    e.Graphics.DrawRectangle(Me.PennaRettangolo, Rettangolotesto)
                    ' A rectangle with DisegnaRettangolo set gets only its outline; fill and text
                    ' are skipped even when ColoraRettangolo or Testo are set.
                    Return True
                Else
                    'altrimenti stampo il testo
                    'coloro prima il rettangolo
                    If ColoraRettangolo Then e.Graphics.FillRectangle(ColoreRettangolo, Rettangolotesto)
                    ' The fill is painted first, then the outline, then the string, so the text
                    ' always ends up on top.
                    If DisegnaRettangolo Then e.Graphics.DrawRectangle(Me.PennaRettangolo, Rettangolotesto)
                    'stampo il testo
                    If Not Testo = "" Then e.Graphics.DrawString(Me.Testo, Me.Font, Coloretesto, Rettangolotesto2, MyFormatosTRINGALLINEA)

                End If

            Catch ex As Exception
                ' MostraErrore receives the exception with a context label, and the caller sees
                ' False.
                MostraErrore(ex, "Stampa Testo", "")
                Return False
            Finally
                ' Finally runs on every return path above, including the early Returns inside Try.
                If MyFormatosTRINGALLINEA IsNot Nothing Then MyFormatosTRINGALLINEA.Dispose()
            End Try
            Return True
        End Function

    End Structure

End Module
