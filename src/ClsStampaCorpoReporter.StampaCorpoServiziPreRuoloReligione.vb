' Lays out one printed page of a table by filling the shared two-dimensional DatiStampa grid with
' the text, font, pen, size and position of every cell. It draws nothing itself. Each method
' writes a double-height title row into grid row 1, then one grid row per DataTable record from
' row 2 downward. Both use the same page-layout members (FoglioStampa, Altezza8, Font8, PennaCor)
' and the TrasformainCentPollici width conversion. Each method stops when the next row would fall
' below YFIN and reports through IndiceCor how many records it read.
Partial Public Class ClsStampaCorpoReporter

    'Dati da righe dettaglio

#Region "Stipendio"
#Region "Stipendio 1"

    ''' <summary>
    ''' Builds a 13-column salary summary, with dates, reasons, class, steps and money columns, from
    ''' DatiPreRuolo, centred horizontally in the print area. Returns False only when an error
    ''' escapes the per-cell handlers.
    ''' </summary>
    Friend Function BakStampaCorpoRiepilogoImportiStipendi_StampaPagina(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, _
ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, _
ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean


        Dim y As Integer

        Dim pos As Integer
        Dim k As Integer

        Dim InizioAreaStampa As Integer

        ' Altezza8 is the row-height unit: the title row takes two of these and each record row
        ' takes one.
        y = Altezza8

        InizioAreaStampa = FoglioStampa.BaseAreaStampa

        'Carica i dati nella variabile DatiStampa
        Dim NColDatiStampa As Integer = 13
        ' Index 0 of these arrays is never used. Column 13 gets no title, field name or width, so
        ' its width stays 0 and its title text stays Nothing.
        Dim TitoliTemp(NColDatiStampa) As String
        Dim DatiStampaTemp(NColDatiStampa) As TipoDatiStampa


        Dim posIniCor(NColDatiStampa) As Integer
        Dim LargCor(NColDatiStampa) As Integer

        Dim NomeCampo(NColDatiStampa) As String

        Dim larghezzaArea As Integer
        Dim posIniS As Integer
        Dim PosY As Integer
        Dim riga As Integer

        Dim InizioCorpo As Integer
        Dim FineCorpo As Integer

        Dim posizio As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        InizioCorpo = FoglioStampa.PosiXFIn
        FineCorpo = FoglioStampa.PosiYFin
        posIniS = posizio.X


        TitoliTemp(1) = "Data Corrente"
        TitoliTemp(2) = "Motivazione"
        TitoliTemp(3) = "Classe Stip"
        TitoliTemp(4) = "Scatti Stip"
        TitoliTemp(5) = "Stipendio"
        TitoliTemp(6) = "Contingenza"
        TitoliTemp(7) = "Retribuz Profess."
        TitoliTemp(8) = "Vacanza"
        TitoliTemp(9) = "AdPersonam"
        TitoliTemp(10) = "Importo Scatti Stip"
        TitoliTemp(11) = "Aumento"
        TitoliTemp(12) = "Totale"

        NomeCampo(1) = "DataCorrente"        'Campo
        NomeCampo(2) = "C_Motivazione"        'Campo
        NomeCampo(3) = "NomeClasseStip"        'Campo
        NomeCampo(4) = "PosizioneStipendio"        'Campo
        NomeCampo(5) = "Stipendio"        'Campo
        NomeCampo(6) = "Contingenza"        'Campo
        NomeCampo(7) = "Funzione"        'Campo
        NomeCampo(8) = "Vacanza"
        NomeCampo(9) = "AdPersonam"        'Campo
        NomeCampo(10) = "ImportoScattostip"        'Campo
        NomeCampo(11) = "Aumento"        'Campo
        NomeCampo(12) = "Totale"        'Campo

        ' Widths and start positions all come out of TrasformainCentPollici, so every X coordinate
        ' on the page shares its unit.
        LargCor(1) = TrasformainCentPollici(25)
        LargCor(2) = TrasformainCentPollici(45)
        LargCor(3) = TrasformainCentPollici(15)
        LargCor(4) = TrasformainCentPollici(15)
        LargCor(5) = TrasformainCentPollici(20)
        LargCor(6) = TrasformainCentPollici(20)
        LargCor(7) = TrasformainCentPollici(20)
        LargCor(8) = TrasformainCentPollici(20)
        LargCor(9) = TrasformainCentPollici(20)
        LargCor(10) = TrasformainCentPollici(20)
        LargCor(11) = TrasformainCentPollici(20)
        LargCor(12) = TrasformainCentPollici(25)

        larghezzaArea = 0

        ' Column 13 adds 0 to the total, so the sum covers only the twelve sized columns.
        For k = 1 To NColDatiStampa
            larghezzaArea += LargCor(k)
        Next k  'cosi trovo la sua lunghezza        

        ' Centres the table in the print area. For example, if InizioAreaStampa converts to 700
        ' and the columns total 600, column 1 starts 50 past posIniS. The "/" gives a Double that
        ' is rounded back to Integer.
        posIniCor(1) = posIniS + (InizioAreaStampa - larghezzaArea) / 2
        ' A table wider than the print area would give a negative start. The code then places it
        ' at X = 10, without shrinking any column.
        If posIniCor(1) < 0 Then
            posIniCor(1) = 10
        End If

        ' Each column starts where the previous one ends, so column 13 sits at the right edge of
        ' column 12 with zero width.
        For pos = 2 To NColDatiStampa
            posIniCor(pos) = posIniCor(pos - 1) + LargCor(pos - 1)
        Next pos

        'Titoli 1 riga
        riga = 1

        ' Leaves one row height of space below YIN before the title row.
        PosY = YIN + y


        Dim altezziCaratt As Integer
        altezziCaratt = 2


        'righa SOTTO intestazione (titoli) BUONA
        For k = 1 To NColDatiStampa
            ' Titles fill row 1 and body rows start at row 2. This loop has no Try, so DatiStampa
            ' must allow column index 13 or the exception leaves the method.
            With DatiStampa(k, riga)
                .Nome = "Nome"
                .Testo = TitoliTemp(k)

                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = altezziCaratt
                .Larghezza = LargCor(k)
                .LarghezzaF = LargCor(k)
                .AllineamentoF = StringAlignment.Center
                .PosiX = posIniCor(k)
                .PosiY = PosY
            End With
        Next k

        ' Record rows start two row heights below the title top, matching its RapportoAltezzaRiga
        ' of 2.
        PosY = PosY + y * altezziCaratt     'linea sotto titoli preso dalla prima
        riga += 1


        'Corpo //**********************************************************************************************************

        IndiceCor = 0
        Dim IndiceNomeCampo As Integer

        Dim riga1 As DataRow
        Dim allineamento As StringAlignment
        Dim oreF As Decimal
        Try
            ' Column 1 never sets an alignment, so it takes the value still held from the column
            ' before it. That is this initial Far on the first record, and normally Far from
            ' column 12 on later ones.
            allineamento = StringAlignment.Far
            For Each riga1 In DatiPreRuolo.Rows
                ' IndiceCor restarts at zero on every call. It counts each record read, including
                ' the last one written before the YFIN stop.
                IndiceCor += 1

                For IndiceNomeCampo = 1 To NColDatiStampa
                    ' A DBNull or unconvertible value prints as an empty cell. Any other failing
                    ' cell (such as a missing column) is skipped silently and keeps its previous
                    ' Testo and layout; the other cells of the row are still written.
                    Try
                    Try
                        ' The Select has no Case 13, so column 13 keeps whatever Testo it already
                        ' had and only gets its layout below.
                        Select Case IndiceNomeCampo
                            Case 1
                                ' Assigning the Object straight to a String throws on DBNull, so
                                ' an empty field prints as an empty cell.
                                DatiStampa(IndiceNomeCampo, riga).Testo = riga1(NomeCampo(IndiceNomeCampo))
                            Case 2
                                DatiStampa(IndiceNomeCampo, riga).Testo = riga1(NomeCampo(IndiceNomeCampo))
                                ' Alignment is set only after the value was read. A cell that
                                ' fails keeps the previous column's alignment, which does not
                                ' matter for an empty cell.
                                allineamento = StringAlignment.Near

                            Case 3
                                DatiStampa(IndiceNomeCampo, riga).Testo = riga1(NomeCampo(IndiceNomeCampo))
                                allineamento = StringAlignment.Center

                            Case 4
                                DatiStampa(IndiceNomeCampo, riga).Testo = riga1(NomeCampo(IndiceNomeCampo))
                                allineamento = StringAlignment.Center
                            Case 5 To 12
                                ' Conversion to Decimal throws on DBNull or non-numeric text,
                                ' which the Catch below turns into an empty cell.
                                oreF = riga1(NomeCampo(IndiceNomeCampo))
                                ' N2 uses the current culture. 1234.5 prints as "1,234.50" under
                                ' en-US and as "1.234,50" under it-IT.
                                DatiStampa(IndiceNomeCampo, riga).Testo = oreF.ToString("N2")
                                allineamento = StringAlignment.Far
                        End Select
                    Catch exConv As InvalidCastException
                        ' Only a cast failure blanks the cell here. Other exceptions skip straight
                        ' to the outer handler around the cell, so layout for that cell is not
                        ' written either.
                        DatiStampa(IndiceNomeCampo, riga).Testo = ""
                    End Try

                        ' Layout is rewritten even for a blanked cell, so its empty box still
                        ' draws at the right place.
                        With DatiStampa(IndiceNomeCampo, riga)
                            .Nome = TitoliTemp(IndiceNomeCampo)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = LargCor(IndiceNomeCampo)
                            .LarghezzaF = LargCor(IndiceNomeCampo)
                            .AllineamentoF = allineamento
                            .PosiX = posIniCor(IndiceNomeCampo)
                            .PosiY = PosY
                        End With
                    Catch ex As Exception
                    End Try

                Next IndiceNomeCampo

                riga += 1
                ' Each record row takes one row height, against the two of the title row.
                PosY = PosY + y

                ' The check comes after the row is written, so the first record is always written
                ' even if it already ends below YFIN. Later records are written only while their
                ' top stays within YFIN.
                If PosY > YFIN Then Exit For
            Next riga1

        Catch excep As Exception
            ' Reached, for example, when DatiPreRuolo is Nothing and reading .Rows throws. Rows
            ' already written stay in DatiStampa.
            MostraErrore(excep, "", "")
            Return False
        End Try

        ' True does not mean every record fit on the page. Comparing IndiceCor with the table's
        ' row count shows whether the YFIN stop cut the table short.
        Return True
    End Function


    ''' <summary>
    ''' Builds an 11-column table of service periods, with appointment, duty, dates, hours, school,
    ''' years/months/days and two yes/no flags, from DatiPreRuolo. The table is anchored at a fixed
    ''' left edge. The title and row logic match the salary table above.
    ''' </summary>
    Private Function StampaCorpoServiziPreRuoloReligione(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, _
        ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim y As Integer

        Dim pos As Integer
        Dim k As Integer

        Dim InizioAreaStampa As Integer

        y = Altezza8

        InizioAreaStampa = FoglioStampa.BaseAreaStampa

        'Carica i dati nella variabile DatiStampa
        Dim NumCol As Integer

        Dim InizioCorpo As Integer
        Dim FineCorpo As Integer
        Dim posIniS As Integer


        Dim posizio As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        InizioCorpo = FoglioStampa.PosiXFIn
        FineCorpo = FoglioStampa.PosiYFin
        posIniS = posizio.X

        Dim bordoNomina As Integer
        Dim bordoData As Integer
        Dim bordoRuolo, bordoMans As Integer
        bordoNomina = posIniS + TrasformainCentPollici(15)
        bordoRuolo = posIniS + TrasformainCentPollici(105)
        bordoMans = posIniS + TrasformainCentPollici(135)
        bordoData = posIniS + TrasformainCentPollici(145)

        Dim bordoFine As Integer
        bordoFine = posIniS + TrasformainCentPollici(155)
        'riga titoli**************
        '---------------------------------
        Dim PosY As Integer
        Dim riga As Integer

        ' NumCol sizes every per-column array. Index 0 stays unused, and the body loop below uses
        ' a literal 11 that must stay equal to it.
        NumCol = 11

        Dim TitoliTemp(NumCol) As String

        Dim DatiStampaTemp(NumCol) As TipoDatiStampa

        Dim posIniCor(NumCol) As Integer
        Dim LargCor(NumCol) As Integer

        Dim altezziCaratt As Integer

        TitoliTemp(1) = "Nomina"
        TitoliTemp(2) = "Mansione"
        TitoliTemp(3) = "Data Inizio"
        TitoliTemp(4) = "Data Fine"
        TitoliTemp(5) = "Ore Fatte"
        TitoliTemp(6) = "Scuola"
        TitoliTemp(7) = "Anni"
        TitoliTemp(8) = "Mesi"
        TitoliTemp(9) = "Gior"
        TitoliTemp(10) = "Pos Tit"
        TitoliTemp(11) = "Rg. Str"

        ' The width arguments total 194 (33+42+18+18+8+35+8*5). The narrow numeric and flag
        ' columns each get 8.
        LargCor(1) = TrasformainCentPollici(33)
        LargCor(2) = TrasformainCentPollici(42)
        LargCor(3) = TrasformainCentPollici(18)
        LargCor(4) = TrasformainCentPollici(18)
        LargCor(5) = TrasformainCentPollici(8)
        LargCor(6) = TrasformainCentPollici(35)
        LargCor(7) = TrasformainCentPollici(8)
        LargCor(8) = TrasformainCentPollici(8)
        LargCor(9) = TrasformainCentPollici(8)
        LargCor(10) = TrasformainCentPollici(8)
        LargCor(11) = TrasformainCentPollici(8)

        ' Unlike the salary table, column 1 starts at TrasformainCentPollici(7) from the page
        ' edge, not from posIniS and not centred. Column 2 then starts at that value plus
        ' TrasformainCentPollici(33).
        posIniCor(1) = TrasformainCentPollici(7)
        For pos = 2 To NumCol
            posIniCor(pos) = posIniCor(pos - 1) + LargCor(pos - 1)
        Next pos

        'Titoli 1 riga
        riga = 1

        ' Leaves one row height of space below YIN before the title row, as in the salary table.
        PosY = YIN + y

        altezziCaratt = 2


        'righa SOTTO intestazione (titoli) BUONA
        For k = 1 To NumCol
            ' Titles fill row 1 and body rows start at row 2. This loop has no Try, so DatiStampa
            ' must allow column index 11.
            With DatiStampa(k, riga)
                .Nome = "Nome"
                .Testo = TitoliTemp(k)

                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = altezziCaratt
                .Larghezza = LargCor(k)
                .LarghezzaF = LargCor(k)
                .AllineamentoF = StringAlignment.Center
                .PosiX = posIniCor(k)
                .PosiY = PosY
            End With
        Next k

        ' Record rows start two row heights below the title top.
        PosY = PosY + y * altezziCaratt     'linea sotto titoli preso dalla prima
        riga += 1


        'Corpo //**********************************************************************************************************

        IndiceCor = 0

        Dim riga1 As DataRow
        Dim allineamento As StringAlignment

        Try
            ' Every case sets its own alignment, so this starting Center only shows on a cell
            ' whose read failed before any case set one.
            allineamento = StringAlignment.Center
            For Each riga1 In DatiPreRuolo.Rows
                ' Counts records read on this call, including the one written just before the YFIN
                ' stop.
                IndiceCor += 1

                For IndiceNomeCampo As Integer = 1 To 11
                    Try
                    Try
                        Select Case IndiceNomeCampo
                            Case 1
                                ' ToString turns DBNull into an empty string, so a missing nomina
                                ' or mansione still prints. Columns 3 to 11 convert instead and
                                ' throw on DBNull, which leaves the cell empty.
                                DatiStampa(1, riga).Testo = riga1("C_Nomina").ToString
                                allineamento = StringAlignment.Near

                            Case 2
                                DatiStampa(2, riga).Testo = riga1("C_Mansione").ToString
                                allineamento = StringAlignment.Near

                            Case 3
                                ' CDate also throws InvalidCastException on text it cannot parse
                                ' as a date. ToShortDateString then formats with the current
                                ' culture's short date pattern.
                                Dim d As Date = CDate(riga1("DataInizio"))
                                DatiStampa(3, riga).Testo = d.ToShortDateString
                                allineamento = StringAlignment.Center

                            Case 4
                                Dim d As Date = CDate(riga1("DataFine"))
                                DatiStampa(4, riga).Testo = d.ToShortDateString
                                allineamento = StringAlignment.Center

                            Case 5
                                ' Assigning the field Object to the String property converts it
                                ' implicitly. Numbers print unformatted, so 18 prints as "18".
                                DatiStampa(5, riga).Testo = riga1("OrarioSvolto")
                                allineamento = StringAlignment.Center
                            Case 6
                                DatiStampa(6, riga).Testo = riga1("C_scuola")
                                allineamento = StringAlignment.Near

                            Case 7
                                DatiStampa(7, riga).Testo = riga1("Anni")
                                allineamento = StringAlignment.Center

                            Case 8
                                DatiStampa(8, riga).Testo = riga1("Mesi")
                                allineamento = StringAlignment.Center

                            Case 9
                                DatiStampa(9, riga).Testo = riga1("Giorni")
                                allineamento = StringAlignment.Center

                            Case 10
                                ' CBool maps any non-zero number or the text "True" to SI, and 0
                                ' or "False" to N. Other text or DBNull throws
                                ' InvalidCastException, which blanks the cell.
                                If CBool(riga1("PossessoTitolo")) = True Then
                                    DatiStampa(10, riga).Testo = "SI"
                                Else : DatiStampa(10, riga).Testo = "N"
                                End If
                                allineamento = StringAlignment.Center

                            Case 11
                                If CBool(riga1("RagioniStrutturali")) = True Then
                                    DatiStampa(11, riga).Testo = "SI"
                                Else : DatiStampa(11, riga).Testo = "N"
                                End If
                                allineamento = StringAlignment.Center

                        End Select
                    Catch exConv As InvalidCastException
                        ' IndiceNomeCampo indexes the column here because each case writes to the
                        ' grid column of the same number.
                        DatiStampa(IndiceNomeCampo, riga).Testo = ""
                    End Try

                        ' The layout is applied after a blanked value too, so every record row
                        ' keeps all 11 boxes aligned.
                        With DatiStampa(IndiceNomeCampo, riga)
                            .Nome = TitoliTemp(IndiceNomeCampo)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = LargCor(IndiceNomeCampo)
                            .LarghezzaF = LargCor(IndiceNomeCampo)
                            .AllineamentoF = allineamento
                            .PosiX = posIniCor(IndiceNomeCampo)
                            .PosiY = PosY
                        End With
                    Catch ex As Exception
                    End Try


                Next IndiceNomeCampo

                riga += 1
                PosY = PosY + y

                ' As in the salary table, the row is written first and the YFIN check decides only
                ' whether another record is read.
                If PosY > YFIN Then Exit For
            Next riga1

        Catch excep As Exception
            ' Catches failures outside the per-cell handlers, such as a Nothing table. The grid
            ' keeps any rows already filled, and the caller gets False.
            MostraErrore(excep, "", "")
            Return False
        End Try

        ' Returns True both when every record was laid out and when the page filled first.
        ' IndiceCor tells the two apart.
        Return True
    End Function

#End Region
#End Region

End Class
