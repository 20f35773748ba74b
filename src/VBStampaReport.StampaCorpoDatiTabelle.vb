' Turns the rows of a DataTable or a DataGridView into cells of a two-dimensional TipoDatiStampa
' array for one page. Each cell gets its text, font, pens, width, alignment and X/Y position; the
' functions that fill the array only set fields and do not draw with e. StampaCorpoDatiTabelle
' uses row 0 of the array as the column template. BakStampaCorpoDatiGriglia writes its own header
' row from DatiTestateColonne. Both start at the row given in IndiceCor, stop at the last row that
' fits both the array and the data, and hand that row back through IndiceCor.
Imports System.Data.Odbc
Imports System.Drawing.Printing
Imports System.Math
Partial Module VBStampaReport

    ''' <summary>
    ''' Writes Valore into Testo with fewer decimals as its magnitude grows. The ranges touch at
    ''' their ends and Select Case takes the first match, so 0.0001 uses N5, 1 uses N3 and 999 uses
    ''' N1. For example, -0.5 has Abs 0.5, falls in 0.001 To 1 and becomes "-0.500" with N3, with
    ''' separators from the current culture. Returns False only when an exception reaches the Catch,
    ''' after MostraErrore has reported it.
    ''' </summary>
    Friend Function AggiornaValoreTesto(ByVal Valore As Single, ByRef Testo As String, Optional ByVal Predefinito As String = "", Optional ByRef NumeroDecimali As Integer = -1) As Boolean
        Try
            ' Predefinito is what stays in Testo when the Case Else branch does not replace it;
            ' zero gives an empty string instead.
            Testo = Predefinito
            Select Case Abs(Valore)
                Case Is = 0
                    Testo = ""
                Case 0 To 0.0001
                    Testo = Valore.ToString("N5")
                Case 0.0001 To 0.001
                    Testo = Valore.ToString("N4")
                Case 0.001 To 1
                    Testo = Valore.ToString("N3")
                Case 1 To 100
                    Testo = Valore.ToString("N2")
                Case 100 To 999
                    Testo = Valore.ToString("N1")
                Case 999 To 100000
                    Testo = Valore.ToString("N0")
                Case Else
                    ' Reached for magnitudes above 100000 and for NaN. Testo becomes "INF" only if
                    ' the default ToString text is longer than five characters; NaN's
                    ' three-character text keeps Predefinito.
                    If Valore.ToString().Length > 5 Then
                        Testo = "INF"
                    End If
            End Select
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Testo", "")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Row 0 of DatiStampa is the column template: it holds the field name, format, width and
    ''' alignment. Data go to rows 1 and up, one for each DataRow from IndiceCor on, and only
    ''' columns 1 to NumColonne - 1 are filled.
    ''' </summary>
    Friend Function StampaCorpoDatiTabelle(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiTabella As Data.DataTable, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean
        Dim Fontrighe As New Font("Arial", 9, FontStyle.Regular)
        Dim FontItalic As New Font("Arial", 9, FontStyle.Italic)

        Dim i, h, j As Integer
        Dim Pennetta As New Pen(Color.Black, 0.05)
        Dim Altezza As Integer
        Dim AltezzaRiga As Integer
        Dim BaseY As Integer
        Dim PosizioneY, Appoggio As Integer
        Dim NumColonne, NumRighe As Integer
        Dim LimiteSinistro, LimiteDestro As Integer
        Dim LimiteInferiore As Integer
        Dim Larghezza() As Integer
        Dim LarghezzaCor As Integer

        ' Every vertical step is a multiple of the regular font's height: the header band is two
        ' heights tall, one height of gap follows it, and each data row adds one height.
        Altezza = Fontrighe.Height
        BaseY = FoglioStampa.BaseAreaStampa()
        Dim PuntoInizio As New Point(FoglioStampa.PosiXIn(), FoglioStampa.PosiYIn())
        LimiteDestro = FoglioStampa.PosiXFIn()
        Appoggio = FoglioStampa.PosiYFin()
        LimiteSinistro = PuntoInizio.X
        ' These are upper bounds, not counts: with DatiStampa declared (30, 8), NumRighe is 30
        ' data rows after the template and columns 1 to 7 are filled.
        NumColonne = UBound(DatiStampa, 2)
        NumRighe = UBound(DatiStampa, 1)
        Dim Indinf As Integer = NumRighe - 1
        Dim IndSup As Integer = IndiceCor
        ' LimiteInferiore is the last DataRow to place, IndiceCor + NumRighe - 1, cut to the
        ' table's last row. IndiceCor 0 and NumRighe 30 give 29 with 100 rows, and 9 with 10 rows.
        ' On an empty table it is -1, the loop below does not run and IndiceCor is set to -1.
        LimiteInferiore = IndiceCor + Indinf
        If (IndiceCor + NumRighe) >= DatiTabella.Rows.Count Then
            LimiteInferiore = DatiTabella.Rows.Count - 1
        End If
        ReDim Larghezza(0 To NumColonne)
        LarghezzaCor = LimiteSinistro
        ' Larghezza holds left edges, not widths. Column 1 starts TrasformainCentPollici(15) in,
        ' and each later edge adds the template width of the column before it, so widths 100 and
        ' 80 put column 2 at start + 100 and column 3 at start + 180. Larghezza(0) and
        ' Larghezza(NumColonne) stay 0 and are not read here.
        Larghezza(1) = TrasformainCentPollici(15)
        For i = 2 To NumColonne - 1
            Larghezza(i) = Larghezza(i - 1) + DatiStampa(0, i - 1).Larghezza
        Next

        ' The header band starts TrasformainCentPollici(60) below the printable area's top on
        ' every call, whatever IndiceCor is.
        PosizioneY = PuntoInizio.Y + TrasformainCentPollici(60)

        AltezzaRiga = Altezza * 2
        ' Row 0 is styled in place through the ByRef array, so the caller's template keeps the
        ' font, pens, double row ratio and header position after the call.
        For j = 1 To NumColonne - 1
            With DatiStampa(0, j)
                .Font = Fontrighe
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Pennetta
                .PennaTesto = Pennetta
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .Altezza = AltezzaRiga
                .RapportoAltezzaRiga = 2
                .PosiX = Larghezza(j)
                .PosiY = PosizioneY
                Select Case j
                    Case 3 '= Ernfindis
                    Case 4 ' = Ernfinvol
                    Case 5 ' = Rit1
                    Case 6 ' Rit2
                    Case 7 ' = Ritfinv
                    Case 8 ' = Ritfindis
                    Case 9 ' = rit

                End Select
            End With
        Next
        ' Data rows begin one font height below the bottom of the header band.
        PosizioneY = PosizioneY + AltezzaRiga + Altezza
        Dim Valore As String
        Dim NomeCampo As String
        Dim FormatoStampa As String
        Try
            ' h is the array row after the template; it rises once per DataRow, so the way
            ' LimiteInferiore was cut keeps it within 1 to NumRighe.
            h = 1
            For i = IndiceCor To LimiteInferiore
                Dim RigaGrid As DataRow = DatiTabella.Rows(i)
                For j = 1 To NumColonne - 1
                    NomeCampo = DatiStampa(0, j).Nome
                    ' Reset for each cell so that a null field or a failed conversion prints as an
                    ' empty cell rather than the previous column's text.
                    Valore = ""
                    FormatoStampa = DatiStampa(0, j).FormatoStampa
                    If Not RigaGrid.IsNull(NomeCampo) Then
                        Try
                            Dim ImpDecimale As Decimal
                            ' ImpPensione is the only field whose non-numeric value is still
                            ' printed, as its raw text.
                            If NomeCampo = "ImpPensione" Then
                                Try
                                    ImpDecimale = RigaGrid(NomeCampo)
                                    Valore = Format(ImpDecimale, FormatoStampa)
                                Catch exx As Exception
                                    Valore = RigaGrid(NomeCampo).ToString
                                End Try
                            Else
                                ' Every other field must convert to Decimal. Positive values use
                                ' the template's FormatoStampa, zero becomes "0" with no format,
                                ' and negative values match neither branch and stay empty. A value
                                ' that cannot be converted throws into the empty Catch and also
                                ' prints empty.
                                ImpDecimale = RigaGrid(NomeCampo)
                                If ImpDecimale > 0 Then
                                    Valore = Format(ImpDecimale, FormatoStampa)
                                ElseIf ImpDecimale = 0 Then
                                    Valore = ImpDecimale
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    End If

                    ' Each data cell copies width and both alignments from its column's template
                    ' and takes the column index as its Nome. Array rows after the last one filled
                    ' are not touched and keep what they held.
                    Try
                        With DatiStampa(h, j)
                            .Testo = Valore
                            .Nome = j.ToString
                            .Font = Fontrighe
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = Pennetta
                            .PennaTesto = Pennetta
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = DatiStampa(0, j).Larghezza
                            .LarghezzaF = DatiStampa(0, j).Larghezza
                            .AllineamentoF = DatiStampa(0, j).AllineamentoF
                            .AllineamentoCor = DatiStampa(0, j).AllineamentoCor
                            .PosiX = Larghezza(j)
                            .PosiY = PosizioneY
                        End With
                    Catch ex As Exception
                    End Try
                Next
                h = h + 1
                ' Rows advance by one font height, matching RapportoAltezzaRiga 1, half the
                ' header's ratio.
                PosizioneY = PosizioneY + Altezza
            Next
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try

        ' IndiceCor comes back as the last row placed, not the one after it; when an exception
        ' makes the function return False, IndiceCor keeps its incoming value.
        IndiceCor = LimiteInferiore
        Return True
    End Function

    ''' <summary>
    ''' Steps through fifteen vertical slots below PosizY and calls StampaTestoCor once per slot;
    ''' returns True whenever it completes.
    ''' </summary>
    Private Function EldazaStampaRigaServizi(ByVal PosizY As Integer, ByVal PosizX As Integer, ByRef e As PrintPageEventArgs) As Boolean
        Dim FontRighe As New Font("Arial", 9, FontStyle.Regular)
        Dim FontItalic As New Font("Arial", 9, FontStyle.Italic)

        Dim Altezza As Integer = 5
        Dim CarRiga As Integer = 90
        Dim Pennetta As Pen
        Dim Yini As Integer = PosizY
        Dim StartPoint, StartPointTit, StartPointSign, StartPointNum As Point
        ' The caption anchor is at PosizX, and the other three sit 120, 130 and 140 units to its
        ' right; each pass moves all four to the same Y.
        StartPoint = New Point(PosizX, PosizY)
        StartPointTit = New Point(PosizX + 120, PosizY)
        StartPointSign = New Point(PosizX + 130, PosizY)
        StartPointNum = New Point(PosizX + 140, PosizY)
        Dim Dimensioni, DimensioniSegno As Size
        Dim DimensioniF, DimensioniSegnoF As SizeF
        Dim didascalia As Boolean
        Dim DatiStam As TipoDatiStampa
        ' Caption boxes are 90 by 5 and the narrow boxes 10 by 5, built in both integer and
        ' floating forms.
        Dimensioni = New Size(CarRiga, Altezza)
        DimensioniF = New SizeF(CarRiga, Altezza)
        DimensioniSegno = New Size(10, Altezza)
        DimensioniSegnoF = New SizeF(DimensioniSegno.Width, DimensioniSegno.Height)
        Dim Formato As New StringFormat
        Dim Stampa As Boolean
        didascalia = False
        Stampa = True

        Pennetta = New Pen(Color.Black, 0.05)

        Formato.LineAlignment = StringAlignment.Center
        DatiStam = New TipoDatiStampa
        For i As Integer = 1 To 15
            Dim TestoCol1, TestoAppoggio, TestoCol2, TestoCol3 As String

            TestoCol1 = "" : TestoCol2 = "" : TestoCol3 = "" : TestoAppoggio = ""
            ' Slots are five units apart, with extra gaps that grow by group: 0 for slots 1-2, 2
            ' for 3-6, 4 for 7-9, 6 for 10-13 and 9 for 14-15. So slot 3 is at PosizY + 17 and
            ' slot 14 at PosizY + 79.
            Select Case i
                Case 1, 2
                    StartPoint.Y = Yini + Altezza * i
                    Formato.Alignment = StringAlignment.Near
                Case 3, 4, 5, 6
                    StartPoint.Y = Yini + Altezza * i + 2
                    Formato.Alignment = StringAlignment.Near
                Case 7, 8, 9
                    StartPoint.Y = Yini + Altezza * i + 4
                    Formato.Alignment = StringAlignment.Near
                Case 10, 11, 12, 13
                    StartPoint.Y = Yini + Altezza * i + 6
                    Formato.Alignment = StringAlignment.Near
                Case 14, 15
                    StartPoint.Y = Yini + Altezza * i + 9
                    Formato.Alignment = StringAlignment.Far
            End Select
            StartPointTit.Y = StartPoint.Y
            StartPointSign.Y = StartPoint.Y
            StartPointNum.Y = StartPoint.Y

            Formato.Alignment = StringAlignment.Center

            ' The same DatiStam instance, created before the loop, is passed on every pass.
            StampaTestoCor(DatiStam, e)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Grid counterpart of StampaCorpoDatiTabelle: column data come from DatiTestateColonne instead
    ''' of a template row, row 1 of DatiStampa receives the headers, and grid rows go to rows 2 and
    ''' up.
    ''' </summary>
    Friend Function BakStampaCorpoDatiGriglia(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean
        Dim Fontrighe As New Font("Arial", 9, FontStyle.Regular)
        Dim FontItalic As New Font("Arial", 9, FontStyle.Italic)
        Dim DatiTestateColonne() As TipoDatiStampa
        Dim i, j, NumeroColonneTesto As Integer
        Dim Pennetta As New Pen(Color.Black, 0.05)
        Dim Altezza As Integer
        Dim BaseY As Integer
        Dim PosizioneY, Appoggio As Integer
        Dim LimiteSinistro, LimiteDestro As Integer
        Dim Larghezza() As Integer
        Dim LarghezzaCor, k As Integer
        Dim Datistampa1() As TipoDatiStampa

        Altezza = Fontrighe.Height
        BaseY = FoglioStampa.BaseAreaStampa()
        Dim PuntoInizio As New Point(FoglioStampa.PosiXIn(), FoglioStampa.PosiYIn())
        LimiteDestro = FoglioStampa.PosiXFIn()
        Appoggio = FoglioStampa.PosiYFin()
        LimiteSinistro = PuntoInizio.X
        NumeroColonneTesto = DatiGriglia.Columns.Count
        ' Sized to hold indexes 0 to the column count and handed to DatiColonneGriglia with the
        ' grid; its Nome, Testo and Larghezza entries are read below for each column header.
        ReDim DatiTestateColonne(NumeroColonneTesto)
        With DatiGriglia
            DatiColonneGriglia(DatiTestateColonne, DatiGriglia, 0, False)
        End With
        ReDim Larghezza(0 To NumeroColonneTesto)
        Dim Larghezza1(0 To NumeroColonneTesto) As Integer
        ReDim Datistampa1(0 To NumeroColonneTesto)
        LarghezzaCor = LimiteSinistro
        ' Left edges are accumulated from the header widths as in StampaCorpoDatiTabelle, starting
        ' TrasformainCentPollici(15) in.
        Larghezza(1) = TrasformainCentPollici(15)
        For i = 2 To NumeroColonneTesto - 1
            Larghezza(i) = Larghezza(i - 1) + DatiTestateColonne(i - 1).Larghezza
        Next

        k = 1
        PosizioneY = PuntoInizio.Y + TrasformainCentPollici(60)
        ' Headers cover columns 0 to N - 1, while the data below fill only 1 to N - 1. Header
        ' cells are centred and use RapportoAltezzaRiga 2, against 1.2 for data.
        For j = 0 To NumeroColonneTesto - 1
            With DatiStampa(k, j)
                .Nome = DatiTestateColonne(j).Nome
                .Testo = DatiTestateColonne(j).Testo
                .Font = Fontrighe
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Pennetta
                .PennaTesto = Pennetta
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2
                .Larghezza = DatiTestateColonne(j).Larghezza
                .LarghezzaF = DatiTestateColonne(j).Larghezza
                .AllineamentoF = StringAlignment.Center
                .PosiX = Larghezza(j)
                .PosiY = PosizioneY
            End With
        Next

        ' Altezza * 2.5 is a Double that VB rounds back into the Integer; with Altezza 14 the data
        ' start 35 units below the header line.
        PosizioneY = PosizioneY + Altezza * 2.5
        k = k + 1
        ' Grid rows from IndiceCor fill rows 2 on; IndiceCor returns the last one that fitted.
        Dim LimiteInferiore As Integer = Min(IndiceCor + UBound(DatiStampa, 1) - k, DatiGriglia.Rows.Count - 1)
        ' With UBound(DatiStampa, 1) = 30, k = 2 and IndiceCor 0, the limit is 28, so grid rows 0
        ' to 28 land in array rows 2 to 30; a shorter grid stops at its last row.
        Try
            For i = IndiceCor To LimiteInferiore
                Dim row As DataGridViewRow = DatiGriglia.Rows(i)
                For j = 1 To (NumeroColonneTesto - 1)

                    Dim Cellat As DataGridViewCell = row.Cells(j)
                    Try
                        With DatiStampa(k, j)
                            ' Column 1 takes the grid's formatted display text and the other
                            ' columns the raw Value. If Value is Nothing, ToString throws, the
                            ' empty Catch skips the rest of the With, and that array cell keeps
                            ' what it held.
                            If (j = 1) Then
                                .Testo = Cellat.FormattedValue.ToString
                            Else
                                .Testo = Cellat.Value.ToString
                            End If

                            .Nome = j.ToString

                            .Font = Fontrighe
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = Pennetta
                            .PennaTesto = Pennetta
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1.2
                            .Larghezza = DatiTestateColonne(j).Larghezza
                            .LarghezzaF = DatiTestateColonne(j).Larghezza
                            ' Columns 4 and from 6 on fall to Case Else and are right-aligned.
                            Select Case j
                                Case 1, 3 'Data.DayOfWeek, Turni
                                    .AllineamentoF = StringAlignment.Center
                                Case 2, 5 'Inizio, fine
                                    .AllineamentoF = StringAlignment.Near
                                Case Else
                                    .AllineamentoF = StringAlignment.Far
                            End Select
                            .PosiX = Larghezza(j)
                            .PosiY = PosizioneY
                        End With
                    Catch ex As Exception
                    End Try
                Next
                k = k + 1
                ' Each row advances Altezza * 1.2, rounded into the Integer: 16.8 becomes 17 for
                ' Altezza 14, in step with the cells' RapportoAltezzaRiga of 1.2.
                PosizioneY = PosizioneY + Altezza * 1.2
            Next
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try
        ' As in the DataTable version, IndiceCor returns as the last row placed, and it keeps its
        ' incoming value when the function returns False.
        IndiceCor = LimiteInferiore
        Return True
    End Function

End Module
