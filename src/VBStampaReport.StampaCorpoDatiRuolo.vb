' Fills a caller-supplied grid of TipoDatiStampa cells with a title row and one body row per
' DataRow, for three tables. Each function works out column widths and start positions from
' centimetre values. It places the titles at a fixed Y below the FoglioStampa origin, then walks
' the DataTable rows. For each cell it writes text, font, pens, size, alignment and coordinates
' into DatiStampa; nothing is drawn here. Cells are addressed as DatiStampa(column, index), and
' where they land on the page comes only from their PosiX and PosiY.
Imports System.Drawing.Printing
Partial Module VBStampaReport
    ''' <summary>
    ''' Lays out a ten-column table. DatiStampa must allow column indexes 1 to 10. Titles use second
    ''' indexes 1 to 10, index 11 is left untouched, and body rows run from 12 up to 11 plus the
    ''' number of rows in DatiRuolo. An empty DatiRuolo leaves only the titles set and still returns
    ''' True.
    ''' </summary>
    Friend Function StampaCorpoDatiRuolo(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, DatiRuolo As DataTable, ByRef IndiceCor As Integer, e As PrintPageEventArgs) As Boolean
        Dim NomeFontStampa As String = "Arial"
        Dim DimensioneFontTitoli As Single = 9
        Dim DimensioneFontCorpo As Single = 9
        Dim DimensioneFontDescrizione As Single = 8

        ' One Font instance serves every title and body cell. The cells keep a reference to it, so
        ' disposing it here would leave them holding a disposed font.
        Dim TypeFontStampa As Font
        'Carattere normale Titoli
        TypeFontStampa = New Font(NomeFontStampa, DimensioneFontTitoli, FontStyle.Regular)
        'Carattere corsivo
        Dim TypeFontStampaC As Font
        TypeFontStampaC = New Font(NomeFontStampa, DimensioneFontCorpo, FontStyle.Italic)


        Dim Altezzariga As Integer

        ' The width is in the units of whatever Graphics later draws with it. The same Pen
        ' instance goes into every cell, both as the border pen and as the text pen.
        Dim Pen As New Pen(Color.Black, 0.05)

        Dim ii As Integer

        Dim MargineSuperiore As Integer

        ' These arrays run from 0 to 10, but only slots 1 to 10 are used, so a column number
        ' indexes them directly.
        Dim VettoreDim(10) As Integer
        Dim VettoreStu(10) As VbStampaFunzioni.TipoDatiStampa
        Dim VettoreInt(10) As Integer
        Dim VettoreTitoli(10) As String

        Dim PianetaVItaliana As String

        Dim InizioData As String
        Dim Dipendente As String

        Dim ImportoCorpo As Double
        Dim ImportoDescrizioni As Double

        ' Altezzariga is the line spacing of the 9-point font, held as an Integer. Every vertical
        ' step below is a multiple of it.
        Altezzariga = TypeFontStampa.Height
        TypeFontStampaC.Dispose()

        Dim BaseAreaStampa As Integer
        BaseAreaStampa = VbStampaFunzioni.FoglioStampa.BaseAreaStampa

        Dim PosiizoneInizialeX As Integer
        Dim PosiizoneInizialeY As Integer

        Dim PosizioneXFin As Integer
        Dim PosizioneYFin As Integer
        Dim Incremento As Integer

        Dim Posizione As Integer

        Dim PosiX As Single

        Dim PosX1 As Integer
        Dim PosX4 As Integer
        Dim PosX5 As Integer
        Dim PosX6 As Integer
        Dim PosX7 As Integer


        ' Read from the shared FoglioStampa settings at call time, so they reflect whatever page
        ' setup ran before this.
        PosiizoneInizialeX = VbStampaFunzioni.FoglioStampa.PosiXIn
        PosiizoneInizialeY = VbStampaFunzioni.FoglioStampa.PosiYIn
        PosizioneXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        PosizioneYFin = VbStampaFunzioni.FoglioStampa.PosiYFin

        PosiX = PosiizoneInizialeX
        PosX1 = PosiX + VBGenerali.TrasformainCentPollici(1.5 * 10) '1.5 cm
        PosX4 = PosiX + VBGenerali.TrasformainCentPollici(10.5 * 10) '10.5 cm
        PosX5 = PosiX + VBGenerali.TrasformainCentPollici(13.5 * 10) '13.5 cm
        PosX6 = PosiX + VBGenerali.TrasformainCentPollici(14.5 * 10) '14.5 cm
        PosX7 = PosiX + VBGenerali.TrasformainCentPollici(15.5 * 10) '15.5 cm

        '****************************************
        'Carica nomi colonne
        '****************************************
        VettoreTitoli(1) = "Mot."
        VettoreTitoli(2) = "Data"
        VettoreTitoli(3) = "Mansione"
        VettoreTitoli(4) = "Posiz Retrib."
        VettoreTitoli(5) = "Classe"
        VettoreTitoli(6) = "Scatto"
        VettoreTitoli(7) = "Ore Fatte"
        VettoreTitoli(8) = "Ore Agg."
        VettoreTitoli(9) = "Ore Mansione"
        VettoreTitoli(10) = "Imp. ad Pers."

        '*********************************
        'Carica dimensioni in cenicmetri colonne
        '*********************************

        VettoreDim(1) = VBGenerali.TrasformainCentPollici(1 * 10)
        ' Column widths are written as centimetres times 10, like the PosX lines: 1, 2, 5, 1, 1.5,
        ' 1, 1, 1, 1 and 2 cm, for 16.5 cm in all. Each converted width is stored as an Integer.
        VettoreDim(2) = VBGenerali.TrasformainCentPollici(2 * 10)
        VettoreDim(3) = VBGenerali.TrasformainCentPollici(5 * 10)
        VettoreDim(4) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(5) = VBGenerali.TrasformainCentPollici(1.5 * 10)
        VettoreDim(6) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(7) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(8) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(9) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(10) = VBGenerali.TrasformainCentPollici(2 * 10)

        '*************************************************************
        'Calcola posizioni orizzontali per titoli colonne
        '*************************************************************
        VettoreInt(1) = VBGenerali.TrasformainCentPollici(2 * 10)
        ' Each column starts where the previous one ends, from 2 cm at column 1. In cm the starts
        ' are 2, 3, 5, 10, 11, 12.5, 13.5, 14.5, 15.5 and 16.5, so the table ends at 18.5.
        ' VettoreInt(1) does not include PosiizoneInizialeX, so columns are measured from the
        ' page's own zero. The rounding of each Integer width carries into every later start.
        For Posizione = 2 To 10
            VettoreInt(Posizione) = VettoreInt(Posizione - 1) + VettoreDim(Posizione - 1)
        Next
        ' ii is the second index of DatiStampa. It starts at 1 and, in the title loop, moves on
        ' with every column.
        ii = 1
        ' Incremento is the running Y coordinate, shared first by all the title cells and then by
        ' each body row in turn.
        Incremento = PosiizoneInizialeY + VBGenerali.TrasformainCentPollici(6 * 10) 'Margine di 6 cm

        '************************************************************
        'Crea riga dei titoli
        '************************************************************
        For Posizione = 1 To 10
            ' Because ii advances per column, title k goes to DatiStampa(k, k), a diagonal from
            ' (1,1) to (10,10). All ten share one PosiY, so they still print on a single line.
            DatiStampa(Posizione, ii).Testo = VettoreTitoli(5)
            'con oggetto
            With DatiStampa(Posizione, ii)
                ' Every title cell gets the same fixed Nome value.
                .Nome = "NOme"
                .Testo = VettoreTitoli(Posizione)
                .Font = TypeFontStampa
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Pen
                .PennaTesto = Pen
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = VettoreDim(Posizione)
                .LarghezzaF = VettoreDim(Posizione)
                ' Titles are centred in their cells; body cells use StringAlignment.Far instead.
                .AllineamentoF = StringAlignment.Center
                .PosiX = VettoreInt(Posizione)
                .PosiY = Incremento
            End With
            ii = ii + 1
        Next
        '*******************************
        'Incrementa posizione
        '********************************
        Incremento = Incremento + Altezzariga * 1.5
        ' After the title loop ii is 11, so this step makes the first body index 12.
        ii = ii + 1
        Dim DVal As Double
        Dim Giorni As Double
        ' This outer Try only sees failures outside the per-cell Try, such as DatiRuolo being
        ' Nothing. It reports through MostraErrore and returns False. Errors in the title loop
        ' above are outside it and reach the caller.
        Try
            ' Rows are taken in the table's own order. Each one gets the next second index and the
            ' next line down.
            For Each r1 As DataRow In DatiRuolo.Rows()
                '*****************************************
                'Stampa riga corpo
                '******************************
                Dim a As Integer
                ' a is both the column number and the index into the title, width and start
                ' arrays, so cell a prints under title a.
                For a = 1 To 10
                    ' A missing field name or an index outside DatiStampa throws here and is
                    ' dropped. The formatting block below is then skipped too, so that cell keeps
                    ' whatever values it already held, and the loop goes on to the next column.
                    Try
                        Select Case a
                            Case 1 'CodiceMotivazione
                                ' Fields read with ToString turn DBNull into empty text.
                                DatiStampa(1, ii).Testo = r1("CodiceMotivazione").ToString
                            Case 2 'Data inizio
                                DatiStampa(2, ii).Testo = r1("DataInizio").ToString
                            Case 3 'Mansione
                                DatiStampa(3, ii).Testo = r1("NomeMansione").ToString
                            Case 4 'Anno
                                DatiStampa(4, ii).Testo = r1("AnnoClasseStipendio").ToString
                            Case 5 'Nome
                                DatiStampa(5, ii).Testo = r1("NomeClasseStipendio").ToString
                            Case 6 'Posizione
                                DatiStampa(6, ii).Testo = r1("PosizioneStipendio").ToString
                            Case 7 'Ore fatte
                                DatiStampa(7, ii).Testo = r1("OrarioSvolto").ToString
                            Case 8 'Ore aggiuntive
                                DatiStampa(8, ii).Testo = r1("OreAggiuntive").ToString
                            Case 9 'Ore mansione
                                DatiStampa(9, ii).Testo = r1("OreMansione").ToString
                            Case 10 'Importo ad personam
                                DatiStampa(10, ii).Testo = r1("ImportoAdpersonam").ToString
                        End Select
                        '******************************************************
                        'Stampa
                        '******************************************************
                        With DatiStampa(a, ii)
                            ' The body cell takes its column title as its name.
                            .Nome = VettoreTitoli(a)
                            .Font = TypeFontStampa
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = Pen
                            .PennaTesto = Pen
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = VettoreDim(a)
                            .LarghezzaF = VettoreDim(a)
                            ' Every body value is aligned to the far edge of its cell.
                            .AllineamentoF = StringAlignment.Far
                            .PosiX = VettoreInt(a)
                            .PosiY = Incremento
                        End With

                    Catch ex As Exception

                    End Try
                Next
                ' ii and Incremento advance once per data row even when some or all of its cells
                ' failed, so the next row still lands one line lower.
                ii = ii + 1
                Incremento = Incremento + Altezzariga


            Next
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            StampaCorpoDatiRuolo = False
            Exit Function
        End Try

        ' Reached after all rows, including the empty-table case.
        StampaCorpoDatiRuolo = True

    End Function
    ''' <summary>
    ''' Lays out a nine-column table with the same steps as StampaCorpoDatiRuolo. It differs in its
    ''' titles and widths, a 1.5 cm left start, a double-height title row and per-column alignment.
    ''' DatiStampa must allow columns 1 to 9. Titles use second indexes 1 to 9, index 10 is left
    ''' untouched, and body rows start at 11.
    ''' </summary>
    Friend Function StampaCorpoDatiPreRuolo(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, e As PrintPageEventArgs) As Boolean
        Dim NomeFontStampa As String = "Arial"
        Dim DimensioneFontTitoli As Single = 9
        Dim DimensioneFontCorpo As Single = 9
        Dim DimensioneFontDescrizione As Single = 8

        ' As in the ruolo table, this one Font and the Pen below are stored in every cell and must
        ' stay alive after return.
        Dim TypeFontStampa As Font
        'Carattere normale Titoli
        TypeFontStampa = New Font(NomeFontStampa, DimensioneFontTitoli, FontStyle.Regular)
        'Carattere corsivo
        Dim TypeFontStampaC As Font
        TypeFontStampaC = New Font(NomeFontStampa, DimensioneFontCorpo, FontStyle.Italic)


        Dim Altezzariga As Integer

        Dim Pen As New Pen(Color.Black, 0.05)

        Dim ii As Integer

        Dim MargineSuperiore As Integer

        Dim VettoreDim(10) As Integer
        Dim VettoreStu(10) As VbStampaFunzioni.TipoDatiStampa
        Dim VettoreInt(10) As Integer
        Dim VettoreTitoli(10) As String

        Dim PianetaVItaliana As String

        Dim InizioData As String
        Dim Dipendente As String

        Dim ImportoCorpo As Double
        Dim ImportoDescrizioni As Double

        Altezzariga = TypeFontStampa.Height
        TypeFontStampaC.Dispose()

        Dim BaseAreaStampa As Integer
        BaseAreaStampa = VbStampaFunzioni.FoglioStampa.BaseAreaStampa

        Dim PosiizoneInizialeX As Integer
        Dim PosiizoneInizialeY As Integer

        Dim PosizioneXFin As Integer
        Dim PosizioneYFin As Integer
        Dim Incremento As Integer

        Dim Posizione As Integer

        Dim PosiX As Single

        Dim PosX1 As Integer
        Dim PosX4 As Integer
        Dim PosX5 As Integer
        Dim PosX6 As Integer
        Dim PosX7 As Integer


        PosiizoneInizialeX = VbStampaFunzioni.FoglioStampa.PosiXIn
        PosiizoneInizialeY = VbStampaFunzioni.FoglioStampa.PosiYIn
        PosizioneXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        PosizioneYFin = VbStampaFunzioni.FoglioStampa.PosiYFin

        PosiX = PosiizoneInizialeX
        PosX1 = PosiX + VBGenerali.TrasformainCentPollici(1.5 * 10) '1.5 cm
        PosX4 = PosiX + VBGenerali.TrasformainCentPollici(10.5 * 10) '10.5 cm
        PosX5 = PosiX + VBGenerali.TrasformainCentPollici(13.5 * 10) '13.5 cm
        PosX6 = PosiX + VBGenerali.TrasformainCentPollici(14.5 * 10) '14.5 cm
        PosX7 = PosiX + VBGenerali.TrasformainCentPollici(15.5 * 10) '15.5 cm

        '****************************************
        'Carica nomi colonne
        '****************************************
        VettoreTitoli(1) = "Mansione"
        VettoreTitoli(2) = "Data Inizio"
        VettoreTitoli(3) = "Data Finale"
        VettoreTitoli(4) = "Ore Fatte"
        VettoreTitoli(5) = "Ore Mansione"
        VettoreTitoli(6) = "Tipo Preruolo"
        VettoreTitoli(7) = "Anni"
        VettoreTitoli(8) = "Mesi"
        VettoreTitoli(9) = "Giorni"


        '*********************************
        'Carica dimensioni in cenicmetri colonne
        '*********************************

        VettoreDim(1) = VBGenerali.TrasformainCentPollici(5 * 10)
        ' Widths in cm times 10: 5, 2, 2, 1.3, 1.3, 3.5, 0.9, 0.9 and 0.9, totalling 17.8 cm. Slot
        ' 10 is not set for this table.
        VettoreDim(2) = VBGenerali.TrasformainCentPollici(2 * 10)
        VettoreDim(3) = VBGenerali.TrasformainCentPollici(2 * 10)
        VettoreDim(4) = VBGenerali.TrasformainCentPollici(1.3 * 10)
        VettoreDim(5) = VBGenerali.TrasformainCentPollici(1.3 * 10)
        VettoreDim(6) = VBGenerali.TrasformainCentPollici(3.5 * 10)
        VettoreDim(7) = VBGenerali.TrasformainCentPollici(0.9 * 10)
        VettoreDim(8) = VBGenerali.TrasformainCentPollici(0.9 * 10)
        VettoreDim(9) = VBGenerali.TrasformainCentPollici(0.9 * 10)

        '*************************************************************
        'Calcola posizioni orizzontali per titoli colonne
        '*************************************************************
        VettoreInt(1) = VBGenerali.TrasformainCentPollici(1.5 * 10)
        ' Starts chain from 1.5 cm: 1.5, 6.5, 8.5, 10.5, 11.8, 13.1, 16.6, 17.5 and 18.4 cm, so
        ' the table ends at 19.3 cm. The loop stops at 9 to match the nine titles.
        For Posizione = 2 To 9
            VettoreInt(Posizione) = VettoreInt(Posizione - 1) + VettoreDim(Posizione - 1)
        Next
        ii = 1
        Incremento = PosiizoneInizialeY + VBGenerali.TrasformainCentPollici(6 * 10) 'Margine di 6 cm

        '************************************************************
        'Crea riga dei titoli
        '************************************************************
        Dim Interlinea As Integer = 2
        For Posizione = 1 To 9
            ' As in the ruolo table, title k lands at DatiStampa(k, k), all on one shared Y.
            DatiStampa(Posizione, ii).Testo = VettoreTitoli(5)
            'con oggetto
            With DatiStampa(Posizione, ii)
                .Nome = "NOme"
                .Testo = VettoreTitoli(Posizione)
                .Font = TypeFontStampa
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Pen
                .PennaTesto = Pen
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                ' Interlinea sets both the title cells' RapportoAltezzaRiga and the gap before the
                ' first body row, so changing it moves the two together.
                .RapportoAltezzaRiga = Interlinea
                .Larghezza = VettoreDim(Posizione)
                .LarghezzaF = VettoreDim(Posizione)
                .AllineamentoF = StringAlignment.Center
                .PosiX = VettoreInt(Posizione)
                .PosiY = Incremento
            End With
            ii = ii + 1
        Next
        '*******************************
        'Incrementa posizione
        '********************************
        Incremento = Incremento + Altezzariga * Interlinea
        ' Incremento has just moved down two line heights, which is 28 units with Altezzariga 14.
        ' ii is 10 after the title loop, so body rows start at 11.
        ii = ii + 1
        Dim DVal As Double
        Dim Giorni As Double
        ' Failures outside the per-cell Try, such as DatiPreRuolo being Nothing, are reported here
        ' and make the function return False.
        Try
            ' Allineamento is declared once for the whole table, but every Case sets it before
            ' use. A cell's alignment therefore comes from its own column: Near for columns 1 and
            ' 6, Center for the rest.
            Dim Allineamento As StringAlignment = StringAlignment.Center
            For Each r1 As DataRow In DatiPreRuolo.Rows()
                '*****************************************
                'Stampa riga corpo
                '******************************
                Dim a As Integer
                For a = 1 To 9
                    ' A missing field or an index outside DatiStampa is dropped for that cell
                    ' only. Both the Case and the formatting block are then skipped, so the cell
                    ' keeps its earlier values.
                    Try
                        Select Case a
                            Case 1 'Mansione
                                DatiStampa(1, ii).Testo = r1("NomeMansione").ToString
                                Allineamento = StringAlignment.Near
                            Case 2 'Data inizio
                                DatiStampa(2, ii).Testo = r1("DataInizio").ToString
                                Allineamento = StringAlignment.Center
                            Case 3 'DataFin 
                                ' These three fields turn DBNull into empty text explicitly. Any
                                ' other value is passed on as the field's own value rather than
                                ' through ToString.
                                DatiStampa(3, ii).Testo = If(IsDBNull(r1("DataFine")), "", r1("DataFine"))
                                Allineamento = StringAlignment.Center
                            Case 4 'Ore Fatte
                                DatiStampa(4, ii).Testo = If(IsDBNull(r1("OrarioSvolto")), "", r1("OrarioSvolto"))
                                Allineamento = StringAlignment.Center
                            Case 5 'Ore Mansione
                                ' Lookup by column name in a DataRow falls back to a
                                ' case-insensitive match. So 'Oremansione' and 'Tipopreruolo'
                                ' still find columns spelled with different case, as long as no
                                ' two columns differ only by case.
                                DatiStampa(5, ii).Testo = If(IsDBNull(r1("Oremansione")), "", r1("Oremansione"))
                                Allineamento = StringAlignment.Center
                            Case 6 'Tipo Preruolo
                                DatiStampa(6, ii).Testo = r1("Tipopreruolo").ToString
                                Allineamento = StringAlignment.Near
                            Case 7 'Anni
                                DatiStampa(7, ii).Testo = r1("Anni").ToString
                                Allineamento = StringAlignment.Center
                            Case 8 'Mesi
                                DatiStampa(8, ii).Testo = r1("Mesi").ToString
                                Allineamento = StringAlignment.Center
                            Case 9 'Giorni
                                DatiStampa(9, ii).Testo = r1("Giorni").ToString
                                Allineamento = StringAlignment.Center
                        End Select
                        '******************************************************
                        'Stampa
                        '******************************************************
                        With DatiStampa(a, ii)
                            ' Body cells use RapportoAltezzaRiga 1, half of the title row's
                            ' factor. Their vertical step of one Altezzariga matches that.
                            .Nome = VettoreTitoli(a)
                            .Font = TypeFontStampa
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = Pen
                            .PennaTesto = Pen
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = VettoreDim(a)
                            .LarghezzaF = VettoreDim(a)
                            .AllineamentoF = Allineamento
                            .PosiX = VettoreInt(a)
                            .PosiY = Incremento
                        End With

                    Catch ex As Exception

                    End Try
                Next
                ' Advances once per data row, whether or not its cells succeeded.
                ii = ii + 1
                Incremento = Incremento + Altezzariga

            Next
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            StampaCorpoDatiPreRuolo = False
            Exit Function
        End Try

        ' Reached after all rows. An empty DatiPreRuolo leaves only the titles set.
        StampaCorpoDatiPreRuolo = True

    End Function
    ''' <summary>
    ''' Builds the same ten-column layout as StampaCorpoDatiRuolo, with identical titles, widths,
    ''' starts, field names, alignment and spacing. The title diagonal runs from (1,1) to (10,10)
    ''' and body rows start at second index 12.
    ''' </summary>
    Friend Function StampaCorpoDatiPrevisioni(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, DatiRuolo As DataTable, ByRef IndiceCor As Integer, e As PrintPageEventArgs) As Boolean
        Dim NomeFontStampa As String = "Arial"
        Dim DimensioneFontTitoli As Single = 9
        Dim DimensioneFontCorpo As Single = 9
        Dim DimensioneFontDescrizione As Single = 8

        ' This Font is stored in every cell and so is still in use after return.
        Dim TypeFontStampa As Font
        'Carattere normale Titoli
        TypeFontStampa = New Font(NomeFontStampa, DimensioneFontTitoli, FontStyle.Regular)
        'Carattere corsivo
        Dim TypeFontStampaC As Font
        TypeFontStampaC = New Font(NomeFontStampa, DimensioneFontCorpo, FontStyle.Italic)


        Dim Altezzariga As Integer

        Dim Pen As New Pen(Color.Black, 0.05)

        Dim ii As Integer

        Dim MargineSuperiore As Integer

        Dim VettoreDim(10) As Integer
        Dim VettoreStu(10) As VbStampaFunzioni.TipoDatiStampa
        Dim VettoreInt(10) As Integer
        Dim VettoreTitoli(10) As String

        Dim PianetaVItaliana As String

        Dim InizioData As String
        Dim Dipendente As String

        Dim ImportoCorpo As Double
        Dim ImportoDescrizioni As Double

        Altezzariga = TypeFontStampa.Height

        Dim BaseAreaStampa As Integer
        BaseAreaStampa = VbStampaFunzioni.FoglioStampa.BaseAreaStampa

        Dim PosiizoneInizialeX As Integer
        Dim PosiizoneInizialeY As Integer

        Dim PosizioneXFin As Integer
        Dim PosizioneYFin As Integer
        Dim Incremento As Integer

        Dim Posizione As Integer

        Dim PosiX As Single

        Dim PosX1 As Integer
        Dim PosX4 As Integer
        Dim PosX5 As Integer
        Dim PosX6 As Integer
        Dim PosX7 As Integer


        PosiizoneInizialeX = VbStampaFunzioni.FoglioStampa.PosiXIn
        PosiizoneInizialeY = VbStampaFunzioni.FoglioStampa.PosiYIn
        PosizioneXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        PosizioneYFin = VbStampaFunzioni.FoglioStampa.PosiYFin

        PosiX = PosiizoneInizialeX
        PosX1 = PosiX + VBGenerali.TrasformainCentPollici(1.5 * 10) '1.5 cm
        PosX4 = PosiX + VBGenerali.TrasformainCentPollici(10.5 * 10) '10.5 cm
        PosX5 = PosiX + VBGenerali.TrasformainCentPollici(13.5 * 10) '13.5 cm
        PosX6 = PosiX + VBGenerali.TrasformainCentPollici(14.5 * 10) '14.5 cm
        PosX7 = PosiX + VBGenerali.TrasformainCentPollici(15.5 * 10) '15.5 cm

        '****************************************
        'Carica nomi colonne
        '****************************************
        VettoreTitoli(1) = "Mot."
        VettoreTitoli(2) = "Data"
        VettoreTitoli(3) = "Mansione"
        VettoreTitoli(4) = "Posiz Retrib."
        VettoreTitoli(5) = "Classe"
        VettoreTitoli(6) = "Scatto"
        VettoreTitoli(7) = "Ore Fatte"
        VettoreTitoli(8) = "Ore Agg."
        VettoreTitoli(9) = "Ore Mansione"
        VettoreTitoli(10) = "Imp. ad Pers."

        '*********************************
        'Carica dimensioni in cenicmetri colonne
        '*********************************

        VettoreDim(1) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(2) = VBGenerali.TrasformainCentPollici(2 * 10)
        VettoreDim(3) = VBGenerali.TrasformainCentPollici(5 * 10)
        VettoreDim(4) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(5) = VBGenerali.TrasformainCentPollici(1.5 * 10)
        VettoreDim(6) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(7) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(8) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(9) = VBGenerali.TrasformainCentPollici(1 * 10)
        VettoreDim(10) = VBGenerali.TrasformainCentPollici(2 * 10)

        '*************************************************************
        'Calcola posizioni orizzontali per titoli colonne
        '*************************************************************
        VettoreInt(1) = VBGenerali.TrasformainCentPollici(2 * 10)
        ' Starts chain from 2 cm exactly as in the ruolo table: 2, 3, 5, 10, 11, 12.5, 13.5, 14.5,
        ' 15.5 and 16.5 cm, ending at 18.5.
        For Posizione = 2 To 10
            VettoreInt(Posizione) = VettoreInt(Posizione - 1) + VettoreDim(Posizione - 1)
        Next
        ii = 1
        Incremento = PosiizoneInizialeY + VBGenerali.TrasformainCentPollici(6 * 10) 'Margine di 6 cm

        '************************************************************
        'Crea riga dei titoli
        '************************************************************
        For Posizione = 1 To 10
            ' ii advances per column here as well, so title k goes to DatiStampa(k, k) on one
            ' shared Y.
            DatiStampa(Posizione, ii).Testo = VettoreTitoli(5)
            'con oggetto
            With DatiStampa(Posizione, ii)
                .Nome = "NOme"
                .Testo = VettoreTitoli(Posizione)
                .Font = TypeFontStampa
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Pen
                .PennaTesto = Pen
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = VettoreDim(Posizione)
                .LarghezzaF = VettoreDim(Posizione)
                .AllineamentoF = StringAlignment.Center
                .PosiX = VettoreInt(Posizione)
                .PosiY = Incremento
            End With
            ii = ii + 1
        Next
        '*******************************
        'Incrementa posizione
        '********************************
        Incremento = Incremento + Altezzariga * 1.5
        ' After the titles ii is 11, so the first body index is 12. Incremento was just raised by
        ' 1.5 line heights and rounded back to Integer.
        ii = ii + 1
        Dim DVal As Double
        Dim Giorni As Double
        Try
            ' Each DataRow takes the next second index. The outer Catch handles failures such as
            ' DatiRuolo being Nothing, reports them and returns False.
            For Each r1 As DataRow In DatiRuolo.Rows()
                '*****************************************
                'Stampa riga corpo
                '******************************
                Dim a As Integer
                For a = 1 To 10
                    ' Fields read with ToString turn DBNull into empty text. An index outside
                    ' DatiStampa is swallowed for that cell only.
                    Try
                        Select Case a
                            Case 1 'CodiceMotivazione
                                DatiStampa(1, ii).Testo = r1("CodiceMotivazione").ToString
                            Case 2 'Data inizio
                                DatiStampa(2, ii).Testo = r1("DataInizio").ToString
                            Case 3 'Mansione
                                DatiStampa(3, ii).Testo = r1("NomeMansione").ToString
                            Case 4 'Anno
                                DatiStampa(4, ii).Testo = r1("AnnoClasseStipendio").ToString
                            Case 5 'Nome
                                DatiStampa(5, ii).Testo = r1("NomeClasseStipendio").ToString
                            Case 6 'Posizione
                                DatiStampa(6, ii).Testo = r1("PosizioneStipendio").ToString
                            Case 7 'Ore fatte
                                DatiStampa(7, ii).Testo = r1("OrarioSvolto").ToString
                            Case 8 'Ore aggiuntive
                                DatiStampa(8, ii).Testo = r1("OreAggiuntive").ToString
                            Case 9 'Ore mansione
                                DatiStampa(9, ii).Testo = r1("OreMansione").ToString
                            Case 10 'Importo ad personam
                                DatiStampa(10, ii).Testo = r1("ImportoAdpersonam").ToString
                        End Select
                        '******************************************************
                        'Stampa
                        '******************************************************
                        With DatiStampa(a, ii)
                            ' Every body cell is right-aligned with Far and sized to its column
                            ' width, matching the ruolo table.
                            .Nome = VettoreTitoli(a)
                            .Font = TypeFontStampa
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = Pen
                            .PennaTesto = Pen
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = VettoreDim(a)
                            .LarghezzaF = VettoreDim(a)
                            .AllineamentoF = StringAlignment.Far
                            .PosiX = VettoreInt(a)
                            .PosiY = Incremento
                        End With

                    Catch ex As Exception

                    End Try
                Next
                ' One line down per data row, so row n sits n − 1 line heights below the first
                ' body row.
                ii = ii + 1
                Incremento = Incremento + Altezzariga


            Next
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            StampaCorpoDatiPrevisioni = False
            Exit Function
        End Try

        ' Reached after all rows, including an empty table where only the titles are set.
        StampaCorpoDatiPrevisioni = True
    End Function
End Module
