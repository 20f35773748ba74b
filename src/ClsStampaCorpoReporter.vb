' Holds the shared fonts, a thin black pen and cached line heights, and lays out a grid's header
' and rows as print cells for page drawing. StampaCorpoCarriera reads the column layout from a
' DataGridView and fills a two-dimensional DatiStampa array. It writes row 1 as the header and one
' row per grid row after it. Each cell gets its text, font, pen, width, alignment and X/Y
' position. It reports any failure and returns False, otherwise True.
Partial Public Class ClsStampaCorpoReporter
    Friend Font8 As New Font("Arial", 8, FontStyle.Regular)
    Friend Font9 As New Font("Arial", 9, FontStyle.Regular)
    Friend Font9B As New Font("Arial", 9, FontStyle.Bold)
    Friend Font9I As New Font("Arial", 9, FontStyle.Italic)
    Friend Font10 As New Font("Arial", 10, FontStyle.Regular)
    Friend Font10I As New Font("Arial", 10, FontStyle.Italic)
    Friend Font10IB As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Italic)
    Friend Font14 As Font
    Friend Font14I As Font
    Friend Font14BI As Font

    Friend PennaCor As Pen
    Friend Altezza8 As Integer
    Friend Altezza9 As Integer
    Friend Altezza10 As Integer

    ''' <summary>
    ''' Builds the 14-point fonts and the pen here and caches line heights; Altezza10 comes from the
    ''' italic 10-point font, not Font10.
    ''' </summary>
    Public Sub New()
        Font14 = New Font("Arial", 14, FontStyle.Regular)
        Font14I = New Font("Arial", 14, FontStyle.Italic)
        Font14BI = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
        PennaCor = New Pen(Color.Black, 0.05)
        Altezza8 = Font8.Height
        Altezza9 = Font9.Height
        Altezza10 = Font10I.Height
    End Sub

    Friend Function StampaCorpoCarriera(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, _
   ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, _
   ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim FontStampa9 As New Font("Arial", 9, FontStyle.Regular)
        Dim FontStampaI9 As New Font("Arial", 9, FontStyle.Italic)
        Dim ColoriCelle8() As VbStampaFunzioni.TipoDatiStampa
        Dim ColoriCelle() As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaColonne4() As Integer
        Dim LarghezzaColonne() As Integer
        Dim NumeroColonne As Integer
        Dim RigaCorrente As Integer
        Dim PosX As Integer
        Dim PosXStampa As Integer
        Dim PennaCor As New Pen(Color.Black, 0.05)
        Dim PosY As Integer
        Dim ColonnaCorrente As Integer
        Dim Altezza As Integer
        Dim LimitrofaS As Integer
        Dim LimitrofaD As Integer
        Dim Riporto As Integer
        Dim PosYMax As Integer
        Dim PunTopaLf As Integer
        Dim Pun As New Point

        ' The 9-point line height is the unit for vertical spacing: the header band advances 2.5
        ' heights and each data row 1.2 heights.
        Altezza = FontStampa9.Height
        LimitrofaD = FoglioStampa.BaseAreaStampa()
        'Nuova Pagina
        Pun.X = FoglioStampa.PosiXIn
        Pun.Y = FoglioStampa.PosiYIn
        LimitrofaS = FoglioStampa.PosiXFIn
        PunTopaLf = FoglioStampa.PosiYFin
        PosX = Pun.X
        NumeroColonne = DatiGriglia.Columns.Count
        ' ReDim with n gives indices 0 to n, so this holds one slot beyond the grid's column count
        ' before DatiColonneGriglia fills it from the grid.
        ReDim ColoriCelle8(NumeroColonne)
        'Disegna l'intestazione
        VbStampaFunzioni.DatiColonneGriglia(ColoriCelle8, DatiGriglia, 0, False)
        ReDim LarghezzaColonne4(NumeroColonne)
        ReDim LarghezzaColonne(NumeroColonne)
        ReDim ColoriCelle(NumeroColonne)
        PosXStampa = PosX
        ' X positions are cumulative. Column 1 starts at the converted 15 units, and each later
        ' column starts where the previous one ends. For example, if column 1 is 100 wide, column
        ' 2 starts 100 past column 1's start. Index 0 is not set here and stays 0.
        LarghezzaColonne4(1) = VBGenerali.TrasformainCentPollici(15)
        For ColonnaCorrente = 2 To NumeroColonne - 1
            LarghezzaColonne4(ColonnaCorrente) = LarghezzaColonne4(ColonnaCorrente - 1) + ColoriCelle8(ColonnaCorrente - 1).Larghezza
        Next
        RigaCorrente = 1
        ' The header row sits a converted 60 units below the printable area's top.
        PosYMax = Pun.Y + VBGenerali.TrasformainCentPollici(60)
        ' Row 1 of DatiStampa is the header; name, text and width are copied from the column data
        ' read from the grid.
        For ColonnaCorrente = 0 To NumeroColonne - 1
            With DatiStampa(RigaCorrente, ColonnaCorrente)
                .Nome = ColoriCelle8(ColonnaCorrente).Nome
                .Testo = ColoriCelle8(ColonnaCorrente).Testo
                .Font = FontStampa9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2
                .Larghezza = ColoriCelle8(ColonnaCorrente).Larghezza
                .LarghezzaF = ColoriCelle8(ColonnaCorrente).Larghezza
                .AllineamentoF = StringAlignment.Center
                .PosiX = LarghezzaColonne4(ColonnaCorrente)
                .PosiY = PosYMax
            End With
        Next
        ' PosYMax is an Integer, so fractional advances are rounded; with a height of 14 the
        ' header takes 35 units and each data row 16.8, stored as 17.
        PosYMax = PosYMax + Altezza * 2.5
        RigaCorrente = RigaCorrente + 1
        Try
            ' Each grid row becomes one DatiStampa row from index 2 on, so DatiStampa needs at
            ' least the grid's row count plus two rows and as many columns as the grid; column 0
            ' of data rows is left untouched.
            For Each riga As DataGridViewRow In DatiGriglia.Rows
                For ColonnaCorrente = 1 To NumeroColonne - 1
                    Dim cella = riga.Cells(ColonnaCorrente)
                    ' If a cell or the DatiStampa index fails, the error is passed on to the
                    ' outer handler.
                    Try
                        With DatiStampa(RigaCorrente, ColonnaCorrente)
                            If ColonnaCorrente = 1 Then
                                ' Only the first column prints the grid's formatted value; the
                                ' others print the raw value.
                                .Testo = Convert.ToString(cella.FormattedValue)
                            Else
                                ' A cell whose Value is Nothing prints as empty text.
                                .Testo = Convert.ToString(cella.Value)
                            End If
                            .Nome = ColonnaCorrente.ToString
                            .Font = FontStampa9
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1.2
                            .Larghezza = ColoriCelle8(ColonnaCorrente).Larghezza
                            .LarghezzaF = ColoriCelle8(ColonnaCorrente).Larghezza
                            ' Alignment is chosen by column index: 1 and 3 are centred, 2 and 5
                            ' left-aligned, any other column right-aligned.
                            Select Case ColonnaCorrente
                                Case 1, 3 'anno,ore sindacali
                                    .AllineamentoF = StringAlignment.Center
                                Case 2, 5 'qualifica
                                    .AllineamentoF = StringAlignment.Near 'giorni
                                Case Else
                                    .AllineamentoF = StringAlignment.Far 'ore,ore lavorative, tariffa,somma spettante
                            End Select
                            .PosiX = LarghezzaColonne4(ColonnaCorrente)
                            .PosiY = PosYMax
                        End With
                    Catch ex As Exception
                        Throw
                    End Try
                Next
                RigaCorrente = RigaCorrente + 1
                PosYMax = PosYMax + Altezza * 1.2
            Next
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try
        ' True means every grid row was placed in DatiStampa.
        Return True

    End Function


End Class
