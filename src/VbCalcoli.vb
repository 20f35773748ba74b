''' <summary>
''' Builds an employee's salary history and the pension, TFR and TFS figures derived from it,
''' working on shared datasets reached through VbAvvioPensione and DsCalcoli.
''' CalcolaRiepilogoStipendi fills RiepilogoImportiStipendi with one row per date of change, each
''' holding yearly amounts and a Totale. CalcolaStipendiMensili, or
''' CalcolaStipendiMensiliDaEmolumenti when archived monthly pay is used, spreads those rows into
''' month rows of ImportiStipendiMensili. CalcolaIlTfr turns the month rows into StipendiMensiliTFR
''' rows and yearly CalcoloTFR balances, CalcoloIrpefTFRBuonuscita taxes the TFS and TFR totals, and
''' CalcolaStipendio derives one month's pay slip into StipendioMese. The preruolo pair fills
''' ImpStipMensPreruolo month by month from the salary tables. Each step reads tables an earlier
''' step filled, so the calls must follow that order, and CalcolaPrevisione reruns the chain while
''' it temporarily changes DatiAnagrafe year and month fields.
''' </summary>
Module VBCalcoli


    ''' <summary>
    ''' Returns False with a message when the career is empty, and True once all phases finish. Any
    ''' runtime error jumps to Err_, which shows it and lets the function end with the default
    ''' False. Rows come from three sources in order. First come career rows from 1991, plus marker
    ''' and table-change dates, each given carried-forward class and hours and then table-derived
    ''' amounts. Next come career and monthly rows priced from the emolument archive. Last, in some
    ''' cases, comes one extra row dated 1 Jan 1992.
    ''' </summary>
    Friend Function CalcolaRiepilogoStipendi() As Boolean

        ' Calcola gli stipendi utili al trattamento di pensione e li registra
        ' nella tabella RiepilogoImportiStipendi

        On Error GoTo Err_

        ' Emptied first because every later step here only appends rows, and CalcolaPrevisione
        ' calls this again for each simulated scenario.
        DsCalcoli.RiepilogoImportiStipendi.Clear()

        Dim DataInizioTFR As Date
        Dim _DataFineantePensione As Date
        Dim StipRow As DataRow
        Dim DateStipendioRow As DataRow
        Dim DataCorrente As Date
        Dim Motivazione As Integer

        Dim SelStr As String
        Dim CodDipende As String
        Dim AnnoClasse As Integer
        Dim PosizioneClasse As Integer
        Dim ClasseFunzione As Integer
        Dim Mansione As Integer
        Dim OreFatte As Integer
        Dim OreMans As Integer
        Dim RapportoOre As Single
        Dim OreAggiuntive As Integer
        Dim I As Integer
        Dim DataCalcolo As Date
        Dim DataInizioUsoEmolumenti As Date
        Dim DataInizio91 As Date
        Dim DataPrimaRiga As Date
        Dim PrimaDataRiepilogo As Object

        Dim RigaRiepilogoEmol As DataRow
        Dim RigaAggiunto As DataRow
        Dim Compenso As Decimal
        Dim AuxData As Date

        Dim AnniPensione95 As Integer
        Dim MesiPensione95 As Integer
        Dim AnniPensioneInizioRuolo As Integer
        Dim MesiPensioneInizioRuolo As Integer

        Dim DataStipendio As Date
        Dim ClasseStip As Byte
        Dim PosizioneStip As Byte
        Dim ClasseCompenso As Integer
        Dim ContingenzaMaternita As Integer
        Dim Stipendio As Decimal
        Dim Contingenza As Decimal
        Dim Funzione As Decimal

        Dim SelDaEmol As String
        Dim OrderBy As String
        Dim RowEmolumento() As DataRow
        Dim Mese As Integer
        Dim Anno As Integer
        Dim DataEmolumento As Date

        If VbAvvioPensione.DsCarriera.DatiCarriera.Rows.Count = 0 Then
            MsgBar("Errore: Manca carriera, stipendi non calcolati", 0)
            Return False
        End If
        CodDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        DataInizio91 = DateSerial(1991, 1, 1)
        'Data Inizio Uso Emolumenti
        DataInizioUsoEmolumenti = VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti

        ' Both end dates can be replaced inside the career loop by rows coded 103 and 102. The
        ' replaced _DataFineantePensione later bounds the emolument phase, and DataCalcolo chooses
        ' the extra-hours formula.
        _DataFineantePensione = VbAvvioPensione.DatiAnagrafe.DataPensione
        DataCalcolo = VbAvvioPensione.DatiAnagrafe.DataCalcolo
        ' AuxData is the upper bound of the career selection: the pension date, or the month
        ' before emolument use when that starts earlier. Example: emoluments from 1 Mar 2015 and a
        ' pension on 1 Sep 2020 give AuxData 1 Feb 2015, so later months come only from the
        ' archive.
        AuxData = _DataFineantePensione
        Motivazione = VbAvvioPensione.DatiAnagrafe(True)

        ' For codes 13 and 14 the whole career-and-tables phase is skipped. Only the emolument
        ' phase and the final 1992 block can then add rows, and the local emolument start used to
        ' select career rows becomes 1 Jan 1991.
        If Motivazione = 13 Or Motivazione = 14 Then
            DataInizioUsoEmolumenti = DataInizio91
        Else
            If DataInizioUsoEmolumenti < AuxData Then AuxData = DataInizioUsoEmolumenti.AddMonths(-1)
            ' Dates are written month-first with the invariant culture between # signs, which is
            ' the literal form DataTable.Select parses whatever the machine's locale.
            SelStr = "DataCorrente >= #" & DataInizio91.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND DataCorrente <= #" & AuxData.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Motivazione = 0

            For Each Row As DataRow In VbAvvioPensione.DsCarriera.DatiCarriera.Select(SelStr)

                Motivazione = Row.Item("CodiceMotivazione")
                DataCorrente = Row.Item("DataCorrente")

                ' If several selected rows carry 103 or 102, the one Select returns last decides
                ' the date.
                If Motivazione = 103 Then
                    _DataFineantePensione = DataCorrente
                ElseIf Motivazione = 102 Then
                    DataCalcolo = DataCorrente
                End If

                ' Rows coded 5, 9, 49 or 50 are not copied. Every other code becomes a summary row
                ' with the career's class, position, hours and extra amounts.
                Select Case Motivazione
                    Case 5, 9, 49, 50
                        Continue For
                    Case Else
                        StipRow = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                        StipRow.Item("CodiceDipende") = CodDipende
                        StipRow.Item("CodiceMotivazione") = Row.Item("CodiceMotivazione")
                        StipRow.Item("DataCorrente") = Row.Item("DataCorrente")
                        StipRow.Item("annoclassestipendio") = Row.Item("annoclassestip")
                        StipRow.Item("posizionestipendio") = Row.Item("scattostip")
                        ' The function class is taken from the same annoclassestip column as the
                        ' salary class.
                        StipRow.Item("classefunzione") = Row.Item("annoclassestip")
                        StipRow.Item("mansione") = Row.Item("mansionestipendio")
                        StipRow.Item("orefatte") = Row.Item("orefatte")
                        StipRow.Item("orecontratto") = Row.Item("oremansione")
                        ' Hours ratio. Example: 18 hours worked on a 36-hour post gives 0.5.
                        ' CalcolaStipendiMensili later reads this column to scale the effective
                        ' contingency.
                        StipRow.Item("rapportoore") = Row.Item("orefatte") / Row.Item("oremansione")
                        StipRow.Item("oreaggiuntive") = Row.Item("oreaggiuntive")
                        If Not IsDBNull(Row.Item("importoadpersonam")) Then
                            ' Stored as twelve times the career figure, so the column holds a
                            ' yearly amount like the computed stipendio, which later steps divide
                            ' by 12 per month. A null becomes 0, so the later Totale sum has a
                            ' number here.
                            StipRow.Item("adpersonam") = Row.Item("importoadpersonam") * 12
                        Else : StipRow.Item("adpersonam") = 0
                        End If
                        If Not IsDBNull(Row.Item("ImportoAggiuntivoPensione")) Then
                            StipRow.Item("ImportoAggiuntivoPensione") = Row.Item("ImportoAggiuntivoPensione")
                        Else : StipRow.Item("ImportoAggiuntivoPensione") = 0
                        End If
                        If Not IsDBNull(Row.Item("ImportoAggiuntivoTFS_TFR")) Then
                            StipRow.Item("ImportoAggiuntivoBuonuscita") = Row.Item("ImportoAggiuntivoTFS_TFR")
                        Else : StipRow.Item("ImportoAggiuntivoBuonuscita") = 0
                        End If

                        DsCalcoli.RiepilogoImportiStipendi.Rows.Add(StipRow)
                End Select
            Next

            ' Sorting by date makes item 0 the earliest row and makes DefaultView.Find below
            ' search by date. If the loop added no row, item 0 does not exist and the error
            ' handler ends the function.
            DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente"
            DataPrimaRiga = CDate(DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(0)("Datacorrente"))

            ' A neutral value. Without it, a 46 left by the last career row would block the 41 and
            ' 45 markers below.
            Motivazione = 100

            ' Markers 46, 41 and 45 are added only when a row already sits exactly on the start
            ' date, because Find on the date sort must succeed. A marker carries only employee,
            ' code and date, and gets its other columns in the carry-forward pass. Adding 46
            ' blocks both following markers, while adding 41 does not block 45.
            If (VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True) And (VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 2) Then
                If VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataInizioTFR Then
                    Dim DataInizioContributivo As Date
                    Dim RowAggiuntoSel As Integer
                    DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
                    RowAggiuntoSel = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataInizioContributivo)
                    If RowAggiuntoSel >= 0 Then
                        Motivazione = 46
                        DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
                        Dim RowAggiunto As DataRow
                        RowAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                        RowAggiunto.Item("CodiceDipende") = CodDipende
                        RowAggiunto.Item("CodiceMotivazione") = Motivazione
                        RowAggiunto.Item("DataCorrente") = DataInizioContributivo
                        DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RowAggiunto)
                    End If
                End If
            End If

            If VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True And Motivazione <> 46 Then
                Dim DataInizioContributivo As Date
                Dim RowAggiuntoSel As Integer
                DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
                RowAggiuntoSel = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataInizioContributivo)
                If RowAggiuntoSel >= 0 Then
                    Motivazione = 41
                    DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
                    Dim RowAggiunto As DataRow
                    RowAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                    RowAggiunto.Item("CodiceDipende") = CodDipende
                    RowAggiunto.Item("CodiceMotivazione") = Motivazione
                    RowAggiunto.Item("DataCorrente") = DataInizioContributivo
                    DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RowAggiunto)
                End If
            End If


            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 2 And Motivazione <> 46 Then
                Dim RowAggiunto As DataRow
                Dim RowAggiuntoSel As Integer
                Dim Selstring As String
                DataInizioTFR = VbAvvioPensione.DatiAnagrafe.DataInizioTFR

                Selstring = "Datacorrente = #" & DataInizioTFR.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                RowAggiuntoSel = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataInizioTFR)
                If RowAggiuntoSel >= 0 Then
                    Motivazione = 45
                    DataInizioTFR = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
                    RowAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                    RowAggiunto.Item("CodiceDipende") = CodDipende
                    RowAggiunto.Item("CodiceMotivazione") = Motivazione
                    RowAggiunto.Item("DataCorrente") = DataInizioTFR
                    DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RowAggiunto)
                End If
            End If

            ' Code 65 is dated one month before emolument use, e.g. 1 Feb 2015 for a start on 1
            ' Mar 2015. It is added without checking for an existing row on that date.
            If DataInizioUsoEmolumenti < _DataFineantePensione Then
                Motivazione = 65
                Dim RowAggiunto As DataRow
                Dim DataEmolumenti As Date
                DataEmolumenti = VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti

                RowAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                RowAggiunto.Item("CodiceDipende") = CodDipende
                RowAggiunto.Item("CodiceMotivazione") = Motivazione
                RowAggiunto.Item("DataCorrente") = DataEmolumenti.AddMonths(-1)
                DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RowAggiunto)
            End If

            ' Read after the markers are added, so it can be earlier than DataPrimaRiga. Change
            ' dates from the tables are handed on only when they are strictly after it.
            PrimaDataRiepilogo = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(0)("Datacorrente")

            ' Inserisce eventuali date dei cambiamenti di stipendio
            SelStr = "DataInizio >= #" & DataInizio91.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND DataInizio < #" & AuxData.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

            ' Uses the same 1991 lower bound but a strict upper bound at AuxData. Each qualifying
            ' start date is handed with its code to AggiornaDateInTabellaStipendiSet. Rows
            ' carrying codes 31 to 36, 40 or 44 are receivers in the carry-forward pass, since
            ' those codes are below 100 and are not 1, 4, 30 or 3.
            For Each DateStipendioRow In VbAvvioPensione.DsStipendi.Tables("QDateStipendi").Select(SelStr)
                If DateStipendioRow("Datainizio") > PrimaDataRiepilogo Then
                    Motivazione = 31
                    AggiornaDateInTabellaStipendiSet(CDate(DateStipendioRow("Datainizio")), Motivazione)
                End If
            Next
            ' Fixed dates are handed on as well. 1 Sep 1992 goes as code 32 only when it falls
            ' after the first career row and before emolument use. 1 Jan 2002 goes as code 44
            ' whenever it falls after the first career row.
            If (DateSerial(1992, 9, 1) > DataPrimaRiga And (DateSerial(1992, 9, 1) < DataInizioUsoEmolumenti)) Then
                Motivazione = 32
                AggiornaDateInTabellaStipendiSet(DateSerial(1992, 9, 1), Motivazione)
            End If
            If DateSerial(2002, 1, 1) > DataPrimaRiga Then
                Motivazione = 44
                AggiornaDateInTabellaStipendiSet(DateSerial(2002, 1, 1), Motivazione)
            End If

            For Each DateStipendioRow In VbAvvioPensione.DsStipendi.Tables("QDateVacaAumenti").Select(SelStr)
                If DateStipendioRow("Datainizio") > PrimaDataRiepilogo Then
                    ' The TipoAumento text picks the code: Au gives 33, Va gives 34, and anything
                    ' else gives 35. Dates with code 35 are dropped.
                    If DateStipendioRow("TipoAumento") = "Au" Then
                        Motivazione = 33
                    ElseIf DateStipendioRow("TipoAumento") = "Va" Then
                        Motivazione = 34
                    Else
                        Motivazione = 35
                    End If
                    If Motivazione <> 35 Then
                        AggiornaDateInTabellaStipendiSet(CDate(DateStipendioRow("Datainizio")), Motivazione)
                    End If
                End If
            Next

            ' Start dates from the compensation table go on as code 40, and those from the
            ' contingency table below as code 36, under the same strictly-after-the-first-date
            ' rule.
            For Each DateStipendioRow In VbAvvioPensione.DsStipendi.Tables("QDateCompensoAggiuntivo").Select(SelStr)
                If DateStipendioRow("Datainizio") > PrimaDataRiepilogo Then
                    Motivazione = 40
                    AggiornaDateInTabellaStipendiSet(CDate(DateStipendioRow("Datainizio")), Motivazione)
                End If
            Next


            For Each DateStipendioRow In VbAvvioPensione.DsStipendi.Tables("QDateContingenza").Select(SelStr)
                If DateStipendioRow("Datainizio") > PrimaDataRiepilogo Then
                    Motivazione = 36
                    AggiornaDateInTabellaStipendiSet(CDate(DateStipendioRow("Datainizio")), Motivazione)
                End If
            Next


            ' Registra gli importi di ogni stipendio a partire dal riepilogo
            Dim TotaleFamigliari As Integer
            Dim ImportoaDpersonam As Decimal
            Dim DescAumento As String
            ' Ascending date order is required by the carry-forward pass, where each receiver row
            ' copies the last source row before it.
            DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "Datacorrente ASC"

            Dim TextImpBase As String
            Dim ImpAgg As Decimal
            Dim RigaTotale As DataRowView

            ' Starting values for carry-forward. A receiver row that comes before every source row
            ' gets zeros, a ratio of 1 and no ad personam.
            OreAggiuntive = 0
            TotaleFamigliari = 0
            RapportoOre = 1
            TextImpBase = ""

            ' Rows coded 1, 4, 30 or 100 and above are source rows, whose class, hours, ad
            ' personam and pension extra become the current values. Code 3 rows are left
            ' untouched, and every other row receives the current values. Example: a 1 Jan 2000
            ' row coded 1 with 18 of 36 hours gives a later 1 Jan 2002 row coded 44 orefatte 18,
            ' orecontratto 36 and rapportoore 0.5.
            For Each RigaTotale In DsCalcoli.RiepilogoImportiStipendi.DefaultView
                Motivazione = RigaTotale.Item("CodiceMotivazione")
                ' The text that DatiMotivazione leaves in TextImpBase is stored as the row's
                ' TipoMotivazione label.
                DatiMotivazione(Motivazione, TextImpBase)
                RigaTotale.Item("codiceDipende") = CodDipende
                RigaTotale.Item("TipoMotivazione") = TextImpBase

                Select Case Motivazione
                    Case 1, 4, 30, Is >= 100
                        AnnoClasse = RigaTotale.Item("Annoclassestipendio")
                        PosizioneClasse = RigaTotale.Item("posizionestipendio")
                        ClasseFunzione = RigaTotale.Item("classefunzione")
                        Mansione = RigaTotale.Item("mansione")

                        OreFatte = RigaTotale.Item("orefatte")
                        OreMans = RigaTotale.Item("orecontratto")
                        RapportoOre = RigaTotale.Item("rapportoore")
                        OreAggiuntive = RigaTotale.Item("oreaggiuntive")
                        ImportoaDpersonam = RigaTotale.Item("adpersonam")
                        ImpAgg = RigaTotale.Item("ImportoAggiuntivoPensione")
                    Case 3
                    Case Else
                        RigaTotale.Item("annoclassestipendio") = AnnoClasse
                        RigaTotale.Item("posizionestipendio") = PosizioneClasse
                        RigaTotale.Item("classefunzione") = ClasseFunzione
                        RigaTotale.Item("mansione") = Mansione
                        RigaTotale.Item("orefatte") = OreFatte
                        RigaTotale.Item("orecontratto") = OreMans
                        RigaTotale.Item("rapportoore") = RapportoOre
                        RigaTotale.Item("OreAggiuntive") = OreAggiuntive

                        ' Only on a row dated exactly 1 Jan 2002, a carried ad personam above 1000
                        ' and a positive pension extra are divided by 1936.27, e.g. 1,936,270
                        ' becomes 1000. The divided value stays in the variables, so later
                        ' receiver rows get it until a source row replaces it. The literal
                        ' 01/01/2002 reads the same in day-first and month-first cultures.
                        If (DateValue(RigaTotale.Item("DataCorrente")) = DateValue("01/01/2002")) And (ImportoaDpersonam > 1000) Then ImportoaDpersonam = ImportoaDpersonam / 1936.27
                        RigaTotale.Item("adpersonam") = ImportoaDpersonam
                        If (DateValue(RigaTotale.Item("DataCorrente")) = DateValue("01/01/2002")) And (ImpAgg > 0) Then ImpAgg = ImpAgg / 1936.27
                        RigaTotale.Item("ImportoAggiuntivoPensione") = ImpAgg
                End Select
            Next


            ' These reads need DatiCalcolati row 0 to exist already, or the error handler ends the
            ' function. Only the InizioRuolo pair is used below.
            AnniPensione95 = DsCalcoli.Tables("DatiCalcolati").Rows.Item(0).Item("AnniPensione95")
            MesiPensione95 = DsCalcoli.Tables("DatiCalcolati").Rows.Item(0).Item("MesiPensione95")
            AnniPensioneInizioRuolo = DsCalcoli.DatiCalcolati.Rows.Item(0).Item("AnniPensioneInizioRuolo")
            MesiPensioneInizioRuolo = DsCalcoli.DatiCalcolati.Rows.Item(0).Item("MesiPensioneInizioRuolo")

            ' Re-sorting the shared DefaultView of DatiCarriera changes what any other code using
            ' that view sees. After the sort, item 0 is the earliest career date.
            VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
            Dim AltraData As Date
            AltraData = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(0).Item("DataCorrente")

            ' A positive ruolo period together with a first career date after DataInizio96 adds a
            ' code-150 row dated DataInizio96. Its mansione and hours come from the career row
            ' coded 101. Find returns -1 when that row is missing, and Item(-1) then raises into
            ' the handler. The row is added before the amounts loop, so its amounts are computed
            ' there.
            If (AnniPensioneInizioRuolo * 12 + MesiPensioneInizioRuolo) > 0 And AltraData > DataInizio96 Then
                Dim IndS As Integer
                Dim Mans As Integer
                Dim OrePensionato As Integer
                VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
                IndS = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("101")
                Mans = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(IndS).Item("MansioneStipendio")
                OrePensionato = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(IndS).Item("oremansione")
                RigaAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()

                Dim TxtImpStip As String
                TxtImpStip = ""
                DatiMotivazione(150, TxtImpStip)
                RigaAggiunto.Item("CodiceDipende") = CodDipende
                RigaAggiunto.Item("CodiceMotivazione") = 150
                RigaAggiunto.Item("TipoMotivazione") = TxtImpStip
                RigaAggiunto.Item("DataCorrente") = DataInizio96
                RigaAggiunto.Item("annoclassestipendio") = 0
                RigaAggiunto.Item("posizionestipendio") = 0
                RigaAggiunto.Item("classefunzione") = 0
                RigaAggiunto.Item("mansione") = Mans
                RigaAggiunto.Item("orefatte") = OrePensionato
                RigaAggiunto.Item("orecontratto") = OrePensionato
                RigaAggiunto.Item("rapportoore") = 1
                RigaAggiunto.Item("oreaggiuntive") = 0
                RigaAggiunto.Item("adpersonam") = 0
                RigaAggiunto.Item("ImportoAggiuntivoPensione") = 0
                RigaAggiunto.Item("ImportoAggiuntivoBuonuscita") = 0

                DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigaAggiunto)
            End If

            Dim RigaTotaleView As DataRowView

            ' Computes amounts for every summary row, markers included, from the class, position,
            ' mansione and date now on each row.
            For Each RigaTotaleView In DsCalcoli.RiepilogoImportiStipendi.DefaultView
                Motivazione = RigaTotaleView.Item("codiceMotivazione")
                DataStipendio = RigaTotaleView.Item("DataCorrente")
                Mansione = RigaTotaleView.Item("Mansione")
                ' CByte needs class and position between 0 and 255. Any other value raises and
                ' ends the function through the handler.
                ClasseStip = CByte(RigaTotaleView.Item("annoClasseStipendio"))
                PosizioneStip = CByte(RigaTotaleView.Item("PosizioneStipendio"))
                ClasseFunzione = RigaTotaleView.Item("ClasseFunzione")

                Stipendio = ImpStipendi(ClasseStip, Mansione, DataStipendio)
                Stipendio = Stipendio + ImpAumentiStip(DataStipendio, Mansione, PosizioneStip, 1)
                Contingenza = ImpContingenza(Mansione, DataStipendio, ContingenzaMaternita)
                ' From 1 Jul 2003 the stored stipendio excludes the contingency, so Totale, which
                ' adds Contingenza back, equals the full Stipendio computed here. Example: 20000
                ' from the tables with a contingency of 1000 stores 19000 and 1000.
                If DataStipendio < DateSerial(2003, 7, 1) Then
                    RigaTotaleView.Item("stipendio") = Stipendio
                Else
                    RigaTotaleView.Item("stipendio") = Stipendio - Contingenza
                End If
                RigaTotaleView.Item("Contingenza") = Contingenza

                ' Funzione depends on the row date. Up to two days past DataFine95 it is the
                ' function table amount plus its increases. From 1 Jan 1999 it is twelve times the
                ' sum of ImpCompAggiuntivo and ImpElementoPerequativo. Between those dates it is
                ' 0.
                If DataStipendio <= DataFine95.AddDays(2) Then
                    RigaTotaleView.Item("Funzione") = ImpFunzione(ClasseFunzione, Mansione, DataStipendio) + ImpAumentiFunz(DataStipendio, Mansione, PosizioneStip)
                ElseIf DataStipendio >= DateSerial(1999, 1, 1) Then
                    RigaTotaleView.Item("Funzione") = (ImpCompAggiuntivo(DataStipendio, ClasseStip, Mansione, ClasseCompenso) * 12) + (ImpElementoPerequativo(DataStipendio, ClasseStip, Mansione, ClasseCompenso) * 12)
                Else : RigaTotaleView.Item("Funzione") = 0
                End If

                RigaTotaleView.Item("ImportoFisso") = ImportiFissi(Mansione, DataStipendio)

                DescAumento = ""
                ' Calcola e passa l'importo singolo di vacaAumenti
                Compenso = VacanzAumento(DataStipendio, ClasseStip, Mansione, DescAumento)

                ' Only the exact descriptions Aumento and Vacanza Contr. route Compenso into one
                ' column. Any other text leaves both columns at 0.
                Select Case DescAumento
                    Case "Aumento"
                        RigaTotaleView.Item("Vacanza") = 0
                        RigaTotaleView.Item("Aumento") = Compenso
                    Case "Vacanza Contr."
                        RigaTotaleView.Item("Vacanza") = Compenso
                        RigaTotaleView.Item("Aumento") = 0
                    Case Else
                        RigaTotaleView.Item("Vacanza") = 0
                        RigaTotaleView.Item("Aumento") = 0
                End Select

                ' Calcola compenso ore aggiuntive
                If RigaTotaleView.Item("OreAggiuntive") > 0 Then

                    ' The hourly rate is stipendio, plus contingency when the calculation date is
                    ' 1 Jul 2003 or later, divided by contract hours, then multiplied by the extra
                    ' hours. Example: stipendio 17000, contingency 1000, 36 contract hours and 6
                    ' extra hours give 18000/36*6 = 3000. The test uses DataCalcolo, not the row's
                    ' own date.
                    If DataCalcolo >= DateSerial(2003, 7, 1) Then
                        Stipendio = (RigaTotaleView.Item("stipendio") + RigaTotaleView.Item("Contingenza")) / RigaTotaleView.Item("OreContratto")
                    Else
                        Stipendio = RigaTotaleView.Item("stipendio") / RigaTotaleView.Item("OreContratto")
                    End If
                    RigaTotaleView.Item("CompensoOreAggiuntive") = Stipendio * RigaTotaleView.Item("OreAggiuntive")
                Else
                    RigaTotaleView.Item("CompensoOreAggiuntive") = 0
                End If

                ' Same formula for Oreinpiu, a column this function reads but does not fill.
                If RigaTotaleView.Item("Oreinpiu") > 0 Then

                    If DataCalcolo >= DateSerial(2003, 7, 1) Then
                        Stipendio = (RigaTotaleView.Item("stipendio") + RigaTotaleView.Item("Contingenza")) / RigaTotaleView.Item("OreContratto")
                    Else
                        Stipendio = RigaTotaleView.Item("stipendio") / RigaTotaleView.Item("OreContratto")
                    End If
                    RigaTotaleView.Item("CompensoOreinpiu") = Stipendio * RigaTotaleView.Item("Oreinpiu")
                Else
                    RigaTotaleView.Item("CompensoOreinpiu") = 0
                End If

                ' Totale sums the yearly amounts including CompensoOreinpiu. CompensoOreAggiuntive
                ' is kept separate, and the monthly steps add it per month.
                RigaTotaleView.Item("Totale") = RigaTotaleView.Item("stipendio") + RigaTotaleView.Item("Contingenza")
                RigaTotaleView.Item("Totale") += RigaTotaleView.Item("Funzione") + RigaTotaleView.Item("CompensoOreinpiu")
                RigaTotaleView.Item("Totale") += RigaTotaleView.Item("AdPersonam")
                RigaTotaleView.Item("Totale") += RigaTotaleView.Item("ImportoFisso") + RigaTotaleView.Item("Vacanza")
                RigaTotaleView.Item("Totale") += RigaTotaleView.Item("Aumento") + RigaTotaleView.Item("ImportoAggiuntivoPensione")
            Next


        End If

        ' Tests the DatiAnagrafe dates, not the local copies. For codes 13 and 14 the local start
        ' used in the selection is 1 Jan 1991, and the end of the range may be a date taken from a
        ' 103 row above.
        If VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti < VbAvvioPensione.DatiAnagrafe.DataPensione Then


            SelStr = "DataCorrente >= #" & DataInizioUsoEmolumenti.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#  AND DataCorrente <= #" & _DataFineantePensione.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

            ' Each career row in the emolument span is copied as in the first phase, then its
            ' amounts are replaced by those of the archive month that applies to it.
            For Each Row As DataRow In VbAvvioPensione.DsCarriera.DatiCarriera.Select(SelStr)
                ' The new row is created before the skip test. Rows skipped for codes 5, 9, 49 or
                ' 50 are simply never added.
                RigaRiepilogoEmol = DsCalcoli.RiepilogoImportiStipendi.NewRow()

                Motivazione = Row.Item("CodiceMotivazione")
                DataCorrente = Row.Item("DataCorrente")
                Select Case Motivazione
                    Case 5, 9, 49, 50
                        Continue For
                    Case Else
                        RigaRiepilogoEmol.Item("CodiceDipende") = CodDipende
                        RigaRiepilogoEmol.Item("CodiceMotivazione") = Row.Item("CodiceMotivazione")
                        RigaRiepilogoEmol.Item("DataCorrente") = Row.Item("DataCorrente")
                        RigaRiepilogoEmol.Item("annoclassestipendio") = Row.Item("annoclassestip")
                        RigaRiepilogoEmol.Item("posizionestipendio") = Row.Item("scattostip")
                        RigaRiepilogoEmol.Item("classefunzione") = Row.Item("annoclassestip")
                        RigaRiepilogoEmol.Item("mansione") = Row.Item("mansionestipendio")
                        RigaRiepilogoEmol.Item("orefatte") = Row.Item("orefatte")
                        RigaRiepilogoEmol.Item("orecontratto") = Row.Item("oremansione")
                        ' Here the ratio is copied from the career's RapportoOre column instead of
                        ' being computed from the hours.
                        RigaRiepilogoEmol.Item("rapportoore") = Row.Item("RapportoOre")
                        RigaRiepilogoEmol.Item("oreaggiuntive") = Row.Item("oreaggiuntive")
                        If Not IsDBNull(Row.Item("importoadpersonam")) Then
                            RigaRiepilogoEmol.Item("adpersonam") = Row.Item("importoadpersonam") * 12
                        Else : RigaRiepilogoEmol.Item("adpersonam") = 0
                        End If
                        If Not IsDBNull(Row.Item("ImportoAggiuntivoPensione")) Then
                            RigaRiepilogoEmol.Item("ImportoAggiuntivoPensione") = Row.Item("ImportoAggiuntivoPensione")
                        Else : RigaRiepilogoEmol.Item("ImportoAggiuntivoPensione") = 0
                        End If
                        If Not IsDBNull(Row.Item("ImportoAggiuntivoTFS_TFR")) Then
                            RigaRiepilogoEmol.Item("ImportoAggiuntivoBuonuscita") = Row.Item("ImportoAggiuntivoTFS_TFR")
                        Else : RigaRiepilogoEmol.Item("ImportoAggiuntivoBuonuscita") = 0
                        End If
                        Dim AnnoCorrente As Integer

                        Dim MeseCorrente As Integer

                        AnnoCorrente = DataCorrente.Year
                        MeseCorrente = DataCorrente.Month

                        ' The last of the sorted matches is the latest record not after the current
                        ' month. Example: for March 2015 with records only up to December 2014, it
                        ' picks December 2014. With no match the index is -1, which raises into
                        ' the handler.
                        SelDaEmol = "Codicelavoratore = '" & CodDipende.Replace("'", "''") & "'" & "   and (Anno < '" & AnnoCorrente & "' or (Anno = '" & AnnoCorrente & "' and NumeroMese <= '" & MeseCorrente & "'))"
                        OrderBy = "Anno ASC, NumeroMese ASC"

                        RowEmolumento = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").Select(SelDaEmol, OrderBy)

                        Dim NumRigheSelect As Integer

                        NumRigheSelect = RowEmolumento.Length - 1
                        ' DataCorrente and ImportoAggiuntivoPensione are already set at this
                        ' point. AggiornaImportiRiepilogoDaEmolummenti needs the first for its
                        ' conversion factor and the second for Totale.
                        AggiornaImportiRiepilogoDaEmolummenti(RowEmolumento(NumRigheSelect), RigaRiepilogoEmol)
                        DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigaRiepilogoEmol)
                End Select

            Next

            ' Registra a partire dalla data emolumenti
            Mese = VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti.Month
            ' Second part: each archive month strictly after emolument start and strictly before
            ' the end date becomes a code-160 row. It gets a fixed mansione of 13 and 36 of 36
            ' hours. Example: a start on 1 Mar 2015 and an end on 1 Jun 2015 give rows for April
            ' and May only.
            Anno = VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti.Year

            SelDaEmol = "Codicelavoratore = '" & CodDipende.Replace("'", "''") & "'"
            OrderBy = "Anno ASC, NumeroMese ASC"

            RowEmolumento = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").Select(SelDaEmol, OrderBy)
            ' With no archive rows the function returns False, but the rows added by the loop
            ' above stay in the table.
            If RowEmolumento.Length = 0 Then
                MsgBar("Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi", 0)
                Return False
            End If
            If RowEmolumento.Length > 0 Then
                For I = 0 To RowEmolumento.Length - 1
                    ' Each archive month is rebuilt as the first day of that month so it compares
                    ' with the summary dates.
                    DataEmolumento = DateSerial(CInt(RowEmolumento(I)("Anno")), CInt(RowEmolumento(I)("NumeroMese")), 1)
                    If DataEmolumento > DataInizioUsoEmolumenti And DataEmolumento < _DataFineantePensione Then
                        RigaAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()

                        RigaAggiunto.Item("CodiceDipende") = CodDipende
                        RigaAggiunto.Item("CodiceMotivazione") = 160
                        RigaAggiunto.Item("DataCorrente") = DataEmolumento
                        RigaAggiunto.Item("annoclassestipendio") = 0
                        RigaAggiunto.Item("posizionestipendio") = 0
                        RigaAggiunto.Item("classefunzione") = 0
                        RigaAggiunto.Item("mansione") = 13
                        RigaAggiunto.Item("orefatte") = 36
                        RigaAggiunto.Item("orecontratto") = 36
                        RigaAggiunto.Item("rapportoore") = 1
                        RigaAggiunto.Item("oreaggiuntive") = 0
                        RigaAggiunto.Item("adpersonam") = 0
                        RigaAggiunto.Item("ImportoAggiuntivoPensione") = 0
                        RigaAggiunto.Item("ImportoAggiuntivoBuonuscita") = 0
                        AggiornaImportiRiepilogoDaEmolummenti(RowEmolumento(I), RigaAggiunto)
                        DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigaAggiunto)
                    End If
                Next
            End If

        End If

        ' Applies with the all-contributivo option and Sesso F when the earliest summary date is
        ' after DataFine92, and adds a code-152 row dated 1 Jan 1992. Its amounts are computed
        ' here for the mansione from DatiAnagrafe(True) with class and position 0. The stored
        ' mansione and hours come from the career row coded 101, and a missing 101 row raises into
        ' the handler.
        If VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True And VbAvvioPensione.DatiAnagrafe.Sesso = "F" Then
            DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente ASC"
            Dim DataAmministrativa As Date
            DataAmministrativa = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(0).Item("DataCorrente")
            If DataAmministrativa > DataFine92 Then
                Dim IndS As Integer
                Dim Mans As Integer
                Dim OrePensionato As Integer
                VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
                IndS = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("101")
                Mans = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(IndS).Item("MansioneStipendio")
                OrePensionato = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(IndS).Item("oremansione")
                RigaAggiunto = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                Dim TxtImpStip As String
                Dim MansioneBase As Integer
                Dim ImporSolo As Decimal
                MansioneBase = VbAvvioPensione.DatiAnagrafe(True)
                ImporSolo = ImpStipendi(0, MansioneBase, #1/1/1992#)
                ImporSolo = ImporSolo + ImpAumentiStip(#1/1/1992#, MansioneBase, 0, 1)
                Contingenza = ImpContingenza(MansioneBase, #1/1/1992#, ContingenzaMaternita)
                Funzione = ImpFunzione(0, MansioneBase, #1/1/1992#) + ImpAumentiFunz(#1/1/1992#, MansioneBase, 0)

                TxtImpStip = ""
                DatiMotivazione(152, TxtImpStip)
                RigaAggiunto.Item("CodiceDipende") = CodDipende
                RigaAggiunto.Item("CodiceMotivazione") = 152
                RigaAggiunto.Item("TipoMotivazione") = TxtImpStip
                RigaAggiunto.Item("DataCorrente") = #1/1/1992#
                RigaAggiunto.Item("annoclassestipendio") = 0
                RigaAggiunto.Item("posizionestipendio") = 0
                RigaAggiunto.Item("classefunzione") = 0
                RigaAggiunto.Item("mansione") = Mans
                RigaAggiunto.Item("orefatte") = OrePensionato
                RigaAggiunto.Item("orecontratto") = OrePensionato
                RigaAggiunto.Item("rapportoore") = 1
                RigaAggiunto.Item("oreaggiuntive") = 0
                RigaAggiunto.Item("adpersonam") = 0
                RigaAggiunto.Item("ImportoAggiuntivoPensione") = 0
                RigaAggiunto.Item("ImportoAggiuntivoBuonuscita") = 0

                ' Totale is summed here by hand because the amounts loop has already run. Vacanza
                ' is 0 on this row and is left out of the sum.
                RigaAggiunto.Item("stipendio") = ImporSolo
                RigaAggiunto.Item("Contingenza") = Contingenza
                RigaAggiunto.Item("Funzione") = Funzione
                RigaAggiunto.Item("CompensoOreinpiu") = 0
                RigaAggiunto.Item("Aumento") = 0

                RigaAggiunto.Item("AdPersonam") = 0
                RigaAggiunto.Item("oreaggiuntive") = 0
                RigaAggiunto.Item("Vacanza") = 0
                RigaAggiunto.Item("ImportoFisso") = ImportiFissi(MansioneBase, #1/1/1992#)

                RigaAggiunto.Item("Totale") = RigaAggiunto.Item("stipendio") + RigaAggiunto.Item("Contingenza")
                RigaAggiunto.Item("Totale") += RigaAggiunto.Item("Funzione") + RigaAggiunto.Item("CompensoOreinpiu")
                RigaAggiunto.Item("Totale") += RigaAggiunto.Item("AdPersonam")
                RigaAggiunto.Item("Totale") += RigaAggiunto.Item("ImportoFisso")
                RigaAggiunto.Item("Totale") += RigaAggiunto.Item("Aumento") + RigaAggiunto.Item("ImportoAggiuntivoPensione")

                DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigaAggiunto)
            End If

        End If

        Return True
' After ShowError the function reaches End Function without a Return, so it yields False. The
' error number is kept only in a local variable.
Err_:
        Dim ErrNumero As Integer
        ErrNumero = Err.Number
        ShowError()
    End Function
    ''' <summary>
    ''' Turns one monthly archive row into yearly amounts on a summary row: each monthly component
    ''' times 12, times Coeff. Nulls count as 0. The mapping is stipendio to stipendio, IIS to
    ''' Contingenza, CompensiAccessori to Funzione, AltriCompensi02 to AdPersonam and
    ''' AltriCompensi01 to ImportoFisso. The caller must set DataCorrente and
    ''' ImportoAggiuntivoPensione on the row first, because the first picks Coeff and the second
    ''' enters Totale. Returns True on every path that ends normally.
    ''' </summary>
    Friend Function AggiornaImportiRiepilogoDaEmolummenti(ByVal RigaEmol As DataRow, ByRef RigaRiepilogo As DataRow) As Boolean

        Dim AnnoEmol As Integer

        Dim DataCorrente As Date

        Dim ImpStip As Decimal
        Dim ImpCont As Decimal
        Dim ImpFunz As Decimal
        Dim Altri2 As Decimal
        Dim ImpFix As Decimal
        Dim Coeff As Single

        AnnoEmol = RigaEmol.Item("Anno")
        DataCorrente = RigaRiepilogo.Item("DataCorrente")

        ' Coeff stays 1 unless the archive year is before 2002 and the summary row is dated 2002
        ' or later. In that case every amount is multiplied by 0.0005164569.
        Coeff = 1

        If AnnoEmol < 2002 And DataCorrente.Year >= 2002 Then Coeff = 0.0005164569

        ImpStip = 0
        ImpCont = 0
        ImpFunz = 0
        Altri2 = 0
        ImpFix = 0

        If Not IsDBNull(RigaEmol.Item("stipendio")) Then ImpStip = ImpStip + RigaEmol.Item("stipendio")
        If Not IsDBNull(RigaEmol.Item("AltriCompensi01")) Then ImpFix = ImpFix + RigaEmol.Item("AltriCompensi01")
        If Not IsDBNull(RigaEmol.Item("AltriCompensi02")) Then Altri2 = Altri2 + RigaEmol.Item("AltriCompensi02")
        If Not IsDBNull(RigaEmol.Item("IIS")) Then ImpCont = ImpCont + RigaEmol.Item("IIS")
        If Not IsDBNull(RigaEmol.Item("CompensiAccessori")) Then ImpFunz = ImpFunz + RigaEmol.Item("CompensiAccessori")

        ' Example with Coeff 1: a monthly stipendio of 1500 stores 18000. Each product passes
        ' through Single, so only about seven significant digits survive.
        RigaRiepilogo.Item("stipendio") = Convert.ToSingle(ImpStip * 12) * Coeff
        RigaRiepilogo.Item("Contingenza") = Convert.ToSingle(ImpCont * 12) * Coeff
        RigaRiepilogo.Item("Funzione") = Convert.ToSingle(ImpFunz * 12) * Coeff
        RigaRiepilogo.Item("CompensoOreinpiu") = 0
        RigaRiepilogo.Item("AdPersonam") = Convert.ToSingle(Altri2 * 12) * Coeff

        RigaRiepilogo.Item("ImportoFisso") = Convert.ToSingle(ImpFix * 12) * Coeff
        RigaRiepilogo.Item("Vacanza") = 0
        RigaRiepilogo.Item("Aumento") = 0

        RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("stipendio") + RigaRiepilogo.Item("Contingenza")

        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("Funzione") + RigaRiepilogo.Item("CompensoOreinpiu")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("AdPersonam")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("ImportoFisso") + RigaRiepilogo.Item("Vacanza")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("Aumento") + RigaRiepilogo.Item("ImportoAggiuntivoPensione")

        Return True
    End Function

    ''' <summary>
    ''' Builds monthly TFR figures from the summary, starting at the TFR start row and stopping at
    ''' the end-of-work date. It needs RiepilogoImportiStipendi filled, rows coded 27 and 2, and a
    ''' row dated exactly DataInizioTFR. Any missing piece, or an end date not after the start,
    ''' returns False with a message. Calculation type 1 also returns False, as does type 0 with
    ''' immission up to DataFine2000 and an end before DataFine2010.
    ''' </summary>
    Friend Function CalcolaStipendiMensiliperTFR() As Boolean

        ' Calcola gli stipendi a coeff mensile per il TFR

        On Error GoTo Err_

        Dim DataInizioTFR As Date
        Dim DataCessazione As Date
        Dim DataFinale As Date
        Dim DataNext As Date
        Dim DataCalcolo As Date
        Dim NextStipRow As DataRow
        Dim RigaMeseCorr As DataRow
        Dim RigaInserita As DataRow

        Dim StipendioMensile As Decimal
        Dim ContingenzaMese As Decimal
        Dim TotaleMese As Decimal
        Dim TipoCalcolo As Integer
        Dim RivalsaI As Decimal
        Dim RivalsaS As Decimal
        Dim Rivalsa As Decimal
        Dim TfrNetto As Decimal
        Dim MeseLavoroTFR As Integer
        Dim AnnoLavoroTFR As Integer

        Dim DaStip As Integer
        Dim ContLavTFR As Integer
        Dim AppoCoeff As Integer

        Dim ImpOrarioMensile As Single

        Dim DiffTfrbase As Decimal
        Dim DiffTfrLordo As Decimal
        Dim ImportoPerRivalsa As Decimal

        If (DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0) Then
            MsgBar("Calcolo Stipendi mensili non Fatto per mancanza dati tabela importi", 0)
            Return (False)
        End If

        ' DataCessazione first holds the legal immission date, used only for the type-0 choice
        ' below. It is replaced further on by the date of the code-27 row.
        DataCessazione = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
        TipoCalcolo = VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR
        DataFinale = DateValue(CStr(VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro))

        ContLavTFR = 0

        If TipoCalcolo = 1 Then
            MsgBar("Calcolo fatto con il metodo retributivo e quindi non si calcola il TFR", 0)
            ContLavTFR = 1
            Return (False)

        ElseIf TipoCalcolo = 2 Then     ' TFR
            ' The start dates set in these branches are overwritten from DatiAnagrafe before the
            ' loop. The branches therefore matter only for their messages and early returns.
            DataInizioTFR = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
            ContLavTFR = 2
        ElseIf TipoCalcolo = 0 Then     'Misto
            ' resoconto TFS resoconto TFR
            If DataCessazione > DataFine2000 Then
                DataInizioTFR = DataCessazione
                ContLavTFR = 3
            ElseIf DataCessazione <= DataFine2000 Then
                ' Alternati baso la condizione sulla data
                If DataFinale >= DataFine2010 Then
                    MsgBar("Si Calcola Il TFS e il TFR", 0)
                    DataInizioTFR = DataFine2010.AddDays(1)
                    ContLavTFR = 2
                Else
                    MsgBar("Si Calcola Il TFS e non il TFR", 0)
                    ContLavTFR = 1
                    Return (False)

                End If
            End If

        End If

        Dim IndiceTFR As Integer
        Dim IndiceFINERAPPORTO As Integer
        Dim DateAliquoteTFR As Date
        ' Find with a string key relies on the view converting it to the type of the
        ' CodiceMotivazione column. This re-sort changes the shared DefaultView, which the date
        ' sort below changes again.
        DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "CodiceMotivazione"
        IndiceFINERAPPORTO = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find("27")
        If IndiceFINERAPPORTO < 0 Then
            MsgBar("ERRORE: Non è stata fornita la data di fine lavoro", 0)
            Return False
        End If
        DataCessazione = DsCalcoli.RiepilogoImportiStipendi.DefaultView(IndiceFINERAPPORTO).Item("DataCorrente")

        IndiceTFR = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find("2")
        If IndiceTFR < 0 Then
            MsgBar("ERRORE: Non è stata fornita la data di calcolo stipendio", 0)
            Return False
        End If

        DataCalcolo = DsCalcoli.RiepilogoImportiStipendi.DefaultView(IndiceTFR).Item("DataCorrente")

        DataInizioTFR = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
        ' Find on the date sort needs a row dated exactly DataInizioTFR. CalcolaRiepilogoStipendi
        ' adds marker 45 or 46 only where such a row already exists.
        DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente"
        IndiceTFR = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataInizioTFR)
        If IndiceTFR < 0 Then
            MsgBar("ERRORE: Non è stata fornita la data di inizio TFR", 0)
            Return False
        End If
        DateAliquoteTFR = DsCalcoli.RiepilogoImportiStipendi.DefaultView(IndiceTFR).Item("DataCorrente")

        If DataCessazione <= DateAliquoteTFR Then
            MsgBar("La data di fine rapporto lavoro è precedente alla data di inizio TFR", 0)
            Return False
        End If

        ' The month and year counters start from the date of the TFR start row.
        MeseLavoroTFR = DateAliquoteTFR.Month
        AnnoLavoroTFR = DateAliquoteTFR.Year
        DataInizioTFR = DateAliquoteTFR

        AppoCoeff = 0
        DaStip = 1
        ' DaStip divides amounts by 1936 for months before DataCambioLireEuro and by 1 afterwards.
        ' The inner loop recomputes it for each month.
        If DataInizioTFR < DataCambioLireEuro Then
            DaStip = 1936
        End If
        Do

            ' Rows are read in the date-sorted view, starting from the TFR start row.
            RigaMeseCorr = DsCalcoli.RiepilogoImportiStipendi.DefaultView(IndiceTFR + AppoCoeff).Row
            ' Yearly amounts are scaled by OreFatte/OreContratto, CompensoOreAggiuntive is added
            ' unscaled, and the sum is divided by 12. Example: a stipendio of 24000 at 18 of 36
            ' hours, with nothing else, gives 24000*0.5/12 = 1000 a month. Contingency is scaled
            ' the same way but kept apart.
            ImpOrarioMensile = RigaMeseCorr.Item("OreFatte") / RigaMeseCorr.Item("Orecontratto")
            StipendioMensile = RigaMeseCorr.Item("stipendio") * ImpOrarioMensile
            StipendioMensile = StipendioMensile + (RigaMeseCorr.Item("ImportoFisso") * ImpOrarioMensile)
            StipendioMensile = StipendioMensile + (RigaMeseCorr.Item("Vacanza") * ImpOrarioMensile)
            StipendioMensile = StipendioMensile + (RigaMeseCorr.Item("AdPersonam") * ImpOrarioMensile)
            StipendioMensile = StipendioMensile + (RigaMeseCorr.Item("Aumento") * ImpOrarioMensile)
            StipendioMensile = StipendioMensile + (RigaMeseCorr.Item("CompensoOreAggiuntive"))
            StipendioMensile = StipendioMensile / 12
            ContingenzaMese = (RigaMeseCorr.Item("Contingenza") * ImpOrarioMensile) / 12

            ' Both bases are multiplied by the module-level aliquota and by 7.41/10000. With the
            ' aliquota at 100, as CalcolaIlTfr sets it, a monthly stipendio of 1000 gives a
            ' RivalsaI of 7.41.
            TotaleMese = (StipendioMensile + ContingenzaMese) / DaStip
            RivalsaI = (StipendioMensile / DaStip) * AliquotaStipendioTFR * 7.41 / 10000
            RivalsaS = (ContingenzaMese / DaStip) * AliquotaIISTFR * 7.41 / 10000

            ' Fills a new StipendiMensiliTFR row for each month with the same amounts, until the
            ' month reaches the next summary row's date. Rivalsa is 0.5% of TotaleMese, and
            ' TfrNetto is the two bases minus it. Example: 1000 gives 7.41 - 5 = 2.41.
            Do
                RigaInserita = DsCalcoli.StipendiMensiliTFR.NewRow
                RigaInserita.Item("Mese") = MeseLavoroTFR
                RigaInserita.Item("Anno") = AnnoLavoroTFR
                RigaInserita.Item("stipendio") = StipendioMensile
                RigaInserita.Item("Contingenza") = ContingenzaMese
                RigaInserita.Item("Totale") = TotaleMese
                DiffTfrbase = RivalsaI + RivalsaS
                ImportoPerRivalsa = TotaleMese
                DiffTfrLordo = (RivalsaI + RivalsaS)
                Rivalsa = (ImportoPerRivalsa * 0.5) / 100
                TfrNetto = DiffTfrLordo - Rivalsa

                RigaInserita.Item("TfrBase") = DiffTfrbase
                RigaInserita.Item("AliquotaIIS") = AliquotaIISTFR
                RigaInserita.Item("AliquotaStipendio") = AliquotaStipendioTFR
                RigaInserita.Item("TfrLordo") = DiffTfrLordo
                RigaInserita.Item("Rivalsa") = Rivalsa
                RigaInserita.Item("TfrNetto") = TfrNetto
                ' The month counter runs to 13 before wrapping, so each year gets a thirteenth
                ' entry dated 1 December. Example: starting from November 2010, the dates go 1 Dec
                ' 2010 (month 12), 1 Dec 2010 (month 13), then 1 Jan 2011.
                MeseLavoroTFR = MeseLavoroTFR + 1
                If MeseLavoroTFR > 13 Then
                    MeseLavoroTFR = 1
                    AnnoLavoroTFR = AnnoLavoroTFR + 1
                    DataInizioTFR = DateSerial(AnnoLavoroTFR, MeseLavoroTFR, 1)
                ElseIf MeseLavoroTFR = 13 Then
                    DataInizioTFR = DateSerial(AnnoLavoroTFR, 12, 1)
                Else
                    DataInizioTFR = DateSerial(AnnoLavoroTFR, MeseLavoroTFR, 1)
                End If

                If DataInizioTFR < DataCambioLireEuro Then
                    DaStip = 1936
                Else
                    DaStip = 1
                End If

                ' Reads the summary row after the current one. On the last summary row this index
                ' is past the end of the view and raises into the handler.
                NextStipRow = DsCalcoli.RiepilogoImportiStipendi.DefaultView(IndiceTFR + AppoCoeff + 1).Row
                DataNext = NextStipRow.Item("Datacorrente")

            Loop While DataInizioTFR < DataNext

            ' Advances to the next summary row. The loop ends once the month reached is on or
            ' after the end-of-work date.
            AppoCoeff = AppoCoeff + 1
            If DataInizioTFR >= DataCessazione Then
                Exit Do
            End If
        Loop While DataInizioTFR < DataCessazione

        Return True
' Error 1 resumes silently. Any other error shows a message and the function returns False.
Err_:
        Select Case Err.Number
            Case 1
                Resume Next
        End Select

        MsgBox("Errore # " & Str(Err.Number) & " generato da " & Err.Source _
              & Chr(13) & Err.Description, vbOKOnly, "Errore")
        Return False
    End Function
    ''' <summary>
    ''' Spreads each summary row over the months up to the next summary date and appends the rows to
    ''' ImportiStipendiMensili, which nothing here clears first. A private DataView sorted by date
    ''' is used, so the shared DefaultView sort is left alone. Amounts are divided by 12, and also
    ''' by 1936 for months before DataCambioLireEuro.
    ''' </summary>
    Friend Function CalcolaStipendiMensili() As Boolean

        ' Calcola gli stipendi a coeff mensile utili alla pensione

        On Error GoTo Err_

        Dim DataInizioTFR As Date
        Dim DataNext As Date
        Dim DataMese As Date
        Dim DataCorrenteTH As Date
        Dim DataNextTH As Date
        Dim RigaMeseCorr As DataRowView
        Dim RigaTrovata As Integer
        Dim RigaInserita As DataRow

        Dim NumGiorniMese As Integer
        Dim MeseLavoro As Integer
        Dim AnnoLavoro As Integer
        Dim AStip As Integer
        Dim ContingenzaEffettiva As Single

        Dim ImpOrarioMensile As Single
        Dim ImporToStip As Decimal
        Dim ImporToCont As Decimal
        Dim ImportoAggiuntivi As Decimal

        If (DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0) Then
            MsgBar("Calcolo Stipendi mensili non Fatto per mancanza dati tabela importi", 0)
            Return (False)
        End If

        Dim RigaNextInc As Integer
        RigaNextInc = 0
        Dim dv As New DataView(DsCalcoli.RiepilogoImportiStipendi)
        dv.Sort = "DataCorrente ASC"

        ' First and last summary dates. Months start from the first one, and the outer loop stops
        ' once a span end reaches the last one.
        DataCorrenteTH = dv.Item(RigaNextInc).Item("DataCorrente")
        DataNextTH = dv.Item(dv.Count - 1).Item("DataCorrente")


        MeseLavoro = DataCorrenteTH.Month
        AnnoLavoro = DataCorrenteTH.Year
        DataInizioTFR = DataCorrenteTH
        'aggiunge stipendi mese da fare

        Do

            ' NumGiorniMese and RigaTrovata are reused below to hold the next row's month and
            ' year.
            DataNext = DataInizioTFR
            NumGiorniMese = MeseLavoro
            RigaTrovata = AnnoLavoro
            DataMese = DataInizioTFR
            AStip = 1
            ' A summary row dated exactly DataFine95 is stepped over, so its amounts never produce
            ' months. The following row's amounts cover the months from that point.
            If dv.Item(RigaNextInc).Item("DataCorrente") = DataFine95 Then
                RigaNextInc = RigaNextInc + 1
            End If

            ' A span ends on the first day of the next row's month. For the last row it ends at
            ' the current month, and the inner loop, which tests at its end, still writes that one
            ' month.
            If RigaNextInc < dv.Count - 1 Then
                DataNext = dv.Item(RigaNextInc + 1).Item("Datacorrente")
                NumGiorniMese = Month(DataNext)
                RigaTrovata = Year(DataNext)
                DataInizioTFR = DateSerial(RigaTrovata, NumGiorniMese, 1)
            Else : DataInizioTFR = DataMese
            End If

            Do

                ImporToStip = 0
                ImporToCont = 0
                ImportoAggiuntivi = 0

                ' Calcola gli stipendi
                If DataMese < DataCambioLireEuro Then
                    ' AStip is set back to 1 only at the start of each span. Once a month before
                    ' DataCambioLireEuro is met, the rest of that span keeps the 1936 divisor.
                    AStip = 1936
                End If
                RigaInserita = DsCalcoli.ImportiStipendiMensili.NewRow
                RigaMeseCorr = dv.Item(RigaNextInc)
                RigaInserita.Item("CodiceDipende") = VbAvvioPensione.CodiceDipende

                RigaInserita.Item("Anno") = AnnoLavoro
                RigaInserita.Item("Mese") = MeseLavoro

                ' Divisor that turns yearly amounts into monthly ones: 1/12 after the changeover,
                ' e.g. 24000 gives 2000, and 1/(12*1936) before it.
                ContingenzaEffettiva = 1 / (12 * AStip)

                ImporToStip = RigaMeseCorr.Item("stipendio")
                ImporToStip = ImporToStip + RigaMeseCorr.Item("ImportoFisso")

                If Not IsDBNull(RigaMeseCorr.Item("Vacanza")) Then ImporToStip = ImporToStip + RigaMeseCorr.Item("Vacanza")

                ' Before DataFine95 the Funzione amount counts in the stipendio. From that date on
                ' it counts in Aggiuntivi.
                If DataMese < DataFine95 Then
                    ImporToStip = ImporToStip + RigaMeseCorr.Item("Funzione")
                Else : ImportoAggiuntivi = ImportoAggiuntivi + RigaMeseCorr.Item("Funzione")
                End If

                ImporToStip = ImporToStip + RigaMeseCorr.Item("Adpersonam")
                ImporToStip = ImporToStip + RigaMeseCorr.Item("Aumento")

                ' The stored stipendio adds CompensoOreinPiu to the base, while stipendiobase
                ' leaves it out.
                ImporToCont = ImporToStip + RigaMeseCorr.Item("CompensoOreinPiu")

                RigaInserita.Item("OrarioMansione") = RigaMeseCorr.Item("OreContratto")
                RigaInserita.Item("OreFatte") = RigaMeseCorr.Item("OreFatte")
                ImpOrarioMensile = CSng(RigaMeseCorr.Item("RapportoOre"))
                RigaInserita.Item("Rapportoore") = ImpOrarioMensile
                RigaInserita.Item("stipendio") = (ImporToCont * ContingenzaEffettiva)
                RigaInserita.Item("stipendiobase") = ImporToStip * ContingenzaEffettiva

                RigaInserita.Item("Contingenza") = RigaMeseCorr.Item("Contingenza") * ContingenzaEffettiva
                ' ContingenzaEffettiva is at most 1/12 here, so the first branch is the one taken.
                ' The effective contingency is therefore scaled by the row's RapportoOre.
                If ContingenzaEffettiva < 1 Then
                    RigaInserita.Item("Contingenzaeffettiva") = RigaMeseCorr.Item("Contingenza") * ContingenzaEffettiva * ImpOrarioMensile
                Else : RigaInserita.Item("ContingenzaEffettiva") = RigaMeseCorr.Item("Contingenza") * ContingenzaEffettiva
                End If
                If Not IsDBNull(RigaMeseCorr.Item("CompensoOreAggiuntive")) Then
                    ImportoAggiuntivi = ImportoAggiuntivi + RigaMeseCorr.Item("CompensoOreAggiuntive")
                End If
                ' For month 13 after DataFine95, Funzione is taken back out, so that entry's
                ' Aggiuntivi holds only the extra-hours compensation. Example: Funzione 3000 and
                ' extra hours 600, after the changeover, give (3600 - 3000)/12 = 50.
                If MeseLavoro = 13 And DataMese > DataFine95 Then
                    RigaInserita.Item("Aggiuntivi") = (ImportoAggiuntivi - RigaMeseCorr.Item("Funzione")) * ContingenzaEffettiva
                Else : RigaInserita.Item("Aggiuntivi") = ImportoAggiuntivi * ContingenzaEffettiva
                End If
                DsCalcoli.ImportiStipendiMensili.Rows.Add(RigaInserita)

                ' Same 13-month counter as the TFR routine: month 13 is dated 1 December, and the
                ' month after it is January of the next year.
                MeseLavoro = MeseLavoro + 1
                If MeseLavoro = 13 Then
                    DataMese = DateSerial(AnnoLavoro, 12, 1)
                ElseIf MeseLavoro > 13 Then
                    MeseLavoro = 1
                    AnnoLavoro = AnnoLavoro + 1
                    DataMese = DateSerial(AnnoLavoro, MeseLavoro, 1)
                Else : DataMese = DateSerial(AnnoLavoro, MeseLavoro, 1)
                End If

            Loop While DataMese < DataInizioTFR

            ' Ends when the span reaches the last summary date.
            If DataInizioTFR >= DataNextTH Then
                Exit Do
            End If
            RigaNextInc = RigaNextInc + 1
        Loop While RigaNextInc < dv.Count - 1

        Return True
' Error 1 resumes silently. Any other error is shown and execution continues at the next
' statement, so the function can still end with True.
Err_:
        Select Case Err.Number
            Case 1
                Resume Next
        End Select

        ShowError()
        Resume Next
    End Function
    ''' <summary>
    ''' Prepares one row per month in ImpStipMensPreruolo, then lets ValutaStipendiPreruolo fill the
    ''' amounts for each service period. Rows run from 1 Jan 1992 up to, but not including, the
    ''' later of the first service start and the month before immission. Example: immission on 15
    ''' Mar 2000 with no services gives rows for Jan 1992 through Jan 2000. Immission before 1992
    ''' returns True with the table empty, and an uncaught exception shows a message and returns
    ''' False.
    ''' </summary>
    Friend Function CalcolaStipendiMensiliPreruolo() As Boolean

        ' Calcola gli stipendi mensili del periodo pre ruolo
        Try
            DsRiepilogoStipendi.ImpStipMensPreruolo.Clear()

            If VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica < DateSerial(1992, 1, 1) Then
                MsgBar("Stipendi Preruolo Non calcolati, data immissione in ruolo precedenti al inizio 92", 0)
                Return (True)
            End If

            Dim NumDipe As String

            Dim DataInizioTFR As Date
            Dim DataInizioPrimoPrerulo As Date
            Dim DataFinale As Date

            Dim DataInizioPreruolo As Date

            NumDipe = VbAvvioPensione.DatiAnagrafe.CodiceDipende

            ' A private view over ServiziPreRuolo, so this filter and sort do not touch the
            ' table's DefaultView.
            Dim DsServiziPreruolo As New DataView(VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo"))
            Dim Stringa As String
            ' Services of type LE29 are excluded, and quotes in the employee code are doubled so
            ' the filter expression stays valid.
            Stringa = "codicelavoratore = '" & NumDipe.Replace("'", "''") & "' and CodiceTipopreruolo not like 'LE29'"
            DsServiziPreruolo.RowFilter = Stringa

            DataInizioTFR = DateSerial(1992, 1, 1)
            DataInizioPrimoPrerulo = DataInizioTFR
            ' DateSerial accepts month 0 and rolls it back, so a January immission gives 1
            ' December of the previous year.
            DataInizioPreruolo = DateSerial(VbAvvioPensione.DatiAnagrafe.C_Carriera.D_DataImmissioneGiuridica.Year, VbAvvioPensione.DatiAnagrafe.C_Carriera.D_DataImmissioneGiuridica.Month - 1, 1)


            If DsServiziPreruolo.Count > 0 Then
                MsgBar("Servizi non di ruolo trovati", 0)

                DsServiziPreruolo.Sort = "DataInizio ASC"
                DataInizioPrimoPrerulo = DsServiziPreruolo.Item(0).Item("DataInizio")
            Else : MsgBar("Servizi non di ruolo non trovati", 0)

            End If
            'Inizio Registrazione pre ruolo
            Dim Rownuova As DataRow
            ' Both loops advance the same date, so each month appears once. The first stops at the
            ' first service start, and the second continues to the month before immission when
            ' that is later.
            Do While DataInizioTFR < DataInizioPrimoPrerulo
                Try
                    Rownuova = DsRiepilogoStipendi.ImpStipMensPreruolo.NewRow
                    Rownuova.Item("CodiceDipende") = NumDipe
                    Rownuova.Item("Anno") = DataInizioTFR.Year
                    Rownuova.Item("Mese") = DataInizioTFR.Month

                    ' Each row carries only employee, year and month. ValutaStipendiPreruolo later
                    ' writes amounts into these existing rows.
                    DsRiepilogoStipendi.ImpStipMensPreruolo.Rows.Add(Rownuova)
                Catch ex As Exception
                    MostraErrore(ex, "Crea Tabella Stiendi", "")
                End Try
                DataInizioTFR = DataInizioTFR.AddMonths(1)
            Loop

            Dim Rownuovab As DataRow
            Do While DataInizioTFR < DataInizioPreruolo
                Try
                    Rownuovab = DsRiepilogoStipendi.ImpStipMensPreruolo.NewRow
                    Rownuovab.Item("CodiceDipende") = NumDipe
                    Rownuovab.Item("Anno") = DataInizioTFR.Year
                    Rownuovab.Item("Mese") = DataInizioTFR.Month

                    DsRiepilogoStipendi.ImpStipMensPreruolo.Rows.Add(Rownuovab)
                Catch ex As Exception
                    MostraErrore(ex, "Crea Tabella Stiendi", "")
                End Try
                DataInizioTFR = DataInizioTFR.AddMonths(1)
            Loop
            If DsServiziPreruolo.Count > 0 Then
                ' Each service is evaluated with its own dates, mansione and hours. Where services
                ' share a month, the accumulating columns add up.
                For Each Rowp As DataRowView In DsServiziPreruolo
                    DataInizioPreruolo = Rowp.Item("DataInizio")
                    DataFinale = Rowp.Item("DataFine")
                    Dim Codicemansione As Integer
                    Dim OreMans As Integer
                    Dim OreFatte As Integer
                    Dim RapportoOre As Single
                    Codicemansione = Rowp.Item("CodiceMansione")
                    OreMans = Rowp.Item("Oremansione")
                    OreFatte = Rowp.Item("OrarioSvolto")
                    RapportoOre = OreFatte / OreMans
                    ValutaStipendiPreruolo(DataInizioPreruolo, DataFinale, OreFatte, OreMans, Codicemansione)

                Next
            Else
                ' Without services, the figurative preruolo start is passed as DataInizio and the
                ' immission date as DataFine. The immission hours serve as both worked and
                ' contract hours.
                DataFinale = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo
                DataInizioPreruolo = VbAvvioPensione.DatiAnagrafe.D_DataImmissioneGiuridica
                Dim Codicemansione As Integer
                Dim OreMans As Integer
                Dim OreFatte As Integer
                Dim RapportoOre As Single
                Codicemansione = VbAvvioPensione.DatiAnagrafe(True)
                OreMans = VbAvvioPensione.DatiAnagrafe.OreMansioneImmissione
                OreFatte = VbAvvioPensione.DatiAnagrafe.OreMansioneImmissione
                RapportoOre = OreFatte / OreMans
                ValutaStipendiPreruolo(DataFinale, DataInizioPreruolo, OreFatte, OreMans, Codicemansione)

            End If

            Return (True)
        Catch ex As Exception
            MostraErrore(ex, "Calcola Stipendi Mensili Preruolo", "")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Walks month by month from DataInizio's month through DataFine's month, computing yearly
    ''' amounts from the tables with class and position 0. Each month is written into its matching
    ''' ImpStipMensPreruolo row. stipendio and Contingenza are overwritten, while VacaAumenti,
    ''' Aggiuntivi and the effective columns accumulate. An IndexOutOfRangeException ends the walk
    ''' quietly and still returns True; any other exception shows a message and returns False.
    ''' </summary>
    Private Function ValutaStipendiPreruolo(ByVal DataInizio As Date, ByVal DataFine As Date, ByVal OreSvolte As Integer, ByVal Oremansione As Integer, ByVal CodiceMansione As Integer) As Boolean
        ' Accetta un arco di date, da, a, quante ore fatte e quante dovute
        ' Rapporta lo stipendio al periodo di lavoro effettivo
        '
        Dim ImpStipendio As Decimal
        Dim Vacanza As Decimal
        Dim Contingenza As Decimal
        Dim ImportoFisso As Decimal
        Dim ImportoOreAggiuntive As Decimal
        Dim AppoMese As Date
        Dim AppoMeseS As Integer
        Dim MeseLavoro As Integer
        Dim AnnoLavoro As Integer
        Dim NumOrediff As Integer
        Dim CompensoAggiuntivi As Decimal
        Dim NumGiorniLavorativi As Integer
        Dim ContingenzaMaternita As Integer
        Dim AnnoClasse As Integer
        Dim PosizioneClasse As Integer
        Dim Coeff As Single
        Dim RowLavoro As String

        Try

            MeseLavoro = DataInizio.Month
            AnnoLavoro = DataInizio.Year
            AppoMese = DateSerial(AnnoLavoro, MeseLavoro, 1)
            ' Only hours above the contract count as extra, and fewer hours give 0. Example: 40
            ' hours worked on a 36-hour post with a stipendio of 24000 gives 24000*4/36, about
            ' 2666.67.
            NumOrediff = OreSvolte - Oremansione
            If NumOrediff < 0 Then NumOrediff = 0

            AppoMeseS = 0
            AnnoClasse = 0
            PosizioneClasse = 0
            AppoMese = AppoMese
            ContingenzaMaternita = 0
            Do
                Coeff = 1
                MeseLavoro = AppoMese.Month
                AnnoLavoro = AppoMese.Year
                RowLavoro = ""
                ' Months before DataCambioLireEuro scale every amount by 0.0005164569. Later
                ' months use 1.
                If AppoMese < DataCambioLireEuro Then
                    Coeff = 0.0005164569
                End If

                ImpStipendio = ImpStipendi(0, CodiceMansione, AppoMese)
                ImpStipendio = ImpStipendio + ImpAumentiStip(AppoMese, CodiceMansione, CByte(AppoMeseS), 1)

                Contingenza = ImpContingenza(CodiceMansione, AppoMese, ContingenzaMaternita)

                CompensoAggiuntivi = ImpCompAggiuntivo(AppoMese, AnnoClasse, CodiceMansione, PosizioneClasse) * 12

                ImportoFisso = ImportiFissi(CodiceMansione, AppoMese)
                Vacanza = VacanzAumento(AppoMese, AnnoClasse, CodiceMansione, RowLavoro)

                ' From 1 Jul 2003 the contingency is taken off the stipendio, as in the summary
                ' step.
                If AppoMese >= DateSerial(2003, 7, 1) Then ImpStipendio = ImpStipendio - Contingenza

                ImportoOreAggiuntive = (ImpStipendio * NumOrediff) / Oremansione

                Dim SqlLavoro As String

                SqlLavoro = "Anno = " & AnnoLavoro & " and mese >= " & MeseLavoro & ""
                Dim CollIns() As DataRow
                ' The first row of this year at or after this month is taken. Rows were created in
                ' month order, so this is the current month's row when it exists. When no row
                ' matches, the month is skipped and the next one is evaluated.
                CollIns = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo.Select(SqlLavoro)

                ' Days worked in the month, on a 30-day basis. The start month counts 30 minus the
                ' start day plus 1, and the end month counts the end day. A month holding both
                ' counts the day difference plus 1, and every count is capped at 30. Example: 10
                ' Mar to 20 May gives 21, 30 and 20 days, and 5 to 14 Mar gives 10.
                NumGiorniLavorativi = 30

                If MeseLavoro = DataInizio.Month And AnnoLavoro = DataInizio.Year And MeseLavoro = DataFine.Month And AnnoLavoro = DataFine.Year Then
                    NumGiorniLavorativi = DateDiff(DateInterval.Day, DataInizio, DataFine)
                    NumGiorniLavorativi = NumGiorniLavorativi + 1
                ElseIf MeseLavoro = DataInizio.Month And AnnoLavoro = DataInizio.Year Then
                    NumGiorniLavorativi = 30 - DataInizio.Day + 1
                ElseIf MeseLavoro = DataFine.Month And AnnoLavoro = DataFine.Year Then
                    NumGiorniLavorativi = DataFine.Day
                End If
                If NumGiorniLavorativi > 30 Then NumGiorniLavorativi = 30

                ' A month with no matching row is skipped. GiorniLavoro is written only while it
                ' is still 0, so a second service in the same month keeps the first service's
                ' days.
                If CollIns.Length > 0 Then
                With CollIns(0)
                    .Item("stipendio") = Math.Round((Convert.ToSingle(ImpStipendio) * Coeff) / 12, 2)
                    .Item("Contingenza") = Math.Round((Convert.ToSingle(Contingenza) * Coeff) / 12, 2)
                    .Item("VacaAumenti") += Math.Round((Convert.ToSingle(Vacanza) * Coeff) / 12, 2)
                    .Item("Aggiuntivi") += Math.Round((Convert.ToSingle(ImportoOreAggiuntive + CompensoAggiuntivi) * Coeff) / 12, 2)

                    If .Item("GiorniLavoro") = 0 Then .Item("GiorniLavoro") = NumGiorniLavorativi

                    ' Effective amounts are prorated by days over 360, so a full 30-day month
                    ' gives one twelfth. Example: 24000 with Coeff 1 over 15 days gives
                    ' 24000*15/360 = 1000.
                    .Item("stipendioEffettivo") += Math.Round((Convert.ToSingle(ImpStipendio) * Coeff * NumGiorniLavorativi) / 360, 2)
                    .Item("ContingenzaEffettiva") += Math.Round((Convert.ToSingle(Contingenza) * Coeff * NumGiorniLavorativi) / 360, 2)
                    .Item("VacaAumentiEffettivi") += Math.Round((Convert.ToSingle(Vacanza) * Coeff * NumGiorniLavorativi) / 360, 2)
                    .Item("CompensiAggiuntiviEffettivi") += Math.Round((Convert.ToSingle(ImportoOreAggiuntive + CompensoAggiuntivi) * Coeff * NumGiorniLavorativi) / 360, 2)

                End With
                End If
                AppoMese = AppoMese.AddMonths(1)
                ' Stops once the next month is past DataFine's month. The body has already run
                ' once, even when DataFine comes before DataInizio.
                If (AppoMese.Month > DataFine.Month And AppoMese.Year = DataFine.Year) Or AppoMese.Year > DataFine.Year Then
                    Exit Do
                End If
            Loop

        Catch ex As System.IndexOutOfRangeException

        Catch ex As Exception
            MostraErrore(ex, "Valuta Stpendi Mensili Preruolo", "")
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Fills ImportiStipendiMensili from the monthly archive instead of the summary. Each archive
    ''' record is repeated for every month up to the next record's month, and the first record also
    ''' covers the months back to January of its year. When the last record is before the pension
    ''' date, its amounts are then repeated monthly up to that date. Archive amounts are already
    ''' monthly, so unlike CalcolaStipendiMensili nothing is divided by 12.
    ''' </summary>
    Friend Function CalcolaStipendiMensiliDaEmolumenti() As Boolean

        ' Calcola gli stipendi a coeff mensile utili alla pensione

        On Error GoTo Err_

        Dim AnnoDaEmolumenti As Integer
        Dim MeseDaEmolumenti As Integer

        Dim DataInizioTFR As Date
        Dim DataNext As Date
        Dim DataMese As Date
        Dim DataCorrenteTH As Date
        Dim DataInizioUsoEmolumenti As Date
        Dim RigaMeseCorr As DataRowView
        Dim RigaInserita As DataRow

        Dim MeseLavoro As Integer
        Dim AnnoLavoro As Integer
        Dim AStip As Integer
        Dim ContingenzaEffettiva As Single

        Dim ImporToStip As Decimal
        Dim ImporToCont As Decimal
        Dim ImportoAggiuntivi As Decimal
        Dim RigaNextInc As Integer
        Dim RigaNextIncr As Integer

        Dim SelEmoluemnti As New DataView(VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali"))
        Dim DatiMesi As New DataView(VbAvvioPensione.DsArcPensDip.Tables("DatiMesi"))
        SelEmoluemnti.RowFilter = "Codicelavoratore = '" & VbAvvioPensione.DatiAnagrafe.CodiceDipende.Replace("'", "''") & "'"
        ' Sorted by year, then month, so consecutive records mark the spans. Quotes in the
        ' employee code are doubled in the filter above.
        SelEmoluemnti.Sort = "Codicelavoratore, Anno, numeroMese ASC"

        If (SelEmoluemnti.Count = 0) Then
            MsgBar("Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi", 0)
            Return (False)
        End If

        RigaNextInc = 0
        ' RigaNextIncr indexes the last record. The local DataInizioUsoEmolumenti becomes that
        ' record's month, not the DatiAnagrafe value of the same name.
        RigaNextIncr = SelEmoluemnti.Count - 1
        AnnoDaEmolumenti = SelEmoluemnti.Item(RigaNextIncr).Item("Anno")
        MeseDaEmolumenti = SelEmoluemnti.Item(RigaNextIncr).Item("NumeroMese")
        DataInizioUsoEmolumenti = DateSerial(AnnoDaEmolumenti, MeseDaEmolumenti, 1)
        MeseLavoro = SelEmoluemnti.Item(RigaNextInc).Item("NumeroMese")
        AnnoLavoro = SelEmoluemnti.Item(RigaNextInc).Item("Anno")
        'aggiunge stipendi mese da fare
        DataCorrenteTH = DateSerial(AnnoLavoro, 1, 1)
        ' Month rows start from 1 January of the first record's year, whatever that record's own
        ' month is.
        DataInizioTFR = DataCorrenteTH
        Dim AppoCodicelav As Integer
        Dim Codicetmp As Integer
        Do
            DataNext = DataInizioTFR
            DataMese = DataInizioTFR
            AStip = 1

            ' The first span runs from January up to the month of the second record, using the
            ' first record's amounts. A lone record fills only its own month.
            If RigaNextInc = 0 And RigaNextIncr > 0 Then
                ' Example: records for March and June 2015 make the first span write January
                ' through May with March's amounts. The next span writes June onward with June's
                ' amounts, up to the following record.
                MeseLavoro = 1
                Codicetmp = SelEmoluemnti.Item(RigaNextInc + 1).Item("NumeroMese")
                AppoCodicelav = SelEmoluemnti.Item(RigaNextInc + 1).Item("Anno")
                DataNext = DateSerial(AppoCodicelav, MeseLavoro, 1)
                DataInizioTFR = DateSerial(AppoCodicelav, Codicetmp, 1)
            Else
                If RigaNextInc < SelEmoluemnti.Count - 1 Then

                    Codicetmp = SelEmoluemnti.Item(RigaNextInc + 1).Item("NumeroMese")
                    AppoCodicelav = SelEmoluemnti.Item(RigaNextInc + 1).Item("Anno")
                    DataNext = DateSerial(AppoCodicelav, Codicetmp, 1)
                    DataInizioTFR = DateSerial(AppoCodicelav, Codicetmp, 1)
                Else : DataInizioTFR = DataMese
                End If
            End If

            Do

                ImporToStip = 0
                ImporToCont = 0
                ImportoAggiuntivi = 0

                ' Calcola gli stipendi
                If DataMese < DataCambioLireEuro Then
                    ' As in CalcolaStipendiMensili, AStip resets to 1 only once per span, so the
                    ' 1936 divisor lasts for the rest of a span once it is reached.
                    AStip = 1936
                End If

                RigaInserita = DsCalcoli.ImportiStipendiMensili.NewRow
                RigaMeseCorr = SelEmoluemnti.Item(RigaNextInc)
                RigaInserita.Item("CodiceDipende") = VbAvvioPensione.CodiceDipende

                RigaInserita.Item("Anno") = AnnoLavoro
                RigaInserita.Item("Mese") = MeseLavoro

                ContingenzaEffettiva = 1 / AStip
                If Not IsDBNull(RigaMeseCorr.Item("stipendio")) Then
                    ImporToStip = ImporToStip + RigaMeseCorr.Item("stipendio")
                End If
                If Not IsDBNull(RigaMeseCorr.Item("AltriCompensi01")) Then
                    ImporToStip = ImporToStip + RigaMeseCorr.Item("AltriCompensi01")
                End If

                If Not IsDBNull(RigaMeseCorr.Item("AltriCompensi02")) Then
                    ImporToStip = ImporToStip + RigaMeseCorr.Item("AltriCompensi02")
                End If

                If Not IsDBNull(RigaMeseCorr.Item("IIS")) Then
                    ImporToCont = ImporToCont + RigaMeseCorr.Item("IIS")
                End If

                ' Both stipendio columns hold stipendio plus AltriCompensi01 and AltriCompensi02.
                ' IIS goes to Contingenza, and CompensiAccessori goes to Aggiuntivi.
                RigaInserita.Item("stipendioBase") = Convert.ToSingle(ImporToStip) * ContingenzaEffettiva
                RigaInserita.Item("stipendio") = Convert.ToSingle(ImporToStip) * ContingenzaEffettiva
                RigaInserita.Item("Contingenza") = Convert.ToSingle(ImporToCont) * ContingenzaEffettiva


                If Not IsDBNull(RigaMeseCorr.Item("CompensiAccessori")) Then
                    ImportoAggiuntivi = ImportoAggiuntivi + RigaMeseCorr.Item("CompensiAccessori")
                End If

                ' Month-13 entries after DataFine95 get no Aggiuntivi.
                If MeseLavoro = 13 And DataMese > DataFine95 Then
                    RigaInserita.Item("Aggiuntivi") = 0
                Else : RigaInserita.Item("Aggiuntivi") = Convert.ToSingle(ImportoAggiuntivi) * ContingenzaEffettiva
                End If

                DsCalcoli.ImportiStipendiMensili.Rows.Add(RigaInserita)

                MeseLavoro = MeseLavoro + 1
                If MeseLavoro = 13 Then
                    DataMese = DateSerial(AnnoLavoro, 12, 1)
                ElseIf MeseLavoro > 13 Then
                    MeseLavoro = 1
                    AnnoLavoro = AnnoLavoro + 1
                    DataMese = DateSerial(AnnoLavoro, MeseLavoro, 1)
                Else : DataMese = DateSerial(AnnoLavoro, MeseLavoro, 1)
                End If

            Loop While DataMese < DataInizioTFR

            ' Every record, the last included, starts one span, and the last one's span is a
            ' single month.
            RigaNextInc = RigaNextInc + 1
        Loop While RigaNextInc < SelEmoluemnti.Count

        ' Nothing is projected when the last record's month is on or after the pension date.
        If DataInizioUsoEmolumenti >= VbAvvioPensione.DatiAnagrafe.DataPensione Then
            Return True
        End If

        Dim StipendioIstat As Decimal

        Dim IISistat As Decimal
        Dim StipAggistat As Decimal

        With SelEmoluemnti.Item(RigaNextIncr)
            ' Projection starts at the month after the last record, which after a December record
            ' is month 13 of the same year. Example: a last record of Dec 2019 gives month 13 of
            ' 2019, then month 1 of 2020, and so on while each month's first day is not after the
            ' pension date. Amounts are those of the last record, with no 1936 divisor, and
            ' month-13 entries get no Aggiuntivi.
            MeseLavoro = MeseDaEmolumenti + 1

            AnnoLavoro = AnnoDaEmolumenti

            StipendioIstat = 0
            IISistat = 0
            StipAggistat = 0
            If Not IsDBNull(.Item("stipendio")) Then StipendioIstat = StipendioIstat + .Item("stipendio")
            If Not IsDBNull(.Item("AltriCompensi01")) Then StipendioIstat = StipendioIstat + .Item("AltriCompensi01")
            If Not IsDBNull(.Item("AltriCompensi02")) Then StipendioIstat = StipendioIstat + .Item("AltriCompensi02")
            If Not IsDBNull(.Item("IIS")) Then IISistat = IISistat + .Item("IIS")
            If Not IsDBNull(.Item("CompensiAccessori")) Then StipAggistat = StipAggistat + .Item("CompensiAccessori")

            Do


                RigaInserita = DsCalcoli.ImportiStipendiMensili.NewRow
                RigaInserita.Item("CodiceDipende") = VbAvvioPensione.CodiceDipende

                RigaInserita.Item("Anno") = AnnoLavoro
                RigaInserita.Item("Mese") = MeseLavoro

                ContingenzaEffettiva = 1

                RigaInserita.Item("StipendioBase") = Convert.ToSingle(StipendioIstat) * ContingenzaEffettiva
                RigaInserita.Item("stipendio") = Convert.ToSingle(StipendioIstat) * ContingenzaEffettiva
                RigaInserita.Item("Contingenza") = Convert.ToSingle(IISistat) * ContingenzaEffettiva


                If MeseLavoro = 13 Then
                    RigaInserita.Item("Aggiuntivi") = 0
                Else : RigaInserita.Item("Aggiuntivi") = Convert.ToSingle(StipAggistat) * ContingenzaEffettiva
                End If

                DsCalcoli.ImportiStipendiMensili.Rows.Add(RigaInserita)

                MeseLavoro = MeseLavoro + 1
                If MeseLavoro = 13 Then
                    DataNext = DateSerial(AnnoLavoro, 12, 1)
                ElseIf MeseLavoro > 13 Then
                    MeseLavoro = 1
                    AnnoLavoro = AnnoLavoro + 1
                    DataNext = DateSerial(AnnoLavoro, MeseLavoro, 1)
                Else : DataNext = DateSerial(AnnoLavoro, MeseLavoro, 1)
                End If

            Loop While DataNext <= VbAvvioPensione.DatiAnagrafe.DataPensione


        End With

        Return True
' Same handling as CalcolaStipendiMensili: error 1 resumes silently, and other errors are shown
' before execution continues at the next statement.
Err_:
        Select Case Err.Number
            Case 1
                Resume Next
        End Select
        ShowError()

        Resume Next
    End Function

    ''' <summary>
    ''' Turns the monthly salary rows into monthly TFR shares in StipendiMensiliTFR, then
    ''' accumulates them year by year with interest into CalcoloTFR. The totals go on a single TFR
    ''' row. It needs ImportiStipendiMensili filled and dates in order: start before end, work start
    ''' not after the TFR start, and a start year of 1970 or later. Otherwise it returns False with
    ''' a message. For type 0 with work starting after the TFR start, it returns True at once and
    ''' leaves TFR empty.
    ''' </summary>
    Friend Function CalcolaIlTfr() As Boolean

        DsResoconti.TFR.Clear()

        Dim NumDipe As String
        Dim TipoAliquota As Integer

        Dim DataInizioTFR As Date
        Dim DataCessazione As Date
        Dim DataInizioLavoro As Date
        Dim Stringa As String

        Dim DataFinale As Date

        Dim Tasso As Single
        Dim RigaCalcolo As DataRow
        Dim ImporBase As Decimal
        Dim TfrBase As Decimal
        Dim TfrFinale As Decimal
        Dim TotAnno As Decimal
        Dim ImpNetto As Decimal
        Dim Rivalsa As Decimal
        Dim Rivalsadiff As Decimal
        Dim StipNetto As Decimal
        Dim RivalsaMese As Decimal
        Dim TfrNetto As Decimal
        Dim AliquotaENASPI As Single

        NumDipe = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        TipoAliquota = VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR

        AliquotaENASPI = 1936.27

        DataInizioTFR = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
        DataCessazione = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
        DataInizioLavoro = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica

        If TipoAliquota = 0 And DataInizioLavoro > DataInizioTFR Then
            ' Calcola tfs fino alla data di inizio del TFR.
            Return True
        ElseIf DsCalcoli.ImportiStipendiMensili.Rows.Count = 0 Then
            MsgBar("ERRORE:  mancano stipendi mensili calcolo TFR non effettuato", 0)
            Return False
        ElseIf DataInizioTFR >= DataCessazione Then
            MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
            Return False
        ElseIf DataInizioLavoro > DataInizioTFR Then
            MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
            Return False
        ElseIf DataInizioTFR.Year < 1970 Then
            MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
            Return False
        End If

        ' The single TFR row is added now so the totals at the end have a row to write into.
        RigaCalcolo = DsResoconti.TFR.NewRow
        DsResoconti.TFR.Rows.Add(RigaCalcolo)

        Dim Anno As Integer
        Dim DataTFRinizio As Date
        Dim DataTFRFine As Date
        Dim ImportoCON As Decimal
        Dim ComAnnF As Decimal
        Dim aliquotalordaI As Integer
        Dim TfrLordo As Decimal
        Dim ImportoIIS As Decimal
        Dim NewFTR As DataRow
        Dim Riddet As Decimal

        ' These module-level aliquotas are also read by CalcolaStipendiMensiliperTFR, and this
        ' step sets both to 100.
        aliquotalordaI = 100
        AliquotaStipendioTFR = 100
        AliquotaIISTFR = 100

        ' Monthly share: stipendio plus Aggiuntivi plus Contingenza, all times 7.41% (aliquota 100
        ' times 7.41/10000), minus a rivalsa of 0.5% of the same total. Example: a month totalling
        ' 2000 gives TfrBase 148.2, Rivalsa 10 and TfrNetto 138.2. Month-13 rows count like any
        ' other month, and rows are appended to StipendiMensiliTFR without clearing it.
        For Each Row As Object In DsCalcoli.ImportiStipendiMensili.Rows
            ComAnnF = Row("Stipendio")
            ImportoCON = Row("Contingenza")
            ImportoIIS = Row("Aggiuntivi")
            TfrLordo = ComAnnF + ImportoIIS + ImportoCON
            ImpNetto = ComAnnF + ImportoIIS
            Rivalsa = (ImpNetto * AliquotaStipendioTFR * 7.41 / 10000)
            Rivalsadiff = (ImportoCON * AliquotaIISTFR * 7.41 / 10000)
            TfrBase = Rivalsa + Rivalsadiff
            TfrFinale = Rivalsa + Rivalsadiff
            Riddet = 0
            StipNetto = TfrLordo - Riddet
            RivalsaMese = (StipNetto * 0.5) / 100
            TfrNetto = TfrBase - RivalsaMese

            NewFTR = DsCalcoli.StipendiMensiliTFR.NewRow
            NewFTR.Item("Anno") = Row("Anno")
            NewFTR.Item("Mese") = Row("Mese")
            NewFTR.Item("Stipendio") = ImpNetto
            NewFTR.Item("Contingenza") = ImportoCON
            NewFTR.Item("Totale") = TfrLordo
            NewFTR.Item("ContingeDetratta") = Riddet
            NewFTR.Item("StipendioNetto") = StipNetto
            NewFTR.Item("TfrBase") = TfrBase
            NewFTR.Item("AliquotaIIS") = AliquotaIISTFR
            NewFTR.Item("AliquotaStipendio") = AliquotaStipendioTFR
            NewFTR.Item("Rivalsa") = RivalsaMese
            NewFTR.Item("TfrNetto") = TfrNetto

            DsCalcoli.StipendiMensiliTFR.Rows.Add(NewFTR)
        Next


        Dim AppoTFS As Decimal

        ImporBase = 0
        AppoTFS = 0

        ' A missing TFS row makes this lookup raise. The catch then adds an empty TFS row and
        ' leaves ImporBase at 0.
        Try
            ImporBase = DsResoconti.TFS.Rows.Item(0).Item("BuonuscitaLorda")
        Catch
            Dim Newtfs As DataRow
            Newtfs = DsResoconti.TFS.NewRow
            DsResoconti.TFS.Rows.Add(Newtfs)
            MsgBar("Importo Buonuscita non presente", 0)

        End Try


        ' Starting balance: the TFS gross amount only for type 1. Type 0 and any other type start
        ' from 0.
        If TipoAliquota = 0 Then
            AppoTFS = 0
        ElseIf TipoAliquota = 1 Then
            AppoTFS = ImporBase
        End If

        DataTFRinizio = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
        ImporBase = AppoTFS
        ' One CalcoloTFR row per calendar year, from the TFR start year to the cessation year. The
        ' first year takes months from the start month on, and the last year takes months up to
        ' the cessation month. Example: July 2010 to March 2012 gives mese >= 7 for 2010, every
        ' month including 13 for 2011, and mese <= 3 for 2012.
        For Anno = DataTFRinizio.Year To DataCessazione.Year

            DataTFRFine = DateSerial(Anno, 1, 1)
            DataFinale = DateSerial(Anno, 12, 31)
            Stringa = "Anno = " & Anno & ""

            ' When the start and the cessation fall in the same year, the first branch also sets
            ' the upper month.
            If Anno = DataTFRinizio.Year Then
                DataTFRFine = DataTFRinizio
                Stringa = "Anno = " & Anno & " and mese >= " & DataTFRFine.Month & ""
                If Anno = DataCessazione.Year Then
                    DataFinale = DataCessazione
                    Stringa = Stringa & "  and Mese <= " & DataFinale.Month & ""
                End If
            ElseIf Anno = DataCessazione.Year Then
                DataFinale = DataCessazione
                Stringa = "Anno = " & Anno & "  and Mese <= " & DataFinale.Month & ""
            ElseIf Anno > DataCessazione.Year Then
                Exit For
            End If

            ' Interest is the previous balance times the TassoInteresse rate for the year's span,
            ' over 100. TfrSomma adds the year's TfrNetto sum, the interest and the previous
            ' balance, and it becomes the next year's base. Example: base 1000, rate 2 and quota
            ' 500 give interest 20 and TfrSomma 1520.
            Tasso = TassoInteresse(DataTFRFine, DataFinale)
            ComAnnF = DsCalcoli.StipendiMensiliTFR.Compute("Sum(StipendioNetto)", Stringa)

            TfrFinale = DsCalcoli.StipendiMensiliTFR.Compute("Sum(TFRNetto)", Stringa)
            Rivalsa = CSng(ImporBase * Tasso / 100)
            TotAnno = CDec(TfrFinale + Rivalsa + ImporBase)
            ImpNetto = CSng(ImporBase * Tasso / 100)
            Dim RigatfrAnno As DataRow
            RigatfrAnno = DsResoconti.CalcoloTFR.NewRow()
            RigatfrAnno.Item("CodiceDipende") = NumDipe
            RigatfrAnno.Item("Anno") = Anno
            RigatfrAnno.Item("CompensiAnno") = ComAnnF
            RigatfrAnno.Item("TfrPrecedente") = ImporBase
            RigatfrAnno.Item("Tasso") = Tasso
            RigatfrAnno.Item("Interesse") = ImpNetto
            RigatfrAnno.Item("QuotaAnno") = TfrFinale
            RigatfrAnno.Item("TFRAnno") = Rivalsa + TfrFinale
            RigatfrAnno.Item("TfrSomma") = TotAnno

            DsResoconti.CalcoloTFR.Rows.Add(RigatfrAnno)
            ImporBase = TotAnno

        Next

        ' Totals over all years: QuotaAnnoTotale, QuotaInteresseTotale, and their sum as TfrLordo.
        ImpNetto = DsResoconti.CalcoloTFR.Compute("Sum(QuotaAnno)", "")
        Rivalsa = DsResoconti.CalcoloTFR.Compute("Sum(Interesse)", "")
        DsResoconti.TFR.Rows.Item(0).Item("QuotaInteresseTotale") = Rivalsa
        DsResoconti.TFR.Rows.Item(0).Item("QuotaAnnoTotale") = ImpNetto
        DsResoconti.TFR.Rows.Item(0).Item("TfrLordo") = ImpNetto + Rivalsa
        Return True

    End Function
    ''' <summary>
    ''' Computes the net TFS and net TFR after tax, writing into the first TFS and TFR rows of
    ''' DsResoconti. The cessation date comes from the career row coded 27, or from the row coded
    ''' 127 when there is none; with neither, it returns False. The TFS part runs only when
    ''' BuonuscitaLorda is positive, the TFR part only when a TFR row exists, and only the TFR part
    ''' sets FlagCalcolaBuonuscita.
    ''' </summary>
    Public Function CalcoloIrpefTFRBuonuscita() As Boolean

        Dim DataCessazione As Date
        Dim TotRiduzione As Decimal
        TotRiduzione = 0

        Dim Irpefmax As Single
        Dim PercIrpef As Single
        Dim Aliquota As Integer
        Dim RigaBuonusctia As DataRow

        RigaBuonusctia = DsCalcoli.DatiCalcolati.Rows(0)
        VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CODICEMotivazione"
        ' Find with an integer key on the code sort. This changes the shared DefaultView sort of
        ' DatiCarriera.
        Aliquota = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find(27)

        If Aliquota < 0 Then
            Aliquota = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find(127)
            If Aliquota < 0 Then Return (False)
        End If

        DataCessazione = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(Aliquota).Item("DataCorrente")

        Dim DataCessazionePag As Date
        Dim DataPagamento As Date
        Dim ImportoLordo As Decimal
        Dim RigaTFS As DataRow
        Dim AnniTfS As Integer
        Dim ImporIRpe As Decimal
        Dim ImporESente As Decimal
        Dim ImporTDecre As Decimal
        Dim ImportoNetto As Decimal
        Dim MesiEnaspi As Integer
        Dim MesiBonusc As Integer
        Dim Importoesene As Decimal
        Dim ImporTDecre1 As Decimal
        Dim Riduzione208 As Decimal

        Dim ImporstiRriferi As Decimal

        If DsResoconti.TFS.Rows.Count > 0 Then
            RigaTFS = DsResoconti.TFS.Rows.Item(0)
            DataCessazionePag = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
            If RigaTFS.Item("BuonuscitaLorda") > 0 Then
                Dim MesiContributivi As Integer
                MesiContributivi = RigaTFS.Item("AnniBuonuscita") * 12
                AnniTfS = RigaTFS.Item("AnniBuonuscita")

                ' Less than one year of buonuscita service returns False before anything is
                ' written to the TFS row.
                If MesiContributivi < 1 Then Return False
                MesiEnaspi = VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon
                RigaTFS.Item("MesiConvenzionali") = MesiEnaspi
                Dim MesiPreruolo As Integer
                Dim MesideconEnaspi As Integer

                MesiPreruolo = MesiPreruoloBuon()

                ' Months minus preruolo months feed both the reduction base and the exemption
                ' base. ImportoPerRiduzione and ImportoPerEsenzione therefore get the same value:
                ' gross divided by months, times (months minus preruolo).
                MesideconEnaspi = MesiContributivi - MesiPreruolo
                MesiBonusc = MesiContributivi - MesiPreruolo
                ImportoLordo = RigaTFS.Item("BuonuscitaLorda")

                ' Gross amounts above 1,000,000 are passed to CambiaLireEuro together with the
                ' cessation date.
                If ImportoLordo > 1000000 Then
                    CambiaLireEuro(ImportoLordo, DataCessazione)

                End If

                DataPagamento = DataCessazionePag

                ImporTDecre = ((ImportoLordo / MesiContributivi) * MesiBonusc)
                ImporESente = ((ImportoLordo / MesiContributivi) * MesideconEnaspi)
                RigaTFS.Item("ImportoPerRiduzione") = ImporTDecre
                RigaTFS.Item("ImportoPerEsenzione") = ImporESente

                ' The reduction is 26.04% of that base, e.g. 30000 gives 7812.
                Riduzione208 = (ImporTDecre - TotRiduzione) * 26.04 / 100
                RigaTFS.Item("importoriduzione") = Riduzione208

                ' The exempt amount is a fixed yearly figure times months over 12. After 1 Jan
                ' 1998 the months are years times 12 minus MesiConvenzionaliBuon; otherwise they
                ' are contributive months minus MesiConvenzionaliBuon. The result then also goes
                ' through CambiaLireEuro.
                If DataCessazione > DateSerial(1998, 1, 1) Then
                    Importoesene = (309.8741394536919 * ((AnniTfS * 12) - MesiEnaspi)) / 12
                Else
                    Importoesene = (258.2284495447432 * (MesiContributivi - MesiEnaspi)) / 12

                End If


                CambiaLireEuro(Importoesene, DataCessazione)
                ' The reference salary is gross minus reduction, times 12, over the years of
                ' service. Example: 60000 - 15000 over 20 years gives 27000. The ratio of the
                ' CalcoloIrpef tax on it to the reference salary becomes the average rate.
                ImporTDecre1 = ImportoLordo - Riduzione208 - TotRiduzione
                ImporstiRriferi = (ImporTDecre1 * 12) / AnniTfS
                RigaTFS.Item("StipendioRiferimento") = ImporstiRriferi
                ImporIRpe = CalcoloIrpef(ImporstiRriferi, PercIrpef, DataCessazione)
                Irpefmax = CSng(ImporIRpe / ImporstiRriferi)

                ' The rate is turned into a percentage truncated to two decimals. Example: a ratio
                ' of 0.234567 becomes 2345 and then 23.45.
                Irpefmax = Int(Irpefmax * 10000)
                Irpefmax = Irpefmax / 100
                ' Taxable is gross minus the exempt amount and the reduction. Tax is taxable times
                ' the rate over 100, never below 0, and net is gross minus tax.
                ImporstiRriferi = ImportoLordo - Importoesene - Riduzione208 - TotRiduzione

                ImporIRpe = CSng(ImporstiRriferi * Irpefmax / 100)
                If ImporIRpe < 0 Then ImporIRpe = 0
                ImportoNetto = ImportoLordo - ImporIRpe - TotRiduzione
                RigaTFS.Item("Importoesente") = Importoesene
                RigaTFS.Item("ImponibileIrpef") = ImporstiRriferi
                RigaTFS.Item("PERCirpefbuon") = Irpefmax
                RigaTFS.Item("ImportoIrpefBuon") = ImporIRpe
                RigaTFS.Item("ImportoEsente") = Importoesene
                RigaTFS.Item("Importoriduzione") = Riduzione208
                RigaTFS.Item("ImportoNettoBuon") = ImportoNetto


                RigaTFS.Item("TotaleNetto") = ImportoNetto

            End If

        End If


        Dim RigaTFR As DataRow
        Dim AliquoRedd As Decimal
        Dim RedditotfrAnno As Decimal

        ' TFR tax: the total quota is taxed at the Irpefmax value in effect after the
        ' PercMaxsuIrpef call, and 11% of the interest is taken off as its tax. Example: quota
        ' 10000, interest 500 and a rate of 23 give 2300 and 55, so the net is 8145.
        If DsResoconti.TFR.Rows.Count > 0 Then
            RigaTFR = DsResoconti.TFR.Rows.Item(0)
            If Not IsDBNull(RigaTFR.Item("QuotaAnnoTotale")) Then

                Dim RedditoAnno As Decimal
                Dim InteresseAnno As Decimal
                Dim IrpefTFRANno As Decimal
                Dim RiduzioneInteresse As Decimal
                RedditoAnno = RigaTFR.Item("QuotaAnnoTotale")
                InteresseAnno = RigaTFR.Item("QuotaInteresseTotale")
                RiduzioneInteresse = (InteresseAnno) * 11 / 100
                AliquoRedd = RedditoAnno

                PercIrpef = PercMaxsuIrpef(RedditoAnno, DataCessazione, Irpefmax)
                IrpefTFRANno = CSng(RedditoAnno * Irpefmax / 100)

                RedditotfrAnno = RedditoAnno + InteresseAnno - IrpefTFRANno - RiduzioneInteresse

                RigaTFR.Item("PercSuQuotaAnno") = Format(Irpefmax, "")
                RigaTFR.Item("IrpefSuQuotaAnno") = IrpefTFRANno
                RigaTFR.Item("IrpefSuQuotaInteresse") = RiduzioneInteresse
                RigaTFR.Item("ImportoTFRNetto") = RedditotfrAnno


            End If
            ' Written even when QuotaAnnoTotale is null, in which case RedditotfrAnno is still 0.
            RigaTFR.Item("ImportoTotaleNetto") = RedditotfrAnno
            FlagCalcolaBuonuscita = 1
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds one month's pay slip in StipendioMese from a single summary row. That row is the
    ''' first one coded 2 or, if there is none, the first row Select returns dated on or after
    ''' DataCalcoloStipendio. Yearly amounts are scaled by the hours ratio and divided by 12.
    ''' Reductions, deductions and income tax are then worked out for the period the row's date
    ''' falls in. Returns False when the summary is empty or no row qualifies.
    ''' </summary>
    Friend Function CalcolaStipendio() As Boolean

        ' Calcola lo stipendio del mese corrente dal RiepilogoImportiStipendi
        ' determino la data di riferimento per trovare le informazioni nella tabella indice

        Dim DipendiCol As Microsoft.VisualBasic.Collection

        Dim ImportoTotale As Decimal
        Dim ContingenzaTot As Decimal

        ' Cleared so StipendioMese holds only this month's slip.
        If VbAvvioPensione.DsCalcoli.StipendioMese.Count <> 0 Then VbAvvioPensione.DsCalcoli.StipendioMese.Clear()

        If VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Count = 0 Then
            Return False
        End If

        Dim DataAgosto95 As Date = DateSerial(1995, 8, 31)
        Dim DataNovembre95 As Date = DateSerial(1995, 11, 30)
        Dim Termine13esima As Date = DateSerial(2004, 1, 1)
        Dim DataGennaio2007 As Date = DateSerial(2007, 1, 1)

        Dim RigaUltimoStipendio As DataRow
        Dim DataRiferimentoStipendio As Date
        Dim MeseCorrente As Integer
        Dim ImporTreditesima As Decimal
        Dim StipendioBase As Decimal
        Dim ContingenzaBase As Decimal
        Dim OreLavorate As Integer
        Dim OreContratto As Integer
        Dim RapportoOre As Single
        Dim AnnoCorrente As Integer
        Dim Mansione As Integer
        Dim OreAggiuntive As Decimal
        Dim TotaleLordo As Decimal
        Dim Funzione As Decimal
        Dim RetrProfessionale As Decimal
        Dim Assegno438 As Decimal
        Dim ADpersona As Decimal
        Dim AumentoContratto As Decimal
        Dim VacanzaContratto As Decimal
        Dim Riduzione208 As Decimal
        Dim IrpefNetta As Decimal
        Dim AltriIrpef As Decimal
        Dim AltriTotRedd As Decimal
        Dim RiduzioneIrpef As Single

        Dim SelStr As String
        SelStr = "codiceMotivazione = 2"  'Cambio classe
        Dim ColDati() As DataRow
        ColDati = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Select(SelStr)
        If ColDati.Length <= 0 Then
            SelStr = "DataCorrente >= #" & VbAvvioPensione.DatiAnagrafe.DataCalcoloStipendio.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            ColDati = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Select(SelStr)
        End If

        If ColDati.Length = 0 Then
            MsgBar("ERRORE: Impossibile calcolare lo stipendio mensile ", 0)
            Return False
        End If

        DataRiferimentoStipendio = ColDati(0).Item("Datacorrente")

        Dim OreFatte As Integer
        OreFatte = ColDati(0).Item("OreFatte")
        OreContratto = ColDati(0).Item("OreContratto")

        Mansione = ColDati(0).Item("Mansione")

        OreLavorate = ColDati(0).Item("OreAggiuntive")
        RigaUltimoStipendio = VbAvvioPensione.DsCalcoli.StipendioMese.NewRow
        RigaUltimoStipendio.Item("CodiceMansione") = Mansione
        AggiornaFormatoStampa(DataRiferimentoStipendio)

        RapportoOre = 1
        ' A ratio of 1 is kept when the contract hours are 0, so no division by zero happens.
        If OreContratto > 0 Then RapportoOre = OreFatte / OreContratto

        AnnoCorrente = DataRiferimentoStipendio.Year
        MeseCorrente = DataRiferimentoStipendio.Month
        ' Example: a stipendio of 24000 at 18 of 36 hours gives 24000*0.5/12 = 1000.
        StipendioBase = (ColDati(0).Item("stipendio") * RapportoOre) / 12
        ContingenzaBase = (ColDati(0).Item("Contingenza") * RapportoOre) / 12
        RigaUltimoStipendio.Item("StipendioBase") = StipendioBase
        RigaUltimoStipendio.Item("ContingenzaBase") = ContingenzaBase


        If OreLavorate > 0 Then
            ' Extra-hours compensation is divided by 12 but not scaled by the hours ratio.
            OreAggiuntive = ColDati(0).Item("CompensoOreAggiuntive") / 12
            RigaUltimoStipendio.Item("OreAggiuntive") = OreAggiuntive
        End If

        Select Case DataRiferimentoStipendio
            ' Funzione appears under label 07 up to DataFine95, and as RetribuzioneProfessionale
            ' from 1 Jul 1999. Between those dates both stay 0.
            Case Is <= DataFine95
                Funzione = (ColDati(0).Item("Funzione") * RapportoOre) / 12
                RigaUltimoStipendio.Item("etiimp07") = "Funzione"
                RigaUltimoStipendio.Item("imp07") = Funzione

            Case Is >= DateSerial(1999, 7, 1)
                RetrProfessionale = (ColDati(0).Item("Funzione") * RapportoOre) / 12
                RigaUltimoStipendio.Item("RetribuzioneProfessionale") = RetrProfessionale
        End Select

        ' Assegno438 enters TotaleLordo whenever it is positive. It is labelled only for 1994 to
        ' 2000 and, from 31 Dec 2002, for mansione DSGA.
        Assegno438 = (ColDati(0).Item("ImportoFisso") * RapportoOre) / 12

        If Assegno438 > 0 Then
            If DataRiferimentoStipendio >= DateSerial(1994, 1, 1) And DataRiferimentoStipendio <= DateSerial(2000, 1, 1) Then
                RigaUltimoStipendio.Item("etiimp06") = "Assegno L. 438"
                RigaUltimoStipendio.Item("imp06") = Assegno438
            ElseIf DataRiferimentoStipendio >= DateSerial(2002, 12, 31) Then
                If Mansione = DSGA Then
                    RigaUltimoStipendio.Item("etiimp06") = "Recupero 30%"
                    RigaUltimoStipendio.Item("imp06") = Assegno438
                End If
            End If
        End If


        ADpersona = (ColDati(0).Item("AdPersonam") * RapportoOre) / 12
        If ADpersona > 0 Then RigaUltimoStipendio.Item("Adpersonam") = ADpersona

        If ColDati(0).Item("Aumento") > 0 Then
            AumentoContratto = (ColDati(0).Item("Aumento") * RapportoOre) / 12
            RigaUltimoStipendio.Item("AumentoContratto") = AumentoContratto
        End If
        If ColDati(0).Item("Vacanza") > 0 Then
            VacanzaContratto = (ColDati(0).Item("Vacanza") * RapportoOre) / 12
            RigaUltimoStipendio.Item("VacanzaContratto") = VacanzaContratto
        End If


        TotaleLordo = StipendioBase + Funzione + Assegno438 + VacanzaContratto + AumentoContratto + ADpersona
        ImportoTotale = TotaleLordo

        ContingenzaTot = ContingenzaBase
        Dim ImporTDRatteid As Decimal
        ImporTDRatteid = 0
        'Calcola tredicesima

        If MeseCorrente = 12 Then
            ' December adds a thirteenth payment equal to the month's gross plus contingency,
            ' which is also included in TotaleImpStipendio.
            ImporTDRatteid = ImportoTotale + ContingenzaTot
            RigaUltimoStipendio.Item("ImpTredicesima") = ImporTDRatteid
        End If

        Dim ImportoRetribuzione As Decimal
        ImportoRetribuzione = TotaleLordo + ContingenzaBase + RetrProfessionale + OreAggiuntive
        RigaUltimoStipendio.Item("TotaleImpStipendio") = ImportoRetribuzione + ImporTDRatteid


        Dim ContingenzaRiduz As Decimal
        Dim TRed As Decimal
        Dim AppoTOTS As Decimal

        ContingenzaRiduz = 0

        AppoTOTS = TotaleLordo

        ' StipendioBase and ImporTreditesima are reused to pass the contingency and the extra
        ' hours to CalcoloRiduzioni. After the call, the values in DipendiCol, ContingenzaRiduz,
        ' TRed and Riduzione208 drive the lines below.
        StipendioBase = ContingenzaBase
        ImporTreditesima = OreAggiuntive
        DipendiCol = New Microsoft.VisualBasic.Collection()

        CalcoloRiduzioni(AppoTOTS, StipendioBase, RetrProfessionale, ImporTreditesima, Mansione, DataRiferimentoStipendio, DipendiCol, ContingenzaRiduz, TRed, Riduzione208)

        Dim XTrid As Integer
        Dim XTridStip As Decimal
        Dim RiduzioneIns As Integer
        Dim Riddu As Decimal
        Dim CracastoTOT As Decimal

        ' Riddu is the yearly deduction: twelve contingency reductions plus Riduzione208.
        ' CracastoTOT is the monthly withholding, and it adds Riduzione208 only in December.
        Riddu = (ContingenzaRiduz * 12) + Riduzione208
        CracastoTOT = ContingenzaRiduz + TRed
        If MeseCorrente = 12 Then CracastoTOT = CracastoTOT + Riduzione208
        RiduzioneIns = 0
        XTrid = 16

        ' Walks the 1-based collection and puts each reduction into one of four slots by
        ' TipoRiduzione. A later entry for the same slot overwrites an earlier one. In December
        ' each entry's RiduzioneStip13 is added.
        Do While RiduzioneIns <> DipendiCol.Count
            RiduzioneIns = RiduzioneIns + 1
            XTrid = XTrid + 1
            XTridStip = DipendiCol.Item(RiduzioneIns).TotaleRiduz
            If MeseCorrente = 12 Then XTridStip = XTridStip + DipendiCol.Item(RiduzioneIns).RiduzioneStip13
            Select Case DipendiCol.Item(RiduzioneIns).TipoRiduzione
                Case "TES", "OPR"
                    RigaUltimoStipendio.Item("EtiRiduz01") = DipendiCol.Item(RiduzioneIns).NomeRiduzione & " Stip"
                    RigaUltimoStipendio.Item("EtiDiRiduz01") = DipendiCol.Item(RiduzioneIns).PercentDiStipendio
                    RigaUltimoStipendio.Item("EtiSuRiduz01") = DipendiCol.Item(RiduzioneIns).PercentSuStipendio
                    RigaUltimoStipendio.Item("ImpRiduz01") = XTridStip
                Case "INP"
                    RigaUltimoStipendio.Item("EtiRiduz02") = DipendiCol.Item(RiduzioneIns).NomeRiduzione
                    RigaUltimoStipendio.Item("EtiDiRiduz02") = DipendiCol.Item(RiduzioneIns).PercentDiStipendio
                    RigaUltimoStipendio.Item("EtiSuRiduz02") = DipendiCol.Item(RiduzioneIns).PercentSuStipendio
                    RigaUltimoStipendio.Item("ImpRiduz02") = XTridStip
                Case "FCR"
                    RigaUltimoStipendio.Item("EtiRiduz03") = DipendiCol.Item(RiduzioneIns).NomeRiduzione
                    RigaUltimoStipendio.Item("EtiDiRiduz03") = DipendiCol.Item(RiduzioneIns).PercentDiStipendio
                    RigaUltimoStipendio.Item("EtiSuRiduz03") = DipendiCol.Item(RiduzioneIns).PercentSuStipendio
                    RigaUltimoStipendio.Item("ImpRiduz03") = XTridStip
                Case Else
                    RigaUltimoStipendio.Item("EtiRiduz04") = DipendiCol.Item(RiduzioneIns).NomeRiduzione & " Stip"
                    RigaUltimoStipendio.Item("EtiDiRiduz04") = DipendiCol.Item(RiduzioneIns).PercentDiStipendio
                    RigaUltimoStipendio.Item("EtiSuRiduz04") = DipendiCol.Item(RiduzioneIns).PercentSuStipendio
                    RigaUltimoStipendio.Item("ImpRiduz04") = XTridStip
            End Select

        Loop


        RigaUltimoStipendio.Item("Totaleritenute") = CracastoTOT

        ' Yearly taxable pay is the monthly retribution after withholdings, times 12.
        ImportoRetribuzione = (ImportoRetribuzione - CracastoTOT) * 12


        Dim ImportoT As Decimal
        Dim Irpef As Decimal
        ' Yearly gross for deductions: twelve months of gross pay, contingency and
        ' RetrProfessionale, plus one more month of gross pay and contingency. Example: 1500 and
        ' 500 a month with no RetrProfessionale give 24000 + 2000 = 26000.
        ImportoT = ((TotaleLordo + ContingenzaBase + RetrProfessionale) * 12) + ImportoTotale + ContingenzaTot

        Dim LavDippreTOT As Decimal
        Dim ConiugeTOT As Decimal
        Dim FigliTOT As Decimal
        Dim AltriFamiliariTOT As Decimal
        Dim DaEuro As String

        '
        ' Calcolo Detrazioni
        '

        Select Case DataRiferimentoStipendio
            ' Family and work deductions. Up to 2003, ImpDetrazioni gets twelve months plus the
            ' December thirteenth, which is 0 in other months. From 2004 to 2006 they stay 0 here.
            ' From 2007, ImpDetrazioni2007 gets ImportoT minus Riddu.
            Case Is <= DateSerial(2003, 12, 31)
                Call ImpDetrazioni(DataRiferimentoStipendio, CLng(((TotaleLordo + ContingenzaBase + RetrProfessionale) * 12) + ImporTDRatteid), ConiugeTOT, FigliTOT, AltriFamiliariTOT, LavDippreTOT)
            Case DateSerial(2004, 1, 1) To DateSerial(2004, 12, 31)
                ' Prepara le detrazioni per il calcolo delle tasse

            Case DateSerial(2005, 1, 1) To DateSerial(2006, 12, 31)
                ' Prepara le detrazioni per il calcolo delle tasse

            Case Is > DateSerial(2006, 12, 31)
                ' Calcola le detrazioni per la coda della pensione
                DaEuro = ""
                ImpDetrazioni2007(DataRiferimentoStipendio, ImportoT - Riddu, ConiugeTOT, FigliTOT, AltriFamiliariTOT, LavDippreTOT, DaEuro)

        End Select

        Dim NoTaxAResult As Decimal

        Dim ImporTDRatteid3 As Decimal

        Dim DEtrazione As Decimal

        Dim DetrBaseE As Integer
        Dim TipoDetrazione As Integer
        Dim Eta As Integer

        ' The no-tax area and the family area use the same yearly base. For 2001 to 2006 they are
        ' shown as deductions divided by 13; otherwise the detraction totals are shown.
        NoTaxAResult = CalcoloNoTaxArea(ImportoT - Riddu, DataRiferimentoStipendio, DetrBaseE, TipoDetrazione, Eta)
        DEtrazione = CalcoloNoFamiliArea(ImportoT - NoTaxAResult, Riddu, DataRiferimentoStipendio, DetrBaseE, TipoDetrazione, Eta)

        Select Case DataRiferimentoStipendio

            Case DateSerial(2001, 1, 1) To DateSerial(2006, 12, 31)
                RigaUltimoStipendio.Item("DeduzBase") = (NoTaxAResult / 13)
                RigaUltimoStipendio.Item("DeduzFam") = (DEtrazione / 13)
            Case Else
                RigaUltimoStipendio.Item("DetLavDip") = LavDippreTOT
                RigaUltimoStipendio.Item("Detconiuge") = ConiugeTOT
                RigaUltimoStipendio.Item("Detfigli") = FigliTOT
                RigaUltimoStipendio.Item("DetAltriFamiliari") = AltriFamiliariTOT

        End Select

        Dim PercIrpef As Single
        Dim Percaltre As Single
        Dim IrpefReg As Decimal

        Irpef = 0
        ' Select Case takes the first matching case, so 31 Dec 2003 falls under the first branch.
        ' Up to 2003 the tax is on the yearly taxable pay. 2004 uses ImportoT minus the no-tax
        ' area and Riddu, and 2005 and 2006 also subtract the family area. From 2007 the base is
        ' ImportoT minus Riddu. For 2004 to 2006 the percentage is the tax times 100 over the
        ' taxable amount.
        Select Case DataRiferimentoStipendio
            Case Is <= DateSerial(2003, 12, 31)
                Irpef = CalcoloIrpef(CSng(ImportoRetribuzione) - RiduzioneIrpef * 12, PercIrpef, DataRiferimentoStipendio)
                ImporTDRatteid3 = CSng(ImportoRetribuzione) - RiduzioneIrpef * 12

            Case DateSerial(2003, 12, 31) To DateSerial(2004, 12, 31)
                ImporTDRatteid3 = ImportoT - NoTaxAResult - Riddu
                Irpef = CalcoloIrpef(ImporTDRatteid3, Percaltre, DataRiferimentoStipendio)
                PercIrpef = CSng((Irpef * 100) / ImporTDRatteid3)

            Case DateSerial(2005, 1, 1) To DateSerial(2006, 12, 31)
                ImporTDRatteid3 = ImportoT - NoTaxAResult - DEtrazione - Riddu
                Irpef = CalcoloIrpef(ImporTDRatteid3, Percaltre, DataRiferimentoStipendio)
                PercIrpef = CSng((Irpef * 100) / ImporTDRatteid3)
            Case Is >= DateSerial(2007, 1, 1)
                ImporTDRatteid3 = ImportoT - Riddu
                Irpef = CalcoloIrpef(ImporTDRatteid3, PercIrpef, DataRiferimentoStipendio)

        End Select

        Select Case MeseCorrente
            Case 2 To 11
                ' Irpef mensile
                IrpefReg = CalcoloIrpefRegionale(CodiceRegione, ImporTDRatteid3, DataRiferimentoStipendio)
                ' Regional tax applies only in months 2 to 11 and spreads the yearly amount over
                ' those 11 months. January and December get 0.
                IrpefReg = (IrpefReg / 11)

            Case Else
                IrpefReg = 0
        End Select

        RigaUltimoStipendio.Item("IrpefRegionale") = IrpefReg
        RigaUltimoStipendio.Item("ImponibileIrpef") = ImportoRetribuzione / 12
        RigaUltimoStipendio.Item("IrpefLordo") = Irpef / 12

        Dim ISIStipendio As Decimal

        ' December taxes the thirteenth at PercIrpef.
        If MeseCorrente = 12 Then
            ISIStipendio = ((ImporTDRatteid - (AltriTotRedd / 12)) * PercIrpef) / 100
            ImporTDRatteid = ImporTDRatteid - (AltriTotRedd / 12)
        Else
            ISIStipendio = 0
            ImporTDRatteid = 0
        End If

        ' Outside 2005 and 2006, the monthly detractions times 12 come off the gross tax. In those
        ' two years the deductions already lowered the taxable base.
        If DataRiferimentoStipendio < DateSerial(2005, 1, 1) Or DataRiferimentoStipendio > DateSerial(2006, 12, 31) Then
            IrpefNetta = Irpef - ((ConiugeTOT + FigliTOT + LavDippreTOT + AltriFamiliariTOT) * 12)
        Else
            IrpefNetta = Irpef
        End If

        IrpefNetta = IrpefNetta + (AltriIrpef * 12)

        ' From 2004 the yearly figures are spread over 13 payments; before that, over 12.
        If DataRiferimentoStipendio >= Termine13esima Then

            RigaUltimoStipendio.Item("ImponibileIrpef") = ImportoRetribuzione / 13
            RigaUltimoStipendio.Item("IrpefLordo") = Irpef / 13
            IrpefNetta = IrpefNetta / 13
            RigaUltimoStipendio.Item("irpef") = IrpefNetta + ISIStipendio
        Else

            IrpefNetta = IrpefNetta / 12
            RigaUltimoStipendio.Item("irpef") = IrpefNetta + ISIStipendio

        End If

        Dim ImportoNetto As Decimal
        ' Net pay is the monthly taxable pay minus tax and regional tax, plus the December
        ' thirteenth minus its tax.
        ImportoNetto = ((CSng(ImportoRetribuzione) - RiduzioneIrpef * 12) / 12) - CSng(IrpefNetta + IrpefReg) + CSng(ImporTDRatteid) - CSng(ISIStipendio)
        RigaUltimoStipendio.Item("stipendionetto") = ImportoNetto
        Call VbAvvioPensione.DsCalcoli.StipendioMese.Rows.Add(RigaUltimoStipendio)

        FlagCalcolaStipendio = 1
        Return True

    End Function

    ''' <summary>
    ''' Simulates retirement in later years and appends one TabellaPrev row per year with age,
    ''' service, net pension and net TFS. It saves the DatiAnagrafe stipend and pension year and
    ''' month, then computes career, summary and monthly pay once with the pension moved to
    ''' AnnoFinale. The loop then runs from the original pension year, calling CalcolaStipPensTFR
    ''' and advancing both years by one each time. At the end it restores the saved fields and
    ''' recomputes the career.
    ''' </summary>
    Public Sub CalcolaPrevisione(ByRef TabellaPrev As DataTable, ByRef AnnoFinale As Integer, ByRef _EtaFin As Integer, ByRef _AnniPensMax As Integer, ByVal _TuttoContributivo As Boolean)
        On Error GoTo Err_
        Dim AppoAnno As Integer
        Dim AppoAnnoP As Integer
        Dim NonSiPuo As String
        Dim MsgCalcoloAnzianita As String
        NonSiPuo = "Non si può andare - Calcolo fatto per anzianità"
        MsgCalcoloAnzianita = "Anni utili alla pensione inferiori al minimo"

        Dim AppoTotalePensione As Decimal
        Dim AnnoStipendio As Integer
        Dim AnnoBasePensione As Integer
        Dim RowPrev As DataRow
        AppoAnno = VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio
        Dim MesecalcoloStipendio As Integer
        Dim MesePensioneBase As Integer
        MesecalcoloStipendio = VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio
        MesePensioneBase = VbAvvioPensione.DatiAnagrafe.MesePensione(True)
        AppoAnnoP = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
        ' Progress range is the number of years to AnnoFinale, at least 2. Example: AnnoFinale
        ' 2030 starting from 2025 gives 5.
        AnnoBasePensione = AnnoFinale - AppoAnnoP
        If AnnoBasePensione <= 1 Then AnnoBasePensione = 2

        MdiFrmBase.ProgressCalcola.Minimum = 1
        MdiFrmBase.ProgressCalcola.Maximum = AnnoBasePensione
        MdiFrmBase.ProgressCalcola.Value = 1

        AnnoStipendio = AppoAnnoP
        AnnoBasePensione = AnnoFinale - 1
        ' The month values stay 8 and 9 for the whole simulation and are restored at the end.
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = 8
        VbAvvioPensione.DatiAnagrafe.MesePensione(True) = 9
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AnnoFinale
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
        Call AggiornaCarriera()
        Call CalcolaRiepilogoStipendi()

        If VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True Then
            Call CalcolaStipendiMensiliDaEmolumenti()
        Else
            Call CalcolaStipendiMensili()
        End If
        ' Back to the original pension year. The simulated years start there, while the salary
        ' tables stay as computed for AnnoFinale.
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AnnoStipendio
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)

Calcolacstipertfr:
        MdiFrmBase.ProgressCalcola.Value = MdiFrmBase.ProgressCalcola.Value + 1

        MdiFrmBase.CalcolaStipPensTFR()

        ' Results are read from row 0 of the Pensione, DatiCalcolati, StipendioMese and TFS tables
        ' after the recalculation. A missing row raises into the handler.
        AppoTotalePensione = VbAvvioPensione.DsPensione.Tables("Pensione").Rows.Item(0).Item("ImpPensioneNetta")

        RowPrev = TabellaPrev.NewRow
        RowPrev.Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende

        RowPrev.Item("Eta") = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione
        RowPrev.Item("AnnoStipendio") = VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio
        RowPrev.Item("Mesi") = VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows.Item(0).Item("EtaMesiPensione")
        RowPrev.Item("ImpStipendio") = VbAvvioPensione.DsCalcoli.Tables("StipendioMese").Rows.Item(0).Item("StipendioNetto")
        RowPrev.Item("AnnoPensione") = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
        RowPrev.Item("AnniPensione") = VbAvvioPensione.DsPensione.Tables("Pensione").Rows.Item(0).Item("AnniPensione")
        RowPrev.Item("MesiPensione") = VbAvvioPensione.DsPensione.Tables("Pensione").Rows.Item(0).Item("MesiPensione")
        ' Stored as text with two decimals in the current culture.
        RowPrev.Item("ImpPensione") = AppoTotalePensione.ToString("N2")
        RowPrev.Item("AnniBuonuscita") = VbAvvioPensione.DsResoconti.Tables("TFS").Rows.Item(0).Item("AnniBuonuscita")
        RowPrev.Item("ImpBuonuscita") = VbAvvioPensione.DsResoconti.Tables("TFS").Rows.Item(0).Item("TotaleNetto")

        TabellaPrev.Rows.Add(RowPrev)
        TabellaPrev.AcceptChanges()

        With VbAvvioPensione.DatiAnagrafe
            .AnnoCalcoloStipendio = .AnnoCalcoloStipendio + 1
            .AnnoPensione(True) = .AnnoPensione(True) + 1
        End With

        ' Three stop conditions, checked after advancing: a year past AnnoFinale, pension years
        ' reaching _AnniPensMax, or an age above _EtaFin.
        If VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) > AnnoFinale Then
            GoTo Tutto_Fatto
        ElseIf VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione >= _AnniPensMax Then
            GoTo Tutto_Fatto
        ElseIf VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione > _EtaFin Then
            GoTo Tutto_Fatto
        Else
            GoTo Calcolacstipertfr

        End If
Tutto_Fatto:
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = AppoAnno
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = MesecalcoloStipendio
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AppoAnnoP
        VbAvvioPensione.DatiAnagrafe.MesePensione(True) = MesePensioneBase

        Call AggiornaCarriera()
        MsgBar("", 1)

        FrmPrevisioni.CmdStampa.Enabled = True

        Exit Sub
Err_:
        ' Errors 13 and 5 resume at the next statement. For 3021, unless the counter reaches 1,
        ' the error falls through like any other: the saved fields are restored and the sub ends
        ' without enabling CmdStampa. Other errors are shown first.
        Select Case Err.Number

            Case 13, 5
                Resume Next

            Case 3021
                AnnoBasePensione = AnnoBasePensione + 1
                If AnnoBasePensione = 1 Then
                    ShowError()
                    Resume Next
                End If
                If AnnoBasePensione >= 3 Then Exit Select

            Case Else

                ShowError()
        End Select
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = AppoAnno
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = MesecalcoloStipendio
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AppoAnnoP
        VbAvvioPensione.DatiAnagrafe.MesePensione(True) = MesePensioneBase

    End Sub

End Module
