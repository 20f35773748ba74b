' Lays out the pension summary page by filling the caller's TipoDatiStampa array with one entry
' per printed cell: its text, position, widths, alignment, font and pens. Nothing is drawn here.
' StampaCorpoDatiUtiliPensione first stamps default formatting on every slot from index 1. It then
' walks down the page with a running Y cursor (PosYFin) and a running slot counter (IndiceFields),
' overwriting only the properties each cell needs, so the slot order is fixed by the order of the
' statements. Page geometry comes from FoglioStampa, per-row service durations from DatiAnagrafe,
' and totals, percentages and dates from the DataRow argument; the last slot used goes back to the
' caller through IndiceCor.
Partial Module VBStampaReport
    '=========================================================================================================
    Friend Function StampaCorpoDatiUtiliPensione(ByVal DatiStampa() As TipoDatiStampa, ByVal RigaDatiUtiliPensione As DataRow, ByRef IndiceCor As Integer) As Boolean
        ' Every slot ends up referring to these same three objects: the regular font for values,
        ' the italic one (FontCor) for row captions, and a single thin black pen used both for
        ' rectangles and for text.
        Dim Font As New Font("Arial", 9, FontStyle.Regular)
        Dim FontCor As New Font("Arial", 9, FontStyle.Italic)
        Dim Pen As New Pen(Color.Black, 0.05)
        Dim AltezzaRigaBase As Integer
        Dim IndiceFields As Integer
        Dim Intestazione As Integer
        Dim BaseArea As Integer
        Dim PuntoIniL As Point
        Dim PosXFin As Integer
        Dim PosiColX0 As Integer
        Dim PosiColX1 As Integer
        Dim PosiColX2 As Integer
        Dim PosiColX3 As Integer
        Dim PosiColX4 As Integer
        Dim PosiColX5 As Integer
        Dim PosYFin As Integer
        ' Slots 1 to 14 of Label are the service-row captions and are read with the loop counter
        ' Intestazione, 15 and 16 are the two total rows, 17 is the cumulo row and 18 its total,
        ' so changing a caption's position here changes which data row it prints beside.
        Dim Label(0 To 19) As String
        Dim i As Integer

        ' Every vertical step below is a multiple of this regular-font height, so a different font
        ' size spreads or tightens the whole page rather than a single row.
        AltezzaRigaBase = Font.Height
        BaseArea = FoglioStampa.BaseAreaStampa

        ' The top-left corner of the printable area is the origin for every column offset and for
        ' the first row.
        PuntoIniL = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        PosXFin = FoglioStampa.PosiXFIn
        PosYFin = FoglioStampa.PosiYFin

        ' Column grid measured from the left margin through TrasformainCentPollici: X1 at +15 for
        ' captions, X2 at +105 for the right-hand block, X3, X4 and X5 at +135, +145 and +155 for
        ' years, months and days; since X4 minus X3 and X5 minus X4 are both 10, the default
        ' Larghezza of 10, the three count cells sit edge to edge.
        PosiColX0 = PuntoIniL.X
        PosiColX1 = PosiColX0 + TrasformainCentPollici(15)
        PosiColX2 = PosiColX0 + TrasformainCentPollici(105)
        PosiColX3 = PosiColX0 + TrasformainCentPollici(135)
        PosiColX4 = PosiColX0 + TrasformainCentPollici(145)
        PosiColX5 = PosiColX0 + TrasformainCentPollici(155)

        'POSIZIONI
        Label(1) = "Servizio di ruolo (dalla data di immissione economica)"
        Label(2) = "Servizio non di ruolo in conto entrata tesoro"
        Label(3) = "Servizio riunito o riunibile"
        Label(4) = "Servizio ricongiungibile per iscrizione INPDAP"
        Label(5) = "Servizio non di ruolo riscattato e/o computato"
        Label(6) = "Servizio non di ruolo riscattabile e/o computabile"
        Label(7) = "Periodi ricongiunti ai sensi della legge 29/70 e 45/90"
        Label(8) = "Durata legale corso studi"
        Label(9) = "Servizio militare"
        Label(10) = "Supervalutazioni precedenti il 31/12/92"
        Label(11) = "Supervalutazioni tra il 01/01/93 ed il 31/12/1995"
        Label(12) = "Supervalutazioni tra il 01/01/96 ed il 31/12/1997"
        Label(13) = "Supervalutazioni tra il 01/01/1998  ed il 31/12/2011"
        Label(14) = "Supervalut. dopo 31/12/2011 "
        Label(15) = "Totale Utile al data di Pensionamento: Pensione"
        Label(16) = "Totale Utile al data di Pensionamento: Buonuscita"
        Label(17) = "Totalizzazione - Cumulo"
        Label(18) = "Servizi con Cumulo - data Termine Lavoro:  Pensione "


        ' Defaults for every slot from 1 to the last element: regular font, black pen and brush,
        ' outlined but unfilled rectangle, width 10 with LarghezzaF 9, Far alignment,
        ' RapportoAltezzaRiga 1 and the slot number as text; slot 0 is not touched by this method.
        For i = 1 To DatiStampa.Count - 1
            With DatiStampa(i)
                ' Later cells set only what differs from these values, so for example the per-row
                ' year, month and day cells inherit the right alignment, the outline and the
                ' 10-unit width from here.
                .Font = Font
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Pen
                .PennaTesto = Pen
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(10)
                .LarghezzaF = TrasformainCentPollici(9)
                .AllineamentoF = StringAlignment.Far
                ' A slot whose Testo is not set further down prints its own index number.
                .Testo = i.ToString

            End With
        Next i

        'Data Pensione
        PosYFin = PuntoIniL.Y + TrasformainCentPollici(50)
        ' The date row sits 50 TrasformainCentPollici units below the top margin, and slot
        ' numbering starts at 1 to match the defaults loop.
        IndiceFields = 1
        ' The italic caption is 90 wide from X1, so its right edge lands at X0 plus 105, which is
        ' exactly PosiColX2.
        With DatiStampa(IndiceFields)
            .Nome = "DataPensione"
            .Testo = "Data Pensione"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
            .Font = FontCor
        End With

        IndiceFields = IndiceFields + 1
        ' The date value is centred in a 25-wide cell starting at X3, so it spans the year, month
        ' and day columns from +135 to +160; its Nome repeats the caption's, so Nome is not unique
        ' across slots.
        With DatiStampa(IndiceFields)
            .Nome = "DataPensione"
            .Testo = DatiAnagrafe.DataPensione
            .PosiX = PosiColX3
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .AllineamentoF = StringAlignment.Center
        End With

        ' Three line heights of space separate the date row from the first separator.
        PosYFin = PosYFin + 3 * AltezzaRigaBase

        IndiceFields = IndiceFields + 1
        ' A separator is an empty-text slot spanning the full BaseAreaStampa width from the left
        ' margin with RapportoAltezzaRiga set to -1 instead of 1; the other two separators further
        ' down use exactly the same settings.
        With DatiStampa(IndiceFields)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiColX0
            .PosiY = PosYFin
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceFields = IndiceFields + 1

        'STAMPA CALCOLO DATI PENSIONE PER ORDINARIO
        PosYFin = PosYFin + 3 * AltezzaRigaBase
        ' The service table headings turn DisegnaRettangolo off, so they print without a box,
        ' while the data cells below keep the default outline.
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoServizi"
            .Testo = "Tipo servizi"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .DisegnaRettangolo = False
            .ColoraRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With
        IndiceFields = IndiceFields + 1
        ' The AA, MM and GG headings keep the default 10-unit width and are centred, so each sits
        ' over the value column it labels.
        With DatiStampa(IndiceFields)
            .Nome = "TipoAnno"
            .Testo = "AA"
            .PosiX = PosiColX3
            .PosiY = PosYFin
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoMese"
            .Testo = "MM"
            .PosiX = PosiColX4
            .PosiY = PosYFin
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoGiorni"
            .Testo = "GG"
            .PosiX = PosiColX5
            .PosiY = PosYFin
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center

        End With

        ' One line below the headings; the loop adds at least one more line before each row, so
        ' the first service row lands two heights under the headings.
        PosYFin = PosYFin + AltezzaRigaBase
        ' STAMPA SERVIZI 
        For Intestazione = 1 To 14
            ' Rows 3, 7, 10 and 14 get an extra half line above them, splitting the fourteen rows
            ' into groups 1 to 2, 3 to 6, 7 to 9, 10 to 13 and 14; with a line height h the block
            ' advances 10h plus 4 times 1.5h, 16h in all.
            Select Case Intestazione
                Case 3, 7, 10, 14
                    ' 1.5 times an Integer height gives a Double that is rounded back to Integer
                    ' when stored in PosYFin, so with an odd height, for example 15, each of these
                    ' steps moves 22 or 23 units rather than 22.5.
                    PosYFin = PosYFin + 1.5 * AltezzaRigaBase
                Case Else

                    PosYFin = PosYFin + AltezzaRigaBase
            End Select
            IndiceFields = IndiceFields + 1
            ' Caption cell for row Intestazione: italic, left aligned, 90 wide from X1, named
            ' ServiziRuolo1 to ServiziRuolo14.
            With DatiStampa(IndiceFields)
                .Nome = "ServiziRuolo" & Intestazione.ToString
                .Testo = Label(Intestazione)
                .PosiX = PosiColX1
                .PosiY = PosYFin
                .LarghezzaF = TrasformainCentPollici(90)
                .Larghezza = TrasformainCentPollici(90)
                .AllineamentoF = StringAlignment.Near
                .Font = FontCor
            End With
            ' MIO 7.3.0  Maggio 2019
            IndiceFields = IndiceFields + 1
            ' Years come from the default indexer of C_Pensione_CalcoliDatiUtili with the row
            ' number and True; the same value is first used as the If condition, so one that
            ' evaluates to False (zero, for a number) leaves the cell blank instead of printing 0.
            With DatiStampa(IndiceFields)
                .Nome = "TipoAnno" & Intestazione.ToString
                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili(Intestazione, True) Then
                    .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili(Intestazione, True).ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosiColX3
                .PosiY = PosYFin
            End With

            IndiceFields = IndiceFields + 1
            ' Months follow the same blank-when-False rule, read from the Mesi member with the
            ' same two arguments.
            With DatiStampa(IndiceFields)
                .Nome = "TipoMese" & Intestazione.ToString
                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(Intestazione, True) Then
                    .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(Intestazione, True).ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosiColX4
                .PosiY = PosYFin

            End With

            IndiceFields = IndiceFields + 1
            ' Days likewise come from Giorni, so each row fills four consecutive slots, caption
            ' then years, months and days, which makes 56 slots for the fourteen rows.
            With DatiStampa(IndiceFields)
                .Nome = "TipoGiorni" & Intestazione.ToString
                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(Intestazione, True) Then
                    .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(Intestazione, True).ToString
                Else
                    .Testo = ""
                End If

                .PosiX = PosiColX5
                .PosiY = PosYFin

            End With

        Next Intestazione


        ' stampa totale
        PosYFin = PosYFin + AltezzaRigaBase
        ' One extra line above the pair and one more per row put the first total two heights below
        ' row 14; the caption is indented by 10 and narrowed to 80, so its right edge still stops
        ' at X1 plus 90 like the captions above.
        For Intestazione = 15 To 16
            IndiceFields = IndiceFields + 1
            PosYFin = PosYFin + AltezzaRigaBase
            With DatiStampa(IndiceFields)
                .Nome = "ServiziRuolo" & Intestazione.ToString
                .Testo = Label(Intestazione)
                .PosiX = PosiColX1 + TrasformainCentPollici(10)
                .PosiY = PosYFin
                .LarghezzaF = TrasformainCentPollici(80)
                .Larghezza = TrasformainCentPollici(80)
                .AllineamentoF = StringAlignment.Near
                .Font = FontCor
            End With

            IndiceFields = IndiceFields + 1
            ' Row 15 reads the pension totals and row 16 the buonuscita totals straight from the
            ' DataRow; unlike rows 1 to 14 a zero is printed, a DBNull field prints as an empty
            ' string through DBNull.ToString, and a column name missing from the row makes the
            ' DataRow indexer throw ArgumentException.
            With DatiStampa(IndiceFields)
                .Nome = "TipoAnno" & Intestazione.ToString

                If Intestazione = 15 Then
                    .Testo = RigaDatiUtiliPensione("AnniTotaliPensione").ToString
                Else
                    .Testo = RigaDatiUtiliPensione("AnniTotaliBuonuscita").ToString
                End If

                .PosiX = PosiColX3
                .PosiY = PosYFin
            End With

            IndiceFields = IndiceFields + 1
            With DatiStampa(IndiceFields)
                .Nome = "TipoMese" & Intestazione.ToString

                If Intestazione = 15 Then
                    .Testo = RigaDatiUtiliPensione("MesiTotaliPensione").ToString
                Else
                    .Testo = RigaDatiUtiliPensione("MesiTotaliBuonuscita").ToString
                End If

                .PosiX = PosiColX4
                .PosiY = PosYFin

            End With

            IndiceFields = IndiceFields + 1
            With DatiStampa(IndiceFields)
                .Nome = "TipoGiorni" & Intestazione.ToString

                If Intestazione = 15 Then
                    .Testo = RigaDatiUtiliPensione("GiorniTotaliPensione").ToString
                Else
                    .Testo = RigaDatiUtiliPensione("GiorniTotaliBuonuscita").ToString
                End If

                .PosiX = PosiColX5
                .PosiY = PosYFin

            End With

        Next Intestazione

        'STAMPA CUMULO
        PosYFin = PosYFin + 2 * AltezzaRigaBase
        IndiceFields = IndiceFields + 1
        ' The cumulo row sits two lines below the totals; here the Nome suffix is the slot index
        ' rather than the label number, so with the fixed slot order it is ServiziRuolo73, and the
        ' three value slots are TipoAnno74, TipoMese75 and TipoGiorni76.
        With DatiStampa(IndiceFields)
            .Nome = "ServiziRuolo" & IndiceFields.ToString
            .Testo = Label(17)
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
            .Font = FontCor
        End With

        IndiceFields = IndiceFields + 1
        ' The cumulo durations use index 15 of the same indexed values, the one right after the
        ' fourteen service rows, with the same blank-when-False test, while the caption comes from
        ' Label(17).
        With DatiStampa(IndiceFields)
            .Nome = "TipoAnno" & IndiceFields.ToString
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili(15, True) Then
                .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili(15, True).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosiColX3
            .PosiY = PosYFin
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoMese" & IndiceFields.ToString
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True) Then
                .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosiColX4
            .PosiY = PosYFin

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoGiorni" & IndiceFields.ToString
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True) Then
                .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosiColX5
            .PosiY = PosYFin

        End With

        'Stampa Totale Periodo con Cumulo
        PosYFin = PosYFin + 2 * AltezzaRigaBase
        ' The cumulo total is indented like the other totals and reads the ConCumulo columns of
        ' the DataRow, so a zero is printed here rather than blanked.
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "ServiziRuolo" & IndiceFields.ToString
            .Testo = Label(18)
            .PosiX = PosiColX1 + TrasformainCentPollici(10)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(80)
            .Larghezza = TrasformainCentPollici(80)
            .AllineamentoF = StringAlignment.Near
            .Font = FontCor
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoAnno" & IndiceFields.ToString

            .Testo = RigaDatiUtiliPensione("AnniTotaliPensioneConCumulo").ToString

            .PosiX = PosiColX3
            .PosiY = PosYFin
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoMese" & IndiceFields.ToString

            .Testo = RigaDatiUtiliPensione("MesiTotaliPensioneConCumulo").ToString

            .PosiX = PosiColX4
            .PosiY = PosYFin

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoGiorni" & IndiceFields.ToString
            .Testo = RigaDatiUtiliPensione("GiorniTotaliPensioneConCumulo").ToString
            .PosiX = PosiColX5
            .PosiY = PosYFin
        End With


        'STAMPA In 3 COLONNE

        PosYFin = PosYFin + 3 * AltezzaRigaBase
        ' This separator sits three lines below the cumulo total and opens the percentage table;
        ' it has the same shape as the first one.
        IndiceFields = IndiceFields + 1
        ' TRATTINO RIGA DI INTESTAZIONE
        With DatiStampa(IndiceFields)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiColX0
            .PosiY = PosYFin
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceFields = IndiceFields + 1

        PosYFin = PosYFin + 3 * AltezzaRigaBase

        ' The header is 70 wide from X1 and spans the three sub-headings placed next: AA at X1
        ' plus 35 (10 wide), MM at X1 plus 45 (10 wide) and Perc at X1 plus 55 (15 wide), which
        ' ends exactly at X1 plus 70.
        IndiceFields = IndiceFields + 1
        ' RIPOSIZIONAMENTO 
        With DatiStampa(IndiceFields)
            .Nome = "Percentuali"
            .Testo = "PercentualiPensione"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(70)
            .Larghezza = TrasformainCentPollici(70)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With
        ' METTO L'ITESTAZIONE A MENO DI 1 DELL'ALTEZZAREGA PER FARLA UN pòø PIU' VICINO ALLA TABELLA
        PosYFin = PosYFin + 1.5 * AltezzaRigaBase
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "AnniP"
            .Testo = "AA"
            ' Each sub-heading states its rectangle and row ratio explicitly, so its look does not
            ' depend on settings left by earlier slots.
            .PosiX = PosiColX1 + TrasformainCentPollici(35)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "MesiP"
            .Testo = "MM"
            .PosiX = PosiColX1 + TrasformainCentPollici(45)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With


        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PercP"
            .Testo = "Perc"
            .PosiX = PosiColX1 + TrasformainCentPollici(55)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        ' Each cutoff row (92, 95, 97, 2011) uses one pattern: a 25-wide left-aligned label at X1,
        ' then years, months and percentage under the sub-headings, with a caption and value pair
        ' of the right-hand block on the same Y.
        PosYFin = PosYFin + 1.5 * AltezzaRigaBase
        'FINE 92
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Fine92"
            .Testo = "Fine 92"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With

        IndiceFields = IndiceFields + 1
        ' Years and months keep Larghezza 10 to match the heading cells above, but use LarghezzaF
        ' 8 with Far alignment.
        With DatiStampa(IndiceFields)
            .Nome = "Anni92"
            .Testo = RigaDatiUtiliPensione("Fine92Anni").ToString
            .PosiX = PosiColX1 + TrasformainCentPollici(35)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Mesi92"
            .Testo = RigaDatiUtiliPensione("Fine92Mesi").ToString

            .PosiX = PosiColX1 + TrasformainCentPollici(45)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With


        IndiceFields = IndiceFields + 1
        ' The "##.##0" pattern always gives three decimals, so a stored 33.25 prints as 33.250.
        With DatiStampa(IndiceFields)
            .Nome = "PercP92"
            .Testo = Format(RigaDatiUtiliPensione("Fine92Perc"), "##.##0")
            .PosiX = PosiColX1 + TrasformainCentPollici(55)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        IndiceFields = IndiceFields + 1
        ' Right-hand block: a 38-wide caption at X2 and its value at X2 plus 43, five units
        ' further right; 20-wide values end at X2 plus 63, the same edge as the two 10-wide age
        ' cells at plus 43 and plus 53.
        With DatiStampa(IndiceFields)
            .Nome = "EtiTipoPensione"
            .Testo = "Tipo calcolo Pensione"
            .PosiX = PosiColX2
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "TipoPensione"
            ' The calculation type is printed as the field's text, centred, with no formatting
            ' applied.
            .Testo = RigaDatiUtiliPensione("TipoCalcoloPensione").ToString
            .PosiX = PosiColX2 + TrasformainCentPollici(43)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        'FINE 95
        PosYFin = PosYFin + 1 * AltezzaRigaBase

        ' Each later cutoff row is only one line below the previous one, unlike the 1.5-line gap
        ' between the sub-headings and the first cutoff row.
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Fine95"
            .Testo = "Fine 95"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With


        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Anni95"
            .Testo = RigaDatiUtiliPensione("Fine95Anni").ToString
            .PosiX = PosiColX1 + TrasformainCentPollici(35)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Mesi95"
            .Testo = RigaDatiUtiliPensione("Fine95Mesi").ToString
            .PosiX = PosiColX1 + TrasformainCentPollici(45)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With


        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PercP95"
            .Testo = Format(RigaDatiUtiliPensione("Fine95Perc"), "##.##0")
            .PosiX = PosiColX1 + TrasformainCentPollici(55)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "EtiEta"
            .Testo = "Età (fine anno) A/M"
            .PosiX = PosiColX2
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With


        IndiceFields = IndiceFields + 1

        With DatiStampa(IndiceFields)
            .Nome = "EtaAnni"
            ' Age in years and months at the end of the pension year takes two adjacent 10-wide
            ' cells that together fill the same width as the single 20-wide cells in this column.
            .Testo = RigaDatiUtiliPensione("EtaAnniFineAnnoPensione").ToString
            .PosiX = PosiColX2 + TrasformainCentPollici(43)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceFields = IndiceFields + 1

        With DatiStampa(IndiceFields)
            .Nome = "EtaMesi"
            .Testo = RigaDatiUtiliPensione("EtaMesiFineAnnoPensione").ToString
            .PosiX = PosiColX2 + TrasformainCentPollici(53)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        'FINE 97
        PosYFin = PosYFin + 1 * AltezzaRigaBase

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Fine97"
            .Testo = "Fine 97"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Anni97"
            .Testo = RigaDatiUtiliPensione("Fine97Anni").ToString
            .PosiX = PosiColX1 + TrasformainCentPollici(35)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Mesi97"
            .Testo = RigaDatiUtiliPensione("Fine97Mesi").ToString

            .PosiX = PosiColX1 + TrasformainCentPollici(45)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With


        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PercP97"
            .Testo = Format(RigaDatiUtiliPensione("Fine97Perc"), "##.##0")
            .PosiX = PosiColX1 + TrasformainCentPollici(55)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "EtiPerCont"
            .Testo = "Percentuale Contributivo"
            .PosiX = PosiColX2
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PercCont"
            ' The contributivo percentage uses the same three-decimal format but is right aligned
            ' in a 20-wide cell, while the percentage cells in the left block are centred.
            .Testo = Format(RigaDatiUtiliPensione("PercentualeContributivo"), "##.##0")
            .PosiX = PosiColX2 + TrasformainCentPollici(43)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        'FINE 2011
        PosYFin = PosYFin + 1 * AltezzaRigaBase

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Eti2011"
            .Testo = "Fine 2011"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Anni2011"
            .Testo = RigaDatiUtiliPensione("Fine2011Anni").ToString
            .PosiX = PosiColX1 + TrasformainCentPollici(35)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "Mesi11"
            .Testo = RigaDatiUtiliPensione("Fine2011Mesi").ToString

            .PosiX = PosiColX1 + TrasformainCentPollici(45)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With


        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PercP11"
            .Testo = Format(RigaDatiUtiliPensione("Fine2011Perc"), "##.##0")
            .PosiX = PosiColX1 + TrasformainCentPollici(55)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With


        IndiceFields = IndiceFields + 1

        With DatiStampa(IndiceFields)
            .Nome = "EtiBuonuscita"
            .Testo = "Buonuscita anni utili"
            .PosiX = PosiColX2
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "AnniBuonuscita"
            ' AnniUtiliBuonuscita is printed as its text, right aligned, with no decimal
            ' formatting, unlike the percentages above.
            .Testo = RigaDatiUtiliPensione("AnniUtiliBuonuscita").ToString
            .PosiX = PosiColX2 + TrasformainCentPollici(43)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With

        'STAMPA IN 2 COLONNE SENZA PERCENTUALE E ANNI
        PosYFin = PosYFin + 4 * AltezzaRigaBase
        ' The separator sits four lines below the last cutoff row and closes the percentage table
        ' before the dates block.
        IndiceFields = IndiceFields + 1
        ' TRATTINO RIGA DI INTESTAZIONE
        With DatiStampa(IndiceFields)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiColX0
            .PosiY = PosYFin
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceCor = IndiceFields


        ' Both dates share one row two lines below the separator: the early pension pair at X1
        ' (35-wide caption, value at X1 plus 40) and the old-age pair at X2 and X2 plus 43 like
        ' the block above.
        PosYFin = PosYFin + 2 * AltezzaRigaBase

        'DATA PENSIONE ANTICIPATA
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "EtiPensioneAnticipata"
            .Testo = "Pensione Anticipata"
            .PosiX = PosiColX1
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(35)
            .Larghezza = TrasformainCentPollici(35)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PensioneAnticipata"
            ' The early pension date is checked with IsDBNull and prints blank when it is null;
            ' the old-age date below has no such check, but DBNull.ToString also gives an empty
            ' string, so both cells print blank for a null field.
            If Not IsDBNull(RigaDatiUtiliPensione("DataPensioneAnticipata_Q100")) Then
                .Testo = RigaDatiUtiliPensione("DataPensioneAnticipata_Q100").ToString
            Else
                .Testo = ""
            End If

            .PosiX = PosiColX1 + TrasformainCentPollici(40)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With
        'DATA PENSIONE VECCHIAIA
        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "EtiPensioneVecchiaia"
            .Testo = "Pensione Vecchiaia"
            .PosiX = PosiColX2
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near

        End With

        IndiceFields = IndiceFields + 1
        With DatiStampa(IndiceFields)
            .Nome = "PensioneVecchiaia"
            .Testo = RigaDatiUtiliPensione("DataPensioneVecchiaia").ToString
            .PosiX = PosiColX2 + TrasformainCentPollici(43)
            .PosiY = PosYFin
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        'MIO 7.3.0
        PosYFin = PosYFin + 2 * AltezzaRigaBase

        ' The closing separator goes two lines below the date row and is the last slot this method
        ' fills.
        IndiceFields = IndiceFields + 1

        ' TRATTINO RIGA FINALE
        With DatiStampa(IndiceFields)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiColX0
            .PosiY = PosYFin
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        ' With the fixed sequence above, IndiceCor ends at 117; the two bare increments each take
        ' up a slot as well. The array must therefore hold at least 118 elements, or
        ' DatiStampa(IndiceFields) throws IndexOutOfRangeException partway through, after the
        ' earlier slots have already been written.
        IndiceCor = IndiceFields

        Return True
    End Function

End Module
