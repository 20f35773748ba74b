' Builds the page layout for a pension "useful service data" section by filling a caller-supplied
' array of print entries with text, fonts, box sizes and page coordinates; nothing is drawn here.
' Entry 1 onward is first reset to common defaults, then each entry is overwritten in a fixed
' top-to-bottom order using a running index and a running vertical position. Values come from
' three sources: the single DataRow of totals, the per-service rows of the DataTable filtered by
' service code, and DatiAnagrafe.C_Pensione_CalcoliDatiUtili for the combined-service line. The
' last entry used is handed back through IndiceCor so the caller can continue filling after it.
Partial Public Class ClsStampaCorpoReporter

    Friend Function StampaCorpoDatiUtiliPensione(ByVal DatiStampa() As VbStampaFunzioni.TipoDatiStampa, ByVal TabellaDatiPensione As DataTable _
                                           , ByVal RigaDatiUtiliPensione As DataRow _
                                           , ByRef IndiceCor As Integer) As Boolean

        ' Row step for the whole section; every vertical move below is a multiple of this value,
        ' so changing it scales all the gaps together.
        Dim Altezza As Integer = Altezza9
        Dim Indice As Integer
        Dim BaseAreaStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        ' Slots 0 to 19 exist but only 1 to 18 are filled. Slots 1 to 14 line up with the
        ' CodiceDato values queried in the service loop below, and 15 to 18 label the fixed total
        ' rows, so the text order here must match those codes.
        Dim NoteCalcoli(19) As String
        Dim PosizioneXIni As Integer
        Dim PosizioneX1 As Integer
        Dim PosizioneXFIn As Integer
        Dim PosizioneYFin As Integer
        Dim PosizioneX2 As Integer
        Dim PosizioneX3 As Integer
        Dim PosizioneX4 As Integer
        Dim PosizioneX5 As Integer
        Dim PosizioneY As Integer
        Dim PuntoIniziale As Point

        ' Top-left corner of the printable area. All X columns and the starting Y are offsets from
        ' this point.
        PuntoIniziale = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        PosizioneXFIn = VbStampaFunzioni.FoglioStampa.PosiXFIn
        PosizioneYFin = VbStampaFunzioni.FoglioStampa.PosiYFin
        PosizioneXIni = PuntoIniziale.X
        ' Column plan, with each offset passed through TrasformainCentPollici: X1 (+15) is the
        ' label column, X5 (+105) the right-hand summary block, and X2, X3, X4 (+135, +145, +155)
        ' the year, month and day columns. These three are 10 apart, which matches the default
        ' entry width of 10 set in the loop below.
        PosizioneX1 = PosizioneXIni + VBGenerali.TrasformainCentPollici(15)
        PosizioneX5 = PosizioneXIni + VBGenerali.TrasformainCentPollici(105)
        PosizioneX2 = PosizioneXIni + VBGenerali.TrasformainCentPollici(135)
        PosizioneX3 = PosizioneXIni + VBGenerali.TrasformainCentPollici(145)
        PosizioneX4 = PosizioneXIni + VBGenerali.TrasformainCentPollici(155)

        NoteCalcoli(1) = "Servizio di ruolo (dalla data di immissione economica)"
        NoteCalcoli(2) = "Servizio non di ruolo in conto entrata tesoro"
        NoteCalcoli(3) = "Servizio riunito o riunibile"
        NoteCalcoli(4) = "Servizio ricongiungibile per iscrizione INPDAP"
        NoteCalcoli(5) = "Servizio non di ruolo riscattato e/o computato"
        NoteCalcoli(6) = "Servizio non di ruolo riscattabile e/o computabile"
        NoteCalcoli(7) = "Periodi ricongiunti ai sensi della legge 29/70 e 45/90"
        NoteCalcoli(8) = "Durata legale corso studi"
        NoteCalcoli(9) = "Servizio militare"
        NoteCalcoli(10) = "Supervalutazioni precedenti il 31/12/92"
        NoteCalcoli(11) = "Supervalutazioni tra il 01/01/93 ed il 31/12/1995"
        NoteCalcoli(12) = "Supervalutazioni tra il 01/01/96 ed il 31/12/1997"
        NoteCalcoli(13) = "Supervalutazioni tra il 01/01/1998  ed il 31/12/2011"
        NoteCalcoli(14) = "Supervalut. dopo 31/12/2011 "
        NoteCalcoli(15) = "Totale Utile al data di Pensionamento: Pensione"
        NoteCalcoli(16) = "Totale Utile al data di Pensionamento: Buonuscita"
        NoteCalcoli(17) = "Totalizzazione - Cumulo"
        NoteCalcoli(18) = "Servizi con Cumulo - data Termine Lavoro:  Pensione "

        ' Resets every entry from 1 to the last element, including any beyond those positioned
        ' later, to black 9-point text in a drawn, unfilled, right-aligned box 10 wide with a text
        ' area of 9. Entry 0 is never touched. Later blocks override only the properties they need
        ' and inherit the rest from here.
        For Indice = 1 To DatiStampa.Count - 1
            With DatiStampa(Indice)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = VBGenerali.TrasformainCentPollici(10)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(9)
                .AllineamentoF = StringAlignment.Far
                ' Default text is the entry's own index. Any entry that the layout below does not
                ' overwrite therefore keeps that number as its text.
                .Testo = Indice.ToString
            End With
        Next
        ' Starting Y. Adding up the later steps in row heights: line +3, header +6, first service
        ' +8, last service code 14 at +23, totals at +25 and +26, combined rows at +28 and +30,
        ' second line +33, percentage header +36, Fine 92 to Fine 2011 at +39 to +42, third line
        ' +46, pension dates +48, closing line +50, before rounding.
        PosizioneY = PuntoIniziale.Y + VBGenerali.TrasformainCentPollici(50)
        Indice = 1
        ' Layout starts again at entry 1 and ends at entry 117. The array therefore needs an upper
        ' bound of at least 117, or a later assignment runs past its end.
        With DatiStampa(Indice)
            .Nome = "DataPensione"
            .Testo = "Data Pensione"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(90)
            .Larghezza = VBGenerali.TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
            .Font = Font9I
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "DataPensione"
            ' The cell value is assigned straight to Testo without ToString, unlike most later
            ' value cells.
            .Testo = RigaDatiUtiliPensione.Item("DataPensione")
            .PosiX = PosizioneX2
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
            .AllineamentoF = StringAlignment.Center
        End With
        ' Leaves three row heights between the date line and the separator.
        PosizioneY = PosizioneY + 3 * Altezza

        Indice = Indice + 1
        With DatiStampa(Indice)
            ' Full-width separator spanning BaseAreaStampa with empty text, starting at the left
            ' margin instead of X1.
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosizioneXIni
            .PosiY = PosizioneY
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            ' A ratio of -1 sets these separator entries apart from the text cells, which all use
            ' 1.
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        ' Two increments in a row mean the entry between this separator and the header gets no
        ' layout of its own and keeps only the defaults from the opening loop. The same pattern
        ' follows the second separator.
        Indice = Indice + 1
        PosizioneY = PosizioneY + 3 * Altezza
        Indice = Indice + 1
        ' Column header row for entries 5 to 8. It has no boxes, so only the captions "Tipo
        ' servizi", AA, MM and GG appear above the value columns.
        With DatiStampa(Indice)
            .Nome = "TipoServizi"
            .Testo = "Tipo servizi"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(90)
            .Larghezza = VBGenerali.TrasformainCentPollici(90)
            .DisegnaRettangolo = False
            .ColoraRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoAnno"
            .Testo = "AA"
            .PosiX = PosizioneX2
            .PosiY = PosizioneY
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoMese"
            .Testo = "MM"
            .PosiX = PosizioneX3
            .PosiY = PosizioneY
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoGiorni"
            .Testo = "GG"
            .PosiX = PosizioneX4
            .PosiY = PosizioneY
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With
        ' The first service row sits two row heights under the header. Later service rows are
        ' stepped by the loop below.
        PosizioneY = PosizioneY + 2 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            ' This name is built from the array index, which gives 9, and not from the service
            ' code. The loop rows below use the code instead, so names are not consistent across
            ' rows.
            .Nome = "ServiziRuolo" & Indice.ToString
            .Testo = NoteCalcoli(1)
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(90)
            .Larghezza = VBGenerali.TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoAnno" & Indice.ToString
            ' The values for this row come from the totals row and not from the per-service table.
            ' Their cells inherit width 10, text width 9 and right alignment from the defaults,
            ' and this row keeps the non-italic Font9, unlike the rows in the loop.
            .Testo = RigaDatiUtiliPensione.Item("AnniRuoloPensione")
            .PosiX = PosizioneX2
            .PosiY = PosizioneY
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoMese" & Indice.ToString
            .Testo = RigaDatiUtiliPensione.Item("MesiRuoloPensione")
            .PosiX = PosizioneX3
            .PosiY = PosizioneY
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoGiorni" & Indice.ToString
            .Testo = RigaDatiUtiliPensione.Item("GiorniRuoloPensione")
            .PosiX = PosizioneX4
            .PosiY = PosizioneY
        End With

        Dim IndiceTipoServizio As Integer
        Dim AnniRiga As Integer
        Dim MesiRiga As Integer
        Dim GiorniRiga As Integer
        Dim DatiTabella() As DataRow

        ' Each service code from 2 to 14 produces four entries: label, years, months, days. The 13
        ' codes fill entries 13 to 64, in the same order as the label slots in NoteCalcoli.
        For IndiceTipoServizio = 2 To 14
            Select Case IndiceTipoServizio
                ' Codes 3, 7, 10 and 14 open a new group with an extra half row of gap. The result
                ' is a Double stored back into an Integer, so it is rounded: with Y at 100 and a
                ' row height of 15, 100 + 22.5 = 122.5 becomes 122, because VB rounds halves to
                ' even.
                Case 3, 7, 10, 14 'Salto di 2 linee
                    PosizioneY = PosizioneY + 1.5 * Altezza
                Case Else
                    PosizioneY = PosizioneY + Altezza
            End Select
            ' The counters are reset on every pass so that a code with no matching row prints
            ' blanks instead of the previous code's figures.
            AnniRiga = 0
            MesiRiga = 0
            GiorniRiga = 0
            ' Filters rows that are valid for pension and match this code. The code is written as
            ' a quoted string literal, for example CodiceDato = '5'. If several rows match, only
            ' the first is read.
            DatiTabella = TabellaDatiPensione.Select("ValidoPensione = 'True'  and CodiceDato ='" & IndiceTipoServizio & "'")
            If DatiTabella.Length > 0 Then
                ' Each field is read in its own Try, so a cell that cannot convert to Integer,
                ' such as a DBNull, zeroes only that field and leaves the other two intact.
                Try
                    AnniRiga = DatiTabella(0).Item("Anni")
                Catch ex As Exception
                    AnniRiga = 0
                End Try
                Try
                    MesiRiga = DatiTabella(0).Item("Mesi")
                Catch ex As Exception
                    MesiRiga = 0
                End Try
                Try
                    GiorniRiga = DatiTabella(0).Item("Giorni")
                Catch ex As Exception
                    GiorniRiga = 0
                End Try
            End If
            Indice = Indice + 1
            With DatiStampa(Indice)
                ' From here the names carry the service code, for example ServiziRuolo5 and
                ' TipoAnno5, instead of the array index.
                .Nome = "ServiziRuolo" & IndiceTipoServizio.ToString
                .Testo = NoteCalcoli(IndiceTipoServizio)
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .LarghezzaF = VBGenerali.TrasformainCentPollici(90)
                .Larghezza = VBGenerali.TrasformainCentPollici(90)
                .AllineamentoF = StringAlignment.Near
                .Font = Font9I
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "TipoAnno" & IndiceTipoServizio.ToString
                ' Only a positive count is printed. Zero, whether real or from a failed read, and
                ' any negative value leave the cell empty. The same rule applies to months and
                ' days.
                If AnniRiga > 0 Then
                    .Testo = AnniRiga.ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosizioneX2
                .PosiY = PosizioneY
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "TipoMese" & IndiceTipoServizio.ToString
                If MesiRiga > 0 Then
                    .Testo = MesiRiga.ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "TipoGiorni" & IndiceTipoServizio.ToString
                If GiorniRiga > 0 Then
                    .Testo = GiorniRiga.ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosizioneX4
                .PosiY = PosizioneY
            End With
        Next
        ' One more row height separates the last service group from the totals, on top of the
        ' normal step the next loop adds.
        PosizioneY = PosizioneY + Altezza

        ' The Select copies the one in the loop above, but none of its listed codes fall in 15 to
        ' 16, so both total rows are always stepped by exactly one row height.
        For IndiceTipoServizio = 15 To 16
            Select Case IndiceTipoServizio
                Case 3, 7, 10, 14 'Salto di 2 linee
                    PosizioneY = PosizioneY + 2 * Altezza
                Case Else
                    PosizioneY = PosizioneY + Altezza
            End Select
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "ServiziRuolo" & IndiceTipoServizio.ToString
                .Testo = NoteCalcoli(IndiceTipoServizio)
                ' The total labels are indented 10 and narrowed to 80 so that they still end at X1
                ' + 90, the same right edge as the service labels.
                .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(10)
                .PosiY = PosizioneY
                .LarghezzaF = VBGenerali.TrasformainCentPollici(80)
                .Larghezza = VBGenerali.TrasformainCentPollici(80)
                .AllineamentoF = StringAlignment.Near
                .Font = Font9I
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "TipoAnno" & IndiceTipoServizio.ToString
                If IndiceTipoServizio = 15 Then
                    ' Code 15 takes the pension totals and code 16 the severance totals. Here
                    ' ToString is used with no blanking, so a zero prints as 0, and a DBNull
                    ' prints as an empty string.
                    .Testo = RigaDatiUtiliPensione.Item("AnniTotaliPensione").ToString
                Else
                    .Testo = RigaDatiUtiliPensione.Item("AnniTotaliBuonuscita").ToString
                End If
                .PosiX = PosizioneX2
                .PosiY = PosizioneY
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "TipoMese" & IndiceTipoServizio.ToString
                If IndiceTipoServizio = 15 Then
                    .Testo = RigaDatiUtiliPensione.Item("MesiTotaliPensione").ToString
                Else
                    .Testo = RigaDatiUtiliPensione.Item("MesiTotaliBuonuscita").ToString
                End If
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = "TipoGiorni" & IndiceTipoServizio.ToString
                If IndiceTipoServizio = 15 Then
                    .Testo = RigaDatiUtiliPensione.Item("GiorniTotaliPensione").ToString
                Else
                    .Testo = RigaDatiUtiliPensione.Item("GiorniTotaliBuonuscita").ToString
                End If
                .PosiX = PosizioneX4
                .PosiY = PosizioneY
            End With
        Next

        ' The combined-service row starts two row heights below the totals.
        PosizioneY = PosizioneY + 2 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            ' As in the first service row, the names in this block use the array index, which
            ' gives ServiziRuolo73 to TipoGiorni76.
            .Nome = "ServiziRuolo" & Indice.ToString
            .Testo = NoteCalcoli(17)
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(90)
            .Larghezza = VBGenerali.TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
            .Font = Font9I
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoAnno" & Indice.ToString
            ' Each figure is read twice, once to test it and once to print it. Zero is shown as an
            ' empty cell, like the service rows and unlike the totals.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili(15, True) <> 0 Then
                .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili(15, True).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosizioneX2
            .PosiY = PosizioneY
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoMese" & Indice.ToString
            ' The months and days come from the Mesi and Giorni members of the same object, each
            ' with the arguments 15 and True.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True) <> 0 Then
                .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosizioneX3
            .PosiY = PosizioneY
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoGiorni" & Indice.ToString
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True) <> 0 Then
                .Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosizioneX4
            .PosiY = PosizioneY
        End With

        ' The label of this second totals line is indented to X1 + 10 like the totals rows, and
        ' its values come from the ConCumulo columns of the totals row.
        PosizioneY = PosizioneY + 2 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "ServiziRuolo" & Indice.ToString
            .Testo = NoteCalcoli(18)
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(10)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(80)
            .Larghezza = VBGenerali.TrasformainCentPollici(80)
            .AllineamentoF = StringAlignment.Near
            .Font = Font9I
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoAnno" & Indice.ToString
            ' Printed with ToString and no zero check, so 0 appears as 0.
            .Testo = RigaDatiUtiliPensione.Item("AnniTotaliPensioneConCumulo").ToString
            .PosiX = PosizioneX2
            .PosiY = PosizioneY
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoMese" & Indice.ToString
            .Testo = RigaDatiUtiliPensione.Item("MesiTotaliPensioneConCumulo").ToString
            .PosiX = PosizioneX3
            .PosiY = PosizioneY
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoGiorni" & Indice.ToString
            .Testo = RigaDatiUtiliPensione.Item("GiorniTotaliPensioneConCumulo").ToString
            .PosiX = PosizioneX4
            .PosiY = PosizioneY
        End With
        ' The second separator closes the service block at entry 81. The entry after it, 82, keeps
        ' its defaults as described above.
        PosizioneY = PosizioneY + 3 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosizioneXIni
            .PosiY = PosizioneY
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        ' Skipping one index here mirrors the pair of increments after the first separator.
        Indice = Indice + 1
        PosizioneY = PosizioneY + 3 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            ' The header text is the literal PercentualiPensione, which is printed exactly as
            ' written.
            .Nome = "Percentuali"
            .Testo = "PercentualiPensione"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(70)
            .Larghezza = VBGenerali.TrasformainCentPollici(70)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        ' The percentage block moves by half-row steps. Each step rounds to an Integer in the same
        ' way as the group gaps in the service loop.
        PosizioneY = PosizioneY + 1.5 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "AnniP"
            .Testo = "AA"
            ' The AA, MM and Perc sub-headers at X1 + 35, + 45 and + 55 fix the three columns that
            ' the four cut-off rows below reuse, so their offsets must stay in step.
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(35)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "MesiP"
            .Testo = "MM"
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(45)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PercP"
            .Testo = "Perc"
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(55)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
            .Larghezza = VBGenerali.TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' Rows for Fine 92, 95, 97 and 2011 follow, one row height apart. Each also carries a pair
        ' of entries in the right-hand block at X5 on the same Y.
        PosizioneY = PosizioneY + 1.5 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Fine92"
            .Testo = "Fine 92"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Anni92"
            ' The box is 10 wide but the text area only 8, and the text is right-aligned, so the
            ' digits sit inside the right part of the box.
            .Testo = RigaDatiUtiliPensione.Item("Fine92Anni").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(35)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Mesi92"
            .Testo = RigaDatiUtiliPensione.Item("Fine92Mesi").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(45)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PercP92"
            ' The point in ##.##0 is the culture's decimal separator, and the 0 in the third
            ' decimal place forces three decimals. With a point as separator, 12.5 is printed as
            ' 12.500.
            .Testo = Format(RigaDatiUtiliPensione.Item("Fine92Perc"), "##.##0")
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(55)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
            .Larghezza = VBGenerali.TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' Right-hand summary pairs start here: the label is 38 wide at X5, and the value starts at
        ' X5 + 43, leaving a gap of 5. The left block ends at X1 + 70 (offset 85), so it stays
        ' clear of X5 (offset 105).
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtiTipoPensione"
            .Testo = "Tipo calcolo Pensione"
            .PosiX = PosizioneX5
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(38)
            .Larghezza = VBGenerali.TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "TipoPensione"
            ' The calculation type is shown centred in a box 20 wide.
            .Testo = RigaDatiUtiliPensione.Item("TipoCalcoloPensione").ToString
            .PosiX = PosizioneX5 + VBGenerali.TrasformainCentPollici(43)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
            .Larghezza = VBGenerali.TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        PosizioneY = PosizioneY + Altezza

        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Fine95"
            .Testo = "Fine 95"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Anni95"
            .Testo = RigaDatiUtiliPensione.Item("Fine95Anni").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(35)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Mesi95"
            .Testo = RigaDatiUtiliPensione.Item("Fine95Mesi").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(45)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PercP95"
            .Testo = Format(RigaDatiUtiliPensione.Item("Fine95Perc"), "##.##0")
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(55)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
            .Larghezza = VBGenerali.TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With


        ' On the Fine 95 row the right block shows age at year end as two boxes 10 wide, years at
        ' X5 + 43 and months at X5 + 53, which together cover the same span as the single box 20
        ' wide on the other rows.
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtiEta"
            .Testo = "Età (fine anno) A/M"
            .PosiX = PosizioneX5
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(38)
            .Larghezza = VBGenerali.TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtaAnni"
            ' Both age parts use ToString, so an empty cell value prints as an empty box.
            .Testo = RigaDatiUtiliPensione.Item("EtaAnniFineAnnoPensione").ToString
            .PosiX = PosizioneX5 + VBGenerali.TrasformainCentPollici(43)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtaMesi"
            .Testo = RigaDatiUtiliPensione.Item("EtaMesiFineAnnoPensione").ToString
            .PosiX = PosizioneX5 + VBGenerali.TrasformainCentPollici(53)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With


        ' The Fine 97 row pairs with the contributory percentage on the right.
        PosizioneY = PosizioneY + Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Fine97"
            .Testo = "Fine 97"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Anni97"
            .Testo = RigaDatiUtiliPensione.Item("Fine97Anni").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(35)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Mesi97"
            .Testo = RigaDatiUtiliPensione.Item("Fine97Mesi").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(45)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PercP97"
            .Testo = Format(RigaDatiUtiliPensione.Item("Fine97Perc"), "##.##0")
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(55)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
            .Larghezza = VBGenerali.TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center

        End With

        ' The label for the contributory percentage shares the Fine 97 row's Y.
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtiPerCont"
            .Testo = "Percentuale Contributivo"
            .PosiX = PosizioneX5
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(38)
            .Larghezza = VBGenerali.TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PercCont"
            ' Uses the same three-decimal format as the cut-off percentages, but right-aligned
            ' instead of centred.
            .Testo = Format(RigaDatiUtiliPensione.Item("PercentualeContributivo"), "##.##0")
            .PosiX = PosizioneX5 + VBGenerali.TrasformainCentPollici(43)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
            .Larghezza = VBGenerali.TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far

        End With
        ' The Fine 2011 row is the last cut-off row and pairs with the severance years on the
        ' right.
        PosizioneY = PosizioneY + Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Eti2011"
            .Testo = "Fine 2011"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Anni2011"
            .Testo = RigaDatiUtiliPensione.Item("Fine2011Anni").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(35)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Mesi11"
            .Testo = RigaDatiUtiliPensione.Item("Fine2011Mesi").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(45)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PercP11"
            .Testo = Format(RigaDatiUtiliPensione.Item("Fine2011Perc"), "##.##0")
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(55)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
            .Larghezza = VBGenerali.TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        ' The severance years value is right-aligned in a box 20 wide at X5 + 43.
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtiBuonuscita"
            .Testo = "Buonuscita anni utili"
            .PosiX = PosizioneX5
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(38)
            .Larghezza = VBGenerali.TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "AnniBuonuscita"
            .Testo = RigaDatiUtiliPensione.Item("AnniUtiliBuonuscita").ToString
            .PosiX = PosizioneX5 + VBGenerali.TrasformainCentPollici(43)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
            .Larghezza = VBGenerali.TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        ' A wider gap of four row heights comes before the third separator, entry 112.
        PosizioneY = PosizioneY + 4 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosizioneXIni
            .PosiY = PosizioneY
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        ' IndiceCor is set to the third separator here, but it is assigned again at the end, so
        ' only the final value reaches the caller.
        IndiceCor = Indice
        PosizioneY = PosizioneY + 2 * Altezza
        Indice = Indice + 1
        ' The early-pension and old-age dates share one row: the left pair is at X1 and X1 + 40,
        ' the right pair at X5 and X5 + 43.
        With DatiStampa(Indice)
            .Nome = "EtiPensioneAnticipata"
            .Testo = "Pensione Anticipata"
            .PosiX = PosizioneX1
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(35)
            .Larghezza = VBGenerali.TrasformainCentPollici(35)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PensioneAnticipata"
            ' The date column is printed with ToString, so its text follows the value's own string
            ' form, and an empty cell gives an empty box.
            .Testo = RigaDatiUtiliPensione.Item("DataPensioneAnzianita").ToString
            .PosiX = PosizioneX1 + VBGenerali.TrasformainCentPollici(40)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
            .Larghezza = VBGenerali.TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "EtiPensioneVecchiaia"
            .Testo = "Pensione Vecchiaia"
            .PosiX = PosizioneX5
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(38)
            .Larghezza = VBGenerali.TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "PensioneVecchiaia"
            .Testo = RigaDatiUtiliPensione.Item("DataPensioneVecchiaia").ToString
            .PosiX = PosizioneX5 + VBGenerali.TrasformainCentPollici(43)
            .PosiY = PosizioneY
            .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
            .Larghezza = VBGenerali.TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' The closing separator, entry 117, ends the section two row heights below the dates.
        PosizioneY = PosizioneY + 2 * Altezza
        Indice = Indice + 1
        With DatiStampa(Indice)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosizioneXIni
            .PosiY = PosizioneY
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        ' Hands back 117, the last entry filled, so the caller can start from the next one. Every
        ' normal path returns True. A missing column in the totals row, read outside the Try
        ' blocks, raises out of the method instead.
        IndiceCor = Indice
        Return True

    End Function

End Class
