' Lays out one printed page without drawing anything: it fills the caller's L_DatiStampa array
' with positioned text and box descriptors. Page geometry comes from VbStampaFunzioni.FoglioStampa
' and the members Altezza10, Font10I and PennaCor, and the amounts come from the first row of
' TabellaTFS. Entries are first reset from index 1 upward. A fixed run of 27 header, frame and
' total entries follows, then three loops write value/description pairs for the earnings,
' reductions and tax sections. Slots are consumed in a fixed order, so the array needs indices up
' to 67 for every item to be placed.
Partial Public Class ClsStampaCorpoReporter


    ' Testo che viene chiamato più volte in differentim routine
    Friend Function StampaCorpoTFS_StampaPagina(ByRef L_DatiStampa() As VBClassiStampa.StrTipoDatiStampa, ByVal TabellaTFS As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal TabellaTFR As DataTable) As Boolean
        ' Any exception not caught by a loop-level handler ends here with MostraErrore and False.
        ' Examples are an empty or null table, a missing column, or an index past the array end in
        ' the fixed part.
        Try

            Dim OldAltezsaRiga As Integer = Altezza10
            Dim AreaStampa As Integer

            Dim Datsr As Decimal
            Dim Riga As Integer
            Dim ImportoTot As Decimal

            Dim ContaRighe As Integer
            Dim ContaTot As Integer
            Dim Contacol As Integer

            Dim AltDef2 As Integer
            Dim AltezzaTot As Integer
            Dim PosizioneX As Integer
            Dim PosizioneX1 As Integer
            Dim PosizioneX2 As Integer
            Dim PosizioneX3 As Integer
            Dim PosizioneXF As Integer
            Dim PosizioneYF As Integer

            Dim LarghezzaPrimaColonna As Integer
            Dim LarghezzaSecondaColonna As Integer
            Dim LarghezzaTerzaColonna As Integer
            Dim LarghezzaColonnaImpo As Integer
            Dim LarghezzaColonnaComp As Integer
            Dim LarghezzaColonnaRit As Integer
            Dim PosiYImpon As Integer
            Dim PosiYPrev As Integer
            Dim PosiYtfs As Integer
            Dim PosizioneY As Double
            Dim PunP As System.Drawing.Point
            Dim TSS As DataRow
            Dim TSR As DataRow
            Dim Zr As Integer

            ' AreaStampa is the printable width. The first column takes whatever is left after the
            ' three fixed-width numeric columns.
            AreaStampa = VbStampaFunzioni.FoglioStampa.BaseAreaStampa

            PunP = New System.Drawing.Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)

            PosizioneXF = VbStampaFunzioni.FoglioStampa.PosiXFIn()
            PosizioneYF = VbStampaFunzioni.FoglioStampa.PosiYFin()

            ' All three numeric columns get the same converted width. Importi, Competenze and
            ' Ritenute are therefore equal, and later code uses these widths interchangeably.
            LarghezzaColonnaImpo = VBGenerali.TrasformainCentPollici(35)
            LarghezzaColonnaComp = VBGenerali.TrasformainCentPollici(35)
            LarghezzaColonnaRit = VBGenerali.TrasformainCentPollici(35)

            ' With invented numbers, an AreaStampa of 700 and 100 per numeric column leave 400 for
            ' the description column.
            LarghezzaPrimaColonna = AreaStampa - (LarghezzaColonnaImpo + LarghezzaColonnaRit + LarghezzaColonnaComp)

            PosizioneX = PunP.X
            PosizioneX1 = PosizioneX
            ' Continuing that example, X1 = X, X2 = X+400 (Importi), X3 = X+500 (Competenze) and
            ' the recomputed XF = X+600 (Ritenute). The columns sit edge to edge across the print
            ' area.
            PosizioneX2 = PosizioneX + LarghezzaPrimaColonna
            PosizioneX3 = PosizioneX + LarghezzaPrimaColonna + LarghezzaColonnaImpo
            PosizioneXF = PosizioneX + LarghezzaPrimaColonna + LarghezzaColonnaImpo + LarghezzaColonnaImpo

            Dim Y As Integer


            ' VB array bounds are inclusive, so these arrays have indices 0 to 14. The label loops
            ' below use only 1 to 9.
            Dim NumeColonne As Integer = 14 '- 1

            Dim LabelTF(NumeColonne) As String
            Dim LabelImporto(NumeColonne) As String
            Dim La(NumeColonne) As VbStampaFunzioni.TipoDatiStampa
            Dim TipCol(NumeColonne) As Integer
            Dim Larg(NumeColonne) As Integer
            Dim Matrice(10, 10) As VbStampaFunzioni.TipoDatiStampa


            Dim Stringa As String

            AltDef2 = Altezza10

            ' These are the origins of the three detail sections. With YIN=100 and Altezza10=20
            ' they give PosiYImpon=160, PosiYPrev=440 and PosiYtfs=720, and detail line n of a
            ' section sits n*20 below its origin.
            PosiYImpon = YIN + (AltDef2 * 3)
            PosiYPrev = PosiYImpon + (AltDef2 * 14)
            PosiYtfs = PosiYPrev + (AltDef2 * 14)

            ' Only the first row of each table is read. On an empty TabellaTFS, TSS is Nothing and
            ' the first TSS.Item call fails into the outer handler.
            TSS = TabellaTFS.AsEnumerable().ElementAtOrDefault(0)
            TSR = TabellaTFR.AsEnumerable().ElementAtOrDefault(0)

            ' Inizializzo TUTTE le righe

            For Zr = 1 To L_DatiStampa.Count - 1

                ' This resets each entry from index 1; index 0 is never touched. The detail loops
                ' later set only text, position, alignment and width. Their font, height of one
                ' line, TipoDati "T" and missing box therefore come from this reset.
                Try
                    L_DatiStampa(Zr).Aggiornavalori()

                    L_DatiStampa(Zr).TipoDati = "T"
                    L_DatiStampa(Zr).Nome = "Nome"
                    L_DatiStampa(Zr).Testo = ""
                    L_DatiStampa(Zr).Font = Font10I
                    L_DatiStampa(Zr).Coloretesto = System.Drawing.Brushes.Black
                    L_DatiStampa(Zr).PennaRettangolo = PennaCor
                    L_DatiStampa(Zr).PennaTesto = PennaCor
                    L_DatiStampa(Zr).ColoreRettangolo = System.Drawing.Brushes.Black
                    L_DatiStampa(Zr).ColoraRettangolo = False
                    L_DatiStampa(Zr).DisegnaRettangolo = False
                    L_DatiStampa(Zr).RapportoAltezzaRiga = 1
                    L_DatiStampa(Zr).AllineamentoOrizzontale = "C"
                    L_DatiStampa(Zr).AllineamentoVerticale = "C"
                    L_DatiStampa(Zr).Altezza = Altezza10
                    L_DatiStampa(Zr).Larghezza = LarghezzaPrimaColonna

                Catch ex As Exception
                    ' A failure is reported for each entry and the loop moves on, so one bad slot
                    ' does not stop the rest of the reset.
                    VBGenerali.MostraErrore(ex, "RigaStampa", "")
                End Try


            Next

            ' Riga is the running slot index. Every placed item advances it by one, which fixes
            ' which slot each item lands in.
            Riga = 1

            ' intestazione colonne denominative

            PosizioneY = YIN + (AltDef2 / 2)
            ' The header Y above is computed while AltDef2 still equals Altezza10, so the header
            ' starts half a line below YIN. Only after that does AltDef2 become the three-line
            ' header height.
            AltDef2 = Altezza10 * 3
            With L_DatiStampa(Riga)
                .Nome = "NN" & Riga.ToString()
                .Testo = "Descrizione"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna
                .Altezza = AltDef2
            End With

            Riga += 1
            With L_DatiStampa(Riga)
                .Nome = "NN" & Riga.ToString()
                .Testo = "Importi"
                .PosiX = PosizioneX2
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaImpo
                .Altezza = AltDef2

            End With

            Riga += 1
            With L_DatiStampa(Riga)
                .Nome = "NN" & Riga.ToString()
                .Testo = "Totali"
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
                ' Totali spans both numeric columns but only the top half of the header.
                ' Competenze and Ritenute fill the lower half beneath it.
                .Altezza = CInt(AltDef2 / 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaImpo * 2
            End With


            Riga += 1
            With L_DatiStampa(Riga)
                .Nome = "NN" & Riga.ToString()
                .Testo = "Competenze"
                .PosiX = PosizioneX3
                .PosiY = PosizioneY + (AltDef2 / 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaComp
                .Altezza = CInt(AltDef2 / 2)
            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .Nome = "NN" & Riga.ToString()
                .Testo = "Ritenute"
                .PosiX = PosizioneXF
                .PosiY = PosizioneY + (AltDef2 / 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaComp
                .Altezza = CInt(AltDef2 / 2)
            End With

            Riga += 1
            PosizioneY = PosizioneY + AltDef2
            ' The earnings frame is ten lines tall. The Competenze and Ritenute boxes below are
            ' two lines taller so they also enclose the Totale Emolumenti row. With Altezza10=20
            ' and YIN=100 they run from 170 to 410, while the description boxes end at 370.
            AltDef2 = Altezza10 * 10
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "aaaaa"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna
                .Altezza = AltDef2

            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "bbb"
                .PosiX = PosizioneX2
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaImpo
                .Altezza = AltDef2

            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "ccc"
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaComp
                .Altezza = AltDef2 + (Altezza10 * 2)
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "B"
            End With

            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "dd"
                .PosiX = PosizioneXF
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaRit
                .Altezza = AltDef2 + (Altezza10 * 2)
            End With

            Riga += 1
            PosizioneY = PosizioneY + AltDef2

            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = "Totale Emolumenti"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna + LarghezzaColonnaImpo
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1

            ' The Object from the row is converted implicitly to Decimal. A DBNull there throws
            ' and aborts the page through the outer handler. The amount is placed under
            ' Competenze.
            ImportoTot = TSS.Item("TotaleImpstipendio")
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = ImportoTot.ToString("N2")
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
                .Larghezza = LarghezzaColonnaComp
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With
            Riga += 1


            PosizioneY = PosizioneY + (Altezza10 * 2)
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = "Ritenute assistenziali e Previdenziali"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna + LarghezzaColonnaImpo
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"
            End With
            Riga += 1
            ' The fourteen-line boxes in the numeric columns cover the two-line heading, a
            ' ten-line body and the two-line total row. Example: 410 to 690 with the figures
            ' above.
            AltDef2 = Altezza10 * 14
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "eee"
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaComp
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "fffff"
                .PosiX = PosizioneXF
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaRit
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1

            ' Fourteen minus four gives ten lines. These boxes start two lines down, under the
            ' heading, and end where the Totale Ritenute row begins.
            AltDef2 = AltDef2 - (Altezza10 * 4)
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "gggg"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY + (Altezza10 * 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "V"
            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "gggg  oooo"
                .PosiX = PosizioneX2
                .PosiY = PosizioneY + (Altezza10 * 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaImpo
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "V"
            End With
            Riga += 1
            ' This steps past the heading and the ten-line body to the total row. Example: 410 +
            ' 200 + 40 = 650.
            PosizioneY = PosizioneY + (AltDef2 + (Altezza10 * 2))
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = "Totale Ritenute previdenziali"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna + LarghezzaColonnaImpo
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1


            ' TotaleRitenute goes in the Ritenute column, while the earnings total above sits
            ' under Competenze.
            ImportoTot = TSS.Item("TotaleRitenute")
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = ImportoTot.ToString("N2")
                .PosiX = PosizioneXF
                .PosiY = PosizioneY
                .Larghezza = LarghezzaColonnaRit
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With
            Riga += 1
            PosizioneY = PosizioneY + (Altezza10 * 2)
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = "Dettaglio Ritenute fiscali"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = LarghezzaPrimaColonna + LarghezzaColonnaImpo
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"
            End With
            Riga += 1

            ' This sets up the twelve-line description and importi boxes below the Dettaglio
            ' Ritenute fiscali heading. They leave room for the tax detail lines, including the
            ' one blank line inserted by constot.
            AltDef2 = Altezza10 * 12
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "hhhhhh"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY + (Altezza10 * 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "V"
            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "iiiiii"
                .PosiX = PosizioneX2
                .PosiY = PosizioneY + (Altezza10 * 2)
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaImpo
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "V"
            End With

            Riga += 1

            ' The sixteen-line boxes in the numeric columns start at the heading. They cover the
            ' heading (2 lines), the twelve-line body and the IRPEF row (2 lines).
            AltDef2 = Altezza10 * 16
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "llll"
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaComp
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1
            With L_DatiStampa(Riga)
                .TipoDati = "R"
                .Nome = "NN" & Riga.ToString()
                .Testo = "mmmmmmm"
                .PosiX = PosizioneXF
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaRit
                .Altezza = AltDef2
                .AllineamentoOrizzontale = "L"
            End With

            Riga += 1
            ' Sixteen minus two lines lands exactly at the bottom of the twelve-line boxes, which
            ' start two lines below the heading. That is where the IRPEF row goes.
            PosizioneY = PosizioneY + (AltDef2 - (Altezza10 * 2))
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = "IRPEF"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna + LarghezzaColonnaImpo
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1

            ImportoTot = TSS.Item("Irpef")
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = ImportoTot.ToString("N2")
                .PosiX = PosizioneXF
                .PosiY = PosizioneY
                .Larghezza = LarghezzaColonnaRit
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With
            Riga += 1
            PosizioneY = PosizioneY + (Altezza10 * 2)
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = "Stipendio Netto"
                .PosiX = PosizioneX1
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaPrimaColonna + LarghezzaColonnaImpo
                ' The net-pay row is three lines tall. Its amount spans both Competenze and
                ' Ritenute.
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
            End With
            Riga += 1

            ImportoTot = TSS.Item("StipendioNetto")
            With L_DatiStampa(Riga)
                .TipoDati = "T"
                .Nome = "NN" & Riga.ToString()
                .Testo = ImportoTot.ToString("N2")
                .PosiX = PosizioneX3
                .PosiY = PosizioneY
                .DisegnaRettangolo = True
                .Larghezza = LarghezzaColonnaComp + LarghezzaColonnaRit
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With


            ' LabelImporto holds the printed descriptions and LabelTF the matching TSS column
            ' names, index for index. Entry 8 prints the Imp03 value with an empty description.
            LabelImporto(1) = "Stipendio Mensile depurato IIS Conglobato"
            LabelImporto(2) = "Contingenza"
            LabelImporto(3) = "Compenso Professionale"
            LabelImporto(4) = "Vacanza Contratturale"
            LabelImporto(5) = "Aumento"
            LabelImporto(6) = "Ore Aggiuntive"
            LabelImporto(7) = "Adpersonam"
            LabelImporto(8) = ""
            LabelImporto(9) = "Tredicesima"

            LabelTF(1) = "StipendioBase"
            LabelTF(2) = "ContingenzaBase"
            LabelTF(3) = "RetribuzioneProfessinale"
            LabelTF(4) = "VacanzaContratto"
            LabelTF(5) = "AumentoContratto"
            LabelTF(6) = "OreAggiuntive"
            LabelTF(7) = "AdPersonam"
            LabelTF(8) = "Imp03"
            LabelTF(9) = "ImpTredicesima"

            ' Each iteration uses two slots: first the value in the Importi column, then its
            ' description on the same line. Line Ij sits Ij*Altezza10 below PosiYImpon. With the
            ' example figures Ij=1 gives 180 and Ij=9 gives 340, inside the ten-line earnings
            ' frame.
            For Ij As Integer = 1 To 9

                Try


                    Riga = Riga + 1


                    ' A missing column or a DBNull throws before anything is written, and the
                    ' inner handler swallows it. Riga has already advanced once, so that slot
                    ' keeps the empty text from the reset, and later pairs land one slot earlier.
                    Datsr = TSS.Item(LabelTF(Ij))

                    L_DatiStampa(Riga).Testo = Datsr.ToString("N2")
                    L_DatiStampa(Riga).PosiY = PosiYImpon + (Ij * Altezza10)
                    L_DatiStampa(Riga).PosiX = PosizioneX2
                    L_DatiStampa(Riga).AllineamentoOrizzontale = "L"
                    ' LarghezzaColonnaRit is used for the value width. It equals the Importi
                    ' column width because all numeric columns share the same size.
                    L_DatiStampa(Riga).Larghezza = LarghezzaColonnaRit


                    Riga = Riga + 1
                    L_DatiStampa(Riga).Testo = LabelImporto(Ij)
                    L_DatiStampa(Riga).PosiY = PosiYImpon + (Ij * Altezza10)
                    L_DatiStampa(Riga).PosiX = PosizioneX1
                    L_DatiStampa(Riga).AllineamentoOrizzontale = "V"
                    L_DatiStampa(Riga).Larghezza = LarghezzaPrimaColonna

                Catch ex As Exception
                End Try


            Next


            ' In this section LabelImporto holds TSS column names rather than printed text. The
            ' description shown for each reduction is read from the data row.
            LabelImporto(1) = "EtiRiduz01"
            LabelImporto(2) = "EtiRiduz02"
            LabelImporto(3) = "EtiRiduz03"
            LabelImporto(4) = "EtiRiduz04"
            LabelImporto(5) = "EtiRiduz05"

            LabelTF(1) = "ImpRiduz01"
            LabelTF(2) = "ImpRiduz02"
            LabelTF(3) = "ImpRiduz03"
            LabelTF(4) = "ImpRiduz04"
            LabelTF(5) = "ImpRiduz04"


            For CIr As Integer = 1 To 4


                Try


                    Riga = Riga + 1

                    Datsr = TSS.Item(LabelTF(CIr))

                    L_DatiStampa(Riga).Testo = Datsr.ToString("N2")
                    L_DatiStampa(Riga).PosiY = PosiYPrev + (CIr * Altezza10)
                    L_DatiStampa(Riga).PosiX = PosizioneX2
                    L_DatiStampa(Riga).AllineamentoOrizzontale = "L"
                    L_DatiStampa(Riga).Larghezza = LarghezzaColonnaRit


                    Riga = Riga + 1
                    ' Converting a DBNull description to String throws. By then the value slot is
                    ' filled and Riga has advanced twice, so only the description stays blank and
                    ' later slots do not shift.
                    Stringa = TSS.Item(LabelImporto(CIr))

                    L_DatiStampa(Riga).Testo = TSS.Item(LabelImporto(CIr))
                    L_DatiStampa(Riga).PosiY = PosiYPrev + (CIr * Altezza10)
                    L_DatiStampa(Riga).PosiX = PosizioneX1
                    L_DatiStampa(Riga).AllineamentoOrizzontale = "V"
                    L_DatiStampa(Riga).Larghezza = LarghezzaPrimaColonna


                Catch ex As Exception

                End Try

            Next

            LabelImporto(1) = "Imponibile Irpef"
            LabelImporto(2) = "Irpef al lordo delle detrazioni"
            LabelImporto(3) = "Detrazione Lavoro Dipendente"
            LabelImporto(4) = "Detrazione Coniuge"
            LabelImporto(5) = "Detrazione Figli"
            LabelImporto(6) = "Detrazione Altri Familiari"
            LabelImporto(7) = "Irpef Regionale"

            LabelTF(1) = "ImponibileIrpef"
            LabelTF(2) = "IrpefLordo"
            LabelTF(3) = "DetLavDip"
            LabelTF(4) = "DetConiuge"
            LabelTF(5) = "DetFigli"
            LabelTF(6) = "DetAltriFamiliari"
            LabelTF(7) = "IrpefRegionale"


            Dim constot As Integer


            ' constot adds one blank line from the third tax item onward. This separates the gross
            ' tax figures from the deductions that follow.
            constot = 0

            For CIr As Integer = 1 To 7

                Try

                    ' Trace with PosiYtfs=720 and Altezza10=20: items 1 and 2 land at 740 and 760.
                    ' From item 3, constot is 1, so item 3 lands at 800 (not 780) and item 7 at
                    ' 880.
                    If CIr = 3 Then
                        constot = constot + 1
                    End If

                    Riga = Riga + 1


                    Datsr = TSS.Item(LabelTF(CIr))

                    L_DatiStampa(Riga).Testo = Datsr.ToString("N2")
                    ' Value and description share the same Y, computed from CIr + constot, so the
                    ' blank line appears in both columns.
                    L_DatiStampa(Riga).PosiY = PosiYtfs + ((CIr + constot) * Altezza10)
                    L_DatiStampa(Riga).PosiX = PosizioneX2
                    L_DatiStampa(Riga).AllineamentoOrizzontale = "L"
                    L_DatiStampa(Riga).Larghezza = LarghezzaColonnaRit


                    Riga = Riga + 1
                    L_DatiStampa(Riga).Testo = LabelImporto(CIr)
                    L_DatiStampa(Riga).PosiY = PosiYtfs + ((CIr + constot) * Altezza10)
                    L_DatiStampa(Riga).PosiX = PosizioneX1
                    L_DatiStampa(Riga).AllineamentoOrizzontale = "V"
                    L_DatiStampa(Riga).Larghezza = LarghezzaPrimaColonna

                Catch ex As Exception

                End Try


            Next


            ' True is returned once the sequence completes, even if some loop iterations were
            ' skipped by their inner handlers.
            Return True

        Catch ex As Exception
            ' The error is reported before False is returned, so the caller can tell that the
            ' slots may be only partly filled.
            VBGenerali.MostraErrore(ex, "Stampa Corpo Stipendio Mese", "")
            Return False

        End Try
    End Function
End Class
