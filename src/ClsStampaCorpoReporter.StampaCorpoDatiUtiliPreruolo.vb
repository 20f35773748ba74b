' Builds per-cell print records (text, font, pens, width, height ratio, alignment, position) for
' tables drawn by a print-page handler, using the class's shared FoglioStampa page area, Font8,
' PennaCor, Altezza8/Altezza9 and TrasformainCentPollici. The first method lays out a fixed
' six-column table from a DataTable: a header row centred on the page, then one row per data row
' until the Y position passes the page bottom passed in. The other two read a DataGridView:
' DatiColonneGriglia supplies column descriptors, widths are assigned by grid column index, then a
' header row and one row per grid row are produced. One of these fills a two-dimensional array
' indexed by row and column; the other appends records to a list in reading order. Each returns
' True when its outer loop completes and False after reporting an exception through MostraErrore.
Partial Public Class ClsStampaCorpoReporter


#Region "Propriet stampa in formato tabulato giorni preruolo"
    ''' <summary>
    ''' DatiStampa is indexed (column, style slot). Header cells and data cells go into different
    ''' slots of the same array, so the caller must size its second dimension to hold the header
    ''' slots plus one slot per data row that fits on the page.
    ''' </summary>
    Private Function StampaCorpoDatiUtiliPreruolo_StampaPagina(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, DatiPreRuolo As DataTable _
                                           , ByRef IndiceCor As Integer, ByRef YIn As Integer, YFIn As Integer _
                                           , e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' The base row height. Data rows advance by one Altezza, and the header occupies IndRighe
        ' (2) of them.
        Dim Altezza As Integer = Altezza8

        Dim DatiStamp() As VbStampaFunzioni.TipoDatiStampa
        Dim Larghezze() As Integer

        ' The table is centred inside this width, not inside the PosiXIn to PosiXFIn span.
        Dim LarghezzaAreaStampa As Integer = FoglioStampa.BaseAreaStampa


        Dim PuntoPartenza As Drawing.Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosizioneXFIn As Integer = FoglioStampa.PosiXFIn
        Dim PosizioneYFIn As Integer = FoglioStampa.PosiYFin
        Dim PosizSX_Inizio As Integer = PuntoPartenza.X

        Dim LarghezzaTotaleStampa As Integer
        Dim NumColonne As Integer
        Dim IndColonna As Integer

        Dim TestoColonne() As String
        Dim NomeColonne() As String

        Dim NumRighe As Integer
        Dim LarghezzaColonna() As Integer

        Dim PosizioniSX() As Integer
        Dim PosizSY As Integer
        Dim IndContaColonne As Integer
        Dim IndRighe As Integer


        Dim TestoPossTit As String
        Dim TestoPossRG As String
        Dim TestoValidoCarr As String
        Dim TestoMans As String

        Dim IndStiligrafico As Integer

        Dim myAllineamento As System.Drawing.StringAlignment

        Dim DatiRiga As DataRow
        Dim Indice As Integer

        Dim PosizSX_Mans As Integer = CInt(PosizSX_Inizio + TrasformainCentPollici(15))
        Dim PosizSX_Giorni As Integer = CInt(PosizSX_Inizio + TrasformainCentPollici(105))
        Dim PosizSX_POSTit As Integer = CInt(PosizSX_Inizio + TrasformainCentPollici(135))
        Dim PosizSX_POSizRagStr As Integer = CInt(PosizSX_Inizio + TrasformainCentPollici(145))
        Dim PosizSX_ValidoCarr As Integer = CInt(PosizSX_Inizio + TrasformainCentPollici(155))

        '**********imposto le colonne 
        '*****************************

        NumColonne = 6


        ' The arrays run from 0 to NumColonne, but only indexes 1 to 6 are used, so slot 0 of each
        ' stays empty.
        ReDim TestoColonne(NumColonne)
        ReDim NomeColonne(NumColonne)

        ReDim DatiStamp(NumColonne)

        ReDim PosizioniSX(NumColonne)

        ReDim LarghezzaColonna(NumColonne)

        ' These are header captions. Index i lines up with the field name in TestoColonne(i) and
        ' the width in LarghezzaColonna(i).
        NomeColonne(1) = "Anno Scolastico"
        NomeColonne(2) = "Mansione"
        NomeColonne(3) = "Giorni"
        NomeColonne(4) = "Pos Tit"
        NomeColonne(5) = "Rg. Str"
        NomeColonne(6) = "Valido Carr."


        ' These are field names read from each DataRow. A name missing from DatiPreRuolo makes
        ' that cell's read throw, and the inner Catch then leaves the cell as it was.
        TestoColonne(1) = "C_AnnoScolastico"
        TestoColonne(2) = "C_Mansione"
        TestoColonne(3) = "Giorni"
        TestoColonne(4) = "PossessoTitolo"
        TestoColonne(5) = "RagioniStrutturali"
        TestoColonne(6) = "C_ValidoCarriera"


        ' Before conversion the widths total 25+45+15*4 = 130, and each value passes through
        ' TrasformainCentPollici on its own before CInt rounds it.
        LarghezzaColonna(1) = CInt(TrasformainCentPollici(25))
        LarghezzaColonna(2) = CInt(TrasformainCentPollici(45))
        LarghezzaColonna(3) = CInt(TrasformainCentPollici(15))
        LarghezzaColonna(4) = CInt(TrasformainCentPollici(15))
        LarghezzaColonna(5) = CInt(TrasformainCentPollici(15))
        LarghezzaColonna(6) = CInt(TrasformainCentPollici(15))

        ' The total width of all six columns is used only to work out the centring offset below.
        LarghezzaTotaleStampa = 0
        For IndColonna = 1 To NumColonne
            LarghezzaTotaleStampa = LarghezzaTotaleStampa + LarghezzaColonna(IndColonna)
        Next

        ' The left margin is half the leftover width. For example, an area of 800 and a table of
        ' 500 give (800-500)/2 = 150. The result is measured from 0 and PosizSX_Inizio is not
        ' added.
        PosizioniSX(1) = CInt((LarghezzaAreaStampa - LarghezzaTotaleStampa) / 2)
        '*** verificq se non  troppo lunga
        '******************************************
        If PosizioniSX(1) < 0 Then
            ' If the table is wider than the area, it starts at 0 and its right side runs past the
            ' area instead of shrinking.
            PosizioniSX(1) = 0
        End If
        ' Each left edge is the previous edge plus the previous width. With edge 150 and a first
        ' width of 25, column 2 starts at 175.
        For IndColonna = 2 To NumColonne
            PosizioniSX(IndColonna) = PosizioniSX(IndColonna - 1) + LarghezzaColonna(IndColonna - 1)
        Next

        ' This counter is the second index into DatiStampa and starts at slot 1 for the header.
        IndStiligrafico = 1

        ' The header top sits one row height below the incoming YIn.
        PosizSY = YIn + Altezza
        ' IndRighe is used only as a height multiplier here. The header cells get
        ' RapportoAltezzaRiga 2, and the data start two row heights lower.
        IndRighe = 2
        '*****intestazione tabella


        For Indice = 1 To NumColonne

            ' IndStiligrafico advances once per column (see below), so header cell i lands in slot
            ' (i, i), from (1,1) to (6,6), not in one shared slot.
            With DatiStampa(Indice, IndStiligrafico)

                ' Every header cell gets the fixed Nome "Nome", while data cells below get the
                ' column caption as Nome.
                .Nome = "Nome"
                .Testo = NomeColonne(Indice)


                .Font = Font8
                .Coloretesto = System.Drawing.Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor

                .ColoreRettangolo = System.Drawing.Brushes.Black

                '    oggi lo uso per indicare che avr il testo allineato x grid
                .ColoraRettangolo = False

                .DisegnaRettangolo = True

                .RapportoAltezzaRiga = IndRighe

                .Larghezza = LarghezzaColonna(Indice)
                .LarghezzaF = LarghezzaColonna(Indice)


                ' Header captions are always centred, whatever alignment the data in that column
                ' uses.
                .AllineamentoF = StringAlignment.Center


                .PosiX = PosizioniSX(Indice)
                .PosiY = PosizSY

            End With

            ' After the header loop this counter is 7, so slots 1 to 6 have each held one header
            ' cell.
            IndStiligrafico = IndStiligrafico + 1

        Next


        '****** se non ho ancora uno stile lo creo quando creo stili grafici
        '    se gi c ed  sono in continuit di pagina aggiorno la pos y


        PosizSY = PosizSY + Altezza * IndRighe

        ' This skips one more slot (7 to 8), so the first data row is written into slot 8 and each
        ' later row into the next slot.
        IndStiligrafico = IndStiligrafico + 1


        '********
        'ciclo su y (puobj ) per stampare i dati a del db nelle varie y (come se fosse griglia)

        '******** inizializesempre
        IndiceCor = 0

        ' IndiceCor is reset to 0 each call and then counts the rows placed, so rows are always
        ' read from the first one. Exceptions outside the per-cell Try, such as a failing
        ' DatiPreRuolo.Rows, are reported and give False.
        Try
            'passo per riferimento per indice
            myAllineamento = StringAlignment.Center
            ' Each DataRow becomes one printed row at the current PosizSY, using a single style
            ' slot for all six of its cells.
            For Each DatiRiga In DatiPreRuolo.Rows()
                ' This counts the row before it is laid out, so a row cut short by cell errors is
                ' still counted.
                IndiceCor = IndiceCor + 1

                For IndColonna = 1 To NumColonne

                    ' When a cell fails it is skipped silently and keeps whatever it held, while
                    ' the rest of the row is still filled. A DBNull value in columns 4 to 6 prints
                    ' as an empty cell. Failures include a slot past the bounds of DatiStampa.
                    Try
                        ' Columns 1 to 3 copy the raw field into Testo through VB's implicit
                        ' string conversion. Column 2 (Mansione) is left-aligned and all the
                        ' others are centred.
                        Select Case IndColonna

                            Case 1

                                DatiStampa(IndColonna, IndStiligrafico).Testo = DatiRiga(TestoColonne(IndColonna))
                                myAllineamento = Drawing.StringAlignment.Center

                            Case 2

                                DatiStampa(IndColonna, IndStiligrafico).Testo = DatiRiga(TestoColonne(IndColonna))
                                myAllineamento = Drawing.StringAlignment.Near

                            Case 3

                                DatiStampa(IndColonna, IndStiligrafico).Testo = DatiRiga(TestoColonne(IndColonna))
                                myAllineamento = Drawing.StringAlignment.Center

                            Case 4

                                'la trasformo in si - no
                                If IsDBNull(DatiRiga(TestoColonne(IndColonna))) Then
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = ""
                                ElseIf CBool(DatiRiga(TestoColonne(IndColonna))) Then
                                    ' CBool accepts Booleans, numbers (non-zero gives True) and
                                    ' strings like "True". Any other value throws, and the inner
                                    ' Catch then leaves this cell's text and style unchanged.
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = "SI"
                                Else
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = "N"
                                End If
                                myAllineamento = Drawing.StringAlignment.Center

                            Case 5

                                'la trasformo in si - no
                                If IsDBNull(DatiRiga(TestoColonne(IndColonna))) Then
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = ""
                                ElseIf CBool(DatiRiga(TestoColonne(IndColonna))) Then
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = "SI"
                                Else
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = "N"
                                End If
                                myAllineamento = Drawing.StringAlignment.Center

                            Case 6

                                'la trasformo in si - no
                                If IsDBNull(DatiRiga(TestoColonne(IndColonna))) Then
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = ""
                                ElseIf CBool(DatiRiga(TestoColonne(IndColonna))) Then
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = "SI"
                                Else
                                    DatiStampa(IndColonna, IndStiligrafico).Testo = "N"
                                End If
                                myAllineamento = Drawing.StringAlignment.Center


                        End Select

                        ' Styling is applied only after the text is set. A failure while reading
                        ' the field therefore also skips the styling for this cell, since both
                        ' share one Try.
                        With DatiStampa(IndColonna, IndStiligrafico)

                            ' Data cells carry the column caption as Nome, which differs from the
                            ' header cells' fixed "Nome".
                            .Nome = NomeColonne(IndColonna)


                            .Font = Font8
                            .Coloretesto = System.Drawing.Brushes.Black

                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor

                            .ColoreRettangolo = System.Drawing.Brushes.Black

                            '    oggi lo uso per indicare che avr il testo allineato x grid
                            .ColoraRettangolo = False

                            .DisegnaRettangolo = True

                            ' A data cell is one row height tall, matching the single Altezza step
                            ' taken after each row.
                            .RapportoAltezzaRiga = 1

                            .Larghezza = LarghezzaColonna(IndColonna)
                            .LarghezzaF = LarghezzaColonna(IndColonna)


                            ' The alignment comes from the Select branch just run for this same
                            ' column.
                            .AllineamentoF = myAllineamento


                            .PosiX = PosizioniSX(IndColonna)
                            .PosiY = PosizSY

                        End With


                    Catch ex As Exception

                    End Try

                Next

                ' This moves to the next style slot, so row k (counting from 1) uses slot 7 + k.
                IndStiligrafico = IndStiligrafico + 1

                ' The next row starts one Altezza lower.
                PosizSY = PosizSY + Altezza

                ' The loop stops after placing the row whose next Y would pass YFIn. With YIn 100,
                ' Altezza 10 and YFIn 150, rows sit at 130, 140 and 150, PosizSY becomes 160, and
                ' the loop exits with IndiceCor 3.
                If PosizSY > YFIn Then

                    Exit For
                End If

            Next

            ' This returns True even if individual cells were skipped by the inner Catch.
            Return True
        Catch ex As Exception
            ' MostraErrore gets the exception with two empty strings, and the method then returns
            ' False.
            MostraErrore(ex, "", "")
            Return False
        End Try
    End Function


    ''' <summary>
    ''' This overridable overload writes into DatiStampa(row, column). Row 1 holds the header and
    ''' rows 2 onward hold one grid row each, so the caller must size the array for every grid row
    ''' plus the header.
    ''' </summary>
    Friend Overridable Function StampaCorpoStipendioMedio_StampaPagina(ByRef DatiStampa(,) As ClsTipoDatiStampa,
                                           DatiGriglia As DataGridView, ByRef IndiceCor As Integer,
                                           e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim Altezza As Integer

        Dim DatiStamp() As VbStampaFunzioni.TipoDatiStampa
        Dim DatiStampTemp() As VbStampaFunzioni.TipoDatiStampa
        Dim Larghezze() As Integer

        Dim LarghezzaAreaStampa As Integer = FoglioStampa.BaseAreaStampa


        Dim PuntoPartenza As Drawing.Point
        Dim PosizioneXFIn As Integer
        Dim PosizioneYFIn As Integer
        Dim PosizSX_Inizio As Integer
        Dim PosizSY As Integer

        Dim LarghezzaTotaleStampa As Integer
        Dim NumColonne As Integer
        Dim IndColonna As Integer
        Dim IndColonnaGriglia As Integer

        Dim PosizioniSX() As Integer
        Dim PosizioniSY() As Integer

        Dim IndContaColonne As Integer

        Dim IndRighe As Integer
        Dim IndStiligrafico As Integer
        Dim myAllineamento As System.Drawing.StringAlignment

        Dim DatiRiga As DataGridViewRow
        Dim DatiColonna As DataGridViewCell

        ' The page start point comes from FoglioStampa. Only its Y value feeds the layout, through
        ' the header offset below.
        PuntoPartenza = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        PosizioneXFIn = FoglioStampa.PosiXFIn
        PosizioneYFIn = FoglioStampa.PosiYFin

        PosizSX_Inizio = PuntoPartenza.X

        '********************************
        '*****  imposto la void delle colonne
        '*****************************
        '**** diamo delle misure standard

        NumColonne = DatiGriglia.Columns.Count
        ' DatiStamp gets NumColonne + 1 slots (0 to NumColonne), and DatiColonneGriglia fills them
        ' from the grid. Nome, Testo, IndiceColonna and Larghezza are the members read afterwards.
        IndColonnaGriglia = 0
        ReDim DatiStamp(NumColonne)
        Call DatiColonneGriglia(DatiStamp, DatiGriglia, IndColonnaGriglia, False)


        ' The width is chosen by each descriptor's IndiceColonna and stored in the entry at that
        ' same position. For example, index 1 gets 18 converted units, 2 to 5 get 7, 6 gets 20, 22
        ' gets 45, and any other index gets 18.
        For IndColonna = 0 To DatiStamp.Count - 1

            IndColonnaGriglia = DatiStamp(IndColonna).IndiceColonna


            Select Case IndColonnaGriglia

                Case 1
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(18))

                Case 2, 3, 4, 5
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(7))

                Case 6
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(20))

                Case 22
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(45))

                Case Else
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(18))

            End Select

        Next

        ' The position arrays are sized like DatiStamp, but only PosizioniSX is filled below.
        ReDim PosizioniSX(NumColonne)
        ReDim PosizioniSY(NumColonne)
        ReDim DatiStampTemp(NumColonne)


        PosizSY = PosizSX_Inizio


        ' The first data column starts a fixed 10 converted units in. PosizioniSX(0) is never set
        ' and stays 0, so the column-0 header is placed at X 0.
        PosizioniSX(1) = CInt(TrasformainCentPollici(10))

        ' Each edge is the previous edge plus the previous column's width. The last index filled
        ' is NumColonne - 1.
        For IndColonna = 2 To NumColonne - 1
            PosizioniSX(IndColonna) = PosizioniSX(IndColonna - 1) + DatiStamp(IndColonna - 1).Larghezza
        Next

        '***** Intestazione tabella stampa
        '*************************************************

        IndRighe = 1

        ' The header sits 50 converted units below the page start Y. This replaces the value set
        ' just above.
        PosizSY = CInt(PuntoPartenza.Y + TrasformainCentPollici(50))


        '***************
        ' TESTO INTESTAZIONE
        '*********************

        For IndColonna = 0 To NumColonne - 1

            ' The header covers columns 0 to NumColonne - 1, including hidden ones, while the data
            ' loop below starts at column 1 and skips hidden cells.
            With DatiStampa(IndRighe, IndColonna)

                .Nome = DatiStamp(IndColonna).Nome
                .Testo = DatiStamp(IndColonna).Testo
                .Font = Font8
                .Coloretesto = System.Drawing.Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor

                .ColoreRettangolo = System.Drawing.Brushes.Black

                '    uso questo flag per indicare che avr delle linee tracciate nel testo
                .ColoraRettangolo = False

                .DisegnaRettangolo = True

                ' Header cells are twice the row ratio. The Y step after the header, however, is
                ' 2.5 times Altezza9.
                .RapportoAltezzaRiga = 2

                .Larghezza = DatiStamp(IndColonna).Larghezza
                .LarghezzaF = DatiStamp(IndColonna).Larghezza

                .AllineamentoF = StringAlignment.Center

                .PosiX = PosizioniSX(IndColonna)
                .PosiY = PosizSY

            End With

        Next

        ' Data rows begin 2.5 row heights below the header top.
        PosizSY = CInt(PosizSY + (Altezza9 * 2.5))

        ' Data rows start at row 2 of DatiStampa.
        IndRighe = IndRighe + 1


        '********
        'ciclo su y (puobj ) per stampare i dati a del db nelle varie y (come se fosse griglia)

        Try
            ' Every grid row is placed and no page-bottom check is made. IndiceCor is never
            ' changed in this overload.
            For Each DatiRiga In DatiGriglia.Rows


                ' Column 0 is not printed for data rows, even though it has a header cell.
                For IndColonna = 1 To NumColonne - 1

                    ' Cells are taken by position, so grid column order must match the descriptor
                    ' order in DatiStamp.
                    DatiColonna = DatiRiga.Cells(IndColonna)

                    '     visible =false non la includo nel totale e nella stampa
                    '********************************************************************
                    If DatiColonna.Visible = True Then

                        ' Any per-cell failure, such as DatiStampa being too small, is swallowed
                        ' and leaves that cell as it was.
                        Try

                            With DatiStampa(IndRighe, IndColonna)

                                ' FormattedValue is the text the grid itself displays, so the
                                ' grid's column format controls the printed text.
                                .Testo = DatiColonna.FormattedValue.ToString
                                ' Data cells are named by their column index as text (for example
                                ' "3"), not by the caption.
                                .Nome = IndColonna.ToString


                                .Font = Font8
                                .Coloretesto = System.Drawing.Brushes.Black

                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor

                                .ColoreRettangolo = System.Drawing.Brushes.Black

                                '    ora lo uso per indicare momtaggio grid
                                .ColoraRettangolo = False

                                .DisegnaRettangolo = True


                                ' This ratio of 1.2 matches the 1.2 * Altezza9 step taken after
                                ' each row.
                                .RapportoAltezzaRiga = 1.2

                                .Larghezza = DatiStamp(IndColonna).Larghezza
                                .LarghezzaF = DatiStamp(IndColonna).Larghezza

                                ' Column 1 is centred, column 22 is left-aligned, and all the
                                ' others are right-aligned.
                                Select Case IndColonna

                                    Case 1

                                        .AllineamentoF = StringAlignment.Center

                                    Case 22

                                        .AllineamentoF = StringAlignment.Near

                                    Case Else
                                        .AllineamentoF = StringAlignment.Far
                                End Select


                                .PosiX = PosizioniSX(IndColonna)
                                .PosiY = PosizSY

                            End With

                        Catch ex As Exception

                        End Try

                    End If

                Next

                ' The row index and Y advance even when every cell in the row is hidden, which
                ' leaves a blank row.
                IndRighe = IndRighe + 1
                PosizSY = CInt(PosizSY + (Altezza9 * 1.2))
            Next

            ' This returns True even if individual cells were skipped.
            Return True
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' uso la variabile List preinizializzata
    ''' (non uso redim, la inizializzo di volta in volta aggiungendoun elemento alla volta e gestendo il tutto senza sblocchi )
    ''' </summary>
    ''' <param name="DatiStampa">lista dei dati di stampa a cui aggiungere gli elementi</param>
    ''' <param name="DatiGriglia">griglia da stampare</param>
    ''' <param name="IndiceCor">indice corrente</param>
    ''' <param name="e">dati dell'evento di stampa pagina</param>
    ''' <returns>True se non ci sono errori</returns>
    Friend Function StampaCorpoStipendioMedio_StampaPagina(ByRef DatiStampa As List(Of ClsTipoDatiStampa),
                                          DatiGriglia As DataGridView, ByRef IndiceCor As Integer,
                                           e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim Altezza As Integer

        Dim DatiStamp() As VbStampaFunzioni.TipoDatiStampa
        Dim DatiStampTemp() As VbStampaFunzioni.TipoDatiStampa
        Dim Larghezze() As Integer

        Dim LarghezzaAreaStampa As Integer = FoglioStampa.BaseAreaStampa


        Dim PuntoPartenza As Drawing.Point
        Dim PosizioneXFIn As Integer
        Dim PosizioneYFIn As Integer
        Dim PosizSX_Inizio As Integer
        Dim PosizSY As Integer

        Dim LarghezzaTotaleStampa As Integer
        Dim NumColonne As Integer
        Dim IndColonna As Integer
        Dim IndColonnaGriglia As Integer

        Dim PosizioniSX() As Integer
        Dim PosizioniSY() As Integer

        Dim IndContaColonne As Integer

        Dim IndRighe As Integer
        Dim IndStiligrafico As Integer
        Dim myAllineamento As System.Drawing.StringAlignment

        Dim myNome As String
        Dim myTesto As String
        Dim myLarghezza As Integer

        Dim DatiRiga As DataGridViewRow
        Dim DatiColonna As DataGridViewCell

        Dim myDatiStampa As ClsTipoDatiStampa

        ' This overload builds the same layout as the array version but appends records to
        ' DatiStampa. It never clears the list, so existing entries stay ahead of the new ones.
        PuntoPartenza = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        PosizioneXFIn = FoglioStampa.PosiXFIn
        PosizioneYFIn = FoglioStampa.PosiYFin

        PosizSX_Inizio = PuntoPartenza.X

        '********************************
        '*****  imposto la void delle colonne
        '*****************************
        '**** diamo delle misure standard

        NumColonne = DatiGriglia.Columns.Count
        IndColonnaGriglia = 0
        ReDim DatiStamp(NumColonne)
        ' The descriptors are obtained as in the array overload: NumColonne + 1 slots filled by
        ' DatiColonneGriglia.
        Call DatiColonneGriglia(DatiStamp, DatiGriglia, IndColonnaGriglia, False)


        ' The same width rule applies here, keyed on IndiceColonna and stored at that position.
        For IndColonna = 0 To DatiStamp.Count - 1

            IndColonnaGriglia = DatiStamp(IndColonna).IndiceColonna


            Select Case IndColonnaGriglia

                Case 1
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(18))

                Case 2, 3, 4, 5
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(7))

                Case 6
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(20))

                Case 22
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(45))

                Case Else
                    DatiStamp(IndColonnaGriglia).Larghezza = CInt(TrasformainCentPollici(18))

            End Select

        Next


        '*** imposto posix e poy
        ReDim PosizioniSX(NumColonne)
        ReDim PosizioniSY(NumColonne)
        ReDim DatiStampTemp(NumColonne)


        PosizSY = PosizSX_Inizio


        ' PosizioniSX, PosizSY and IndRighe are computed here as in the array version, but none of
        ' them is copied into the list entries below.
        PosizioniSX(1) = CInt(TrasformainCentPollici(10))

        For IndColonna = 2 To NumColonne - 1
            PosizioniSX(IndColonna) = PosizioniSX(IndColonna - 1) + DatiStamp(IndColonna - 1).Larghezza
        Next

        '***** Intestazione tabella stampa
        '*************************************************

        IndRighe = 1

        PosizSY = CInt(PuntoPartenza.Y + TrasformainCentPollici(50))


        '***************
        ' TESTO INTESTAZIONE
        '*********************


        For IndColonna = 0 To NumColonne - 1

            ' Each header entry has its own Try. A failing column is reported with its stack
            ' trace, and the loop goes on to the next column.
            Try
                '*** imposto le variabili
                myNome = DatiStamp(IndColonna).Nome
                ' Nome, text and width are read into locals first, so a bad descriptor fails here
                ' before anything is added.
                myTesto = DatiStamp(IndColonna).Testo
                myLarghezza = DatiStamp(IndColonna).Larghezza
                '*****
                ' aggiungo alla lista dei dati
                DatiStampa.Add(New ClsTipoDatiStampa With {.Nome = myNome _
                                                           , .Testo = myTesto _
                                                           , .Font = Font8 _
                                                           , .Coloretesto = System.Drawing.Brushes.Black _
                                                           , .PennaRettangolo = PennaCor _
                                                           , .PennaTesto = PennaCor _
                                                           , .ColoreRettangolo = System.Drawing.Brushes.Black _
                                                           , .ColoraRettangolo = False _
                                                           , .DisegnaRettangolo = True _
                                                           , .RapportoAltezzaRiga = 2,
                                                           .Larghezza = myLarghezza
                                                           })


            Catch ex As Exception
                ' Unlike the data loop, header failures are shown to the user rather than skipped
                ' silently.
                MostraErrore(ex, ex.StackTrace.ToString, "")
            End Try
        Next

        ' The Y values advance as in the array overload but are not stored in any record.
        PosizSY = CInt(PosizSY + (Altezza9 * 2.5))

        IndRighe = IndRighe + 1


        '********
        'ciclo su y (puobj ) per stampare i dati a del db nelle varie y (come se fosse griglia)

        Try

            ' The list holds the NumColonne header entries first, then for each grid row one entry
            ' per visible cell from column 1. Entries carry no PosiX, PosiY or alignment, so their
            ' order is all that records their place.
            For Each DatiRiga In DatiGriglia.Rows


                For IndColonna = 1 To NumColonne - 1

                    ' Cells are read by position. A hidden cell adds nothing, so rows with hidden
                    ' cells contribute fewer entries.
                    DatiColonna = DatiRiga.Cells(IndColonna)

                    '     visible =false non la includo nel totale e nella stampa
                    '********************************************************************
                    If DatiColonna.Visible = True Then

                        Try

                            ' If reading FormattedValue or the width throws, the cell is dropped
                            ' silently and later cells shift up one place in the list.
                            DatiStampa.Add(New ClsTipoDatiStampa With {.Nome = IndColonna.ToString _
                                                                       , .Testo = DatiColonna.FormattedValue.ToString _
                                                                       , .Font = Font8 _
                                                                       , .Coloretesto = System.Drawing.Brushes.Black _
                                                                       , .PennaRettangolo = PennaCor _
                                                                       , .PennaTesto = PennaCor _
                                                                       , .ColoreRettangolo = System.Drawing.Brushes.Black _
                                                                       , .ColoraRettangolo = False _
                                                                       , .DisegnaRettangolo = True _
                                                                       , .RapportoAltezzaRiga = 1.2 _
                                                                       , .Larghezza = DatiStamp(IndColonna).Larghezza _
                                                                       , .LarghezzaF = DatiStamp(IndColonna).Larghezza
                                                                       })


                        Catch ex As Exception

                        End Try

                    End If

                Next

                ' These counters are kept in step with the array overload even though the list
                ' entries do not use them.
                IndRighe = IndRighe + 1
                PosizSY = CInt(PosizSY + (Altezza9 * 1.2))
            Next

            ' This returns True once every grid row has been visited, whatever number of entries
            ' was added.
            Return True
        Catch ex As Exception
            ' An exception in the row loop itself is reported, and the method returns False with
            ' the entries added so far left in the list.
            MostraErrore(ex, "", "")
            Return False
        End Try
    End Function
#End Region


End Class
