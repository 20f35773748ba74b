Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Module VBStampaReport
    ''*************************************************************
    ''Ini Stampa  Buonuscita 
    ''*************************************************************
    Friend Function StampaCorpoPensioneBuonuscita(ByVal DatiStampa() As VbStampaFunzioni.TipoDatiStampa, ByRef IndiceCor As Integer, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' Lays out the combined pension, severance (TFS) and TFR page. Only the frames and divider
        ' lines are drawn here, on e.Graphics. The text goes into DatiStampa entries 1 to 116:
        ' text, font, position, width and alignment. Element changes reach the caller because an
        ' array passed ByVal still refers to the same elements. The array must reach index 116. A
        ' shorter one ends in the outer Catch, and the entries filled up to that point keep their
        ' values. Returns True when the whole layout completes, and False when an exception
        ' reaches the outer Catch.
        Dim FontRegular9 As New Font("Arial", 9, FontStyle.Regular)
        ' FontItalic9 is the face the style loop gives every entry, so any entry that does not set
        ' .Font prints in 9-point italic.
        Dim FontItalic9 As New Font("Arial", 9, FontStyle.Italic)
        ' FontBoldItalic9 marks totals: the underscore-filled total labels and most amounts in the
        ' right-hand totals column get it.
        Dim FontBoldItalic9 As New Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

        ' None of these three 12-point fonts is given to an entry, and they are disposed a few
        ' steps below, before any entry could refer to them.
        Dim FontRegular12 As New Font("Arial", 12, FontStyle.Regular)
        Dim FontBold12 As New Font("Arial", 12, FontStyle.Bold)
        Dim FontBoldItalic12 As New Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

        ' Of the 14-point fonts only FontBoldItalic14 survives the Dispose calls that follow. The
        ' Pensione and Buonuscita titles use it.
        Dim FontRegular14 As New Font("Arial", 14, FontStyle.Regular)
        Dim FontItalic14 As New Font("Arial", 14, FontStyle.Italic)
        Dim FontBoldItalic14 As New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
        ' An entry given one of the five fonts disposed here would hold a disposed Font when
        ' printed. New entries must use FontRegular9, FontItalic9, FontBoldItalic9 or
        ' FontBoldItalic14.
        FontRegular12.Dispose()
        FontBold12.Dispose()
        FontBoldItalic12.Dispose()
        FontRegular14.Dispose()
        FontItalic14.Dispose()


        ' Indice serves three loops in turn. It is then reset to zero and becomes the running
        ' entry number. TotIndice is the last valid row index.
        Dim Indice As Integer, AltezzaTesto As Integer
        Dim TotIndice As Integer

        ' The entries keep references to this pen and to the fonts above. They must stay alive
        ' until the entries have been printed.
        Dim PenBrush As Pen = New Pen(Color.Black, 0.05)


        ' All vertical spacing comes from the line height in pixels of the 9-point font. The
        ' larger fonts used by some entries do not change row spacing.
        AltezzaTesto = FontRegular9.Height

        ' Larghezza is the width of both frames and of every full-width divider line, so they all
        ' end at the same right edge.
        Dim Larghezza As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa

        Dim PosF As Point
        ' This starting value is never drawn. PosI is overwritten before the first DrawLine, and
        ' PosI and PosF are then reused for every line on the page.
        Dim PosI As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)

        Dim Testo As String = ""


        Dim PosizioneY() As Integer
        ' IndiceTesto serves twice: it places row 1 fifteen text heights down and fixes TotIndice
        ' at 75 - 15.
        Dim IndiceTesto As Integer = 15

        ' TotIndice is 60, so both arrays span indices 0 to 60. Rows above 60 would throw, and
        ' rows up to 37 are used.
        TotIndice = 75 - IndiceTesto
        ReDim PosizioneY(TotIndice)
        ' The row tops do not include FoglioStampa.PosiYIn, while the first frame's top does. A
        ' nonzero PosiYIn therefore moves the frames but not the rows.
        PosizioneY(1) = AltezzaTesto * IndiceTesto
        ' Integer division drops the half, so an odd height loses a pixel: AltezzaTesto 15 gives
        ' 15 + 7 = 22, not 22.5.
        Dim AltezzaRiga As Integer = AltezzaTesto + AltezzaTesto \ 2
        ' PosizioneX holds no X coordinates. It is extra vertical space added before the row with
        ' the same index, and stays zero wherever nothing is set below.
        Dim PosizioneX() As Integer
        ' ReDim on a new Integer array fills it with zeros, and that is what makes an unset gap
        ' add nothing.
        ReDim PosizioneX(TotIndice)


        ' Gaps go before row 7 (the first amount row), rows 11 and 14 (after the two gross
        ' totals), row 21 (the TFS title) and rows 23, 27, 32 and 37. Lines drawn further down
        ' subtract these gaps, so the two must change together.
        PosizioneX(7) = AltezzaTesto \ 2
        PosizioneX(11) = AltezzaTesto \ 2
        PosizioneX(14) = AltezzaTesto \ 2
        ' The Double result is rounded when stored as Integer, half to even. For 14 this gives 21,
        ' and for 15 it gives 22.5, which becomes 22.
        PosizioneX(21) = AltezzaTesto * 1.5
        PosizioneX(23) = AltezzaTesto \ 2
        PosizioneX(27) = AltezzaTesto \ 2
        PosizioneX(32) = AltezzaTesto \ 2
        PosizioneX(37) = AltezzaTesto \ 2


        ' Each row top is the previous top plus one and a half text heights plus any extra gap
        ' stored in PosizioneX for that row. With AltezzaTesto = 14, AltezzaRiga is 21,
        ' PosizioneY(1) = 210 and PosizioneY(6) = 315. PosizioneY(7) is then 315 + 21 + 7 = 343.
        ' Changing one gap shifts every later row and every line drawn from those rows.
        For Indice = 2 To TotIndice
            ' With AltezzaTesto = 14 the key rows come out as row 20 at 630, row 21 at 672, row 32
            ' at 924 and row 37 at 1036. These numbers are used in the comments below.
            PosizioneY(Indice) = PosizioneY(Indice - 1) + AltezzaRiga + PosizioneX(Indice)
        Next

        ' Column positions and the left end of every full-width line are measured from
        ' LimiteStampaSX, the same PosiXIn that starts both frames.
        Dim LimiteStampaSX As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn
        Dim LimiteStampaDX As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim MargineSuperiore As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        Dim LimiteInferiore As Integer = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore
        Dim Col1 As Integer = LimiteStampaSX
        ' Each column adds a TrasformainCentPollici result to the left edge. The widths below go
        ' through the same call, so positions and widths share one unit. Col2 is the indent of
        ' every row label.
        Dim Col2 As Integer = LimiteStampaSX + TrasformainCentPollici(2)
        ' Col3 holds the date, pension type and calculation text next to their labels, and the
        ' months field on row 5.
        Dim Col3 As Integer = LimiteStampaSX + TrasformainCentPollici(27)
        Dim Col4 As Integer = LimiteStampaSX + TrasformainCentPollici(40)
        ' Col5 and Col6 carry the TFS header fields. Col6 - 21 is also the reference-amount column
        ' of the pension section.
        Dim Col5 As Integer = LimiteStampaSX + TrasformainCentPollici(50)
        Dim Col6 As Integer = LimiteStampaSX + TrasformainCentPollici(100)
        ' Col7 is the left edge of the percentage boxes. Col8 starts the section titles and the
        ' result amounts of the TFS and TFR rows.
        Dim Col7 As Integer = LimiteStampaSX + TrasformainCentPollici(120)
        Dim Col8 As Integer = LimiteStampaSX + TrasformainCentPollici(137)
        ' Col9 - 21 is the final-amount column of the pension section. Col10 + 5 is where both
        ' vertical dividers stand.
        Dim Col9 As Integer = LimiteStampaSX + TrasformainCentPollici(157)
        Dim Col10 As Integer = LimiteStampaSX + TrasformainCentPollici(160)
        ' Col11 - 21 is the right-hand totals column, beyond the dividers.
        Dim Col11 As Integer = LimiteStampaSX + TrasformainCentPollici(190)
        ''stampo Rettangolo 
        Dim PuntoRet1 As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn + AltezzaTesto * 13 - AltezzaTesto \ 2)
        ' TotIndice - 28 is 32, so the first frame is 32 text heights tall, which is 448 when
        ' AltezzaTesto is 14.
        Dim Altezza As Integer = AltezzaTesto * (TotIndice - 28)
        Dim Grand As Size = New Size(Larghezza, Altezza)
        ' RettNew is kept and reused for the second frame, which changes only its Y and Height.
        Dim RettNew As Rectangle = New Rectangle(PuntoRet1, Grand)
        e.Graphics.DrawRectangle(PenBrush, RettNew)
        ' The vertical divider at Col10 + 5 runs from just above row 5 to one and a half text
        ' heights below the top of row 20. It keeps the Col11 totals apart from the Col9 amounts.
        PosI = New Point(Col10 + TrasformainCentPollici(5), PosizioneY(5) - AltezzaTesto \ 3)
        ' The 1.5 multiple is a Double and is rounded half to even when the Point is built. With
        ' AltezzaTesto = 14 the divider ends at 630 + 21 = 651, seven above the second frame's top
        ' at 658.
        PosF = New Point(Col10 + TrasformainCentPollici(5), PosizioneY(20) + AltezzaTesto * 1.5)
        'stampo riga verticale
        e.Graphics.DrawLine(PenBrush, PosI, PosF)
        ' Lifting by a third of a text height keeps the line above the text of row 5.
        PosI.Y = PosizioneY(5) - AltezzaTesto \ 3
        PosF.Y = PosI.Y
        PosI.X = Col1
        ' Col1 equals the frame's X, so Col1 + Larghezza ends on the frame's right border.
        PosF.X = PosI.X + Larghezza
        'stampo linea orizzontale riga dopo importo
        e.Graphics.DrawLine(PenBrush, PosI, PosF)
        ' PosizioneX(6) is zero, so only the lift applies. This line stops at the divider instead
        ' of spanning the full width.
        PosI.Y = PosizioneY(6) - PosizioneX(6) - AltezzaTesto \ 3
        PosF.Y = PosI.Y
        PosI.X = Col1
        ' The line ends at the same X as the vertical divider, so it meets the divider without
        ' crossing into the totals column.
        PosF.X = Col10 + TrasformainCentPollici(5)
        'stampo linea orizzontale riga prima Importi
        e.Graphics.DrawLine(PenBrush, PosI, PosF)
        ' Subtracting the gap gives PosizioneY(10) + AltezzaRiga, which puts the line under row 10
        ' and leaves the half-height gap below it, before row 11.
        PosI.Y = PosizioneY(11) - PosizioneX(11)
        ' With AltezzaTesto = 14 this is 434 - 7 = 427.
        PosF.Y = PosI.Y
        PosI.X = Col1
        PosF.X = PosI.X + Larghezza
        e.Graphics.DrawLine(PenBrush, PosI, PosF)
        ' Same placement under row 13, ahead of the gap before row 14.
        PosI.Y = PosizioneY(14) - PosizioneX(14)
        PosF.Y = PosI.Y
        e.Graphics.DrawLine(PenBrush, PosI, PosF)
        ' The second frame reuses the first frame's X and width. Its top sits one text height
        ' above the row 21 title, and it is 29 text heights tall.
        Altezza = AltezzaTesto * 29
        RettNew.Height = Altezza
        ' With AltezzaTesto = 14 the frame runs from 672 - 14 = 658 down to 658 + 406 = 1064,
        ' which takes in row 37 at 1036.
        RettNew.Y = PosizioneY(21) - AltezzaTesto
        e.Graphics.DrawRectangle(PenBrush, RettNew)

        ' Each gap before rows 23, 27, 32 and 37 is exactly AltezzaTesto \ 2. Subtracting the same
        ' amount puts each line one row step below the previous row top. For row 23 that is 721 -
        ' 7 = 714 when AltezzaTesto is 14.
        PosI.Y = PosizioneY(23) - AltezzaTesto \ 2
        PosF.Y = PosI.Y
        PosI.X = Col1
        PosF.X = PosI.X + Larghezza
        e.Graphics.DrawLine(PenBrush, PosI, PosF)

        ' This line separates the Buonuscita Lorda total on row 26 from the reduction, exemption
        ' and tax rows that start at row 27. It lies at 805 when AltezzaTesto is 14.
        PosI.Y = PosizioneY(27) - AltezzaTesto \ 2
        PosF.Y = PosI.Y
        PosI.X = Col1
        PosF.X = PosI.X + Larghezza
        e.Graphics.DrawLine(PenBrush, PosI, PosF)

        ' This line separates TFS Netto on row 31 from the first TFR row.
        PosI.Y = PosizioneY(32) - AltezzaTesto \ 2
        PosF.Y = PosI.Y
        PosI.X = Col1
        PosF.X = PosI.X + Larghezza
        e.Graphics.DrawLine(PenBrush, PosI, PosF)

        ' This line separates TFR netto on row 36 from the grand net amount on row 37. It lies at
        ' 1029 when AltezzaTesto is 14.
        PosI.Y = PosizioneY(37) - AltezzaTesto \ 2
        PosF.Y = PosI.Y
        PosI.X = Col1
        PosF.X = PosI.X + Larghezza
        e.Graphics.DrawLine(PenBrush, PosI, PosF)


        ' The second divider runs from the line above row 23 to one and a half text heights below
        ' the top of row 36, at the same X as the first divider.
        PosI.Y = PosizioneY(23) - AltezzaTesto \ 2
        ' With AltezzaTesto = 14 the rounded 1.5 heights equal AltezzaRiga, both 21, so the
        ' divider ends at 1029 and meets the line above row 37.
        PosF.Y = PosizioneY(36) + AltezzaTesto * 1.5
        PosI.X = Col10 + TrasformainCentPollici(5)
        PosF.X = PosI.X

        e.Graphics.DrawLine(PenBrush, PosI, PosF)
        Dim DatiStampa1(TotIndice) As VbStampaFunzioni.TipoDatiStampa
        For Indice = 1 To 40

            With DatiStampa1(Indice)
                .Font = FontRegular9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PenBrush
                .PennaTesto = PenBrush
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Center
                .Testo = Indice.ToString
                .PosiX = Col9
                .PosiY = PosizioneY(Indice)
            End With
        Next

        ' Shared defaults are set before the specific blocks below. Each block overrides only some
        ' fields and the rest keep these values, e.g. the "Anni Utili:" label keeps width 20 and
        ' Near alignment. Testo and Nome are not reset. Entry 0 is never touched. A Nothing array
        ' throws here, before any Try, so the exception goes to the caller instead of giving
        ' False.
        For Indice = 1 To DatiStampa.Count - 1
            ' Count on an array is its Length, so every entry from 1 to the last is restyled,
            ' including any entries past those this function fills. With fewer than two elements
            ' the loop does not run.
            With DatiStampa(Indice)
                .Font = FontItalic9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PenBrush
                .PennaTesto = PenBrush
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                ' Boxes are off by default. Each amount, percentage and operator entry turns its
                ' own box on.
                .DisegnaRettangolo = False
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
            End With

        Next


        ' Each block increments before filling, so the first entry used is 1.
        Indice = 0
        ' Riga is the index into PosizioneY. Every entry on one printed row shares the same PosiY.
        Dim Riga As Integer = 1
        Dim Ok As Boolean = True
        ' Each flag stays True when its table already had rows, and Finally leaves such tables
        ' alone.
        Dim ErrBuonuscita As Boolean = True
        Dim ErrTFR As Boolean = True
        Try
            ' An empty Pensione table gets one blank row so that Rows.Item(0) below resolves. Ok =
            ' False marks that row as a placeholder for Finally to remove. Its columns hold only
            ' the table's defaults, so any conversion below that cannot take DBNull ends in the
            ' outer Catch.
            If VbAvvioPensione.DsPensione.Pensione.Rows.Count = 0 Then
                ' The flag drops before the add. If the add fails, the table stays empty and the
                ' Rows.Item(0) read below throws. The outer Catch then returns False, and Finally
                ' still clears the table.
                Ok = False
                Dim dbRow As DtsPensione.PensioneRow
                dbRow = VbAvvioPensione.DsPensione.Pensione.NewPensioneRow()
                VbAvvioPensione.DsPensione.Pensione.AddPensioneRow(dbRow)
            End If
        Catch ex As Exception
            ' An error here is only passed to MostraErrore. The method goes on and reaches the row
            ' read below, which fails if the table is still empty.
            MostraErrore(ex, "Crea Riga Predefinta Pensione - Stampa", "")
        End Try
        Try
            ' Same placeholder rule for the TFS table. ErrBuonuscita = False means the row was
            ' added here and must be removed.
            If VbAvvioPensione.DsResoconti.TFS.Rows.Count = 0 Then
                ' As for Pensione, the flag is set first, so a failed add still leaves Finally to
                ' clear a table that stays empty.
                ErrBuonuscita = False
                Dim dbRow As DtsResoconti.TFSRow
                dbRow = VbAvvioPensione.DsResoconti.TFS.NewTFSRow()
                VbAvvioPensione.DsResoconti.TFS.AddTFSRow(dbRow)
            End If
        Catch ex As Exception
            MostraErrore(ex, "Crea Riga Predefinta TFS - Stampa", "")
        End Try
        Try
            ' Same placeholder rule for the TFR table, tracked by ErrTFR.
            If VbAvvioPensione.DsResoconti.TFR.Rows.Count = 0 Then
                ErrTFR = False
                Dim dbRow As DtsResoconti.TFRRow
                dbRow = VbAvvioPensione.DsResoconti.TFR.NewTFRRow()
                VbAvvioPensione.DsResoconti.TFR.AddTFRRow(dbRow)
            End If
        Catch ex As Exception
            MostraErrore(ex, "Crea Riga Predefinta TFR - Stampa", "")
        End Try
        Try


            Dim DbPensione As DataRow
            ' Only the first row is printed. Any further Pensione rows are ignored.
            DbPensione = VbAvvioPensione.DsPensione.Tables("Pensione").Rows.Item(0)



            ' Each block steps Indice before filling, so the title is entry 1 and the counter
            ' always holds the number of the entry just filled.
            Indice = Indice + 1
            With DatiStampa(Indice)
                ' This .Font applies only to entry 1. The entries after it still carry FontItalic9
                ' from the style loop.
                .Font = FontBoldItalic14
                ' Nome is the entry's own number as text: "1" here, "2" for the next entry, and so
                ' on.
                .Nome = Indice.ToString
                .Testo = "Pensione"
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .DisegnaRettangolo = False
                ' The title box is 30 wide and starts at Col8, above the final-amount column.
                .LarghezzaF = TrasformainCentPollici(30)
                .Larghezza = TrasformainCentPollici(30)
            End With

            Indice = Indice + 1
            ' The first rows set Riga directly. From the column headings on, each new row steps
            ' Riga by one.
            Riga = 2
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Data Pensione:"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .DisegnaRettangolo = False
                .LarghezzaF = TrasformainCentPollici(25)
                .Larghezza = TrasformainCentPollici(25)
            End With
            Indice = Indice + 1
            ' Converting DBNull to Date raises InvalidCastException. ToLongDateString follows the
            ' current culture.
            Dim d As Date = DbPensione("DataPensione")
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = d.ToLongDateString
                .PosiX = Col3
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(70)
                .Larghezza = TrasformainCentPollici(70)
                .AllineamentoF = StringAlignment.Near
            End With

            Indice = Indice + 1
            Riga = 3

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Tipo Pensione"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                ' Labels at Col2 are 25 wide on these header rows and 45 wide on the amount rows
                ' further down.
                .LarghezzaF = TrasformainCentPollici(25)
                .Larghezza = TrasformainCentPollici(25)
                .DisegnaRettangolo = False
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The implicit Object-to-String conversion throws on DBNull. The Tipocalcolo entry
                ' below calls ToString instead, which gives an empty string. An unset pension type
                ' therefore sends the page to the outer Catch, while an unset calculation type
                ' prints blank.
                .Testo = DbPensione("TipoPensione")
                .PosiX = Col3
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(150)
                .Larghezza = TrasformainCentPollici(150)
                .AllineamentoF = StringAlignment.Near
            End With

            Indice = Indice + 1
            Riga = 4

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Tipo Calcolo"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(25)
                .Larghezza = TrasformainCentPollici(25)
                .DisegnaRettangolo = False
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = DbPensione("Tipocalcolo").ToString

                .PosiX = Col3
                .PosiY = PosizioneY(Riga)
                ' The 150 width lets the free text run across most of the frame.
                .LarghezzaF = TrasformainCentPollici(150)
                .Larghezza = TrasformainCentPollici(150)
                .AllineamentoF = StringAlignment.Near
            End With


            Indice = Indice + 1
            ' Row 5 lies just under the first full-width line.
            Riga = 5

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Anni Utili:"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .DisegnaRettangolo = False
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' "###" prints nothing for zero and rounds away fractions, so 0 months or years
                ' leave the field blank and 35.6 prints as 36.
                .Testo = Format(DbPensione("AnniPensione"), "###")
                ' The value box starts 15 past Col2 and is 5 wide, so it overlaps the right part
                ' of the label's default 20-wide box.
                .PosiX = Col2 + TrasformainCentPollici(15)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .AllineamentoF = StringAlignment.Near
            End With


            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Mesi Utili:"
                .PosiX = Col3
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(16)
                .Larghezza = TrasformainCentPollici(16)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("MesiPensione"), "###")
                ' Months use the same 5-wide box shape as years, placed 15 past Col3.
                .PosiX = Col3 + TrasformainCentPollici(15)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .AllineamentoF = StringAlignment.Near
            End With
            ' Row 6 carries the column headings, just under the short line drawn at row 6.
            Riga = Riga + 1
            Indice = Indice + 1
            ''InizioImportiDiRiferimento

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Importi di riferimento"
                ' The heading starts at the reference-amount column, Col6 - 21, and is 40 wide.
                .PosiX = Col6 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(40)
                .Larghezza = TrasformainCentPollici(40)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Near
            End With

            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "perc."
                ' This heading starts 4 left of Col7 and keeps the default width 20. Centred, it
                ' sits over the 11-wide percentage boxes that start at Col7.
                .PosiX = Col7 - TrasformainCentPollici(4)
                .PosiY = PosizioneY(Riga)

                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Center
            End With

            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "importi finali"
                ' Col8 uses argument 137, and the final amounts use 157 - 21 = 136. This centred
                ' 20-wide heading therefore sits over that column.
                .PosiX = Col8

                .PosiY = PosizioneY(Riga)

                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Center
            End With
            ' Row 7 is the first amount row, after the half-height gap.
            Riga = Riga + 1
            Indice = Indice + 1
            With DatiStampa(Indice)

                .Nome = Indice.ToString
                .Testo = "Stip. finale riferito al 1992"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' "#,###.#0" always shows two decimals but no digit before the separator, so 0.5
                ' prints as .50 and 0 as .00. Group and decimal separators follow the current
                ' culture.
                .Testo = Format(DbPensione("StipendioFinaleQuotaA"), "#,###.#0")
                .PosiX = Col6 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                ' Boxes go around each amount and percentage. The row labels stay unboxed.
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' "####.#0" has no group separator, so 80 prints as 80.00 and 0 as .00.
                .Testo = Format(DbPensione("PercentualeQuotaA"), "####.#0")

                .PosiX = Col7
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The final amount is read from the row. This code does not multiply the reference
                ' amount by the percentage.
                .Testo = Format(DbPensione("ImpPensQuotaA"), "#,###.#0")
                ' Amounts in this column share Col9 - 21 and width 20. Change all of them
                ' together.
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            ' Row 8 repeats row 7's three boxes for quota B.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Stip. medio ultimo periodo"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("StipendioMedioQuotaB"), "#,###.#0")
                .PosiX = Col6 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("PercentualeQuotaB"), "####.#0")
                .PosiX = Col7
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("ImpPensQuotaB"), "#,###.#0")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            ' Row 9, the contributory part, uses the same three columns.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Contributivo"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("ImpMontanteContributivo"), "#,###.#0")
                .PosiX = Col6 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("PercentualeContributivo"), "####.#0")
                .PosiX = Col7
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("ImpPensContributivo"), "#,###.#0")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            ' Row 10 holds the first gross total. The line drawn after it leaves the gap before
            ' row 11.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                ' Only this label and the matching total get the bold face. The twelve-times box
                ' between them stays italic.
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = "Totale Lordo Iniziale ______________________________________________________"
                .PosiX = Col2

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(156)
                .Larghezza = TrasformainCentPollici(156)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' This box shows twelve times the value printed in the totals column on the same
                ' row. For 1,500.00 it prints 18,000.00 here.
                .Testo = Format(DbPensione("ImpPensioneTotaleLorda") * 12, "#,###.#0")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                ' This is the same column value as the twelve-times box, unmultiplied, placed in
                ' the totals column.
                .Testo = Format(DbPensione("ImpPensioneTotaleLorda"), "#,###.#0")
                ' Totals share Col11 - 21 and width 20, to the right of the divider at Col10 + 5.
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            ' Row 11 follows the line drawn under row 10.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Aggiunta legge 336/70"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' Base, percentage and amount for the 336/70 addition follow the three-column
                ' pattern of rows 7 to 9.
                .Testo = Format(DbPensione("ImpBaseOrfani"), "#,###.#0")
                .PosiX = Col6 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("PercentualeOrfani"), "####.#0")
                .PosiX = Col7
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("ImpAggiuntaOrfani"), "#,###.#0")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            ' Row 12 holds the deductions, again in the three-column pattern.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Detrazioni"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' "#,###.##" differs from the "#,###.#0" rows: zero prints as an empty string and
                ' whole amounts drop the decimals, e.g. 1500 prints as 1,500.
                .Testo = Format(DbPensione("ImpBaseDetrazioni"), "#,###.##")
                .PosiX = Col6 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' With "####.##" a zero rate prints nothing and 12.5 prints as 12.5.
                .Testo = Format(DbPensione("PercentualeDetrazioni"), "####.##")
                .PosiX = Col7
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(11)
                .Larghezza = TrasformainCentPollici(11)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The deduction amount also uses "#,###.##", so zero leaves its box empty.
                .Testo = Format(DbPensione("ImpDetrazioni"), "#,###.##")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With


            ' Row 13 carries the reduced gross total, which has only the totals-column amount.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = "Totale Lordo _______________________________________________________________________________________________"
                .PosiX = Col2

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(156)
                .Larghezza = TrasformainCentPollici(156)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                ' The value is read as stored. It is not computed here from the rows above.
                .Testo = Format(DbPensione("ImpPensioneTotaleRidotta"), "#,###.#0")
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With


            ' Row 14 comes after the line and the gap. From here to row 19, each row has only a
            ' label and one final amount.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Detrazione Personale"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With


            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' This entry keeps "#,###.#0", so zero prints as .00. The spouse and children
                ' deductions below use "#,###.##" and print nothing for zero.
                .Testo = Format(DbPensione("DetLavDip"), "#,###.#0")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Detrazione Coniuge a carico"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("DetConiuge"), "#,###.##")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Detrazioni figli a carico"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbPensione("DetFigli"), "#,###.##")
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With


            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Detrazioni altri familiari"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' CSng throws on DBNull before AggiornaValoreTesto is called, and it cuts the
                ' amount to Single precision, about seven significant digits. The text then comes
                ' from AggiornaValoreTesto, not from Format.
                AggiornaValoreTesto(CSng(DbPensione("DetAltriFam")), .Testo, 0, -1)
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "IRPEF lorda"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' Gross IRPEF takes the same CSng and AggiornaValoreTesto route.
                AggiornaValoreTesto(CSng(DbPensione("IrpefSuPens")), .Testo, 0, -1)
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "IRPEF Regionale"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' Regional IRPEF takes the same route too.
                AggiornaValoreTesto(CSng(DbPensione("IrpefRegionale")), .Testo, 0, -1)
                .PosiX = Col9 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            ' Row 20 is the last pension row and the last row the first divider reaches.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = "Totale Netto _______________________________________________________________________________________________"
                .PosiX = Col2

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(156)
                .Larghezza = TrasformainCentPollici(156)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                ' The net pension total is read as stored.
                .Testo = Format(DbPensione("ImpPensioneNetta"), "#,###.#0")
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With


            ' Sections start at fixed rows. Pension uses rows 1 to 20, TFS 21 to 31, TFR 32 to 36,
            ' and the grand net amount row 37. An extra pension row would land on the TFS title
            ' unless this start moves too. The lines and frames tied to rows 5, 6, 11, 14, 20, 21,
            ' 23, 27, 32, 36 and 37 must move with it.
            Riga = 21
            Indice = Indice + 1
            ' These columns belong to the TFS and TFR rows. They are declared inside the Try, so
            ' they exist only there.
            Dim Col12 As Integer = LimiteStampaSX + TrasformainCentPollici(55)
            Dim Col13 As Integer = LimiteStampaSX + TrasformainCentPollici(76)
            Dim Col14 As Integer = LimiteStampaSX + TrasformainCentPollici(107)
            Dim Col15 As Integer = LimiteStampaSX + TrasformainCentPollici(125)
            Dim Col16 As Integer = LimiteStampaSX + TrasformainCentPollici(150)
            Dim Col17 As Integer = LimiteStampaSX + TrasformainCentPollici(160)
            Dim DbResocontoTFS As DataRow
            ' If this read fails, entries 1 to 53 hold the pension section and entry 54 is
            ' untouched.
            DbResocontoTFS = VbAvvioPensione.DsResoconti.Tables("TFS").Rows.Item(0)

            With DatiStampa(Indice)
                .Font = FontBoldItalic14
                .Nome = Indice.ToString
                .Testo = "Buonuscita"
                .PosiX = Col8

                ' The title moves up half a text height into the one-and-a-half-height gap before
                ' row 21.
                .PosiY = PosizioneY(Riga) - AltezzaTesto \ 2

                .LarghezzaF = TrasformainCentPollici(30)
                .Larghezza = TrasformainCentPollici(30)
            End With
            ' Row 22 holds the service years of the TFS section.
            Riga = Riga + 1
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Anni Utili:"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)

            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The same "###" rule applies, so zero years print nothing.
                .Testo = Format(DbResocontoTFS("AnniBuonuscita"), "###")
                .PosiX = Col2 + TrasformainCentPollici(15)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .AllineamentoF = StringAlignment.Near
            End With


            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Anni Preruolo:"
                .PosiX = Col3
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(22)
                .Larghezza = TrasformainCentPollici(22)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("AnniPreruoloRiscattati"), "###")
                .PosiX = Col3 + TrasformainCentPollici(22)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .AllineamentoF = StringAlignment.Near
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Anni Ruolo:"

                ' The "Anni Ruolo:" label sits at Col5 + 10, and its value sits 18 further right,
                ' at Col5 + 28.
                .PosiX = Col5 + TrasformainCentPollici(10)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("AnniRuolo"), "###")

                .PosiX = Col5 + TrasformainCentPollici(28)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .AllineamentoF = StringAlignment.Near
            End With


            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Mesi Convenzionali"
                ' The "Mesi Convenzionali" label is 30 wide from Col6, and its value starts at
                ' Col6 + 35.
                .PosiX = Col6
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(30)
                .Larghezza = TrasformainCentPollici(30)
                .AllineamentoF = StringAlignment.Near
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("MesiConvenzionali"), "###")
                .PosiX = Col6 + TrasformainCentPollici(35)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .AllineamentoF = StringAlignment.Near
            End With
            ' Row 23 sits under the line drawn above it.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Stipendio Riferimento"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The reference salary goes to Col13, the operand column of the TFS formula rows.
                .Testo = Format(DbResocontoTFS("StipendioBase"), "#,###.#0")
                .PosiX = Col13

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The factor is text only. StipendioUtile on the right is read from the row, not
                ' derived here from StipendioBase.
                .Testo = "* 0,8 *13/12"

                .PosiX = Col14 - TrasformainCentPollici(9)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The result sits at Col8, the TFS result column, and the same figure opens the
                ' next two rows.
                .Testo = Format(DbResocontoTFS("StipendioUtile"), "#,###.#0")
                .PosiX = Col8

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            ' Row 24 spells out StipendioUtile /12 * AnniRuolo = BuonuscitaAnniRuolo. Every figure
            ' is read from the TFS row.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Quota TFS Ruolo"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("StipendioUtile"), "#,###.#0")
                .PosiX = Col13

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)

                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' No alignment is set, so the Near default from the style loop applies.
                .Testo = "/12 * "

                .PosiX = Col14 - TrasformainCentPollici(9)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(8)
                .Larghezza = TrasformainCentPollici(8)
                .DisegnaRettangolo = True

            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' Years use "###", so zero years leave the box empty.
                .Testo = Format(DbResocontoTFS("AnniRuolo"), "###")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("BuonuscitaAnniRuolo"), "#,###.#0")
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            ' Row 25 repeats the pattern with AnniBuonuscita and ends in BuonuscitaLorda.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Quota TFS"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("StipendioUtile"), "#,###.#0")
                .PosiX = Col13

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "/12 * "

                .PosiX = Col14 - TrasformainCentPollici(9)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(8)
                .Larghezza = TrasformainCentPollici(8)
                .DisegnaRettangolo = True
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString


                .Testo = Format(DbResocontoTFS("AnniBuonuscita"), "###")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(5)
                .Larghezza = TrasformainCentPollici(5)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("BuonuscitaLorda"), "#,###.#0")
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            ' Row 26 shows the gross TFS again, now in the totals column.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = "Buonuscita Lorda____________________________________________________________________________"
                .PosiX = Col2

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(156)
                .Larghezza = TrasformainCentPollici(156)
            End With


            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("BuonuscitaLorda"), "#,###.#0")
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            ' Row 27 sits under the line drawn above it.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Importo Riduzione"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The base shown for the reduction is BuonuscitaAnniRuolo, the role share from row
                ' 24.
                .Testo = Format(DbResocontoTFS("BuonuscitaAnniRuolo"), "#,###.#0")
                .PosiX = Col13
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' "26%" is fixed text. ImportoRiduzione is read as stored and is not computed from
                ' the amount beside it.
                .Testo = "26%"

                ' The rate box starts at Col13 + 21, just past the 20-wide base amount box.
                .PosiX = Col13 + TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(8)
                .Larghezza = TrasformainCentPollici(8)
                .DisegnaRettangolo = True

            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("ImportoRiduzione"), "#,###.#0")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            ' Row 28 shows the exempt amount in the Col14 column.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Importo Esente"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("ImportoEsente"), "#,###.#0")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            ' Row 29 shows the taxable-amount equation.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Imponibile Irpef"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' This row spells out lorda - esente - riduzione = imponibile, but each of the
                ' four figures is read from the TFS row. No arithmetic happens here.
                .Testo = Format(DbResocontoTFS("BuonuscitaLorda"), "#,###.#0")
                .PosiX = Col12
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The operator boxes are 3 wide and keep the default Near alignment.
                .Testo = "-"

                .PosiX = Col13
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(3)
                .Larghezza = TrasformainCentPollici(3)
                .DisegnaRettangolo = True
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("ImportoEsente"), "#,###.#0")
                .PosiX = Col13 + TrasformainCentPollici(4)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "-"

                .PosiX = Col14 - TrasformainCentPollici(5)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(3)
                .Larghezza = TrasformainCentPollici(3)
                .DisegnaRettangolo = True
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("ImportoRiduzione"), "#,###.#0")
                ' Col15 - 18 places the reduction between the second minus at Col14 - 5 and the
                ' equals sign at Col15 + 5.
                .PosiX = Col15 - TrasformainCentPollici(18)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "="

                .PosiX = Col15 + TrasformainCentPollici(5)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(3)
                .Larghezza = TrasformainCentPollici(3)
                .DisegnaRettangolo = True
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFS("ImponibileIrpef"), "#,###.#0")
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            ' Row 30 holds the tax rate, the taxable base and the tax.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "I.R.R.PE.F"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The stored value is printed as a percentage without scaling, so it must already
                ' be in percent. 23 prints as 23.00% and 0.23 as .23%.
                .Testo = Format(DbResocontoTFS("PERCirpefbuon"), "##.#0") & "%"
                .PosiX = Col13 + TrasformainCentPollici(5)
                .PosiY = PosizioneY(Riga)

                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The base beside the rate is the taxable amount from row 29.
                .Testo = Format(DbResocontoTFS("ImponibileIrpef"), "#,###.#0")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                ' The trailing "-" is text only. The amount itself is not negated.
                .Testo = Format(DbResocontoTFS("ImportoIrpefBuon"), "#,###.#0") & "-"
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            ' Row 31 holds the net TFS.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = "TFS Netto _________________________________________________________________________________________________________________"
                .PosiX = Col2

                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(156)
                .Larghezza = TrasformainCentPollici(156)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                ' ImportoNettoBuon is read as stored, not computed as gross minus tax.
                .Testo = Format(DbResocontoTFS("ImportoNettoBuon"), "#,###.#0")
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With


            ' Setting 31 and then adding one puts the first TFR row at 32, just below the line
            ' drawn above row 32.
            Riga = 31
            Dim DbResocontoTFR As DataRow
            ' If this read fails, entries 1 to 98 are already filled.
            DbResocontoTFR = VbAvvioPensione.DsResoconti.Tables("TFR").Rows.Item(0)
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Quota Accantonamento"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The yearly accrual share goes to Col12. The interest share shares this row at
                ' Col8.
                .Testo = Format(DbResocontoTFR("QuotaAnnoTotale"), "#,###.#0")
                .PosiX = Col12
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Quota Interesse"
                ' The "Quota Interesse" label is 30 wide and starts at Col14.
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(30)
                .Larghezza = TrasformainCentPollici(30)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFR("QuotaInteresseTotale"), "#,###.#0")
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            ' Row 33 holds the gross TFR. Its label keeps the default FontItalic9, while its
            ' amount is bold.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "TFR Lordo _____________________________________________________________________________________________________________________"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(156)
                .Larghezza = TrasformainCentPollici(156)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFR("ImportoTFRlordo"), "#,###.#0")
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            ' Row 34 holds the rate, base and tax on the yearly share.
            Riga = Riga + 1
            Indice = Indice + 1


            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Tasse Accantonamento"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' PercSuQuotaAnno is printed as stored in percent, like PERCirpefbuon: 23 prints
                ' as 23.00%.
                .Testo = Format(DbResocontoTFR("PercSuQuotaAnno"), "##.#0") & "%"
                .PosiX = Col13 + TrasformainCentPollici(5)
                .PosiY = PosizioneY(Riga)

                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The base is the same QuotaAnnoTotale shown on row 32.
                .Testo = Format(DbResocontoTFR("QuotaAnnoTotale"), "#,###.#0")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFR("IrpefSuQuotaAnno"), "#,###.#0")
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            ' Row 35 repeats the three boxes for the interest share.
            Riga = Riga + 1
            Indice = Indice + 1

            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Tasse su Interesse"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The rate is fixed text with a comma decimal whatever the culture.
                ' IrpefSuQuotaInteresse is read from the row, not computed from this rate.
                .Testo = " 11,00% "
                .PosiX = Col13 + TrasformainCentPollici(5)
                .PosiY = PosizioneY(Riga)

                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                ' The base is the interest total shown on row 32.
                .Testo = Format(DbResocontoTFR("QuotaInteresseTotale"), "#,###.#0")
                .PosiX = Col14
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFR("IrpefSuQuotaInteresse"), "#,###.#0")
                .PosiX = Col8
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            ' Row 36 is the last TFR row and the last row the second divider reaches.
            Riga = Riga + 1
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "TFR netto"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(45)
                .Larghezza = TrasformainCentPollici(45)
            End With
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                .Testo = Format(DbResocontoTFR("ImportoTFRNetto"), "#,###.#0")
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With


            ' The grand total goes on row 37, below the full-width line drawn above that row.
            Riga = 37
            ' This label is 160 wide, unlike the 156 of the other total labels, and it keeps the
            ' italic default font.
            Indice = Indice + 1
            With DatiStampa(Indice)
                .Nome = Indice.ToString
                .Testo = "Importo Netto____________________________________________________________________________________________________"
                .PosiX = Col2
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(160)
                .Larghezza = TrasformainCentPollici(160)
            End With

            Indice = Indice + 1
            With DatiStampa(Indice)
                .Font = FontBoldItalic9
                .Nome = Indice.ToString
                ' The inner Try covers only the text. Position, size and box are set whatever
                ' happens inside it.
                Try
                    ' TFS_TFR gets no placeholder row. If the table is empty or the column is
                    ' missing, the error is shown and the layout goes on. .Testo then keeps
                    ' whatever this entry held before the call, because the style loop does not
                    ' reset it.
                    .Testo = Format(VbAvvioPensione.DsResoconti.TFS_TFR.Rows.Item(0)("ImportoTotaleTFS_TFR_Netto"), "#,###.#0")
                Catch ex As Exception
                    ' Reporting the error here instead of letting it reach the outer Catch keeps
                    ' the result True when only this figure fails.
                    MostraErrore(ex, "Impoto", "")
                End Try
                .PosiX = Col11 - TrasformainCentPollici(21)
                .PosiY = PosizioneY(Riga)
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

        Catch ex As Exception
            ' Everything not caught above lands here: a missing table, DBNull in a converted
            ' column, or DatiStampa too short. The entries already filled keep their values.
            MostraErrore(ex, "Stampa Corpo Pensione_Buonuscita", "")
            ' Exit Function leaves before the final True assignment. The False set here is what
            ' the caller receives once Finally has run.
            StampaCorpoPensioneBuonuscita = False
            Exit Function
        Finally
            ' Finally runs after success and also after the Exit Function in the Catch, so
            ' placeholder rows never outlive this call. A flag is False only when its table was
            ' empty, so clearing the whole table removes just the added row.
            If Ok = False Then
                VbAvvioPensione.DsPensione.Pensione.Clear()
            End If
            If ErrBuonuscita = False Then
                ' Rows.Clear here and Clear on the other tables both empty the whole table.
                VbAvvioPensione.DsResoconti.TFS.Rows.Clear()
            End If
            If ErrTFR = False Then
                VbAvvioPensione.DsResoconti.TFR.Clear()
            End If
        End Try
        ' True is set after Finally has removed any placeholder rows, and only when the outer
        ' Catch did not run.
        StampaCorpoPensioneBuonuscita = True
    End Function
    ''*************************************************************
    ''Fine Stampa  Buonuscita
    ''*************************************************************

End Module
