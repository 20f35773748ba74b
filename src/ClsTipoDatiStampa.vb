''' <summary>
''' One element of a printed page, chosen by TipoDati: "L" line, "R" rectangle, anything else
''' non-empty text with optional box and fill. Shallow copies share the same pens, brushes, font and
''' StringFormat objects; deep copies still share the brushes.
''' </summary>
Public Class ClsTipoDatiStampa

    'http://msdn.microsoft.com/en-us/library/system.drawing.stringformat.formatflags.aspx

    Friend Font9 As Font = New Font("Arial", 9, FontStyle.Regular)

    'Variabili di servizio
    Friend LarghezzaF As Integer 'Larghezza/Lunghezza del foglio stampabile in PIXEL al costruttore riferita alle posizioni stampate in x con gradi=0
    Friend AltezzaF As Integer 'Larghezza/Lunghezza del foglio stampabile in PIXEL al costruttore, ma non assume necessariamente il valore della larghezza stampabile della carta corrente
    Friend AllineamentoF As System.Drawing.StringAlignment 'Viene aggiornato da Stampa in base all'orientamento della carta con gradi=0
    Friend AllineamentoCor As System.Drawing.StringAlignment 'Viene aggiornato da Stampa in base all'orientamento della carta con gradi=90/270
    Friend TipoDati As String = "" 'VUOTO="" LINEA="L" RETTANGOLO="R" TESTO="T" 
    Friend PennaTesto As Pen
    Friend PennaRettangolo As Pen
    Friend ColoreRettangolo As Brush
    Friend Coloretesto As Brush
    Friend NumeroPagina As Integer = 0
    Friend Nome As String = ""
    Friend ColoraRettangolo As Boolean = False
    Friend DisegnaRettangolo As Boolean = False
    Friend RapportoAltezzaRiga As Single = 1 '1,2 = 120% della altezza del font

    Private Visibile As Boolean

    Private _Testo As String = ""
    Private _AllineamentoVerticale As String = "Alto" 'Alto Centro Basso
    Private _AllineamentoOrizzontale As String = "Lontano"

    Private _PosiX As Integer 'Posizione rettangolo in PIXEL con gradi=0
    Private _PosiY As Integer 'Posizione rettangolo in PIXEL con gradi=0
    Private _PosiXTesto As Integer 'Posizione testo in PIXEL con gradi=0
    Private _PosiYTesto As Integer 'Posizione testo in PIXEL con gradi=0
    Private _Larghezza As Integer ' Larghezza rettangolo in PIXEL con gradi=0
    Private _Altezza As Integer ' Altezza rettangolo in PIXEL con gradi=0
    Private _LarghezzaRett As Integer 'Larghezza rettangolo in PIXEL
    Private _LarghezzaTesto As Integer 'Larghezza testo in PIXEL
    Private _AltezzaTesto As Integer 'Altezza testo in PIXEL
    Private _AltezzaRett As Integer 'Altezza rettangolo in PIXEL
    Private _LarghezzaFont As Integer = 0
    Private _AltezzaFont As Integer = 0

    Private _Allineamento As System.Drawing.StringAlignment = StringAlignment.Center
    ''' <summary>
    ''' DirectionRightToLeft mirrors Near and Far, so Near places text at the right edge of its
    ''' layout box.
    ''' </summary>
    Private _AllineamentoTesto As New System.Drawing.StringFormat(System.Drawing.StringFormatFlags.DirectionRightToLeft)
    Private _AllineamentoRett As New System.Drawing.StringFormat(System.Drawing.StringFormatFlags.DirectionRightToLeft)
    Private _FormatoStampa As System.Drawing.StringFormat

    ''' <summary>
    ''' Only the field is set here; _AltezzaFont and _LarghezzaFont stay 0 until the Font property
    ''' is assigned, so text sizes are 0 until then.
    ''' </summary>
    Private _Font As System.Drawing.Font = Font9
    Private _PuntoINTesto As Point
    Private _PuntoINRett As Point

    Public Sub New()

    End Sub

    'http://msdn.microsoft.com/it-it/library/system.object.memberwiseclone.aspx
    Public Function ShallowCopy() As ClsTipoDatiStampa
        ' Reference fields are shared, so changing alignment on the copy also changes the
        ' original's StringFormat objects.
        Return DirectCast(Me.MemberwiseClone(), ClsTipoDatiStampa)
    End Function

    'http://msdn.microsoft.com/it-it/library/system.object.memberwiseclone.aspx
    Public Function DeepCopy() As ClsTipoDatiStampa
        ' Also built with MemberwiseClone, then the StringFormat objects, pens and font are
        ' cloned so the copy does not share them.
        Dim other As ClsTipoDatiStampa = CType(Me.MemberwiseClone(), ClsTipoDatiStampa)
        other._AllineamentoTesto = CType(_AllineamentoTesto.Clone(), System.Drawing.StringFormat)
        other._AllineamentoRett = CType(_AllineamentoRett.Clone(), System.Drawing.StringFormat)
        If _Font IsNot Nothing Then other._Font = CType(_Font.Clone(), System.Drawing.Font)
        If PennaTesto IsNot Nothing Then other.PennaTesto = CType(PennaTesto.Clone(), Pen)
        If PennaRettangolo IsNot Nothing Then other.PennaRettangolo = CType(PennaRettangolo.Clone(), Pen)
        Return other
    End Function

    Friend Property Font As System.Drawing.Font
        Get
            Return _Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            _Font = value
            ' _Font must be assigned first, because Font here reads the new value.
            _AltezzaFont = Font.Height
            ' Size is rounded to whole pixels per character, for example Arial 9 gives 9.
            _LarghezzaFont = CInt(Font.Size)
            AggiornaDimensioniTesto()
        End Set
    End Property

    Friend Property PosiX() As Integer
        Get
            Return _PosiX
        End Get
        Set(ByVal value As Integer)
            _PosiX = value
            ' Moves both the rectangle origin and the text origin _PuntoINTesto.
            _PuntoINRett.X = _PosiX
            _PuntoINTesto.X = _PosiX
        End Set
    End Property

    Friend Property PosiY() As Integer
        Get
            Return _PosiY
        End Get
        Set(ByVal value As Integer)
            _PosiY = value
            _PuntoINRett.Y = _PosiY
            _PuntoINTesto.Y = _PosiY
        End Set
    End Property

    Friend Property Testo() As String
        Get
            Return _Testo
        End Get
        Set(ByVal value As String)
            _Testo = value
            ' Width is estimated, not measured: with a size of 9 and 10 characters it is 90.
            _LarghezzaTesto = _LarghezzaFont * _Testo.Length
            AggiornaDimensioniTesto()
        End Set
    End Property


    Friend Property Larghezza() As Integer
        Get
            Return _Larghezza
        End Get
        Set(ByVal value As Integer)
            _Larghezza = value
            _LarghezzaRett = _Larghezza
        End Set
    End Property

    Friend Property Altezza() As Integer
        Get
            Return _Altezza
        End Get
        Set(ByVal value As Integer)
            _Altezza = value
            _AltezzaRett = _Altezza
        End Set
    End Property

    Friend Property AllineamentoOrizzontale() As String
        Get
            Return _AllineamentoOrizzontale
        End Get
        Set(ByVal value As String)
            _AllineamentoOrizzontale = value
        End Set
    End Property

    Friend Property AllineamentoVerticale() As String
        Get
            Return _AllineamentoVerticale
        End Get
        Set(ByVal value As String)
            _AllineamentoVerticale = value
            AggiornaAllineamentoVerticaleTesto()
        End Set
    End Property

    Friend Property FormatoStampa() As System.Drawing.StringFormat
        Get
            Return _FormatoStampa
        End Get
        Set(ByVal value As System.Drawing.StringFormat)
            _FormatoStampa = value
        End Set
    End Property

    Private Sub AggiornaDimensioniTesto()

        ' Empty text gets a zero size, so it occupies no space.
        If _Testo <> "" Then
            _AltezzaTesto = _AltezzaFont
            _LarghezzaTesto = _LarghezzaFont * _Testo.Length
        Else
            _AltezzaTesto = 0
            _LarghezzaTesto = 0
        End If

    End Sub


    Private Function AggiornaAllineamentoVerticaleTesto() As Boolean
        ' Accepts the full word or its initial; any other value keeps the previous alignment.
        Select Case _AllineamentoVerticale
            Case "Alto", "A"
                _AllineamentoTesto.LineAlignment = StringAlignment.Near
                _AllineamentoRett.LineAlignment = StringAlignment.Near
            Case "Basso", "B"
                _AllineamentoTesto.LineAlignment = StringAlignment.Far
                _AllineamentoRett.LineAlignment = StringAlignment.Far
            Case "Centro", "C"
                _AllineamentoTesto.LineAlignment = StringAlignment.Center
                _AllineamentoRett.LineAlignment = StringAlignment.Center
        End Select
        ' Keeps the text from starting above the top of the rectangle.
        If _PuntoINTesto.Y < _PuntoINRett.Y Then _PuntoINTesto.Y = _PuntoINRett.Y
        Return True
    End Function

    Friend Function AltezzaRiga() As Integer
        ' A zero or negative ratio yields a line height of 0.
        If _RapportoAltezzaRiga() > 0 Then
            ' For example, Font.Height 14 with ratio 1.2 gives 16.8, which rounds to 17.
            Return CInt(Font.Height * _RapportoAltezzaRiga())
        Else
            Return 0
        End If
    End Function

    Friend Function Dimensioni() As Size
        Dim dimTest As Size
        If AltezzaF = 0 Then
            ' Se le dimensioni del foglio non sono state assegnate (lasciate a 0),
            '  viene usata l'altezza della riga
            'Attenzione: se gli è stata assegnata una dimensione, quella è usata in stampa
            dimTest.Height = AltezzaRiga()
        Else
            dimTest.Height = Altezza
        End If
        dimTest.Width = Larghezza
        Return dimTest
    End Function

    Friend Function DimensioniF() As Size
        Dim dimTest As Size
        If AltezzaF = 0 Then
            ' Se le dimensioni del foglio non sono state assegnate (lasciate a 0),
            '  viene usata l'altezza della riga
            'Attenzione: se gli è stata assegnata una dimensione, quella è usata in stampa
            dimTest.Height = AltezzaRiga()
        Else
            dimTest.Height = AltezzaF
        End If
        dimTest.Width = LarghezzaF
        Return dimTest
    End Function

    Private Function _RapportoAltezzaRiga() As Single
        If RapportoAltezzaRiga > 0 Then
            Return RapportoAltezzaRiga
        Else
            Return 0
        End If
    End Function


    ''' <summary>
    ''' Returns False when TipoDati is empty or drawing throws; otherwise returns True.
    ''' </summary>
    Friend Function BakStampaTestoCor(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim DimetsioniRettangolo As Size = New Size(_LarghezzaRett, _AltezzaRett)
        Dim DimensioniTesto As Size = New Size(_LarghezzaTesto, _AltezzaTesto)
        Dim Font As Font = _Font
        Dim Penna As Pen = PennaTesto
        Dim PuntoIN As Point = New Point(_PosiX, _PosiY)
        Dim PuntoFIN As Point
        Dim RettaglominS As Rectangle
        ' The text box starts at _PuntoINTesto and uses the estimated text size, not the rectangle
        ' size.
        Dim TestominF As RectangleF = New RectangleF(CType(_PuntoINTesto, PointF), CType(DimensioniTesto, SizeF))
        RettaglominS = New Rectangle(_PuntoINRett, DimetsioniRettangolo)
        Dim FormatoTesto As System.Drawing.StringFormat
        FormatoTesto = If(_FormatoStampa, New StringFormat(_AllineamentoTesto))
        Dim FormatoRett As System.Drawing.StringFormat
        FormatoRett = New StringFormat(CType(_Allineamento, StringFormatFlags))

        Try
            If TipoDati = "" Then
                Return False

            ElseIf TipoDati = "L" And DisegnaRettangolo Then
                ' The line is always horizontal, Larghezza pixels long.
                PuntoFIN = New Point(PosiX + Larghezza, PosiY)
                e.Graphics.DrawLine(PennaRettangolo, PuntoIN, PuntoFIN)
                Return True

            ElseIf TipoDati = "R" And DisegnaRettangolo Then
                e.Graphics.DrawRectangle(PennaRettangolo, RettaglominS) 'Disegna il contorno
                Return True

            Else

                If ColoraRettangolo Then e.Graphics.FillRectangle(ColoreRettangolo, RettaglominS) 'Riempie il rettangolo
                If DisegnaRettangolo Then e.Graphics.DrawRectangle(PennaRettangolo, RettaglominS) 'Disegna il contorno
                ' Text is drawn last so it sits on top of any fill.
                If Testo <> "" Then e.Graphics.DrawString(Testo, Font, Coloretesto, TestominF, FormatoTesto) 'Stampa il testo

            End If

        Catch ex As Exception ' gestione dell'errore
            ' The error is reported here and not rethrown, so the caller only sees False.
            MostraErrore(ex, "Stampa Testo", "")
            Return False
        Finally
            If FormatoTesto IsNot _FormatoStampa Then FormatoTesto.Dispose()
            FormatoRett.Dispose()
        End Try

        Return True
    End Function

End Class
