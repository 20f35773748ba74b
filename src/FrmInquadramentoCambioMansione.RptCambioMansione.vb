' Builds the printed layout of a sheet about a change of mansione by filling an array of
' VbStampaFunzioni.TipoDatiStampa entries with text, position, size, font and border settings;
' nothing is drawn here. Captions are fixed strings and the values are copied from the Text of the
' form's own controls, so the form must already show its results when the method is called. A
' first loop gives every entry from index 1 onward a set of defaults. A fixed sequence of blocks
' then fills entries 1 to 103 from top to bottom, moving a running vertical coordinate, Altezza,
' down by multiples of the font height. Horizontal positions are offsets from FoglioStampa's left
' margin, converted through VBGenerali.TrasformainCentPollici.
Partial Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every path that finishes returns True, so failure shows up only as an exception. For
    ''' example, an IndexOutOfRangeException is raised when DatiStampa has fewer than 104 elements,
    ''' because the blocks write indices 1 through 103. The array is passed ByVal but is still the
    ''' caller's array object, and each With works on the element in place, so the caller sees every
    ''' setting after return.
    ''' </summary>
    Friend Function RptCambioMansione(ByVal DatiStampa() As VbStampaFunzioni.TipoDatiStampa) As Boolean
        ' The fonts and the pen are created once per call, and the same instances are shared by
        ' many entries. The regular font is the body default; ElencoFontOriginale is the bold font
        ' given to section headings and to the change-date row.
        Dim ElencoFont As New Font("Arial", 9, FontStyle.Regular)
        Dim ElencoFontOriginale As New Font("Arial", 9, FontStyle.Bold)
        Dim ElencoFontBold As New Font("Arial", 9, FontStyle.Italic)
        Dim NumeroElementi As Integer
        Dim AltezzaStringa As Integer
        ' This thin black pen becomes both PennaRettangolo and PennaTesto of every entry through
        ' the defaults loop, and no block replaces it.
        Dim LineaAperta As New Pen(Color.Black, 0.05)
        Dim LarghezzaBasePagina As Integer


        ' All vertical gaps below are multiples of the body font's Height, so changing the font
        ' size stretches or compresses the whole sheet.
        AltezzaStringa = ElencoFont.Height
        ' This is the printable width taken from FoglioStampa. Only the four "Linea" separator
        ' entries use it, as their Larghezza, so they run across the whole area.
        LarghezzaBasePagina = FoglioStampa.BaseAreaStampa
        'indici
        Dim PuntoStampa As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim Colonna1inXRapp As Integer
        Dim Colonna2inXRapp As Integer
        Dim Colonna3inXRapp As Integer
        Dim Colonna4inXRapp As Integer
        Dim Colonna5inXRapp As Integer
        Dim LinInXRapp As Integer
        Dim LinFinXRapp As Integer
        Dim LinFinYRapp As Integer

        LinInXRapp = FoglioStampa.PosiXFIn
        LinFinYRapp = FoglioStampa.PosiYFin
        Colonna1inXRapp = FoglioStampa.PosiXIn
        ' Each column is the left margin PosiXIn plus an offset passed through
        ' TrasformainCentPollici. Captions sit at column 2 and most values at column 4. Operators,
        ' second operands and results of the formula rows are further offsets from column 2.
        Colonna2inXRapp = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(5)
        Colonna3inXRapp = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(25)
        Colonna4inXRapp = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(70)
        Colonna5inXRapp = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(100)
        LinFinXRapp = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(120)
        Dim I As Integer
        ' Stamps defaults on every entry from index 1 to the last; index 0 is never touched. Each
        ' block below overrides only what differs, so any field a block leaves out keeps these
        ' values: regular font, black brushes, a drawn rectangle, widths of 19 and 18, Far
        ' alignment and X at column 2. Amount cells that set no width or alignment therefore print
        ' boxed, right-aligned and 19 wide.
        For I = 1 To DatiStampa.Count - 1
            With DatiStampa(I)
                .Font = ElencoFont
                .Coloretesto = Brushes.Black
                .PennaRettangolo = LineaAperta
                .PennaTesto = LineaAperta
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                ' Both widths go through TrasformainCentPollici like the positions. A block that
                ' sets only LarghezzaF, as the class cells do, keeps the 19 here for Larghezza.
                .Larghezza = VBGenerali.TrasformainCentPollici(19)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(18)
                .AllineamentoF = StringAlignment.Far
                ' The index number is placeholder text. Every entry up to 103 replaces it, but any
                ' entries past 103 in a longer array keep their number as their text.
                .Testo = I.ToString
                .PosiX = Colonna2inXRapp
            End With
        Next


        'Primo blocco
        Dim Altezza As Integer
        Dim AllineamentoFNear As StringAlignment
        AllineamentoFNear = StringAlignment.Near
        ' The first row starts at the top margin plus TrasformainCentPollici(14), plus a further
        ' 155 added without conversion.
        Altezza = PuntoStampa.Y + VBGenerali.TrasformainCentPollici(14) + 155
        ' NumeroElementi is the write cursor into DatiStampa. Each block fills the entry it points
        ' at, and the cursor is advanced just before the next block. Adding a block therefore
        ' needs one more increment and one more element in the caller's array.
        NumeroElementi = 1

        'Intestazione Calcolo
        With DatiStampa(NumeroElementi)
            ' This heading sets no PosiX, so it stays at column 2 from the defaults.
            ' DisegnaRettangolo False suppresses the default border, and the bold font marks it as
            ' a heading.
            .Nome = "DataCalcolo"
            .Testo = "Data Cambio Mansione"
            .Font = ElencoFontOriginale
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(55)
            .Larghezza = VBGenerali.TrasformainCentPollici(55)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With
        NumeroElementi += 1

        'TxtDataCalcolo
        With DatiStampa(NumeroElementi)
            .Nome = "TxtDataCalcolo"
            ' The change date is printed exactly as typed in TDataCalcolo. It is bold and centred
            ' in a boxed cell 30 wide at column 4, and is neither parsed nor formatted here.
            .Testo = TDataCalcolo.Text
            .Font = ElencoFontOriginale
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        ' Altezza is Integer while AltezzaStringa * 1.5 is Double, so the sum is converted back
        ' implicitly, which compiles only with Option Strict Off. The conversion rounds half to
        ' even: with Altezza 300 and AltezzaStringa 15 the sum is 322.5, stored as 322.
        Altezza = Altezza + (AltezzaStringa * 1.5)

        'MansionePrecedente
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            ' This caption keeps the regular default font and column 2. Its value cell on the same
            ' row shares Altezza, which is why PosiY is set from the same variable before Altezza
            ' moves on.
            .Nome = "MansionePrecedente"
            .Testo = "Mansione Precedetene"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With

        'Cmb.MansionePrecedente
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "CmbMansionePrecedente"
            ' The combo box text is read once, at call time. If the user changes the selection
            ' later, the array is not updated until this method runs again.
            .Testo = CmbMansionePrecedente.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(70)
            .Larghezza = VBGenerali.TrasformainCentPollici(70)
            .AllineamentoF = AllineamentoFNear
        End With

        ' A single row gap separates the two mansione rows, while the gap before the seniority
        ' block below is two rows.
        Altezza = Altezza + AltezzaStringa

        'MansioneSuccessiva
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MansioneSuccessiva"
            .Testo = "Mansione Successiva"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With

        'CmbMansioneSuccessiva
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "CmbMansioneSuccessiva"
            .Testo = CmbMansioneSuccessiva.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(70)
            .Larghezza = VBGenerali.TrasformainCentPollici(70)
            .AllineamentoF = AllineamentoFNear
        End With

        ' The two-row gap sets the seniority block apart from the pair of mansione rows above it.
        Altezza = Altezza + (AltezzaStringa * 2)

        'etichetta Anzianità
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            ' This section heading is bold and borderless. The Anni/Mesi/Giorni grid under it is
            ' placed 1.3 rows lower, so the headings sit closer to it than the usual 1.5 gap.
            .Nome = "EtiAnzianita"
            .Testo = "Anzianità alla data del cambio mansione"
            .Font = ElencoFontOriginale
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(90)
            .Larghezza = VBGenerali.TrasformainCentPollici(90)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With

        'etichetta Anni
        AllineamentoFNear = StringAlignment.Center
        ' AllineamentoFNear was just set to Center, so despite its name the three column headings
        ' that read it are centred over their value cells. It is set back to Near before the next
        ' caption.
        Altezza = Altezza + (AltezzaStringa * 1.3)
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnni"
            .Testo = "Anni"
            ' The headings form a grid at column 4 plus 0, 10 and 20 through
            ' TrasformainCentPollici, each 10 wide. The value rows below reuse these three
            ' offsets, so each number falls under its heading; moving a heading means moving every
            ' value cell in its column.
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etichetta Mesi
        NumeroElementi += 1
        AllineamentoFNear = StringAlignment.Center
        With DatiStampa(NumeroElementi)
            .Nome = "EtiMesi"
            .Testo = "Mesi"
            ' The offset of 10 and the width of 10 place Mesi directly after Anni with no gap. The
            ' value cells below are also 10 wide, so their boxes touch.
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etichetta Giorni
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiGiorni"
            .Testo = "Giorni"
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'Terzo Blocco utile ai fini giuridici ed economici etiANNi
        AllineamentoFNear = StringAlignment.Near
        ' This is a gap of 1.2 rows, rounded like the 1.5 gaps. With AltezzaStringa 15 the step is
        ' exactly 18; with 14 it is 16.8, stored as 17.
        Altezza = Altezza + 1.2 * AltezzaStringa
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            ' This caption names StringAlignment.Near directly rather than reading
            ' AllineamentoFNear. It was already reset, so the result is the same.
            .Nome = "EtiAnniGiuridici"
            .Testo = "Utile ai fini giuridici ed economici"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        NumeroElementi += 1
        ' The three value cells of each row set only name, text, position and widths. They keep
        ' the default border and Far alignment, so numbers are right-aligned inside boxes 10 wide,
        ' with LarghezzaF 8.
        With DatiStampa(NumeroElementi)
            .Nome = "AnniGiuridici"
            ' Years, months and days are printed as the text of the three Txt...Giuridici boxes.
            ' Nothing is added up or checked here, so empty boxes print as empty cells.
            .Testo = TxtAnniGiuridici.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MesiGiuridici"
            .Testo = TxtMesiGiuridici.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "GiorniGiuridici"
            .Testo = TxtGiorniGiuridici.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With
        ' A single row gap puts the economic-only row directly under the legal-and-economic one,
        ' matching the 10-wide grid above.
        Altezza = Altezza + AltezzaStringa


        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            ' This row repeats the three-column pattern for the economic-only seniority, read from
            ' the Txt...Economici boxes.
            .Nome = "EtiAnniEconomici"
            .Testo = "Utile ai soli fini economici"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            ' AllineamentoFNear holds Near again at this point, so this caption is left-aligned
            ' like those before the grid.
            .AllineamentoF = AllineamentoFNear
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "AnniEconomici"
            .Testo = TxtAnniEconomici.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MesiEconomici"
            .Testo = TxtMesiEconomici.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "GiorniEconomici"
            .Testo = TxtGiorniEconomici.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        ' The Totale row shows whatever the Eti...VecchiaMansione labels already display. No sum
        ' of the two rows above is computed in this method.
        Altezza = Altezza + AltezzaStringa
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnniTotali"
            .Testo = "Totale"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "AnniTotaliVecchiaMansione"
            ' These three totals use the same offsets 0, 10 and 20 from column 4 and the same 8/10
            ' widths, so they stay aligned under the Anni, Mesi and Giorni headings.
            .Testo = EtiAnniVecchiaMansione.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MesiTotaliVecchiaMansione"
            .Testo = EtiMesiVecchiaMansione.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "TotaliVecchiaMansione"
            .Testo = EtiGiorniVecchiaMansione.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'Primo blocco calcolo
        NumeroElementi += 1
        ' Each of the four separators is preceded by a 1.5-row gap and followed by a one-row gap
        ' before the next heading, giving the blocks the same spacing.
        Altezza = Altezza + (AltezzaStringa * 1.5)

        With DatiStampa(NumeroElementi)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Colonna1inXRapp
            .PosiY = Altezza
            ' A separator has empty text and starts at column 1, the left margin, instead of
            ' column 2. It sets RapportoAltezzaRiga to -1 instead of the default 1 and keeps the
            ' default drawn rectangle and pen. Only the four "Linea" entries use -1.
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            ' BaseAreaStampa is used as is, not converted through TrasformainCentPollici, unlike
            ' the other widths.
            .Larghezza = LarghezzaBasePagina
        End With

        'etichetta calcolo
        NumeroElementi += 1
        ' Moving down one row after the separator, and then 1.5 rows to the first caption, follows
        ' the same rhythm as the other calculation blocks.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "EtiCalcolo"
            .Testo = "Calcolo nuovo stipendio"
            ' Section headings switch to the bold font; the captions under them keep the regular
            ' default.
            .Font = ElencoFontOriginale
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'Classe nella mansione precedente
        NumeroElementi += 1
        ' The first caption of a block sits 1.5 rows under its heading, and later rows of the
        ' block step by one row.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        With DatiStampa(NumeroElementi)
            .Nome = "ClasseIniziale"
            .Testo = "Classe nella mansione precedente"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'EtiClasseIniziale
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EticlasseIniziale"
            ' Only LarghezzaF is narrowed to 8, while Larghezza keeps the default 19. The class
            ' cell therefore has the same outer size as the salary cells below it.
            .Testo = EtiClasseIniziale.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
        End With

        'stipendio maturato qualifica di provenienza
        NumeroElementi += 1
        ' The class row and the first salary row are 1.5 rows apart, while the salary rows after
        ' that are one row apart.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        With DatiStampa(NumeroElementi)
            .Nome = "StupendioMaturatoQ_P"
            .Testo = "Stipendio maturato qualifica provenienza"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'EtiStipendioMaturatoQ_P
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStupendioMaturatoQ_P"
            ' Salary amounts are printed as the label text, with the default width 19 and Far
            ' alignment. Figures at column 4 therefore line up on their right edges.
            .Testo = Etistipmat.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Stipendio iniziale qualifica di provenienza
        NumeroElementi += 1
        ' Each caption row advances Altezza before its caption, and its value cells reuse that
        ' Altezza, so caption and values share one baseline.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "StupendioInizialeQ_P"
            .Testo = "Stipendio iniziale qualifica provenienza"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etichetta stipendio iniziale qualifica provenienza
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioInizialeQ_P"
            ' The initial salary of the previous qualification is printed from Etistipin here. The
            ' subtraction row below prints it again from a separate label, EtistipIn01.
            .Testo = Etistipin.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Differenza stipendio qualifica di provenienza
        NumeroElementi += 1
        ' This formula row reads left to right: matured salary, minus, initial salary, equals,
        ' difference. Each term is printed from its own label, and the arithmetic is not repeated
        ' here.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "Differenza importiQ_P"
            .Testo = "Differenza importi"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etichetta stipendio maturato qualifica di provenienza
        NumeroElementi += 1
        ' The first operand of every formula row sits at column 4, like the single values above,
        ' and keeps the default 19-wide box.
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStupendioMaturatoQ_P01"
            .Testo = Etistipmat01.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Segno meno 01
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "Segno meno_01"
            .Testo = "-"
            ' In the formula rows, operators are borderless, centred and 5 wide at column 2 plus
            ' 85. The second operand is at plus 90, the "=" at plus 110 and the result at plus
            ' 115, all through TrasformainCentPollici. Later rows reuse these offsets, so moving a
            ' slot means changing every formula row.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(85)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'EtistipIn
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioInizialeQ_P"
            .Testo = EtistipIn01.Text
            ' The second operand keeps the default width 19 and Far alignment, so its number is
            ' right-aligned between the operator and the "=" sign.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(90)
            .PosiY = Altezza
        End With

        'Segno uguale 01
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "Segno uguale_01"
            .Testo = "="
            ' The "=" sign has the same borderless, centred, 5-wide form as the operator cells.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(110)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'etichetta differenza importi
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiDifferenza importiQ_P"
            ' The difference printed here as a result is printed again below, as the second
            ' operand of the sum that gives the ad personam salary.
            .Testo = EtiDiffStip.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(115)
            .PosiY = Altezza
        End With

        'Stipendio qualifica di arrivo

        'Stipendio iniziale qualifica acquisita
        NumeroElementi += 1
        ' The acquired-qualification rows continue the same block without a separator, so this
        ' caption follows one row under the difference row.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "StipendioInizialeQ_A"
            .Testo = "Stipendio iniziale qualifica acquisita"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With

        'etichetta stipendio iniziale qualifica Arrivo
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioInizialeQ_A"
            ' The initial salary of the acquired qualification is shown alone here. The sum row
            ' below prints it again from EtiStipInNuovo01.
            .Testo = EtiStipInNuovo.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Differenza stipendio qualifica di arrivo
        NumeroElementi += 1
        ' This sum row prints EtiStipInNuovo01 plus EtiDiffStip equals EtiStipMatNuovo, with its
        ' operators at the usual plus 85 and plus 110 from column 2.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "Differenza importiQ_A"
            .Testo = "Stipendio  Ad Personam"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With

        'etichetta stipendio qualifica di Arrivo
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiEtiStipendioInizialeQ_A"
            .Testo = EtiStipInNuovo01.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Segno piu 01
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "Segno piu_01"
            ' The plus sign takes the operator slot that the other two-term rows use for minus.
            .Testo = "+"
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(85)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'EtiStipendioInizialeQ_P
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioInizialeQ_P"
            ' The second operand is the same EtiDiffStip text printed as the result of the
            ' subtraction row above, so both rows always show the same figure.
            .Testo = EtiDiffStip.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(90)
            .PosiY = Altezza
        End With

        'Segno uguale 02
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "Segno uguale_01"
            .Testo = "="
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(110)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        'Stipendio Ad Personam
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioAdPersonamQ_A"
            .Testo = EtiStipMatNuovo.Text
            ' This result is at column 2 plus 125, not the plus 115 used by the other two-term
            ' results, so it sits further right on the row.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(125)
            .PosiY = Altezza
        End With

        ' A 1.5-row gap follows before the second separator, which closes the new-salary block.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        'Disegna linea
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Colonna1inXRapp
            .PosiY = Altezza
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = LarghezzaBasePagina
        End With

        'Blocco Assegnazione Classe------------------------------------------------------------------------
        'etichetta Calcolo importo ad personam
        NumeroElementi += 1
        ' Unlike the other headings, this one gets Larghezza 68 but LarghezzaF 65. Every other
        ' caption sets both widths to the same value.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "EtiCalcolo"
            .Testo = "Calcolo importo ad personam"
            ' The bold heading opens the ad personam block; its captions below revert to the
            ' regular default font.
            .Font = ElencoFontOriginale
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(68)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'Classe assegnata
        NumeroElementi += 1
        ' The class row sits 1.5 rows under the heading, matching the spacing of the previous
        ' block's first row.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        With DatiStampa(NumeroElementi)
            .Nome = "ClasseAssegnata"
            .Testo = "Classe Assegnanta "
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etiEtichetta Classe Assegnata
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EticlasseAssegnata"
            ' As in the previous class row, only LarghezzaF is narrowed to 8, and the box keeps
            ' the default outer width of 19.
            .Testo = EtiClasseAssegnata.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
        End With

        'Stipendio classe
        Altezza = Altezza + AltezzaStringa
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "StipendioClasseQ_P"
            .Testo = "Stipendio classe assegnata"
            ' Setting PosiX to column 2 explicitly gives the same value the defaults already
            ' provide. Removing it would not move the caption.
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        'Stipendio classe assegnata
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioClasseAssegantaQ_A"
            ' EtiStipInf appears three times: here, as the second operand of the ad personam
            ' subtraction, and again in the class-difference row of the next block.
            .Testo = EtiStipInf.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        ' A single row gap puts the ad personam formula directly under the assigned-class salary
        ' that it subtracts.
        Altezza = Altezza + AltezzaStringa
        'Calcolo ad personam
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "CalcoloAdPersonam"
            .Testo = "Calcolo Importo ad personam"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etiEtichetta  Stipendio Maturato Qualifica Precedente
        NumeroElementi += 1
        ' The ad personam row prints EtiStipMatNuovo minus EtiStipInf equals EtiAdPersonam, using
        ' the standard formula offsets.
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioMaturatoQ_A"
            .Testo = EtiStipMatNuovo.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'segno meno
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoMeno_01"
            .Testo = "-"
            ' The minus sign sits in the operator slot at plus 85, the same slot used by the two
            ' other subtraction rows.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(85)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'Stipendio successivo
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            .Testo = EtiStipInf.Text
            ' The second operand is 19 wide by default and right-aligned, ending just before the
            ' "=" at plus 110.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(90)
            .PosiY = Altezza
        End With

        'Segno uguale
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoUguale_01"
            .Testo = "="
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(110)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        'Etichetta ad personam
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAdPersonamQ_A"
            ' EtiAdPersonam is printed again in the next block, as the first factor of the days
            ' calculation.
            .Testo = EtiAdPersonam.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(115)
            .PosiY = Altezza
        End With

        ' The third separator closes the ad personam block after the same 1.5-row gap as the
        ' others.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        'Disegna linea
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Colonna1inXRapp
            .PosiY = Altezza
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = LarghezzaBasePagina
        End With

        'Blocco Nuova Classe------------------------------------------------------------------------
        'etichetta calcolo anzianità Successiva
        NumeroElementi += 1
        ' This heading opens the seniority block for the new class. Its rows use the same
        ' caption-at-column-2 and value-at-column-4 pattern.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "CalcoloAnzianità"
            .Testo = "Calcolo Nuova Anzianità"
            .Font = ElencoFontOriginale
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'ClasseSuccessiva
        NumeroElementi += 1
        ' The class row sits 1.5 rows under the heading, like the other blocks.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        With DatiStampa(NumeroElementi)
            .Nome = "ClasseSuccessiva"
            .Testo = "Classe Successiva  "
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etiEtichetta Classe Successiva
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EticlasseAssegnata"
            ' This entry reuses the Nome "EticlasseAssegnata" but shows EtiClassesuccessiva. It
            ' gets the same narrowed LarghezzaF 8 as the other class cells.
            .Testo = EtiClassesuccessiva.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
        End With

        'Stipendio classe
        Altezza = Altezza + AltezzaStringa
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "StupendioClasseSuccessiva Q_A"
            .Testo = "Stipendio classe cuccessiva"
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        'etiEtichetta Stipenio Classe Successiva
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            ' EtiStipSup is printed here alone and again as the first operand of the difference
            ' row below.
            .Testo = EtiStipSup.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        Altezza = Altezza + AltezzaStringa
        'Differenza stipendi Maturati
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            ' This row shows the salary of the next class minus the assigned-class salary, equal
            ' to EtiDifStipClassi.
            .Nome = "DifferenzaStipendo Q_A"
            .Testo = "Diff. stip. classe successiva e assegnata"
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        'Stipendio classe successiva
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            ' The first operand is at column 4 with the default 19-wide box, like the other
            ' formula rows.
            .Testo = EtiStipSup.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Segno meno
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoMeno_01"
            .Testo = "-"
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(85)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'Stipendio successivo
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            ' The second operand is EtiStipInf, the same text shown for the assigned-class salary,
            ' so both places always show the same figure.
            .Testo = EtiStipInf.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(90)
            .PosiY = Altezza
        End With

        'Segno uguale
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoUguale_01"
            .Testo = "="
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(110)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        'Etichetta differenza stipendi classi
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAdPersonamQ_A"
            ' EtiDifStipClassi is printed here as a result and again below as the divisor of the
            ' days formula.
            .Testo = EtiDifStipClassi.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(115)
            .PosiY = Altezza
        End With


        'Calcolo Giorni tra le due classi
        NumeroElementi += 1
        ' Total days between the two classes is a single value at column 4 with no formula, one
        ' row under the difference.
        Altezza = Altezza + AltezzaStringa
        With DatiStampa(NumeroElementi)
            .Nome = "GiorniNellaClasseQ_A"
            .Testo = "Giorni totali tra le due classi"
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        'Etichetta giorni totali tra classe arrivo e provenienza
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            ' EtiGiorniTotaliClasse is shown here alone and again as the second factor of the days
            ' formula.
            .Testo = EtiGiorniTotaliClasse.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Calcolo Giorni Maturati
        NumeroElementi += 1
        Altezza = Altezza + AltezzaStringa
        ' The days row prints EtiAdPersonam times EtiGiorniTotaliClasse divided by
        ' EtiDifStipClassi equals EtigiorniTotalimaturati. The extra term moves "=" to plus 135
        ' and the result to plus 140, past the plus 115 result slot of the shorter rows.
        With DatiStampa(NumeroElementi)
            .Nome = "Calcolo Giorni MaturatiQ_A"
            .Testo = "Calcolo giorni maturati nella classe"
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        'Etichetta Importo ad personam
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "ImportoadpersonamQ_A"
            .Testo = EtiAdPersonam.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Segno Per
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoMeno_01"
            ' The multiplication sign takes the slot at plus 85 where the other rows print their
            ' first operator.
            .Testo = "*"
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(85)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'Giorni Distinti
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtigiorniclasseQ_A"
            ' The second factor is at plus 90, the normal second-operand slot, so the product
            ' reads like the two-term rows up to this point.
            .Testo = EtiGiorniTotaliClasse.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(90)
            .PosiY = Altezza
        End With

        'Segno diviso
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoMeno_01"
            .Testo = "/"
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(110)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        'Etichetta diff stipedi classi
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiDifferanzaStipendiQ_A"
            ' The divisor sits at plus 115, the slot that two-term rows use for their result. The
            ' "/" sign before it takes the plus 110 slot normally used by "=".
            .Testo = EtiDifStipClassi.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(115)
            .PosiY = Altezza
        End With

        'segno uguale
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "SegnoUguale_01"
            .Testo = "="
            ' The second "=" at plus 135 needs room after the divisor's 19-wide default box
            ' starting at plus 115.
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(135)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(5)
            .Larghezza = VBGenerali.TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        'etiGiorni
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiGiorniMaturatiQ_A"
            ' The matured days value at plus 140 is the right-most cell of the sheet. Widening
            ' earlier cells or the font may push it past the printable width.
            .Testo = EtigiorniTotalimaturati.Text
            .PosiX = Colonna2inXRapp + VBGenerali.TrasformainCentPollici(140)
            .PosiY = Altezza
        End With

        'Calcolo Anzianità Maturata
        NumeroElementi += 1
        ' A 1.5-row gap separates the days calculation from its breakdown into years, months and
        ' days.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        With DatiStampa(NumeroElementi)
            .Nome = "Divisioe dei giorniQ_A"
            ' The run of spaces pushes "Anni" along this left-aligned caption, 65 wide, so the
            ' word appears just before the years value at column 4. How far it moves depends on
            ' the width of a space in the font.
            .Testo = "Che corrispondo a:                         Anni"
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(65)
            .Larghezza = VBGenerali.TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnniNellaClasseQ_A"
            .Testo = EtiAnniMaturati.Text
            ' The years cell is 10 wide in both widths, unlike the 8/10 grid cells, and keeps the
            ' default Far alignment and border.
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
        End With

        'Etichetta Mesi
        NumeroElementi += 1
        ' From here until the next heading, entries that read AllineamentoFNear are centred,
        ' including the months and days values below. The heading that follows names
        ' StringAlignment.Near directly, so it is not affected.
        AllineamentoFNear = StringAlignment.Center
        With DatiStampa(NumeroElementi)
            .Nome = "MesiNellaClasse"
            .Testo = "Mesi"
            ' This row is inline: caption "Mesi" at column 4 plus 15, its value at plus 25,
            ' caption "Giorni" at plus 37 and its value at plus 50. Captions and values share one
            ' row instead of a heading grid.
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(15)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'Etichetta mesi maturati
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiMesiNellaClasse"
            ' Value cells keep the default drawn border, while the captions between them set
            ' DisegnaRettangolo False. The row therefore shows boxed numbers separated by plain
            ' words.
            .Testo = EtiMesiMaturati.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(25)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
        End With

        'Etichetta giorni
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiGiorni"
            .Testo = "Giorni"
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(37)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etiGiorni
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiGiorniNellaClasse"
            ' The days value ends the inline row at column 4 plus 50, the furthest offset used
            ' from column 4.
            .Testo = EtiGiorniMaturati.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(50)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
        End With

        'fine blocco nuova classe
        NumeroElementi += 1
        ' The fourth and last separator closes the class block before the final seniority summary.
        Altezza = Altezza + (AltezzaStringa * 1.5)
        With DatiStampa(NumeroElementi)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Colonna1inXRapp
            .PosiY = Altezza
            ' As with every separator, RapportoAltezzaRiga -1 replaces the default 1 set in the
            ' loop.
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = LarghezzaBasePagina
        End With

        'Blocco nuova ANZIANITA
        'calcolo anzianità
        Altezza = Altezza + 1 * AltezzaStringa
        ' One times AltezzaStringa stays an Integer, so this step is exactly one row with no
        ' rounding.
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnzianitaMaturata"
            .Testo = "Anzianità maturata nella nuova mansione"
            .Font = ElencoFontOriginale
            ' The heading sets column 2 and Near explicitly. The shared alignment variable still
            ' holds Center at this point.
            .PosiX = Colonna2inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(80)
            .Larghezza = VBGenerali.TrasformainCentPollici(80)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        'nuova Anzianità Maturata
        AllineamentoFNear = StringAlignment.Center
        ' A two-row gap leads down to the heading grid for the new seniority. It reuses offsets 0,
        ' 10 and 20 from column 4 and Center alignment, matching the grid of the first block.
        Altezza = Altezza + (AltezzaStringa * 2)
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnni"
            .Testo = "Anni"
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etichetta Mesi
        NumeroElementi += 1
        ' AllineamentoFNear is already Center here, so the Mesi and Giorni headings stay centred
        ' like Anni.
        AllineamentoFNear = StringAlignment.Center
        With DatiStampa(NumeroElementi)
            .Nome = "EtiMesi"
            .Testo = "Mesi"
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'etichetta giorni
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiGiorni"
            .Testo = "Giorni"
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'Blocco nuova anzianita giuridici
        Altezza = Altezza + 1.2 * AltezzaStringa
        ' From here on, captions that read AllineamentoFNear are left-aligned again.
        AllineamentoFNear = StringAlignment.Near
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnniGiuridici"
            .Testo = "Anni relativi alla classe assegnata"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        'AnniGiuridici
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "AnniGiuridici"
            ' Only the years cell of this row has content, taken from EtiAnniAssegnati.
            .Testo = EtiAnniAssegnati.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'MesiGiuridici
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MesiGiuridici"
            ' The months and days cells get empty text. Their boxes are still drawn, because of
            ' the default DisegnaRettangolo, but they print nothing.
            .Testo = ""
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'GiorniGiuridici
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "GiorniGiuridici"
            .Testo = ""
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'secondo blocco utile ai fini economici
        Altezza = Altezza + AltezzaStringa
        ' The matured years, months and days come from the ...Maturati01 labels. These are
        ' separate from the ...Maturati labels printed in the inline row above.
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnniEconomici"
            .Testo = "Anni, mesi e giorni maturati nella classe"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoFNear
        End With


        'AnniEconomici
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "AnniEconomici"
            ' These value cells use the same 8/10 widths and 0, 10 and 20 offsets as the grid, so
            ' they align under the Anni, Mesi and Giorni headings.
            .Testo = EtiAnniMaturati01.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'MesiEconomici
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MesiEconomici"
            .Testo = EtiMesiMaturati01.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'GiorniEconomici
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "GiorniEconomici"
            .Testo = EtiGiorniMaturati01.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'EtiTotali
        Altezza = Altezza + AltezzaStringa
        ' The Totale row for the new mansione mirrors the one for the previous mansione, one row
        ' under the last detail row.
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiAnniTotali"
            .Testo = "Totale"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "AnniTotaliNUovaMansione"
            ' The totals are printed as the EtiAnz... labels hold them; they are not summed from
            ' the two rows above.
            .Testo = EtiAnzAnni.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "MesiTotaliVecchiaMansione"
            .Testo = EtiAnzMesi.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(10)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "GiorniTotaliNuovaMansione"
            .Testo = EtiAnzGiorni.Text
            .PosiX = Colonna4inXRapp + VBGenerali.TrasformainCentPollici(20)
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
        End With

        'data
        Altezza = Altezza + (AltezzaStringa * 1.5)
        ' The last row holds the date of the next class change from EtiDataProssimoCambio. It is
        ' centred and boxed, 30 wide, at column 4, in the same form as the change-date cell at the
        ' top.
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "DataCambio"
            .Testo = "Data Cambio classe successivo"
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(40)
            .Larghezza = VBGenerali.TrasformainCentPollici(40)
            .AllineamentoF = AllineamentoFNear
            .DisegnaRettangolo = False
        End With

        'Data prossimo aumento
        NumeroElementi += 1
        With DatiStampa(NumeroElementi)
            .Nome = "EtiDataProssimocambio"
            ' Entry 103 is the last one written. A caller that sizes DatiStampa to exactly 104
            ' elements fills every element except the unused index 0.
            .Testo = EtiDataProssimoCambio.Text
            .PosiX = Colonna4inXRapp
            .PosiY = Altezza
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        ' The return value does not depend on any input; reaching this line is the only outcome
        ' other than an exception.
        Return True
    End Function

End Class
