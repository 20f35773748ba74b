''' <summary>
''' Routines di calcolo dell'inquadramento economico del personale
''' </summary>
''' <remarks></remarks>
Module VbInquadramenti
    ''' <summary>
    ''' Module-level dataset shared by every call; InquadramentoDSGA appends its finished row to the
    ''' "InquadroDSGA" table here and then accepts the changes.
    ''' </summary>
    Friend DsInquadramenti As New DtsInquadramenti
    ''' <summary>
    ''' The table is created and added to DsArcPensDip when the module initialises, with no columns;
    ''' EldazaCreaTabellaInquadro96 supplies them, so it must run before rows with those columns are
    ''' built.
    ''' </summary>
    Friend TBInquadro96 As DataTable = DsArcPensDip.Tables.Add("Inquadro96")


    ''' <summary>
    ''' Places an employee on the 1996 pay scale from the position held at DataFine95. It fills
    ''' fields of the row passed in but never adds that row to a table. In order, it reads the 1995
    ''' band and steps, picks the 1996 band and its next change, compares 1995 and 1996 pay, and
    ''' then spreads the pay gap of the next legal and economic band changes over 1996 and 1997.
    ''' Several early exits leave the row only partly filled.
    ''' </summary>
    Public Sub Inquadramento96(ByVal MansioneStipendio95 As Byte, ByVal MansioneFunzione95 As Integer, ByVal Mesitotali95 As Integer, ByVal MesiEconomici95 As Integer, ByVal MesiFunzione95 As Integer, ByRef RigaInquadro96 As DataRow)

        Dim Rispo As Integer, TestoErrore As String
        Dim MesiDiff As Integer, MesiRif95 As Integer, ClasseRif96 As Integer, MesiTotali As Integer
        Dim PosStip95 As Integer, PosFunz95 As Integer, GiorniFunz95 As Integer, GiorniEconFunz95 As Integer
        Dim ClasseFunz95 As Integer, AnniFunzRif95 As Integer, DiffMeseFunz As Integer, DiffAnniFunz As Integer
        Dim ClasseStip95 As Integer, Scatti95 As Integer, MesiMancTot95 As Integer, MesiMancGiur95 As Integer
        Dim ClasseStip96 As Integer, Scatti96 As Integer, MesiMancTot96 As Integer, MesiMancGiur96 As Integer
        Dim ClasseStip97 As Integer, Scatti97 As Integer, MesiMancTot97 As Integer, MesiMancGiur97 As Integer
        Dim StatoCalcolo As Integer, Stato As Integer, DataProssimoCambio As Date
        Dim strClasse95 As String = "", strNomeClasse As String = ""
        Dim CodiceClasse96 As Byte, ClasseEcRif96 As Integer, AnniEconomici As Integer, AnniNellaClasse96 As Integer, MesiclasseEc96 As Integer
        Dim AnniMancanti As Integer, AnniEconomici96 As Integer, ImportoOreAggiornam As Single, OreAggiornamento As Integer, DataRif96 As Date
        Dim CodicePers As String, AdPers As Decimal, Stip95 As Decimal, Funz95 As Decimal, AdpersonaMensile95 As Decimal, StipTot95 As Decimal
        Dim Stip96 As Decimal, DifferenzaStInq96 As Decimal, DiffMeseStip As Integer, DiffStipEc96 As Decimal, AnnoFunz2000 As Integer
        Dim StipBase95 As Decimal, MesiEcRif96 As Integer, GiorniEc96 As Integer, MesiRif96 As Integer, GiorniRif96 As Integer
        Dim DiffStip96 As Decimal, DiffFunz96 As Decimal, DiffStipTot96 As Decimal, EtaEconMesi As Decimal, TotEtaMesi As Decimal, Rateo96 As Decimal, DataClasse96 As Date
        Dim MesiEcRif97 As Integer, GiorniEc97 As Integer, MesiRif97 As Integer, GiorniRif97 As Integer, MesiMatur97 As Integer
        Dim DiffStipTot97 As Decimal, MesiClasse97 As Integer, Rateo97 As Decimal, DataClasse97 As Date
        Dim Incremento96 As Decimal, Incremento97 As Decimal, MesiMaturati96 As Integer, MesiMaturati97 As Integer
        Dim MesiComplessivi96 As Integer, MesiComplessivi97 As Integer, Rateo96Annuale As Decimal, Rateo97Annuale As Decimal
        Dim IncrRateo97 As Decimal, RateoMese96 As Decimal, RateoMese97 As Decimal, RateoAnnuo96 As Decimal, RateoAnnuo97 As Decimal

        ' Any runtime error jumps to ErrInq96. Fields already written to the row stay written.
        On Error GoTo ErrInq96

        '**********************************    NB  *********************************************************
        ' non sono inserite le mansioni del sostegno
        ' e quelle alle dirette dipendenze (codici 10-11-12-13)
        '************************************************************************************************
        Select Case MansioneStipendio95
            ' These codes leave the row and FlagInquadramenti untouched.
            Case 10, 11, 12, 13
                Exit Sub
            Case Else

                ' Rispo is the count of total months at end of 1995. A negative value rejects the
                ' employee. Values 1 to 12 are the first year, which is also rejected. Zero
                ' matches neither case, so the calculation goes on.
                Rispo = Mesitotali95

                Select Case Rispo
                    Case Is < 0
                        TestoErrore = "L'immissione in ruolo è successiva al 01.01.1996"
                        MsgBar(TestoErrore, 1)
                        Exit Sub
                    Case 1 To 12
                        TestoErrore = "L'immissione in ruolo è inferiore ad un anno, si è nell'anno di straordinariato"
                        MsgBar(TestoErrore, 1)
                        Exit Sub
                End Select


                IncrRateo97 = 0
                RateoMese96 = 0
                RateoMese97 = 0
                ClasseEcRif96 = 0
                MesiRif95 = 0

                ' MesiDiff is the months that count both legally and economically, that is, total
                ' months minus the purely economic ones. For example, 150 total and 30 economic
                ' months give 120, stored as 10 years and 0 months.
                MesiDiff = Mesitotali95 - MesiEconomici95
                ClasseRif96 = 0

                RigaInquadro96("CodiceMansione") = MansioneStipendio95.ToString


                RigaInquadro96("DataCorrente") = DataFine95.AddDays(1)
                ' Integer division and Mod split each month count into whole years and remaining
                ' months, for example 125 months into 10 and 5.
                RigaInquadro96("AnniGiuridEcon") = MesiDiff \ 12
                RigaInquadro96("MesiGiuridEcon") = MesiDiff Mod 12
                RigaInquadro96("AnniSoloEcon") = MesiEconomici95 \ 12
                RigaInquadro96("MesiSoloEcon") = MesiEconomici95 Mod 12
                RigaInquadro96("AnniComplessivi") = Mesitotali95 \ 12
                RigaInquadro96("MesiComplessivi") = Mesitotali95 Mod 12

                ' Positions are turned into days at 30 per month, the same convention
                ' CalcolaPosizStipGiorni expects. Two copies of the same day counts are kept
                ' because that routine's economic-days argument is ByRef and can be set to 0. The
                ' first call may clear GiorniEconFunz95 without touching PosFunz95, and the
                ' reverse holds for the second call.
                PosStip95 = Mesitotali95 * 30
                PosFunz95 = MesiEconomici95 * 30
                GiorniFunz95 = Mesitotali95 * 30
                GiorniEconFunz95 = MesiEconomici95 * 30

                ' cerca anno e classe funzione 95
                CalcolaPosizStipGiorni(DataFine95, GiorniFunz95, GiorniEconFunz95, MansioneFunzione95, ClasseFunz95, strClasse95, AnniFunzRif95, DiffMeseFunz, DiffAnniFunz, DataProssimoCambio, StatoCalcolo)

                '********************************************
                ' cerca anno e classe stipendio 95 
                '********************************************
                CalcolaPosizStipGiorni(DataFine95, PosStip95, PosFunz95, MansioneStipendio95, ClasseStip95, strClasse95, Scatti95, MesiMancTot95, MesiMancGiur95, DataProssimoCambio, StatoCalcolo)

                ' ClasseStip95 is the band year found by the second CalcolaPosizStipGiorni call
                ' for the salary code. Scatti95 is the number of band rows between the legal band
                ' and the band reached by total days.
                RigaInquadro96("Anni95") = ClasseStip95
                RigaInquadro96("Scatti95") = Scatti95

                ' The 1996 tables are read with the same code as the 1995 salary. MesiTotali keeps
                ' the total months for the gap test further down.
                CodiceClasse96 = MansioneStipendio95
                MesiTotali = Mesitotali95
                '********************************************
                ' cerca la classe 96 
                '********************************************
                AnniEconomici = 0
                MesiclasseEc96 = 0
                ' Passing the day after DataFine95 turns on ClasseStipendioGiorni's rule that
                ' rounds six or more leftover months up to a full year. The added day makes its
                ' month count round up by one. By position, AnniEconomici receives the months
                ' still missing, AnniNellaClasse96 the years done in the band, and MesiclasseEc96
                ' the start year of the next band. Trace: 150 total and 30 economic months give
                ' 151 counted months, 10 years, band 9, next band 15 and 60 missing months.
                ClasseEcRif96 = ClasseStipendioGiorni(DataFine95.AddDays(1), PosStip95 + 1, PosFunz95 + 1, CodiceClasse96, AnniEconomici, AnniNellaClasse96, MesiclasseEc96, strNomeClasse)

                ' Despite its name, AnniMancanti is the width of the current band in years: next
                ' band start minus current band start, for example 15 − 9 = 6.
                AnniMancanti = MesiclasseEc96 - ClasseEcRif96

                ' Missing months become whole years, for example 60 → 5. This value drives the
                ' training hours, the change date and the later early exit.
                AnniEconomici96 = AnniEconomici \ 12

                ' Bands from 35 upward have no further change. Their change date is pushed to 2100
                ' and no hours are assigned.
                If ClasseEcRif96 < 35 Then
                    Select Case MansioneStipendio95
                        ' Codes below 3 spread 60 hours over the band width and other codes spread
                        ' 100. Band 0 uses fixed per-year figures instead. Example: code 3 in band
                        ' 9 gives 100/6 ≈ 16.67 per year, and 5 missing years give CInt(83.3) = 83
                        ' hours.
                        Case Is < 3
                            If ClasseEcRif96 = 0 Then
                                ImportoOreAggiornam = 10
                            Else
                                ImportoOreAggiornam = 60 / AnniMancanti
                            End If
                        Case Else
                            If ClasseEcRif96 = 0 Then
                                ImportoOreAggiornam = 100 / 6
                            Else
                                ImportoOreAggiornam = 100 / AnniMancanti
                            End If
                    End Select

                    ' With zero missing years OreAggiornamento keeps its initial 0.
                    If AnniEconomici96 > 0 Then
                        OreAggiornamento = CInt(ImportoOreAggiornam * AnniEconomici96)
                    End If

                    ' The next change falls on 1 January of 1996 plus the whole missing years, for
                    ' example 5 years → 1 January 2001.
                    DataRif96 = DateSerial(1996 + AnniEconomici96, 1, 1)
                Else
                    DataRif96 = DateSerial(2100, 1, 1)
                    OreAggiornamento = 0
                End If

                ' The field names do not all match their content. "AnniMancanti" receives the
                ' missing years, and "ClasseSuccessiva" and "AnnoClasseSuccessivaAssegnata" both
                ' receive the next band's start year.
                RigaInquadro96("Classe96") = ClasseEcRif96.ToString
                RigaInquadro96("AnniNellaClasse") = AnniNellaClasse96
                RigaInquadro96("AnniMancanti") = AnniEconomici96
                RigaInquadro96("OreAggiornamento") = OreAggiornamento
                RigaInquadro96("DataProssimoCambio") = DataRif96
                RigaInquadro96("ClasseSuccessiva") = MesiclasseEc96

                RigaInquadro96("AnnoClasse96Assegnata") = ClasseEcRif96
                RigaInquadro96("NomeClasse96Assegnata") = strNomeClasse

                RigaInquadro96("AnnoClasseSuccessivaAssegnata") = MesiclasseEc96
                ' The next band's label is looked up for the change date and the next band's start
                ' year.
                RigaInquadro96("NomeClasseSuccessivaAssegnata") = VbCarriera.Nomeclasse95(DataRif96, MesiclasseEc96)

                ' An empty personal code is passed to VacanzAumento for the 1995 increase.
                CodicePers = ""

                ' CALCOLO 95
                AdPers = VBLeggeImporti.ImpAdPersona(DataFine95, Stato)
                ' The 1995 salary is the band amount for ClasseStip95 plus the step increments for
                ' Scatti95. CType to Byte raises an overflow, handled by ErrInq96, when Scatti95
                ' falls outside 0 to 255.
                Stip95 = VBLeggeImporti.ImpStipendi(ClasseStip95, MansioneStipendio95, DataFine95) + VBLeggeImporti.ImpAumentiStip(DataFine95, MansioneStipendio95, CType(Scatti95, Byte), 1)
                Funz95 = VBLeggeImporti.ImpFunzione(ClasseFunz95, MansioneFunzione95, DataFine95) + VBLeggeImporti.ImpAumentiFunz(DataFine95, MansioneFunzione95, CType(AnniFunzRif95, Byte))

                AdpersonaMensile95 = VBLeggeImporti.VacanzAumento(DataFine95, ClasseStip95, MansioneStipendio95, CodicePers)


                ' The 1995 total adds function pay, salary, a fixed 240000, the monthly increase
                ' and the ad personam amount.
                StipTot95 = Funz95 + Stip95 + 240000 + AdpersonaMensile95 + AdPers

                ' The stored Stip95 includes the fixed 240000, while the Stip95 variable does not.
                RigaInquadro96("Stip95") = Stip95 + 240000
                RigaInquadro96("Funz95") = Funz95
                RigaInquadro96("Aumenti95") = AdpersonaMensile95
                RigaInquadro96("StipTot95") = StipTot95


                ' CALCOLO 96 
                Stip96 = VBLeggeImporti.ImpStipendi(ClasseEcRif96, CodiceClasse96, DataFine95.AddDays(1))

                ' The 1996 pay is only the band amount for the chosen 1996 band on the first day
                ' after DataFine95, so StipTot96 equals Stip96.
                RigaInquadro96("Stip96") = Stip96
                RigaInquadro96("StipTot96") = Stip96
                ' The part of the 1995 total that the 1996 pay does not cover is kept as an ad
                ' personam amount. Any gap under 1000, including every negative one, is stored as
                ' 0. For example, a gap of 500 → 0.
                DifferenzaStInq96 = StipTot95 - Stip96

                If DifferenzaStInq96 < 1000 Then
                    DifferenzaStInq96 = 0
                End If

                RigaInquadro96("AdPersonaAnnuale") = DifferenzaStInq96

                ' With two or fewer whole years to the next band there is no accrual to compute.
                If AnniEconomici96 <= 2 Then
                    Exit Sub
                End If

                ' DiffMeseStip is the months from the current total to the next band start, for
                ' example 15×12 − 150 = 30. Six months or fewer ends the routine before any
                ' accrual is computed, so FlagInquadramenti is not set.
                DiffMeseStip = MesiclasseEc96 * 12 - MesiTotali
                If DiffMeseStip <= 6 Then
                    Exit Sub
                End If

                '*********************************************************************
                ' Calcolo del rateo maturato sulle differenze di stipendio
                ' per i passaggi di classe nel 1996 e nel 1997
                '*********************************************************************

                Select Case MansioneStipendio95
                    ' DiffStipEc96 is the amount per step that is subtracted when the step count
                    ' changes between positions. Codes not listed leave it at 0, so steps then
                    ' have no effect.
                    Case 1   'scuola infanzia
                        DiffStipEc96 = 228000
                        AnnoFunz2000 = 240
                    Case 2  'scuola elementare
                        DiffStipEc96 = 288000
                        AnnoFunz2000 = 240
                    Case 3  'Scuola media
                        DiffStipEc96 = 360000
                        AnnoFunz2000 = 216
                    Case 4, 5  'Biblioteche
                        DiffStipEc96 = 360000
                        AnnoFunz2000 = 216
                    Case 6  'Programmatori ed Analisti
                        DiffStipEc96 = 360000
                        AnnoFunz2000 = 216
                    Case 7  'Scuola Superiore
                        DiffStipEc96 = 432000
                        AnnoFunz2000 = 216
                    Case 8  'Laboratori e officine
                        DiffStipEc96 = 432000
                        AnnoFunz2000 = 192
                    Case 9  'Conserv musicali e accademie
                        DiffStipEc96 = 528000
                        AnnoFunz2000 = 288
                    Case 10, 11  'Istituto d'arte
                        DiffStipEc96 = 600000
                        AnnoFunz2000 = 1200
                End Select

                ' StipBase95 is the bare band amount at DataFine95, without steps or the fixed
                ' addition. It is the base for the legal-change difference.
                StipBase95 = VBLeggeImporti.ImpStipendi(ClasseStip95, CodiceClasse96, DataFine95)

                ' prossimo passaggio giuridico
                MesiEcRif96 = MesiEconomici95
                ' The legal position is rebuilt at the moment of the next legal change. For
                ' example, 150 total months plus 18 months to the change give 168 months, or 5040
                ' days.
                GiorniEc96 = MesiEconomici95 * 30
                MesiRif96 = Mesitotali95 + MesiMancGiur95
                GiorniRif96 = (Mesitotali95 + MesiMancGiur95) * 30
                ' This call overwrites ClasseStip96, Scatti96 and the 96 missing-month outputs
                ' with the figures for that future position. strClasse95 and DataProssimoCambio
                ' are overwritten too.
                CalcolaPosizStipGiorni(DataFine95, GiorniRif96, GiorniEc96, MansioneStipendio95, ClasseStip96, strClasse95, Scatti96, MesiMancTot96, MesiMancGiur96, DataProssimoCambio, StatoCalcolo)

                ' The difference is the gain in band amount at the legal change, less the steps
                ' lost times the per-step amount. For example, 2 steps lost at 360000 subtract
                ' 720000.
                DiffStip96 = VBLeggeImporti.ImpStipendi(ClasseStip96, CodiceClasse96, DataFine95) - StipBase95 - (Scatti95 - Scatti96) * DiffStipEc96
                ' The function-pay gain is read with the salary band years under the function
                ' code.
                DiffFunz96 = VBLeggeImporti.ImpFunzione(ClasseStip96, MansioneFunzione95, DataFine95) - VBLeggeImporti.ImpFunzione(ClasseStip95, MansioneFunzione95, DataFine95)
                DiffStipTot96 = DiffStip96 + DiffFunz96

                ' ClasseStip96 is replaced by the future month count over 12, rounded by CInt,
                ' which rounds halves to even. So 168 months → 14, and 174 months → 14.5 → 14.
                ClasseStip96 = CInt(MesiRif96 / 12)
                ' EtaEconMesi counts legal-and-economic months already spent beyond the current
                ' band start. TotEtaMesi counts the months between the two band years. For
                ' example, 120 − 9×12 = 12 months out of (14 − 9)×12 = 60.
                EtaEconMesi = MesiDiff - ClasseStip95 * 12
                TotEtaMesi = (ClasseStip96 - ClasseStip95) * 12

                ' When the months spent exceed the span, one span is removed.
                If EtaEconMesi > TotEtaMesi Then
                    EtaEconMesi = EtaEconMesi - TotEtaMesi
                End If

                ' The factors of 18 cancel, leaving a proportional share: DiffStipTot96 ×
                ' EtaEconMesi / TotEtaMesi. For example, 120000 × 12 / 60 = 24000. A zero span
                ' gives a non-finite Double, and storing it in the Decimal raises an overflow that
                ' ErrInq96 handles.
                Rateo96 = 18 * CDbl(DiffStipTot96) * CDbl(EtaEconMesi) / CDbl(TotEtaMesi * 18)
                ' The legal change is dated MesiMancGiur95 − 1 months after DataFine95, and
                ' DateAdd clamps the day to the month's length.
                DataClasse96 = DateAdd("m", MesiMancGiur95 - 1, DataFine95)

                ' prossimo passaggio economico
                MesiEcRif97 = MesiEconomici95
                ' The same rebuild is done for the next economic (total) change, using the total
                ' missing months.
                GiorniEc97 = MesiEcRif97 * 30
                MesiRif97 = Mesitotali95 + MesiMancTot95
                GiorniRif97 = MesiRif97 * 30
                ' This call fills ClasseStip97 and Scatti97 for the position reached at that
                ' change.
                CalcolaPosizStipGiorni(DataFine95, GiorniRif97, GiorniEc97, MansioneStipendio95, ClasseStip97, strClasse95, Scatti97, MesiMancTot97, MesiMancGiur97, DataProssimoCambio, StatoCalcolo)

                ' Unlike the legal case, matured months here are counted from total months beyond
                ' the current band start.
                MesiMatur97 = Mesitotali95 - ClasseStip95 * 12
                ' DiffStip96 and DiffFunz96 are reused to hold the differences for the economic
                ' change.
                DiffStip96 = VBLeggeImporti.ImpStipendi(ClasseStip97, CodiceClasse96, DataFine95) - VBLeggeImporti.ImpStipendi(ClasseStip95, CodiceClasse96, DataFine95) - (Scatti95 - Scatti97) * DiffStipEc96
                DiffFunz96 = VBLeggeImporti.ImpFunzione(ClasseStip97, MansioneFunzione95, DataFine95) - VBLeggeImporti.ImpFunzione(ClasseStip95, MansioneFunzione95, DataFine95)
                DiffStipTot97 = DiffStip96 + DiffFunz96
                MesiClasse97 = (ClasseStip97 - ClasseStip95) * 12
                Rateo97 = 0
                ' Rateo97 is computed only for a positive span. Its denominator is
                ' MesiClasse97×12, so the result is 1.5 times the proportional share. For example,
                ' 18 × 120000 × 30 / (60×12) = 90000.
                If MesiClasse97 > 0 Then
                    Rateo97 = 18 * CDbl(DiffStipTot97) * MesiMatur97 / (MesiClasse97 * 12)
                End If
                ' The economic change is dated the same way as the legal one, using the total
                ' missing months.
                DataClasse97 = DateAdd("m", MesiMancTot95 - 1, DataFine95)

                ' attribuzione dei ratei al 1996 e al 1997
                If DataClasse96 = DataClasse97 Then
                    ' When both changes fall on the same date, the legal figures go to 1996 if
                    ' that date is by 31 December 1996, or to 1997 if it is in 1997. A later date
                    ' assigns nothing.
                    If DataClasse96 <= DateSerial(1996, 12, 31) Then
                        Rateo96Annuale = Rateo96
                        Incremento96 = DiffStipTot96
                        MesiComplessivi96 = CInt(TotEtaMesi)
                        MesiMaturati96 = CInt(EtaEconMesi)
                    ElseIf DataClasse96 > DateSerial(1996, 12, 31) And DataClasse97 <= DateSerial(1997, 12, 31) Then
                        Rateo97Annuale = Rateo96
                        Incremento97 = DiffStipTot96
                        MesiComplessivi97 = CInt(TotEtaMesi)
                        MesiMaturati97 = CInt(EtaEconMesi)
                    End If
                ElseIf DataClasse96 > DataClasse97 Then
                    ' The economic change comes first. If it falls in 1996, its figures become the
                    ' 1996 increment. A legal change dated 31 December 1996 through 1997 then adds
                    ' the remaining gap (legal difference minus economic difference) to 1997, with
                    ' its own 1.5-factor accrual. The date 31 December 1996 satisfies both tests.
                    If DataClasse97 <= DateSerial(1996, 12, 31) Then
                        Rateo96Annuale = Rateo97
                        Incremento96 = DiffStipTot97
                        MesiComplessivi96 = MesiClasse97
                        MesiMaturati96 = MesiMatur97
                        If DataClasse96 >= DateSerial(1996, 12, 31) And DataClasse96 <= DateSerial(1997, 12, 31) Then
                            Incremento97 = DiffStipTot96 - DiffStipTot97
                            MesiComplessivi97 = MesiClasse97
                            MesiMaturati97 = CInt(EtaEconMesi)
                            If MesiComplessivi97 > 0 Then
                                Rateo97Annuale = 18 * CDbl(Incremento97) * MesiMaturati97 / (MesiComplessivi97 * 12)
                            End If
                        End If
                    ElseIf DataClasse97 > DateSerial(1996, 12, 31) And DataClasse97 <= DateSerial(1997, 12, 31) Then
                        Rateo97Annuale = Rateo97
                        Incremento97 = DiffStipTot97
                        MesiComplessivi97 = MesiClasse97
                        MesiMaturati97 = MesiMatur97
                    End If
                ElseIf DataClasse96 < DataClasse97 Then
                    ' This mirrors the previous branch when the legal change comes first. The 1997
                    ' part takes the economic difference minus the legal one, over the legal span.
                    If DataClasse96 <= DateSerial(1996, 12, 31) Then
                        Rateo96Annuale = Rateo96
                        Incremento96 = DiffStipTot96
                        MesiComplessivi96 = CInt(TotEtaMesi)
                        MesiMaturati96 = CInt(EtaEconMesi)
                        If DataClasse97 >= DateSerial(1996, 12, 31) And DataClasse97 <= DateSerial(1997, 12, 31) Then
                            Incremento97 = DiffStipTot97 - DiffStipTot96
                            MesiComplessivi97 = CInt(TotEtaMesi)
                            MesiMaturati97 = MesiMatur97
                            Rateo97Annuale = 18 * CDbl(Incremento97) * MesiMaturati97 / (MesiComplessivi97 * 12)
                        End If
                    ElseIf DataClasse96 > DateSerial(1996, 12, 31) And DataClasse96 <= DateSerial(1997, 12, 31) Then
                        Rateo97Annuale = Rateo96
                        Incremento97 = DiffStipTot96
                        MesiComplessivi97 = CInt(TotEtaMesi)
                        MesiMaturati97 = CInt(EtaEconMesi)
                    End If
                End If

                ' The 1996 accrual is written only when the figure chosen above is positive and
                ' its span is non-zero. It is then recomputed from the chosen increment as
                ' Incremento96 × MesiMaturati96 / MesiComplessivi96. Otherwise these 1996 fields
                ' are left unset.
                If Rateo96Annuale > 0 And MesiComplessivi96 > 0 Then
                    Rateo96Annuale = 18 * CDbl(Incremento96) * MesiMaturati96 / (MesiComplessivi96 * 18)
                    RigaInquadro96("Incremento96") = Incremento96
                    RigaInquadro96("MesiMaturati96") = MesiMaturati96
                    RigaInquadro96("MesiComplessivi96") = MesiComplessivi96
                    RigaInquadro96("Rateo96Annuale") = Rateo96Annuale
                End If

                ' The 1997 accrual is written under the same positive-value and non-zero-span
                ' test. It uses the 18 over months × 12 factor, for example 18 × 60000 × 12 /
                ' (60×12) = 18000.
                If Rateo97Annuale > 0 And MesiComplessivi97 > 0 Then
                    Rateo97Annuale = 18 * CDbl(Incremento97) * MesiMaturati97 / (MesiComplessivi97 * 12)
                    RigaInquadro96("Incremento97") = Incremento97
                    RigaInquadro96("MesiMaturati97") = MesiMaturati97
                    RigaInquadro96("MesiComplessivi97") = MesiComplessivi97
                    RigaInquadro96("Rateo97Annuale") = Rateo97Annuale
                End If

                ' totali economici
                RateoMese96 = Rateo96Annuale
                RateoMese97 = Rateo97Annuale
                RateoAnnuo96 = IncrRateo97 + Rateo96Annuale
                RateoAnnuo97 = IncrRateo97 + Rateo96Annuale + Rateo97Annuale

                ' The flag is set only when the whole calculation reaches this point. Every early
                ' exit leaves it as it was.
                FlagInquadramenti = 1
        End Select
        ' Keeps the normal path from falling into the error handler.
        Exit Sub

' Errors 5, 430 and 91 are reported and end the routine. Error 3021 ends it silently. Any other
' error is reported, and the routine ends after the Select.
ErrInq96:
        Select Case Err.Number
            Case 5
                ShowError()
                Exit Sub
            Case 430, 91
                ShowError()
                Exit Sub
            Case 3021
                Exit Sub
            Case Else
                ShowError()
        End Select

    End Sub


    '*********************************************
    'Nome: CalcolaPosizStipGiorni
    'Argomenti :
    '   DataCalcolo       la data del conto
    '
    '   GiorniTotali      la posizione calcolata in giorni (Giorni= (Anni*12+Mesi)*30)
    '
    '   Stato             se =0 il calcolo della posizione è andato a buon fine
    '
    '   GiorniEconomici    gli anni economici calcolati in giorni
    '   Mansione           il Codice Mansione dello stipendio
    '
    ' Output :
    '   AnnoClasseAssegnata  Anno della classe trovata
    '   ClasseAssegnata      la classe calcolata
    '   Scatti               il numero degli scatti della classe
    '   MesiMancTot          i mesi mancanti alla prossima classe
    '   DataProssima         la data del prossimo passaggio
    '
    Public Sub CalcolaPosizStipGiorni( _
    ByVal DataCalcolo As Date, _
    ByVal GiorniTotali As Integer, _
    ByRef GiorniEconomici As Integer, _
    ByVal Mansione As Integer, _
    ByRef AnnoClasseAssegnata As Integer, _
    ByRef ClasseAssegnata As String, _
    ByRef Scatti As Integer, _
    ByRef MesiMancTot As Integer, _
    ByRef MesiMancGiur As Integer, _
    ByRef DataProssima As Date, Optional ByVal Stato As Integer = 0)

        ' Turns a day count into a legal band, steps and months to the next change. It has three
        ' outcomes: rejection with a message, a legal-only position marked "/0", or a position
        ' whose steps are counted between the legal band and the total band in the contract's
        ' salary rows.
        Dim GiorniEc As Integer, CodiceMansione As Integer
        Dim AnnoClasse As Integer, MesiClasse As Integer, GiorniPerClasse As Integer
        Dim AnnoClasseTot As Integer, MesiClasseTot As Integer, GiorniClasseTot As Integer
        Dim AnniRelEc As Integer, MesiRelEc As Integer
        Dim AnnoClasseGiur As Integer, AnnoClasseMinimaEc As Integer, AnnoSuccessivo As Integer
        Dim AnnoFasciaTot As Integer, AnnoPrecedente As Integer, AnnoFasciaCorrente As Integer
        Dim DataContratto As Date, TestoErrore As String, condizione As String
        Dim DataSuccessiva As Date, DataSuccessivaEc As Date
        Dim AnnoCorrente As Integer, AnnoSuccessiva As Integer
        Dim DataGiuridica As Date

        ' Stato is ByVal, so this value, and the ones DividiGiorni and FasciaStipendio write into
        ' it, never reach the caller. Scatti is set to 0 before every outcome.
        Stato = -1
        Scatti = 0

        ' A date after DataFine95 or economic days exceeding total days only show a message. The
        ' Else branch is skipped, so the other outputs keep the caller's values and only Scatti is
        ' reset. A date before 1980 shows a dialog and exits.
        If DataCalcolo > DataFine95 Then

            TestoErrore = "Attenzione la posizione stipendiale presenta degli errori DataCalcolo > Fine 95"
            MsgBar(TestoErrore, 0)

        ElseIf DataCalcolo < DateValue("01 /01/1980") Then
            MsgBox("La data di conferma in ruolo è precedente al 01/01/1981", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub

        ElseIf GiorniEconomici > GiorniTotali Then

            TestoErrore = "Attenzione la posizione stipendiale presenta degli errori"
            MsgBar(TestoErrore, 0)

        Else

            ' Levels 31 and 30 are merged, so both read the same rows in the step-count filter
            ' below.
            CodiceMansione = LivelloStipendio(Mansione)
            If CodiceMansione = 31 Then ' cattedra orario
                CodiceMansione = 30
            End If

            ' Legal days are the total minus economic-only days. If economic days exist and the
            ' legal days reach ControllaAnzianita's minimum, all days count as legal.
            ' GiorniEconomici is then zeroed in the caller's variable. For example, code 3 needs
            ' 216 months, or 6480 days.
            GiorniEc = GiorniTotali - GiorniEconomici
            If GiorniEconomici > 0 Then
                If ControllaAnzianita(Mansione, GiorniTotali - GiorniEconomici, DataCalcolo) Then
                    GiorniEc = GiorniTotali
                    GiorniEconomici = 0
                End If
            End If

            ' The year and month parts of total, legal and economic days are the ones used in the
            ' month-gap formulas below. The third call overwrites GiorniPerClasse.
            DividiGiorni(GiorniTotali, AnnoClasseTot, MesiClasseTot, GiorniClasseTot, Stato)
            DividiGiorni(GiorniEc, AnnoClasse, MesiClasse, GiorniPerClasse, Stato)
            DividiGiorni(GiorniEconomici, AnniRelEc, MesiRelEc, GiorniPerClasse, Stato)

            ' cerca lo stipendio giuridico
            FasciaStipendio(DataCalcolo, Mansione, GiorniEc, AnnoClasseGiur, AnnoClasseMinimaEc, AnnoSuccessivo, Stato, ClasseAssegnata, DataContratto)
            ' FasciaStipendio's outputs arrive in order: current band year, previous band year,
            ' and next band year, which goes into AnnoSuccessivo.
            AnnoClasseAssegnata = AnnoClasseGiur

            ' MesiMancGiur is the months to the next band year. For example, next band 15 and a
            ' position of 10 years 4 months give 5×12 − 4 = 56. In the top band the next year
            ' equals the current one, giving zero or a negative value.
            MesiMancGiur = ((AnnoSuccessivo - AnnoClasse) * 12) - MesiClasse

            DataGiuridica = DataCalcolo.AddMonths(MesiMancGiur)

            ' With no economic-only days the position is purely legal. The total figures equal the
            ' legal ones and the class label gets "/0".
            If GiorniEc = GiorniTotali Then
                ClasseAssegnata = ClasseAssegnata.ToString & "/0"
                MesiMancTot = MesiMancGiur
                DataProssima = DataGiuridica
                AnnoClasseAssegnata = AnnoClasseGiur
                Scatti = 0
                TestoErrore = ""
                MsgBar(TestoErrore, 0)
            Else

                ' si trova il numero totale dei mesi mancanti
                FasciaStipendio(DataCalcolo, Mansione, GiorniTotali, AnnoFasciaTot, AnnoPrecedente, AnnoFasciaCorrente, Stato, "", Nothing)

                ' MesiMancTot is the months from the total position to the band after the one
                ' total days reach. That band year is FasciaStipendio's third output, received
                ' here in AnnoFasciaCorrente.
                MesiMancTot = ((AnnoFasciaCorrente - AnnoClasseTot) * 12) - MesiClasseTot
                DataSuccessiva = DataCalcolo.AddMonths(MesiMancGiur)
                DataSuccessivaEc = DataCalcolo.AddMonths(MesiMancTot)

                ' The next change date is the earlier of the legal and economic dates.
                If DataSuccessiva < DataSuccessivaEc Then
                    DataProssima = DataSuccessiva
                Else
                    DataProssima = DataSuccessivaEc
                End If

                Scatti = 0
                ' The filter picks the salary rows for the level and the contract start found by
                ' the first FasciaStipendio call. The date is written as an invariant M/dd/yyyy
                ' literal, as DataView expressions need. The filter and sort are set on the
                ' table's shared DefaultView and stay in place after the call.
                condizione = "livello =" & CodiceMansione & " and datainizio = " & "#" & DataContratto.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

                With DsStipendi.Tables("Stipendi").DefaultView
                    .RowFilter = condizione
                    .Sort = "Anno"
                    ' With the view sorted by Anno, Find returns a row's index, or −1 when no row
                    ' has that year. The index difference is the count of band rows passed, for
                    ' example indexes 3 and 5 give 2 steps.
                    AnnoCorrente = .Find(AnnoClasseGiur)
                    AnnoSuccessiva = .Find(AnnoFasciaTot)
                    Scatti = (AnnoSuccessiva - AnnoCorrente)
                End With

                ' The label becomes the legal band's class, a slash and the step count.
                ClasseAssegnata = ClasseAssegnata + "/" + Scatti.ToString.Trim
                Stato = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Maps a position to an age band and returns the band's start year. Through ByRef arguments it
    ''' also gives the next band's start year, the months missing to it and the years done in the
    ''' band. The label is optional. Dates before DataFine95 return 0 and leave every output
    ''' untouched.
    ''' </summary>
    Public Function ClasseStipendioGiorni(ByVal DataCalcolo As Date, _
          ByVal GiorniTotali As Integer, _
           ByRef Giornieconomici As Integer, _
           ByVal CodiceMansione As Integer, _
           ByRef MesiMancanti As Integer, _
           ByRef AnniFattiNellaClasse As Integer, _
           ByRef ClasseSucc As Integer, _
           Optional ByRef NomeClasse As String = "") As Integer

        Dim AnniMinEc As Integer, AnneminEcori As Integer, ClasseSuccessiva As Integer
        Dim Mese13Febbraio As Integer = 0
        Dim MesiTot As Integer, MesiEcAnno As Integer, MesiEcTot As Integer, ClasseEcOri As Integer

        If DataCalcolo < DataFine95 Then
            Return 0
        Else
            If DataCalcolo = DataFine95 Then
                Mese13Febbraio = 0
            Else
                Mese13Febbraio = DataCalcolo.Month - 1
            End If

            ' mesi totali, arrotondati per eccesso
            MesiTot = GiorniTotali \ 30
            ' Any part-month rounds up, for example 4501 days → 151 months.
            If GiorniTotali Mod 30 > 0 Then
                MesiTot = MesiTot + 1
            End If

            ' When legal days reach the code's minimum, economic days are dropped. Because the
            ' argument is ByRef, a caller passing a variable sees it zeroed.
            If ControllaAnzianita(CodiceMansione, GiorniTotali - Giornieconomici, DataCalcolo) Then
                Giornieconomici = 0
            End If

            ' cerca i soli anni economici
            MesiEcAnno = Giornieconomici \ 30
            ' Only whole economic months are subtracted. The remaining months are split into years
            ' and leftover months.
            MesiEcTot = MesiTot - MesiEcAnno
            AnniMinEc = MesiEcTot \ 12
            MesiEcTot = MesiEcTot Mod 12

            ' Only on the day after DataFine95, a leftover of six months or more counts as a full
            ' year, and the leftover is then cleared either way. For example, 10 years 7 months →
            ' 11 years, and 10 years 5 months → 10 years.
            If DataCalcolo = DataFine95.AddDays(1) Then
                If MesiEcTot >= 6 Then
                    AnniMinEc = AnniMinEc + 1
                    MesiEcTot = 0
                End If
                MesiEcTot = 0
            End If

            ' The bands are 0–2, 3–8, 9–14, 15–20, 21–27, 28–34 and from 35. The last one's next
            ' start is 100. A negative year count matches no band, leaving the start and next band
            ' at 0 and the label as passed.
            ClasseEcOri = AnniMinEc

            If ClasseEcOri >= 0 And ClasseEcOri <= 2 Then
                NomeClasse = "0-2"
                AnneminEcori = 0
                ClasseSuccessiva = 3
            ElseIf ClasseEcOri >= 3 And ClasseEcOri <= 8 Then
                NomeClasse = "3-8"
                AnneminEcori = 3
                ClasseSuccessiva = 9
            ElseIf ClasseEcOri >= 9 And ClasseEcOri <= 14 Then
                NomeClasse = "9-14"
                AnneminEcori = 9
                ClasseSuccessiva = 15
            ElseIf ClasseEcOri >= 15 And ClasseEcOri <= 20 Then
                NomeClasse = "15-20"
                AnneminEcori = 15
                ClasseSuccessiva = 21

            ElseIf ClasseEcOri >= 21 And ClasseEcOri <= 27 Then
                NomeClasse = "21-27"
                AnneminEcori = 21
                ClasseSuccessiva = 28

            ElseIf ClasseEcOri >= 28 And ClasseEcOri <= 34 Then
                NomeClasse = "28-34"
                AnneminEcori = 28
                ClasseSuccessiva = 35
            ElseIf ClasseEcOri > 34 Then
                NomeClasse = "da 35"
                AnneminEcori = 35
                ClasseSuccessiva = 100
            End If

            ClasseSucc = ClasseSuccessiva
            ' cerca quanto gli mancano gli anni complessivi
            AnniFattiNellaClasse = AnniMinEc - AnneminEcori
            ' Since the years done plus the band start equal the years counted, this gives next
            ' band × 12 minus counted months. For example, 10 years 3 months in band 9–14 → 180 −
            ' 123 = 57. Negative results are clamped to 0.
            MesiMancanti = (ClasseSuccessiva * 12) - (((AnniFattiNellaClasse + AnneminEcori) * 12) + MesiEcTot)

            If MesiMancanti < 0 Then MesiMancanti = 0

            Return AnneminEcori
        End If

    End Function
    '*********************************************************************************
    'Cerca la fascia di stipendio corretta per la data indicata
    '
    'Parametri In:
    '    DataCalcolo
    '    Mansione
    '    GiorniCorrenti       i giorni di anzianità
    '
    ' Parametri Out:
    '     AnnoFasciaCorrente    Anno della fascia corrente
    '     AnnoFasciaPrecedente  Anno della fascia precedente
    '     AnnoFasciaSuccessiva  Anno della fascia successiva
    '     ClasseCorrente        Classe stipendio
    '     DataContratto         Data di inizio del contratto applicato
    '
    '*********************************************************************************
    Public Function FasciaStipendio(ByVal DataCalcolo As Date,
    ByVal Mansione As Integer,
    ByVal GiorniCorrenti As Integer,
    ByRef AnnoFasciaCorrente As Integer,
    ByRef AnnoFasciaPrecedente As Integer,
    ByRef AnnoFasciaSuccessiva As Integer,
    ByRef Stato As Integer,
    Optional ByRef ClasseCorrente As String = "",
    Optional ByRef DataContratto As Date = Nothing) As Boolean

        ' Returns True after finding the band year, its neighbours and class label for the day
        ' count. It returns False, with outputs untouched, for years before 1970 or when no
        ' contract starts on or before a date up to DataFine95.
        Dim AnnoRelClasse As Integer, AnnoCorrente As Integer, MesiRelClasse As Integer, GiorniRelClasse As Integer
        Dim CodiceMansione As Integer, Contatore As Integer, DView As DataView
        Dim Ordine As String, ConfrontoSide As String, RigheRapporti() As DataRow
        Dim TestoErrore As String

        If Not IsDate(DataCalcolo) Then
            TestoErrore = "TrovaFasciaStip: Data errata "
            MsgBar(TestoErrore, 0)
            Return False
        End If
        If Year(DataCalcolo) < 1970 Then
            TestoErrore = "TrovaFasciaStip: Anno non valido "
            MsgBar(TestoErrore, 0)
            Return False
        End If

        ' ricava anni e mesi relativi ai giorni passati in argomento
        On Error GoTo TerminaloFasce
        ' Only the year part of the day count is used to choose the band.
        DividiGiorni(GiorniCorrenti, AnnoRelClasse, MesiRelClasse, GiorniRelClasse, Stato)

        CodiceMansione = LivelloStipendio(Mansione)
        If CodiceMansione = 31 Then
            CodiceMansione = 30
        End If

        ' Up to DataFine95, the contract is the latest start on or before the date, taken as the
        ' last row of an ascending sort. Later dates always use the 1 January 1996 contract.
        If DataCalcolo <= DataFine95 Then
            ' cerca la data di contratto più vicina alla data di calcolo
            Ordine = "DataInizio ASC"
            ConfrontoSide = "DataInizio" & " <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            RigheRapporti = DsStipendi.Tables("QDateStipendi").Select(ConfrontoSide, Ordine)

            If RigheRapporti.Length <= 0 Then
                'nessun contratto ha una data minore, si esce con false
                Return False
            Else
                DataContratto = RigheRapporti.Last().Item("DataInizio")
            End If
        Else
            DataContratto = DateValue("1/1/1996")
        End If

        '*****************************************************************
        ' cerca la fascia nella tabella degli stipendi del contratto
        '*****************************************************************
        DView = New DataView(DsStipendi.Tables("Stipendi"))
        DView.RowFilter = Nothing
        ' The salary rows for the level and contract are sorted by band year so they can be
        ' scanned from the top down.
        DView.RowFilter = "livello = " & CodiceMansione & " and DataInizio = " & "#" & DataContratto.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DView.Sort = "Anno"
        ' The scan stops at the highest band year not above the position's years. For example,
        ' years 0, 3, 9, 15 and a position of 10 pick 9.
        Contatore = DView.Count - 1

        While Contatore >= 0
            AnnoCorrente = CInt(DView.Item(Contatore)("anno"))

            If AnnoCorrente <= AnnoRelClasse Then
                AnnoFasciaCorrente = AnnoCorrente
                ClasseCorrente = DView.Item(Contatore)("Classe")
                Exit While
            Else
                Contatore = Contatore - 1
            End If

        End While
        ' The previous and next outputs come from neighbouring rows. In the top row, next equals
        ' current, and in the lowest row, previous equals current. With no matching rows, the
        ' current output and class stay untouched and both neighbours end as 0.
        If Contatore > 0 Then
            AnnoFasciaPrecedente = CInt(DView.Item(Contatore - 1)("anno"))
        Else
            AnnoFasciaPrecedente = AnnoCorrente
        End If
        If Contatore < DView.Count - 1 Then
            AnnoFasciaSuccessiva = CInt(DView.Item(Contatore + 1)("anno"))
        Else
            AnnoFasciaSuccessiva = AnnoCorrente
        End If
        Return True

' Reached only through an error. It reports the error and resumes at the statement after the one
' that failed, so the function runs on to its Return.
TerminaloFasce:
        ShowError()
        Resume Next
    End Function
    ''' <summary>
    ''' Returns the class label for the level and band year under the latest contract starting on or
    ''' before the date, since the descending sort puts it first. A failure while setting the filter
    ''' returns "NN". If no row matches, Item(0) raises outside the Try, so the exception goes to
    ''' the caller.
    ''' </summary>
    Public Function NomeFascia(ByVal DataCalcolo As Date, ByVal Codicemansione As Integer, ByVal AnnoFascia As Integer) As String
        ' cerca la fascia di riferimento
        Dim DView As DataView, LivelloMansione As Integer
        LivelloMansione = LivelloStipendio(Codicemansione)
        If LivelloMansione = 31 Then LivelloMansione = 30
        DView = New DataView(DsStipendi.Tables("Stipendi"))
        Try
            DView.RowFilter = Nothing
            DView.RowFilter = "livello = " & LivelloMansione & " and anno = " & AnnoFascia & " and datainizio <=  #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            DView.Sort = "datainizio DESC"

        Catch ex As Exception
            MostraErrore(ex, "Nome Fascia Stipendio", "")
            Return "NN"
        End Try
        Return DView.Item(0)("Classe")

    End Function

    ''' <summary>
    ''' Computes total days from the legal date to the calculation date plus pre-role days. It also
    ''' computes legal days, cutting pre-role beyond four years to two thirds unless the cut total
    ''' still reaches the code's minimum. It always returns True.
    ''' </summary>
    Public Function InquadramentoDopoConfermaRuolo(ByVal DataCalcolo As Date, _
    ByVal DataGiur As Date, _
    ByVal GiorniPreruolo As Integer, _
    ByVal Mansione As Byte, _
    ByRef GiorniTotali As Integer, _
    ByRef GiorniGiuridici As Integer) As Boolean

        Dim AnniTotali As Integer, Mesirel As Integer, Rif As Integer, GiorniMin As Integer
        Dim GiorniPreruoloRic As Integer, GiorniRicostruiti As Integer
        Dim DiffGiorniMesiAnni As Integer

        AnniTotali = 0
        Mesirel = 0
        DiffGiorniMesiAnni = 0
        Rif = 0

        ' Calcola gli anni trascorsi e le posizioni in giorni
        CalcDiffDate(DataGiur, DataCalcolo, AnniTotali, Mesirel, DiffGiorniMesiAnni, Rif)

        ' The difference is converted with 360-day years and 30-day months.
        GiorniMin = AnniTotali * 360 + Mesirel * 30 + DiffGiorniMesiAnni
        GiorniTotali = GiorniMin + GiorniPreruolo

        If GiorniPreruolo >= (4 * 360) Then
            ' oltre i quattro anni il preruolo vale per due terzi
            GiorniPreruoloRic = CInt(4 * 360 + (GiorniPreruolo - 1440) * 2 / 3)
            GiorniRicostruiti = GiorniPreruoloRic + GiorniMin

            ' Reaching the minimum with the reduced count restores the full count as legal days.
            If ControllaAnzianita(Mansione, GiorniRicostruiti, DataCalcolo) Then
                GiorniGiuridici = GiorniTotali
            Else
                GiorniGiuridici = GiorniRicostruiti
            End If
        Else
            GiorniGiuridici = GiorniTotali
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns True when the days reach the code's minimum months × 30. For example, code 8 needs
    ''' 192 months, or 5760 days. Codes not listed keep a minimum of 0, so any non-negative count
    ''' passes.
    ''' </summary>
    Public Function ControllaAnzianita(ByVal Mansione As Integer, _
                                       ByVal GiorniGiuridici As Integer, _
                                       Optional ByVal DataCalcolo As Date = DataErrataP) As Boolean
        Dim AnneminGestOriginari As Integer, GiorniMin As Integer
        ' mesi minimi di anzianità per mansione
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                AnneminGestOriginari = 4 * 60
            Case 3, 4, 5, 6, 7     ' Terzo livello
                AnneminGestOriginari = 3 * 72
            Case 8          ' Quarto livello
                AnneminGestOriginari = 4 * 48
            Case 9          ' Quinto livello
                AnneminGestOriginari = 3 * 96
            Case 10, 11, 12, 13, 14, 16
                AnneminGestOriginari = 0

        End Select

        GiorniMin = AnneminGestOriginari * 30
        If GiorniGiuridici >= GiorniMin Then
            Return True
        Else
            Return False
        End If
    End Function
    '
    ' in caso di preruolo oltre i quattro anni si riconoscono i due terzi dei giorni eccedenti
    Public Sub ControllaPreruolo(ByVal GiorniPreruolo As Integer, ByRef GiorniGiuridici As Integer)
        If GiorniPreruolo <= 1440 Then ' 4 anni
            GiorniGiuridici = GiorniPreruolo
        Else
            ' Days beyond 1440 count two thirds, rounded by CInt. For example, 2000 → 1440 +
            ' 373.33 → 1813.
            GiorniGiuridici = CInt(1440 + 2 * (GiorniPreruolo - 1440) / 3)
        End If
    End Sub

    ''' <summary>
    ''' Returns the legal date unchanged for 1440 days or fewer, or for days above the code's
    ''' minimum months × 30. Unlisted codes have a minimum of 0, so they always return it unchanged
    ''' above 1440 days. Otherwise the date is moved forward by the day count expressed in months.
    ''' </summary>
    Friend Function FDataRecuperoAnzianita(ByVal DataImGiuridica As Date, ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer) As Date
        Dim PosDatacalcolo As Integer, AnniGiur As Integer, MeseZeroDiMarzo As Integer
        Dim GestNonOrdGiorniMin As Integer, GiorniPerClasse As Integer
        If GiorniGiuridici <= 1440 Then ' 4 anni
            FDataRecuperoAnzianita = DataImGiuridica
            Exit Function
        End If

        GestNonOrdGiorniMin = 0
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                GestNonOrdGiorniMin = 4 * 60
            Case 3, 4, 5, 6, 7     ' Terzo livello
                GestNonOrdGiorniMin = 3 * 72
            Case 8          ' Quarto livello
                GestNonOrdGiorniMin = 4 * 48
            Case 9          ' Quinto livello
                GestNonOrdGiorniMin = 3 * 96
        End Select

        If GiorniGiuridici > GestNonOrdGiorniMin * 30 Then
            FDataRecuperoAnzianita = DataImGiuridica
            Exit Function
        End If

        PosDatacalcolo = 0 : MeseZeroDiMarzo = 0 : AnniGiur = 0 : GiorniPerClasse = 0

        ' The variables receive DividiGiorni's outputs in the positions other calls use for years,
        ' months and leftover days. So MeseZeroDiMarzo holds years, PosDatacalcolo months and
        ' AnniGiur leftover days, as the steps below use them.
        DividiGiorni(GiorniGiuridici, MeseZeroDiMarzo, PosDatacalcolo, AnniGiur, GiorniPerClasse)

        ' More than 15 leftover days rounds up one month. Years are then added as 12 months each.
        If AnniGiur > 15 Then
            PosDatacalcolo = PosDatacalcolo + 1
        End If
        PosDatacalcolo = PosDatacalcolo + (MeseZeroDiMarzo * 12)

        FDataRecuperoAnzianita = DateAdd(DateInterval.Month, PosDatacalcolo, DataImGiuridica)
    End Function


    ' Calcolo del numero di giorni per il passaggio di posizione
    ' Per l'inquadramento
    Public Function GiorniCompetaAnzianita(ByVal Mansione As Integer) As Integer
        Dim AnniPerPermam As Integer
        AnniPerPermam = 0
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                GiorniCompetaAnzianita = 4 * 60 * 30
            Case 3, 4, 5, 6, 7     ' Terzo livello
                GiorniCompetaAnzianita = 3 * 72 * 30
            Case 8          ' Quarto livello
                GiorniCompetaAnzianita = 4 * 48 * 30
            Case 9          ' Quinto livello
                GiorniCompetaAnzianita = 3 * 96 * 30
            Case Else
                ' valore fuori scala per non farlo scattare
                GiorniCompetaAnzianita = 100000
        End Select
    End Function
    '**********************************************************************************************
    ' Funzione: Ricostruisce l'inquadramento per i DSGA reggenti
    '
    ' Parametri:
    '     MesiRuoloForniti: i mesi di anzianità di servizio di ruolo maturato
    '     GiorniRuolo:      i giorni residui
    '**********************************************************************************************
    ' 
    Public Sub InquadramentoDSGA(ByVal MesiRuoloForniti As Integer, ByVal GiorniRuolo As Integer, ByVal MesiEconomici As Integer, ByRef Giornieconomici As Integer, ByRef MansioneVecchia As Integer, ByRef MansioneNuova As Integer, ByVal DataCalcolo As Date, ByRef RigaInquadroDSGA As DataRow, Optional ByRef Stato As Integer = 0)

        Dim AnniClasse As Byte, ClasseSucc As Byte, AnniTot As Integer, MesiTot As Integer, GiorniTot As Integer, MesiMancanti As Integer
        Dim StipInfDir As Decimal, StipSupDir As Decimal
        Dim DiffAnniClas As Integer, AnniRuolo As Integer, AnniClasseInf As Integer, ClasseAssegnata As Integer, ClasseRif95 As Integer
        Dim DataCorrente As Date, DataIniziale10Diff As Date, DataIniziale As Date, DataProssimoCambio As Date
        Dim DifStipClasse As Decimal, DifStipDir As Decimal, DiffStipRif As Decimal, DiffStipRif70 As Decimal, DiffStipRifa95 As Decimal
        Dim GiorniDellaClasse As Integer
        Dim ImportoAdPers As Decimal, Stip95 As Decimal, StipRif As Decimal, TotaleInqu6pDS As Decimal, StipInizCont96 As Decimal
        Dim TotalePensiontemp As Decimal, StipTotAssegn As Decimal, StipClasseSucc As Decimal, DifferenzaTemporanea As Decimal
        Dim MesiDallInizio As Integer, MesiMaturati As Integer, MesiClasse As Integer, MesiRif As Integer
        Dim RateoMaturato As Decimal
        Dim AnniTemp As Integer, GiorniMaturati As Integer, GiorniTemp As Integer, MesiTemp As Integer
        Dim TestoErrore As String

        ' With the handler resuming next, a failing statement is reported and skipped. The routine
        ' carries on and can still add the row.
        On Error GoTo ErrInqDSGA

        ' controlla se le mansioni sono inserite
        If MesiRuoloForniti < 0 Then Exit Sub

        ' Only the RespAm old code is accepted. Any other sets Stato to −1 and writes nothing.
        If MansioneVecchia <> RespAm Then
            TestoErrore = "Errore: le Mansioni sono errate"
            MsgBar(TestoErrore, 0)
            Stato = -1
            Exit Sub
        End If

        If DataCalcolo < DateSerial(2000, 9, 1) Then
            TestoErrore = "Errore: le date sono errate"
            MsgBar(TestoErrore, 0)
            Stato = -1
            Exit Sub
        End If

        'Data di inizio direttore facente funzioni
        DataIniziale = DateSerial(2000, 9, 1)
        DataIniziale10Diff = DateSerial(2001, 3, 1)
        ImportoAdPers = 0

        ' mesi di ruolo alla data iniziale
        MesiDallInizio = CInt(DateDiff("m", DataIniziale, DataCalcolo))
        MesiRif = MesiRuoloForniti - MesiDallInizio

        If GiorniRuolo > 15 Then
            MesiRif = MesiRif + 1
        End If

        AnniRuolo = MesiRif \ 12
        ' GiorniRuolo and the caller's Giornieconomici are overwritten with 30-day counts of the
        ' months.
        GiorniRuolo = MesiRif * 30
        Giornieconomici = MesiEconomici * 30

        ' The date is 1 September 2000, not the day after DataFine95, so no six-month rounding
        ' applies. The Byte variables are copied in and out around the Integer ByRef parameters.
        ClasseRif95 = ClasseStipendioGiorni(DataIniziale, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiMancanti, AnniClasse, ClasseSucc, "")

        ' cerca il valore dello stipendio iniziale al 1/9/00
        StipInizCont96 = VBLeggeImporti.ImpStipendi(0, MansioneVecchia, DataIniziale) + VBLeggeImporti.VacanzAumento(DataIniziale, 0, MansioneVecchia, "AuNo")
        ' The starting (band 0) pay for the new code, like the old one read just before, adds the
        ' VacanzAumento amount read with the "AuNo" code.
        StipRif = VBLeggeImporti.ImpStipendi(0, MansioneNuova, DataIniziale) + VBLeggeImporti.VacanzAumento(DataIniziale, 0, MansioneNuova, "AuNo")

        DiffStipRif = (StipRif - StipInizCont96)
        ' 70% of the starting gap is kept, for example 400000 → 280000.
        DiffStipRif70 = (DiffStipRif * 0.7)

        ' stipendio goduto come responsabile amministrativo
        Stip95 = VBLeggeImporti.ImpStipendi(ClasseRif95, MansioneVecchia, DataIniziale) + VBLeggeImporti.VacanzAumento(DataIniziale, AnniRuolo, MansioneVecchia, "AuNo")
        ' The pay actually held under the old code is its band amount plus the increase, plus the
        ' ad personam amount read ten days before the start date.
        Stip95 = Stip95 + VBLeggeImporti.ImpAdPersona(DataIniziale.AddDays(-10), Stato)

        TotaleInqu6pDS = DiffStipRif70 + StipInizCont96
        RigaInquadroDSGA("StipInizDirettAmm") = StipRif
        RigaInquadroDSGA("StipInizRespAmm") = StipInizCont96
        RigaInquadroDSGA("DiffStipIn") = DiffStipRif
        RigaInquadroDSGA("DiffStipIn70") = DiffStipRif70
        RigaInquadroDSGA("StipInquadroInizDirAmm") = TotaleInqu6pDS

        ' DiffStipRifa95 is the seniority part of the old pay above its band-0 pay.
        DiffStipRifa95 = Stip95 - StipInizCont96
        TotalePensiontemp = StipInizCont96 + DiffStipRifa95
        RigaInquadroDSGA("StipGodimRespAmm") = Stip95
        RigaInquadroDSGA("StipAnzianMatRes") = DiffStipRifa95

        ' rateo maturato nella classe del responsabile amministrativo
        ClasseAssegnata = ClasseStipendioGiorni(DataIniziale, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiMancanti, AnniClasse, ClasseSucc, "")

        ' The old band's accrual is the pay gap to the next band, shared out by months spent over
        ' the band span. For example, 240000 × 24 / 72 = 80000.
        StipClasseSucc = VBLeggeImporti.ImpStipendi(ClasseSucc, MansioneVecchia, DataIniziale) + VBLeggeImporti.VacanzAumento(DataIniziale, ClasseSucc, MansioneVecchia, "AuNo")
        DifStipClasse = StipClasseSucc - Stip95
        MesiClasse = (ClasseSucc - ClasseAssegnata) * 12
        MesiMaturati = MesiRif - ClasseAssegnata * 12
        RateoMaturato = DifStipClasse * MesiMaturati / MesiClasse

        RigaInquadroDSGA("StipClasseSuccRes") = StipClasseSucc
        RigaInquadroDSGA("DifStipClasRes") = DifStipClasse
        RigaInquadroDSGA("MesiClasse") = MesiClasse
        RigaInquadroDSGA("MesiMaturati") = MesiMaturati
        RigaInquadroDSGA("StipRateoMaturatoRes") = RateoMaturato

        ' The assigned total is starting old pay, plus 70% of the starting gap, plus the seniority
        ' part, plus the accrual.
        StipTotAssegn = StipInizCont96 + DiffStipRif70 + DiffStipRifa95 + RateoMaturato
        RigaInquadroDSGA("StipTotAssegn") = StipTotAssegn

        ' cerca le classi del direttore che comprendono lo stipendio assegnato
        AnniClasseInf = 0
        MesiRif = 0
        Giornieconomici = 0
        GiorniRuolo = 0
        ClasseAssegnata = ClasseStipendioGiorni(DataIniziale, GiorniRuolo, Giornieconomici, MansioneNuova, MesiMancanti, AnniClasse, ClasseSucc, "")

        ' Each pass checks whether the next band's pay exceeds the assigned total. If it does not,
        ' the position moves to 10 months past that band's start, for example 3 → 46 months, band
        ' 3–8, next 9. If the loop ends on the 35 limit, StipInfDir keeps 0.
        Do Until StipSupDir > StipTotAssegn Or ClasseAssegnata >= 35
            StipSupDir = VBLeggeImporti.ImpStipendi(ClasseSucc, MansioneNuova, DataIniziale) + VBLeggeImporti.VacanzAumento(DataIniziale, ClasseAssegnata, MansioneNuova, "AuNo")
            If StipSupDir > StipTotAssegn Then
                StipInfDir = VBLeggeImporti.ImpStipendi(ClasseAssegnata, MansioneNuova, DataIniziale) + VBLeggeImporti.VacanzAumento(DataIniziale, AnniClasseInf, MansioneNuova, "AuNo")
                Exit Do
            End If
            MesiRif = ClasseSucc * 12 + 10
            GiorniRuolo = MesiRif * 30
            ClasseAssegnata = ClasseStipendioGiorni(DataIniziale, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiMancanti, AnniClasse, ClasseSucc, "")
        Loop

        ' The band width is in 360-day years, paired with the pay gap between the bracketing
        ' bands.
        DiffAnniClas = ClasseSucc - ClasseAssegnata
        GiorniDellaClasse = DiffAnniClas * 360
        DifStipDir = StipSupDir - StipInfDir
        RigaInquadroDSGA("StipInfDir") = StipInfDir
        RigaInquadroDSGA("ClasseDirInf") = ClasseAssegnata
        RigaInquadroDSGA("StipSupDir") = StipSupDir
        RigaInquadroDSGA("ClasseDirSup") = ClasseSucc
        RigaInquadroDSGA("DifStipDir") = DifStipDir
        RigaInquadroDSGA("GiorniDellaClasse") = GiorniDellaClasse

        DifferenzaTemporanea = StipTotAssegn - StipInfDir
        RigaInquadroDSGA("DiffStipTemporizza") = DifferenzaTemporanea

        If DifferenzaTemporanea > 0 Then
            ' temporizzazione della differenza nella classe del direttore
            GiorniMaturati = CInt(DifferenzaTemporanea * GiorniDellaClasse / DifStipDir)
            AnniTemp = GiorniMaturati \ 360
            MesiTemp = (GiorniMaturati - AnniTemp * 360) \ 30
            GiorniTemp = GiorniMaturati - AnniTemp * 360 - MesiTemp * 30
            RigaInquadroDSGA("GiorniMaturati") = GiorniMaturati
            RigaInquadroDSGA("AnniTemp") = AnniTemp
            RigaInquadroDSGA("MesiTemp") = MesiTemp
            RigaInquadroDSGA("GiorniTemp") = GiorniTemp

            ' Years are counted from the lower band's start. More than 15 days rounds up a month,
            ' and 12 months roll over into a year. MesiRuoloForniti is ByVal, so its new value
            ' stays local.
            AnniTot = AnniTemp + ClasseAssegnata
            MesiTot = MesiTemp
            GiorniTot = GiorniTemp
            If GiorniTot > 15 Then
                MesiTot = MesiTot + 1
            End If
            GiorniTot = 0
            If MesiTot = 12 Then
                AnniTot = AnniTot + 1
                MesiTot = 0
            End If
            RigaInquadroDSGA("AnniTot") = AnniTot
            RigaInquadroDSGA("MesiTot") = MesiTot
            RigaInquadroDSGA("GiorniTot") = GiorniTot
            MesiRuoloForniti = MesiDallInizio + AnniTot * 12 + MesiTot
        End If

        ' The gap is rounded to Long with CLng, which rounds halves to even, and divided by 12,
        ' for example 130000 → 10833.
        ImportoAdPers = CLng(StipTotAssegn - StipInfDir) \ 12
        RigaInquadroDSGA("AdPersona") = ImportoAdPers

        DataCorrente = DataCalcolo
        MesiRif = MesiTot + AnniTot * 12
        If GiorniTot > 15 Then
            MesiRif = MesiRif + 1
        End If
        MesiEconomici = 0
        GiorniRuolo = MesiRif * 30
        ' The final band is taken from the rebuilt months, and the next change date is 1 September
        ' 2000 plus the months missing to the next band.
        ClasseAssegnata = ClasseStipendioGiorni(DataIniziale, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiMancanti, AnniClasse, ClasseSucc, "")

        DataProssimoCambio = DateAdd("m", MesiMancanti, DataIniziale)
        DataCorrente = DataIniziale

        RigaInquadroDSGA("DataCalcolo") = DataCorrente
        RigaInquadroDSGA("ClasseAssegnata") = ClasseAssegnata
        RigaInquadroDSGA("ClasseSucc") = ClasseSucc
        RigaInquadroDSGA("DataProssimocambio") = DataProssimoCambio
        RigaInquadroDSGA("CodiceDipende") = DatiAnagrafe.CodiceDipende

        ' The row has to belong to InquadroDSGA and not be in the table yet, otherwise Rows.Add
        ' raises. AcceptChanges then marks every row in that table unchanged.
        DsInquadramenti.Tables("InquadroDSGA").Rows.Add(RigaInquadroDSGA)
        DsInquadramenti.Tables("InquadroDSGA").AcceptChanges()
        Exit Sub

' Every error is reported, and execution resumes at the statement after the one that failed.
ErrInqDSGA:
        Select Case Err.Number
            Case Else
                ShowError()
                Resume Next
        End Select

    End Sub
    '*****************************************************************************************************
    '
    '  Crea tabella inquadramento
    '
    '*****************************************************************************************************


    Friend Sub EldazaCreaTabellaInquadro96()

        ' Defines TBInquadro96's columns in the order listed. Columns.Add raises on a duplicate
        ' name, so this can run only once per table.
        With TBInquadro96

            .Columns.Add("DataCorrente", System.Type.GetType("System.DateTime"))
            .Columns.Add("Mansione", System.Type.GetType("System.String"), 60)
            .Columns.Add("AnniGiuridEcon", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiGiuridEcon", System.Type.GetType("System.Single"))
            .Columns.Add("AnniSoloEcon", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiSoloEcon", System.Type.GetType("System.Int16"))
            .Columns.Add("AnniComplessivi", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi", System.Type.GetType("System.Int16"))

            .Columns.Add("Anni95", System.Type.GetType("System.Int16"))
            .Columns.Add("Posiz95", System.Type.GetType("System.Int16"))
            .Columns.Add("Classe96", System.Type.GetType("System.Int16"))
            .Columns.Add("Classe96Assegnata", System.Type.GetType("System.String"), 10)
            .Columns.Add("AnniNellaClasse", System.Type.GetType("System.Int16"))
            .Columns.Add("AnniMancanti", System.Type.GetType("System.Int16"))
            .Columns.Add("OreAggiornamento", System.Type.GetType("System.Int16"))
            .Columns.Add("DataProssimoCambio", System.Type.GetType("System.DateTime"))

            .Columns.Add("ClasseSuccessiva", System.Type.GetType("System.Int16"))
            .Columns.Add("ClasseSuccessivaAssegnata", System.Type.GetType("System.String"), 10)
            .Columns.Add("Stip95", System.Type.GetType("System.Decimal"))
            .Columns.Add("Funz95", System.Type.GetType("System.Decimal"))
            .Columns.Add("Aumenti95", System.Type.GetType("System.Decimal"))
            .Columns.Add("StipTot95", System.Type.GetType("System.Decimal"))
            .Columns.Add("Stip96", System.Type.GetType("System.Decimal"))
            .Columns.Add("StipTot96", System.Type.GetType("System.Decimal"))
            .Columns.Add("Adpersona", System.Type.GetType("System.Decimal"))
            .Columns.Add("AdpersonaMensile", System.Type.GetType("System.Decimal"))

            .Columns.Add("Incremento96", System.Type.GetType("System.Decimal"))
            .Columns.Add("MesiMaturati96", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi96", System.Type.GetType("System.Int16"))
            .Columns.Add("Rateo96", System.Type.GetType("System.Decimal"))
            .Columns.Add("Rateo96Mensile", System.Type.GetType("System.Decimal"))
            .Columns.Add("Incremento97", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiMaturati97", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi97", System.Type.GetType("System.Int16"))
            .Columns.Add("Rateo97", System.Type.GetType("System.Decimal"))
            .Columns.Add("Rateo97Mensile", System.Type.GetType("System.Decimal"))

        End With

    End Sub
End Module
