' Lays out one monthly salary page by filling a caller-supplied array of print-cell descriptors
' with texts, positions, sizes and alignment, reading the amounts from the first row of a
' DataTable. The single method works in three passes. It first resets every slot from index 1. It
' then writes a fixed sequence of header cells, framed boxes and total rows down the page,
' following a running Y coordinate. Last, it fills three blocks of label and amount pairs at
' offsets computed from the top of the area. Slots are consumed in order through one counter, so
' the array must hold enough entries for every cell, and Option Strict Off lets the DataRow values
' and the Double coordinates convert implicitly into the descriptor fields.
Option Strict Off
Option Explicit On

Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Returns True when the whole layout is written, and False when an exception reaches the outer
    ''' handler, for example when the table is empty or a total column holds DBNull. On the normal
    ''' path it uses slots 1 to 67: 27 fixed cells, then 18, 8 and 14 cells from the three loops. An
    ''' array too short for the fixed cells fails and returns False, while overruns inside the loops
    ''' are swallowed per item.
    ''' </summary>
    Friend Function StampaCorpoStipendioMensile_StampaPagina(ByRef L_DatiStampa() As VBClassiStampa.StrTipoDatiStampa, _
                TabellaStipendioMensile As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer) As Boolean

        Dim I As Integer
        Dim Altezza As Integer
        Dim AltezzaRiga As Integer
        Dim Vettore() As VbStampaFunzioni.TipoDatiStampa
        Dim VettoreP(,) As VbStampaFunzioni.TipoDatiStampa
        Dim KCar As Decimal
        Dim PosiX As Integer, MaxRiga As Integer, Larghezzafoglio As Integer, Larghezzainformazioni As Integer
        Dim Larghezza() As Integer, csZone() As Integer
        Dim Larghezzaimporti As Integer, larghezzacompetenze As Integer, larghezzaritenute As Integer
        Dim K3 As Double
        Dim PosiyStipendio As Integer, PosiyAssistenzali As Integer, PosiYDetaglio As Integer
        Dim PosiXDes As Integer, PosiXImp As Integer, Posixcom As Integer, posixrit As Integer
        Dim PosiXFin As Integer, PosiYFin As Integer
        Dim RigaDati As DataRow
        Dim K As Integer
        Try
            ' Altezza starts as one standard row height, and the header start below still reads
            ' this value before Altezza is reused as a block height.
            Altezza = Altezza10

            Larghezzafoglio = FoglioStampa.BaseAreaStampa()

            Dim PuntoIns As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

            PosiXFin = FoglioStampa.PosiXFIn
            PosiYFin = FoglioStampa.PosiYFin

            ' The amount, competence and withholding columns share one width from the same
            ' conversion of 35. The description column takes whatever remains of the printable
            ' width, so only it changes with the sheet.
            Larghezzaimporti = VBGenerali.TrasformainCentPollici(35)
            larghezzacompetenze = VBGenerali.TrasformainCentPollici(35)
            larghezzaritenute = VBGenerali.TrasformainCentPollici(35)

            Larghezzainformazioni = Larghezzafoglio - (Larghezzaimporti + larghezzaritenute + larghezzacompetenze)

            PosiX = PuntoIns.X

            ' Left edges of the four columns, from left to right: description, amounts,
            ' competences, withholdings. The withholding edge adds the amount width twice, which
            ' lines up with the competence edge plus its width because all three widths are equal.
            PosiXDes = PosiX
            PosiXImp = PosiX + Larghezzainformazioni
            Posixcom = PosiX + Larghezzainformazioni + Larghezzaimporti
            posixrit = PosiX + Larghezzainformazioni + Larghezzaimporti + Larghezzaimporti

            ' MaxRiga sizes the label and field-name tables to indices 0 to 14; the loops below
            ' use at most indices 1 to 9.
            MaxRiga = 14

            Dim NomeCampo(MaxRiga) As String
            Dim EtiTitolo(MaxRiga) As String
            ReDim Vettore(MaxRiga)
            ReDim csZone(MaxRiga)
            ReDim Larghezza(MaxRiga)

            ReDim VettoreP(10, 10)

            AltezzaRiga = Altezza10

            PosiyStipendio = YIN + AltezzaRiga * 3

            PosiyAssistenzali = PosiyStipendio + AltezzaRiga * 14
            PosiYDetaglio = PosiyAssistenzali + AltezzaRiga * 14


            ' Only the first row is read. An empty table leaves Nothing here, so the first field
            ' read further down throws into the outer handler and the method returns False.
            RigaDati = TabellaStipendioMensile.AsEnumerable.ElementAtOrDefault(0)


            ' Resets every slot from index 1 (index 0 is never touched) to a centered, unframed,
            ' empty text cell one row high and as wide as the description column. Cells set below
            ' then override only what differs, and unused slots print nothing visible. A failure
            ' on one slot is reported and the reset continues with the next.
            For K = 1 To L_DatiStampa.Count - 1
                Try

                    With L_DatiStampa(K)

                        .Aggiornavalori()
                        .TipoDati = "T"
                        .Nome = "Nome"
                        .Testo = ""
                        .Font = Font10I
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .ColoreRettangolo = Brushes.Black

                        .ColoraRettangolo = False
                        .DisegnaRettangolo = False
                        .RapportoAltezzaRiga = 1

                        .AllineamentoOrizzontale = "C"
                        .AllineamentoVerticale = "C"

                        .Altezza = AltezzaRiga
                        .Larghezza = Larghezzainformazioni

                    End With


                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "RigaStampa", "")
                End Try
            Next K

            K = 1

            ' K3 is the running Y of the fixed layout. It starts half a row below YIN (105 for YIN
            ' = 100 and a 10-unit row), and each section advances it by the height just drawn.
            K3 = YIN + (Altezza / 2)

            ' The header strip is three rows tall. Descrizione and Importi span all of it, Totali
            ' takes the top half across two columns, and Competenze and Ritenute share the bottom
            ' half.
            Altezza = AltezzaRiga * 3

            With L_DatiStampa(K)
                .Nome = "NN" & K.ToString
                .Testo = "Descrizione"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = Larghezzainformazioni
                .Altezza = Altezza

            End With

            K = K + 1

            With L_DatiStampa(K)
                .Nome = "NN" & K.ToString
                .Testo = "Importi"
                .PosiX = PosiXImp
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = Larghezzaimporti
                .Altezza = Altezza
            End With

            K = K + 1

            With L_DatiStampa(K)
                .Nome = "NN" & K.ToString
                .Testo = "Totali"
                .PosiX = Posixcom
                .PosiY = K3
                .Altezza = Altezza / 2
                .DisegnaRettangolo = True
                .Larghezza = Larghezzaimporti * 2

            End With

            K = K + 1

            With L_DatiStampa(K)
                .Nome = "NN" & K.ToString
                .Testo = "Competenze"
                .PosiX = Posixcom
                .PosiY = K3 + (Altezza / 2)
                .DisegnaRettangolo = True
                .Larghezza = larghezzacompetenze
                .Altezza = Altezza / 2
            End With

            K = K + 1

            With L_DatiStampa(K)
                .Nome = "NN" & K.ToString
                .Testo = "Ritenute"
                .PosiX = posixrit
                .PosiY = K3 + (Altezza / 2)
                .DisegnaRettangolo = True
                .Larghezza = larghezzacompetenze
                .Altezza = Altezza / 2
            End With

            K = K + 1

            ' Moves below the header strip (105 + 30 = 135 in the example); the next four cells
            ' are the framed boxes, ten rows tall, that enclose the nine salary lines.
            K3 = K3 + Altezza

            Altezza = Altezza10 * 10

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "aaaaa"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = Larghezzainformazioni
                .Altezza = Altezza
            End With

            K = K + 1

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "bbb"
                .PosiX = PosiXImp
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = Larghezzaimporti
                .Altezza = Altezza
            End With

            K = K + 1

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "ccc"
                .PosiX = Posixcom
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzacompetenze
                ' The competence and withholding boxes are two rows taller than the description
                ' and amount boxes. In the example they run from 135 to 255 against 135 to 235, so
                ' they also frame the Totale Emolumenti row placed under the shorter boxes.
                .Altezza = Altezza + (Altezza10 * 2)
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "B"
            End With

            K = K + 1

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "dd"
                .PosiX = posixrit
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzaritenute
                .Altezza = Altezza + (Altezza10 * 2)
            End With

            K = K + 1

            ' Gives 235 in the example: the total row starts exactly where the description and
            ' amount boxes end.
            K3 = K3 + Altezza

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = "Totale Emolumenti"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = (Larghezzainformazioni + Larghezzaimporti)
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With

            K = K + 1

            ' Implicit conversion of the column value to Decimal; a DBNull or non-numeric value
            ' throws into the outer handler. The amount prints with two decimals under
            ' competences.
            KCar = RigaDati("TotaleImpstipendio")

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = KCar.ToString("N2")
                .PosiX = Posixcom
                .PosiY = K3
                .Larghezza = larghezzacompetenze
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With

            K = K + 1

            ' The contributions section header starts at 255 and is two rows tall.
            K3 = K3 + (Altezza10 * 2)

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = "Ritenute assistenziali e Previdenziali"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = Larghezzainformazioni + Larghezzaimporti
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"
            End With

            K = K + 1

            ' The competence and withholding boxes of this block start at the header row and run
            ' 14 rows, from 255 to 395 in the example, covering the header, the lines and the
            ' following total row.
            Altezza = Altezza10 * 14

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "eee"
                .PosiX = Posixcom
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzacompetenze
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With

            K = K + 1

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "fffff"
                .PosiX = posixrit
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzaritenute
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With

            K = K + 1

            ' The description and amount boxes are four rows shorter (100) and start two rows
            ' lower, below the section header, so they end at 375 where the total row begins.
            Altezza = Altezza - (Altezza10 * 4)

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "gggg"
                .PosiX = PosiXDes
                .PosiY = K3 + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = Larghezzainformazioni
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With


            K = K + 1
            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "gggg  oooo"
                .PosiX = PosiXImp
                .PosiY = K3 + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = Larghezzaimporti
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With

            K = K + 1
            ' Skips the header and the shorter boxes: 255 + 100 + 20 = 375 in the example.
            K3 = K3 + (Altezza + (Altezza10 * 2))

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = "Totale Ritenute previdenziali"
                .PosiX = PosiXDes

                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = (Larghezzainformazioni + Larghezzaimporti)
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With

            K = K + 1

            ' This total goes in the withholding column, while Totale Emolumenti sits under
            ' competences.
            KCar = RigaDati("TotaleRitenute")

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = KCar.ToString("N2")
                .PosiX = posixrit
                .PosiY = K3
                .Larghezza = larghezzaritenute
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With

            K = K + 1

            K3 = K3 + (Altezza10 * 2)

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = "Dettaglio Ritenute fiscali"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = (Larghezzaimporti + Larghezzainformazioni)
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"
            End With

            K = K + 1

            ' In the tax detail block, the description and amount boxes are 12 rows tall below the
            ' two-row header (415 to 535). The competence and withholding boxes run 16 rows from
            ' the header (395 to 555) so they also frame the IRPEF row.
            Altezza = Altezza10 * 12

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "hhhhhh"
                .PosiX = PosiXDes
                .PosiY = K3 + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = Larghezzainformazioni
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With

            K = K + 1

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "iiiiii"
                .PosiX = PosiXImp
                .PosiY = K3 + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = Larghezzaimporti
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"
            End With

            K = K + 1

            Altezza = Altezza10 * 16

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "llll"
                .PosiX = Posixcom
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzacompetenze
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With

            K = K + 1

            With L_DatiStampa(K)
                .TipoDati = "R"
                .Nome = "NN" & K.ToString
                .Testo = "mmmmmmm"
                .PosiX = posixrit
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzaritenute
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With

            K = K + 1
            ' Advances by 16 rows minus 2, so the IRPEF row lands at 535, right under the shorter
            ' boxes and inside the taller ones.
            K3 = K3 + (Altezza - (Altezza10 * 2))

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = "IRPEF"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = (Larghezzainformazioni + Larghezzaimporti)
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With

            K = K + 1

            KCar = RigaDati("Irpef")

            With L_DatiStampa(K)

                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = KCar.ToString("N2")

                .PosiX = posixrit
                .PosiY = K3
                .Larghezza = larghezzaritenute
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With

            K = K + 1
            ' Stipendio Netto starts at 555, where the tall boxes end, and is three rows tall; its
            ' amount spans both the competence and withholding columns.
            K3 = K3 + (Altezza10 * 2)

            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = "Stipendio Netto"
                .PosiX = PosiXDes
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = (Larghezzainformazioni + Larghezzaimporti)
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
            End With

            K = K + 1

            KCar = RigaDati("StipendioNetto")
            With L_DatiStampa(K)
                .TipoDati = "T"
                .Nome = "NN" & K.ToString
                .Testo = KCar.ToString("N2")

                .PosiX = Posixcom
                .PosiY = K3
                .DisegnaRettangolo = True
                .Larghezza = larghezzacompetenze + larghezzaritenute
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With

            ' Salary block: labels and DataRow column names are paired by index. Entry 8 has an
            ' empty label, so its amount prints with a blank description.
            EtiTitolo(1) = "Stipendio Mensile depurato IIS Conglobato"
            EtiTitolo(2) = "Contingenza"
            EtiTitolo(3) = "Compenso Professionale"
            EtiTitolo(4) = "Vacanza Contratturale"
            EtiTitolo(5) = "Aumento"
            EtiTitolo(6) = "Ore Aggiuntive"
            EtiTitolo(7) = "Adpersonam"
            EtiTitolo(8) = ""
            EtiTitolo(9) = "Tredicesima"

            NomeCampo(1) = "StipendioBase"
            NomeCampo(2) = "ContingenzaBase"
            NomeCampo(3) = "RetribuzioneProfessionale"
            NomeCampo(4) = "VacanzaContratto"
            NomeCampo(5) = "AumentoContratto"
            NomeCampo(6) = "OreAggiuntive"
            NomeCampo(7) = "AdPersonam"
            NomeCampo(8) = "Imp03"
            NomeCampo(9) = "ImpTredicesima"


            ' Each item takes two consecutive slots, amount then label, on the same line; after
            ' the 27 fixed cells this fills slots 28 to 45. In the example, lines land at 140 to
            ' 220, inside the box that runs from 135 to 235. When a field read fails, the Catch
            ' drops the item silently. Its amount slot keeps the reset values, and because K
            ' advanced only once, later items are written one slot lower.
            For I = 1 To 9
                Try
                    K = K + 1

                    KCar = RigaDati(NomeCampo(I))

                    L_DatiStampa(K).Testo = KCar.ToString("N2")
                    L_DatiStampa(K).PosiY = PosiyStipendio + (I * AltezzaRiga)
                    L_DatiStampa(K).PosiX = PosiXImp
                    L_DatiStampa(K).AllineamentoOrizzontale = "L"
                    L_DatiStampa(K).Larghezza = larghezzaritenute

                    K = K + 1

                    L_DatiStampa(K).Testo = EtiTitolo(I)
                    L_DatiStampa(K).PosiY = PosiyStipendio + (I * AltezzaRiga)
                    L_DatiStampa(K).PosiX = PosiXDes
                    L_DatiStampa(K).AllineamentoOrizzontale = "V"
                    L_DatiStampa(K).Larghezza = Larghezzainformazioni

                Catch ex As Exception

                End Try

            Next

            ' Contribution block: here EtiTitolo holds column names, and both the amount and the
            ' label text are read from the DataRow. The loop uses only the first four entries.
            EtiTitolo(1) = "EtiRiduz01"
            EtiTitolo(2) = "EtiRiduz02"
            EtiTitolo(3) = "EtiRiduz03"
            EtiTitolo(4) = "EtiRiduz04"
            EtiTitolo(5) = "EtiRiduz05"


            NomeCampo(1) = "ImpRiduz01"
            NomeCampo(2) = "ImpRiduz02"
            NomeCampo(3) = "ImpRiduz03"
            NomeCampo(4) = "ImpRiduz04"
            NomeCampo(5) = "ImpRiduz04"

            For I = 1 To 4
                Try
                    K = K + 1

                    Dim KCar1 As Decimal = RigaDati(NomeCampo(I))

                    L_DatiStampa(K).Testo = KCar1.ToString("N2")
                    L_DatiStampa(K).PosiY = PosiyAssistenzali + (I * AltezzaRiga)
                    L_DatiStampa(K).PosiX = PosiXImp
                    L_DatiStampa(K).AllineamentoOrizzontale = "L"
                    L_DatiStampa(K).Larghezza = larghezzaritenute

                    K = K + 1

                    ' The label is the column value itself. If reading it throws, the label slot
                    ' keeps its reset values and K has already moved past it, so later items keep
                    ' their usual slots.
                    Dim KCar2 As String = RigaDati(EtiTitolo(I))

                    L_DatiStampa(K).Testo = RigaDati(EtiTitolo(I))
                    L_DatiStampa(K).PosiY = PosiyAssistenzali + (I * AltezzaRiga)
                    L_DatiStampa(K).PosiX = PosiXDes
                    L_DatiStampa(K).AllineamentoOrizzontale = "V"
                    L_DatiStampa(K).Larghezza = Larghezzainformazioni

                Catch ex As Exception

                End Try

            Next

            EtiTitolo(1) = "Imponibile Irpef"
            EtiTitolo(2) = "Irpef al lordo delle detrazioni"
            EtiTitolo(3) = "Detrazione Lavoro Dipendente"
            EtiTitolo(4) = "Detrazione Coniuge"
            EtiTitolo(5) = "Detrazione Figli"
            EtiTitolo(6) = "Detrazione Altri Familiari"
            EtiTitolo(7) = "Irpef Regionale"

            NomeCampo(1) = "ImponibileIrpef"
            NomeCampo(2) = "IrpefLordo"
            NomeCampo(3) = "DetLavDip"
            NomeCampo(4) = "DetConiuge"
            NomeCampo(5) = "DetFigli"
            NomeCampo(6) = "DetAltriFamiliari"
            NomeCampo(7) = "IrpefRegionale"

            ' Riga inserts one blank row before item 3, separating the first two figures from the
            ' deductions. Items land on rows 1, 2, 4, 5, 6, 7 and 8 of the block, at 420 to 490 in
            ' the example, inside the box that runs from 415 to 535.
            Dim Riga As Integer = 0

            For I = 1 To 7
                Try
                    If I = 3 Then Riga = Riga + 1


                    K = K + 1

                    Dim KCarA As Decimal = RigaDati(NomeCampo(I))

                    L_DatiStampa(K).Testo = KCarA.ToString("N2")
                    L_DatiStampa(K).PosiY = PosiYDetaglio + ((I + Riga) * AltezzaRiga)
                    L_DatiStampa(K).PosiX = PosiXImp
                    L_DatiStampa(K).AllineamentoOrizzontale = "L"
                    L_DatiStampa(K).Larghezza = larghezzaritenute

                    K = K + 1

                    L_DatiStampa(K).Testo = EtiTitolo(I)
                    L_DatiStampa(K).PosiY = PosiYDetaglio + ((I + Riga) * AltezzaRiga)
                    L_DatiStampa(K).PosiX = PosiXDes
                    L_DatiStampa(K).AllineamentoOrizzontale = "V"
                    L_DatiStampa(K).Larghezza = Larghezzainformazioni

                Catch ex As Exception

                End Try

            Next

        Catch ex As Exception
            ' Any exception not caught per item, such as an empty table, a missing total column or
            ' too short an array, is shown and returned as False. Slots already written keep their
            ' new values.
            VBGenerali.MostraErrore(ex, "Stampa Corpo Stipendio Mese", "")
            StampaCorpoStipendioMensile_StampaPagina = False
            Exit Function
        End Try

        StampaCorpoStipendioMensile_StampaPagina = True

    End Function

End Class
