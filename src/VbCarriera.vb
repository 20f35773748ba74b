''' <summary>
''' Builds the in-memory career table (DatiCarriera) and the computed pension figures
''' (DatiCalcolati) for the worker held in VbAvvioPensione, whose datasets every routine here reads
''' and writes as shared state. AggiornaCarriera drives the sequence: it clears the calculation
''' datasets, validates the personal data, fills DatiOreGiorno through CalcolaOreGiorno and
''' DatiCalcolati through AggiornaDatiCalcolati, then copies the worker's ServiziRuolo rows into
''' DatiCarriera. CompletaCarriera and AggiornaDateInCarriera add rows that carry only a date and a
''' code. AggiornaMansioneInCarriera, AggiornaClassi, AggiornaOreInCarriera and
''' AggiornaOreAggiuntive then fill the blank cells by carrying earlier values forward in date
''' order, so they must run after every row has been added. Entry duty codes 13, 14, 30, 31 and 32
''' take AggiornaCarriera_Dirigenti_AltraAmm instead, which keeps only milestone rows.
''' </summary>
Module VbCarriera
    ''' <summary>
    ''' Fills row 0 of Date_Calcolate and of DatiCalcolati from DatiAnagrafe, from the results of
    ''' its C_Pensione_CalcoliDatiUtili and from the pension dates in C_DatePensionamento. Each row
    ''' is created only when its table is empty. The function returns False without touching
    ''' DatiCalcolati when CAV_Eta reports no completed calculation or Ricalcola_InDatiUtili fails,
    ''' and AggiornaCarriera treats that as fatal. C_DatePensionamento is only read, never assigned.
    ''' </summary>
    Public Function AggiornaDatiCalcolati(ByRef C_DatePensionamento As ClsDatePensionamento) As Boolean
        Dim AnniBuon As Integer
        Dim AnniBuon92 As Integer
        Dim AnniBuon95 As Integer
        Dim AnniBuonFine2011 As Integer
        Dim AnniPart As Integer

        Dim CAnniPens As Integer
        Dim CAnniPens92 As Integer
        Dim CAnniPens94 As Integer
        Dim CAnniPens95 As Integer
        Dim CAnniPens2011 As Integer
        Dim CAnniPensFineAnno As Integer
        Dim CAnniPensInizioRuolo As Integer
        Dim CAnniPensCessaz As Integer
        Dim CMesiPens As Integer
        Dim CMesiPens92 As Integer
        Dim CMesiPens94 As Integer
        Dim CMesiPens95 As Integer
        Dim CMesiPens2011 As Integer
        Dim CMesiPensFineAnno As Integer
        Dim CMesiPensInizioRuolo As Integer
        Dim CMesiPensCessaz As Integer
        Dim C_CalcoliDatiUtiliPens As ClsPensione_CalcoloDatiUtili
        Dim Mesida92 As Integer
        Dim MesiBuonuscita As Integer
        Dim PercPensContrib As Single
        Dim PercPensRet92 As Single
        Dim PercPensRet95 As Single
        Dim PercPensRetFin2011 As Single
        Dim PercPensTotRet As Single
        Dim PercContributivo As Single
        Dim RwDati As DataRow
        Dim VbMesiPart As Integer
        Dim DataFineRetributivo As Date
        '****************************************************************
        'Procedura ausiliaria per la pensione
        'Struttura  temporanea per la gestione dati della pensione
        'Input : codice del dipendente  - CodiceDipende[Stringa]
        'Tabelle Richiamate  :  DatiAnagrafe e ArcPensDip
        '****************************************************************

        If VbAvvioPensione.DsCalcoli.Tables("Date_Calcolate").Rows.Count = 0 Then _
            RwDati = VbAvvioPensione.DsCalcoli.Tables("Date_Calcolate").Rows.Add()

        ' Row 0 exists here because the test above adds one to an empty table. CodiceDipende is
        ' blanked in this table, while DatiCalcolati below receives the real worker code.
        With VbAvvioPensione.DsCalcoli.Tables("Date_Calcolate").Rows(0)
            .Item("CodiceDipende") = ""
            .Item("DataCalcoloTFS") = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS
            .Item("DataCalcoloTFR") = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFR
            .Item("DataInizioTFR") = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR
        End With

        VbAvvioPensione.DsCalcoli.Tables("Date_Calcolate").AcceptChanges()

        Dim DataImm As Date = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        Dim DataCessaz As Date = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
        Dim DataPens As Date = VbAvvioPensione.DatiAnagrafe.DataPensione
        Dim DataTfs As Date = VbAvvioPensione.DatiAnagrafe.DataCalcoloTFS
        '____________________________________________________________________________

        VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCessazioneLavoro = DataCessaz
        DataTfs = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS
        ''______________________________________________________________________________
        '' Calcolo dati utili per Pensione

        With VbAvvioPensione.CAV_Eta
            ' CAV_Eta receives the pension date as its request date. CalcoloEffettuato is checked
            ' right after, and a False there ends the method. At that point Date_Calcolate has
            ' already been written and accepted, but DatiCalcolati has not been touched.
            .DataDomanda(True) = VbAvvioPensione.DatiAnagrafe.DataPensione
        End With

        If Not VbAvvioPensione.CAV_Eta.CalcoloEffettuato Then Return False

        '' Calcola Date Pensione e Buonuscita
        If Not VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili() Then Return False

        ' Il calcolo della carriera non ritorna le date delle pensione regolari

        CAnniPens = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnni
        CMesiPens = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneMesi

        ' Each Anni/Mesi pair below is a span read from the results of Ricalcola_InDatiUtili at
        ' one cut-off (92, 94, 95, 2011, year end, role start, cessation). When DatiCalcolati is
        ' written, negative values are filtered out only for the 92, 94 and 95 pairs.
        CAnniPens92 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Anni
        CMesiPens92 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Mesi

        CAnniPens94 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine94Anni
        CMesiPens94 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine94Mesi

        CAnniPens95 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni
        CMesiPens95 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Mesi

        CAnniPens2011 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni
        CMesiPens2011 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Mesi

        CAnniPensFineAnno = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneAnniFineAnno
        CMesiPensFineAnno = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneMesiFineAnno

        CAnniPensInizioRuolo = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloAnni
        CMesiPensInizioRuolo = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloMesi

        CAnniPensCessaz = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneAnni
        CMesiPensCessaz = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneMesi

        Mesida92 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesida92

        ' AnniBuon and MesiBuonuscita hold the severance years and months. The months are folded
        ' into the years a few lines below, and only the years reach DatiCalcolati.
        AnniBuon = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniTotaliBuonuscita
        MesiBuonuscita = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiTotaliBuonuscita

        ' ''______________________________________________________________________________
        ' '' Calcolo Percentuali Contributivo

        Dim Eta_AnniFineanno As Integer = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione
        Dim Eta_MesiFineanno As Integer = VbAvvioPensione.DatiAnagrafe.EtaMesiDataPensione

        ' The contributory percentage comes from ImpPercentualeContributivo, which receives the
        ' pension date and the age at that date in years and months. It is stored unchanged as
        ' PercContrib.
        PercPensContrib = ImpPercentualeContributivo(DataPens, Eta_AnniFineanno, Eta_MesiFineanno, 0)

        ' These retributive percentages are the stored values at each cut-off and are written
        ' unchanged at the end. PercContributivo, taken from the calculator just below, may later
        ' be replaced by one of them.
        PercPensRet92 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc
        PercPensRet95 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Perc
        PercPensRetFin2011 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Perc
        PercPensTotRet = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensionePerc
        PercContributivo = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo

        '' ' ''______________________________________________________________________________
        '' ' '' Calcolo parttime

        AnniPart = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni
        VbMesiPart = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi

        ' Six or more leftover months count as a whole year and the months are cleared. For
        ' example, 24 years 7 months becomes 25 years 0 months, while 24 years 5 months stays 24.
        If MesiBuonuscita >= 6 Then
            AnniBuon = AnniBuon + 1
            MesiBuonuscita = 0
        End If

        Dim DataInizContrib As Date = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo

        ' The end of the retributive period is the day before the contributory start when that
        ' start follows economic immission; otherwise it is DataFine95. A contributory start later
        ' than cessation overrides both cases with the cessation date.
        If VbAvvioPensione.DatiAnagrafe.DataInizioContributivo > VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica Then

            DataFineRetributivo = DataInizContrib.AddDays(-1)
        Else
            DataFineRetributivo = DataFine95
        End If

        If DataInizContrib > DataCessaz Then DataFineRetributivo = DataCessaz

        ' The value -1000 marks "not found". If DataFineRetributivo equals none of the three cases
        ' below, both variables stay negative and the ">= 0" guards leave the Fineretributivo
        ' columns unwritten. MesiBuonuscita is reused here, so its rounded severance months are no
        ' longer available.
        AnniBuonFine2011 = -1000
        MesiBuonuscita = -1000

        ' Cases are tried in order, so when DataFineRetributivo equals both DataFine2011 and
        ' DataCessaz, the 2011 figures win. DataFineRetributivo is only ever the day before the
        ' contributory start, DataFine95 or DataCessaz. The 2011 case therefore matches only
        ' through one of those values.
        Select Case DataFineRetributivo
            Case DataFine2011
                MesiBuonuscita = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Mesi
                AnniBuonFine2011 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni
                PercContributivo = PercPensRetFin2011
            Case DataFine95
                MesiBuonuscita = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Mesi
                AnniBuonFine2011 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni
                PercContributivo = PercPensRet95
            Case DataCessaz
                MesiBuonuscita = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneMesi
                AnniBuonFine2011 = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneAnni
                PercContributivo = PercPensTotRet
        End Select

        ' The emolument start date is chosen in three steps. It is the economic immission date
        ' when the entry duty is 13 or 14; otherwise the earliest ServiziRuolo row of this worker
        ' with duty 13 or 14; otherwise a far-future sentinel. The sentinel later fails the "<
        ' DataPensione" test, so it is never written to DatiCalcolati.
        Select Case VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True)
            Case 13, 14
                VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
            Case Else
                ' Single quotes in the worker code are doubled so the value stays a literal inside
                ' the DataTable filter expression. Rows come back sorted by start date, so element
                ' 0 is the earliest.
                Dim Condizione As String = "codicelavoratore = '" + VbAvvioPensione.CodiceDipende.Replace("'", "''") + "' and (codicemansione = 13 or codicemansione = 14)"
                Dim ArrayOrdineore As String = " datainizio  ASC"
                Dim RipEmolumenti() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(Condizione, ArrayOrdineore)
                If RipEmolumenti.Length > 0 Then
                    VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti = CDate(RipEmolumenti(0).Item("DataInizio"))
                Else
                    VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti = #1/1/3000#
                End If
        End Select

        ' Row 0 is created only on an empty table, so repeated calls overwrite the same row.
        ' AggiornaCarriera clears DsCalcoli first, so each of its runs starts from a fresh row.
        If VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows.Count = 0 Then RwDati = VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows.Add()

        '_________________________________________________________________________
        'qui va messa la struttura dati e non passata dalla form di carriera

        With VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows(0)
            ' Everything below goes into that single row 0. Columns behind a condition keep their
            ' earlier content (null on a fresh row) whenever the condition fails.
            .Item("CodiceDipende") = VbAvvioPensione.CodiceDipende
            .Item("DataPensione") = DataPens
            .Item("DataCessazione") = DataCessaz
            .Item("DataFineRetributivo") = DataFineRetributivo
            .Item("AnniDibuonuscita") = AnniBuon
            .Item("AnniPensioneFineAnno") = CAnniPensFineAnno
            .Item("MesiPensioneFineAnno") = CMesiPensFineAnno

            .Item("AnniPensione") = CAnniPens
            .Item("MesiPensione") = CMesiPens

            ' Negative spans at the 92, 94 and 95 cut-offs are skipped. The 2011, role-start and
            ' cessation spans are written whatever their sign.
            If CAnniPens92 >= 0 Then .Item("AnniPensione92") = CAnniPens92
            If CMesiPens92 >= 0 Then .Item("MesiPensione92") = CMesiPens92

            If CAnniPens94 >= 0 Then .Item("AnniPensione94") = CAnniPens94
            If CMesiPens94 >= 0 Then .Item("MesiPensione94") = CMesiPens94

            .Item("Mesida92") = Mesida92

            If CAnniPens95 >= 0 Then .Item("AnniPensione95") = CAnniPens95
            If CMesiPens95 >= 0 Then .Item("MesiPensione95") = CMesiPens95

            .Item("AnniPensione2011") = CAnniPens2011
            .Item("MesiPensione2011") = CMesiPens2011

            .Item("AnniPensioneInizioRuolo") = CAnniPensInizioRuolo
            .Item("MesiPensioneInizioRuolo") = CMesiPensInizioRuolo

            .Item("AnniPensioneCessazione") = CAnniPensCessaz
            .Item("MesiPensioneCessazione") = CMesiPensCessaz

            If AnniBuonFine2011 >= 0 Then .Item("AnniPensioneFineretributivo") = AnniBuonFine2011
            If MesiBuonuscita >= 0 Then .Item("MesiPensioneFineretributivo") = MesiBuonuscita

            If AnniPart >= 0 Then .Item("AnniPartTime") = AnniPart
            If VbMesiPart >= 0 Then .Item("MesiPartTime") = VbMesiPart

            .Item("TipoCalcoloPensione") = VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione

            .Item("OpzioneTuttoContributivo") = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo

            ' Each optional pension date is copied only when it is later than DataErrata. Dates
            ' that C_DatePensionamento could not compute therefore leave their column as it was.
            If C_DatePensionamento.DataPensioneVecchiaia > DataErrata Then _
                .Item("DataPensioneVecchiaia") = C_DatePensionamento.DataPensioneVecchiaia

            If C_DatePensionamento.DataPensioneAnticipata > DataErrata Then _
                .Item("DataPensioneAnticipata") = C_DatePensionamento.DataPensioneAnticipata

            If C_DatePensionamento.DataCompimento65Anni > DataErrata Then _
                .Item("DataCompimento65Anni") = C_DatePensionamento.DataCompimento65Anni

            If C_DatePensionamento.DataPensioneDufficio > DataErrata Then _
                .Item("DataPensionedufficio") = C_DatePensionamento.DataPensioneDufficio

            If C_DatePensionamento.DataPensioneQuota100 > DataErrata Then _
                .Item("DataPensioneQuota100") = C_DatePensionamento.DataPensioneQuota100

            If C_DatePensionamento.Data35AnniOpzioneDonna > DataErrata Then _
                .Item("Data35AnniOpzioneDonna") = C_DatePensionamento.Data35AnniOpzioneDonna

            If C_DatePensionamento.DataEtaOpzioneDonna > DataErrata Then _
                .Item("DataEtaOpzioneDonna") = C_DatePensionamento.DataEtaOpzioneDonna

            If C_DatePensionamento.DataOpzioneDonna > DataErrata _
            Then .Item("DataOpzioneDonna") = C_DatePensionamento.DataOpzioneDonna

            ' The four age columns are written only when the age in years at the pension date is
            ' positive.
            If VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione > 0 Then
                .Item("EtaAnnifineAnno") = VbAvvioPensione.DatiAnagrafe.EtaAnnifineAnnoPensione
                .Item("EtaMesifineAnno") = VbAvvioPensione.DatiAnagrafe.EtaMesifineAnnoPensione
                .Item("EtaAnniPensione") = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione
                .Item("EtaMesiPensione") = VbAvvioPensione.DatiAnagrafe.EtaMesiDataPensione
            End If

            .Item("DataInizioTFR") = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
            .Item("DataInizioContributivo") = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo

            ' Only emolument dates before the pension date are stored, which also excludes the
            ' far-future sentinel chosen above.
            If VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti < VbAvvioPensione.DatiAnagrafe.DataPensione Then
                .Item("DataInizioUsoEmolumenti") = VbAvvioPensione.DatiAnagrafe.DataInizioUsoEmolumenti
            End If
            If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo > VbStampaFunzioni.DataErrata Then
                .Item("DataFigurativaInizioPreruolo") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo
            End If

            .Item("PercPensRet92") = PercPensRet92
            .Item("PercPensRet95") = PercPensRet95
            .Item("PercPensRetFine2011") = PercPensRetFin2011
            .Item("PercPensTotRetFin") = PercPensTotRet
            ' PercPensFineRetributivo receives PercContributivo. By now that holds the percentage
            ' picked by the DataFineRetributivo match, or the calculator's own value when no case
            ' matched.
            .Item("PercPensFineRetributivo") = PercContributivo
            .Item("PercContrib") = PercPensContrib
            '_________________________________________________________________________
        End With

        VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the worker's career and calculated data from scratch and returns True only when
    ''' every stage succeeds. Stages run in a fixed order: clear datasets and flags, validate,
    ''' recompute pension dates, part-time periods, DatiCalcolati, the dates summary, then either
    ''' the executive path or the full career. The full career means service copy, class steps,
    ''' milestone dates and the fill passes. A failing stage reports through MsgBar and returns
    ''' False at once, leaving in the datasets whatever earlier stages wrote.
    ''' </summary>
    Public Function AggiornaCarriera() As Boolean
        ' Runtime errors go to ShowError and then the function returns False.
        On Error GoTo Errore
        Dim C_DatePensionamento As ClsDatePensionamento
        Dim Codice_Motivazione As String
        Dim CodiceDipende As String
        Dim Codicemansione As Integer
        Dim Codicemotivazione As Integer
        Dim Codicemotivazione1 As Integer
        Dim Data_pensionamento As Date

        Dim DataCorrente As Date
        Dim DataCorrente1 As Date
        Dim DataIstruzione As String
        Dim DataImmGiuridica As Date

        Dim DataServizio As Date
        Dim DataPartenza As Date

        Dim AnniPreruolo As Integer
        Dim ArrayOrdineServizi As String
        Dim ServiziRuolo() As DataRow
        Dim DatiCarr As DataView
        Dim DatiServiz As DataView
        Dim DatiTab As DataView
        Dim Classi As DataView
        Dim AnnoClasseStip As Integer
        Dim AnnoClasseStip1 As Integer
        Dim Anno As Integer
        Dim Codice As String
        Dim DescrizioneCambioClasse As String
        Dim Classe As Integer
        Dim FasciaInratacata As Integer
        Dim CodMansione As Integer
        Dim indice As Integer
        Dim Indice1 As Integer
        Dim DiffGraduazione As Integer
        Dim indice2 As Integer
        Dim RigaUltima As Integer
        Dim NomeMansione As String
        Dim Numero_Aggiornamenti As Integer
        Dim OreAggiuntive As Integer
        Dim CdfScattoclasse As Integer, CdfScattoclasse1 As Integer
        Dim DataFineCarriera As Date
        Dim DataFineRetributivo As Date
        Dim NomeClasseStip As String
        Dim NomeClassestip1 As String
        Dim OrePartimealtro As Integer
        Dim RigaCorrente As DataRowView
        Dim RipServizi() As DataRow
        Dim RwServizi As DataRow
        Dim ScattoStip As Integer, Scattostip1 As Integer
        Dim UltimaDataCarriera As Date
        Dim UltimaDataCarriera1 As Date

        Dim TrovaFascia As Boolean
        Dim DataConfRuolo As Date
        Dim TestoMessaggio As String
        Dim Codice_attivita As Integer
        Dim PriErrore As Integer

        MsgBar("Aggiorna Carriera ", 1)
        MdiFrmBase.EtiMessaggio.Text = ""
        ' All calculation tables and the career table are emptied first. This is why
        ' AggiornaDatiCalcolati always creates a fresh row 0 and why
        ' AggiornaCarriera_Dirigenti_AltraAmm starts from an empty career.
        VbAvvioPensione.DsCalcoli.Clear()
        VbAvvioPensione.DsPensione.Clear()
        VbAvvioPensione.DsCarriera.DatiCarriera.Clear()

        VbAvvioPensione.DsResoconti.Clear()

        VbAvvioPensione.FlagCalcolaPensione = 0
        VbAvvioPensione.FlagCalcolaCarriera = 0
        VbAvvioPensione.FlagCalcolaStipendio = 0
        VbAvvioPensione.FlagCalcolaBuonuscita = 0
        VbAvvioPensione.FlagInquadramenti = 0

        ' PriErrore is set to 1 before validation, and ControllaCongruenzaValori resets it to 0
        ' only on success. The later "PriErrore > 0" test therefore lets execution continue only
        ' after a clean validation.
        PriErrore = 1
        If Not ControllaCongruenzaValori(PriErrore) Then Return False

        C_DatePensionamento = VbAvvioPensione.CAV_DatePensionamento
        ' Sex, birth date and economic immission date are assigned before RicalcolaDatePensione so
        ' the recalculated dates belong to this worker. AggiornaDatiCalcolati and
        ' AggiornaResontoDatePensione then read those dates.
        With C_DatePensionamento
            .Sesso(False) = VbAvvioPensione.DatiAnagrafe.Sesso
            .C_Eta.DataNascita(True) = VbAvvioPensione.DatiAnagrafe.DataNascita
            .DataImmissioneEconomica(False) = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
            .RicalcolaDatePensione()
        End With

        ' CalcolaOreGiorno works from ServiziRuolo directly, so it can run before any career row
        ' exists. It fills DatiOreGiorno, which was cleared together with DsCalcoli above.
        If Not CalcolaOreGiorno() Then
            PriErrore = 2
            MsgBar("Errore nel calcolo delle ore per part Time", 0)
            Return False
        End If
        If PriErrore > 0 Then Return False

        If Not AggiornaDatiCalcolati(C_DatePensionamento) Then
            MsgBar("ERRORE: Impossibile effettuare aggiornamento DATI Pensione ", 0)
            PriErrore = 3
            Return False
        End If

        AggiornaResontoDatePensione(C_DatePensionamento)
        '________________________________________
        Data_pensionamento = VbAvvioPensione.DatiAnagrafe.DataPensione
        DataCorrente = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        DataImmGiuridica = VbAvvioPensione.DatiAnagrafe.D_DataImmissioneGiuridica

        CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        DataIstruzione = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True)

        Dim TotalePreruolo As Decimal = 0
        Dim TotaleMesiPreruolo As Decimal = 0
        Dim MesiPres As Integer
        Dim GiorniPres As Integer

        ' The span from legal immission to the pension date is turned into whole months and must
        ' lie between 12 and 1000. For example, 30 years 4 months gives 30*12+4 = 364 and passes.
        CalcDiffDate(DataImmGiuridica, Data_pensionamento, AnniPreruolo, MesiPres, GiorniPres, False)
        MesiPres = AnniPreruolo * 12 + MesiPres

        If MesiPres < 12 Or MesiPres > 1000 Then
            MsgBar("ERRORE: Le date sembrano errate", 0)
            PriErrore = 4
            Return False
        End If

        ' DataIstruzione is a String holding the entry duty code and is compared against integer
        ' cases. Codes 13, 14, 30, 31 and 32 hand the career to
        ' AggiornaCarriera_Dirigenti_AltraAmm and return its result. That path skips the service
        ' copy, CompletaCarriera and every fill pass except the duty one.
        Select Case DataIstruzione
            Case 13, 14, 30, 31, 32
                'Troppo complesso si lascia inserimento manuale almeno per ora.
                MdiFrmBase.EtiMessaggio.Text = "Per il calcolo dei dirigenti e/o altra amministrazione pubblica è necessario inserire gli emolumenti ricevuti"
                Return AggiornaCarriera_Dirigenti_AltraAmm()
        End Select

        DataServizio = DataFine95.AddDays(1)
        If DataCorrente > DataFine95 Then DataServizio = DataCorrente

        '____________________________________________________________________
        DatiServiz = New DataView(VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo"))
        ' The view holds only this worker's services in start-date order, which the date Find
        ' below relies on.
        DatiServiz.RowFilter = "codicelavoratore = '" + CodiceDipende.Replace("'", "''") + "'"
        DatiServiz.Sort = " datainizio  ASC"

        If DatiServiz.Count = 0 Then
            'Codice inserimento servizi non possibile
            MsgBar("Errore: mancano i dati relativi alla carrera", 0)
            Return False
        End If

        ' When economic immission precedes DataFine95, a service row must start exactly on the
        ' following day. Find on the date-sorted view looks for it.
        If DataCorrente < DataFine95 Then
            Indice1 = DatiServiz.Find(DataFine95.AddDays(1))
            If Indice1 < 0 Then
                ' When that row is missing, the view is re-sorted by code so Find can locate rows
                ' coded 101, 104 and 110. Codes are ascending, so a found 104 always sits after a
                ' found 101, and the index test amounts to both existing. A 110 row must not exist
                ' yet.
                DatiServiz.Sort = " CodiceMotivazione  ASC"
                Dim IndCedutoCarriera As Integer = DatiServiz.Find(101)
                Dim IndContinuazione As Integer = DatiServiz.Find(104)
                Dim IndPreruolo As Integer = DatiServiz.Find(110)

                If (IndCedutoCarriera >= 0 And IndContinuazione > IndCedutoCarriera And IndPreruolo < 0) Then
                    Dim DataImmEcon As Date = DatiServiz.Item(IndCedutoCarriera).Item("DataInizio")
                    Dim DataInizioCedeCarr As Date = DatiServiz.Item(IndContinuazione).Item("DataInizio")
                    ' The 101 row must start before DataFine95 and the 104 row after it. A 110 row
                    ' dated the day after DataFine95 is then built by copying the 101 row's class,
                    ' position, duty, hours and amounts. It is added to ServiziRuolo itself, so it
                    ' stays in the source dataset beyond this run.
                    If DataImmEcon < DataFine95 And DataInizioCedeCarr > DataFine95 Then
                        Dim RwPreruolo As DataRow = VbAvvioPensione.DsArcPensDip.ServiziRuolo.NewRow()
                        RwPreruolo("CodiceLavoratore") = DatiServiz.Item(IndCedutoCarriera).Item("CodiceLavoratore")
                        RwPreruolo("CodiceMotivazione") = 110
                        RwPreruolo("DataInizio") = DataFine95.AddDays(1)
                        RwPreruolo("NomeClasseStipendio") = DatiServiz.Item(IndCedutoCarriera).Item("NomeClasseStipendio")
                        RwPreruolo("AnnoClasseStipendio") = DatiServiz.Item(IndCedutoCarriera).Item("AnnoClasseStipendio")
                        RwPreruolo("PosizioneStipendio") = DatiServiz.Item(IndCedutoCarriera).Item("PosizioneStipendio")
                        RwPreruolo("NomeMansione") = DatiServiz.Item(IndCedutoCarriera).Item("NomeMansione")
                        RwPreruolo("CodiceMansione") = DatiServiz.Item(IndCedutoCarriera).Item("CodiceMansione")
                        RwPreruolo("OrarioSvolto") = DatiServiz.Item(IndCedutoCarriera).Item("OrarioSvolto")
                        RwPreruolo("OreAggiuntive") = DatiServiz.Item(IndCedutoCarriera).Item("OreAggiuntive")
                        RwPreruolo("ImportoAdPersonam") = DatiServiz.Item(IndCedutoCarriera).Item("ImportoAdPersonam")
                        RwPreruolo("ImportoAggiuntivoPensione") = DatiServiz.Item(IndCedutoCarriera).Item("ImportoAggiuntivoPensione")
                        VbAvvioPensione.DsArcPensDip.ServiziRuolo.Rows.Add(RwPreruolo)
                        VbAvvioPensione.DsArcPensDip.ServiziRuolo.AcceptChanges()
                    End If
                End If

                ' The sort returns to start date so the second Find can confirm that the required
                ' row now exists. Without it, the method stops with a message asking for that row.
                DatiServiz.Sort = " datainizio  ASC"
                Indice1 = 0
                Indice1 = DatiServiz.Find(DataFine95.AddDays(1))
                If Indice1 < 0 Then
                    MsgBar("ERRORE: E' necessario inserire la data di inizio 1996", 0)
                    Return False
                End If
            End If
        End If

        DatiCarr = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").DefaultView
        DatiCarr.Sort = "DataCorrente Asc"

        Dim RipServiziRuolo() As DataRow
        ' Rows are read again from the table, not from DatiServiz, so a 110 row added above is
        ' included in the copy.
        RipServiziRuolo = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select("codiceLavoratore = '" & CodiceDipende.Replace("'", "''") & "'", " datainizio  ASC")

        If RipServiziRuolo.Length > 0 Then
            For Each RigaServiziRuolo As DataRow In RipServiziRuolo
                Dim RwCarriera As DataRow = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").NewRow()
                ' A null code becomes 100. Any service starting on the legal immission date is
                ' forced to 101 whatever its stored code, giving later steps their 101 anchor on
                ' that date.
                If Not (RigaServiziRuolo.IsNull("CodiceMotivazione")) Then
                    Codicemotivazione = RigaServiziRuolo.Item("CodiceMotivazione")

                    '04062014
                    'Municipi Deroga entrata in ruolo forzata
                    If RigaServiziRuolo.Item("DataInizio") = DataImmGiuridica Then Codicemotivazione = 101

                Else
                    Codicemotivazione = 100
                End If
                RwCarriera("CodiceDipende") = RigaServiziRuolo.Item("CodiceLavoratore")
                RwCarriera("CodiceMotivazione") = Codicemotivazione
                RwCarriera("DataCorrente") = RigaServiziRuolo.Item("DataInizio")
                RwCarriera("NomeClasseStip") = RigaServiziRuolo.Item("NomeClasseStipendio")
                RwCarriera("AnnoClasseStip") = RigaServiziRuolo.Item("AnnoClasseStipendio")
                RwCarriera("ScattoStip") = RigaServiziRuolo.Item("PosizioneStipendio")
                RwCarriera("NomeMansione") = RigaServiziRuolo.Item("NomeMansione")
                RwCarriera("MansioneStipendio") = RigaServiziRuolo.Item("CodiceMansione")
                RwCarriera("OreFatte") = RigaServiziRuolo.Item("OrarioSvolto")
                RwCarriera("OreAggiuntive") = RigaServiziRuolo.Item("OreAggiuntive")
                RwCarriera("ImportoAdPersonam") = RigaServiziRuolo.Item("ImportoAdPersonam")
                RwCarriera("ImportoAggiuntivoPensione") = RigaServiziRuolo.Item("ImportoAggiuntivoPensione")
                VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Rows.Add(RwCarriera)
                VbAvvioPensione.DsCarriera.Tables("DatiCarriera").AcceptChanges()
            Next
        Else
            'Codice inserimento servizi non possibile
            MsgBar("Aggiorna Carriera - E' necessario inserire i servizi utili allo Stipendio, ", 0)
            Return False
        End If

        ' CompletaCarriera inserts its class-change rows after the services are copied and before
        ' the milestone dates. Those rows are therefore already present when the fill passes below
        ' run.
        If Not CompletaCarriera() Then
            PriErrore = 4
            MsgBar("Dati sulla carriera errati, ", 0)
            Return False
        End If

        Dim DVCarriera As New DataView
        DVCarriera.Table = VbAvvioPensione.DsCarriera.Tables("DatiCarriera")
        DVCarriera.Sort = "DataCorrente Asc"

        ' Every milestone goes through AggiornaDateInCarriera, which skips duplicates and refuses
        ' dates before the first code-101 row. For codes other than 49 and 50, it also refuses
        ' dates after a last row coded 3. That is why the pension date (code 3) is added before
        ' the cessation date, and why 49 and 50 can follow it.
        DataCorrente = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
        AggiornaDateInCarriera(DataCorrente, 101, 0)

        DataCorrente = VbAvvioPensione.DatiAnagrafe.DataCalcoloStipendio
        AggiornaDateInCarriera(DataCorrente, 2, 0)

        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloEspero = 0 Then
            DataCorrente = DateValue(VbAvvioPensione.DatiAnagrafe.DataPensione)
            AggiornaDateInCarriera(DataCorrente, 3, 0)

            DataCorrente = DateValue(VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro)
            AggiornaDateInCarriera(DataCorrente, 27, 0)

        ElseIf VbAvvioPensione.DatiAnagrafe.TipoCalcoloEspero = 1 Then
            '_________________________________________
            'La base di partenza e' la nascita e non la data di calcolo -10/08/2018

            Dim DataNas As Date = VbAvvioPensione.DatiAnagrafe.DataNascita

            Dim DataCalcStip As Date = VbAvvioPensione.DatiAnagrafe.DataCalcoloStipendio  '15/02/2022

            ' For TipoCalcoloEspero 1, the milestone is the first day of month 9 in the year the
            ' worker turns 780 months old. For example, 600 months at the stipend date leaves 180,
            ' and the stipend date plus 180 months gives the year used. The milestone is stored as
            ' code 47.
            Dim MesiEta As Integer = DateDiff("m", DataNas, DataCalcStip)
            Dim MesiPensione As Integer = 780 - MesiEta

            '15/02/2022
            DataCalcStip = DateAdd("m", MesiPensione, DataCalcStip)
            Dim AnnoPensione As Integer = Year(DataCalcStip)
            DataCorrente = DateSerial(AnnoPensione, 9, 1)
            AggiornaDateInCarriera(DataCorrente, 47, 0)

        End If

        '06/11/2018
        'Inseriti altri cambi di categoria per l'ultimo quinquennio
        DataCorrente = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnticipata_Q100
        ' The Q100 date is added as code 50 only when it follows economic immission.
        ' AggiornaDateInCarriera relabels an existing row on that date as 50 unless that row is
        ' coded 3.
        If DataCorrente > VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica Then AggiornaDateInCarriera(DataCorrente, 50, 0)

        ' The birth-date check gates the retirement row (code 49). A gap of more than 35 years
        ' between the retirement and Q100 dates only produces a warning, and the run continues.
        If VbAvvioPensione.DatiAnagrafe.DataNascita > #1/1/1930# Then
            DataCorrente = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia
            AggiornaDateInCarriera(DataCorrente, 49, 0)
            If Math.Abs(DateDiff(DateInterval.Year, VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia, VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnticipata_Q100)) > 35 Then
                MsgBar("Attenzione: Le date di pensionamento di anzianità e di vecchiaia potrebbero essere errate , (AggionrCarriera)", 0)
            End If
        Else
            MsgBar("Attenzione: La data di nascita sembra errata - Ricalcolo carriera", 0)
        End If

        '18_01_2008
        'Inserita data Inizio TFR
        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCorrente = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
            AggiornaDateInCarriera(DataCorrente, 45, 0)
        End If

        '08/05/2010
        'Aggiornamento della mansione 
        'Nel caso in cui la mansione della pensione e della carriera non siano coincidenti

        DVCarriera.Sort = "Codicemotivazione"
        Dim IndCodMotivazione As Integer

        ' The code-101 row takes the entry duty code from DatiAnagrafe before the fill pass,
        ' because AggiornaMansioneInCarriera seeds its carry-forward from that row.
        IndCodMotivazione = DVCarriera.Find("101")
        If IndCodMotivazione >= 0 Then
            DVCarriera.Item(IndCodMotivazione).Item("MansioneStipendio") = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True)
        End If

        If AggiornaMansioneInCarriera(DVCarriera) = False Then
            PriErrore = 2
            MsgBar("Errore nel calcolo delle mansioni in carriera", 0)
            Return False
        End If

        ' AggiornaClassi copies class, name and position into rows added without them, such as the
        ' milestone rows above. It leaves DVCarriera sorted by date for the hour passes.
        If AggiornaClassi(DVCarriera) = False Then
            PriErrore = 2
            MsgBar("Errore nel calcolo delle classi in carriera", 0)
            Return False
        End If

        ' AggiornaOreInCarriera iterates the view in its current order and sets no sort of its
        ' own. Its carry-forward of hours depends on the date order left by the two passes before
        ' it.
        If Not AggiornaOreInCarriera(DVCarriera) Then
            PriErrore = 5
            MsgBar("Errore nel calcolo delle ore mansione", 0)
            Return False
        End If

        If Not AggiornaOreAggiuntive(DVCarriera) Then
            PriErrore = 6
            MsgBar("Errore nel calcolo delle ore mansione", 0)
            Return False
        End If

        MsgBar("", 0)

        '20_05_2008
        Dim RipFineCarr() As DataRow = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Select("CodiceMotivazione = 27")
        If RipFineCarr.Length > 0 Then
            Dim ClasseOggi As Integer = CInt(RipFineCarr(0).Item("AnnoclasseStip"))

            With VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows(0)
                .Item("ClasseOggi") = ClasseOggi
            End With
            VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").AcceptChanges()
        End If

        Return True
Errore:
        ShowError()
        Return False
    End Function

    ''' <summary>
    ''' Builds a career made only of milestone rows. DatiCarriera is empty on entry because
    ''' AggiornaCarriera clears it and branches here before copying services. The first
    ''' AggiornaDateInCarriera call therefore creates the code-101 row that later calls and
    ''' AggiornaMansioneInCarriera depend on. Class, position and hour columns are zeroed on every
    ''' row at the end, and the result is False only when the duty pass fails.
    ''' </summary>
    Public Function AggiornaCarriera_Dirigenti_AltraAmm() As Boolean
        Dim DataCor As Date
        Dim DataIstruzione As String
        Dim DatiCarr As DataView

        Dim Riga As DataRow
        Dim IndiceMotivo As Integer
        Dim Numero_Aggiornamenti As Integer = 0

        DatiCarr = New DataView
        DatiCarr.Table = VbAvvioPensione.DsCarriera.Tables("DatiCarriera")
        DatiCarr.Sort = "DataCorrente Asc"

        DataCor = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
        AggiornaDateInCarriera(DataCor, 101, 0)

        DataCor = VbAvvioPensione.DatiAnagrafe.DataCalcoloStipendio
        AggiornaDateInCarriera(DataCor, 2, 0)

        Dim AnnoPensione As Integer
        Dim DataNas As Date
        Dim DataCalcStip As Date '15/02/2022

        Dim MesiEta As Integer
        Dim MesiEroogati As Integer

        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloEspero = 0 Then
            DataCor = DateValue(VbAvvioPensione.DatiAnagrafe.DataPensione)
            AggiornaDateInCarriera(DataCor, 3, 0)

            DataCor = DateValue(VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro)
            ' Cessation is recorded under code 127 here, rather than the 27 used by the
            ' full-career path.
            AggiornaDateInCarriera(DataCor, 127, 0)

        ElseIf VbAvvioPensione.DatiAnagrafe.TipoCalcoloEspero = 1 Then
            '_________________________________________
            'La base di partenza e' la nascita e non la data di calcolo -10/08/2018

            DataNas = VbAvvioPensione.DatiAnagrafe.DataNascita
            DataCalcStip = VbAvvioPensione.DatiAnagrafe.DataCalcoloStipendio  '15/02/2022 DataCalcStip

            MesiEta = DateDiff("m", DataNas, DataCalcStip)
            MesiEroogati = 780 - MesiEta

            '15/02/2022
            DataCalcStip = DateAdd("m", MesiEroogati, DataCalcStip)
            AnnoPensione = Year(DataCalcStip)

            DataCor = DateSerial(AnnoPensione, 9, 1)

            AggiornaDateInCarriera(DataCor, 47, 0)

        End If

        If VbAvvioPensione.DatiAnagrafe.DataNascita > #1/1/1930# Then
            DataCor = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia
            AggiornaDateInCarriera(DataCor, 49, 0)

            ' Unlike the full-career path, the Q100 row is added without checking that it follows
            ' economic immission. AggiornaDateInCarriera still refuses it if it precedes the
            ' code-101 row.
            DataCor = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnticipata_Q100
            AggiornaDateInCarriera(DataCor, 50, 0)

        Else
            MsgBox("Attenzione: La data di nascita sembra errata", MsgBoxStyle.Critical, "Ricalcolo carriera")
        End If

        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCor = VbAvvioPensione.DatiAnagrafe.DataInizioTFR
            AggiornaDateInCarriera(DataCor, 45, 0)
        End If

        '08/05/2010
        'Aggiornamento della mansione 
        'Nel caso in cui la mansione della pensione e della carriera non siano coincidenti

        DatiCarr.Sort = "Codicemotivazione"
        Dim CodMot As Integer

        CodMot = DatiCarr.Find("101")
        If CodMot >= 0 Then
            DatiCarr.Item(CodMot).Item("MansioneStipendio") = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True)
        End If

        If AggiornaMansioneInCarriera(DatiCarr) = False Then
            Numero_Aggiornamenti = 2
            MsgBar("Errore nel calcolo delle mansioni in carriera", 0)
            Return False
        End If


        ' The loop walks the table's rows rather than the view. It sets class 0, class name "nd",
        ' and position and hours to 0 on each row, replacing anything the duty pass did not touch.
        For Each Riga In DatiCarr.Table.Rows
            Riga("annoClasseStip") = 0
            Riga("NomeClassestip") = "nd"
            Riga("Scattostip") = 0
            Riga("orefatte") = 0
            Riga("oremansione") = 0
            Riga("oreaggiuntive") = 0
            Riga.EndEdit()

        Next

        Return True

    End Function
    ''' <summary>
    ''' Returns in RigaCorrente the QueCompensiMensiliTotali rows that cover DataIniziale to
    ''' DataFinale. The range runs from the latest amount starting on or before DataIniziale up to,
    ''' but excluding, the first amount starting after DataFinale, or is open-ended when none does.
    ''' "Latest" and "first" follow the order Select returns, since no sort is passed. The function
    ''' returns False after a message box only when no amount starts on or before DataIniziale.
    ''' </summary>
    Private Function CercaDatePeriodi(ByRef RigaCorrente() As DataRow, ByVal DataIniziale As Date, ByVal DataFinale As Date)
        Dim DataVuota As Date = DateSerial(1, 1, 1)
        Dim CondizioneRicerca As String = ""
        Dim DataInizialeTabella As Date = DataVuota
        Dim DataFinaleTabella As Date = DataVuota
        CondizioneRicerca = "Datainizio < = #" & FormatoDataFiltro(DataIniziale) & "#"

        Dim RipDate() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("QueCompensiMensiliTotali").Select(CondizioneRicerca)

        If RipDate.Length > 0 Then
            ' Example: with amounts starting in months 1, 5 and 9 in date order and DataIniziale
            ' in month 6, months 1 and 5 qualify. The last of them, month 5, becomes the lower
            ' bound.
            Dim NumeroRighe As Integer = RipDate.Length - 1
            DataInizialeTabella = CDate(RipDate(NumeroRighe).Item("DataInizio"))
        Else
            MsgBox("Mancano gli importi precedenti a: '" & DataIniziale & "'", MsgBoxStyle.Critical, "Attenzione: Errore")
            Return False
        End If

        CondizioneRicerca = "Datainizio > #" & FormatoDataFiltro(DataFinale) & "#"
        Dim RipDateFinali() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("QueCompensiMensiliTotali").Select(CondizioneRicerca)
        If RipDateFinali.Length > 0 Then _
            DataFinaleTabella = CDate(RipDateFinali(0).Item("DataInizio"))

        ' The lookups above guarantee DataInizialeTabella <= DataIniziale. DataFinaleTabella is
        ' either later than DataFinale or still the empty default, so one of these two branches
        ' always replaces the filter.
        If DataInizialeTabella <= DataIniziale And DataFinaleTabella >= DataFinale Then
            CondizioneRicerca = "Datainizio > = #" & FormatoDataFiltro(DataInizialeTabella) & "# and Datainizio < #" & FormatoDataFiltro(DataFinaleTabella) & "#"

        ElseIf DataInizialeTabella <= DataIniziale And DataFinaleTabella = DataVuota Then
            CondizioneRicerca = "Datainizio > = #" & FormatoDataFiltro(DataInizialeTabella) & "#"
        End If


        RigaCorrente = VbAvvioPensione.DsArcPensDip.Tables("QueCompensiMensiliTotali").Select(CondizioneRicerca)

        If RigaCorrente.Length >= 0 Then Return True
        Return False

    End Function
    ''' <summary>
    ''' Date literals inside DataTable filter expressions are read in invariant month/day/year
    ''' order. Formatting with the invariant culture keeps day and month from being swapped under
    ''' other regional settings.
    ''' </summary>
    Private Function FormatoDataFiltro(ByVal Data As Date) As String
        Return Data.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Inserts a milestone row holding only the worker code, IndiceMotivo as code and DataCor,
    ''' subject to checks. Dates outside the fixed lower and upper bounds and negative codes are
    ''' refused. An existing row with the same code ends the call for 101, or is deleted first for
    ''' the listed codes. The date must not precede a first row coded 101 or 18, nor follow a last
    ''' row coded 3 unless the code is 49 or 50. A row already on that date may be kept or
    ''' relabelled instead.
    ''' </summary>
    Public Sub AggiornaDateInCarriera(ByVal DataCor As Date, ByVal IndiceMotivo As Integer, Optional ByVal Stato As Integer = 0)
        Dim Codicemotivazione As Integer
        Dim DataPreruoloEffettiva As Date
        Dim DataRuoloEffettiva As Date
        Dim DataRuoloFittizia As Date
        Dim DataInizialeCarriera As Date
        Dim DataPrec As Date
        Dim Condizione As String
        Dim Motivo As String
        Dim DatiCarr As DataView

        Dim indice As Integer
        Dim indice1 As Integer

        On Error GoTo errore

        DataInizialeCarriera = DateSerial(1960, 1, 1)
        If DataCor <= DataInizialeCarriera Then
            MsgBar("Errore: La data sembra errata, troppo bassa", 0)
            Stato = -1
            Exit Sub
        End If
        If DataCor > #1/1/2050# Then
            MsgBar("Errore: La data sembra errata, troppo alta", 0)
            Stato = -1
            Exit Sub
        End If
        If IndiceMotivo < 0 Then
            MsgBar("Errore: Le motivazioni sembrano errate", 0)
            Stato = -1
            Exit Sub
        End If

        DatiCarr = New DataView
        DatiCarr.Table = VbAvvioPensione.DsCarriera.Tables("DatiCarriera")
        DatiCarr.AllowEdit = True
        ' Sorting by code lets Find return one row with the requested code. For 2, 3, 4, 7, 15 and
        ' 18 to 22 that row is deleted so the new date replaces the old one. For 101 the call ends
        ' without change, with a message when the dates differ.
        DatiCarr.Sort = "CodiceMotivazione"

        indice1 = DatiCarr.Find(IndiceMotivo)

        If indice1 >= 0 Then

            Select Case IndiceMotivo

                Case 101
                    If DataCor <> DatiCarr.Item(indice1).Item("Datacorrente") Then
                        MsgBar("Errore: Presenti due date di immissione in ruolo", 0)
                        Exit Sub
                    End If
                    Exit Sub

                Case 2, 3, 4, 7, 15, 18, 19, 20, 21, 22
                    DatiCarr.Item(indice1).Delete()
                    DatiCarr.Table.AcceptChanges()
            End Select
        End If
        DatiCarr.Sort = "DataCorrente ASC"
        ' DataRuoloEffettiva is taken from the earliest row only when that row is coded 101 or 18.
        ' DataPreruoloEffettiva is taken from the latest row only when it is coded 3. Otherwise
        ' both keep the default Date value, which the lower-bound tests below treat as unset.
        If DatiCarr.Count <> 0 Then
            Codicemotivazione = DatiCarr.Item(0).Item("CodiceMotivazione")
            If Codicemotivazione = 101 Or Codicemotivazione = 18 Then _
            DataRuoloEffettiva = DatiCarr.Item(0).Item("DataCorrente")

            Codicemotivazione = DatiCarr.Item(DatiCarr.Count - 1).Item("CodiceMotivazione")
            If Codicemotivazione = 3 Then _
            DataPreruoloEffettiva = DatiCarr.Item(DatiCarr.Count - 1).Item("DataCorrente")

        End If

        If DataPreruoloEffettiva > #1/1/1960# And DataCor > DataPreruoloEffettiva Then
            If IndiceMotivo < 49 Or IndiceMotivo > 50 Then
                MsgBar("Attenzione: La data corrente è successiva alla data di pensionamento", 0)
                Exit Sub
            End If
        End If
        If DataRuoloEffettiva > #1/1/1960# And DataCor < DataRuoloEffettiva Then
            MsgBar("Attenzione: La data corrente è precedente alla data di immissione in ruolo", 0)
            Exit Sub
        End If

        If DatiCarr.Count <> 0 Then
            indice1 = -1

            ' With the view sorted by date, Find(DataCor) returns a row already on that date. The
            ' outcome depends on the code pair: the same code ends the call; 41 or 45 over 46 ends
            ' it; 50 over 3 ends it. 50 over any other code relabels that row as 50. 3 over a
            ' non-zero code relabels it as 3 and sets Motivazione from Motivo. Any other pair adds
            ' a second row on the same date.
            indice1 = DatiCarr.Find(DataCor)   ' Ruolo effettivo
            If indice1 >= 0 Then
                If IndiceMotivo = DatiCarr.Item(indice1).Item("Codicemotivazione") Then Exit Sub
                If IndiceMotivo = 41 And DatiCarr.Item(indice1).Item("Codicemotivazione") = 46 Then Exit Sub
                If IndiceMotivo = 45 And DatiCarr.Item(indice1).Item("Codicemotivazione") = 46 Then Exit Sub
                If IndiceMotivo = 50 And DatiCarr.Item(indice1).Item("Codicemotivazione") = 3 Then
                    DatiCarr.Table.AcceptChanges()
                    Exit Sub
                End If

                If IndiceMotivo = 50 And DatiCarr.Item(indice1).Item("Codicemotivazione") <> 3 Then
                    DatiCarr.Item(indice1).Item("Codicemotivazione") = IndiceMotivo
                    DatiCarr.Table.AcceptChanges()
                    Exit Sub
                End If

                ' Modifica del 18/01/2008 -inserimento percentuale di cambio  TFS/TFR
                If IndiceMotivo = 3 And DatiCarr.Item(indice1).Item("Codicemotivazione") Then
                    DatiCarr.Item(indice1).Item("Codicemotivazione") = IndiceMotivo
                    DatiCarr.Item(indice1).Item("Motivazione") = Motivo
                    Exit Sub
                End If
            End If
        End If
        Dim NuovaRiga As DataRowView
        ' AddNew on the view puts the row into the underlying table. Columns other than worker,
        ' code and date stay empty for the fill passes to carry forward later.
        NuovaRiga = DatiCarr.AddNew
        NuovaRiga.Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        NuovaRiga.Item("CodiceMotivazione") = IndiceMotivo
        NuovaRiga.Item("DataCorrente") = DataCor
        NuovaRiga.EndEdit()
        DatiCarr.Table.AcceptChanges()

        ' Sorted by date then code, rows are removed from the top until a code-101 row comes
        ' first, so the career starts at the earliest 101 row. The table must already hold a 101
        ' row, or this loop removes every row.
        DatiCarr.Sort = "DataCorrente ASC, CodiceMotivazione"
        Do While DatiCarr.Count > 0
            Dim Codi As Integer = DatiCarr.Item(0).Item("CodiceMotivazione")
            If Codi = 101 Then
                Exit Do
            End If
            DatiCarr.Item(0).Delete()
        Loop
        DatiCarr.Table.AcceptChanges()

        Exit Sub

errore:
        ' Error 5 resumes silently at the next statement. Any other error is shown and execution
        ' also resumes at the next statement, so one failing step does not stop the rest of the
        ' routine.
        Select Case Err.Number
            Case 5
                Resume Next
        End Select
        ShowError()
        Resume Next
    End Sub
    ''' <summary>
    ''' Splits the worker's service history into periods of constant worked/full hour ratio, up to
    ''' the day before the contributory start. It appends one DatiOreGiorno row per period with
    ''' start, end, day count, worked hours and full hours. It works on a copy of the worker's
    ''' ServiziRuolo rows, adding an entry row and sometimes a closing row. Duty 13 or 14 and
    ''' TipoCalcoloPensione "C" return True at once; an empty ServiziRuolo table takes no early
    ''' exit.
    ''' </summary>
    Public Function CalcolaOreGiorno() As Boolean
        Dim RigaDatiOreGiorno As DataRow
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        Dim Differenza_Giorni As Long
        Dim DataInizioContrib As Date
        Dim DataInizioRipLocal As Date
        Dim DataInizioRip_Sav As Date
        Dim DataInizioContributivo As Date
        Dim DataInizio As Date
        Dim DataFineRip As Date
        Dim Giorni_Preruolo As Long
        Dim DataCessazione As Date
        Dim OreMans As Integer
        Dim OrePart As Integer
        Dim SavRip As Integer
        Dim FlagPreruolo As Boolean
        Dim SavOrepart As Integer
        Dim ServiziRuolo() As DataRow
        Dim TrovataPreruolo As Boolean
        Dim TotDaOre As Long
        Dim TotDisposto As Long
        Dim Indice As Integer
        Dim IndiceCar As Integer
        Dim QueCarriera As DataView
        Dim QueServizi As DataView
        Dim TabellaServiz As DataTable
        Dim RapportoCalcolato As Single
        Dim RapportoCorrrernte As Single
        Dim OrepartCorrente As Integer
        Dim OreMansCorrente As Integer
        Dim OreMansRif As Integer
        Dim DataIniz_Prec As Date
        Dim DatiServiz As DataView
        Dim IndRecInserito As Single
        Dim ScodaServizi As Integer
        Dim Ultimoelemento As Integer
        Dim DataServizio As Date
        Dim Valore As Single
        Dim Response As String
        Dim RetVal As Short

        If VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Count = 0 Then

        ElseIf VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True) = 13 Or VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True) = 14 Then
            Return True

        ElseIf VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "C" Then
            Return True

        End If

        'Modifica  13/06/2007
        'Validità della data
        DataInizioContrib = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo.AddDays(-1)
        DataInizioRipLocal = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo.AddDays(-1)
        DataIniz_Prec = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        DatiServiz = New DataView(VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo"))
        DatiServiz.RowFilter = "codicelavoratore = '" & VbAvvioPensione.DatiAnagrafe.CodiceDipende.Replace("'", "''") & "'"
        DatiServiz.Sort = "DataInizio  ASC"
        ' ToTable copies the filtered, date-sorted rows into a new table, so the rows added to
        ' QueServizi below never reach ServiziRuolo.
        TabellaServiz = DatiServiz.ToTable
        QueServizi = New DataView(TabellaServiz)
        QueServizi.Sort = "DataInizio Asc"
        Try
            'Più servizi immessi nello stesso giorno
            SavRip = VBLeggeImporti.Oremansione(VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True))
            Dim NewRow As DataRow = QueServizi.Table.NewRow
            NewRow("codiceLavoratore") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            NewRow("codiceMotivazione") = 101
            NewRow("DataInizio") = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
            NewRow("CodiceMansione") = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True)
            NewRow("Oremansione") = SavRip
            NewRow("Orariosvolto") = SavRip
            NewRow("AnnoClasseStipendio") = 0
            NewRow("posizionestipendio") = 0
            QueServizi.Table.Rows.Add(NewRow)
            QueServizi.Table.AcceptChanges()

        Catch ex As DuplicateNameException
            Response = "Data Immissione in ruolo presente"
            RetVal = 0
            MsgBar(Response, RetVal)

        Catch ex As Exception
            MostraErrore(ex, " Inserimento data Immissione - Errore in calcolo part-time", "")
        End Try
        IndRecInserito = -1
        FlagPreruolo = False
        ' IndRecInserito ends on the index of the first row after DataInizioContrib. When no row
        ' is later, it ends on the last index, which the next block copies.
        For Each Riga As DataRow In QueServizi.ToTable.Rows
            IndRecInserito = IndRecInserito + 1
            If Riga.Item("DataINizio") > DataInizioContrib Then
                FlagPreruolo = True : Exit For
            End If
        Next

        'Inserire un preruolo fittizio
        If FlagPreruolo = False Then
            ' With no service after the cutoff, a closing row coded 27 dated DataInizioContrib is
            ' added. It copies duty, hours, class and position from the last row, giving the main
            ' loop an end boundary exactly at the cutoff.
            Dim RigaPreruolo As DataRow = QueServizi.Table.NewRow()
            RigaPreruolo("CodiceLavoratore") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            RigaPreruolo("DataInizio") = DataInizioContrib
            RigaPreruolo("CodiceMansione") = QueServizi.Item(CInt(IndRecInserito)).Item("CodiceMansione")
            RigaPreruolo("Oremansione") = QueServizi.Item(CInt(IndRecInserito)).Item("Oremansione")
            RigaPreruolo("Orariosvolto") = QueServizi.Item(CInt(IndRecInserito)).Item("Orariosvolto")
            RigaPreruolo("AnnoClasseStipendio") = QueServizi.Item(CInt(IndRecInserito)).Item("AnnoClasseStipendio")
            RigaPreruolo("codiceMotivazione") = 27
            '2/10/2018
            RigaPreruolo("posizionestipendio") = QueServizi.Item(CInt(IndRecInserito)).Item("posizionestipendio")
            QueServizi.Table.Rows.Add(RigaPreruolo)
            QueServizi.Table.AcceptChanges()
        End If

        '_______________________________________________________
        If QueServizi.Count <= 1 Then
            MsgBar("Calcolo ore partime: Errore, Mancano i dati di carriera", 0)
            Return False
        End If
        '_______________________________________________
        'Consolida tutti i servizi
        SavRip = 1
        ScodaServizi = QueServizi.Count
        Ultimoelemento = ScodaServizi - 1
        Indice = 0
        Try
            'Attenzione al ricalcolo della carriera messo insieme ai servizi
            '12_10_2018

            Do

                ' When the earliest row is not coded 101, the first period still starts at the
                ' economic immission date held in DataIniz_Prec.
                If Indice = 0 And QueServizi.Item(0).Item("codiceMotivazione") <> 101 Then
                    DataServizio = DataIniz_Prec
                Else
                    DataServizio = QueServizi.Item(Indice).Item("DataInizio")
                End If

                OreMans = QueServizi.Item(Indice).Item("Oremansione")
                OrePart = QueServizi.Item(Indice).Item("Orariosvolto")

                '2/10/2018 
                'Associato al part-time perche' l'orario è diverso al denominatore. Nel caso successivo, probabilmente è cambiata la mansione.
                If OrePart > OreMans Then OrePart = OreMans Else If OrePart <= 0 Then OrePart = OreMans

                ' Worked hours are capped at full hours and replaced by them when zero or
                ' negative, so the ratio stays at most 1. For example, 18 of 36 gives 0.5 and 40
                ' of 36 gives 1.
                RapportoCalcolato = (OrePart / OreMans)

                Do

                    ' The inner loop advances Indice while each row's worked/full ratio equals the
                    ' period's ratio. It stops at the first different ratio, a row coded 49, a row
                    ' after DataPensioneVecchiaia, or the last row. Indice then points at the row
                    ' that opens the next period.
                    Indice = Indice + 1

                    If Indice >= QueServizi.Count - 1 Then Exit Do

                    OrepartCorrente = QueServizi.Item(Indice).Item("CodiceMotivazione")

                    OreMansCorrente = QueServizi.Item(Indice).Item("OrarioSvolto")
                    'Possibile errore se erano tutti uguali all'orario a tempo pieno
                    OreMansRif = QueServizi.Item(Indice).Item("OreMansione")

                    RapportoCorrrernte = OreMansCorrente / OreMansRif

                    'Se si verifica la prima ragione di rottura esci 
                    If RapportoCalcolato <> RapportoCorrrernte Or QueServizi.Item(Indice).Item("codiceMotivazione") = 49 Then Exit Do
                    If QueServizi.Item(Indice).Item("DataInizio") > VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia Then Exit Do

                Loop

                ' When the stopping row lies after the cutoff, the period ends at
                ' DataInizioContrib itself. Reaching the last row also sets SavRip to 0 and ends
                ' the period on that row's date.
                If QueServizi.Item(Indice).Item("DataInizio") > DataInizioContrib Then
                    DataInizio = DataInizioContrib
                    SavRip = 0
                Else

                    If Indice >= QueServizi.Count - 1 Then
                        SavRip = 0
                        DataInizio = QueServizi.Item(Indice).Item("DataInizio")
                    Else
                        DataInizio = QueServizi.Item(Indice).Item("DataInizio")
                    End If

                End If

                SavOrepart = 0
                ' Days are counted on a 360-day year of 30-day months: 2 years 3 months 10 days
                ' gives 720 + 90 + 10 = 820. Valore is the worked share of that span and falls
                ' back to 1 when the full-hours total is zero.
                CalcDiffDate(DataServizio, DataInizio.AddDays(-SavRip), Anni, Mesi, Giorni, False)
                Differenza_Giorni = CLng((Anni * 360) + (Mesi * 30) + Giorni)
                TotDisposto = CLng(Differenza_Giorni * OrePart)
                TotDaOre = CLng(Differenza_Giorni * OreMans)
                If TotDaOre > 0 Then
                    Valore = CSng(TotDisposto / TotDaOre)
                Else
                    Valore = 1
                End If

                ' A row is written only for a period of positive length, so services sharing a
                ' start date produce no zero-length rows.
                If DataInizio > DataServizio Then
                    ' Modifica del 08/04/2013  no Rows.Add() bensì gestione datatable completa
                    Dim RwGiorni As DataRow = VbAvvioPensione.DsCalcoli.Tables("DatiOreGiorno").NewRow()
                    RwGiorni("DataInizio") = DataServizio
                    RwGiorni("DataFine") = DataInizio.AddDays(-SavRip)
                    RwGiorni("Giorni") = Differenza_Giorni
                    RwGiorni("OreFatte") = OrePart
                    RwGiorni("OreMansione") = OreMans
                    VbAvvioPensione.DsCalcoli.Tables("DatiOreGiorno").Rows.Add(RwGiorni)
                    VbAvvioPensione.DsCalcoli.Tables("DatiOreGiorno").AcceptChanges()
                End If
                ' The loop ends after a period that stops at a row coded 49 or at a cutoff.
                ' Otherwise the next pass starts its period at the row where the ratio changed.
                If QueServizi.Item(Indice).Item("codiceMotivazione") = 49 Or SavRip = 0 Then Exit Do

            Loop While Indice <= ScodaServizi - 1

        Catch ex As DuplicateNameException
        Catch ex As Exception
            MostraErrore(ex, "Calcolo rapporto orefatte/oredafare", "")
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Adds class-change rows (code 30) to DatiCarriera beyond the latest class reached, and
    ''' returns False only on an empty table. It returns True unchanged when the last row is not
    ''' after DataFine95 or its duty is 13 or 14. From the date the current class was first held, it
    ''' asks TrovaFasciaStipendio for the next position and date. It inserts a row at each change
    ''' and continues from the new date until no position is found or class 35 or 40 is reached.
    ''' </summary>
    Friend Function CompletaCarriera() As Boolean
        '08/05/2010
        'Funzione attraverso cui si cercano il cambio classe e motivazioni della carriera stipendi aggiornando
        'la carriera in base a fascia e classe di inquadramento
        '____________________________________________________________________________
        Dim AnniAppoggio As Integer
        Dim DataCorrente As Date
        Dim DataFineCarriera As Date
        Dim ArrMotivazioni As String
        Dim Classi As DataView
        Dim TrovaDiff As Boolean
        Dim Note As String
        Dim ContrattoDirettore As Boolean
        Dim ArrayMansione As Integer
        Dim DataRuoloPartiz As Date
        Dim AnniGiur As Integer
        Dim GiorniGiur As Integer
        Dim ClasseMomentanea As Integer
        Dim Inquadramento_ExSeggiere As Integer
        Dim MesiGrad As Integer
        Dim MesiTrovato As Integer
        Dim MesiPres As Integer
        Dim ClasseTrovata As Integer
        Dim ClasseCorrente As Integer
        Dim ClasseInferiore As Integer
        Dim CategoriaAttiva As Integer
        Dim DataCompimentoClasse As Date
        Dim ClasseUltima As Integer
        Dim ClassePartenza As Integer
        Dim CodMansPart As Integer
        Dim CodiceMotivazione As Integer
        Dim CodMot As Integer
        Dim CodMotivazione As Integer
        Dim CodMotivazione_Prec_S As Integer
        Dim CodMotivazione_S As Integer
        Dim DataServizio As Date
        Dim DataFascia As Date
        Dim DataInizioCarriera As Date
        Dim DataPrec As Date
        Dim DataSavUlt As Date
        Dim DataTrovata As Date
        Dim UltimePosCarriera As Integer
        Dim FascePrec As Integer
        Dim Gradprecedente As Integer
        Dim indice As Integer
        Dim Indmot As Integer
        Dim DV As DataView
        Dim NomeClassePreruolo As String
        Dim NomeClasseTrovata As String
        Dim DatiCarr As DataView
        Dim DatiTab As DataView
        Dim SavMesiPreruolo As Integer
        Dim NuovaRiga As DataRowView

        Dim Eta As Integer
        Dim codice_attivita As Integer
        Dim DataInizioImmisGiur As Date
        Dim DataCessazione As Date
        Dim DescrizioneTitolo As String
        Dim FasciaStipendiali As DataView
        Dim Stato As Integer
        Dim DataInizioPartConf As Date
        Dim DataTrovataPrec As Date
        Dim DataIniPrec As Date
        Dim Dtarecente As DateTime
        Dim RowCarr As DataRowView
        Dim SavCodMot As Integer
        Dim SavCodicemotivazione As Integer
        Dim NomeClassest As String

        Dim Progr As Integer
        Dim SavProgr As Integer
        Dim Rip() As DataRow

        Dim ScattoStip As Integer
        Dim Scattostip1 As Integer
        Dim CdfScattoclasse As Integer
        Dim CdfScattoclasse1 As Integer

        Dim RigaCorrente As Integer
        Dim CodMansione As Integer
        Dim FasciaTrovata As Integer
        Dim DataInizio As Date
        Dim NomeClasse As String
        Dim DataUlt As Date
        Dim NomeClasseRipiego As String

        If VbAvvioPensione.DsCarriera.DatiCarriera.Rows.Count = 0 Then
            MsgBar("ERRORE: Nessuna dato nella tabella carriera, Mesi non Calcolati", 0)
            Return False
        End If

        '' 09/07/2009
        '' ANNI Preruolo
        Dim MesiPreruolo As Integer = VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniPreruolo(True)
        Dim MesiPreruoloEffettivo As Integer = VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiPreruolo(True)
        Dim GiorniPreruoloEffettivo As Integer = VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniPreruolo(True)
        ' 11/01/2010 - data preruolo < data immissione ruolo
        Dim DataPreruoloEffettiva As Date = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
        Dim DataRuoloEffettiva As Date = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        Dim CodMansioneAttuale As Integer = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True)
        Dim DataFascia95 As Date = DataFine95.AddDays(1)
        Dim Fascia95 As Integer = 0
        Dim ScatoFinale As Integer = 0

        Call InquadramentoDopoConfermaRuolo(DataFascia95, DataPreruoloEffettiva, GiorniPreruoloEffettivo, CodMansioneAttuale, Fascia95, ScatoFinale)

        DatiCarr = New DataView
        DatiCarr.Table = VbAvvioPensione.DsCarriera.Tables("DatiCarriera")
        DatiCarr.Sort = "DataCorrente ASC"

        Dim DataRuoloFittizia As Date
        Dim RigaUltima As Integer = DatiCarr.Count - 1
        ' ClasseUltimo holds the last row's MansioneStipendio, a duty code, which is what the
        ' 13/14 test below checks.
        Dim ClasseUltimo As Integer = CInt(DatiCarr.Item(RigaUltima).Item("MansioneStipendio"))
        Dim UltimaData As Date = CDate(DatiCarr.Item(RigaUltima).Item("DataCorrente"))

        ' A career whose last row is on or before DataFine95 is returned as is.
        If UltimaData <= DataFine95 Then Return True
        Select Case ClasseUltimo
            Case 13, 14
                Return True
        End Select

        Dim ClasseRipiego As Integer
        Dim ClasseUltimaCarriera As Integer
        Dim DataImmissioneRuolo As Date
        Dim RigaAnte As Integer
        Dim ClasseAnte As Integer
        Dim DataAnte As Date
        Dim ClasseTrovataInCarriera As Integer
        Dim DataTrovataInCarr As Date
        Dim MesiUtili As Integer

        ' With a single row, that row's class, name and date are used directly.
        If DatiCarr.Count = 1 Then
            ClasseUltimaCarriera = CInt(DatiCarr.Item(0).Item("AnnoClasseStip"))
            NomeClasse = CStr(DatiCarr.Item(0).Item("NomeClasseStip"))
            DataUlt = CDate(DatiCarr.Item(0).Item("Datacorrente"))

            DataRuoloFittizia = DataUlt
            ClasseRipiego = ClasseUltimaCarriera
            NomeClasseRipiego = NomeClasse
        Else
            ' Walks back from the last row while the earlier class is not lower and the earlier row
            ' is after 1995 (steps from before 1996 all land on 12/31/1995). With classes 3,
            ' 8, 8 by date, DataUlt becomes the date of the first 8. With 9, 8, the 9 row is taken
            ' and ClasseUltimaCarriera becomes 9.
            RigaAnte = DatiCarr.Count - 1
            ClasseUltimaCarriera = CInt(DatiCarr.Item(RigaAnte).Item("AnnoClasseStip"))

            NomeClasse = CStr(DatiCarr.Item(RigaAnte).Item("NomeClasseStip"))
            DataUlt = CDate(DatiCarr.Item(RigaAnte).Item("Datacorrente"))

            Do Until RigaAnte <= 0
                RigaAnte = RigaAnte - 1
                ClasseAnte = CInt(DatiCarr.Item(RigaAnte).Item("AnnoClasseStip"))
                NomeClassest = CStr(DatiCarr.Item(RigaAnte).Item("NomeClasseStip"))

                If ClasseAnte < ClasseUltimaCarriera Or DatiCarr.Item(RigaAnte).Item("Datacorrente") <= DataFine95 Then

                    Exit Do
                Else
                    ClasseUltimaCarriera = ClasseAnte
                    DataUlt = CDate(DatiCarr.Item(RigaAnte).Item("Datacorrente"))
                End If
            Loop
            'Cerca la data di immissione in ruolo

            RigaAnte = 0

            '2009/07/31
            DataRuoloFittizia = CDate(DatiCarr.Item(RigaAnte).Item("Datacorrente"))

            ClasseRipiego = CInt(DatiCarr.Item(RigaAnte).Item("AnnoClasseStip"))
            NomeClasseRipiego = CStr(DatiCarr.Item(RigaAnte).Item("NomeClasseStip"))

            Do Until RigaAnte >= DatiCarr.Count - 1
                RigaAnte = RigaAnte + 1
                ClasseTrovataInCarriera = CInt(DatiCarr.Item(RigaAnte).Item("AnnoClasseStip"))
                NomeClasseTrovata = CStr(DatiCarr.Item(RigaAnte).Item("NomeClasseStip"))

                '08/05/2010
                If ClasseTrovataInCarriera < ClasseRipiego And DatiCarr.Item(RigaAnte).Item("Datacorrente") > DataFine95.AddDays(1) Then
                    Exit Do
                End If
                ClasseRipiego = ClasseTrovataInCarriera
                DataRuoloFittizia = CDate(DatiCarr.Item(RigaAnte).Item("Datacorrente"))
            Loop
        End If

        ' Only classes below 35 are extended. The row found by Find(DataUlt) on the date-sorted
        ' view supplies the duty code that every inserted row carries.
        If ClasseUltimaCarriera < 35 Then
            ClasseCorrente = ClasseUltimaCarriera
            RigaCorrente = DatiCarr.Find(DataUlt)
            CodMansione = DatiCarr.Item(RigaCorrente).Item("MansioneStipendio")
            DataSavUlt = DataUlt

            Do
                ' A False from TrovaFasciaStipendio ends the loop; for instance, a class reached
                ' exactly on the day after DataFine95 gets no further steps. An unchanged position
                ' ends the loop only at 35 or 40.
                If TrovaFasciaStipendio(1, CodMansione, ClasseCorrente, DataSavUlt, FasciaTrovata, DataTrovata) = False Then Exit Do

                ' Progressione dopo ogni 2 anni 1 classe

                If ClasseCorrente <> FasciaTrovata Then

                    DataInizio = DataTrovata

                    ' The new row sorts into the view at DataInizio. Its hours, position and
                    ' amounts stay empty for the fill passes in AggiornaCarriera. Its name comes
                    ' from NomeFascia for that date, duty and position.
                    NuovaRiga = DatiCarr.AddNew()
                    NuovaRiga.Item("codicedipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
                    NuovaRiga.Item("Datacorrente") = DataInizio
                    NuovaRiga.Item("AnnoClasseStip") = FasciaTrovata
                    NuovaRiga.Item("NomeClasseStip") = NomeFascia(DataInizio, CodMansione, FasciaTrovata)
                    NuovaRiga.Item("CodiceMotivazione") = 30
                    NuovaRiga.Item("Motivazione") = "Cambio classe"
                    NuovaRiga.Item("MansioneStipendio") = CodMansione
                    NuovaRiga.Item("Mansionefunzione") = CodMansione
                    NuovaRiga.EndEdit()
                    DatiCarr.Table.AcceptChanges()

                    DataSavUlt = DataTrovata
                    ClasseCorrente = FasciaTrovata

                Else
                    If ClasseCorrente = 35 Or ClasseCorrente = 40 Then Exit Do
                End If
            Loop

        End If
        Return True

    End Function

    ''' <summary>
    ''' Finds the salary position after (TipoRicerca 1) or before (2) FasciaIniziale in
    ''' PosizioniRetributive, and the date it is reached, counting one year per position unit. It
    ''' returns False with a message for too early a year, for the day after DataFine95, and for
    ''' duty codes outside 1 to 100. At the lowest position going back, or the highest (35 or 40
    ''' depending on the year) going forward, it returns True with the inputs unchanged.
    ''' </summary>
    Public Function TrovaFasciaStipendio(ByVal TipoRicerca As Integer, ByVal CodiceMansione As Integer, _
                        ByVal FasciaIniziale As Integer, ByVal DataIniziale As Date, _
                        ByRef FasciaTrovata As Integer, ByRef DataTrovata As Date, Optional ByRef Stato As Integer = 0) As Boolean
        'TipoRicerca   : tipo di selezione da effettuare a 1 ricerca successiva a 2 ricerca precedente


        Dim Anni As Integer
        Dim AnniAppo As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer

        If Not IsDate(DataIniziale) Then MsgBar("TrovaFasciaStip: Data errata ", 0) : Return False
        If Year(DataIniziale) < 1950 Then MsgBar("TrovaFasciaStip: Anno non valido ", 0) : Return False

        If DataIniziale = DataFine95.AddDays(1) Then MsgBar("TrovaFasciaStip: Per questa data impossibile il calcolo", 0) : Return False
        If CodiceMansione <= 0 Or CodiceMansione > 100 Then MsgBar("TrovaFasciaStip: Mansione non valida", 0) : Return False

        Anni = DataIniziale.Year
        Mesi = DataIniziale.Month
        Giorni = DataIniziale.Day

        If FasciaIniziale = 0 And TipoRicerca = 2 Then
            MsgBar("TrovaFasciaStip: Si è già alla fascia più bassa", 0)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        ElseIf Anni > 1995 And FasciaIniziale = 35 And TipoRicerca = 1 Then
            MsgBar("TrovaFasciaStip: Si è già alla fascia più alta", 0)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        ElseIf Anni <= 1995 And FasciaIniziale = 40 And TipoRicerca = 1 Then
            MsgBar("TrovaFasciaStip: Si è già alla fascia più alta", 0)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True

        End If

        Dim OreLevel As Integer
        Dim Positi As Integer

        ' LivelloStipendio maps the duty to a level, with 31 folded into 30. The level filters the
        ' older position rows, while the later rows are filtered by year only.
        OreLevel = LivelloStipendio(CodiceMansione)

        Select Case OreLevel
            Case 31
                OreLevel = 30
        End Select

        Dim CdfClasse As String = ""

        If Anni <= DataFine95.Year Then
            '30/11/2011 - 1 livello
            CdfClasse = "Anno = 1988 and Livello = " & OreLevel & ""
        Else
            CdfClasse = "Anno = 1995"
        End If


        ' The filter and sort stay on the shared DefaultView of PosizioniRetributive after the
        ' call, so other code reading that view sees them.
        VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive").DefaultView.RowFilter = Nothing
        VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive").DefaultView.RowFilter = CdfClasse
        VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive").DefaultView.Sort = "posizione"
        ' Find locates FasciaIniziale among the sorted positions, and the step then moves one row
        ' up or down. A backward step from the first row stays on it.
        Positi = VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive").DefaultView.Find(FasciaIniziale)

        If Positi >= 0 And TipoRicerca = 1 Then Positi = Positi + 1 Else If Positi > 0 And TipoRicerca = 2 Then Positi = Positi - 1

        FasciaTrovata = VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive").DefaultView.Item(Positi).Item("posizione")

        ' The result date is the start date plus as many years as the positions differ. Going from
        ' 3 to 8 lands five years later; going back from 8 to 3 lands five years earlier.
        AnniAppo = FasciaTrovata - FasciaIniziale
        Anni = Anni - AnniAppo

        DataTrovata = DataIniziale.AddYears(AnniAppo)

        ' Results stay on the same side of DataFine95 as the start. A later start never lands on
        ' or before DataFine95 (it becomes the following day), and an earlier start never passes
        ' it (it becomes DataFine95).
        If DataIniziale > DataFine95 Then
            If DataTrovata <= DataFine95 Then DataTrovata = DataFine95.AddDays(1)
        Else
            If DataIniziale <= DataFine95 AndAlso DataTrovata > DataFine95 Then DataTrovata = DataFine95
        End If
        Return True
    End Function
    ''' <summary>
    ''' Recomputes month counts and class fields on the given career view in date order. Unless the
    ''' all-contributory option is set, exactly one row coded 103 must exist, else the function
    ''' returns False. It also reads the dates of the rows coded 2 and 101, the class on the day
    ''' after DataFine95, and the first code-100 date. It leaves the view sorted by date with no
    ''' filter. The loop stops one row short, so the last row in date order is never updated.
    ''' </summary>
    Public Function AggiornaMesiInCarriera(ByRef DvDatiCarriera As DataView) As Boolean
        '-----------------------------------------------------------------------------
        'Aggiorna i mesi nella dataview della carriera eseguendo il calcolo della
        'carriera totale e del preruolo effettivo
        '30/06/2010
        Dim AnniEcon As Integer
        Dim ClasseFine95 As Byte
        Dim GiorniEcon As Byte
        Dim CodMans As Integer
        Dim MesiEcon As Integer
        Dim MesiPreruolo As Integer
        Dim MesiEffettivoTot As Integer
        Dim MesiGiur As Integer
        Dim MesiPreruolo_MesiEcon As Integer
        Dim MesiPreruolo_MesiTot As Integer
        Dim CodicePerComplete As Integer
        Dim AnniTotPreruolo As Integer
        Dim UltimaPosScatto As Integer
        Dim AnniGiur_Grad As Integer
        Dim ClasseAssolDebiti As Integer
        Dim VerificaPosizione As Integer
        Dim ScattoStip As Byte
        Dim DataFineMesiGiur As Date
        Dim DataServizio As Date
        Dim DataMesiEcon As Date
        Dim DataPensione As Date
        Dim DataRicerca As Date
        Dim DataRiferimentoEco As Date
        Dim indice As Integer
        Dim CodMansRuolo As Byte
        Dim OreMansioneCorrente As Integer
        Dim MesiTotali As Integer
        Dim DataAssolDebiti As Date
        Dim CondizioneRicerca As String = ""
        Dim CodiceMotivazione As Integer

        If DvDatiCarriera.Count = 0 Then
            MsgBar("ERRORE: Nessuna dato nella tabella carriera, Mesi non Calcolati", 0)
            Return False
        End If

        DvDatiCarriera.Sort = "CodiceMotivazione"

        If Not VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then

            CondizioneRicerca = "codicemotivazione = 103"

            DvDatiCarriera.RowFilter = CondizioneRicerca
            ' A count other than 1, whether zero or duplicate 103 rows, is treated as a missing
            ' pension date.
            If DvDatiCarriera.Count = 1 Then
                DataPensione = CDate(DvDatiCarriera.Item(0).Item("DataCorrente"))
            ElseIf DvDatiCarriera.Count <> 1 Then
                MsgBar("ERRORE: non è stata memorizzata la data di pensionamento", 0)
                Return False
            End If
        End If
        ' Each code lookup uses its own RowFilter, cleared before the next one so the filters
        ' never combine.
        DvDatiCarriera.RowFilter = Nothing
        CondizioneRicerca = "codicemotivazione = 2"
        DvDatiCarriera.RowFilter = CondizioneRicerca
        If DvDatiCarriera.Count = 1 Then
            DataFineMesiGiur = CDate(DvDatiCarriera.Item(0).Item("DataCorrente"))
        End If

        DvDatiCarriera.RowFilter = Nothing
        CondizioneRicerca = "codicemotivazione = 101"
        DvDatiCarriera.RowFilter = CondizioneRicerca

        If DvDatiCarriera.Count = 1 Then
            DataMesiEcon = CDate(DvDatiCarriera.Item(0).Item("DataCorrente"))
        End If

        DvDatiCarriera.RowFilter = Nothing

        DvDatiCarriera.Sort = "datacorrente asc"

        DataAssolDebiti = DataFine95.AddDays(1)
        ' The date is written in the invariant month/day/year form that filter expressions
        ' require, as FormatoDataFiltro does.
        CondizioneRicerca = "datacorrente = #" & DataAssolDebiti.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DvDatiCarriera.RowFilter = CondizioneRicerca

        If DvDatiCarriera.Count = 1 Then
            ClasseAssolDebiti = CInt(DvDatiCarriera.Item(0).Item("AnnoClassestip"))
        End If

        DvDatiCarriera.RowFilter = Nothing

        CondizioneRicerca = "CodiceMotivazione = 100"
        DvDatiCarriera.RowFilter = CondizioneRicerca
        ' Without a code-100 row, the first row of the unfiltered view is used, and the view is
        ' sorted by date at that point.
        If DvDatiCarriera.Count > 0 Then
            DataRiferimentoEco = CDate(DvDatiCarriera.Item(0).Item("DataCorrente"))
        Else
            DvDatiCarriera.RowFilter = Nothing
            DataRiferimentoEco = CDate(DvDatiCarriera.Item(0).Item("DataCorrente"))
        End If
        DvDatiCarriera.RowFilter = Nothing

        indice = 0
        DvDatiCarriera.Sort = "datacorrente asc"

        Do Until indice >= DvDatiCarriera.Count - 1

            CodiceMotivazione = CInt(DvDatiCarriera.Item(indice).Item("CODICEMotivazione"))
            DataServizio = CDate(DvDatiCarriera.Item(indice).Item("DataCorrente"))

            ' ScattoStip is a Byte, so a class outside 0 to 255 raises an overflow on conversion.
            ScattoStip = CByte(DvDatiCarriera.Item(indice).Item("AnnoClassestip"))
            ' Codes 100 and 30 derive total months from the class counted as years, so class 8
            ' gives 96. Other codes start from the row's stored Mesitotali.
            If CodiceMotivazione = 100 Or CodiceMotivazione = 30 Then
                MesiTotali = ScattoStip * 12
            Else
                MesiTotali = CInt(DvDatiCarriera.Item(indice).Item("Mesitotali"))
            End If
            OreMansioneCorrente = CInt(DvDatiCarriera.Item(indice).Item("MansioneStipendio"))

            Select Case CodiceMotivazione

                Case 1
                    MesiTotali = 0
                    MesiGiur = 0
                    MesiEcon = 0
                    MesiEffettivoTot = 0
                    CodMansRuolo = CByte(OreMansioneCorrente)
                    DataRicerca = DataServizio
                    DataMesiEcon = DataServizio

                ' For these codes with class 0, the months since the previous row are added to the
                ' previous class in months, rounding up when more than 25 days remain. Example:
                ' previous class 8 and a gap of 1 year 2 months 27 days give 96 + 15 = 111. With a
                ' non-zero class, the total is simply class times 12.
                Case 2, 27, 3, 45, 47, 48, 49, 50, 55
                    If DvDatiCarriera.Item(indice).Item("AnnoClasseStip") = 0 Then
                        DataRicerca = CDate(DvDatiCarriera.Item(indice - 1).Item("datacorrente"))
                        ScattoStip = CByte(DvDatiCarriera.Item(indice - 1).Item("AnnoClasseStip"))
                        CalcDiffDate(DataRicerca, DataServizio, AnniEcon, MesiEcon, GiorniEcon, CodicePerComplete)
                        If GiorniEcon > 25 Then MesiEcon = MesiEcon + 1
                        MesiEcon = AnniEcon * 12 + MesiEcon
                        MesiTotali = ScattoStip * 12 + MesiEcon
                    Else
                        MesiTotali = DvDatiCarriera.Item(indice).Item("AnnoClasseStip") * 12
                    End If

                Case 310
                    If GiorniEcon > 15 Then MesiEcon = MesiEcon + 1
                    MesiTotali = MesiEcon + MesiPreruolo_MesiTot
                    MesiEffettivoTot = MesiEcon + MesiPreruolo_MesiEcon
                    MesiGiur = MesiTotali - MesiPreruolo
                    DataPensione = DataServizio
                    AnniTotPreruolo = MesiTotali \ 12

            End Select

            If DataServizio >= DataFine2000 And CodMans = 13 Then AnniGiur_Grad = 0

            If CodiceMotivazione = 2 Then
                VerificaPosizione = CInt(Trim(CStr(ScattoStip)))
            ElseIf CodiceMotivazione = 100 Then
                ScattoStip = CByte(DvDatiCarriera.Item(indice).Item("AnnoClasseStip"))
            End If

            ' Every processed row gets AnnoClasseStip back from ScattoStip and a placeholder class
            ' name. The splits use integer division, so 111 months becomes 9 years and 3 months.
            DvDatiCarriera.Item(indice).Item("AnnoClasseStip") = ScattoStip
            DvDatiCarriera.Item(indice).Item("NomeClasseStip") = "&&&&&&&&&"

            DvDatiCarriera.Item(indice).Item("MesiTotali") = MesiTotali
            DvDatiCarriera.Item(indice).Item("MesiGiuridici") = MesiGiur
            DvDatiCarriera.Item(indice).Item("MesiFunzione") = MesiEffettivoTot
            DvDatiCarriera.Item(indice).Item("Anni_Totali") = MesiTotali \ 12
            DvDatiCarriera.Item(indice).Item("Mesi_Totali") = MesiTotali Mod 12

            DvDatiCarriera.Item(indice).Item("Anni_Economici") = MesiGiur \ 12
            DvDatiCarriera.Item(indice).Item("Mesi_Economici") = MesiGiur Mod 12

            DvDatiCarriera.Table.AcceptChanges()
            indice = indice + 1

            Select Case DataServizio
                Case DataFine95
                    UltimaPosScatto = ClasseFine95
            End Select

        Loop

        Return True

    End Function
    ''' <summary>
    ''' Fills blank duty codes on the career view, then sets NomeMansione and OreMansione on every
    ''' row from TabMansione. A row coded 101 must exist, since its MansioneStipendio seeds the
    ''' carry-forward, and each row's MansioneStipendio must be present in TabMansione. Returns True
    ''' boxed in Object after both passes, or False on an empty view. It leaves the view sorted by
    ''' Datacorrente.
    ''' </summary>
    Public Function AggiornaMansioneInCarriera(ByRef DvDatiCarriera As DataView) As Object
        'Assegna una mansione per ogni riga della dataview senza considerare mai a 0 la mansione
        'Nella prossima versione l'implementazione deve essere eseguita per la ricerca delle mansioni possedute
        '*********************************************************************
        Dim Codicemansione As Integer
        Dim CodiceMansioneBaka As Integer
        Dim RigaCorrente As Integer
        Dim CodiceMotivazione As Integer
        Dim OreMans As Integer
        Dim indice As Integer
        Dim NomeMansione As String
        Dim RowCarriera As DataRow
        Dim IndiceMot As Integer

        If DvDatiCarriera.Count = 0 Then
            MsgBox("Errore: Manca la carriera", MsgBoxStyle.Critical, "Attenzione - Aggiorna Mansione")
            Return False
        End If
        DvDatiCarriera.Sort = "Codicemotivazione"
        IndiceMot = DvDatiCarriera.Find("101")
        Codicemansione = CInt(DvDatiCarriera.Item(IndiceMot).Item("MansioneStipendio"))

        'Ricerca sequenziale della mansione precedente
        DvDatiCarriera.Sort = "Datacorrente"
        indice = 0
        Do
            ' A DBNull cell converts to an empty string, so ToString <> "" separates filled from
            ' blank cells. A blank MansioneStipendio takes the last one seen. CodiceMansioneBaka
            ' follows the most recent filled value of either column, with MansioneFunzione taking
            ' precedence within a row, and a blank MansioneFunzione takes that value.
            If DvDatiCarriera.Item(indice).Item("MansioneStipendio").ToString <> "" Then
                Codicemansione = CInt(DvDatiCarriera.Item(indice).Item("MansioneStipendio"))

                CodiceMansioneBaka = Codicemansione
            Else

                DvDatiCarriera.Item(indice).Item("MansioneStipendio") = Codicemansione
                DvDatiCarriera.Table.AcceptChanges()
            End If

            If DvDatiCarriera.Item(indice).Item("MansioneFunzione").ToString <> "" Then
                CodiceMansioneBaka = CInt(DvDatiCarriera.Item(indice).Item("MansioneFunzione"))
            Else
                DvDatiCarriera.Item(indice).Item("MansioneFunzione") = CodiceMansioneBaka
                DvDatiCarriera.Table.AcceptChanges()
            End If

            indice = indice + 1
            If indice > DvDatiCarriera.Count - 1 Then Exit Do
        Loop

        ' This pass walks the table's rows, so order does not matter. CodiceMotivazione here holds
        ' the row's MansioneStipendio, which is the TabMansione key.
        For Each RowCarriera In DvDatiCarriera.Table.Rows

            CodiceMotivazione = CInt(RowCarriera("MansioneStipendio"))

            '09/07/2009

            VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView.Sort = "codicemansione"

            RigaCorrente = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView.Find(CodiceMotivazione)   '09/07/2009 e '27/05/2009

            NomeMansione = CStr(VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView.Item(RigaCorrente).Item("nomemansione"))
            OreMans = CInt(VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView.Item(RigaCorrente).Item("oremansione"))

            RowCarriera("NomeMansione") = NomeMansione
            RowCarriera("OreMansione") = OreMans

            RowCarriera.EndEdit()


        Next

        Return True

    End Function
    ''' <summary>
    ''' Fills blank class, class-name and position cells with the last filled values in date order.
    ''' Blanks before the first filled row receive 0 and an empty name. Returns False only for an
    ''' empty view and leaves it sorted by Datacorrente, the order AggiornaOreInCarriera relies on.
    ''' </summary>
    Friend Function AggiornaClassi(ByRef DvDatiCarriera As DataView) As Object
        'Classi Complete
        'Assegna classe e scatto per ogni riga della dataview riportando i valori precedenti
        '____________________________________________________________________________________________

        Dim Riga As Integer

        If DvDatiCarriera.Count = 0 Then
            MsgBox("Errore: Mancano le mansioni", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        Dim ClasseString As Integer = 0
        Dim NomeClassString As String = ""
        Dim ScattoStripString As Integer = 0

        'Ordinamento per calcolo classe
        DvDatiCarriera.Sort = "Datacorrente"
        Riga = 0

        Do
            ' Class and name are carried as a pair. With classes 5, blank, blank, 8 in date order,
            ' both blanks become 5 and take the first row's name.
            If DvDatiCarriera.Item(Riga).Item("annoClassestip").ToString <> "" Then
                ClasseString = CInt(DvDatiCarriera.Item(Riga).Item("annoClassestip"))
                NomeClassString = CStr(DvDatiCarriera.Item(Riga).Item("NomeClassestip"))
            Else
                DvDatiCarriera.Item(Riga).Item("annoClasseStip") = ClasseString
                DvDatiCarriera.Item(Riga).Item("NomeClasseStip") = NomeClassString
                DvDatiCarriera.Table.AcceptChanges()

            End If
            Riga = Riga + 1
            If Riga > DvDatiCarriera.Count - 1 Then Exit Do
        Loop
        Riga = 0
        ' Position is carried in its own pass, so a row that has a class but no position still
        ' inherits the previous position.
        Do
            If DvDatiCarriera.Item(Riga).Item("ScattoStip").ToString <> "" Then

                ScattoStripString = CInt(DvDatiCarriera.Item(Riga).Item("Scattostip"))
            Else
                DvDatiCarriera.Item(Riga).Item("Scattostip") = ScattoStripString
                DvDatiCarriera.Table.AcceptChanges()
            End If
            Riga = Riga + 1
            If Riga > DvDatiCarriera.Count - 1 Then Exit Do
        Loop
        Return True

    End Function
    ''' <summary>
    ''' Fills worked hours and the worked/full ratio on rows with blank or zero worked hours,
    ''' walking the view in its current order. Full hours come from the row's oremansione or, when
    ''' blank, from VBLeggeImporti.Oremansione for its duty code. Rows that already have hours keep
    ''' them, and their RapportoOre is not recomputed.
    ''' </summary>
    Friend Function AggiornaOreInCarriera(ByRef DvDatiCarriera As DataView) As Boolean
        'Carica i dati per le ore fatte e il part-time
        '
        Dim CodiceMotivazione As Integer
        Dim Codicemansione As Integer
        Dim Indice As Integer
        Dim Orefatte As Integer
        Dim OreRifMans As Integer
        Dim OrePartAnte As Integer
        Dim Oreaggiuntive As Integer
        Dim RigaCorrente As DataRowView
        Dim Response As String
        Dim RetVal As Short

        If DvDatiCarriera.Count = 0 Then
            Response = "ERRORE: Nessuna data memorizzata ore non aggornate"
            RetVal = 0
            MsgBar(Response, RetVal)
            Return False
        End If
        Response = "Carico le ore fatte"
        RetVal = 0
        MsgBar(Response, RetVal)
        OrePartAnte = 0
        Orefatte = 0
        Oreaggiuntive = 0
        OreRifMans = 0
        Indice = 0

        For Each RigaCorrente In DvDatiCarriera
            CodiceMotivazione = RigaCorrente("codicemotivazione")

            If RigaCorrente("oremansione").ToString <> "" Then
                OreRifMans = CInt(RigaCorrente("oremansione"))
            Else
                Codicemansione = CInt(RigaCorrente("mansionestipendio"))
                OreRifMans = VBLeggeImporti.Oremansione(Codicemansione)
            End If
            If RigaCorrente("orefatte").ToString <> "" Then
                Orefatte = CInt(RigaCorrente("orefatte"))
            Else
                Orefatte = 0
            End If

            ' Rows coded 3, 30, 101, 102 or 103 default to full time; other rows inherit the
            ' previous row's hours. For example, previous 18 and full 36 give a blank row coded 45
            ' the value 18 and RapportoOre 0.5. A first row with another code inherits 0.
            If Orefatte = 0 Then
                Select Case CodiceMotivazione
                    Case 3, 30, 101, 102, 103
                        Orefatte = OreRifMans
                    Case Else
                        Orefatte = OrePartAnte
                End Select
                RigaCorrente("orefatte") = Orefatte
                RigaCorrente("RapportoOre") = Orefatte / OreRifMans
            End If
            ' OrePartAnte takes each row's hours, stored or defaulted, so values chain forward row
            ' by row.
            OrePartAnte = Orefatte
        Next


        Return True

    End Function

    ''' <summary>
    ''' Fills blank extra-hours cells in date order with the last filled value, starting from 0, and
    ''' sets the date sort itself.
    ''' </summary>
    Private Function AggiornaOreAggiuntive(ByRef DvDatiCarriera As DataView) As Boolean
        'Carica le ore aggiuntive riportando i valori precedenti
        '
        Dim Indice As Integer
        Dim OreAggiuntive As Integer
        Dim Response As String
        Dim RetVal As Short

        If DvDatiCarriera.Count = 0 Then
            Response = "ERRORE: Nessuna data memorizzata ore non aggornate"
            RetVal = 0
            MsgBar(Response, RetVal)
            Return False
        End If
        Response = "Carico le ore aggiuntive"
        RetVal = 0
        MsgBar(Response, RetVal)
        '
        OreAggiuntive = 0
        DvDatiCarriera.Sort = "Datacorrente ASC"
        Indice = 0

        Do
            If DvDatiCarriera.Item(Indice).Item("oreaggiuntive").ToString <> "" Then
                OreAggiuntive = CInt(DvDatiCarriera.Item(Indice).Item("oreaggiuntive"))
            Else
                DvDatiCarriera.Item(Indice).Item("oreaggiuntive") = OreAggiuntive
                DvDatiCarriera.Table.AcceptChanges()
            End If
            Indice = Indice + 1
            If Indice > DvDatiCarriera.Count - 1 Then Exit Do
        Loop

        Return True

    End Function
    ''' <summary>
    ''' Adds a row with worker code, date and code to RiepilogoImportiStipendi and returns True. It
    ''' returns False without adding for code 9, for dates not after DataFine92, and when a row with
    ''' the same DataCorrente already exists. The new row is not accepted, so it stays in the Added
    ''' state.
    ''' </summary>
    Public Function AggiornaDateInTabellaStipendiSet(ByVal Datacorrente As Date, ByVal Motivazione As Integer) As Boolean
        Dim DataCorr As Date
        Dim Rigacorrente As DataRow
        Dim DrDatiCalcolati As DataView
        Dim Condizione As String
        Dim Indice As Integer


        Select Case Motivazione
            Case 9
                Return False

        End Select
        Select Case Motivazione
            Case 9
                Return False
        End Select

        If Datacorrente <= DataFine92 Then

            Return False
        End If

        DataCorr = Datacorrente
        If VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Count <> 0 Then
            'Esiste la tabella
            Condizione = "Datacorrente = #" & CStr(DataCorr) & "#"
            DrDatiCalcolati = New DataView(VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi)
            DrDatiCalcolati.Sort = "Datacorrente"
            ' Find on the view sorted by DataCorrente is what detects an existing row for the same
            ' date.
            Indice = DrDatiCalcolati.Find(DataCorr)
            If Indice >= 0 Then Return False
        End If

        Rigacorrente = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
        Rigacorrente("CodiceDipende") = VbAvvioPensione.CodiceDipende
        Rigacorrente("DataCorrente") = Datacorrente
        Rigacorrente("codiceMotivazione") = Motivazione

        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(Rigacorrente)
        Return True

    End Function
    ''' <summary>
    ''' Returns the months of this worker's DatiPeriodiPensione rows flagged validopensione with
    ''' CodiceDato 1 to 5 or 7. It returns 0 with a message when no flagged rows exist. As a side
    ''' effect, it copies DatiAnagrafe.CodiceDipende into VbAvvioPensione.CodiceDipende.
    ''' </summary>
    Friend Function MesiPreruoloBuon() As Integer
        'Calcola e restituisce il numero di mesi dei servizi utili alla pensione
        '
        Dim AnniServ As Integer
        Dim Giorni As Integer
        Dim i As Integer
        Dim MesiServ As Integer
        Dim NumeroMesi As Integer = 0
        Dim ArrayServizi As String

        VbAvvioPensione.CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        ArrayServizi = "codicelavoratore = '" & VbAvvioPensione.CodiceDipende.Replace("'", "''") & "' and validopensione = true "
        Dim Servizi() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(ArrayServizi)

        If Servizi.Length = 0 Then
            MsgBar("ERRORE: Servizi utili alla pensione non trovati ", 0)
            NumeroMesi = 0
        Else
            i = 0
            Do Until i >= Servizi.Length
                'Se non e' stato richiesto il riscatto dei precontributivi prima del 95 non sommarli come anni riscattati
                Select Case CInt(Servizi(i).Item("CodiceDato"))
                    Case 1, 2, 3, 4, 5, 7
                        AnniServ = AnniServ + Servizi(i).Item("anni")
                        MesiServ = MesiServ + Servizi(i).Item("mesi")
                        Giorni = Giorni + Servizi(i).Item("giorni")
                    Case Else
                        'Servizio non valido per la pensione
                End Select
                i = i + 1
            Loop

            ' Days above 30 become whole months, and a remainder over 15 adds one more month.
            ' Example: 10 years, 3 months and 47 days gives 1 month with 17 left, then one more
            ' month, for 120 + 5 = 125. Exactly 30 days is not converted by the first step but
            ' still adds a month through the second.
            If Giorni > 30 Then
                MesiServ = MesiServ + (Giorni \ 30)
                Giorni = Giorni Mod 30
            End If

            If Giorni > 15 Then
                MesiServ = MesiServ + 1
            End If

            '21/11/2007
            NumeroMesi = (AnniServ * 12) + MesiServ
        End If

        Return NumeroMesi

    End Function
    ''' <summary>
    ''' Maps a class in years to a band label whose set depends on the date. From DataFine95 up to
    ''' the cut-off in the first Case, the lowest bands are "0-2" and "3-8"; after it they merge
    ''' into "0-8". So class 5 gives "3-8" before and "0-8" after. Dates before DataFine95 give
    ''' "--", and a class matching no band, such as a negative one, falls through to "NN".
    ''' </summary>
    Friend Function Nomeclasse95(ByVal DataCorrente As Object, ByVal AnnoClasse As Object) As String

        Select Case DataCorrente
            Case DataFine95 To #8/31/2011#

                Select Case AnnoClasse
                    Case 0 To 2
                        Return "0-2"
                    Case 3 To 8
                        Return "3-8"
                    Case 9 To 14
                        Return "9-14"
                    Case 15 To 20
                        Return "15-20"
                    Case 21 To 27
                        Return "21-27"
                    Case 28 To 34
                        Return "28-34"
                    Case Is > 34
                        Return "da 35"
                End Select

            Case Is > #8/31/2011#

                Select Case AnnoClasse
                    Case 0 To 8
                        Return "0-8"
                    Case 9 To 14
                        Return "9-14"
                    Case 15 To 20
                        Return "15-20"
                    Case 21 To 27
                        Return "21-27"
                    Case 28 To 34
                        Return "28-34"
                    Case Is > 34
                        Return "da 35"

                End Select
            Case Else
                Return "--"
        End Select
        Return "NN"
    End Function

    ''' <summary>
    ''' Checks the worker's dates and settings in a fixed order, reports only the first failure
    ''' through MsgBar and returns False. On success PriErrore becomes 0, and an executive (duty 13
    ''' or 14) without CompensiMensiliTotali rows sets it to 2. Every other failure leaves the
    ''' caller's value unchanged. The pension and cessation checks apply only when
    ''' OpzioneTuttoContributivo is off.
    ''' </summary>
    Private Function ControllaCongruenzaValori(ByRef PriErrore As Integer) As Boolean
        '12/11/2011
        Dim MsgAnomalia As String
        Dim TipoMsg As Short

        '___________________________________________________________________
        'Controlli sul formato delle date:

        If VbAvvioPensione.DatiAnagrafe.CodiceDipende = "" Then
            MsgAnomalia = "ERRORE: Nessun dipendente selezionato -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf VbAvvioPensione.DatiAnagrafe.D_DataImmissioneGiuridica < #1/1/1970# Then
            MsgAnomalia = "ERRORE: La data di immissione in ruolo sembra errata -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica < #1/1/1960# Then
            MsgAnomalia = "ERRORE: La data di immissione in ruolo sembra errata -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica < VbAvvioPensione.DatiAnagrafe.D_DataImmissioneGiuridica Then
            MsgAnomalia = "ERRORE: La data di immissioneeconomica deve essere successiva alla giuridica -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf VbAvvioPensione.DatiAnagrafe.DataCalcoloStipendio < #1/1/1992# Then
            MsgAnomalia = "ERRORE: La data di calcolo sembra errata -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf VbAvvioPensione.DatiAnagrafe.DataPensione < DataFine95 And Not VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then
            MsgAnomalia = "ERRORE: La data di pensionamento sembra errata -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro < DataFine95 And Not VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then
            MsgAnomalia = "ERRORE: La data di cessazione dal servizio sembra errata -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf Not VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo And VbAvvioPensione.DatiAnagrafe.DataPensione <= VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro Then
            MsgAnomalia = "ERRORE: La data di pensionamento deve essere successiva a quella di termine servizio -CAR"
            TipoMsg = 0 : MsgBar(MsgAnomalia, TipoMsg)

        ElseIf (VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True) = 13 Or VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione(True) = 14) And VbAvvioPensione.DsArcPensDip.CompensiMensiliTotali.Rows.Count = 0 Then

            PriErrore = 2
            MsgBar("Errore: Per il calcolo dei dirigenti è necessario inserire gli emolumenti", 0)
        Else
            PriErrore = 0
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Appends one row to DsResoconti.DatePensione. The row holds the pension and cessation dates,
    ''' the optional pension dates later than DataErrata, and the pension years and months from
    ''' C_Pensione_CalcoliDatiUtili. An exception is reported through MostraErrore and returns
    ''' False. Since the Add comes after every assignment, a failing assignment leaves the table
    ''' without the row.
    ''' </summary>
    Private Function AggiornaResontoDatePensione(ByRef C_DatePensionamento As ClsDatePensionamento) As Boolean
        Dim RwDatePensione As DataRow = VbAvvioPensione.DsResoconti.DatePensione.NewRow()
        Try
            With RwDatePensione
                .Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
                .Item("DataPensione") = VbAvvioPensione.DatiAnagrafe.DataPensione
                .Item("DataCessazione") = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

                If C_DatePensionamento.DataPensioneVecchiaia > VbStampaFunzioni.DataErrata Then _
                    .Item("DataPensioneVecchiaia") = C_DatePensionamento.DataPensioneVecchiaia

                If C_DatePensionamento.DataPensioneAnticipata > VbStampaFunzioni.DataErrata Then _
                    .Item("DataPensioneAnticipata") = C_DatePensionamento.DataPensioneAnticipata

                If C_DatePensionamento.DataCompimento65Anni > VbStampaFunzioni.DataErrata Then _
                    .Item("DataCompimento65Anni") = C_DatePensionamento.DataCompimento65Anni

                If C_DatePensionamento.DataPensioneDufficio > VbStampaFunzioni.DataErrata Then _
                    .Item("DataPensionedufficio") = C_DatePensionamento.DataPensioneDufficio

                If C_DatePensionamento.DataPensioneQuota100 > VbStampaFunzioni.DataErrata Then _
                    .Item("DataPensioneQuota100") = C_DatePensionamento.DataPensioneQuota100


                If C_DatePensionamento.Data35AnniOpzioneDonna > VbStampaFunzioni.DataErrata Then _
                    .Item("Data35AnniOpzioneDonna") = C_DatePensionamento.Data35AnniOpzioneDonna

                If C_DatePensionamento.DataEtaOpzioneDonna > VbStampaFunzioni.DataErrata Then _
                        .Item("DataEtaOpzioneDonna") = C_DatePensionamento.DataEtaOpzioneDonna

                If C_DatePensionamento.DataOpzioneDonna > VbStampaFunzioni.DataErrata _
                    Then .Item("DataOpzioneDonna") = C_DatePensionamento.DataOpzioneDonna

                .Item("AnniPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
                .Item("MesiPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensione_Datapensione

            End With

            ' The untyped variable is cast to DatePensioneRow for the generated Add method; NewRow
            ' on the typed table already builds a row of that type.
            VbAvvioPensione.DsResoconti.DatePensione.AddDatePensioneRow(CType(RwDatePensione, DtsResoconti.DatePensioneRow))
            VbAvvioPensione.DsResoconti.DatePensione.AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna date Resoconto: " & ex.StackTrace, "")
            Return False
        End Try

        Return True

    End Function

#Region " Aggiornano importi e strutture. Utilizzato attualmente solo nell'import"

    ''' <summary>
    ''' Splits the Mesida92 months before cessation into one StipendioTotaleAnno row per calendar
    ''' year, each with its month count. It then reloads this worker's monthly amounts into
    ''' QueCompensiMensiliTotali and stores each year's salary and accessory totals, weighted by
    ''' months. It needs DatiCalcolati row 0 from AggiornaDatiCalcolati. It returns False when
    ''' CercaDatePeriodi finds no amount at a year's start.
    ''' </summary>
    Friend Function EldazaAggiornaImportiStipendiDaImportimensili() As Boolean
        'Aggiorna gli importi in ArcPensDip.QueStipanno
        Dim PrimoMeseGodimento As Integer
        Dim CodiceDipende As String
        Dim Mesi As Integer
        Dim Anni As Integer
        Dim DataInizioCalcoli As Date
        Dim DataInizioCalcoliApp As Date
        Dim DataFineCalcoli As Date
        Dim DataFineAnno As Date
        Dim Differenza_Giorni As Integer
        Dim CmdStipMensili As OleDb.OleDbCommand
        Dim SqlStipMensili As String
        Dim Anno As Integer
        Dim NumeroMesi As Integer

        PrimoMeseGodimento = VbAvvioPensione.DsCalcoli.Tables("Daticalcolati").Rows(0).Item("Mesida92")
        DataFineCalcoli = VbAvvioPensione.DsCalcoli.Tables("Daticalcolati").Rows(0).Item("DataCessazione")
        DataInizioCalcoliApp = DateAdd("m", -PrimoMeseGodimento, DataFineCalcoli)
        DataInizioCalcoliApp = DataInizioCalcoliApp.AddDays(1)
        ' The period starts Mesida92 months before the cessation date.
        DataInizioCalcoli = DateAdd("m", -PrimoMeseGodimento, DataFineCalcoli)

        Anni = 0
        Mesi = 0
        Differenza_Giorni = 0
        Try
            ' A NullReferenceException while clearing is ignored. Other exceptions are shown, and
            ' the method continues either way.
            VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Clear()
        Catch ex As System.NullReferenceException

        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
        End Try

        'Carica gli stipendi totali nel Ds utilizzato per la stampa importi
        Do
            ' Each pass ends at year end or at cessation, whichever comes first, and the next pass
            ' starts the following day. A period spanning several years thus yields a partial
            ' first year, any full years, and a partial last year.
            Dim FineAnno As Date = DateSerial(DataInizioCalcoli.Year, 12, 31)
            If FineAnno < DataFineCalcoli Then
                DataFineAnno = FineAnno
            Else
                DataFineAnno = DataFineCalcoli
            End If
            CalcDiffDate(DataInizioCalcoli, DataFineAnno, Anni, Mesi, Differenza_Giorni, False)
            Mesi = Mesi + (Anni * 12)
            Dim NewRow As DataRow = VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").NewRow()
            NewRow("Anno") = DataInizioCalcoli.Year
            NewRow("NumeroMesi") = Mesi
            VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows.Add(NewRow)
            VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").AcceptChanges()
            DataInizioCalcoli = DataFineAnno.AddDays(1)
            If DataFineAnno >= DataFineCalcoli Then Exit Do
        Loop

        'Calcola gli importi singoli all'interno del periodo
        Try
            VbAvvioPensione.DsArcPensDip.Tables("QueCompensiMensiliTotali").Clear()
        Catch ex As System.NullReferenceException

        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
        End Try

        CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende

        ' The worker code is bound as an OleDb parameter. OleDb matches "?" placeholders by
        ' position, so the parameter name has no effect on matching.
        SqlStipMensili = "Select * from QueCompensiTotali where CodiceLavoratore = ?"
        CmdStipMensili = New OleDb.OleDbCommand(SqlStipMensili, VbAvvioPensione.CnPensDip)
        CmdStipMensili.Parameters.AddWithValue("@CodiceLavoratore", CodiceDipende)
        VbAvvioPensione.DaStipendiMensili.SelectCommand = CmdStipMensili
        ' With AddWithKey, the primary key is brought into the filled table, so Fill updates rows
        ' whose key already exists instead of duplicating them.
        VbAvvioPensione.DaStipendiMensili.MissingSchemaAction = MissingSchemaAction.AddWithKey

        VbAvvioPensione.CnPensDip.Open()
        VbAvvioPensione.DaStipendiMensili.Fill(VbAvvioPensione.DsArcPensDip, "QueCompensiMensiliTotali")
        VbAvvioPensione.CnPensDip.Close()
        Anno = VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows(0).Item("Anno")
        NumeroMesi = VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows(0).Item("NumeroMesi")

        ' Each year's window starts on the first day of month 12 - (NumeroMesi - 1) and spans
        ' NumeroMesi months, so it ends at year end. For example, 4 months gives month 9, and the
        ' end four months later is the first day of the next year.
        DataInizioCalcoli = DateSerial(Anno, 12 - (NumeroMesi - 1), 1)

        Dim IndiceRiga As Integer = 0
        While IndiceRiga <= VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows.Count - 1
            DataFineAnno = DataInizioCalcoli.AddMonths(NumeroMesi)
            Dim Rip() As DataRow = Nothing
            Dim IndiceFiltri As Integer
            Dim TotParziale As Integer
            ' A False from CercaDatePeriodi leaves through Exit Function with the default False
            ' result. Years already summed keep their totals.
            If CercaDatePeriodi(Rip, DataInizioCalcoli, DataFineAnno) = False Then Exit Function

            Dim ImportoTotale As Decimal = 0
            Dim AccessoriTotale As Decimal = 0

            TotParziale = Rip.Length
            IndiceFiltri = 0

            Dim DataInizioPartiale As Date
            Dim DatafinePartiale As Date

            DataInizioPartiale = DataInizioCalcoli
            DatafinePartiale = DataFineAnno

            ' For consecutive pairs of amounts, the earlier one is weighted by the months from its
            ' start within the window up to the later one's start, capped at the window end. Each
            ' partial end becomes the next start.
            If TotParziale > 1 Then
                Do Until IndiceFiltri >= TotParziale - 1
                    Dim GiorniDiff As Integer = 0
                    Dim DataConguglio As Date
                    DataConguglio = CDate(Rip(IndiceFiltri + 1).Item("dataInizio"))

                    ' C'è un conguaglio
                    If DataConguglio < DataFineAnno Then
                        DatafinePartiale = DataConguglio
                    Else
                        DatafinePartiale = DataFineAnno
                    End If

                    ' GiorniDiff holds months, not days, because DateDiff counts calendar-month
                    ' boundaries with the "m" interval.
                    GiorniDiff = CInt(DateDiff("m", DataInizioPartiale, DatafinePartiale))
                    ImportoTotale = ImportoTotale + (Rip(IndiceFiltri).Item("TotaleStipendio") * GiorniDiff)

                    If Not IsDBNull(Rip(IndiceFiltri).Item("CompensiAccessori")) Then
                        AccessoriTotale = AccessoriTotale + (Rip(IndiceFiltri).Item("Compensiaccessori") * GiorniDiff)
                    End If
                    DataInizioPartiale = DatafinePartiale
                    IndiceFiltri = IndiceFiltri + 1
                Loop

            ElseIf TotParziale = 1 Then
                ' A single amount covers the whole window; for example, 4 months at 1500 gives
                ' 6000.
                Dim GiorniDiff As Integer = DateDiff("m", DataInizioPartiale, DatafinePartiale)
                ImportoTotale = ImportoTotale + (Rip(IndiceFiltri).Item("TotaleStipendio") * GiorniDiff)
                If Not Rip(IndiceFiltri).IsNull("CompensiAccessori") Then
                    AccessoriTotale = AccessoriTotale + (Rip(IndiceFiltri).Item("CompensiAccessori") * GiorniDiff)
                End If
                DataInizioPartiale = DatafinePartiale

            ElseIf TotParziale = 0 Then
                ' A year with no amounts stops the loop, leaving that year and all later ones
                ' without totals.
                Exit While
            End If

            ' Totals are written back on the year row. The next year's window is then derived from
            ' that row's own Anno and NumeroMesi.
            VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows(IndiceRiga).Item("TotaleStipendio") = ImportoTotale
            VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows(IndiceRiga).Item("TotaleAccessorio") = AccessoriTotale

            IndiceRiga = IndiceRiga + 1
            If IndiceRiga <= VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows.Count - 1 Then
                Anno = VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows(IndiceRiga).Item("Anno")
                NumeroMesi = VbAvvioPensione.DsCalcoli.Tables("StipendioTotaleAnno").Rows(IndiceRiga).Item("NumeroMesi")

                DataInizioCalcoli = DateSerial(Anno, 12 - (NumeroMesi - 1), 1)
            End If

        End While


        Return True

    End Function


    ''' <summary>
    ''' Computes the total and legal seniority days held at DataFine95 by calling
    ''' InquadramentoDopoConfermaRuolo. The call receives the legal immission date moved back by
    ''' Magg years and GTotPrer preruolo days. When it returns True, the two day totals are copied
    ''' into GiorniTot95 and GiorniGiur95. The function returns True either way, leaving the outputs
    ''' unchanged when the call fails.
    ''' </summary>
    Friend Function EldaZaAnzianitaPossedutaFine95(ByVal DImGiur As Date, ByVal DImEcon As Date, ByVal GTotPrer As Integer, ByVal Magg As Integer, ByRef CodMans As Integer, ByRef GiorniTot95 As Integer, ByRef GiorniGiur95 As Integer) As Boolean
        'Anzianità possedute al 31/12/1995
        Dim AnniPreruolo As Integer
        Dim DataFine_95 As Date
        Dim DataImmEcon As Date
        Dim DataImmGiur As Date
        Dim GiorniRuolo As Short
        Dim GiorniGiur As Short
        Dim GiorniPreruolo As Integer
        Dim GiorniTot As Short = 0
        Dim Maggiorazione As Integer
        Dim CodMansione As Integer
        Dim GiorniEcon As Short = 0
        GiorniRuolo = 0
        Dim GiorniPart As Short = 0
        GiorniGiur = 0
        Dim MesiPreruolo As Integer
        Dim Arrotonda As Short = 0
        Maggiorazione = 0
        AnniPreruolo = 0
        MesiPreruolo = 0
        GiorniPreruolo = 0
        DataImmGiur = Nothing
        DataImmEcon = Nothing
        CodMansione = CodMans

        Dim AnniDiff As Integer
        Dim AnniGiur As Integer
        Dim AnniTot As Integer
        Dim GiorniDiffResto As Integer
        Dim GiorniGiurResto As Integer
        Dim GiorniTotResto As Integer
        Dim MesiDiff As Integer
        Dim MesiGiur As Integer
        Dim MesiTot As Integer

        Try
            Maggiorazione = Magg
            GiorniPreruolo = GTotPrer
            DataImmGiur = DImGiur
            DataImmEcon = DImEcon
        Catch ex As Exception
            MsgBar("Errore nei dati  - Calcoli non effettuati", 0)
            Return False
        End Try

        DataFine_95 = DataFine95
        ' Subtracting Magg years moves the legal immission date earlier, lengthening the span up
        ' to DataFine95 that the call receives.
        If Maggiorazione <> 0 Then DataImmGiur = DateAdd("yyyy", -Maggiorazione, DataImmGiur)

        ' AnniPreruolo and MesiPreruolo are 0 here, so the days passed on equal GTotPrer
        ' unchanged.
        GiorniPreruolo = AnniPreruolo * 360 + MesiPreruolo * 30 + GiorniPreruolo

        If VbInquadramenti.InquadramentoDopoConfermaRuolo(DataFine_95, DataImmGiur, GiorniPreruolo, CodMansione, GiorniTot, GiorniGiur) Then
            AnniTot = 0
            MesiTot = 0
            GiorniTotResto = 0
            DividiGiorni(GiorniTot, AnniTot, MesiTot, GiorniTotResto, Arrotonda)
            ' A remainder over 15 days rounds up one month, and a month count above 12 rolls over
            ' into a year. A count of exactly 12 is left as 12 months.
            If GiorniTotResto > 15 Then
                GiorniTotResto = 0
                MesiTot = MesiTot + 1
                If MesiTot > 12 Then
                    MesiTot = 0
                    AnniTot = AnniTot + 1
                End If
            End If

            AnniGiur = 0
            MesiGiur = 0
            GiorniGiurResto = 0
            DividiGiorni(GiorniGiur, AnniGiur, MesiGiur, GiorniGiurResto, Arrotonda)
            If GiorniGiurResto > 15 Then
                GiorniGiurResto = 0
                MesiGiur = MesiGiur + 1
                If MesiGiur > 12 Then
                    MesiGiur = 0
                    AnniGiur = AnniGiur + 1
                End If
            End If

            AnniDiff = 0
            MesiDiff = 0
            GiorniDiffResto = 0
            DividiGiorni(GiorniTot - GiorniGiur, AnniDiff, MesiDiff, GiorniDiffResto, Arrotonda)
            If GiorniDiffResto > 15 Then
                GiorniDiffResto = 0
                MesiDiff = MesiDiff + 1
                If MesiDiff > 12 Then
                    MesiDiff = 0
                    AnniDiff = AnniDiff + 1
                End If
            End If

            GiorniGiur95 = GiorniGiur
            GiorniTot95 = GiorniTot
        End If

        Return True

    End Function

#End Region

End Module
