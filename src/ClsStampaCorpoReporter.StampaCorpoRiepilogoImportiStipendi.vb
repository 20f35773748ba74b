' Lays out the body of three grid-based printed reports by turning each DataGridView row into
' positioned text boxes. Each method gets per-column descriptions from DatiColonneGriglia and
' overwrites their widths from a fixed table keyed by grid column index. It then sets each
' column's left X as the running sum of the widths before it. A header band is placed
' TrasformainCentPollici(50) below the sheet's PosiYIn, followed by one band per grid row, with Y
' stepping by multiples of the shared Altezza9. The salary-summary method only fills the caller's
' DatiStampa(,) matrix, while the other two build a ClsTipoDatiStampa per cell and pass it at once
' to C_StampaTestoCor with the page's PrintPageEventArgs.
Imports System.Drawing.Printing

Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Draws nothing itself: it fills DatiStampa, whose column index equals the grid column index,
    ''' with the header in row 1 and grid rows from row 2 on. The caller therefore needs at least
    ''' grid rows + 2 rows and NCol columns. Row 0 is never written here.
    ''' </summary>
    Friend Function StampaCorpoRiepilogoImportiStipendi_StampaPagina(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim XPrimaColonna As Integer
        Dim Rettangolo As New RectangleF()
        Dim LarghezzaTesto As Integer
        Dim XTesto As Integer
        Dim stringa As String
        Dim NCol As Integer
        Dim NumColSupp As Integer
        Dim Ncolonna As Integer
        Dim IndiceCol As Integer
        Dim DatiStampaRiga() As TipoDatiStampa
        Dim DatiSupp() As TipoDatiStampa
        Dim PosiXIniziali() As Integer
        Dim DatiStampaColonne() As Integer

        Dim babaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim sinis As Integer
        Dim destr As Integer
        Dim NuovaRigaxCor2 As Integer
        Dim NuovaRigaxCor As Integer
        Dim NuovaRigaY As Integer
        Dim Pos As Point
        Dim PosiXIn As Integer
        Dim AltezzaRiga As Integer
        Dim LimiteInferiore As Integer
        Dim IndiceRiga As Integer

        'definisce le coordinate del foglio stampa
        Pos = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        'definisce l'area stampabile orizzontale
        destr = FoglioStampa.PosiXFIn
        LimiteInferiore = FoglioStampa.PosiYFin
        'inizializza le variabili x e Y di stampa
        sinis = Pos.X

        NCol = DatiGriglia.Columns.Count
        NumColSupp = 0
        ' ReDim(NCol) creates NCol+1 slots (0..NCol), one more than the grid's column count.
        ' DatiColonneGriglia fills them with the Nome, Testo and IndiceColonna values read below.
        ReDim DatiStampaRiga(NCol)
        DatiColonneGriglia(DatiStampaRiga, DatiGriglia, NumColSupp, False)

        'calcola la larghezza delle colonne
        For Ncolonna = 0 To DatiStampaRiga.Count - 1
            ' The width is written to slot IndiceCol, not Ncolonna, so widths follow the grid
            ' column index whatever order the descriptions arrive in. The loop visits all NCol+1
            ' slots.
            IndiceCol = DatiStampaRiga(Ncolonna).IndiceColonna
            Select Case IndiceCol
                ' The width table gives column 1 width 18, columns 2 to 5 width 7, column 6 width
                ' 20 and column 22 width 45. Every other index gets 18, and each value passes
                ' through TrasformainCentPollici.
                Case 1
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(18)
                Case 2, 3, 4, 5
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(7)
                Case 6
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(20)
                Case 22
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(45)
                Case Else
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(18)
            End Select
        Next

        ReDim PosiXIniziali(NCol)
        ReDim DatiStampaColonne(NCol)
        ReDim DatiSupp(NCol)
        'imposta le coordinate
        'parte dalla prima colonna
        NuovaRigaxCor = sinis

        ' PosiXIniziali(0) is never assigned, so column 0 keeps X = 0. Column 1 starts at the
        ' fixed offset TrasformainCentPollici(10) rather than at the sheet's left edge sinis.
        PosiXIniziali(1) = TrasformainCentPollici(10)
        ' Each X is the previous X plus the previous column's width. For example, PosiXIniziali(3)
        ' = TrasformainCentPollici(10) + TrasformainCentPollici(18) + TrasformainCentPollici(7).
        For Ncolonna = 2 To NCol - 1
            PosiXIniziali(Ncolonna) = PosiXIniziali(Ncolonna - 1) + DatiStampaRiga(Ncolonna - 1).Larghezza
        Next

        IndiceRiga = 1
        ' The header band sits TrasformainCentPollici(50) below the sheet's top coordinate
        ' PosiYIn.
        NuovaRigaY = Pos.Y + TrasformainCentPollici(50)

        ' The header covers column 0 as well and runs outside any Try, so an exception here leaves
        ' the method instead of producing a False result.
        For indiceColIniziali = 0 To NCol - 1
            With DatiStampa(IndiceRiga, indiceColIniziali)
                .Nome = DatiStampaRiga(indiceColIniziali).Nome
                .Testo = DatiStampaRiga(indiceColIniziali).Testo
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2
                .Larghezza = DatiStampaRiga(indiceColIniziali).Larghezza
                .LarghezzaF = DatiStampaRiga(indiceColIniziali).Larghezza
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosiXIniziali(indiceColIniziali)
                .PosiY = NuovaRigaY
            End With
        Next

        ' The result of the multiplication is Double and is rounded back to Integer on assignment.
        ' With Altezza9 = 10, the header is at Y0, the first data row at Y0+25 and the second at
        ' Y0+37.
        NuovaRigaY = NuovaRigaY + Altezza9 * 2.5
        IndiceRiga = IndiceRiga + 1

        Try
            Dim riga As DataGridViewRow
            Dim cella As DataGridViewCell
            For Each riga In DatiGriglia.Rows
                ' Data rows start at column 1, so column-0 values are never copied even though
                ' column 0 has a header entry.
                For ncolonna = 1 To NCol - 1
                    cella = riga.Cells(ncolonna)
                    'Questo controllo è stato inserito perchè  in alcuni casi va in errore
                    If cella.Visible = True Then
                        ' The empty handler skips a failing cell silently and moves on to the next
                        ' column. A failure can come from a Nothing FormattedValue or from an
                        ' index beyond DatiStampa's bounds.
                        Try
                            With DatiStampa(IndiceRiga, ncolonna)
                                .Testo = cella.FormattedValue.ToString
                                ' Data cells get the column index as text for Nome, whereas header
                                ' cells get the description's Nome.
                                .Nome = ncolonna.ToString
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 1.2
                                .Larghezza = DatiStampaRiga(ncolonna).Larghezza
                                .LarghezzaF = DatiStampaRiga(ncolonna).Larghezza
                                ' Alignment is fixed by column index: column 1 is centred, column
                                ' 22 is left-aligned (Near) and all others are right-aligned
                                ' (Far).
                                Select Case ncolonna
                                    Case 1          'numeri
                                        .AllineamentoF = StringAlignment.Center
                                    Case 22          'descrizioni
                                        .AllineamentoF = StringAlignment.Near
                                    Case Else
                                        .AllineamentoF = StringAlignment.Far
                                End Select
                                .PosiX = PosiXIniziali(ncolonna)
                                .PosiY = NuovaRigaY
                            End With
                        Catch ex As Exception
                        End Try
                    End If
                Next
                ' IndiceRiga and Y advance for every grid row, even when all its cells were hidden
                ' or failed, so DatiStampa row = grid row index + 2.
                IndiceRiga = IndiceRiga + 1
                NuovaRigaY = NuovaRigaY + Altezza9 * 1.2
            Next
        Catch ex As Exception
            ' This handler only catches errors outside the per-cell Try, such as
            ' riga.Cells(ncolonna) failing. Entries already written stay in DatiStampa when False
            ' is returned.
            Call MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Draws directly on e's page: each visible header and cell becomes a fresh ClsTipoDatiStampa
    ''' handed to C_StampaTestoCor. No shared matrix is filled.
    ''' </summary>
    Friend Function StampaCorpoStipendioMedio_StampaPagina(ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim NCol As Integer
        Dim NumColSupp As Integer
        Dim Ncolonna As Integer
        Dim IndiceCol As Integer
        Dim DatiStampaRiga() As TipoDatiStampa
        Dim DatiSupp() As TipoDatiStampa
        Dim PosiXIniziali() As Integer

        Dim descrizione As String
        Dim dtsIniziali As ClsTipoDatiStampa
        Dim cella As DataGridViewCell

        Dim baseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaAreaStampa As Integer
        Dim sinis As Integer
        Dim destr As Integer
        Dim NuovaRigaXCor As Integer
        Dim NuovaRigaY As Integer
        Dim Pos As Point
        Dim PosiXIn As Integer
        Dim AltezzaRiga As Integer
        Dim MargineSuperiore As Integer
        Dim LimiteInferiore As Integer
        Dim IndiceRiga As Integer

        AltezzaAreaStampa = FoglioStampa.AltezzaAreaStampa
        'definisce l'area stampabile orizzontale
        sinis = FoglioStampa.PosiXIn
        destr = FoglioStampa.PosiXFIn
        'definisce l'area stampabile verticale
        MargineSuperiore = FoglioStampa.MargineSuperiore
        LimiteInferiore = FoglioStampa.LimiteStampaInferiore
        'definisce le coordinate del foglio stampa
        Pos = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        'inizializza le variabili x e Y di stampa
        sinis = Pos.X

        NCol = DatiGriglia.Columns.Count
        NumColSupp = 0
        ReDim DatiStampaRiga(NCol)
        ' This is the same column-description step as the summary method, so DatiStampaRiga again
        ' has NCol+1 slots indexed by grid column.
        DatiColonneGriglia(DatiStampaRiga, DatiGriglia, NumColSupp, False)

        'calcola la larghezza delle colonne
        For Ncolonna = 0 To DatiStampaRiga.Count - 1
            IndiceCol = DatiStampaRiga(Ncolonna).IndiceColonna
            Select Case IndiceCol
                ' The width table gives columns 0 and 9 width 12, columns 1, 3 and 5 width 20, and
                ' columns 2, 4, 6 and 7 width 15. Every other index gets 23.
                Case 0, 9
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(12)
                Case 1, 3, 5
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(20)
                Case 2, 4, 6, 7
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(15)
                Case Else
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(23)
            End Select
        Next

        ReDim PosiXIniziali(NCol)
        'imposta le coordinate
        'parte dalla prima colonna
        PosiXIniziali(0) = sinis
        ' Hidden columns still add their width to the running sum, so each visible column keeps a
        ' fixed X and hidden ones leave blank space.
        For Ncolonna = 1 To NCol - 1
            PosiXIniziali(Ncolonna) = PosiXIniziali(Ncolonna - 1) + DatiStampaRiga(Ncolonna - 1).Larghezza
        Next

        IndiceRiga = 1
        NuovaRigaY = Pos.Y + TrasformainCentPollici(50)

        For indiceColIniziali = 0 To NCol - 1
            Try
                ' Only columns whose description is Visibile get a header. An error is reported
                ' with its stack trace, and the loop continues with the next column.
                If DatiStampaRiga(indiceColIniziali).Visibile Then
                    descrizione = DatiStampaRiga(indiceColIniziali).Testo
                    dtsIniziali = New ClsTipoDatiStampa
                    With dtsIniziali
                        .Nome = DatiStampaRiga(indiceColIniziali).Nome
                        .Testo = descrizione
                        .Font = Font8
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = True
                        .RapportoAltezzaRiga = 3
                        .Larghezza = DatiStampaRiga(indiceColIniziali).Larghezza
                        .LarghezzaF = DatiStampaRiga(indiceColIniziali).Larghezza
                        .AllineamentoOrizzontale = "Centro"
                        .AllineamentoF = StringAlignment.Center
                        .PosiX = PosiXIniziali(indiceColIniziali)
                        .PosiY = NuovaRigaY
                    End With
                    Call C_StampaTestoCor(dtsIniziali, e)
                End If
            Catch ex As Exception
                MostraErrore(ex, ex.StackTrace.ToString, "")
            End Try
        Next

        NuovaRigaY = NuovaRigaY + Altezza9 * 3
        IndiceRiga = IndiceRiga + 1

        Try
            For Each riga As DataGridViewRow In DatiGriglia.Rows
                ' Data rows start at column 0, unlike the summary method, so every grid column can
                ' print.
                For ncolonna = 0 To NCol - 1
                    cella = riga.Cells(ncolonna)
                    'Questo controllo è stato inserito perchè  in alcuni casi va in errore
                    If cella.Visible = True Then
                        Try
                            ' Each cell gets a new object, so no setting carries over from the
                            ' previously drawn cell.
                            dtsIniziali = New ClsTipoDatiStampa
                            With dtsIniziali
                                .Nome = ncolonna.ToString
                                .Testo = cella.FormattedValue.ToString
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 1.2
                                .Larghezza = DatiStampaRiga(ncolonna).Larghezza
                                .LarghezzaF = DatiStampaRiga(ncolonna).Larghezza
                                ' Alignment comes from the column description rather than from a
                                ' fixed table.
                                .AllineamentoF = DatiStampaRiga(ncolonna).AllineamentoF
                                .PosiX = PosiXIniziali(ncolonna)
                                .PosiY = NuovaRigaY
                            End With
                            Call C_StampaTestoCor(dtsIniziali, e)
                        Catch ex As Exception
                            ' A failing cell is reported and skipped, and the rest of the row
                            ' still prints.
                            MostraErrore(ex, "", "")
                        End Try
                    End If
                Next
                IndiceRiga = IndiceRiga + 1
                ' Every grid row is drawn on the page of this call, each band 1.2 × Altezza9 below
                ' the last, with the sum rounded back to Integer.
                NuovaRigaY = NuovaRigaY + Altezza9 * 1.2
            Next
        Catch ex As Exception
            ' This catch handles errors outside the per-cell handler. Cells already drawn stay on
            ' the page, and False is returned.
            Call MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Follows the same flow as StampaCorpoStipendioMedio_StampaPagina; only the width table
    ''' differs.
    ''' </summary>
    Friend Function StampaCorpoMontanteContributivo_StampaPagina(ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim NCol As Integer
        Dim NumColSupp As Integer
        Dim Ncolonna As Integer
        Dim IndiceCol As Integer
        Dim DatiStampaRiga() As TipoDatiStampa
        Dim DatiSupp() As TipoDatiStampa
        Dim PosiXIniziali() As Integer

        Dim descrizione As String
        Dim dtsIniziali As ClsTipoDatiStampa
        Dim cella As DataGridViewCell

        Dim baseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaAreaStampa As Integer
        Dim sinis As Integer
        Dim destr As Integer
        Dim NuovaRigaXCor As Integer
        Dim NuovaRigaY As Integer
        Dim Pos As Point
        Dim PosiXIn As Integer
        Dim AltezzaRiga As Integer
        Dim MargineSuperiore As Integer
        Dim LimiteInferiore As Integer
        Dim IndiceRiga As Integer

        AltezzaAreaStampa = FoglioStampa.AltezzaAreaStampa
        'definisce l'area stampabile orizzontale
        sinis = FoglioStampa.PosiXIn
        destr = FoglioStampa.PosiXFIn
        'definisce l'area stampabile verticale
        MargineSuperiore = FoglioStampa.MargineSuperiore
        LimiteInferiore = FoglioStampa.LimiteStampaInferiore
        'definisce le coordinate del foglio stampa
        Pos = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        'inizializza le variabili x e Y di stampa
        sinis = Pos.X

        NCol = DatiGriglia.Columns.Count
        NumColSupp = 0
        ReDim DatiStampaRiga(NCol)
        DatiColonneGriglia(DatiStampaRiga, DatiGriglia, NumColSupp, False)

        'calcola la larghezza delle colonne
        For Ncolonna = 0 To DatiStampaRiga.Count - 1
            IndiceCol = DatiStampaRiga(Ncolonna).IndiceColonna
            Select Case IndiceCol
                ' The width table gives column 0 width 12, columns 1, 3, 4 and 6 width 20, and
                ' columns 2 and 7 width 15. Every other index, including 5 and 9, gets 23.
                Case 0
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(12)
                Case 1, 3, 4, 6
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(20)
                Case 2, 7
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(15)
                Case Else
                    DatiStampaRiga(IndiceCol).Larghezza = TrasformainCentPollici(23)
            End Select
        Next

        ReDim PosiXIniziali(NCol)
        'imposta le coordinate
        'parte dalla prima colonna
        PosiXIniziali(0) = sinis
        For Ncolonna = 1 To NCol - 1
            PosiXIniziali(Ncolonna) = PosiXIniziali(Ncolonna - 1) + DatiStampaRiga(Ncolonna - 1).Larghezza
        Next

        IndiceRiga = 1
        NuovaRigaY = Pos.Y + TrasformainCentPollici(50)

        For indiceColIniziali = 0 To NCol - 1
            Try
                ' Headers are drawn only for Visibile columns. A failing header is reported with
                ' its stack trace, and the next column is still tried.
                If DatiStampaRiga(indiceColIniziali).Visibile Then
                    descrizione = DatiStampaRiga(indiceColIniziali).Testo
                    dtsIniziali = New ClsTipoDatiStampa
                    With dtsIniziali
                        .Nome = DatiStampaRiga(indiceColIniziali).Nome
                        .Testo = descrizione
                        .Font = Font8
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = True
                        .RapportoAltezzaRiga = 3
                        .Larghezza = DatiStampaRiga(indiceColIniziali).Larghezza
                        .LarghezzaF = DatiStampaRiga(indiceColIniziali).Larghezza
                        .AllineamentoOrizzontale = "Centro"
                        .AllineamentoF = StringAlignment.Center
                        .PosiX = PosiXIniziali(indiceColIniziali)
                        .PosiY = NuovaRigaY
                    End With
                    Call C_StampaTestoCor(dtsIniziali, e)
                End If
            Catch ex As Exception
                MostraErrore(ex, ex.StackTrace.ToString, "")
            End Try
        Next

        ' The 3 × Altezza9 advance matches the header's height ratio of 3.
        NuovaRigaY = NuovaRigaY + Altezza9 * 3
        IndiceRiga = IndiceRiga + 1

        Try
            For Each riga As DataGridViewRow In DatiGriglia.Rows
                ' Every grid column from 0 is considered, and cells whose Visible flag is False
                ' are skipped.
                For ncolonna = 0 To NCol - 1
                    cella = riga.Cells(ncolonna)
                    'Questo controllo è stato inserito perchè  in alcuni casi va in errore
                    If cella.Visible = True Then
                        Try
                            dtsIniziali = New ClsTipoDatiStampa
                            With dtsIniziali
                                .Nome = ncolonna.ToString
                                .Testo = cella.FormattedValue.ToString
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 1.2
                                .Larghezza = DatiStampaRiga(ncolonna).Larghezza
                                .LarghezzaF = DatiStampaRiga(ncolonna).Larghezza
                                ' Alignment is copied from the column description filled by
                                ' DatiColonneGriglia.
                                .AllineamentoF = DatiStampaRiga(ncolonna).AllineamentoF
                                .PosiX = PosiXIniziali(ncolonna)
                                .PosiY = NuovaRigaY
                            End With
                            Call C_StampaTestoCor(dtsIniziali, e)
                        Catch ex As Exception
                            MostraErrore(ex, "", "")
                        End Try
                    End If
                Next
                IndiceRiga = IndiceRiga + 1
                ' Each grid row moves Y down by 1.2 × Altezza9, with the sum rounded back to
                ' Integer.
                NuovaRigaY = NuovaRigaY + Altezza9 * 1.2
            Next
        Catch ex As Exception
            ' Errors outside the per-cell handler end the loop. What was already drawn stays on
            ' the page, and False is returned.
            Call MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function
End Class
