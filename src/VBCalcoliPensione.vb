''' <summary>
''' Calculates a pension and the service months behind it, storing each intermediate figure as
''' DataRows in VbAvvioPensione.DsPensione. CalcolaPensione drives a run: it clears DsPensione, adds
''' the Pensione row that PercRid and ControllaPossibilitaPensione later rewrite as row 0, then
''' combines a final-salary quota, an average-salary quota from ImpStipendioMedio and an amount from
''' the accumulated contributions built by the montante functions. The month helpers
''' (MesiUtiliPensione, CalcolaMesiTFS and the part-time functions) turn dates and the
''' TabellaDatiPensione slots into 360-day service totals. All of them read shared state in
''' VbAvvioPensione, chiefly DatiAnagrafe, DatiCalcolati row 0 and the monthly salary table.
''' </summary>
Module VBCalcoliPensione

    ''' <summary>
    ''' Returns True only after the whole Pensione row is filled and FlagCalcolaPensione is set. It
    ''' returns False on the early exits: a pension date before DataFine92, service under the
    ''' minimum, InT with under 5 years, inconsistent retributive percentages, no salary row for the
    ''' cessation month, or a figurative amount of 0 or less. It expects DsCalcoli.DatiCalcolati row
    ''' 0 to hold the service periods and percentages already, and the monthly salary table to cover
    ''' the cessation month. Amounts are built as annual figures and divided by 12 when stored.
    ''' </summary>
    Friend Function CalcolaPensione() As Boolean

        Dim DataImmissione As Date
        Dim DataInizioRetributivo As Date
        Dim ImpDetrazLavDip As Decimal
        Dim ImpDetrazFam As Decimal
        Dim ImpDetrazAltri As Decimal
        Dim ImpDetrazConiuge As Decimal
        Dim Quota50Ante65 As Byte
        Dim FlagTipoContributZero As Integer
        Dim TotNumMesiForzare As Byte
        Dim ImpAssOrfani As Decimal
        Dim ImpDetrazOrfani As Decimal
        Dim DetrazPerc As Decimal
        Dim ImpDetrazPartTime As Decimal
        Dim RetribuzioneFinaleNoIIS As Decimal
        Dim StipendioMedio As Decimal
        Dim ImpDeduzFam As Decimal
        Dim ImpDeduzBase As Decimal
        Dim ImpLordoPensQuotaA As Decimal
        Dim ImpLordoPensQuotaB As Decimal
        Dim ImpPensQuotaB1 As Decimal
        Dim PensioneNettaGP As Decimal
        Dim AliquotaMedia As Single
        Dim PercPartTime As Single
        Dim StipendioPensione As Decimal
        Dim CodFam As Integer

        Dim RecordPens As DataRow
        Dim RecordCalcoli As DataRow
        Dim RecordRiep_Ini As DataRow

        ' Clearing DsPensione makes the Pensione row added below row 0, which PercRid and
        ' ControllaPossibilitaPensione write into by index. It also empties the detail tables that
        ' ImpStipendioMedio and the montante functions append to; without it, the sums
        ' ImpStipendioMedio takes over ImportiStipendiMedi would include rows from a previous run.
        VbAvvioPensione.DsPensione.Clear()

        Dim AnniPens As Integer
        Dim AnniPens2011 As Integer
        Dim I9294 As Integer
        Dim AAFineC As Integer
        Dim Minimo As Integer
        Dim CodiceRegione As String
        Dim TipoPensione As String
        Dim PercContributo As Single
        Dim ContingenzaFinale As Decimal
        Dim DataIRPEF As Date
        Dim DataCessaz As Date
        Dim DataFineR As Date
        Dim DataInizioContributivo As Date
        Dim DataNascita As Date
        Dim DataPensione As Date
        Dim ImpDetrazTot As Decimal
        Dim PercentualeQuotaB As Single
        Dim PercTotcalc As Single
        Dim DiffPercPensFinRet_92 As Single
        Dim DiffPercPensTotRetFin_2011 As Single
        Dim EtaAnni As Integer
        Dim AnniPensFineAnno As Integer
        Dim EtaMesi As Integer
        Dim MesiPensFineAnno As Integer
        Dim FlagOpzioneContributivo As Boolean
        Dim PensioneInVigoreAllaData As Boolean
        Dim FlagTipoCalcoloDopo95 As Integer
        Dim FlagTipoCalcolo As Integer
        Dim AssegnoBasePensione As Decimal
        Dim PercentualeAssegnoBase As Decimal
        Dim ImponibileIRPEF As Decimal
        Dim PercentualeAssegnoBasePension As Decimal
        Dim ImpLordoPensContributivo As Decimal
        Dim ImpRidInvComplessivaGP As Decimal
        Dim ImpNettoPensContributivo As Decimal
        Dim ImpPensQuotaBTot As Decimal
        Dim ImpPensQuotaB92 As Decimal
        Dim ImpTFRSuAg As Decimal
        Dim ImponIRPEF2 As Decimal
        Dim AssegnoBasePensioneVis As Decimal
        Dim ImpAddReg As Decimal
        Dim ImpIrpefDovuta As Decimal
        Dim MesePens As Integer
        Dim MesiD92 As Integer
        Dim LavoraFinoA65 As Integer
        Dim MesiPens2011 As Integer
        Dim Ctrl9495 As Integer
        Dim MesiTotalePensione As Integer
        Dim MesiTot2011 As Integer
        Dim Mesi7592 As Integer
        Dim MesiTot94 As Integer
        Dim MesiTot95 As Integer
        Dim MesiEtaCalcolo As Integer
        Dim MontanteTotaleFinale As Decimal
        Dim MontanteContrFigurativo As Decimal
        Dim ImpAssDefinitivo As Decimal
        Dim MontanteContributivoPreruolo As Decimal
        Dim MontanteContributivoR As Decimal
        Dim MontanteContrRivalutato As Decimal
        Dim OpzioneTuttoContributivo As Boolean
        Dim MansionePensRetFine2011 As Single
        Dim PercQuotaPens As Single
        Dim PercQuotaPensAss As Single
        Dim PercPrivilegiata As Single
        Dim PercBmass As Single
        Dim PercQuotaMass As Single
        Dim PercPensFineRetributivo As Single
        Dim IndiceCarriera As Integer
        Dim PercRidAssegno As Integer

        ' RecordCalcoli is only read, so DatiCalcolati must already contain row 0. These lines run
        ' before On Error is set, so a missing row raises to the caller instead of reaching
        ' Errore.
        RecordPens = VbAvvioPensione.DsPensione.Pensione.Rows.Add()
        RecordCalcoli = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)
        RecordRiep_Ini = VbAvvioPensione.DsPensione.RiepilogoPensione.Rows.Add()

        ' Errors from this point on go to the Errore label; the setup lines above are outside it.
        On Error GoTo Errore

        FlagOpzioneContributivo = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo

        Dim Sesso As String
        Dim Stato As Integer = 0

        ' Sorting the career view by CodiceMotivazione lets Find look up the row whose code is 1;
        ' its DataCorrente is taken as the entry date. The date, minimum-service and InT exits and
        ' the normal end put the sort back to DataCorrente.
        VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
        IndiceCarriera = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("1")
        ' Find returns -1 when no row has code 1. DataImmissione then keeps the default Date
        ' value, which lies before DataFine92 and so leads to the 15-year minimum below.
        If IndiceCarriera >= 0 Then
            DataImmissione = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView(IndiceCarriera)("DataCorrente")
        End If

        DataPensione = RecordCalcoli("DataPensione")
        DataCessaz = RecordCalcoli("DataCessazione")

        Dim TipoCalcoloPensionef As String
        Dim AnniTotPensInab, AnniTotPensOrd, MesiTotaliAnniPens, MesiTotPensInab, MesiTotPensOrd As Integer
        Dim RapportoDiff As Double
        Dim ImpCalcoloIndennitaInab, ImpIndennitaInabPrec As Decimal
        Dim StrWhere92 As String
        Dim RecStip() As DataRow
        Dim RetribuzioneFinale As Decimal
        Dim DataInizioContrib As Date
        Dim PercAssOrfani As Single

        ' Any pension date before DataFine92 stops the calculation here, before the output row is
        ' given any values.
        If DataPensione < DataFine92 Then
            MsgBar("ERRORE: La data di pensionamento sembra errata", 0)
            VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
            CalcolaPensione = False
            Exit Function
        End If

        ' The flag is read at the contributory step further down, where True scales the annual
        ' contributory amount by 12/13.
        VbAvvioPensione.FlagContributivo12_13 = True

        AggiornaFormatoStampa(DataCessaz)

        Sesso = VbAvvioPensione.DatiAnagrafe.Sesso
        TipoCalcoloPensionef = RecordCalcoli("TipoCalcoloPensione")
        TipoPensione = VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione
        OpzioneTuttoContributivo = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo

        ' These identifying fields are written before the minimum-service checks. A run that stops
        ' for too few years therefore still leaves them in the Pensione row, next to the
        ' explanatory TipoPensione text.
        RecordPens("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        RecordPens("DataPensione") = DataPensione
        RecordPens("DataCessazione") = DataCessaz
        RecordPens("TipoPensione") = TipoPensione
        RecordPens("OpzioneTuttoContributivo") = OpzioneTuttoContributivo
        RecordPens("Annipensione") = RecordCalcoli("AnniPensione")
        RecordPens("MesiPensione") = RecordCalcoli("Mesipensione")
        RecordPens("DataFineRetributivo") = RecordCalcoli("DataFineRetributivo")
        RecordPens("DataInizioContributivo") = RecordCalcoli("DataInizioContributivo")
        RecordPens("DataCalcolo") = VbAvvioPensione.DatiAnagrafe.DataCalcolo

        AnniPensFineAnno = VbAvvioPensione.DatiAnagrafe.EtaAnnifineAnnoPensione
        MesiPensFineAnno = VbAvvioPensione.DatiAnagrafe.EtaMesifineAnnoPensione

        EtaAnni = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione
        EtaMesi = VbAvvioPensione.DatiAnagrafe.EtaMesiDataPensione

        DataNascita = VbAvvioPensione.DatiAnagrafe.DataNascita

        DataInizioContributivo = RecordCalcoli("DataInizioContributivo")
        DataFineR = RecordCalcoli("DataFineRetributivo")

        ' Minimum years of service are 15 when the entry date is before DataFine92, otherwise the
        ' year table in AnzianitaMInimaPensione (15 before 1995, rising to 20 from 2001). The
        ' pension type then overrides it: InM gives 15, Pr1 and Pr2 give 0, InT gives 5, and for
        ' any other type NoMinimo sets 0.
        If Not IsNothing(DataImmissione) And DataImmissione < DataFine92 Then
            Minimo = 15
        Else
            Minimo = AnzianitaMInimaPensione(DataPensione)
        End If

        If TipoPensione = "InM" Then
            Minimo = 15
        Else

            If TipoPensione = "Pr1" Or TipoPensione = "Pr2" Then
                Minimo = 0
            Else

                If TipoPensione = "InT" Then
                    Minimo = 5
                Else

                    If VbAvvioPensione.DatiAnagrafe.NoMinimo Then
                        Minimo = 0
                    End If
                End If
            End If
        End If

        ' AnniPensioneFineAnno, the years counted to the end of the pension year, below Minimo
        ' stops the run. For example, 14 against 15 turns the type label red, puts the shortfall
        ' message in TipoPensione and returns False.
        If RecordCalcoli("AnniPensioneFineAnno") < Minimo And Quota50Ante65 = 0 Then
            FrmResoconti.EtiTipoPensione.BackColor = Color.Red
            RecordPens("TipoPensione") = "Anni utili alla pensione inferiori al minimo"
            VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

            CalcolaPensione = False
            Exit Function
        End If

        AAFineC = DataPensione.Year
        AnniPens = RecordCalcoli("AnniPensione")

        Ctrl9495 = RecordCalcoli("MesiPensione95")
        I9294 = RecordCalcoli("AnniPensione95")

        MesiPens2011 = RecordCalcoli("MesiPensione2011")
        AnniPens2011 = RecordCalcoli("AnniPensione2011")

        ' Service periods become total months: 32 years and 7 months give 32*12 + 7 = 391. The 92,
        ' 94, 95 and 2011 totals are the same sum for the service up to those boundaries. They
        ' later weight the base allowance and size the figurative montante.
        MesiTotalePensione = RecordCalcoli("AnniPensione") * 12 + RecordCalcoli("Mesipensione")

        Mesi7592 = RecordCalcoli("AnniPensione92") * 12 + RecordCalcoli("MesiPensione92")

        MesiTot94 = RecordCalcoli("AnniPensione94") * 12 + RecordCalcoli("MesiPensione94")

        MesiTot95 = RecordCalcoli("AnniPensione95") * 12 + RecordCalcoli("MesiPensione95")

        MesiTot2011 = RecordCalcoli("AnniPensione2011") * 12 + RecordCalcoli("MesiPensione2011")

        ' ImpAssDefinitivo starts at 0, so adding it to the montante further down changes nothing
        ' unless the total-inability branch sets it.
        ContingenzaFinale = 0
        ImpAssDefinitivo = 0

        ' Total inability (InT) is handled here only when EtaAnnifineAnnoPensione is above 20. It
        ' then needs at least 5 whole years in AnniPensione; otherwise the run ends with the red
        ' label and False.
        If TipoPensione = "InT" And AnniPensFineAnno > 20 Then
            If AnniPens < 5 Then
                FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                RecordPens("TipoPensione") = "Anni utili alla pensione inferiori al minimo, è necessario avere almeno 5 Anni utili pensione"
                VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

                CalcolaPensione = False

                Exit Function
            End If
            ' Called for its effects on the shared data. With under 5 years it writes its own
            ' TipoPensione text on row 0. On its under-18 path, ImpStipendioMedio appends rows to
            ' the average-salary tables.
            CalcolaPensioneInabilitaTotale(DataPensione)

            ' Reference figures in months: 60 years of age is 720 months for the missing-months
            ' count, and 40 years of service (480 months) is the cap used by the R branch below.
            AnniTotPensInab = 60
            MesiTotPensInab = AnniTotPensInab * 12

            AnniTotPensOrd = 40
            MesiTotPensOrd = AnniTotPensOrd * 12

            MesiTotaliAnniPens = MesiTotalePensione
            ' Months still missing to age 60: at 52 years and 4 months this is 720 - (624 + 4) =
            ' 92. The value is negative once the age passes 60, and both branches below treat that
            ' as 0.
            LavoraFinoA65 = MesiTotPensInab - (EtaAnni * 12 + EtaMesi)

            ' For R before 31/12/2011 the missing months (none past age 60) are credited as
            ' service and the total is capped at 480 months. So 300 + 90 = 390 stays, while
            ' 420 + 90 = 510 becomes 480. No contributory inability amount is added in this case.
            If TipoCalcoloPensionef = "R" And DataPensione < DataFine2011 Then
                MesiTotalePensione = MesiTotalePensione + Math.Max(LavoraFinoA65, 0)
                If MesiTotalePensione > MesiTotPensOrd Then
                    MesiTotalePensione = MesiTotPensOrd
                End If
                ImpAssDefinitivo = 0
            Else

                ' DataInizioRetributivo and ContingenzaFinale are ByRef outputs of
                ' ImpStipendioMedio, so they are reset before the call. ContingenzaFinale receives
                ' the cessation-month contingency times 12.
                DataInizioRetributivo = Nothing
                ContingenzaFinale = 0

                If LavoraFinoA65 < 0 Then
                    LavoraFinoA65 = 0
                End If

                ' The "I" mode averages the revalued salary over the last 60 months before
                ' cessation. The returned average, not a yearly total, feeds the figurative
                ' amount.
                ImpIndennitaInabPrec = ImpStipendioMedio(DataCessaz, "I", 60, DataInizioRetributivo, ContingenzaFinale, Stato)

                ' The same 1936.27 factor is applied after each salary average or montante whose
                ' cessation date precedes DataCambioLireEuro.
                If DataCessaz < DataCambioLireEuro Then
                    ImpIndennitaInabPrec = ImpIndennitaInabPrec * 1936.27
                End If

                ' The figurative amount is built per calendar year over the 60 months before
                ' cessation from this average and the 0.33 coefficient, then divided by 1800.
                ImpCalcoloIndennitaInab = ImpMontanteContributivoFigurativoInabilita(DataCessaz, ImpIndennitaInabPrec)

                ' Missing months are turned into years on a 360-day basis. For example, 92 months
                ' give 92*30/360 ≈ 7.667, so the credit is the figurative amount times 7.667. It
                ' is added to the contributory montante after the ruolo montante is built.
                RapportoDiff = (LavoraFinoA65 * 30) / 360

                ImpAssDefinitivo = ImpCalcoloIndennitaInab * RapportoDiff

                RecordPens("ImpMontanteContributivoInabilita") = ImpAssDefinitivo

                ' The summary form fields are filled directly from here, so this branch touches
                ' FrmRiepilogoPensione whenever it runs.
                FrmRiepilogoPensione.TxtEtaRiferimento.Text = AnniTotPensInab.ToString()
                FrmRiepilogoPensione.TxtEtaPensione.Text = EtaAnni.ToString() & "/" & EtaMesi.ToString()
                FrmRiepilogoPensione.TxtMesifigurativi.Text = LavoraFinoA65.ToString()
                FrmRiepilogoPensione.TxtImpMedInabContributivo.Text = ImpIndennitaInabPrec.ToString("N2")
                FrmRiepilogoPensione.TxtMontanteContributivoInabilita.Text = ImpAssDefinitivo.ToString("N2")

            End If

        End If

        ' FlagTipoCalcolo 0 is passed to PercRid, which then applies its age-and-quota rules to
        ' pension dates from 2008 on.
        FlagTipoCalcolo = 0

        ' Writes the descriptive TipoPensione text on Pensione row 0 for the pension type. PercRid
        ' below may replace that text for the other types.
        PensioneInVigoreAllaData = ControllaPossibilitaPensione(DataPensione, TipoPensione, Sesso)

        ' The reduction percentage comes from PercRid for pension dates before 31/12/2008 or after
        ' 31/12/2011 and is 0 between them. A date falling exactly on 31/12/2008 or 31/12/2011
        ' matches no branch and also keeps 0.
        PercRidAssegno = 0
        If DataPensione < DateSerial(2008, 12, 31) Then

            PercRidAssegno = PercRid(MesiTotalePensione, AnniPensFineAnno, DataPensione, FlagTipoCalcolo)

        ElseIf DataPensione > DateSerial(2008, 12, 31) And DataPensione < DateSerial(2011, 12, 31) Then

            PercRidAssegno = 0

        ElseIf DataPensione > DateSerial(2011, 12, 31) Then

            PercRidAssegno = PercRid(MesiTotalePensione, AnniPensFineAnno, DataPensione, FlagTipoCalcolo)

        End If

        ' TotNumMesiForzare only selects the TipoCalcolo description at the end: 1 is retributive
        ' only, 2 mixed, 3 contributory only. R gives 1 and M gives 2 unless FlagTipoContributZero
        ' is 2; C gives 3; T gives 4, for which no description is written; any other code leaves
        ' 0.
        Select Case UCase(TipoCalcoloPensionef)

            Case "R"
                If FlagTipoContributZero = 2 Then
                    TotNumMesiForzare = 3  ' contributivo e retributivo
                Else
                    TotNumMesiForzare = 1  'solo retributivo
                End If

            Case "M"
                If FlagTipoContributZero = 2 Then
                    TotNumMesiForzare = 3
                Else
                    TotNumMesiForzare = 2
                End If

            Case "C"
                TotNumMesiForzare = 3

            Case "T"
                TotNumMesiForzare = 4

        End Select

        ImpTFRSuAg = 0
        MontanteContrRivalutato = 0
        ImpRidInvComplessivaGP = 0

        ' These percentages are prepared in DatiCalcolati: the share earned to 1992 (quota A), to
        ' 1995, to end 2011, at the end of the retributive period, and in total. PercTotcalc is
        ' the total minus the 1992 share, for example 60 - 40 = 20.
        PercQuotaPens = RecordCalcoli("PercPensRet92")
        PercQuotaPensAss = RecordCalcoli("PercPensRet95")
        MansionePensRetFine2011 = RecordCalcoli("PercPensRetFine2011")
        PercPensFineRetributivo = RecordCalcoli("PercPensFineRetributivo")
        PercQuotaMass = RecordCalcoli("PercPensTotRetFin")
        DiffPercPensFinRet_92 = RecordCalcoli("DiffPercPensFinRet_92")
        PercTotcalc = PercQuotaMass - PercQuotaPens
        DiffPercPensTotRetFin_2011 = RecordCalcoli("DiffPercPensTotRetFin_2011")
        PercContributo = RecordCalcoli("PercContrib")

        PercBmass = 0
        PercentualeQuotaB = 0

        ' The two-quota retributive calculation runs only for R and M without the full
        ' contributory option. For C, T or the option, quotas A and B remain 0 and the pension is
        ' the contributory amount alone.
        If Not OpzioneTuttoContributivo And (TipoCalcoloPensionef = "R" Or TipoCalcoloPensionef = "M") Then

            ' MesiD92 is passed ByRef to ImpStipendioMedio, which lowers it to 120 for R when it
            ' is larger.
            MesiD92 = RecordCalcoli("mesida92")

            Select Case TipoCalcoloPensionef

                Case "R"

                    If Not OpzioneTuttoContributivo Then

                        If DataPensione < DateSerial(2011, 12, 31) Then
                            PercBmass = PercQuotaMass
                        Else
                            PercBmass = MansionePensRetFine2011
                        End If

                    Else
                        PercBmass = PercQuotaPensAss

                    End If

                    PercentualeQuotaB = PercBmass - PercQuotaPens

                Case "M"
                    PercBmass = PercQuotaPensAss
            End Select

            PercentualeQuotaB = PercBmass - PercQuotaPens

            ' ImpPensQuotaA also returns the rounded quota-A salary base through
            ' StipendioPensione. The quota-A amount itself is computed again below from the same
            ' final-month row.
            ImpLordoPensQuotaA = ImpPensQuotaA(DataCessaz, PercQuotaPens, StipendioPensione)

            If DataCessaz < DataCambioLireEuro Then
                ImpLordoPensQuotaA = ImpLordoPensQuotaA * 1936.27
                StipendioPensione = StipendioPensione * 1936.27
            End If

            If DataCessaz < DataCambioLireEuro Then
                StipendioMedio = StipendioMedio * 1936.27
            End If

            Select Case TipoCalcoloPensionef

                Case "R", "M"

                    If TipoCalcoloPensionef = "R" And Not OpzioneTuttoContributivo Then
                        If DataPensione < DateSerial(2011, 12, 31) Then
                            PercBmass = PercQuotaMass
                        Else
                            PercBmass = MansionePensRetFine2011
                        End If
                    ElseIf TipoCalcoloPensionef = "R" And OpzioneTuttoContributivo Then
                        PercBmass = PercQuotaPensAss
                    ElseIf TipoCalcoloPensionef = "M" Then
                        PercBmass = PercQuotaPensAss
                    End If

                    ' Quota A is held within 0 to 80 percent: 85 becomes 80 and -2 becomes 0. The
                    ' overall retributive percentage is capped at 80 too. If it is below the
                    ' quota-A percentage (say 35 against 40), quota B would be negative, so the
                    ' run stops with False.
                    If PercQuotaPens > 80 Then
                        PercQuotaPens = 80
                    ElseIf PercQuotaPens < 0 Then
                        PercQuotaPens = 0
                    End If

                    If PercBmass > 80 Then
                        PercBmass = 80
                    ElseIf PercBmass < PercQuotaPens Then
                        MsgBar("Impossibile calcolare la pensione: le percentuali retributivo sono errate ", 0)
                        CalcolaPensione = False
                        Exit Function
                    End If

                    ' Quota B takes the percentage earned after 1992: an overall 70 with quota A
                    ' at 40 leaves 30.
                    PercentualeQuotaB = PercBmass - PercQuotaPens

                    ' For R the average covers up to the last 120 months (MesiD92 capped); for M
                    ' it starts from 1/1/1993. The call also writes DataInizioRetributivo back
                    ' through its ByRef argument.
                    StipendioMedio = ImpStipendioMedio(DataCessaz, TipoCalcoloPensionef, MesiD92, DataInizioRetributivo, ContingenzaFinale, Stato)

                    If DataCessaz < DataCambioLireEuro Then
                        StipendioMedio = StipendioMedio * 1936.27
                    End If

                    ' The final salary is the row for the cessation month. Without it quota A
                    ' cannot be built, so the run stops with False.
                    StrWhere92 = "Anno = " & DataCessaz.Year & " and mese =" & DataCessaz.Month & ""

                    RecStip = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Select(StrWhere92)

                    If RecStip.Length = 0 Then
                        CalcolaPensione = False
                        Exit Function
                    End If

                    ' Monthly Totale and Contingenza are annualised by 12. Quota A is computed on
                    ' the final salary without the contingency.
                    RetribuzioneFinale = RecStip(0)("Totale") * 12
                    ContingenzaFinale = RecStip(0)("Contingenza") * 12

                    If DataCessaz < DataCambioLireEuro Then
                        RetribuzioneFinale = RetribuzioneFinale * 1936.27
                        ContingenzaFinale = ContingenzaFinale * 1936.27
                    End If

                    ' An annual contingency above 1,000,000, when the retributive period ends
                    ' after DataCambioLireEuro, is divided by 1936.27.
                    If DataFineR > DataCambioLireEuro And ContingenzaFinale > 1000000 Then
                        ContingenzaFinale = ContingenzaFinale / 1936.27
                    End If

                    If DataPensione < DataFine95 Then
                        RetribuzioneFinaleNoIIS = RetribuzioneFinale - ContingenzaFinale
                    Else
                        RetribuzioneFinaleNoIIS = RetribuzioneFinale - ContingenzaFinale
                    End If

                    ' Quota A raises the final salary without contingency by 18 percent, adds the
                    ' contingency back and takes the result at the quota-A percentage. With 24,000
                    ' salary, 6,000 contingency and 40 percent: (24,000*1.18 + 6,000)*0.40 =
                    ' 13,728.
                    ImpLordoPensQuotaA = Math.Round((RetribuzioneFinaleNoIIS * 1.18 + ContingenzaFinale) * PercQuotaPens / 100, 2)
                    ' Quota B is the average salary at the quota-B percentage, rounded to cents:
                    ' 30,000 at 30 percent gives 9,000.
                    ImpLordoPensQuotaB = Math.Round(StipendioMedio * 1.0 * PercentualeQuotaB / 100, 2)

                    ' When the retributive period ends after DataFine95, three partial quota-B
                    ' amounts are also computed from the same average. ImpPensQuotaB1, on the 2011
                    ' difference, can replace the contributory amount further down.
                    If DataFineR > DataFine95 Then
                        ImpPensQuotaB92 = Math.Round(StipendioMedio * 1.0 * DiffPercPensFinRet_92 / 100, 2)
                        ImpPensQuotaBTot = Math.Round(StipendioMedio * 1.0 * PercTotcalc / 100, 2)
                        ImpPensQuotaB1 = Math.Round(StipendioMedio * 1.0 * DiffPercPensTotRetFin_2011 / 100, 2)
                    End If

                    ' StipendioFinaleQuotaA repeats the quota-A base unrounded. The IIS columns
                    ' here hold annual figures, and ImpIIS is overwritten with the monthly value
                    ' near the end.
                    RecordPens("StipendioFinaleQuotaA") = RetribuzioneFinaleNoIIS * 1.18 + ContingenzaFinale
                    RecordPens("PercentualeQuotaA") = PercQuotaPens
                    RecordPens("ImpPensQuotaA") = ImpLordoPensQuotaA
                    RecordPens("StipendioMedioQuotaB") = StipendioMedio
                    RecordPens("PercentualeQuotaB") = PercentualeQuotaB
                    RecordPens("ImpPensQuotaB") = ImpLordoPensQuotaB
                    RecordPens("ImpPensQuotaB1") = ImpPensQuotaB1
                    RecordPens("ImpIIS") = ContingenzaFinale
                    RecordPens("PercIIS") = PercBmass
                    RecordPens("PercentualeIIS") = PercBmass
                    RecordPens("PercStipTotale") = PercBmass
                    RecordPens("ImpPensIIS") = ContingenzaFinale * PercBmass / 100

            End Select

        End If

        ImpLordoPensContributivo = 0
        MontanteContrFigurativo = 0

        ' FlagTipoCalcoloDopo95 of 2 makes the figurative window 18 or 36 months rather than 120.
        FlagTipoCalcoloDopo95 = 2

        ' With the full contributory option and a type other than C, the retributive years are
        ' converted into a figurative montante. That function returns -1 when salaries start after
        ' the needed window, and any value of 0 or less stops the run with a warning.
        If OpzioneTuttoContributivo And Not (TipoCalcoloPensionef = "C") Then

            DataInizioContrib = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
            MontanteContrFigurativo = ImpMontanteContributivoFigurativo95(FlagTipoCalcoloDopo95, Mesi7592, MesiTot95, DataInizioContrib, DataImmissione, Stato)

            If MontanteContrFigurativo <= 0 Then
                MsgBox("Data Inizio Stipendi troppo recente - Non è stato calcolato il montante figurativo",
                           MsgBoxStyle.Exclamation, "Attenzione")
                CalcolaPensione = False
                Exit Function
            End If
        End If

        ' Pre-ruolo contributions start from 0 and the figurative montante is added to them. This
        ' gives the opening balance that the ruolo calculation revalues and extends year by year
        ' from DataInizioContributivo to cessation.
        MontanteContributivoPreruolo = ImpMontanteContributivoPreruolo(0)
        MontanteTotaleFinale = MontanteContributivoPreruolo + MontanteContrFigurativo

        MontanteContributivoR = ImpMontanteContributivoRuolo(DataInizioContributivo, DataCessaz, MontanteTotaleFinale, Stato)

        ' The montante is scaled by 1936.27 for a cessation before DataCambioLireEuro. The
        ' inability credit, whose average was already scaled the same way, is added afterwards.
        If DataCessaz < DataCambioLireEuro Then
            MontanteContributivoR = MontanteContributivoR * 1936.27
            MontanteContrRivalutato = MontanteContrRivalutato * 1936.27
        End If

        MontanteContributivoR = MontanteContributivoR + ImpAssDefinitivo

        MesiEtaCalcolo = EtaMesi

        If EtaAnni < 57 And TipoPensione = "InM" Then
            AnniPensFineAnno = 57
            MesiEtaCalcolo = 0
        End If

        ' The annual contributory amount is the percentage of the montante, then times 12/13 while
        ' FlagContributivo12_13 is set. A montante of 200,000 at 5 percent gives 10,000, or
        ' 9,230.77 after 12/13.
        ImpLordoPensContributivo = PercContributo * MontanteContributivoR / 100

        If VbAvvioPensione.FlagContributivo12_13 Then
            ImpLordoPensContributivo = ImpLordoPensContributivo * (12 / 13)
        End If

        ' This variable holds the gross annual total: quota A plus quota B, to which the
        ' contributory part is added next.
        ImpNettoPensContributivo = ImpLordoPensQuotaA + ImpLordoPensQuotaB

        ' For a retributive period ending after DataFine2011, a positive ImpPensQuotaB1 replaces
        ' the contributory amount when it is smaller. B1 of 2,000 with a contributory 2,500 adds
        ' 2,000, while B1 of 3,000 adds 2,500. With B1 at 0 the contributory amount is added
        ' unchanged.
        If DataFineR > DataFine2011 Then
            If ImpPensQuotaB1 > 0 And ImpLordoPensContributivo > ImpPensQuotaB1 Then
                ImpNettoPensContributivo = ImpNettoPensContributivo + ImpPensQuotaB1
            Else
                ImpNettoPensContributivo = ImpNettoPensContributivo + ImpLordoPensContributivo
            End If

        Else
            ImpNettoPensContributivo = ImpNettoPensContributivo + ImpLordoPensContributivo
        End If

        RecordPens("PercentualeContributivo") = PercContributo
        RecordPens("ImpMontanteContributivo") = MontanteContributivoR
        RecordPens("ImpPensContributivo") = ImpLordoPensContributivo
        ' The monthly gross is one twelfth of the annual total.
        RecordPens("ImpPensioneTotaleLorda") = ImpNettoPensContributivo / 12

        '***************** inizio calcolo assegno base *************************************************************
        Select Case TipoPensione

            ' The base allowance for InT, Pr1 and Pr2 is a month-weighted mix of the average
            ' salary (for months to 1992) and the final salary (for later months), each with
            ' contingency. With 200 of 400 months, 30,000 and 36,000 give (30,000*200 +
            ' 36,000*200)/400 = 33,000. A MesiTotalePensione of 0 raises a division error that
            ' goes to Errore.
            Case "InT", "Pr1", "Pr2"

                AssegnoBasePensione = ((StipendioMedio + ContingenzaFinale) * Mesi7592 +
                    (RetribuzioneFinaleNoIIS + ContingenzaFinale) * (MesiTotalePensione - Mesi7592)) / MesiTotalePensione

                ' 80 percent of the mixed base is compared with the final salary plus contingency
                ' at the privileged percentage (80, or the table value by months for Pr2), and the
                ' lower is kept. For example, 26,400 against 28,800 keeps 26,400.
                PercentualeAssegnoBase = AssegnoBasePensione * 80 / 100

                If TipoPensione = "Pr2" Then
                    PercPrivilegiata = VBLeggeArchivi.ImpPercentualePrivilegiata(0, MesiTotalePensione, Stato)
                Else
                    PercPrivilegiata = 80
                End If

                AssegnoBasePensioneVis = (RetribuzioneFinaleNoIIS + ContingenzaFinale) * PercPrivilegiata / 100

                If PercentualeAssegnoBase > AssegnoBasePensioneVis Then
                    PercentualeAssegnoBasePension = AssegnoBasePensioneVis
                Else
                    PercentualeAssegnoBasePension = PercentualeAssegnoBase
                End If

            Case Else

                AssegnoBasePensione = 0
                PercentualeAssegnoBase = 0
                PercentualeAssegnoBasePension = 0
        End Select

        ' ********** INIZIO DETRAZIONI IN PERCENTUALE ****************

        Select Case TipoPensione

            ' Pr1 and Pr2 are paid the capped base allowance and InT the full gross total. Every
            ' other type gets the gross total less the PercRid reduction, plus any orphan
            ' addition; 30,000 with 6 percent gives 28,200.
            Case "Pr1", "Pr2"
                PensioneNettaGP = PercentualeAssegnoBasePension

            Case "InT"
                PensioneNettaGP = ImpNettoPensContributivo

            Case Else

                DetrazPerc = ImpNettoPensContributivo * PercRidAssegno / 100
                PensioneNettaGP = ImpNettoPensContributivo - DetrazPerc

                If VbAvvioPensione.DatiAnagrafe.OrfanoGuerra Then
                    ' The orphan addition is 7.5 percent of the gross total less ImpDetrazOrfani,
                    ' on the unreduced amount. For example, 30,000 gives 2,250 a year, stored as
                    ' 187.50 a month. When the flag is off, ImpAssOrfani stays 0 and the addition
                    ' below changes nothing.
                    PercAssOrfani = 7.5
                    ImpAssOrfani = PercAssOrfani * (ImpNettoPensContributivo - ImpDetrazOrfani) / 100
                    RecordPens("ImpBaseOrfani") = (ImpNettoPensContributivo - ImpDetrazOrfani) / 12
                    RecordPens("PercentualeOrfani") = PercAssOrfani
                    RecordPens("ImpAggiuntaOrfani") = ImpAssOrfani / 12
                End If

                PensioneNettaGP = PensioneNettaGP + ImpAssOrfani

        End Select

        ' ******************** reversibilita ********************
        If VbAvvioPensione.DatiAnagrafe.FlagPensioneReversibilita Then
            ' Reversibility keeps the stated percentage of the net: 60 percent of 28,200 is
            ' 16,920.
            PensioneNettaGP = PensioneNettaGP * VbAvvioPensione.DatiAnagrafe.PercentualeReversibilita / 100
            RecordPens("TipoDetrazioni") = "Reversibilità - " & VbAvvioPensione.DatiAnagrafe.BeneficiariReversibilita
        End If

        ' The taxable base is spread over 13 payments: 26,000 becomes 28,166.67. One thirteenth of
        ' that (2,166.67) equals the monthly pension stored as ImponibileIrpef.
        ImponibileIRPEF = PensioneNettaGP * 13 / 12

        RecordPens("ImponibileIrpef") = ImponibileIRPEF / 13

        ' Tax relief depends on the pension date. Up to 2003, detractions fill the four ByRef
        ' amounts; 2004 to 2006 use deductions from taxable income instead; later dates use the
        ' 2007 detraction rules. Only one set can be non-zero for a given date.
        Select Case DataPensione

            Case Is <= DateSerial(2003, 12, 31)
                VBLeggeImporti.ImpDetrazioni(DataPensione, ImponibileIRPEF, ImpDetrazConiuge, ImpDetrazFam, ImpDetrazAltri, ImpDetrazLavDip)

            Case DateSerial(2004, 1, 1) To DateSerial(2006, 12, 31)
                ImpDeduzBase = VbCalcoliTasse.CalcoloNoTaxArea(ImponibileIRPEF, DataPensione, 365, 2, CodFam)

                ImpDeduzFam = VbCalcoliTasse.CalcoloNoFamiliArea(ImponibileIRPEF, 0, DataPensione, 365, 1, Stato)

            Case Is > DateSerial(2006, 12, 31)
                VBLeggeImporti.ImpDetrazioni2007(DataPensione, ImponibileIRPEF, ImpDetrazConiuge, ImpDetrazFam, ImpDetrazAltri, ImpDetrazLavDip, "Pensione")

        End Select

        ' The detraction total is treated as a monthly figure: it is compared with the tax divided
        ' by 12 and, when larger, multiplied by 12.
        ImpDetrazTot = ImpDetrazConiuge + ImpDetrazFam + ImpDetrazAltri + ImpDetrazLavDip

        DataIRPEF = DataPensione
        ' IRPEF is computed on the annual net less the 2004–2006 deductions, which are 0 for other
        ' dates. AliquotaMedia is passed in as the average-rate argument.
        ImponIRPEF2 = PensioneNettaGP - ImpDeduzBase - ImpDeduzFam

        ImpIrpefDovuta = VbCalcoliTasse.CalcoloIrpef(ImponIRPEF2, AliquotaMedia, DataIRPEF)

        ' When monthly tax is below the monthly detractions, the tax is raised to exactly the
        ' detractions, so IrpefSuPens comes out 0. For example, tax of 2,400 against detractions
        ' of 250 a month becomes 3,000, and 3,000/12 - 250 = 0.
        If ImpIrpefDovuta / 12 - ImpDetrazTot < 0 Then
            ImpIrpefDovuta = ImpDetrazTot * 12
        End If

        ' The regional surcharge is charged only for pension months February to November, spread
        ' over 11 instalments. January and December pensions get 0.
        MesePens = DataPensione.Month

        If MesePens >= 2 And MesePens <= 11 Then
            CodiceRegione = VbAvvioPensione.CodiceRegione
            ImpAddReg = VbCalcoliTasse.CalcoloIrpefRegionale(CodiceRegione, ImponIRPEF2, DataPensione)
            ImpAddReg = ImpAddReg / 11
        Else
            ImpAddReg = 0
        End If

        RecordPens("IrpefRegionale") = ImpAddReg

        ' The calculation-method text is chosen in this order: the full contributory option wins,
        ' privileged pensions get an empty text, FlagTipoContributZero 1 forces the retributive
        ' text, and otherwise TotNumMesiForzare picks it. Each text ends with the years of service
        ' at 1995.
        If OpzioneTuttoContributivo Then
            RecordPens("TipoCalcolo") = " Calcolo fatto con l'opzione TUTTO Contributivo "
        Else

            Select Case TipoPensione

                Case "Pr1", "Pr2"
                    RecordPens("TipoCalcolo") = ""
                Case Else

                    If FlagTipoContributZero = 1 Then
                        RecordPens("TipoCalcolo") = "Calcolo effettuato con il solo metodo retributivo -Imposto- Anni utili alla pensione nel 95 = " & Trim(I9294)
                    Else

                        If TotNumMesiForzare = 1 Then
                            RecordPens("TipoCalcolo") = "Calcolo effettuato con il solo metodo retributivo - Anni utili alla pensione nel 95 = " & Trim(I9294)
                        Else

                            If TotNumMesiForzare = 2 Then
                                RecordPens("TipoCalcolo") = "Calcolo effettuato in modo contributivo e retributivo - Anni utili alla pensione nel 95 =  " & Trim(I9294)
                            Else

                                If TotNumMesiForzare = 3 Then
                                    RecordPens("TipoCalcolo") = "Calcolo effettuato con il solo metodo contributivo - Anni utili alla pensione nel 95 = " & Trim(I9294)
                                End If
                            End If
                        End If
                    End If
            End Select
        End If

        ' ImpIIS was stored as an annual amount above; here it is replaced by the monthly
        ' contingency.
        RecordPens("ImpIIS") = ContingenzaFinale / 12
        RecordPens("percIIS") = PercBmass
        RecordPens("PercStipTotale") = PercBmass

        ' The 80 percent base is stored monthly only for the types that computed it.
        If PercentualeAssegnoBase > 0 Then
            RecordPens("ImpBasePensionabile80") = PercentualeAssegnoBase / 12
        End If

        '*******************************************************
        ' *** INIZIO DETRAZIONI PART TIME e LEGGE 95 *******
        '********************************************************

        If PercPartTime > 0 Then
            RecordPens("ImpBasePartTime") = ImpNettoPensContributivo / 12
            RecordPens("PercPartTime") = PercPartTime * 100
            RecordPens("ImpDetrazPartTime") = ImpDetrazPartTime / 12
        End If

        ' The reduction details are recorded only when a reduction applies. DetrazPerc is the
        ' annual amount removed above.
        If PercRidAssegno > 0 Then
            RecordPens("ImpBaseLegge95") = (ImpNettoPensContributivo - ImpDetrazPartTime) / 12
            RecordPens("PercLegge95") = PercRidAssegno
            RecordPens("ImpDetrazLegge95") = DetrazPerc / 12
        End If

        RecordPens("ImpPensioneTotaleRidotta") = PensioneNettaGP / 12

        ' Deduction fields are stored for dates from 31/12/2003 to 31/12/2006, and detraction
        ' fields for every other date.
        Select Case DataPensione

            Case DateSerial(2003, 12, 31) To DateSerial(2006, 12, 31)

                RecordPens("DeduzBase") = ImpDeduzBase
                RecordPens("DeduzFam") = ImpDeduzFam
            Case Else
                RecordPens("detlavdip") = ImpDetrazLavDip
                RecordPens("detconiuge") = ImpDetrazConiuge
                RecordPens("detfigli") = ImpDetrazFam

        End Select

        ' For the net monthly pension, the monthly detractions times 12 are added back to the
        ' annual amount, then the annual tax and 12 regional instalments are removed, and the
        ' result is divided by 12. With 28,200, monthly detractions of 100, tax of 6,000 and a
        ' surcharge of 50: (28,200 + 1,200 - 6,000 - 600)/12 = 1,900.
        PensioneNettaGP = PensioneNettaGP + ((ImpDetrazConiuge + ImpDetrazLavDip + ImpDetrazFam) * 12)

        RecordPens("IrpefSuPens") = (ImpIrpefDovuta / 12) - ImpDetrazTot

        RecordPens("ImpPensioneNetta") = (PensioneNettaGP - (ImpIrpefDovuta + ImpAddReg * 12)) / 12

        ' FlagCalcolaPensione is set to 1 only on this successful path.
        VbAvvioPensione.FlagCalcolaPensione = 1

        VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

        CalcolaPensione = True
        Exit Function

Errore:

        ' Error 9, such as an index past the end of a row array, ends the function with its
        ' default False. Any other error is reported, and execution resumes at the statement after
        ' the one that failed.
        Select Case Err().Number

            Case 9
                ShowError()
                Exit Function

        End Select

        ShowError()
        Resume Next

    End Function

    ''' <summary>
    ''' Fills MesiValidiPensione with the pension-valid months from the economic immission date to
    ''' each fixed boundary: immission itself, DataFine92, 31/12/1994, DataFine95, 31/12/1997,
    ''' 31/12/2011, cessation and the end of the cessation year. It also refreshes years, months and
    ''' retributive percentage on every Anzianita_Percentuali row. MesiTotBuon comes from
    ''' CalcolaMesiTFS. The only False result is for an immission date on or before 1/1/1950.
    ''' </summary>
    Public Function BakCalcolaMesiPensBuon(ByVal DataCessazione As Date, ByVal DataCalcoloTFS As Date, ByRef MesiValidiPensione As VBStrutture.TipoMesiValidiPensione,
                       ByRef MesiTotBuon As Integer, Optional ByVal TipoTabella As Integer = 0) As Boolean

        Dim AnniArrot2 As Integer
        Dim AnniBuon As Integer
        Dim AnnoCessazione As String
        Dim DataImmis As Date = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        Dim AnniRiduz As Integer
        Dim Indice As Integer
        Dim MesiArrot2 As Integer
        Dim Mesida92 As Integer
        Dim MesiTotFinoAnnoPensione As Integer
        Dim MesiTotFine2011 As Integer
        Dim MesiTotFine92 As Integer
        Dim MesiTotFine94 As Integer
        Dim MesiTotFine95 As Integer
        Dim MesiTotFine97 As Integer
        Dim MesiTotInizioRuolo As Integer
        Dim MesiTot98 As Integer
        Dim MesiTot95 As Integer
        Dim BuoMesi As Integer
        Dim MesiTotDataCessazione As Integer
        Dim DataTfsTre As Date
        Dim MesiTot As Integer
        Dim PercTot As Single

        If DataImmis <= DateSerial(1950, 1, 1) Then
            MsgBar("Errore: la data di immissione in ruolo sembra errata", 0)
            BakCalcolaMesiPensBuon = False
            Exit Function
        End If

        AnnoCessazione = DataCessazione.Year

        AnniRiduz = 0

        ' Slots 0 to 15 describe the service periods. They are loaded from the archive only when
        ' TipoTabella is 0; otherwise every slot keeps its default values.
        Dim TabellaDatiPensione(15) As VBStrutture.TipoTabellaDatiPensione

        If TipoTabella = 0 Then
            VbAvvioPensione.CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            VBLeggeArchivi.LeggeDatiUtiliPensione(TabellaDatiPensione, VbAvvioPensione.CodiceDipende)
        End If

        ' Slot 0 mirrors slot 14 when that slot counts for pension, giving the totalization
        ' months. Otherwise slot 0 is zeroed and marked not valid for pension.
        TabellaDatiPensione(0).ValidoBuonuscita = False
        If TabellaDatiPensione(14).ValidoPensione Then
            TabellaDatiPensione(0).Anni = TabellaDatiPensione(14).Anni
            TabellaDatiPensione(0).Mesi = TabellaDatiPensione(14).Mesi
            TabellaDatiPensione(0).Giorni = TabellaDatiPensione(14).Giorni
        Else
            TabellaDatiPensione(0).Anni = 0
            TabellaDatiPensione(0).Mesi = 0
            TabellaDatiPensione(0).Giorni = 0
            TabellaDatiPensione(0).ValidoPensione = False
        End If

        MesiValidiPensione.MesiTotalizzazione = TabellaDatiPensione(0).Anni * 12 + TabellaDatiPensione(0).Mesi

        ' Months to 31/12/1994 plus 12 give MesiTot98. A row's percentage is computed only when
        ' that figure reaches 240 months; for example, 230 months to 1994 give 242.
        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DateSerial(1994, 12, 31), Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTot95 = AnniArrot2 * 12 + MesiArrot2

        MesiTot98 = MesiTot95 + 12

        Dim RecC As DataRow
        ' For each row, the service months up to its DataCorrente are stored as years and months,
        ' so 391 becomes 32 and 7. The retributive percentage comes from
        ' CalcolaPercentualeRetributivo for dates from DataFine95 on, and is 0 otherwise.
        For Each RecC In VbAvvioPensione.DsCalcoli.Anzianita_Percentuali.Rows

            DataTfsTre = RecC("DataCorrente")

            MesiUtiliPensione(TabellaDatiPensione, DataImmis, DataTfsTre, Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

            MesiTot = AnniArrot2 * 12 + MesiArrot2
            If MesiTot < 0 Then MesiTot = 0
            RecC("Annipensione") = (MesiTot \ 12)
            RecC("Mesipensione") = (MesiTot Mod 12)

            If DataTfsTre >= DataFine95 And MesiTot98 >= 20 * 12 Then
                CalcolaPercentualeRetributivo(MesiTot95, MesiTot, PercTot)
                RecC("Percentuale") = PercTot
            Else
                RecC("Percentuale") = 0
            End If

        Next

        ' Each MesiUtiliPensione call overwrites the shared ByRef outputs, so every total is read
        ' straight after its call. Negative totals are clamped to 0 before storing.
        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DataImmis, Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotInizioRuolo = AnniArrot2 * 12 + MesiArrot2
        If MesiTotInizioRuolo < 0 Then MesiTotInizioRuolo = 0
        MesiValidiPensione.MesiTotInizioRuolo = MesiTotInizioRuolo

        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DataFine92, Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotFine92 = AnniArrot2 * 12 + MesiArrot2
        If MesiTotFine92 < 0 Then MesiTotFine92 = 0
        MesiValidiPensione.MesiTotFine92 = MesiTotFine92

        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DateSerial(1994, 12, 31), Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotFine94 = AnniArrot2 * 12 + MesiArrot2
        If MesiTotFine94 < 0 Then MesiTotFine94 = 0
        MesiValidiPensione.MesiTotFine94 = MesiTotFine94

        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DataFine95, Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotFine95 = AnniArrot2 * 12 + MesiArrot2
        If MesiTotFine95 < 0 Then MesiTotFine95 = 0
        MesiValidiPensione.MesiTotFine95 = MesiTotFine95

        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DateSerial(1997, 12, 31), Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotFine97 = AnniArrot2 * 12 + MesiArrot2
        If MesiTotFine97 < 0 Then MesiTotFine97 = 0
        MesiValidiPensione.MesiTotFine97 = MesiTotFine97

        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DateSerial(2011, 12, 31), Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotFine2011 = AnniArrot2 * 12 + MesiArrot2
        If MesiTotFine2011 < 0 Then MesiTotFine2011 = 0
        MesiValidiPensione.MesiTotFine2011 = MesiTotFine2011

        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DataCessazione, Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 0)

        MesiTotDataCessazione = AnniArrot2 * 12 + MesiArrot2
        If MesiTotDataCessazione < 0 Then MesiTotDataCessazione = 0
        MesiValidiPensione.MesiTotDataCessazione = MesiTotDataCessazione
        ' The pension-date total is the same figure as the cessation total.
        MesiValidiPensione.MesiTotDataPens = MesiTotDataCessazione

        ' The year-end count passes flag 1, which starts the slot sum at slot 0 (totalization) and
        ' skips the part-time deduction.
        MesiUtiliPensione(TabellaDatiPensione, DataImmis, DateSerial(DataCessazione.Year, 12, 31), Indice, BuoMesi, AnniBuon, MesiArrot2, AnniArrot2, 1)

        MesiTotFinoAnnoPensione = AnniArrot2 * 12 + MesiArrot2
        If MesiTotFinoAnnoPensione < 0 Then MesiTotFinoAnnoPensione = 0
        MesiValidiPensione.MesiTotFineAnnoPens = MesiTotFinoAnnoPensione

        ' The months for the average-salary window come from MesiDal92, which keeps them between 0
        ' and 120.
        Mesida92 = MesiDal92(DataCessazione, 0)
        MesiValidiPensione.Mesida92 = Mesida92

        ' MesiTotBuon is set only when CalcolaMesiTFS reaches its end. On that function's early
        ' exits it keeps its incoming value, and this function still returns True.
        CalcolaMesiTFS(DataCalcoloTFS, MesiTotBuon, 0)

        Return True

    End Function


    ''' <summary>
    ''' Counts the months valid for TFS: the span from the economic immission date to the end date
    ''' on a 360-day year, plus the buonuscita days of slots 2 to 13 marked valid. The total is
    ''' converted back with DividiGiorni and rounded up one month when more than 15 days remain. The
    ''' end date is DataCalcoloTFS when TipoCalcoloTFS_TFR is 1, otherwise the cessation date, both
    ''' from DatiAnagrafe. It returns False, leaving MesiTotBuon untouched, for a bad immission date
    ''' or an end date outside immission to cessation.
    ''' </summary>
    Public Function CalcolaMesiTFS(ByVal DataCalcoloTFS As Date, ByRef MesiTotBuon As Integer, Optional TipoTabella As Integer = 0) As Boolean

        Dim AnniBuon As Integer
        Dim AnniArrot2 As Integer
        Dim AnniArrot As Integer
        Dim DataImmis As Date
        Dim DataImmisEconomica As Date
        Dim DataCalcoloTfsIndenn As Date
        Dim GiorniBuon As Integer
        Dim GiorniTotBuon As Integer
        Dim GiorniArrot As Integer
        Dim MesiArrot2 As Integer
        Dim GiorniFine As Integer
        Dim Indice As Integer
        Dim MesiBuon As Integer
        Dim MesiTotBuon2 As Integer
        Dim MesiArrot As Integer
        Dim I As Integer

        Dim TabellaDatiPensione(15) As VBStrutture.TipoTabellaDatiPensione

        If TipoTabella = 0 Then
            VbAvvioPensione.CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            VBLeggeArchivi.LeggeDatiUtiliPensione(TabellaDatiPensione, VbAvvioPensione.CodiceDipende)
        End If

        DataImmisEconomica = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica

        If DataImmisEconomica <= DateSerial(1950, 1, 1) Then
            MsgBar("Errore: la data di immissione in ruolo sembra errata", 0)
            CalcolaMesiTFS = False
            Exit Function
        End If

        GiorniArrot = 0
        MesiArrot = 0
        AnniArrot = 0
        MesiTotBuon2 = 0
        AnniArrot2 = 0
        MesiArrot2 = 0

        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCalcoloTfsIndenn = VbAvvioPensione.DatiAnagrafe.DataCalcoloTFS
        Else
            DataCalcoloTfsIndenn = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
        End If

        If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) Then

            DataImmis = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica

        End If

        ' The end date must lie between the immission date and the cessation of service; outside
        ' that range nothing is counted.
        If DataCalcoloTfsIndenn < DataImmis Then
            MsgBar("la data di fine periodo è precedente alla immissione in ruolo", 0)
            CalcolaMesiTFS = False
            Exit Function
        End If

        If DataCalcoloTfsIndenn > VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro Then
            MsgBar("la data di fine periodo è successiva all cessazione dal servizio", 0)
            CalcolaMesiTFS = False
            Exit Function
        End If

        CalcDiffDate(DataImmis, DataCalcoloTfsIndenn, AnniBuon, MesiBuon, GiorniBuon, False)

        ' Each year counts 360 days and each month 30: 20 years, 3 months and 20 days give 7,200 +
        ' 90 + 20 = 7,310.
        GiorniTotBuon = (AnniBuon * 360) + (MesiBuon * 30) + GiorniBuon

        VbClassiPensione.TrovaIndiceFinale(Indice, DataCalcoloTfsIndenn)

        ' Only slots flagged ValidoBuonuscita add their days. Slots 0, 1, 14 and 15 are never
        ' included here.
        For I = 2 To 13

            If TabellaDatiPensione(I).ValidoBuonuscita Then
                GiorniTotBuon = GiorniTotBuon + TabellaDatiPensione(I).GiorniTotaliBuonuscita
            End If

            GiorniFine = I

        Next

        DividiGiorni(GiorniTotBuon, AnniArrot, MesiArrot, GiorniArrot, 0)

        MesiTotBuon2 = AnniArrot * 12 + MesiArrot

        ' More than 15 leftover days count as a full month: 16 days add one, 15 do not.
        If GiorniArrot > 15 Then
            MesiTotBuon2 = MesiTotBuon2 + 1
        End If

        MesiTotBuon = MesiTotBuon2

        CalcolaMesiTFS = True

    End Function


    ''' <summary>
    ''' Computes pension-valid service from the economic immission date to DataFine. It writes the
    ''' direct span into slot 1 of the table, then sums GiorniTotaliPensione from slot 1 (or from
    ''' slot 0 with FlagTipoCalcolo 1) up to the slot TrovaIndiceFinale gives for DataFine. It then
    ''' removes part-time months and returns years and months in AnniArrot and MesiArrot. MesiUtili
    ''' and AnniUtili are reset to 0 and not set again. It returns False for a bad immission date,
    ''' an end after the cessation year, or a runtime error.
    ''' </summary>
    Public Function MesiUtiliPensione(ByVal TabellaDatiPensione() As VBStrutture.TipoTabellaDatiPensione, ByVal Datainizio As Date, ByVal DataFine As Date, ByRef GiorniUtili As Integer,
                ByRef MesiUtili As Integer, ByRef AnniUtili As Integer, ByRef MesiArrot As Integer,
                ByRef AnniArrot As Integer, ByRef FlagTipoCalcolo As Integer) As Boolean

        Dim BuoAnni As Integer
        Dim BuoGiorni As Integer
        Dim BuoMesi As Integer

        GiorniUtili = 0
        MesiUtili = 0
        AnniUtili = 0
        MesiArrot = 0
        AnniArrot = 0

        Dim AnniPart As Integer
        Dim DataCessazioneLavoro As Date
        Dim DataImmissiones As Date
        Dim MesiDaTogliere As Integer
        Dim GiorniTot As Integer

        On Error GoTo Errore

        DataImmissiones = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        DataCessazioneLavoro = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

        Dim GiorniFine As Integer
        Dim IndiceFineCarriera As Integer
        Dim cr As Integer
        Dim MesiPart As Integer
        Dim FlagAndataMegaGod As Integer
        Dim I As Integer

        If DataImmissiones <= DateSerial(1950, 1, 1) Then
            MsgBar("La data di immissione sembra errata", 0)
            MesiUtiliPensione = False
            Exit Function
        End If

        ' An end date before immission is let through; only an end date later than 31 December of
        ' the cessation year stops the count.
        If DataFine < DataImmissiones Then

        ElseIf DataFine > DateSerial(DataCessazioneLavoro.Year, 12, 31) Then
            MsgBar("La data di fine periodo è successiva alla cessazione dal servizio", 0)
            MesiUtiliPensione = False
            Exit Function

        End If

        FlagAndataMegaGod = 0

        CalcDiffDate(DataImmissiones, DataFine, BuoAnni, BuoMesi, BuoGiorni, FlagAndataMegaGod)

        ' Arrays are reference types, so these writes to slot 1 also change the caller's table
        ' even though the parameter is ByVal.
        TabellaDatiPensione(1).Anni = BuoAnni
        TabellaDatiPensione(1).Mesi = BuoMesi
        TabellaDatiPensione(1).Giorni = BuoGiorni
        TabellaDatiPensione(1).ValidoPensione = True
        TabellaDatiPensione(1).ValidoBuonuscita = True

        GiorniTot = 0

        cr = 1

        ' Slot 0 holds the totalization period and is included only when FlagTipoCalcolo is 1.
        If FlagTipoCalcolo = 1 Then
            cr = 0
        End If

        IndiceFineCarriera = 0
        VbClassiPensione.TrovaIndiceFinale(IndiceFineCarriera, DataFine)

        For I = cr To IndiceFineCarriera

            GiorniTot = GiorniTot + TabellaDatiPensione(I).GiorniTotaliPensione

            GiorniFine = I

        Next

        ' A negative sum is reported and counted as 0.
        If GiorniTot < 0 Then
            GiorniTot = 0
            MsgBar("Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo", 0)
        End If

        MesiPart = 0
        AnniPart = 0
        MesiDaTogliere = 0

        ' Part-time months are removed as 30 days each, and only when FlagTipoCalcolo is below 1;
        ' for example, 1 year and 2 months of part-time remove 420 days.
        If VbAvvioPensione.DatiAnagrafe.CkPartTimeP And FlagTipoCalcolo < 1 Then
            CalcolaMesiPartTime(DataFine, AnniPart, MesiPart)
            MesiDaTogliere = ((MesiPart + AnniPart * 12) * 30)
        End If

        GiorniUtili = GiorniTot

        GiorniTot = GiorniUtili - MesiDaTogliere

        DividiGiorni(GiorniTot, AnniArrot, MesiArrot, GiorniUtili, FlagAndataMegaGod)

        ' Before DataFine2011, more than 15 leftover days add a month; from then on they are
        ' dropped. The months are then folded into years, so 29 years, 11 months and 20 days left
        ' become 30 years and 0 months.
        If DataFine < DataFine2011 And GiorniUtili > 15 Then

            MesiArrot = MesiArrot + 1

        End If

        AnniArrot = AnniArrot + MesiArrot \ 12
        MesiArrot = MesiArrot Mod 12

        MesiUtiliPensione = True

        Exit Function

' Errors are reported and the function ends with its default False.
Errore:

        Select Case Err().Number

        End Select

        ShowError()

    End Function


    ''' <summary>
    ''' Returns years, months and days in AnniUtili, MesiUtili and GiorniUtili, with MesiArrot the
    ''' total months rounded up when more than 15 days remain. Unlike MesiUtiliPensione, it adds
    ''' GiorniTotaliBuonuscita from slot 2 up to the slot found for DataFine, with no part-time
    ''' deduction. DataFine is limited to the TFS date or the cessation date. Stato is set to -1 at
    ''' once and passed on to CalcDiffDate and DividiGiorni.
    ''' </summary>
    Public Function EldazaMesiUtiliBuonuscita(ByVal TabellaDatiPensione() As VBStrutture.TipoTabellaDatiPensione, ByVal DataInizio As Date, ByVal DataFine As Date, ByRef GiorniUtili As Integer, ByRef MesiUtili As Integer, ByRef AnniUtili As Integer, ByRef MesiArrot As Integer, Optional ByRef Stato As Integer = 0) As Boolean

        ' Calcola anni mesi e giorni utili al calcolo della buonuscita partendo dalla struttura
        ' dei dati presente in TabellaDatiPensione

        Dim DataCessazione As Date
        Dim DataAssunzione As Date
        Dim GiorniTot As Integer

        Dim GiorniInizio As Integer
        Dim MesiInizio As Integer
        Dim AnniInizio As Integer

        Dim GiorniFine As Integer

        Stato = -1

        GiorniUtili = 0
        MesiUtili = 0
        AnniUtili = 0
        MesiArrot = 0

        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCessazione = VbAvvioPensione.DatiAnagrafe.DataCalcoloTFS
        Else
            DataCessazione = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
        End If

        If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) Then
            DataAssunzione = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        End If

        ' An end date before immission or after the limit date returns False with all outputs at
        ' 0.
        If DataFine < DataAssunzione Then
            MsgBar("la data di fine periodo è precedente alla immissione in ruolo", 0)
            EldazaMesiUtiliBuonuscita = False
            Exit Function
        End If

        If DataFine > DataCessazione Then
            MsgBar("la data di fine periodo è successiva all cessazione dal servizio", 0)
            EldazaMesiUtiliBuonuscita = False
            Exit Function
        End If

        AnniInizio = 0
        MesiInizio = 0
        GiorniInizio = 0
        GiorniTot = 0
        GiorniFine = 0

        CalcDiffDate(DataAssunzione, DataFine, AnniInizio, MesiInizio, GiorniInizio, Stato)

        ' Whole years count 360 days and months 30 before the slot days are added.
        GiorniTot = (AnniInizio * 360) + (MesiInizio * 30) + GiorniInizio

        Dim I As Integer
        VbClassiPensione.TrovaIndiceFinale(GiorniFine, DataFine)

        For I = 2 To GiorniFine
            GiorniTot = GiorniTot + TabellaDatiPensione(I).GiorniTotaliBuonuscita
        Next

        DividiGiorni(GiorniTot, AnniUtili, MesiUtili, GiorniUtili, Stato)
        ' MesiArrot totals the months, adding one when more than 15 days remain: 25 years, 4
        ' months and 16 days give 305.
        MesiArrot = (AnniUtili * 12) + MesiUtili
        If GiorniUtili > 15 Then MesiArrot = MesiArrot + 1

        EldazaMesiUtiliBuonuscita = True

    End Function

    ''' <summary>
    ''' Measures the part-time share up to DataCalcolo from the DatiOreGiorno rows, taken in table
    ''' order. Hours worked and hours due are each days times daily hours; PercOreGiorno is worked
    ''' over due, and GiorniTotaliPartTime is the days not covered. GiorniTotali is added to, not
    ''' reset, so callers pass 0. With no rows, or before DataErrata, the hour totals and
    ''' GiorniTotali are zeroed and the other outputs left as they were.
    ''' </summary>
    Public Sub PercRapportoOregiorno(ByVal DataCalcolo As Date, ByRef GiorniTotaliPartTime As Integer, ByRef OreGiorniFatte As Double, ByRef OreGiornidaFare As Double,
                                        ByRef GiorniTotali As Long, ByRef PercOreGiorno As Single, Optional ByRef Stato As Integer = 0)

        Dim DataFinePresta As Date
        Dim DataInizioPresta As Date
        Dim GiorniLavorati As Integer
        Dim NumeorDiOreFatte As Integer
        Dim OreGionoMansione As Integer
        Dim Aa1, Mm1, Gg1 As Integer

        If VbAvvioPensione.DsCalcoli.Tables("DatiOreGiorno").Rows.Count = 0 Or DataCalcolo < DataErrata Then
            OreGiorniFatte = 0
            OreGiornidaFare = 0
            GiorniTotali = 0
            Exit Sub
        End If

        OreGiorniFatte = 0
        OreGiornidaFare = 0

        Try

            Dim RecOre As DataRow

            For Each RecOre In VbAvvioPensione.DsCalcoli.Tables("DatiOreGiorno").Rows

                DataInizioPresta = RecOre("DataInizio")
                DataFinePresta = RecOre("DataFine")
                OreGionoMansione = RecOre("OreMansione")
                NumeorDiOreFatte = RecOre("OreFatte")
                GiorniLavorati = RecOre("Giorni")

                ' The row whose period runs past DataCalcolo is counted only up to DataCalcolo, on
                ' a 360-day year, and ends the loop. Earlier rows use their stored Giorni.
                If DataFinePresta >= DataCalcolo Then

                    CalcDiffDate(DataInizioPresta, DataCalcolo, Aa1, Mm1, Gg1, False)
                    GiorniLavorati = Aa1 * 360 + Mm1 * 30 + Gg1
                    OreGiorniFatte = OreGiorniFatte + (GiorniLavorati * NumeorDiOreFatte)
                    OreGiornidaFare = OreGiornidaFare + (GiorniLavorati * OreGionoMansione)
                    GiorniTotali = GiorniTotali + GiorniLavorati

                    Exit For

                End If

                OreGiorniFatte = OreGiorniFatte + (GiorniLavorati * NumeorDiOreFatte)
                OreGiornidaFare = OreGiornidaFare + (GiorniLavorati * OreGionoMansione)
                GiorniTotali = GiorniTotali + GiorniLavorati

            Next

        Catch Ex As Exception

            MostraErrore(Ex, "Errore in calcola percentuali part time", "")

        End Try

        ' With no hours due the ratio is 1, so no days are lost; 18 worked hours against 36 due
        ' give 0.5.
        If OreGiornidaFare Then
            PercOreGiorno = OreGiorniFatte / OreGiornidaFare
        Else
            PercOreGiorno = 1.0F
        End If

        ' Days not covered: 100 days at a ratio of 0.5 give 100 - 50 = 50.
        GiorniTotaliPartTime = GiorniTotali - GiorniTotali * PercOreGiorno

    End Sub


    ''' <summary>
    ''' Turns the part-time days not worked up to DataCalcolo into years and months for
    ''' MesiUtiliPensione to subtract, rounding up a month when more than 15 days remain. It returns
    ''' False, with both outputs 0, when the part-time flag is off.
    ''' </summary>
    Friend Function CalcolaMesiPartTime(ByVal DataCalcolo As Date, ByRef AnniPartTime As Integer, ByRef MesiPartTime As Integer) As Boolean

        Dim GiorniRestanti As Integer
        Dim GiorniTotali As Integer
        Dim GiorniPartTime As Integer
        Dim OreGiornidaFare As Integer
        Dim OreGiorniFatte As Integer
        Dim PercOreGiorno As Integer
        Dim FlagTipoC As Integer

        If Not VbAvvioPensione.DatiAnagrafe.CkPartTimeP Then
            AnniPartTime = 0
            MesiPartTime = 0
            CalcolaMesiPartTime = False
            Exit Function

        End If

        PercRapportoOregiorno(DataCalcolo, GiorniPartTime, OreGiorniFatte, OreGiornidaFare, GiorniTotali, PercOreGiorno, FlagTipoC)

        DividiGiorni(GiorniPartTime, AnniPartTime, MesiPartTime, GiorniRestanti, FlagTipoC)

        ' Years are folded into months before rounding and split again after, so 1 year, 11 months
        ' and 20 days become 2 years and 0 months.
        MesiPartTime = MesiPartTime + AnniPartTime * 12

        If GiorniRestanti Mod 30 > 15 Then
            MesiPartTime = MesiPartTime + 1
        End If

        AnniPartTime = MesiPartTime \ 12
        MesiPartTime = MesiPartTime Mod 12

        CalcolaMesiPartTime = True

    End Function


    ''' <summary>
    ''' Returns in PercTot the retributive percentage for MesiTotali months of service, given Mesi95
    ''' months accrued by 1995. The lines used are MesiTotali/6 (PercPrimiMesi), MesiTotali*35/180
    ''' (PercVal2), MesiTotali/6 + Mesi95/36 (M34) and 0.15*MesiTotali + 8 (M35), each rounded to
    ''' four decimals. A negative Mesi95 matches no case and leaves PercTot as passed in.
    ''' </summary>
    Public Sub CalcolaPercentualeRetributivo(ByVal Mesi95 As Integer, ByVal MesiTotali As Integer, ByRef PercTot As Single)

        ' Calcola la percentuale retributiva a partire dai mesi utili

        If MesiTotali <= 0 Then
            PercTot = 0
            Exit Sub
        End If

        Dim NrAntecedenti As Double
        Dim Val1 As Double = 1 / 6
        Dim Val2 As Double = 35 / 180
        Dim Coeff As Double = 0.15
        Dim PrimiMesi As Double
        Dim I95 As Integer

        ' 35 - 0.15*180 = 8, the offset that makes M35 equal 35 at 180 months, where it meets
        ' PercVal2.
        Dim Coeff15Pensione As Double = 35 - Coeff * 15 * 12

        PrimiMesi = Val1
        Dim MTEMP As Double = (Val2 - Val1) * Mesi95

        Dim NumeroReintegro As Double = 0
        NrAntecedenti = 0
        I95 = 0

        Dim PercPrimiMesi As Single = Math.Round(Val1 * MesiTotali, 4)
        Dim PercVal2 As Single = Math.Round(Val2 * MesiTotali, 4)
        Dim M35 As Single = Math.Round(Coeff * MesiTotali + Coeff15Pensione, 4)
        Dim M34 As Single = Math.Round(PrimiMesi * MesiTotali + MTEMP, 4)

        Select Case Mesi95

            ' Case 0 comes before the 0 To 180 range, so no months by 1995 uses only MesiTotali/6:
            ' 240 months give 40.
            Case 0

                PercTot = PercPrimiMesi

            ' With 1 to 180 months by 1995, service no longer than Mesi95 uses 35/180 per month;
            ' otherwise the lower of M34 and M35 is taken. For example, Mesi95 of 120 and 300
            ' total months give M34 = 50 + 3.3333 = 53.3333 and M35 = 45 + 8 = 53, so 53.
            Case 0 To 180

                If MesiTotali <= Mesi95 Then
                    PercTot = PercVal2

                Else
                    ' Contollo che non superi il 35%

                    If M35 > M34 Then
                        PercTot = M34
                    Else
                        PercTot = M35
                    End If
                End If

            ' Past 180 months by 1995, the 35/180 line applies up to 180 total months and M35
            ' beyond: 480 months give 72 + 8 = 80.
            Case Is > 180

                If MesiTotali <= 180 Then
                    PercTot = PercVal2
                Else
                    PercTot = M35
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Returns -1000000 whatever Anno is; the contributory variant below does the same.
    ''' </summary>
    Public Function ImportoMassimoPensionabileRetributivo(ByVal Anno As Integer) As Decimal
        ImportoMassimoPensionabileRetributivo = -1000000
    End Function

    Public Function ImportoMassimoPensionabileContributivo(ByVal Anno As Integer) As Decimal
        ImportoMassimoPensionabileContributivo = -1000000
    End Function


    ''' <summary>
    ''' Decides eligibility for a seniority pension at DataPensione. Age and service are both
    ''' counted to 31 December of the pension year, with the months left in that year added to the
    ''' service. 40 years of service suffice alone; otherwise a date table gives a minimum age,
    ''' minimum years and, from 2010, a quota of age plus service. Invalid birth or pension dates, a
    ''' sex other than M or F, or an age over 100 return False with a message.
    ''' </summary>
    Public Function ControllaPensioneAnzianita(ByVal DataPensione As Date,
                            ByVal DataNascita As Date,
                            ByVal Sesso As String, ByVal MesiTotalePensione As Integer, ByRef Stato As Integer) As Boolean

        Dim AnziPen As Integer
        Dim AnziTeorico As Integer
        Dim AnniContributo As Integer
        Dim ANNorif As Integer
        Dim DataPensione31 As Date
        Dim AnniET As Integer = 0
        Dim AnniEtaPensione As Integer
        Dim QuotaMin As Integer
        Dim AnniAnzianitaT As Integer
        Dim EtaTeorico As Integer
        Dim GiorniBen As Integer
        Dim Giorni11 As Integer
        Dim GiorniEta As Integer
        Dim MesiContributo As Long
        Dim MesiET As Integer
        Dim MesiEtaPensione As Integer
        Dim QuotaMesi As Integer
        Dim MesiETTot As Integer
        Dim MesiEtaPensioneTot As Integer
        Dim MesiContributoTot As Integer
        Dim AnnieTaTot As Integer
        Dim FlagTipoCalcoloGiorni As Integer

        ControllaPensioneAnzianita = False

        If DataNascita <= DateSerial(1930, 1, 1) Then
            MsgBar("La data di nascita sembra errata", 0)
            Exit Function
        End If

        If DataPensione < DateSerial(1980, 1, 1) Then
            MsgBar("La data di pensionamento sembra errata", 0)
            Exit Function
        End If

        If DataNascita >= DataPensione And DataPensione > DateSerial(1950, 1, 1) Then
            MsgBar("La data di nascita non può essere successiva alla data di pensione", 0)
            Exit Function
        End If

        If UCase(Sesso) <> "M" And UCase(Sesso) <> "F" Then
            MsgBar("Non è stato specificato il sesso", 0)
            Exit Function
        End If

        QuotaMin = 0

        ANNorif = DataPensione.Year

        DataPensione31 = DateSerial(ANNorif, 12, 31)

        MesiET = 0
        Giorni11 = 0
        MesiEtaPensione = 0
        GiorniEta = 0

        ' Age is measured to the day before the pension date and, separately, to 31 December of
        ' the pension year.
        CalcDiffDate(DataNascita, DataPensione.AddDays(-1), AnniEtaPensione, MesiEtaPensione, GiorniEta, FlagTipoCalcoloGiorni)

        CalcDiffDate(DataNascita, DataPensione31, AnniET, MesiET, Giorni11, FlagTipoCalcoloGiorni)

        MesiEtaPensioneTot = AnniEtaPensione * 12 + MesiEtaPensione

        MesiETTot = AnniET * 12 + MesiET

        If AnniET > 100 Then
            MsgBox("Errore nei calcoli dell'anzianità per pensione", vbCritical, "Attenzaione")
            Exit Function

        End If

        AnniContributo = 0
        MesiContributo = 0
        GiorniBen = 0

        ' Months from the pension date to year end are added to the service, with more than 15
        ' leftover days counting as a month.
        CalcDiffDate(DataPensione, DataPensione31, AnniContributo, MesiContributo, GiorniBen, FlagTipoCalcoloGiorni)
        MesiContributoTot = AnniContributo * 12 + MesiContributo

        If GiorniBen > 15 Then
            MesiContributoTot = MesiContributoTot + 1
        End If

        QuotaMesi = 0
        AnniAnzianitaT = 0

        ' For a pension date of 1/9/2012 with FlagQuota96 set, age and service are taken at the
        ' pension date itself, without the months to year end.
        If DataPensione = DateSerial(2012, 9, 1) And VbAvvioPensione.FlagQuota96 Then
            AnniAnzianitaT = AnniEtaPensione
            QuotaMesi = MesiEtaPensioneTot + MesiTotalePensione
            AnziPen = MesiTotalePensione \ 12
        Else

            AnniAnzianitaT = AnniET
            ' Otherwise the quota in months is the age at year end plus the service plus the
            ' months to year end.
            QuotaMesi = MesiETTot + MesiTotalePensione + MesiContributoTot
            AnziPen = (MesiTotalePensione + MesiContributoTot) \ 12

        End If

        ' 40 whole years of service make the pension available at any age and date.
        If AnziPen >= 40 Then
            ControllaPensioneAnzianita = True
            Exit Function
        End If

        ' Dates before 1998 match no row, leaving every threshold at 0, so the final test passes.
        ' Before 2010 the quota threshold is also 0.
        Select Case DataPensione

            Case DateSerial(1998, 1, 1) To DateSerial(1998, 12, 31)
                EtaTeorico = 53
                AnziTeorico = 36

            Case DateSerial(1999, 1, 1) To DateSerial(1999, 12, 31)
                EtaTeorico = 53
                AnziTeorico = 37

            Case DateSerial(2000, 1, 1) To DateSerial(2000, 12, 31)
                EtaTeorico = 54
                AnziTeorico = 37

            Case DateSerial(2001, 1, 1) To DateSerial(2001, 12, 31)
                EtaTeorico = 55
                AnziTeorico = 37

            Case DateSerial(2002, 1, 1) To DateSerial(2002, 12, 31)
                EtaTeorico = 55
                AnziTeorico = 37

            Case DateSerial(2003, 1, 1) To DateSerial(2003, 12, 31)
                EtaTeorico = 56
                AnziTeorico = 37

            Case DateSerial(2004, 1, 1) To DateSerial(2005, 12, 31)
                EtaTeorico = 56
                AnziTeorico = 38

            Case DateSerial(2006, 1, 1) To DateSerial(2007, 12, 31)
                EtaTeorico = 57
                AnziTeorico = 39

            Case DateSerial(2008, 1, 1) To DateSerial(2009, 12, 31)
                EtaTeorico = 58
                AnziTeorico = 35
                AnnieTaTot = 0

            Case DateSerial(2010, 1, 1) To DateSerial(2010, 12, 31)

                AnnieTaTot = 95
                EtaTeorico = 59
                AnziTeorico = 35

            Case DateSerial(2011, 1, 1) To DateSerial(2012, 12, 31)

                AnnieTaTot = 96
                EtaTeorico = 60
                AnziTeorico = 35

            Case Is >= DateSerial(2013, 1, 1)

                AnnieTaTot = 97
                EtaTeorico = 61
                AnziTeorico = 35

        End Select

        ' In 2011 or 2012 the age must be at least 60, the service at least 35 years, and age plus
        ' service at least 96 years (1,152 months). For example, 60 years of age and 36 years of
        ' service give 720 + 432 = 1,152, which passes.
        If AnniAnzianitaT >= EtaTeorico And AnziPen >= AnziTeorico AndAlso QuotaMesi >= AnnieTaTot * 12 Then
            ControllaPensioneAnzianita = True
        End If
    End Function

    ''' <summary>
    ''' Returns a month-weighted average of revalued yearly salary totals over a window ending at
    ''' DataCessazione. Each year's sums of Stipendio, Maggiore and Contingenza are multiplied by a
    ''' coefficient of 1 percent per year back and by the index ratio of the year before cessation
    ''' to that year, then weighted by the year's row count. It appends one ImportiStipendiMedi row
    ''' per year and one StipendioMedio row, and sets ContingenzaFinale to the cessation-month
    ''' contingency times 12. It returns -1 when no monthly salaries exist.
    ''' </summary>
    Public Function ImpStipendioMedio(ByRef DataCessazione As Date,
                           ByVal TipoCalcoloPensione As String,
                           ByRef MesiDal92 As Integer,
                           ByRef DataIniziale As Date,
                           ByRef ContingenzaFinale As Decimal, Optional ByVal Stato As Integer = 0) As Decimal

        On Error GoTo errore

        Dim Aa As Integer
        Dim AnnoCessazione1 As Integer
        Dim AnnoPrimoStipendio As Integer
        Dim AnnoCessazione As Integer
        Dim StrWhere2 As String
        Dim DataPrimoStipendio As Date
        Dim AnnoDate As Date
        Dim DataInizioCalcolo As Date
        Dim FlagStandardPT As String
        Dim TotaleMediImportoTecnico As Decimal
        Dim TotaleTecnico As Integer
        Dim ImportoMedio As Decimal
        Dim IndiceIstatApGenn As Single
        Dim IndiceIstatFinale As Single
        Dim Coeff As Single
        Dim MesiAnno As Integer
        Dim MeseCessazione1 As Integer
        Dim MesePrimoStipendio As Integer
        Dim NumeroMesiTot2 As Decimal
        Dim NumeroMesiTot As Integer
        Dim StrFiltro As String
        Dim RecFinale() As DataRow
        Dim RecSMed As DataRow
        Dim IstatApp As Single
        Dim ImponibileContributivoI As Decimal
        Dim ImpRiduz As Decimal
        Dim ImpAggiuntivo As Decimal
        Dim ImpIIs As Decimal
        Dim DataFinale As Date
        Dim DataInizioAnno As Date
        Dim MM As Integer
        Dim ImpTotRetrAnnRival As Decimal
        Dim IstatDate As Single
        Dim StrWhere As String
        Dim num As Decimal
        Dim Rec8 As DataRow
        Dim RsApp As DataRow()
        Dim StipendioAnno As Decimal
        Dim TotaleMediImportoTecnicoAnno As Decimal
        Dim TotaleAnnoEfficace As Decimal

        MsgBar("Calcolare stipendio medio", 0)

        If VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Count = 0 Then

            MsgBar("Impossibile calcolare stipendio medio: mancano stipendi mensili ", 0)
            Return -1

        End If

        FlagStandardPT = "N"

        Select Case TipoCalcoloPensione

            Case "R"

                ' Capping MesiDal92 here also changes the caller's variable, since it is passed
                ' ByRef.
                If MesiDal92 > 120 Then MesiDal92 = 120
                DataInizioCalcolo = DataCessazione.AddMonths(-MesiDal92)
                DataInizioCalcolo = DataInizioCalcolo.AddDays(1)

            Case "I"
                FlagStandardPT = "F"

                If MesiDal92 > 60 Then MesiDal92 = 60
                DataInizioCalcolo = DataCessazione.AddMonths(-MesiDal92)
                DataInizioCalcolo = DataInizioCalcolo.AddDays(1)

            Case "M"

                DataInizioCalcolo = DateSerial(1993, 1, 1)
            Case Else
                MsgBar("Importo Medio non calcolato", 0)
                Return 0

        End Select

        DataIniziale = DataInizioCalcolo

        AnnoPrimoStipendio = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows(0)("Anno")
        MesePrimoStipendio = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows(0)("Mese")

        DataPrimoStipendio = DateSerial(AnnoPrimoStipendio, MesePrimoStipendio, 1)

        ' The window cannot start before the first stored salary month, so DataIniziale is moved
        ' forward to it; DataIniziale also goes back to the caller.
        If DataPrimoStipendio > DataIniziale Then

            DataIniziale = DataPrimoStipendio

        End If

        AnnoCessazione = DataCessazione.Year

        ' The revaluation target is the index of the year before cessation.
        IndiceIstatFinale = VBLeggeArchivi.IndiceIstat(AnnoCessazione - 1, 0, 0)

        NumeroMesiTot = 0

        TotaleTecnico = 0

        Coeff = 1

        IndiceIstatApGenn = 0

        AnnoDate = DataCessazione
        Aa = DataIniziale.Year
        MesiAnno = DataIniziale.Month

        ' Fills IndiciIstat with a row for each year of the same span.
        TabellaValoriIndiciIstat(DataIniziale.Year, AnnoDate.Year)

        While Aa <= AnnoDate.Year

            DataInizioAnno = DateSerial(Aa, 1, 1)

            DataFinale = DateSerial(Aa, 12, 31)

            StrWhere = "Anno = " & Aa

            MM = -1
            ' The start year keeps only months from the window start, and the cessation year keeps
            ' months up to cessation. The cessation year records all its rows in NumeroMesi, while
            ' other years record one fewer (MM -1). NumeroMesi only feeds MesiComplessivi; the
            ' average divides by the real row count.
            If Aa = DataInizioCalcolo.Year Then

                DataInizioAnno = DataInizioCalcolo

                StrWhere = "Anno = " & Aa & " and mese >= " & DataInizioAnno.Month

            ElseIf Aa = AnnoDate.Year Then
                DataFinale = AnnoDate
                StrWhere = "Anno = " & Aa & "  and Mese <= " & DataFinale.Month & ""
                MM = 0

            ElseIf Aa > AnnoDate.Year Then

                Exit While

            End If

            ' The cessation year and the one before get coefficient 1, and earlier years 1 percent
            ' more per year back. For example, cessation in 2010 and year 2005 give 1 + (2009 -
            ' 2005)*0.01 = 1.04.
            Select Case Aa
                Case AnnoCessazione, AnnoCessazione - 1
                    Coeff = 1
                Case Else
                    Coeff = 1 + (AnnoCessazione - 1 - Aa) * 0.01
            End Select

            RsApp = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Select(StrWhere)

            num = RsApp.Length + MM

            Rec8 = VbAvvioPensione.DsPensione.ImportiStipendiMedi.NewRow

            StipendioAnno = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", StrWhere)

            ImpIIs = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", StrWhere)

            ImpRiduz = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Aggiuntivi)", StrWhere)

            ImpAggiuntivo = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", StrWhere)

            ImponibileContributivoI = (StipendioAnno * 18) / 100

            TotaleAnnoEfficace = StipendioAnno + ImpAggiuntivo + ImpIIs

            Rec8("CodiceDipende") = VbAvvioPensione.CodiceDipende
            Rec8("TipoCalcolo") = FlagStandardPT
            Rec8("Anno") = Aa
            Rec8("TipoCalcoloMedia") = TipoCalcoloPensione
            Rec8("NumeroMesi") = num
            Rec8("StipendioAnno") = StipendioAnno

            Rec8("Imp18") = ImpAggiuntivo
            Rec8("StipendioCon18") = StipendioAnno + ImpAggiuntivo

            Rec8("IIS") = ImpIIs
            Rec8("TotaleAnnoCon18") = TotaleAnnoEfficace

            IstatDate = VBLeggeArchivi.IndiceIstat(Aa, 0, 0)

            ' An index under 100 is recorded as 100 in IndiceIstatAnno, but the ratio below always
            ' uses the index found.
            If IstatDate < 100 Then IndiceIstatApGenn = 100

            If IndiceIstatApGenn = 0 Then
                IndiceIstatApGenn = IstatDate
            End If

            IstatApp = IndiceIstatFinale / IstatDate

            Rec8("IndiceIstatAnno") = IndiceIstatApGenn
            Rec8("IndiceIstatIniziale") = IndiceIstatFinale
            Rec8("CoefRivalutazione") = IstatApp
            Rec8("PuntoPerAnni") = Coeff

            ' A revalued year of 24,000 at coefficient 1.04 and ratio 1.05 gives 26,208; with 12
            ' rows its technical amount is 314,496. TotaleTecnico is an Integer, so each addition
            ' is rounded to a whole number.
            ImpTotRetrAnnRival = TotaleAnnoEfficace * Coeff * IstatApp

            Rec8("StipendioRivalutato") = ImpTotRetrAnnRival

            TotaleMediImportoTecnicoAnno = ImpTotRetrAnnRival * RsApp.Length

            Rec8("StipendioTecnico") = TotaleMediImportoTecnicoAnno

            TotaleTecnico = TotaleTecnico + TotaleMediImportoTecnicoAnno

            NumeroMesiTot = NumeroMesiTot + RsApp.Length

            VbAvvioPensione.DsPensione.ImportiStipendiMedi.Rows.Add(Rec8)

            Aa = Aa + 1

            MesiAnno = 1
            IndiceIstatApGenn = 0
        End While

        StrFiltro = "TipoCalcoloMedia = '" & TipoCalcoloPensione & "'"

        TotaleMediImportoTecnico = VbAvvioPensione.DsPensione.ImportiStipendiMedi.Compute("Sum(StipendioTecnico)", StrFiltro)

        NumeroMesiTot2 = VbAvvioPensione.DsPensione.ImportiStipendiMedi.Compute("Sum(Numeromesi)", StrFiltro)

        AnnoCessazione1 = DataCessazione.Year
        MeseCessazione1 = DataCessazione.Month

        StrWhere2 = "anno = " & AnnoCessazione1 & " and mese = " & MeseCessazione1 & ""

        RecFinale = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Select(StrWhere2)

        ' If the cessation month has no row, RecFinale(0) raises error 9, which the handler turns
        ' into a return of 0.
        ContingenzaFinale = RecFinale(0)("Contingenza") * 12

        ' The result is the technical total over the months: 314,496 over 12 rows gives 26,208,
        ' that year's revalued total.
        ImportoMedio = TotaleTecnico / NumeroMesiTot

        RecSMed = VbAvvioPensione.DsPensione.StipendioMedio.NewRow()

        RecSMed("CodiceDipende") = VbAvvioPensione.CodiceDipende
        RecSMed("TipoCalcolo") = FlagStandardPT
        RecSMed("MesiComplessivi") = NumeroMesiTot2
        RecSMed("ImportoComplessivoTecnico") = TotaleMediImportoTecnico
        RecSMed("Contingenza") = ContingenzaFinale
        RecSMed("ImportoMedio") = ImportoMedio

        VbAvvioPensione.DsPensione.StipendioMedio.Rows.Add(RecSMed)
        Return ImportoMedio

' Error 9 ends the function returning 0. Other errors are shown, and execution resumes at the next
' statement.
errore:

        Select Case Err().Number

            Case 9

                ShowError()
                Exit Function

        End Select

        ShowError()
        Resume Next

    End Function

    ''' <summary>
    ''' Appends one IndiciIstat row for each year from AnnoIniziale to AnnoFinale. Each row holds
    ''' the index found for the year, the index of the year before AnnoFinale, and the year's index
    ''' raised to 100 when below 100, so 95 is stored as 100.
    ''' </summary>
    Public Sub TabellaValoriIndiciIstat(ByRef AnnoIniziale As Integer, ByVal AnnoFinale As Integer)

        Dim Aa As Integer = AnnoIniziale
        Dim Indice1Dic, RapportoIstat, IndiceAnno As Single
        Dim Coeff As Integer
        Dim IstatDate As Single
        Dim Rec5 As DataRow

        Indice1Dic = VBLeggeArchivi.IndiceIstat(AnnoFinale - 1, 0, 0)

        Do While Aa <= AnnoFinale

            IndiceAnno = 0
            Coeff = 1

            Select Case Aa
                Case AnnoFinale, (AnnoFinale - 1)
                    Coeff = 1
                Case Else
                    Coeff = 1 + (AnnoFinale - 1 - Aa) * 0.01
            End Select

            IstatDate = VBLeggeArchivi.IndiceIstat(Aa, 0, 0)

            If IstatDate < 100 Then IndiceAnno = 100

            If IndiceAnno = 0 Then
                IndiceAnno = IstatDate
            End If

            RapportoIstat = Indice1Dic / IndiceAnno

            Rec5 = VbAvvioPensione.DsPensione.IndiciIstat.NewRow

            Rec5("Anno") = Aa

            Rec5("IndiceTrovato") = IstatDate
            Rec5("IndiceFinale") = Indice1Dic
            Rec5("IndiceAnno") = IndiceAnno
            VbAvvioPensione.DsPensione.IndiciIstat.Rows.Add(Rec5)

            Aa = Aa + 1
        Loop

    End Sub


    ''' <summary>
    ''' Decides eligibility for early retirement. Age at the pension date must be at least 57 years
    ''' (684 months, counted as month boundaries crossed). Service plus the months left in the
    ''' pension year must reach a month threshold that depends on sex and year. Invalid dates, an
    ''' unknown sex or an age over 100 years at year end return False with a message.
    ''' </summary>
    Public Function ControllaPensioneAnticipata(ByVal DataPensione As Date,
                            ByVal DataNascita As Date,
                           ByVal Sesso As String,
                           ByVal MesiTotalePensione As Integer, ByRef Stato As Integer) As Boolean

        Dim AnniET As Integer
        Dim AnniContributo As Integer
        Dim AnniDaAb As Integer
        Dim ANNorif As Integer
        Dim DataPensione31 As Date
        Dim EtaAnticipo As Integer
        Dim Giorni11 As Integer
        Dim Giorni1 As Integer
        Dim GiorniDaAb As Integer
        Dim MesiDaAb As Long
        Dim MesiEtaNascita As Integer
        Dim MesiContributo As Integer
        Dim MesiET As Integer
        Dim MesiAnzianitaT As Integer
        Dim QuotaBen As Integer
        Dim MesiQuota As Integer
        Dim MesiEtaPensione As Integer
        Dim QuotaMin As Integer
        Dim FlagTipoCalcoloGiorni As Integer

        If DataNascita <= DateSerial(1930, 1, 1) Then

            MsgBar("La data di nascita sembra errata", 0)
            ControllaPensioneAnticipata = False
            Exit Function
        End If

        If DataPensione < DateSerial(1990, 1, 1) Then

            MsgBar("La data di pensionamento sembra errata", 0)
            ControllaPensioneAnticipata = False
            Exit Function
        End If

        If DataNascita >= DataPensione And DataPensione > DateSerial(1950, 1, 1) Then
            MsgBar("La data di nascita non può essere successiva alla data di pensione", 0)
            ControllaPensioneAnticipata = False
            Exit Function
        End If

        If UCase(Sesso) <> "M" And UCase(Sesso) <> "F" Then

            MsgBar("Non è stato specificato il sesso", 0)
            ControllaPensioneAnticipata = False
            Exit Function
        End If

        ' DateDiff with "m" counts calendar month boundaries, so a birth on 31/1 and a pension on
        ' 1/2 already count 1.
        MesiET = DateDiff("m", DataNascita, DataPensione)

        ANNorif = Year(DataPensione)

        DataPensione31 = DateSerial(ANNorif, 12, 31)

        CalcDiffDate(DataNascita, DataPensione31, AnniContributo, MesiContributo, Giorni1, Stato)

        MesiContributo = ((AnniContributo * 12) + MesiContributo)

        ' More than 20 leftover days round up here. This age figure is used only for the 100-year
        ' check below.
        If Giorni1 > 20 Then

            MesiContributo = MesiContributo + 1

        End If

        CalcDiffDate(DataNascita, DataPensione.AddDays(-1), AnniET, MesiEtaNascita, Giorni11, Stato)

        If MesiContributo > 1200 Then

            MsgBox("Errore nei calcoli dell'anzianità per pensione", vbCritical, "Attenzione")
            ControllaPensioneAnticipata = False
            Exit Function

        End If

        ' Months from the pension date to 31 December, rounded up above 15 days, are added to the
        ' service.
        CalcDiffDate(DataPensione, DataPensione31, AnniDaAb, MesiDaAb, GiorniDaAb, FlagTipoCalcoloGiorni)

        MesiAnzianitaT = AnniDaAb * 12 + MesiDaAb

        If GiorniDaAb > 15 Then

            MesiAnzianitaT = MesiAnzianitaT + 1

        End If

        QuotaBen = MesiTotalePensione + MesiAnzianitaT

        EtaAnticipo = 57

        Select Case UCase(Sesso)

            Case "M"

                ' Thresholds for men run from 505 months in 2012 to 535 from 2031. A date in 2030
                ' matches the 2029–2030 row first and gets 533. Dates before 2012 leave the
                ' threshold at 0.
                Select Case DataPensione

                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        MesiEtaPensione = 505

                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        MesiEtaPensione = 509

                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        MesiEtaPensione = 510

                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        MesiEtaPensione = 514

                    Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                        MesiEtaPensione = 514

                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        MesiEtaPensione = 531

                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        MesiEtaPensione = 533

                    Case Is >= DateSerial(2030, 1, 1)
                        MesiEtaPensione = 535

                End Select

            ' Each threshold for women is 12 months below the men's for the same period.
            Case "F"

                Select Case DataPensione

                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        MesiEtaPensione = 493

                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        MesiEtaPensione = 497

                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        MesiEtaPensione = 498

                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        MesiEtaPensione = 502

                    Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                        MesiEtaPensione = 502

                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        MesiEtaPensione = 519

                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        MesiEtaPensione = 521

                    Case Is >= DateSerial(2030, 1, 1)
                        MesiEtaPensione = 523

                End Select

        End Select

        ' MesiQuota and QuotaMin are both 0 here, so eligibility rests on age and QuotaBen. For
        ' example, a man in 2014 with 500 months of service and 10 more to year end reaches 510
        ' and passes if at least 57.
        If MesiET >= EtaAnticipo * 12 And QuotaBen >= MesiEtaPensione AndAlso MesiQuota >= QuotaMin * 12 Then
            ControllaPensioneAnticipata = True
        Else
            ControllaPensioneAnticipata = False
        End If

    End Function

    ''' <summary>
    ''' Gives the months for the retributive average window. Up to DataFine95 it is the months from
    ''' DataFine92 to DataCalcolo. After DataFine95 it is 18 plus 0.6666 times the months since
    ''' DataFine95, rounded when stored as an Integer. The result is held between 0 and 120: 36
    ''' months past DataFine95 give 41.9976, rounded to 42, and 170 months give 131.32, which
    ''' becomes 120.
    ''' </summary>
    Public Function MesiDal92(ByVal DataCalcolo As Date, ByVal Stato As Integer) As Integer

        Dim Mesida92 As Integer
        Dim intMM As Integer

        Mesida92 = DateDiff(DateInterval.Month, DataFine95, DataCalcolo) * 0.6666 + 18

        If DataCalcolo <= DataFine95 Then Mesida92 = DateDiff(DateInterval.Month, DataFine92, DataCalcolo)

        intMM = Mesida92

        Select Case intMM

            Case Is <= 0
                MesiDal92 = 0

            Case 1 To 120

                MesiDal92 = Mesida92

            Case Else
                MesiDal92 = 120
        End Select

    End Function

    ''' <summary>
    ''' Age thresholds for women: 60 before 2010, 61 in 2010–2011, 65 from 2012.
    ''' </summary>
    Friend Function AnniPensioneVecchiaiaDonne(ByVal DataPensione As Date) As Integer

        Dim vRit As Integer
        vRit = 0
        Select Case DataPensione
            Case Is < DateSerial(2010, 1, 1)
                vRit = 60
            Case DateSerial(2010, 1, 1) To DateSerial(2011, 12, 31)
                vRit = 61
            Case Is >= DateSerial(2012, 1, 1)
                vRit = 65
        End Select

        AnniPensioneVecchiaiaDonne = vRit

    End Function

    ''' <summary>
    ''' Returns 65 for every date.
    ''' </summary>
    Friend Function AnniPensioneVecchiaiaUomini(ByVal DataPensione As Date) As Integer

        Dim vRit As Integer
        vRit = 0
        Select Case DataPensione
            Case Else
                vRit = 65
        End Select

        AnniPensioneVecchiaiaUomini = vRit

    End Function

    ''' <summary>
    ''' Looks up the contributory percentage for an age in the PercentualePensioneContributivo
    ''' table. The table version is the latest DataInizio not after DataCalcolo. The row is the age,
    ''' held between 57 and EtaMasch (65 before DataFine2011, else 70); the column is the month
    ''' 0–11, taken by its name. Ages at either limit use month 0, so 72 years and 5 months in 2015
    ''' read age 70, column "0". It returns 0 when no row matches or on errors; an
    ''' InvalidCastException returns 0 without a message.
    ''' </summary>
    Public Function ImpPercentualeContributivo(ByVal DataCalcolo As Date, ByVal AnniEta As Integer, ByVal MesiEta As Integer, Optional ByVal Stato As Integer = 0) As Single

        Dim EtaMasch As Integer
        Dim AnniIni As Integer
        Dim MesiIni As Integer
        Dim DataInizio As Date

        Dim SQL1 As String
        Dim SQL0 As String

        Dim rsMinimo As DataRow()
        Dim rsMesiEta As DataRow()

        Try

            AnniIni = AnniEta
            MesiIni = MesiEta

            EtaMasch = 70

            If MesiIni < 0 Then
                MesiIni = 0
            ElseIf MesiIni > 11 Then
                MesiIni = 11
            End If

            If DataCalcolo < DataFine2011 Then EtaMasch = 65

            Select Case AnniEta

                Case Is >= EtaMasch
                    AnniIni = EtaMasch
                    MesiIni = 0

                Case Is < 57
                    AnniIni = 57
                    MesiIni = 0

            End Select

            ' Dates are written in the invariant M/dd/yyyy form between # signs, as
            ' DataTable.Select expects for date literals. An empty date list makes Last throw,
            ' which the general handler reports.
            SQL1 = "datainizio" & " <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# "

            SQL0 = "DataInizio" & " ASC"

            rsMesiEta = VbAvvioPensione.DsStipendi.Tables("QDatePercentualePensioneContributivo").Select(SQL1, SQL0)

            DataInizio = System.Linq.Enumerable.Last(rsMesiEta)(0)

            SQL0 = "DataInizio = #" & DataInizio.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and eta = " & AnniIni & ""

            rsMinimo = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Select(SQL0)

            If rsMinimo.Length > 0 Then

                ImpPercentualeContributivo = System.Linq.Enumerable.First(rsMinimo).Item(MesiIni.ToString)
                Exit Function

            End If

        Catch Ez As System.InvalidCastException

            ImpPercentualeContributivo = 0
            Exit Function

        Catch Ex As Exception

            MostraErrore(Ex, "Calcolo PercentualeContributivo", "")

        End Try

        ImpPercentualeContributivo = 0
    End Function

    ''' <summary>
    ''' Returns the reduction percentage for the pension and writes its description into
    ''' TipoPensione on Pensione row 0, so that row must already exist. Invalidity, old-age,
    ''' unfitness and privileged types get 0. For other types the rules are, in order: a fallback
    ''' for an age under 30; no reduction from 40 years; the age-and-quota rules from 2008 when
    ''' FlagTipoCalcolo is 0; otherwise the year tables. Unmet conditions take the reduction from
    ''' VecchiaPossibilita.
    ''' </summary>
    Public Function PercRid(ByVal MesiPensione As Integer, ByVal Etautente As Integer, ByVal DataPensionamento As Date, ByVal FlagTipoCalcolo As Integer) As Integer

        Dim AnniPens As Integer
        Dim AnnoPensionemeno6 As Integer
        Dim AnnoPensione As Integer
        Dim EtaDonnaMeno6 As Integer
        Dim AnniPensione95 As Integer
        Dim AnniPens95 As Integer
        Dim EtaMasch98Meno6 As Integer
        Dim MesiPens As Integer
        Dim PercRidAssegno As Integer = 0
        Dim DataType As String
        Dim TipoPensione2 As String

        AnnoPensione = DataPensionamento.Year
        AnnoPensionemeno6 = AnnoPensione
        DataType = VbAvvioPensione.DatiAnagrafe.Sesso
        ' AnniPensione95 is loaded from the AnniPensione92 column and is used only in the
        ' AnniPens95 rule further down.
        AnniPensione95 = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("AnniPensione92")
        AnniPens = MesiPensione \ 12
        MesiPens = MesiPensione Mod 12

        TipoPensione2 = VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione

        Select Case TipoPensione2

            Case "InT"

                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di invalidità totale "
                PercRidAssegno = 0

            Case "Vec"

                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di vecchiaia "
                PercRidAssegno = 0

            Case "InM"
                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di inidoneità alla mansione"
                PercRidAssegno = 0

            Case "Pr1"
                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di I categoria"
                PercRidAssegno = 0

            Case "Pr2"
                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di II categoria"
                PercRidAssegno = 0

            Case Else

                If Etautente < 30 Then

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Età incerta - Calcolo fatto per anzianità con riduzioni a 35 "
                    VecchiaPossibilita(AnniPens, PercRidAssegno)

                ElseIf AnniPens >= 40 Then

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità"
                    PercRidAssegno = 0

                ElseIf FlagTipoCalcolo = 0 And DataPensionamento >= DateSerial(2008, 1, 1) Then

                    ' Quota rules from 2008: before 2010, age 58 and 35 years; through 1/1/2011,
                    ' age 59 and age plus years of 95; to 31/12/2012, age 60 and 96; from 2013,
                    ' age 61 and 97. Meeting them returns 0 at once; for example, in 2012 age 61
                    ' with 35 years gives 96 and no reduction.
                    Select Case DataPensionamento

                        Case Is < DateSerial(2010, 1, 1)

                            If Etautente >= 58 And AnniPens >= 35 Then

                                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                                Return PercRidAssegno

                            End If

                        Case DateSerial(2010, 1, 1) To DateSerial(2011, 1, 1)

                            If Etautente >= 59 And AnniPens + Etautente >= 95 Then

                                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                                Return PercRidAssegno

                            End If

                        Case Is >= DateSerial(2011, 1, 1)

                            If DataPensionamento <= DateSerial(2013, 1, 1).AddDays(-1) Then

                                If Etautente >= 60 And AnniPens + Etautente >= 96 Then
                                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                                    Return PercRidAssegno

                                End If

                            ElseIf DataPensionamento >= DateSerial(2013, 1, 1) Then

                                If Etautente >= 61 And AnniPens + Etautente >= 97 Then
                                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                                    Return PercRidAssegno

                                End If

                            End If

                    End Select

                    ' Otherwise the reduction comes from the years missing to 35: 32 years give 1
                    ' + 2*(3 - 1) = 5.
                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità"
                    VecchiaPossibilita(AnniPens, PercRidAssegno)

                Else

                    ' Year-table rules apply from 1998 for types other than Con, with 8 or more
                    ' leftover months counting as a year. There is no reduction when age and 35
                    ' years meet the first column, or when the years alone reach the second. For
                    ' example, 2005 needs age 56 with 35 years, or 38 years.
                    If AnnoPensione >= 1998 And TipoPensione2 <> "Con" Then

                        If MesiPens >= 8 Then
                            AnniPens = AnniPens + 1
                        End If

                        Select Case AnnoPensione

                            Case 1998
                                EtaMasch98Meno6 = 53
                                EtaDonnaMeno6 = 36

                            Case 1999
                                EtaMasch98Meno6 = 53
                                EtaDonnaMeno6 = 37

                            Case 2000
                                EtaMasch98Meno6 = 54
                                EtaDonnaMeno6 = 37

                            Case 2001
                                EtaMasch98Meno6 = 55
                                EtaDonnaMeno6 = 37

                            Case 2002
                                EtaMasch98Meno6 = 55
                                EtaDonnaMeno6 = 37

                            Case 2003
                                EtaMasch98Meno6 = 56
                                EtaDonnaMeno6 = 37

                            Case 2004
                                EtaMasch98Meno6 = 56
                                EtaDonnaMeno6 = 38

                            Case 2005
                                EtaMasch98Meno6 = 56
                                EtaDonnaMeno6 = 38

                            Case 2006
                                EtaMasch98Meno6 = 57
                                EtaDonnaMeno6 = 39

                            Case 2007
                                EtaMasch98Meno6 = 57
                                EtaDonnaMeno6 = 39

                            Case 2008
                                EtaMasch98Meno6 = 57
                                EtaDonnaMeno6 = 40

                            Case 2009
                                EtaMasch98Meno6 = 60
                                EtaDonnaMeno6 = 40

                            Case 2010, 2011, 2012, 2013
                                EtaMasch98Meno6 = 61
                                EtaDonnaMeno6 = 40

                            Case Else

                                EtaMasch98Meno6 = 62
                                EtaDonnaMeno6 = 40

                        End Select

                        If Etautente >= EtaMasch98Meno6 And AnniPens >= 35 Then

                            VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                            PercRidAssegno = 0

                        ElseIf AnniPens >= EtaDonnaMeno6 Then
                            VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                            PercRidAssegno = 0

                        Else
                            VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità con riduzioni"
                            VecchiaPossibilita(AnniPens, PercRidAssegno)
                            PercRidAssegno = PercRidAssegno

                        End If

                    Else

                        ' For earlier years, or type Con, 6 or more leftover months round up. The
                        ' age threshold is 52 plus half the years since 1996, truncated: 1997
                        ' gives Int(0.6) + 52 = 52.
                        If MesiPens >= 6 Then AnniPens = AnniPens + 1

                        EtaMasch98Meno6 = Int((AnnoPensionemeno6 - 1996) / 2 + 0.1) + 52

                        If Etautente >= EtaMasch98Meno6 And AnniPens >= 35 Then
                            PercRidAssegno = 0
                            VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità, età > 52 + anzianita >35 e < 40 1p"
                            PercRidAssegno = PercRidAssegno

                        Else

                            Select Case AnnoPensionemeno6
                                Case 1996 To 1998
                                    EtaMasch98Meno6 = 36
                                Case 1999 To 2003
                                    EtaMasch98Meno6 = 37
                                Case 2004, 2005
                                    EtaMasch98Meno6 = 38
                                Case 2006, 2007
                                    EtaMasch98Meno6 = 39
                                Case Is >= 2008
                                    EtaMasch98Meno6 = 40
                            End Select

                            If AnniPens >= EtaMasch98Meno6 Then
                                PercRidAssegno = 0
                                VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "In pensione per anzianità, prescindendo da età 2p"
                                PercRidAssegno = PercRidAssegno

                            Else

                                Select Case AnnoPensionemeno6

                                    Case 1996
                                        EtaMasch98Meno6 = 52

                                    Case 1997
                                        EtaMasch98Meno6 = 52

                                    Case 1998
                                        EtaMasch98Meno6 = 53

                                    Case 1999
                                        EtaMasch98Meno6 = 53

                                    Case 2000
                                        EtaMasch98Meno6 = 54

                                    Case 2001
                                        EtaMasch98Meno6 = 54

                                    Case 2002
                                        EtaMasch98Meno6 = 55

                                    Case 2003
                                        EtaMasch98Meno6 = 55

                                    Case 2004
                                        EtaMasch98Meno6 = 56

                                    Case 2005
                                        EtaMasch98Meno6 = 56

                                    Case 2006
                                        EtaMasch98Meno6 = 57

                                    Case 2007
                                        EtaMasch98Meno6 = 57

                                    Case 2008
                                        EtaMasch98Meno6 = 58

                                    Case 2009
                                        EtaMasch98Meno6 = 60

                                    Case 2010 To 2013
                                        EtaMasch98Meno6 = 61

                                    Case Is > 2013
                                        EtaMasch98Meno6 = 62

                                End Select

                                ' AnniPens95 extends the years held in AnniPensione95 by 2.25
                                ' times their gap to 20, with a floor of 20. For example, 12 years
                                ' give 12 + CInt(17.98) = 30, while 25 years give 25 - 11 = 14,
                                ' raised to 20. The age at year end must reach the year's
                                ' threshold and the age at the pension date must reach AnniPens95.
                                AnniPens95 = AnniPensione95 + CInt((20 - AnniPensione95) * 2.25 - 0.02)

                                If AnniPens95 < 20 Then AnniPens95 = 20

                                If EtaMasch98Meno6 <= Etautente And Val(VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione) >= AnniPens95 Then

                                    VecchiaPossibilita(AnniPens, PercRidAssegno)

                                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità, riduzione per anzianità < 35 3p"
                                    PercRidAssegno = PercRidAssegno

                                Else

                                    ' The percentage returned here is the one VecchiaPossibilita
                                    ' sets, since it runs after Possibilita37 and assigns a value
                                    ' for every year count.
                                    Possibilita37(AnnoPensionemeno6, AnniPens, PercRidAssegno)
                                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità con riduzioni"

                                    VecchiaPossibilita(AnniPens, PercRidAssegno)

                                End If

                            End If

                        End If

                    End If
                End If

        End Select

        PercRid = PercRidAssegno

    End Function

    ''' <summary>
    ''' Returns 0 for every input.
    ''' </summary>
    Public Function PercRidFornero(ByVal MesiPensione As Integer, ByVal Etautente As Integer, ByVal DataPensionamento As Date, ByVal FlagTipoCalcolo As Integer) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Returns the reversibility share as a fraction (60 becomes 0.6), or 1 when no reversibility
    ''' applies.
    ''' </summary>
    Public Function PercRidReversibilita() As Single

        Dim PercentualeRevers As Single

        If VbAvvioPensione.DatiAnagrafe.FlagPensioneReversibilita Then
            PercentualeRevers = VbAvvioPensione.DatiAnagrafe.PercentualeReversibilita / 100
            Return PercentualeRevers
        Else
            Return 1
        End If

    End Function


    ''' <summary>
    ''' Sets the reduction by the years missing to 35. 1 to 8 missing give 1 + 2*(n - 1), from 1 up
    ''' to 15; 9 to 35 give 3n - 10, from 17 up to 95; more than 35 give 100; none missing or a
    ''' surplus give 0. These cases cover every integer, so the result is always True.
    ''' </summary>
    Private Function VecchiaPossibilita(ByVal AnniPens As Integer, ByRef PercRid As Single) As Boolean

        VecchiaPossibilita = True
        Dim Anni As Integer
        Anni = 35 - AnniPens

        Select Case Anni

            Case 1 To 8
                PercRid = 1 + (2 * (Anni - 1))

            Case 9 To 35
                PercRid = (Anni * 3) - 10

            Case Is > 35
                PercRid = 100

            Case Is < 1
                PercRid = 0

            Case Else

                VecchiaPossibilita = False

        End Select

    End Function


    ''' <summary>
    ''' Sets a reduction of 2*(37 - years) - 1 when the years fall in the band for the year: 31–36
    ''' in 1996, 30–37 for 1997–2000, 31–37 for 2001–2005, 32–37 for 2006–2009. For example, 2003
    ''' with 33 years gives 7. It writes its own TipoPensione text first; outside the bands it
    ''' returns False and leaves PercRid unchanged.
    ''' </summary>
    Private Function Possibilita37(ByVal AnnoInCorso As Integer, ByVal AnniPens As Integer, ByRef PercRid As Single) As Boolean

        VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Anzianità - Detrazioni fatte con riferimento a 37 anni 4p"

        If AnnoInCorso = 1996 And (AnniPens > 30 And AnniPens <= 36) Then

            PercRid = (2 * (37 - AnniPens)) - 1
            Possibilita37 = True

        ElseIf (AnnoInCorso >= 1997 And AnnoInCorso <= 2000) And (AnniPens >= 30 And AnniPens <= 37) Then

            PercRid = (2 * (37 - AnniPens)) - 1
            Possibilita37 = True

        ElseIf (AnnoInCorso >= 2001 And AnnoInCorso <= 2005) And (AnniPens >= 31 And AnniPens <= 37) Then

            PercRid = (2 * (37 - AnniPens)) - 1
            Possibilita37 = True

        ElseIf (AnnoInCorso >= 2006 And AnnoInCorso <= 2009) And (AnniPens >= 32 And AnniPens <= 37) Then

            PercRid = ((2) * (37 - AnniPens)) - 1
            Possibilita37 = True

        Else

            Possibilita37 = False

        End If

    End Function

    ''' <summary>
    ''' Checks the total-inability service and works out the credited years. Under 5 whole years it
    ''' writes the shortfall text and returns False. With the AnniPensione95 value at 18 or more,
    ''' the years become 40 minus the age plus the service, capped at 40 (age 50 with 20 years gives
    ''' 10). Below 18 it averages the last 60 months and takes 0.33 of it for each whole year
    ''' missing to age 60. Its visible effects are the text and the rows ImpStipendioMedio adds.
    ''' </summary>
    Public Function CalcolaPensioneInabilitaTotale(ByVal DataPensione As Date) As Boolean

        Dim AnniTotIndenn As Integer
        Dim AnniTot As Integer
        Dim MesiTot95 As Integer
        Dim AnniTotInab As Integer
        Dim AnniTotOrd As Integer
        Dim EtaAnni As Integer = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione
        Dim EtaAnniPens As Integer
        Dim EtaMesi As Integer
        Dim MesiTotIndenn As Integer
        Dim LavoraFinoA65 As Integer
        Dim MesiTotPensTFS As Integer
        Dim MesiTotInab As Integer
        Dim MesiTotOrd As Integer
        Dim MesiTotali7596 As Integer = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("AnniPensione") * 12 + VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("Mesipensione")

        AnniTot = MesiTotali7596 \ 12

        Dim ContingenzaInab As Decimal
        Dim DataCessaz As Date
        Dim DataInizialeInab As Date

        If AnniTot < 5 Then
            VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Anni utili alla pensione inferiori al minimo"
            CalcolaPensioneInabilitaTotale = False
            Exit Function
        End If

        MesiTot95 = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("AnniPensione95")

        AnniTotIndenn = 0
        MesiTotIndenn = 0

        EtaAnniPens = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione
        EtaMesi = VbAvvioPensione.DatiAnagrafe.EtaMesiDataPensione

        AnniTotInab = 60
        MesiTotInab = AnniTotInab * 12

        AnniTotOrd = 40
        MesiTotOrd = AnniTotOrd * 12

        MesiTotPensTFS = MesiTotali7596

        ' Months missing to age 60 (720 months), floored at 0.
        LavoraFinoA65 = MesiTotInab - (EtaAnniPens * 12 + EtaMesi)

        If LavoraFinoA65 < 0 Then LavoraFinoA65 = 0

        Dim ImpIndennitaInab As Decimal
        Dim ImpAssDifferenz As Decimal

        Select Case MesiTot95

            Case Is >= 18

                If VbAvvioPensione.DatiAnagrafe.Sesso = "F" Then
                    AnniTot = AnniTotOrd - VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione + AnniTot
                Else
                    AnniTot = AnniTotOrd - VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione + AnniTot
                End If

                If AnniTot > 40 Then AnniTot = 40

                AnniTotIndenn = AnniTot
                MesiTotIndenn = 0

            Case Is < 18

                DataCessaz = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
                ContingenzaInab = 0

                ImpIndennitaInab = ImpStipendioMedio(DataCessaz, "I", 60, DataInizialeInab, ContingenzaInab, 0)

                If VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro < DataCambioLireEuro Then
                    ImpIndennitaInab = ImpIndennitaInab * 1936.27
                End If

                ContingenzaInab = 0

                ImpAssDifferenz = ImpIndennitaInab * 0.33 * (LavoraFinoA65 \ 12)

        End Select

        MesiTotali7596 = AnniTot * 12

        Return True

    End Function

    ''' <summary>
    ''' Writes the TipoPensione text on Pensione row 0 for the pension type and returns True on
    ''' every path. Only ANZ compares dates. At or after DataPensioneVecchiaia it is labelled old
    ''' age; at or after the seniority date, a seniority pension with no reduction; earlier, the
    ''' label is painted red.
    ''' </summary>
    Public Function ControllaPossibilitaPensione(ByVal DataPensione As Date,
                            ByVal TipoPensione As String,
                            ByVal Sesso As String) As Boolean

        Dim AnnoDataC, AnniTotali As Integer
        Dim DataC As Date

        AnnoDataC = DataC.Year

        ' DateDiff with "yyyy" counts calendar-year boundaries, not whole years of age: someone
        ' born on 31/12/1990 with a pension on 1/1/2021 counts 31. A count of 30 or fewer gives
        ' the uncertain-age text.
        AnniTotali = DateDiff("yyyy", VbAvvioPensione.DatiAnagrafe.DataNascita, DataPensione)

        Dim FlagVecchiaia As Boolean = False

        ControllaPossibilitaPensione = False

        If AnniTotali <= 30 Then
            VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Età incerta - Calcolo fatto per anzianità - Anticipata "
        Else

            Select Case UCase(TipoPensione)

                Case "ANZ"

                    If DataPensione >= VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia Then

                        FlagVecchiaia = True
                        VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di vecchiaia "

                    ElseIf DataPensione >= VbAvvioPensione.CAV_DatePensionamento.DataPensioneAnzianita Then

                        ControllaPossibilitaPensione = True
                        VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità nessuna riduzione "

                    Else
                        FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                        VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità"
                    End If

                Case "INT"

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di invalidità totale "

                Case "VEC"

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di vecchiaia "

                Case "INM"
                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di inidoneità alla mansione totale "

                Case "PR1"

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di I categoria"

                Case "PR2"

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di II categoria"

                Case Else

                    FrmResoconti.EtiTipoPensione.BackColor = Color.Red

                    VbAvvioPensione.DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità"

            End Select

        End If

        Return True

    End Function


    ''' <summary>
    ''' Builds the figurative montante that expresses retributive service in contributory terms. A
    ''' window ending at DataFine95 runs 120 months (FlagTipo 1), or 18 or 36 months depending on
    ''' whether service to 1992 reaches 15 years. Its salaries are accumulated year by year,
    ''' revalued by PIL, and divided by the days counted into a daily figure. That figure is scaled
    ''' by the window days plus the rate-weighted service days to 1992, divided by 360. It returns
    ''' -1 when salaries start too late and stores the components in DatiPensione.
    ''' </summary>
    Public Function ImpMontanteContributivoFigurativo95(ByVal FlagTipo As Integer, ByVal MesiPensione92 As Integer,
                                                     ByVal MesiPensione95 As Integer, ByVal DataOpzione As Date, ByVal DataInizioCarriera As Date, Stato As Integer) As Decimal

        Dim GiorniTeorici95 As Integer

        On Error GoTo Errore

        Dim AnniFino92 As Integer = MesiPensione92 \ 12
        Dim AnniContrib As Integer
        Dim AnnoAliquota As Integer
        Dim AnniTotali As Integer
        Dim AnnoFine As Integer
        Dim AnnoOpzione As Integer
        Dim ContribuzioneMediaFigurativa95 As Decimal
        Dim DataInizioCalcoloMontanteCont As Date
        Dim Giorni95 As Integer
        Dim GiorniServizio92 As Integer
        Dim GiorniTotali As Integer
        Dim MesefinisceG As Integer
        Dim Mm1 As Integer
        Dim MesiMancantiIniziali As Integer

        If FlagTipo = 1 Then

            MesiMancantiIniziali = 120
        Else

            If AnniFino92 >= 15 Then
                MesiMancantiIniziali = 18
            Else
                MesiMancantiIniziali = 36
            End If

        End If

        GiorniTotali = MesiMancantiIniziali * 30

        ' The window starts MesiMancantiIniziali months before the day after DataFine95. It must
        ' begin after the first stored salary month; otherwise the function returns -1 and
        ' CalcolaPensione stops.
        DataInizioCalcoloMontanteCont = DateAdd("m", -MesiMancantiIniziali, (DataFine95).AddDays(1))

        If DataInizioCalcoloMontanteCont <= DateSerial(VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows(0)("Anno"), VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows(0)("Mese"), 1) Then

            MsgBox("Data Inizio Stipendi troppo recente - Non è stato calcolato il montante figurativo",
                   MsgBoxStyle.Critical, "Calcolo montante contributivo")

            ImpMontanteContributivoFigurativo95 = -1

            Exit Function

        End If

        AnnoFine = Year(DataInizioCalcoloMontanteCont)
        Mm1 = Month(DataInizioCalcoloMontanteCont)

        AnniContrib = AnnoFine
        MesefinisceG = Mm1

        Dim MontanteTeorico92 As Decimal
        MontanteTeorico92 = 0
        Dim MediaAntecedente As Decimal
        MediaAntecedente = 0

        Dim NumeroGiorni As Integer
        Dim AliquotaMediata, AliquotaFinP, AliquotaMedFinalP, PercAliq As Single
        Dim DataFineC, DataInizioAnno As Date
        Dim ImpRetrTeorAnnCor As Decimal
        Dim PercPIL As Single
        Dim StrWhere As String
        Dim MontanteAnnoCorrente, ImpMutaContrFigurativo95 As Decimal
        Dim RecC9 As DataRow
        Dim PercAliqFinale, PercAliq92 As Single

        Do While AnniContrib <= (DataFine95).Year

            DataInizioAnno = DateSerial(AnniContrib, 1, 1)
            DataFineC = DateSerial(AnniContrib, 12, 31)

            StrWhere = "Anno = " & AnniContrib & ""

            If AnniContrib = DataInizioCalcoloMontanteCont.Year Then
                DataInizioAnno = DataInizioCalcoloMontanteCont
                StrWhere = "Anno = " & AnniContrib & " and mese >= " & DataInizioAnno.Month & ""

            ElseIf AnniContrib = (DataFine95).Year Then
                DataFineC = DataFine95
                StrWhere = "Anno = " & AnniContrib & "  and Mese <= " & DataFineC.Month & ""

            ElseIf AnniContrib > (DataFine95).Year Then

                Exit Do

            End If

            ImpMutaContrFigurativo95 = 0

            RecC9 = VbAvvioPensione.DsPensione.MontanteContriButivoFigurativo95.NewRow()

            ImpRetrTeorAnnCor = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Totale)", StrWhere)
            RecC9("Anno") = AnniContrib

            RecC9("ImpRetrAnnoCorrente") = ImpRetrTeorAnnCor

            ' DateSerial with day 32 of December rolls over to 1 January of the next year, so this
            ' counts the days from the first counted month to year end, cut to whole 30-day
            ' months. From 1 October that is 92 days, kept as 90; a full year's 365 become 360.
            NumeroGiorni = DateDiff("d", DateSerial(AnniContrib, MesefinisceG, 1), DateSerial(AnniContrib, 12, 32))

            If NumeroGiorni < 0 Then

                NumeroGiorni = 0

            Else

                NumeroGiorni = (NumeroGiorni \ 30) * 30
                Mm1 = 1
                AnnoFine = AnniContrib + 1

            End If

            RecC9("NumeroGiorni") = NumeroGiorni

            PercPIL = VBLeggeArchivi.PILIndice(AnniContrib)

            PercAliq = VBLeggeArchivi.AliquotaContribuzione(AnniContrib, "LavDip_Statali")

            RecC9("PIL") = PercPIL

            RecC9("AliquotaContribuzione") = PercAliq
            RecC9("MontanteAnniPrecedenti") = MediaAntecedente

            ' A PIL value of 0 leaves the earlier total unrevalued instead of zeroing it.
            If PercPIL Then

                ImpMutaContrFigurativo95 = MontanteTeorico92 * PercPIL

            Else

                ImpMutaContrFigurativo95 = MontanteTeorico92

            End If

            RecC9("MontanteContrRivalutato") = ImpMutaContrFigurativo95

            ' The year's contribution multiplies the counted days by the year's salary sum and the
            ' rate: 90 days, 9,000 and 30 percent give 243,000.
            MontanteAnnoCorrente = (NumeroGiorni * ImpRetrTeorAnnCor) * PercAliq / 100

            RecC9("MontanteContrAnnoCorrente") = MontanteAnnoCorrente

            MediaAntecedente = MontanteAnnoCorrente + ImpMutaContrFigurativo95

            RecC9("MontanteCompRivalutato") = MediaAntecedente

            MontanteTeorico92 = MediaAntecedente

            GiorniTeorici95 = GiorniTeorici95 + NumeroGiorni

            VbAvvioPensione.DsPensione.MontanteContriButivoFigurativo95.Rows.Add(RecC9)

            AnniContrib = AnniContrib + 1

            MesefinisceG = 1

            ' The loop never processes a year after 1995.
            If AnniContrib > 1995 Then

                Exit Do

            End If

        Loop

        ' The accumulated amount is turned into a daily figure over all the days counted.
        MediaAntecedente = MediaAntecedente / GiorniTeorici95

        AnnoOpzione = Year(DataOpzione)
        AnnoFine = AnnoOpzione - 9

        AliquotaMedFinalP = 0

        ' AliquotaFinP averages the rate over the ten years ending with the option year: an option
        ' in 2012 uses 2003 to 2012.
        For AnnoAliquota = AnnoFine To AnnoOpzione

            PercAliqFinale = VBLeggeArchivi.AliquotaContribuzione(AnnoAliquota, "LavDip_Statali")
            AliquotaMedFinalP = AliquotaMedFinalP + PercAliqFinale

        Next

        AliquotaFinP = AliquotaMedFinalP / 10

        ' AliquotaMediata averages over the AnniFino92 years ending with 1992: 16 years use 1977
        ' to 1992.
        AnnoFine = 1993 - AnniFino92

        AnniTotali = 1992

        AliquotaMedFinalP = 0

        For AnnoAliquota = AnnoFine To AnniTotali

            PercAliq92 = VBLeggeArchivi.AliquotaContribuzione(AnnoAliquota, "LavDip_Statali")
            AliquotaMedFinalP = AliquotaMedFinalP + PercAliq92

        Next

        AliquotaMediata = AliquotaMedFinalP / (1 + AnniTotali - AnnoFine)

        Giorni95 = MesiMancantiIniziali * 30
        GiorniServizio92 = MesiPensione92 * 30

        ContribuzioneMediaFigurativa95 = MediaAntecedente

        ' The final montante is the daily figure × (window days + AliquotaMediata/AliquotaFinP ×
        ' service days to 1992) / 360. A daily figure of 10, 540 window days, a rate ratio of 0.9
        ' and 5,760 service days give 10 × (540 + 5,184)/360 = 159.
        MediaAntecedente = MediaAntecedente * (Giorni95 + AliquotaMediata / AliquotaFinP * GiorniServizio92) / 360

        ImpMontanteContributivoFigurativo95 = MediaAntecedente

        VbAvvioPensione.DatiPensione.MontanteContributiviFigurativo95 = MediaAntecedente
        VbAvvioPensione.DatiPensione.Giornifigurativi9395 = Giorni95
        VbAvvioPensione.DatiPensione.ContribuzioneMediaFigurativa95 = ContribuzioneMediaFigurativa95
        VbAvvioPensione.DatiPensione.GiorniServizioFine92 = GiorniServizio92
        VbAvvioPensione.DatiPensione.AliquotaMedia92 = AliquotaMediata
        VbAvvioPensione.DatiPensione.GiorniTotaliFigurativi = GiorniTeorici95
        VbAvvioPensione.DatiPensione.AliquotaMediaFinale = AliquotaFinP

        Exit Function
' Errors are reported and execution resumes at the statement after the one that failed.
Errore:

        ShowError()
        Resume Next

    End Function


    ''' <summary>
    ''' Accumulates the contributory montante year by year from DataInizioContributivo to
    ''' DataCessazione, starting from Montanteiniziale (a negative value is treated as 0). Each year
    ''' the carried amount is multiplied by the PIL factor, and the year's salary plus contingency
    ''' is added at the contribution rate. One MontanteContributivo row records each step. On error
    ''' it returns 0.
    ''' </summary>
    Public Function ImpMontanteContributivoRuolo(ByVal DataInizioContributivo As Date,
                                              ByVal DataCessazione As Date,
                                              ByVal Montanteiniziale As Decimal, Optional ByVal Stato As Integer = 0) As Decimal

        On Error GoTo Errore

        Dim AnniCheLavora As Integer
        Dim AnniFinoa96 As Integer
        Dim DataFine As Date
        Dim DataInizio As Date
        Dim IndiceR As Integer
        Dim Mm As Integer = DataInizioContributivo.Month
        Dim MontanteCorrente As Decimal
        Dim Perc18 As Single
        Dim AliquotaContr As Single
        Dim MaggioreEffettivo As Decimal
        Dim ContingenzaEffettiva As Decimal
        Dim DataFineAnno As Date
        Dim DataInizioAnno As Date
        Dim Contingenza As Decimal
        Dim Maggiore As Decimal
        Dim ImponibileAnno As Decimal
        Dim Imp18 As Decimal
        Dim Stipendio As Decimal
        Dim PercPIL As Single
        Dim StrWhere As String
        Dim MontanteAnnoCorrente As Decimal
        Dim MontanteRivalutato As Decimal
        Dim MontanteComp As Decimal
        Dim RecordRuolo As DataRow
        Dim RsCalcoli As DataRow()
        Dim StipendioEffettivo As Decimal

        AnniFinoa96 = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro.Year

        IndiceR = 0

        DataInizio = DataInizioContributivo
        DataFine = DataCessazione

        AnniCheLavora = DataInizio.Year

        Perc18 = 0

        If VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo Then
            Perc18 = 0.18
        End If

        MontanteCorrente = Montanteiniziale

        If MontanteCorrente < 0 Then
            MontanteCorrente = 0
        End If

        While AnniCheLavora <= DataFine.Year

            DataInizioAnno = DateSerial(AnniCheLavora, 1, 1)
            DataFineAnno = DateSerial(AnniCheLavora, 12, 31)

            StrWhere = "Anno = " & AnniCheLavora

            If AnniCheLavora = DataInizio.Year Then

                DataInizioAnno = DataInizio

                StrWhere = "Anno = " & AnniCheLavora & " and mese >= " & DataInizioAnno.Month

            ElseIf AnniCheLavora = DataFine.Year Then

                DataFineAnno = DataFine

                StrWhere = "Anno = " & AnniCheLavora & "  and Mese <= " & DataFineAnno.Month & ""

            ElseIf AnniCheLavora > DataFine.Year Then

                Exit While

            End If

            MontanteRivalutato = 0

            RecordRuolo = VbAvvioPensione.DsPensione.MontanteContributivo.NewRow()

            StipendioEffettivo = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(StipendioEffettivo)", StrWhere)
            ContingenzaEffettiva = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(ContingenzaEffettiva)", StrWhere)
            MaggioreEffettivo = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(MaggioreEffettivo)", StrWhere)
            Stipendio = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", StrWhere)
            Contingenza = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", StrWhere)
            Maggiore = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", StrWhere)

            ImponibileAnno = Stipendio + Contingenza
            Imp18 = Maggiore

            ' For part-time staff the effective amounts replace the full ones.
            If VbAvvioPensione.DatiAnagrafe.CkPartTimeP Then

                ImponibileAnno = StipendioEffettivo + ContingenzaEffettiva
                Imp18 = MaggioreEffettivo

            End If

            RsCalcoli = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Select(StrWhere)

            RecordRuolo("Indice") = IndiceR
            RecordRuolo("Anno") = AnniCheLavora
            RecordRuolo("Mesi") = RsCalcoli.Length
            RecordRuolo("MontanteAnniprecedenti") = MontanteCorrente
            RecordRuolo("ImpRetrAnnoCorrente") = ImponibileAnno
            ' ImpPerc18 and the Con18 total are only recorded; the yearly addition below uses
            ' ImponibileAnno alone.
            RecordRuolo("ImpPerc18") = Imp18
            RecordRuolo("ImpRetrAnnoCorrenteCon18") = ImponibileAnno + Imp18

            PercPIL = VBLeggeArchivi.PILIndice(AnniCheLavora)
            AliquotaContr = VBLeggeArchivi.AliquotaContribuzione(AnniCheLavora, "LavDip_Statali")

            RecordRuolo("PIL") = PercPIL
            RecordRuolo("AliquotaContribuzione") = AliquotaContr

            ' The carried amount is multiplied by PIL as it stands, so 1.03 raises it by 3 percent
            ' and a PIL of 0 clears it. For example, 10,000 at 1.03 plus 30,000 at 33 percent
            ' gives 10,300 + 9,900 = 20,200.
            MontanteRivalutato = MontanteCorrente * PercPIL

            RecordRuolo("MontanteContrRivalutato") = MontanteRivalutato

            MontanteAnnoCorrente = ImponibileAnno * AliquotaContr / 100

            RecordRuolo("MontanteContrAnnoCorrente") = MontanteAnnoCorrente

            MontanteComp = MontanteAnnoCorrente + MontanteRivalutato

            RecordRuolo("MontanteCompRivalutato") = MontanteComp
            VbAvvioPensione.DsPensione.MontanteContributivo.Rows.Add(RecordRuolo)

            MontanteCorrente = MontanteComp

            AnniCheLavora = AnniCheLavora + 1

            IndiceR = IndiceR + 1

        End While

        Return MontanteCorrente

Errore:
        ShowError()
        Stato = -1
        Return 0
    End Function

    ''' <summary>
    ''' With no pre-ruolo salary rows the starting amount is returned unchanged; otherwise the
    ''' pre-ruolo builder adds to it. Errors give -1.
    ''' </summary>
    Public Function ImpMontanteContributivoPreruolo(ByVal Montanteiniziale As Decimal) As Decimal

        On Error GoTo Errore

        Dim MontanteDaRestituire As Decimal
        Dim NumRecordPreruolo As Integer
        MontanteDaRestituire = Montanteiniziale

        NumRecordPreruolo = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Rows.Count

        If NumRecordPreruolo = 0 Then

            Return MontanteDaRestituire

        End If

        If NumRecordPreruolo > 0 Then

            Return ImpMontantePreruoloDaPreruolo(Montanteiniziale)

        End If

        Return MontanteDaRestituire

Errore:

        ShowError()

        Return -1

    End Function

    ''' <summary>
    ''' Accumulates a montante over the pre-ruolo salary rows, from the first year present (never
    ''' before 1996) to the last. Each year the carried amount is multiplied by PIL, and the
    ''' effective salary plus contingency, raised by 18 percent, is added at the contribution rate.
    ''' A row per year goes to MontanteContributivoPreruolo.
    ''' </summary>
    Private Function ImpMontantePreruoloDaDataFigurativa(ByVal Montanteiniziale As Decimal) As Decimal

        Dim AnniCheLavora As Integer
        Dim AA1 As Integer
        Dim AnniFinoa96 As Integer
        Dim IndiceR As Integer
        Dim MesefinisceG As Integer
        Dim MontanteAccumulato As Decimal = Montanteiniziale

        ' Montante contributivo Pre-ruolo

        VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Desc"

        ' The descending sort gives the last year. The view is then left sorted by year and month
        ' ascending, the order it keeps after this function.
        AA1 = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Item(0).Item("Anno")

        VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Asc , Mese Asc"

        AnniFinoa96 = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Item(0).Item("Anno")
        MesefinisceG = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Item(0).Item("Mese")

        If AnniFinoa96 < 1996 Then
            AnniFinoa96 = 1996
            MesefinisceG = 1
        End If

        AnniCheLavora = AnniFinoa96

        Dim Perc18 As Single = 0

        If VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo Then Perc18 = 0.18

        IndiceR = 0

        While AnniCheLavora <= AA1

            Dim AliquotaFigurativa As Single
            Dim ImpRetrAggiuntivaContributivo18, CompensiAggiuntivi, Contingenza, ContingenzaEffettiva, Maggiore, ImpMaggiorazione18, Stipendio, StipendioEffettivo, ImpRetrAnnoCorrente As Decimal
            Dim PercPIL As Single
            Dim StrWhere As String = "Anno = " & AnniCheLavora
            Dim MontanTeorico, MonteFiguraRivalutato As Decimal
            MonteFiguraRivalutato = 0
            Dim MontanteComp As Decimal
            Dim RecordRuolo As DataRow = VbAvvioPensione.DsPensione.MontanteContributivoPreruolo.NewRow

            StipendioEffettivo = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(StipendioEffettivo)", StrWhere)
            ContingenzaEffettiva = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(ContingenzaEffettiva)", StrWhere)
            CompensiAggiuntivi = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(CompensiAggiuntiviEffettivi)", StrWhere)
            ' The yearly addition includes an 18 percent top-up of the effective pay: 20,000 at 33
            ' percent gives 20,000 × 1.18 × 0.33 = 7,788.
            ImpRetrAggiuntivaContributivo18 = (StipendioEffettivo + ContingenzaEffettiva) * 0.18
            Stipendio = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Stipendio)", StrWhere)
            Contingenza = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Contingenza)", StrWhere)
            Maggiore = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Maggiore)", StrWhere)

            ImpRetrAnnoCorrente = StipendioEffettivo + ContingenzaEffettiva
            ImpMaggiorazione18 = ImpRetrAggiuntivaContributivo18

            Dim NumeroRecord As DataRow() = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Select(StrWhere)

            RecordRuolo("Indice") = IndiceR
            RecordRuolo("Anno") = AnniCheLavora
            RecordRuolo("Mesi") = NumeroRecord.Length
            RecordRuolo("MontanteAnniprecedenti") = MontanteAccumulato
            RecordRuolo("ImpRetrAnnoCorrente") = ImpRetrAnnoCorrente
            RecordRuolo("ImpPerc18") = ImpMaggiorazione18
            RecordRuolo("ImpRetrAnnoCorrenteCon18") = ImpRetrAnnoCorrente + ImpMaggiorazione18

            PercPIL = VBLeggeArchivi.PILIndice(AnniCheLavora)

            AliquotaFigurativa = VBLeggeArchivi.AliquotaContribuzione(AnniCheLavora, "LavDip_Statali")
            RecordRuolo("PIL") = PercPIL
            RecordRuolo("AliquotaContribuzione") = AliquotaFigurativa

            MonteFiguraRivalutato = MontanteAccumulato * PercPIL

            RecordRuolo("MontanteContrRivalutato") = MonteFiguraRivalutato

            MontanTeorico = (ImpRetrAnnoCorrente + ImpRetrAggiuntivaContributivo18) * AliquotaFigurativa / 100

            RecordRuolo("MontanteContrAnnoCorrente") = MontanTeorico

            MontanteComp = MontanTeorico + MonteFiguraRivalutato
            RecordRuolo("MontanteCompRivalutato") = MontanteComp

            VbAvvioPensione.DsPensione.MontanteContributivoPreruolo.Rows.Add(RecordRuolo)

            MontanteAccumulato = MontanteComp

            AnniCheLavora = AnniCheLavora + 1
            IndiceR = IndiceR + 1
        End While

        Return MontanteAccumulato

    End Function

    ''' <summary>
    ''' Called by ImpMontanteContributivoPreruolo when pre-ruolo rows exist, and applies the same
    ''' yearly rule as the function above. Because the start is moved to 1996, rows from earlier
    ''' years are not summed; if the last year is before 1996 the loop does not run and
    ''' Montanteiniziale is returned.
    ''' </summary>
    Private Function ImpMontantePreruoloDaPreruolo(ByVal Montanteiniziale As Decimal) As Decimal

        Dim AnniCheLavora As Integer
        Dim AA1 As Integer
        Dim AnniFinoa96 As Integer
        Dim IndiceR As Integer
        Dim MesefinisceG As Integer
        Dim MontanteAccumulato As Decimal = Montanteiniziale

        ' Montante contributivo Pre-ruolo

        VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Desc"

        AA1 = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Item(0).Item("Anno")

        VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Asc , Mese Asc"

        AnniFinoa96 = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Item(0).Item("Anno")
        MesefinisceG = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Item(0).Item("Mese")

        If AnniFinoa96 < 1996 Then
            AnniFinoa96 = 1996
            MesefinisceG = 1
        End If

        AnniCheLavora = AnniFinoa96

        Dim Perc18 As Single = 0

        If VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo Then Perc18 = 0.18

        IndiceR = 0

        While AnniCheLavora <= AA1

            Dim AliquotaFigurativa As Single
            Dim ImpRetrAggiuntivaContributivo18, CompensiAggiuntivi, Contingenza, ContingenzaEffettiva, Maggiore, ImpMaggiorazione18, Stipendio, StipendioEffettivo, ImpRetrAnnoCorrente As Decimal
            Dim PercPIL As Single
            Dim StrWhere As String = "Anno = " & AnniCheLavora
            Dim MontanTeorico, MonteFiguraRivalutato As Decimal
            MonteFiguraRivalutato = 0
            Dim MontanteComp As Decimal
            Dim RecordRuolo As DataRow = VbAvvioPensione.DsPensione.MontanteContributivoPreruolo.NewRow

            StipendioEffettivo = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(StipendioEffettivo)", StrWhere)
            ContingenzaEffettiva = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(ContingenzaEffettiva)", StrWhere)
            CompensiAggiuntivi = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(CompensiAggiuntiviEffettivi)", StrWhere)
            ImpRetrAggiuntivaContributivo18 = (StipendioEffettivo + ContingenzaEffettiva) * 0.18
            Stipendio = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Stipendio)", StrWhere)
            Contingenza = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Contingenza)", StrWhere)
            Maggiore = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Maggiore)", StrWhere)

            ImpRetrAnnoCorrente = StipendioEffettivo + ContingenzaEffettiva
            ImpMaggiorazione18 = ImpRetrAggiuntivaContributivo18

            Dim NumeroRecord As DataRow() = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Select(StrWhere)

            RecordRuolo("Indice") = IndiceR
            RecordRuolo("Anno") = AnniCheLavora
            RecordRuolo("Mesi") = NumeroRecord.Length
            RecordRuolo("MontanteAnniprecedenti") = MontanteAccumulato
            RecordRuolo("ImpRetrAnnoCorrente") = ImpRetrAnnoCorrente
            RecordRuolo("ImpPerc18") = ImpMaggiorazione18
            RecordRuolo("ImpRetrAnnoCorrenteCon18") = ImpRetrAnnoCorrente + ImpMaggiorazione18

            PercPIL = VBLeggeArchivi.PILIndice(AnniCheLavora)

            AliquotaFigurativa = VBLeggeArchivi.AliquotaContribuzione(AnniCheLavora, "LavDip_Statali")
            RecordRuolo("PIL") = PercPIL
            RecordRuolo("AliquotaContribuzione") = AliquotaFigurativa

            ' With 5,000 carried, a PIL of 1.02 and 7,788 added, the year closes at 5,100 + 7,788
            ' = 12,888.
            MonteFiguraRivalutato = MontanteAccumulato * PercPIL

            RecordRuolo("MontanteContrRivalutato") = MonteFiguraRivalutato

            MontanTeorico = (ImpRetrAnnoCorrente + ImpRetrAggiuntivaContributivo18) * AliquotaFigurativa / 100

            RecordRuolo("MontanteContrAnnoCorrente") = MontanTeorico

            MontanteComp = MontanTeorico + MonteFiguraRivalutato
            RecordRuolo("MontanteCompRivalutato") = MontanteComp

            VbAvvioPensione.DsPensione.MontanteContributivoPreruolo.Rows.Add(RecordRuolo)

            MontanteAccumulato = MontanteComp

            AnniCheLavora = AnniCheLavora + 1
            IndiceR = IndiceR + 1
        End While

        Return MontanteAccumulato
    End Function

    ''' <summary>
    ''' Builds a figurative amount from an average retribution over the 60 months before DataFinale.
    ''' For each calendar year in that span it takes the months covered × 30 days × 0.33 ×
    ''' RetribuzioneMedia, rounded to cents, with a row per year in
    ''' MontanteContributivoFigurativoInabilita; the total is divided by 1800. With DataFinale on
    ''' 30/6/2015 the spans cover 7, 12, 12, 12, 12 and 6 months, 1,830 days, so the result is 0.33
    ''' × RetribuzioneMedia × 1,830 / 1,800.
    ''' </summary>
    Public Function ImpMontanteContributivoFigurativoInabilita(ByRef DataFinale As Date,
                                                           ByRef RetribuzioneMedia As Decimal) As Decimal

        Dim AnnoId As Integer
        Dim MontanteDaRicostituire As Decimal
        Dim DataFineC As Date
        Dim DataInizioCalcoloMontanteCont As Date
        Dim CoeffFond As Single = 0.33

        DataInizioCalcoloMontanteCont = DataFinale.AddMonths(-60)
        AnnoId = DataInizioCalcoloMontanteCont.Year
        Dim MEsiCalcolo As Integer = DataInizioCalcoloMontanteCont.Month
        DataFineC = DateSerial(AnnoId, 12, 31)

        MontanteDaRicostituire = 0

        Do

            Dim ContDecorrente As Decimal
            Dim GiorniRiferimento As Integer = DateDiff(DateInterval.Month, DataInizioCalcoloMontanteCont, DataFineC) + 1
            ContDecorrente = Math.Round(GiorniRiferimento * 30 * CoeffFond * RetribuzioneMedia, 2)

            MontanteDaRicostituire = MontanteDaRicostituire + ContDecorrente

            Dim RecC99 As DataRow = VbAvvioPensione.DsPensione.MontanteContributivoFigurativoInabilita.NewRow

            RecC99("Annorif") = AnnoId
            RecC99("RetribuzioneMedia") = RetribuzioneMedia
            RecC99("indice") = CoeffFond
            RecC99("GiorniRiferimento") = GiorniRiferimento * 30
            RecC99("ContribuzioneTeorica") = ContDecorrente
            VbAvvioPensione.DsPensione.MontanteContributivoFigurativoInabilita.Rows.Add(RecC99)

            ' The loop ends only when a year's end date equals DataFinale. This happens in the
            ' last year because that year's end is clipped to DataFinale.
            If DataFineC = DataFinale Then
                Exit Do
            End If

            AnnoId = AnnoId + 1

            DataInizioCalcoloMontanteCont = DateSerial(AnnoId, 1, 1)

            DataFineC = DateSerial(AnnoId, 12, 31)

            If DataFineC > DataFinale Then DataFineC = DataFinale

        Loop

        Return Math.Round(MontanteDaRicostituire / 1800, 2)

    End Function

    ''' <summary>
    ''' Builds quota A from the cessation-month row: the annual total less the annual contingency,
    ''' raised by 18 percent, plus the contingency, at PercQuotaA percent, rounded to cents. The
    ''' base itself is returned in Stipendio_QuotaA. It returns 0 when the month has no row. A 2,500
    ''' monthly total with 500 contingency at 40 percent gives (24,000 × 1.18 + 6,000) × 0.40 =
    ''' 13,728.
    ''' </summary>
    Friend Function ImpPensQuotaA(ByVal DataCessazione As Date, ByVal PercQuotaA As Single, ByRef Stipendio_QuotaA As Decimal) As Decimal

        Dim RetribuzioneFinaleA As Decimal
        Dim RetribuzioneFinaleNoA As Decimal
        Dim ContingenzaUltimoStipendio As Decimal
        Dim StrWhere92 As String
        Dim Rec10 As DataRow()

        ImpPensQuotaA = -1

        StrWhere92 = "Anno = " & DataCessazione.Year & " and mese =" & DataCessazione.Month & ""

        Rec10 = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Select(StrWhere92)

        If Rec10.Length = 0 Then
            ImpPensQuotaA = 0
            Exit Function
        End If

        RetribuzioneFinaleA = Rec10(0)("Totale") * 12
        ContingenzaUltimoStipendio = Rec10(0)("Contingenza") * 12

        RetribuzioneFinaleNoA = RetribuzioneFinaleA - ContingenzaUltimoStipendio

        If DataCessazione < DataFine95 Then
            RetribuzioneFinaleNoA = RetribuzioneFinaleA - ContingenzaUltimoStipendio
        End If

        Stipendio_QuotaA = Math.Round(RetribuzioneFinaleNoA * 1.18 + ContingenzaUltimoStipendio, 2)

        ImpPensQuotaA = Math.Round((RetribuzioneFinaleNoA * 1.18 + ContingenzaUltimoStipendio) * PercQuotaA / 100, 2)

    End Function

    ''' <summary>
    ''' Builds quota B from the M-mode average from 1/1/1993, scaled by 1936.27 for a cessation
    ''' before DataCambioLireEuro, at PercB percent, rounded to cents.
    ''' </summary>
    Friend Function ImpPensQuotaB(ByVal DataInizialeMedio As Date, ByVal DataCessazione As Date, ByVal DataCalcolo As Date, ByVal PercB As Single) As Decimal

        Dim ContingenzaUltimoStipendio As Decimal
        Dim MedioRetributivo As Decimal
        Dim MesiMedio As Integer

        ImpPensQuotaB = -1

        MedioRetributivo = ImpStipendioMedio(DataCessazione, "M", MesiMedio, DataInizialeMedio, ContingenzaUltimoStipendio, 0)

        If DataCessazione < DataCambioLireEuro Then
            MedioRetributivo = MedioRetributivo * 1936.27
        End If

        ImpPensQuotaB = Math.Round(MedioRetributivo * 1.0 * PercB / 100, 2)

    End Function

    ''' <summary>
    ''' Returns -1 on every call.
    ''' </summary>
    Friend Function ImpPensQuotaC() As Decimal
        Return -1
    End Function

    ''' <summary>
    ''' Minimum years by pension year: 15 before 1995, 17 in 1995–1996, 18 in 1997–1998, 19 in
    ''' 1999–2000, 20 from 2001.
    ''' </summary>
    Private Function AnzianitaMInimaPensione(ByVal DataCalcolo As Date) As Integer

        Select Case Year(DataCalcolo)

            Case Is < 1995
                AnzianitaMInimaPensione = 15
            Case 1995 To 1996
                AnzianitaMInimaPensione = 17
            Case 1997 To 1998
                AnzianitaMInimaPensione = 18
            Case 1999 To 2000
                AnzianitaMInimaPensione = 19
            Case Is >= 2001
                AnzianitaMInimaPensione = 20

        End Select

    End Function

    ''' <summary>
    ''' Finds the old-age threshold in months for the birth date and reports whether it is reached.
    ''' It steps through period ends 31/12/2012, 31/12/2020 and 31/12/2050, whose thresholds are
    ''' 792, 795 and 804 months for both sexes. It stops at the first period where the age in
    ''' calendar months reaches the threshold, or at 804. DataPensioneVecchiaia is the birth date
    ''' plus that threshold. Born 15/3/1950: 753 months at end 2012, then 849 ≥ 795 at end 2020, so
    ''' the date is 15/6/2016 and the result True.
    ''' </summary>
    Public Function EldazaControllaPensioneVecchiaia(ByVal DataCorrente As Date,
                           ByVal DataNascita As Date,
                           ByVal Sesso As String, ByRef DataPensioneVecchiaia As Date) As Boolean

        Dim FlagTipoCalcoloGiorni As Integer
        Dim AnnoScelta As Integer
        Dim DataPassata As Date
        Dim DataScelta As Date
        Dim AnniTotDaNasc As Integer
        Dim MesiDaNascita As Integer
        Dim AnniDaNascita As Integer
        Dim MesiTotDaNasc As Integer
        Dim MesiTot As Integer

        FlagTipoCalcoloGiorni = 0
        EldazaControllaPensioneVecchiaia = False

        ' The birth-date check skips the default Date value, so only a set date on or before
        ' 1/1/1930 is rejected.
        If DataNascita > Nothing And DataNascita <= DateSerial(1930, 1, 1) Then

            MsgBar("La data di nascita sembra errata", 0)
            Exit Function

        End If

        If DataNascita >= DataCorrente And DataCorrente > DateSerial(1900, 1, 1) Then
            MsgBar("La data di nascita non può essere successiva alla data di pensione", 0)
            Exit Function

        End If

        If UCase(Sesso) <> "M" And UCase(Sesso) <> "F" Then

            MsgBar("Non è stato specificato il sesso", 0)
            Exit Function
        End If

        If DataCorrente < DateSerial(2012, 1, 1) Then
            DataPassata = DateSerial(2012, 1, 1)
        End If

        MesiTot = 0

        AnniDaNascita = DateDiff("yyyy", DataNascita, DataCorrente)
        MesiTotDaNasc = DateDiff("m", DataNascita, DataCorrente)

        DataScelta = DateSerial(AnnoScelta, 12, 31)
        AnniTotDaNasc = DateDiff("yyyy", DataNascita, DataScelta)
        MesiDaNascita = DateDiff("m", DataNascita, DataScelta)

        DataPassata = DateSerial(2012, 12, 31)

        Do

            Select Case UCase(Sesso)

                Case "M"

                    Select Case DataPassata
                        Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                            MesiDaNascita = DateDiff("m", DataNascita, DataPassata)
                            MesiTot = 792
                            DataPassata = DateSerial(2020, 12, 31)

                        Case DateSerial(2013, 1, 1) To DateSerial(2020, 12, 31)
                            MesiDaNascita = DateDiff("m", DataNascita, DataPassata)
                            MesiTot = 795
                            DataPassata = DateSerial(2050, 12, 31)

                        Case DateSerial(2021, 1, 1) To DateSerial(2050, 12, 31)
                            MesiDaNascita = DateDiff("m", DataNascita, DataPassata)
                            MesiTot = 804
                            DataPassata = DateSerial(2100, 12, 31)

                    End Select

                Case "F"
                    Select Case DataPassata
                        Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                            MesiDaNascita = DateDiff("m", DataNascita, DataPassata)
                            MesiTot = 792
                            DataPassata = DateSerial(2020, 12, 31)

                        Case DateSerial(2013, 1, 1) To DateSerial(2020, 12, 31)
                            MesiDaNascita = DateDiff("m", DataNascita, DataPassata)
                            MesiTot = 795
                            DataPassata = DateSerial(2050, 12, 31)

                        Case DateSerial(2021, 1, 1) To DateSerial(2050, 12, 31)
                            MesiDaNascita = DateDiff("m", DataNascita, DataPassata)
                            MesiTot = 804
                            DataPassata = DateSerial(2100, 12, 31)
                    End Select

            End Select

            If MesiDaNascita >= MesiTot Then
                Exit Do
            End If

            If MesiTot >= 804 Then
                Exit Do
            End If
        Loop

        DataPensioneVecchiaia = DateAdd("m", MesiTot, DataNascita)

        If MesiDaNascita >= MesiTot Then
            EldazaControllaPensioneVecchiaia = True
        End If

    End Function

    ''' <summary>
    ''' Works out the contributory percentage for the age at the pension date, raised to 57 for InM
    ''' under 57 and with month 0. It multiplies the percentage by 13/12 and by MontanteCont/100
    ''' into the local ContributoPensione; nothing is returned or stored.
    ''' </summary>
    Public Sub EldazaCalcolaPensioneContributiva()

        Dim EtaMasch As Integer
        Dim PercContributo As Single
        Dim DataCessazione As Date
        Dim DataInizio As Date
        Dim DataInizioCalcoloMontanteCont As Date
        Dim DataPensione As Date
        Dim I As Integer
        Dim ContributoPensione As Decimal
        Dim Mesigod11 As Integer
        Dim MontanteIniz As Decimal
        Dim MontanteCont As Decimal
        Dim Annigod11 As Integer
        Dim DataType As Integer = 0

        If VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then
            DataType = 1
        End If

        DataInizio = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        DataInizioCalcoloMontanteCont = DateSerial(1996, 1, 1)

        If DataInizio > DateSerial(1995, 12, 31) Then
            DataInizioCalcoloMontanteCont = DataInizio
        End If

        I = 0

        Annigod11 = 0

        DataCessazione = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
        DataPensione = VbAvvioPensione.DatiAnagrafe.DataPensione

        MontanteCont = 0
        MontanteIniz = 0

        If DataCessazione < DataCambioLireEuro Then
            MontanteCont = MontanteCont * 1936.27
        End If

        MontanteCont = MontanteCont + MontanteIniz

        EtaMasch = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione

        Mesigod11 = 0

        If VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione < 57 And VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = "InM" Then
            EtaMasch = 57
        End If

        PercContributo = ImpPercentualeContributivo(DataPensione, EtaMasch, Mesigod11, Annigod11)

        ContributoPensione = PercContributo * (13 / 12) * MontanteCont / 100

    End Sub
End Module
