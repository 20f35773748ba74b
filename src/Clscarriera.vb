''' <summary>
''' Builds a dated sequence of rows in TabellaCarriera, each holding a class, scatti, legal and
''' economic years and months, an ad personam amount and a motivation code. Assigning
''' DataCalcoloRicostruzione runs CalcolaCarriera, which needs CalcolaInquadramentoIniziale from the
''' base class to succeed first. CalcolaCarriera then writes the opening rows, walks the periods up
''' to the end of 1995 with CalcolaCarrieraPrima96, converts to the 1996 placement through the
''' Inquadro96 row that Inquadramento96 fills, and steps forward with CalcolaCarrieraDopo96. The
''' loops read and overwrite shared base-class fields such as MesiMancTot, MesiMancEcon, Scatti and
''' DataRecuperoAnzianita, as well as _DataProssimoCambioClasse. Day counts use 30-day months and
''' 360-day years throughout, and every row goes through SalvaCarrieraRuolo.
''' </summary>
Public Class Clscarriera
    Inherits ClsInquadramentoIniziale
    ''' <summary>
    ''' Holds one row per calculated step. CalcolaCarriera and CalcolaCarrieraDSGA_2000 both clear
    ''' it, and only SalvaCarrieraRuolo adds rows, writing them by column name, so the columns must
    ''' exist before a calculation runs. After CalcolaCarriera its DefaultView is sorted ascending
    ''' by DataCorrente and has no filter.
    ''' </summary>
    Friend TabellaCarriera As New DataTable
    ''' <summary>
    ''' Set to a message only when the initial placement fails and CalcolaCarriera returns False.
    ''' </summary>
    Dim _DatoErrore As String = "Carriera"
    Friend Messaggio As String = ""
    ''' <summary>
    ''' Copied into the CodiceDipende column of every row that SalvaCarrieraRuolo writes.
    ''' </summary>
    Friend CodiceDipende As String = "NESSUNO"
    Friend TipoRuolo As String = "Docente a tempo indeterminato"
    ''' <summary>
    ''' Holds the result of the CalcolaCarriera call made by the DataCalcoloRicostruzione setter, so
    ''' it is False while the initial placement is missing.
    ''' </summary>
    Friend CalcoloCarrieraEffettuato As Boolean = False
    Friend FlagUsaEmolumenti As Boolean = False
    Friend FlagRicostruzioneCarriera As Boolean = True
    ''' <summary>
    ''' Loaded from DataCambioClasseDopoConferma, reset to DataErrata before the loops, then passed
    ''' ByRef to the loops and to CalcolaClasseDopo95, which updates it. Inquadramento96 also passes
    ''' it to CalcolaClasseDopo95, so that call changes it as a side effect.
    ''' </summary>
    Private _DataProssimoCambioClasse As Date
    ''' <summary>
    ''' Set to 1 only when Inquadramento96 reaches the end of its second branch.
    ''' </summary>
    Private FlagInquadramenti As Integer = 0
    ''' <summary>
    ''' Class-level scratch values shared by the methods. Every DividiGiorni call on economic days
    ''' overwrites Giorni. CalcolaCarrieraPrima96 declares its own local Anni, which hides this
    ''' field inside that method.
    ''' </summary>
    Private Anni As Integer
    Private Mesi As Integer
    Private Giorni As Integer
    Private _CKRuolo As Boolean = False
    ''' <summary>
    ''' Left at DataErrata, CalcolaCarriera adds no final reconstruction row, because that row is
    ''' written only when the date is strictly later than DataErrata.
    ''' </summary>
    Private _DataCalcoloRicostruzione As Date = DataErrata

    ''' <summary>
    ''' The getter formats the date with the current culture's short date pattern. The setter
    ''' recalculates the whole table on every assignment, even when the value is unchanged, so
    ''' assigning this property is how a calculation is started.
    ''' </summary>
    Friend Property DataCalcoloRicostruzione() As String
        Get
            Return (_DataCalcoloRicostruzione.ToShortDateString)
        End Get
        Set(ByVal value As String)
            Try
                ' CDate parses with the current culture. Any string it cannot parse ends in the
                ' Catch, which falls back to DataErrata.
                _DataCalcoloRicostruzione = CDate(value)
            Catch ex As Exception
                _DataCalcoloRicostruzione = DataErrata
            End Try
            ' Clamps any earlier date up to DataErrata, so the stored date is never below it; at
            ' exactly DataErrata no reconstruction row is produced.
            If _DataCalcoloRicostruzione < DataErrata Then _DataCalcoloRicostruzione = DataErrata
            CalcoloCarrieraEffettuato = CalcolaCarriera()
        End Set
    End Property
    Public ReadOnly Property D_DataCalcoloRicostruzione() As Date
        Get
            Return _DataCalcoloRicostruzione
        End Get
    End Property


    ''' <summary>
    ''' Rebuilds TabellaCarriera from scratch each time. It returns False only when the initial
    ''' placement fails. Otherwise it returns True, even when an inner loop stops on its pass guard
    ''' or a row fails to save.
    ''' </summary>
    Friend Function CalcolaCarriera() As Boolean
        ' Clear drops the rows but keeps the columns, so no row from a previous run survives into
        ' the new one.
        TabellaCarriera.Clear()
        Dim CodiceClasse95 As Integer
        Dim DataFinoDove As Date                                  ' Ultima data calcolata
        Dim DataCalcolo As Date                                   ' Data di inizio movimento
        Dim AggiornamentoEffettuato As Boolean
        Dim AdPersonamS As Decimal
        Dim AdPersonamA As Decimal
        Dim AnniGiuridPrer As Integer, MesiGiuridPrer As Integer, GiorniGiuridPrer As Integer
        Dim AnniEcon As Integer, MesiEcon As Integer, GiorniEcon As Integer
        Dim AnniInClasse96 As Integer
        Dim AnniClasse As Integer, MesiClasse As Integer
        Dim FlagCalcolo As Integer
        Dim DataSupporto As Date
        Dim DataImEconomica As Date
        Dim DataImGiuridica As Date
        Dim DataProssimoCambio As Date
        Dim DaPrendere As Boolean
        Dim Appoggio95 As Integer, Appoggio97 As Integer
        Dim GiorniGiuridici As Integer
        Dim GiorniEconomici As Integer = 0
        Dim GiorniTotConfERuolo As Integer
        Dim DeltaAnni As Integer, DeltaMesi As Integer, DeltaGiorni As Integer
        Dim SoloMesiEconomici95 As Integer
        Dim NomeClasseStip As String = ""
        Dim NomeClasseRicostruzione As String                     ' Nome della classe da ricostruire
        Dim AnniTot As Integer, MesiTot As Integer, Giorniii As Integer
        Dim MesiDifferenza As Integer
        Dim ClasseMancante96 As Integer
        Dim CodiceClasse96 As Integer
        Dim AnniTotConfERuolo As Integer                          ' Anni del giuridico alla Immissione Giuridica
        Dim MesiTotConfERuolo As Integer                          ' Mesi del giuridico alla Immissione Giuridica
        Dim AppoggioGiorni As Integer
        Dim XAnno As Integer
        Dim SoloMesiDiDifferenza As Integer
        Dim DurataScatto As Integer
        Dim RigaClasse96 As DataRow                               ' Riga della tabella contenente i dati del 96
        Dim KK As Integer, KDifferenza As Integer
        Dim AnniRicostruzione As Integer, MesiRicostruzione As Integer, GiorniRicostruzione As Integer

        ' The base-class placement fills the dates, day totals and counters that every later step
        ' reads, so nothing below can run without it.
        If Not CalcolaInquadramentoIniziale() Then
            _DatoErrore = "Manca l'inquadramento iniziale"
            Return False
        Else
            '#########################################################
            DataImGiuridica = DataImmissioneGiuridica
            DataImEconomica = DataImmissioneEconomica
            '######################################################
            DataFinoDove = DataConfermainruolo
            DataCalcolo = DataFinoDove
            NomeClasseStip = ""
            _DataProssimoCambioClasse = DataCambioClasseDopoConferma
            FlagCalcolo = 0
            ' Writes opening rows with all counters zero. When the legal and economic entry dates
            ' coincide there is one row with code 101; when they differ there is one row at each
            ' date, with codes 102 and 103.
            If DataImGiuridica = DataImEconomica Then
                FlagCalcolo = 101
                SalvaCarrieraRuolo(DataImGiuridica, CodiceMansione, 0, 0, 0, 0, 0, 0, 0, 0, 0, FlagCalcolo)
            Else
                FlagCalcolo = 102
                SalvaCarrieraRuolo(DataImGiuridica, CodiceMansione, 0, 0, 0, 0, 0, 0, 0, 0, 0, FlagCalcolo)
                FlagCalcolo = 103
                SalvaCarrieraRuolo(DataImEconomica, CodiceMansione, 0, 0, 0, 0, 0, 0, 0, 0, 0, FlagCalcolo)

            End If

            AnniGiuridPrer = 0
            MesiGiuridPrer = 0
            GiorniGiuridPrer = 0
            AnniEcon = 0
            GiorniEcon = 0
            AdPersonamS = 0

            FlagCalcolo = 104
            ' Splits the pre-ruolo legal days and economic days into years, months and days for
            ' the confirmation row (code 104). CodiceClasse95 has not been assigned yet, so that
            ' row carries class 0.
            VBGenerali.DividiGiorni(GiorniTotGiuridici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, 0)
            VBGenerali.DividiGiorni(GiorniPreRuoloEcon, AnniEcon, MesiEcon, GiorniEcon, 0)
            NomeClasseStip = NomeClasseAssegnataRicostruzione
            SalvaCarrieraRuolo(DataConfermainruolo, CodiceMansione, CodiceClasse95, NomeClasseStip, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, Scatti, AdPersonamS, FlagCalcolo)

            ' DataSupporto is the moving cursor date that is handed from one stage of the
            ' calculation to the next.
            DataSupporto = DataConfermainruolo

            GiorniTotConfERuolo = GiorniTotConfermaRuolo

            DataProssimoCambio = _DataProssimoCambioClasse  ' Già calcolata ( datascatto)
            GiorniEconomici = GiorniTotEconomiciConfermaRuolo

            ' When the next class change already lies after the confirmation, the gap is added to
            ' the day count and the cursor jumps straight to that change date.
            If _DataProssimoCambioClasse > DataConfermainruolo Then

                VBGenerali.CalcDiffDate(_DataProssimoCambioClasse, DataConfermainruolo, AnniTot, MesiTot, Giorniii, False)


                ' Leftover days above 16 count as a full 30-day month, otherwise they count as
                ' they are. For example, 1 year, 2 months and 20 days give 30 + 360 + 60 = 450
                ' days, while 1 year, 2 months and 10 days give 430.
                MesiDifferenza = Giorniii
                If MesiDifferenza > 16 Then
                    MesiDifferenza = 30
                End If
                MesiDifferenza = MesiDifferenza + (AnniTot * 360 + MesiTot * 30)
                GiorniTotConfERuolo = GiorniTotConfERuolo + MesiDifferenza

                ' When there are economic days and ControllaAnzianita accepts the new total, the
                ' economic days are set to zero, so later subtractions treat the whole count as
                ' legal.
                If GiorniEconomici > 0 And VbInquadramenti.ControllaAnzianita(CodiceMansione, GiorniTotConfERuolo, New Date(1900, 1, 1)) Then GiorniEconomici = 0
                DataSupporto = _DataProssimoCambioClasse
            End If
            ' Cleared so that the later stages compute their own next change date instead of
            ' reusing the one already applied.
            _DataProssimoCambioClasse = DataErrata

            ' A recovery date after 1995 is discarded when the calculation starts before the end
            ' of 1995, so the pre-1996 loop never jumps past the year end because of it.
            If DataCalcolo < New Date(1995, 12, 31) And DataRecuperoAnzianita > New Date(1995, 12, 31) Then
                DataRecuperoAnzianita = DataErrata
            End If

            ' Each extra pair of parentheses turns a ByRef argument into a copy. The loop can
            ' therefore change its day counts without altering GiorniTotConfERuolo or
            ' GiorniEconomici. DataSupporto and _DataProssimoCambioClasse are
            ' passed directly, so they do come back updated.
            If DataSupporto < New Date(1995, 12, 31).AddDays(1) Then

                ' Runs only while the cursor is before 1 Jan 1996. The loop moves the cursor
                ' forward, normally stopping at 31 Dec 1995, where it clips its last step.
                CalcolaCarrieraPrima96(DataSupporto, _DataProssimoCambioClasse, (GiorniTotConfERuolo), (GiorniEconomici))
            End If

            '###################################################
            '### impostazione per calcoli
            NomeClasseRicostruzione = ""
            GiorniGiuridici = 0
            Appoggio95 = 0
            DaPrendere = True
            SoloMesiEconomici95 = 0
            AnniInClasse96 = 0
            AnniClasse = 0
            MesiClasse = 0

            ' The 1996 placement applies only when the cursor has reached the end of 1995 and the
            ' confirmation was on or before that date. Otherwise CalcolaCarrieraDopo96 continues
            ' straight from the current cursor.
            If DataSupporto >= New Date(1995, 12, 31) And DataConfermainruolo <= New Date(1995, 12, 31) Then

                AnniTotConfERuolo = 0
                MesiTotConfERuolo = 0
                ' The two output variables receive day counts, the total and the legal days at 31
                ' Dec 1995, despite their year and month names. The next line copies the total.
                InquadramentoDopoConfermaRuolo(DataConfermainruolo, New Date(1995, 12, 31), CodiceMansione, AnniTotConfERuolo, MesiTotConfERuolo)

                GiorniTotConfERuolo = AnniTotConfERuolo
                DurataScatto = 0
                Scatti = 0

                SoloMesiDiDifferenza = GiorniEconomici \ 30
                ' Economic months taken from the confirmation split; they are passed to
                ' Inquadramento96 as its economic months.
                AppoggioGiorni = MesiEcon + (AnniEcon * 12)
                DataSupporto = New Date(1995, 12, 31).AddDays(1)
                ' Converts days to months, rounding leftover days above 15 up. For example, 4000
                ' days give 133 months (remainder 10) and 4010 days give 134 (remainder 20). The
                ' result is passed as both the total and the function months.
                XAnno = GiorniTotConfERuolo \ 30
                If GiorniTotConfERuolo Mod 30 > 15 Then
                    XAnno = XAnno + 1

                End If

                ' The table is emptied and one row is added with default values, so
                ' Inquadramento96 fills a fresh row and any field it skips stays DBNull.
                VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Clear()


                RigaClasse96 = VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Rows.Add()
                Inquadramento96(CodiceMansione, CodiceMansione, XAnno, AppoggioGiorni, XAnno, RigaClasse96)

                ' In the first year of service (up to 12 months at the end of 1995) Inquadramento96
                ' leaves the row empty: no 1996 placement, the classes after 1995 follow.
                If Not IsDBNull(RigaClasse96("Classe96")) Then
                    ' Classe96 was stored as text, so it is converted back to an integer on
                    ' assignment.
                    CodiceClasse96 = RigaClasse96("Classe96")
                    ClasseMancante96 = RigaClasse96("AnniMancanti")
                    AnniInClasse96 = RigaClasse96("Anninellaclasse")
                    ' Rebuilds the day count from the class plus the years already spent in it, at
                    ' 360 days a year. For example, class 9 with 2 years in the class gives 11 ×
                    ' 360 = 3960 days.
                    GiorniTotConfERuolo = (CodiceClasse96 + AnniInClasse96) * 30 * 12

                    Appoggio97 = GiorniTotConfERuolo
                    ' Economic days are no longer counted separately from the 1996 placement on;
                    ' every later split treats the whole count as legal.
                    GiorniEconomici = 0

                    CodiceClasse95 = RigaClasse96("AnnoClasse96Assegnata")

                    ' The annual ad personam amount is integer-divided by 12 to a monthly amount,
                    ' and any remainder is lost. For example, 1,234,567 becomes 102,880.
                    AdPersonamS = RigaClasse96("AdpersonaAnnuale") \ 12

                    NomeClasseStip = RigaClasse96("NomeClasse96Assegnata")
                    KK = 0
                    KDifferenza = 0

                    ' Writes the 1 Jan 1996 placement row with code 110 and the assigned class
                    ' name.
                    FlagCalcolo = 110
                    VBGenerali.DividiGiorni(GiorniTotConfERuolo - GiorniEconomici, Anni, Mesi, GiorniGiuridici, 0)
                    SalvaCarrieraRuolo(DataSupporto, CodiceMansione, CodiceClasse95, NomeClasseStip, Anni, Mesi, GiorniGiuridici, AnniEcon, MesiEcon, DurataScatto, AdPersonamS, FlagCalcolo)

                    ' With a 1996 accrual, the code adds a row at 1 Jul 1996 and adds the monthly
                    ' share of the accrual to the ad personam amount. The day count advances by
                    ' whole months at 30 days each.
                    If RigaClasse96("Rateo96Annuale") > 0 Then
                        FlagCalcolo = 139
                        ' DateDiff with "m" counts month boundaries, so 1 Jan to 1 Jul 1996 gives
                        ' 6 months, or 180 days.
                        Mesi = DateDiff("m", DataSupporto, DateSerial(1996, 7, 1))
                        GiorniTotConfERuolo = GiorniTotConfERuolo + (Mesi * 30)

                        AdPersonamS = AdPersonamS + (RigaClasse96("Rateo96Annuale") \ 12)
                        DataSupporto = DateSerial(1996, 7, 1)

                        VBGenerali.DividiGiorni(GiorniTotConfERuolo - GiorniEconomici, Anni, Mesi, GiorniGiuridici, 0)
                        SalvaCarrieraRuolo(DataSupporto, CodiceMansione, CodiceClasse95, NomeClasseStip, Anni, Mesi, GiorniGiuridici, AnniEcon, MesiEcon, DurataScatto, AdPersonamS, FlagCalcolo)

                    End If

                    If RigaClasse96("Rateo97Annuale") > 0 Then
                        FlagCalcolo = 140
                        ' When there was no 1996 accrual the cursor is still 1 Jan 1996, so 12
                        ' months (360 days) are added here; after a 1996 accrual only 6 months are
                        ' added.
                        Mesi = DateDiff("m", DataSupporto, DateSerial(1997, 1, 1))
                        DataSupporto = DateSerial(1997, 1, 1)
                        AdPersonamS = AdPersonamS + (RigaClasse96("Rateo97Annuale") \ 12)
                        GiorniTotConfERuolo = GiorniTotConfERuolo + (Mesi * 30)
                        VBGenerali.DividiGiorni(GiorniTotConfERuolo - GiorniEconomici, Anni, Mesi, GiorniGiuridici, 0)
                        SalvaCarrieraRuolo(DataSupporto, CodiceMansione, CodiceClasse95, NomeClasseStip, Anni, Mesi, GiorniGiuridici, AnniEcon, MesiEcon, DurataScatto, AdPersonamS, FlagCalcolo)

                    End If

                    ' The day count moves to the next class change from the Inquadro96 row, less
                    ' one day. For example, if CalcDiffDate gives 2 years, 3 months and 0 days,
                    ' then 720 + 90 - 1 = 809 days are added.
                    DataProssimoCambio = RigaClasse96("DataProssimoCambio")
                    VBGenerali.CalcDiffDate(DataSupporto, DataProssimoCambio, DeltaAnni, DeltaMesi, DeltaGiorni, False)
                    DeltaGiorni = DeltaGiorni - 1
                    GiorniTotConfERuolo = GiorniTotConfERuolo + (DeltaAnni * 360) + (DeltaMesi * 30) + DeltaGiorni

                    FlagCalcolo = 137
                    AdPersonamS = 0

                    DataSupporto = DataProssimoCambio

                    SoloMesiEconomici95 = 0

                End If

            End If
            ' Variables are passed directly, so the cursor and both day counts come back updated.
            ' The call does nothing when the cursor is still before 31 Dec 1995.
            CalcolaCarrieraDopo96(DataSupporto, _DataProssimoCambioClasse, GiorniTotConfERuolo, GiorniEconomici)

            ' Adds a row at the reconstruction date, built from the latest row on or before that
            ' date plus the time elapsed since it.
            If _DataCalcoloRicostruzione > DataErrata Then
                Try
                    FlagCalcolo = 105
                    ' The DataView expression syntax takes a date literal between # signs in
                    ' month/day/year form. Formatting with the invariant culture keeps the filter
                    ' independent of the user's locale.
                    Dim filtro As String = String.Concat(" dataCorrente <= #", _DataCalcoloRicostruzione.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture), "#")
                    ' With a descending sort and the filter applied, view row 0 is the latest row
                    ' dated on or before the reconstruction date.
                    TabellaCarriera.DefaultView.Sort = "DataCorrente DESC"
                    TabellaCarriera.DefaultView.RowFilter = filtro

                    ' When no row passes the filter, DefaultView(0) throws. The Catch then shows
                    ' an error and no reconstruction row is added.
                    CodiceClasse95 = TabellaCarriera.DefaultView(0)("AnnoClasseStip")
                    NomeClasseStip = TabellaCarriera.DefaultView(0)("NomeClasseStip")
                    Dim DataVecchia As Date = TabellaCarriera.DefaultView(0)("DataCorrente")
                    VBGenerali.CalcDiffDate(DataVecchia, _DataCalcoloRicostruzione, AnniRicostruzione, MesiRicostruzione, GiorniRicostruzione, False)
                    ' Adds the elapsed years and months to the legal years and months of that row,
                    ' and drops the days. For example, a row with 10 years and 4 months plus an
                    ' elapsed 2 years and 9 months gives 12 years and 13 months; the months are
                    ' not carried into years here.
                    AnniClasse = AnniRicostruzione + TabellaCarriera.DefaultView(0)("AnniGiuridici")

                    MesiClasse = MesiRicostruzione + TabellaCarriera.DefaultView(0)("MesiGiuridici")

                    DurataScatto = TabellaCarriera.DefaultView(0)("ScattoStip")
                    AnniEcon = TabellaCarriera.DefaultView(0)("AnniEconomici")
                    MesiEcon = TabellaCarriera.DefaultView(0)("MesiEconomici")
                    AdPersonamA = TabellaCarriera.DefaultView(0)("Adpersonam")
                    SalvaCarrieraRuolo(_DataCalcoloRicostruzione, CodiceMansione, CodiceClasse95, NomeClasseStip, AnniClasse, MesiClasse, 0, AnniEcon, MesiEcon, DurataScatto, AdPersonamA, FlagCalcolo)
                Catch ex As Exception
                    VBGenerali.ShowError()

                End Try

            End If
            ' Restores the view to its full contents in ascending date order, which is the state
            ' callers see after every successful run.
            TabellaCarriera.DefaultView.Sort = "DataCorrente ASC"
            TabellaCarriera.DefaultView.RowFilter = Nothing

            AggiornamentoEffettuato = InquadramentoInizialeEffettuato
            Return True
        End If
    End Function

    ''' <summary>
    ''' Walks from DataCalcolo towards the end of 1995, one class step at a time. Each step length
    ''' in months comes from the base fields MesiMancTot and MesiMancEcon. Each step adds 30 days
    ''' per month to GiorniTotali, calls CalcolaPosizStipGiorni at the new date (which refreshes
    ''' those fields, Scatti and DataProssima), and writes a row. It always returns True.
    ''' </summary>
    Private Function CalcolaCarrieraPrima96(ByRef DataCalcolo As Date, ByRef DataProssima As Date, ByRef GiorniTotali As Integer, ByRef Giornieconomici As Integer) As Boolean
        Dim Anni As Integer
        Dim AdPersonaPrima96 As Decimal
        Dim AnniEcon As Integer, AnniGiuridPrer As Integer
        Dim GiorniGiuridPrer As Integer
        Dim AppoggioDiff As Integer
        Dim MesiEcon As Integer, MesiGiuridPrer As Integer
        ' Counts passes; on the 100th pass a message is shown and the loop stops, so bad counters
        ' cannot make it run forever.
        Dim ContaGiri As Integer = 0
        Dim AvanzoMeso As Integer = 0
        Dim CodiceMotivazione As Integer = 0
        Anni = 0
        Do While DataCalcolo < New Date(1995, 12, 31).AddDays(1)
            ContaGiri = ContaGiri + 1
            If ContaGiri = 100 Then
                MsgBox("ERRORE: i calcoli sono errati (precedenti 95)", MsgBoxStyle.Critical, "Attenzione")
                Exit Do
            End If
            '#### Se il calcolo arriva al 1996 le terminare
            If DataCalcolo >= New Date(1995, 12, 31) Then Exit Do

            '##### controlla se il calcolo è alla fine del ruolo, se si esce
            If MesiMancTot < 0 Then Exit Do

            ' ########## se il mese economico è inserito ed è maggiore di zero, inizio dai mesi economici
            If MesiMancEcon > 0 And MesiMancEcon < MesiMancTot Then

                ' The step is the economic months when they are positive and fewer than the total
                ' months, otherwise the total months. For example, economic 5 and total 14 give a
                ' 5-month step, and economic 0 gives 14.
                Anni = MesiMancEcon
            Else

                Anni = MesiMancTot
            End If

            '##### verifico se la data di calcolo + mesi economici è maggiore della data di recupero anzianita
            If DataCalcolo.AddMonths(Anni) > DataRecuperoAnzianita And DataRecuperoAnzianita > DataErrata Then

                ' A recovery date inside this step moves the cursor there and replaces the total
                ' with GiorniCompletaAnzianita. Economic days are dropped and a row with code 107
                ' is written. The recovery date is then cleared so this happens only once, and the
                ' step is chosen again from the refreshed counters.
                CodiceMotivazione = 107
                DataCalcolo = DataRecuperoAnzianita
                GiorniTotali = GiorniCompletaAnzianita(CodiceMansione)
                Giornieconomici = 0

                Dim scattoS As Integer = 0, MotivazioneS As String = ""

                ' When the class lookup fails, the text "calcolo non fatto" is stored as the class
                ' name, and the row is still written.
                If Not CalcolaPosizStipGiorni(DataCalcolo, GiorniTotali, Giornieconomici, CodiceMansione, scattoS, MotivazioneS, Scatti, MesiMancTot, MesiMancEcon, DataProssima, AvanzoMeso, 0) Then

                    MotivazioneS = "calcolo non fatto"
                End If

                VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AvanzoMeso)
                VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, AvanzoMeso)

                'Prima di salvare la carriera va ridiviso nei campi anni, mesi e giorni giuridici e economici.
                SalvaCarrieraRuolo(DataCalcolo, CodiceMansione, scattoS, MotivazioneS, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, Scatti, AdPersonaPrima96, CodiceMotivazione)

                DataRecuperoAnzianita = DataErrata
                If MesiMancEcon > 0 And MesiMancEcon < MesiMancTot Then

                    Anni = MesiMancEcon
                Else
                    Anni = MesiMancTot

                End If

            End If


            ' The next date is the cursor plus the chosen number of months.
            DataProssima = DateAdd("m", Anni, DataCalcolo)
            CodiceMotivazione = 137

            '############ se supera il 1995 calcolo il periodo fino al 31/12/1995
            If DataProssima > New Date(1995, 12, 31) Then

                ' A step past the year end is clipped at 31 Dec 1995 and marked with code 109. The
                ' months are recounted with leftover days above 15 rounded up, so 2 months and 20
                ' days count as 3 months (90 days), and 2 months and 10 days count as 2 (60 days).
                DataProssima = New Date(1995, 12, 31)
                Dim app1 As Integer, app2 As Integer, app3 As Integer
                VBGenerali.CalcDiffDate(DataCalcolo, DataProssima, app1, app2, app3, False)
                If app3 > 15 Then
                    Anni = app1 * 12 + app2 + 1

                Else
                    Anni = app1 * 12 + app2
                End If

                CodiceMotivazione = 109
            End If

            AppoggioDiff = Anni * 30

            GiorniTotali = GiorniTotali + AppoggioDiff
            DataCalcolo = DataProssima

            Dim DSP0 As Integer = 0, DMP0 As String = ""

            ' Reads the class at the new cursor date and refreshes the counters that choose the
            ' length of the next step.
            If Not CalcolaPosizStipGiorni(DataCalcolo, GiorniTotali, Giornieconomici, CodiceMansione, DSP0, DMP0, Scatti, MesiMancTot, MesiMancEcon, DataProssima, AvanzoMeso, 0) Then

                DMP0 = "calcolo non fatto"
            End If

            ' An ordinary step becomes code 138 when the lookup reports scatti. Clipped steps keep
            ' code 109.
            If CodiceMotivazione = 137 And Scatti > 0 Then CodiceMotivazione = 138

            VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AvanzoMeso)
            VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, AvanzoMeso)

            '########################################################
            '#### Prima di salvare la carriera va ridiviso nei campi anni, mesi e giorni giuridici e economici.
            '#############################################################

            SalvaCarrieraRuolo(DataCalcolo, CodiceMansione, DSP0, DMP0, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, Scatti, AdPersonaPrima96, CodiceMotivazione)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Continues from 1996 on. Each pass gets the class and the step length (MesiDifferenza) from
    ''' CalcolaClasseDopo95, writes a row, then advances by MesiDifferenza months at 30 days each.
    ''' It stops at class 35, on a negative AvanzoMeso, or on the 50th pass. Mansione 3 is moved
    ''' across 1 Sep 2000 into mansione 12. It returns False without writing rows when the cursor is
    ''' before 31 Dec 1995.
    ''' </summary>
    Private Function CalcolaCarrieraDopo96(ByRef DataCalcolo As Date, ByRef DataProssima As Date, ByRef GiorniTotali As Integer, ByRef Giornieconomici As Integer) As Boolean
        Dim Anni95 As Integer
        Dim AdPersonamS As Decimal
        Dim AnniEcon As Integer, AnniGiuridPrer As Integer, AnniDopo2000 As Integer
        Dim AnnoClasse95 As Integer
        Dim DurataScatto As Integer
        Dim CodiceMotivazione As Integer
        Dim ContaLibera As Boolean
        Dim MesiBlocco As Integer
        Dim contaUscita As Integer
        Dim RecuperoEffettuato As Boolean
        Dim GiorniGiuridPrer As Integer
        Dim SDPV As Integer
        Dim GiorniDopo2000 As Integer, MesiDopo2000 As Integer
        Dim MesiEcon As Integer, MesiGiuridPrer As Integer
        Dim MesiDifferenza As Integer
        Dim NomeClasseStip As String
        Dim AvanzoMeso As Integer = 0
        contaUscita = 0
        ' The 2013 months that the initial placement left in: all of them for a confirmation
        ' before 2013, those from the confirmation on for one in 2013, none for an entry in 2013
        ' or a confirmation after it.
        MesiBlocco = DateDiff(DateInterval.Month, If(DataConfermainruolo > DateSerial(2013, 1, 1), DataConfermainruolo, DateSerial(2013, 1, 1)), DateSerial(2014, 1, 1))
        ' ContaLibera marks the 2013 shift as still pending. It is cleared after the shift is
        ' applied, so the shift happens at most once.
        ContaLibera = MesiBlocco > 0 And D_DataImmissioneGiuridica.Year <> 2013
        CodiceMotivazione = 137
        MesiDifferenza = 0
        ' Despite its name, Anni95 holds the mansione code used for every lookup and row. It
        ' switches to 12 after the 1 Sep 2000 step.
        Anni95 = CodiceMansione
        'LOOP GENERALE Dopo
        If DataCalcolo < New Date(1995, 12, 31) Then
            Return False
        Else
            ' A cursor exactly on 1 Sep 2000 with mansione 3 goes straight to the 1 Sep 2000
            ' conversion branch on the first pass.
            If DataCalcolo = DateSerial(2000, 9, 1) And Anni95 = 3 Then
                CodiceMotivazione = 115
            End If
            RecuperoEffettuato = False
            ' The first step after the confirmation is moved as below when it is already on or
            ' after 1 Jan 2013.
            If DataCalcolo >= DateSerial(2013, 1, 1) And DataCalcolo > DataConfermainruolo And ContaLibera Then
                ' For example, with a confirmation in 2010 the shift is 12 months, so a cursor of
                ' 1 Mar 2013 becomes 1 Mar 2014.
                DataCalcolo = DataCalcolo.AddMonths(MesiBlocco)
                ContaLibera = False
            End If
            ' Sets MesiDifferenza, AnniNellaClasse, _DataProssimoCambioClasse, DurataScatto and
            ' NomeClasseStip before the loop. The first pass repeats the lookup at the same date.
            AnnoClasse95 = CalcolaClasseDopo95(DataCalcolo, GiorniTotali, Giornieconomici, Anni95, MesiDifferenza, AnniNellaClasse, _DataProssimoCambioClasse, DurataScatto, NomeClasseStip)

            Do
                Dim contaDoppi As Integer = 0
                contaUscita = contaUscita + 1
                If contaUscita = 50 Then
                    MsgBox("ERRORE: i calcoli sono errati (dopo 95)", MsgBoxStyle.Critical, "Attenzione")
                    Exit Do

                End If

                '###########################################################################################################
                '#### iniziare il calcolo introducendo la classe che ho avuto alla data
                '###########################################################################################################

                If CodiceMotivazione = 115 Then
                    ' Converts to mansione 12 on 1 Sep 2000. It builds the total legal months and
                    ' the economic months, then passes them with 3 and 12 to InquadramentoDSGA.
                    ' From row 0 it reads the class, the ad personam amount and the day total,
                    ' which is rebuilt as days + months × 30 + years × 360. For example, 8 years,
                    ' 4 months and 10 days give 3010 days.
                    Dim MesiImporto As Integer, MesiTot As Integer, MesiEconTot As Integer, MesiGiuridTot As Integer
                    DataCalcolo = DateSerial(2000, 9, 1)
                    MesiImporto = 3
                    MesiTot = 12
                    VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, 0)
                    VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, AvanzoMeso)
                    MesiGiuridTot = MesiGiuridPrer + (AnniGiuridPrer * 12)
                    ' The base-class member GiorniRuolo receives the leftover legal days from a
                    ' split with AvanzoMeso at zero. The counts are then split again with the
                    ' current AvanzoMeso.
                    GiorniRuolo = GiorniGiuridPrer
                    VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AvanzoMeso)
                    VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, AvanzoMeso)
                    MesiEconTot = (AnniEcon * 12) + MesiEcon

                    ' NewRow does not attach Riga to the table. The Rows(0) reads below depend on
                    ' the table holding a row once InquadramentoDSGA returns.
                    VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Clear()
                    Dim Riga As DataRow = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").NewRow()
                    VbInquadramenti.InquadramentoDSGA(MesiGiuridTot, GiorniRuolo, MesiEconTot, Giorni, MesiImporto, MesiTot, DataCalcolo, Riga, 0)

                    AnnoClasse95 = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("ClasseDirInf")
                    AdPersonamS = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("AdPersona")
                    GiorniTotali = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("GiorniTot")
                    GiorniTotali = GiorniTotali + (VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("MesiTot") * 30)
                    GiorniTotali = GiorniTotali + (VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("AnniTot") * 360)
                    VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AvanzoMeso)

                    NomeClasseStip = "NN"
                    SalvaCarrieraRuolo(DataCalcolo, Anni95, AnnoClasse95, NomeClasseStip, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, contaDoppi, AdPersonamS, CodiceMotivazione)
                    '####################################
                    CodiceMotivazione = 137
                    AdPersonamS = 0
                    ' Jumps to the next change date given by the DSGA row, adds 30 days for each
                    ' month in between, and continues as mansione 12.
                    DataProssima = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("DataProssimocambio")
                    MesiDifferenza = DateDiff("m", DataCalcolo, DataProssima)
                    GiorniTotali = GiorniTotali + (MesiDifferenza * 30)
                    DataCalcolo = DataProssima
                    Anni95 = 12
                ElseIf Anni95 = 3 And DataCalcolo > DateSerial(2000, 8, 31) Then
                    ' Mansione 3 with a cursor past 31 Aug 2000 is moved back to that date. The
                    ' overshoot days come off both counts, and the economic count never goes below
                    ' zero. For example, if CalcDiffDate gives 0 years, 4 months and 1 day, then
                    ' 121 days are removed. The code is set to 114.
                    Dim MesiDB As Integer
                    VBGenerali.CalcDiffDate(DateSerial(2000, 8, 31), DataCalcolo, AnniDopo2000, MesiDopo2000, GiorniDopo2000, False)
                    ' Despite its name, MesiDB is a day count at 360 days a year and 30 days a
                    ' month.
                    MesiDB = (AnniDopo2000 * 12 * 30) + (MesiDopo2000 * 30) + GiorniDopo2000
                    GiorniTotali = GiorniTotali - MesiDB
                    Giornieconomici = Giornieconomici - MesiDB
                    If Giornieconomici < 0 Then Giornieconomici = 0

                    DataCalcolo = DateSerial(2000, 8, 31)
                    CodiceMotivazione = 114
                End If

                AnnoClasse95 = CalcolaClasseDopo95(DataCalcolo, GiorniTotali, Giornieconomici, Anni95, MesiDifferenza, AnniNellaClasse, _DataProssimoCambioClasse, DurataScatto, NomeClasseStip)

                VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AvanzoMeso)
                VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, AvanzoMeso)

                ' contaDoppi is declared inside the loop as 0 and never changed, so the ScattoStip
                ' column of these rows is 0.
                SalvaCarrieraRuolo(DataCalcolo, Anni95, AnnoClasse95, NomeClasseStip, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, contaDoppi, AdPersonamS, CodiceMotivazione)

                ' Class 35 ends the career walk.
                If Val(AnnoClasse95) >= 35 Then Exit Do
                If AvanzoMeso < 0 Then Exit Do


                ' After the 31 Aug 2000 row, the next date is 1 Sep 2000, with one day added.
                ' MesiDifferenza is 0 so the step adds no days, and the next pass enters the 1 Sep
                ' 2000 conversion as mansione 12.
                If CodiceMotivazione = 114 Then ' qui giorno 1 settembre del 2000
                    DataProssima = DateSerial(2000, 9, 1)
                    GiorniTotali = GiorniTotali + 1
                    MesiDifferenza = 0
                    CodiceMotivazione = 115
                    Anni95 = 12

                Else
                    ' A recovery date after 1995 that falls inside the step works as in the
                    ' pre-1996 loop. CalcolaClasseDopo95 is called again from the recovery date,
                    ' which also resets MesiDifferenza so the next step is measured from there.
                    If DataCalcolo.AddMonths(MesiDifferenza) > DataRecuperoAnzianita And DataRecuperoAnzianita > New Date(1995, 12, 31) Then

                        CodiceMotivazione = 107
                        DataCalcolo = DataRecuperoAnzianita
                        GiorniTotali = GiorniCompletaAnzianita(CodiceMansione)
                        Giornieconomici = 0
                        AnnoClasse95 = CalcolaClasseDopo95(DataRecuperoAnzianita, GiorniTotali, Giornieconomici, Anni95, MesiDifferenza, AnniNellaClasse, _DataProssimoCambioClasse, DurataScatto, NomeClasseStip)


                        VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AvanzoMeso)
                        VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, AvanzoMeso)

                        SalvaCarrieraRuolo(DataRecuperoAnzianita, Anni95, AnnoClasse95, NomeClasseStip, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, contaDoppi, AdPersonamS, CodiceMotivazione)
                        RecuperoEffettuato = True
                        DataRecuperoAnzianita = DataErrata

                        CodiceMotivazione = 137
                    End If

                    DataProssima = DateAdd("m", MesiDifferenza, DataCalcolo)
                    CodiceMotivazione = 137

                    ' The first step on or after 1 Jan 2013 is moved later by the MesiBlocco months,
                    ' as 2013 does not count. ContaLibera makes this happen only once.
                    If DataProssima >= DateSerial(2013, 1, 1) And ContaLibera Then
                        ' For example, with MesiBlocco at 12, a next date of 1 Sep 2013 becomes 1
                        ' Sep 2014.
                        DataProssima = DataProssima.AddMonths(MesiBlocco)

                        ContaLibera = False
                    End If

                End If
                DataCalcolo = DataProssima
                ' Adds 30 days per month of the step. The class-level Anni, Mesi and Giorni are
                ' refreshed from the new total.
                SDPV = MesiDifferenza * 30
                GiorniTotali = GiorniTotali + SDPV
                VBGenerali.DividiGiorni(GiorniTotali, Anni, Mesi, Giorni, AvanzoMeso)

            Loop
        End If
        Return True
    End Function

    ''' <summary>
    ''' Runs a separate walk from 1 Sep 2000 with the DSGA mansione and clears TabellaCarriera
    ''' first. It follows the same step logic as CalcolaCarrieraDopo96, with DatoVecchio as the step
    ''' in months, and leaves the updated day counts in its ByRef arguments. It always returns True.
    ''' </summary>
    Friend Function CalcolaCarrieraDSGA_2000(ByRef GiorniTotali As Integer, ByRef Giornieconomici As Integer) As Boolean
        Dim DataCalcolo As Date = DateSerial(2000, 9, 1)
        Dim SupportoAdPerson As Decimal
        Dim AnniEcon As Integer, AnniGiuridPrer As Integer
        Dim AnnoClasse95 As Integer
        Dim DurataScatto As Integer
        Dim CodiceMansioneDSGA As Integer
        Dim CodiceMotivazione As Integer
        Dim DataProssimoCambio As Date
        Dim ContaLiberaDSGA As Boolean
        Dim contaUscita As Integer
        Dim GiorniGiuridPrer As Integer
        Dim MesiDB As Integer
        Dim MesiEcon As Integer, MesiGiuridPrer As Integer
        Dim DatoVecchio As Integer
        Dim NomeClasseStip As String = ""
        contaUscita = 0
        ' The once-only flag for the 2013 shift, which here is always exactly one year.
        ContaLiberaDSGA = True
        DatoVecchio = 0
        CodiceMansioneDSGA = DSGA
        CodiceMotivazione = 115

        TabellaCarriera.Clear()
        Do
            Dim Contadoppi As Integer
            Dim SupportoGiorni As Integer = 0
            Contadoppi = 0
            contaUscita = contaUscita + 1

            If contaUscita = 50 Then
                MsgBox("ERRORE: i calcoli sono errati (dopo 95)", MsgBoxStyle.Critical, "Attenzione")
                Exit Do
            End If
            ' On the first pass DatoVecchio is 0; CalcolaClasseDopo95 fills it with the months to
            ' the next change.
            AnnoClasse95 = CalcolaClasseDopo95(DataCalcolo, GiorniTotali, Giornieconomici, CodiceMansioneDSGA, DatoVecchio, AnniNellaClasse, _DataProssimoCambioClasse, DurataScatto, NomeClasseStip)

            VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, SupportoGiorni)
            VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, SupportoGiorni)

            SalvaCarrieraRuolo(DataCalcolo, CodiceMansioneDSGA, AnnoClasse95, NomeClasseStip, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, Contadoppi, SupportoAdPerson, CodiceMotivazione)
            If Val(AnnoClasse95) >= 35 Then Exit Do

            ' A negative SupportoGiorni ends the walk, as a negative AvanzoMeso does in
            ' CalcolaCarrieraDopo96.
            If SupportoGiorni < 0 Then Exit Do


            If CodiceMotivazione = 114 Then
                DataProssimoCambio = DateSerial(2000, 9, 1)
                GiorniTotali = GiorniTotali + 1
                DatoVecchio = 0
                CodiceMotivazione = 115

            Else
                ' The recovery recalculation uses CodiceMansione for GiorniCompletaAnzianita and
                ' for the class lookup, while the row is written with CodiceMansioneDSGA.
                If DataCalcolo.AddMonths(DatoVecchio) > DataRecuperoAnzianita And DataRecuperoAnzianita > New Date(1995, 12, 31) Then

                    CodiceMotivazione = 107

                    DataCalcolo = DataRecuperoAnzianita

                    GiorniTotali = GiorniCompletaAnzianita(CodiceMansione)


                    Giornieconomici = 0

                    AnnoClasse95 = CalcolaClasseDopo95(DataRecuperoAnzianita, GiorniTotali, Giornieconomici, CodiceMansione, DatoVecchio, AnniNellaClasse, _DataProssimoCambioClasse, DurataScatto, NomeClasseStip)

                    VBGenerali.DividiGiorni(GiorniTotali - Giornieconomici, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, SupportoGiorni)
                    VBGenerali.DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, SupportoGiorni)

                    SalvaCarrieraRuolo(DataRecuperoAnzianita, CodiceMansioneDSGA, AnnoClasse95, NomeClasseStip, AnniGiuridPrer, MesiGiuridPrer, GiorniGiuridPrer, AnniEcon, MesiEcon, Contadoppi, SupportoAdPerson, CodiceMotivazione)
                    DataRecuperoAnzianita = DataErrata
                    CodiceMotivazione = 137
                End If

                DataProssimoCambio = DateAdd("m", DatoVecchio, DataCalcolo)
                CodiceMotivazione = 137

                If DataProssimoCambio >= DateSerial(2013, 1, 1) And ContaLiberaDSGA Then

                    ' For example, a next date of 1 Mar 2013 becomes 1 Mar 2014.
                    DataProssimoCambio = DataProssimoCambio.AddYears(1)
                    ContaLiberaDSGA = False

                End If

            End If
            DataCalcolo = DataProssimoCambio
            ' The step in months is converted to days at 30 each.
            MesiDB = DatoVecchio * 30
            GiorniTotali = GiorniTotali + MesiDB
            VBGenerali.DividiGiorni(GiorniTotali, Anni, Mesi, Giorni, SupportoGiorni)
        Loop

        Return True
    End Function
    ''' <summary>
    ''' Returns the total and legal day counts at 31 Dec 1995, through GiorniTot95 and GiorniGiur95,
    ''' from InquadramentoDopoConfermaRuolo. The rounded year, month and day splits below fill only
    ''' local variables; the returned values are the unsplit day counts.
    ''' </summary>
    Private Sub AnzianitaPossedutaFine95(ByVal _DataImGiuridica As Date, ByVal _DataImEconomica As Date, ByVal CodMans As Integer, ByVal _GiorniTotPrer As Integer, ByVal _GiorniMaggiorazione As Integer, ByRef GiorniTot95 As Integer, ByRef GiorniGiur95 As Integer)
        Dim _DataFine95 As Date
        Dim CodiceMans95 As Integer
        Dim GiorniGiurCinquanta As Short = 0
        Dim GiorniTotIniziali As Short = 0
        Dim CodiceMansione As Integer = CodMans
        Dim ECCO As Integer
        Dim EccoS As Integer
        Dim AnniginquantaS As Integer
        Dim GiorniECOIniziali As Integer
        Dim GiorniEcoCinquanta As Integer
        Dim GiorniCinquantaS As Integer
        Dim AnniGiurCinquanta As Integer
        Dim MesiEcoCinquanta As Integer
        Dim MesiCinataS As Integer

        _DataFine95 = New Date(1995, 12, 31)

        CodiceMans95 = 0
        ValutaPeriodoPreruolo(_GiorniTotPrer, CodiceMans95)
        ' GiorniTotIniziali is a Short, so a sum above 32767 raises an overflow exception. The
        ' call below replaces this value anyway.
        GiorniTotIniziali = _GiorniTotPrer + _GiorniMaggiorazione

        ' A Short passed to a ByRef Integer parameter is copied in and copied back on return.
        ' InquadramentoDopoConfermaRuolo always returns True, so this branch always runs.
        If InquadramentoDopoConfermaRuolo(DataConfermainruolo, _DataFine95, CodiceMansione, GiorniTotIniziali, GiorniGiurCinquanta) Then

            AnniginquantaS = 0
            MesiCinataS = 0
            GiorniCinquantaS = 0
            VBGenerali.DividiGiorni(GiorniTotIniziali, AnniginquantaS, MesiCinataS, GiorniCinquantaS, 0)


            ' Leftover days above 15 are rounded up to a month, and more than 12 months roll into
            ' a year. For example, 3 years, 5 months and 20 days become 3 years, 6 months and 0
            ' days.
            If GiorniCinquantaS > 15 Then
                GiorniCinquantaS = 0
                MesiCinataS = MesiCinataS + 1
                If MesiCinataS > 12 Then
                    MesiCinataS = 0
                    AnniginquantaS = AnniginquantaS + 1
                End If

            End If

            EccoS = 0
            MesiEcoCinquanta = 0
            GiorniEcoCinquanta = 0
            VBGenerali.DividiGiorni(GiorniGiurCinquanta, EccoS, MesiEcoCinquanta, GiorniEcoCinquanta, 0)
            If GiorniEcoCinquanta > 15 Then
                GiorniEcoCinquanta = 0
                MesiEcoCinquanta = MesiEcoCinquanta + 1
                If MesiEcoCinquanta > 12 Then
                    MesiEcoCinquanta = 0
                    EccoS = EccoS + 1
                End If

            End If
            ECCO = 0
            AnniGiurCinquanta = 0
            GiorniECOIniziali = 0
            ' Splits the difference between total and legal days, which is the economic part, and
            ' applies the same rounding.
            VBGenerali.DividiGiorni(CShort(GiorniTotIniziali - GiorniGiurCinquanta), ECCO, AnniGiurCinquanta, GiorniECOIniziali, 0)
            If GiorniECOIniziali > 15 Then
                GiorniECOIniziali = 0
                AnniGiurCinquanta = AnniGiurCinquanta + 1
                If AnniGiurCinquanta > 12 Then
                    AnniGiurCinquanta = 0
                    ECCO = ECCO + 1
                End If

            End If


            GiorniGiur95 = GiorniGiurCinquanta
            GiorniTot95 = GiorniTotIniziali
        End If


    End Sub

    ''' <summary>
    ''' Appends one row and always returns True, even when the insert fails. Errors are shown by
    ''' MostraErrore and that row is skipped. The legal and economic years and months are combined
    ''' into normalized totals; GiorniTotali is always 0 and OreFatte equals OreMansione.
    ''' </summary>
    Public Function SalvaCarrieraRuolo(ByVal DataCalcolo As Date, ByVal CodiceMansione As Integer, ByVal AnnoClasse As Integer, ByVal NomeClasse As String, ByVal AnniGiuridici As Integer, ByVal MesiGiuridici As Integer, ByVal GiorniGiuridici As Integer, ByVal AnniEconomici As Integer, ByVal MesiEconomici As Integer, ByVal Scatti As Integer, ByVal Adpersonam As Decimal, ByVal CodiceMotivazione As Integer) As Boolean
        ' For example, legal 10 years 8 months and economic 2 years 6 months give 158 months,
        ' which are stored as 13 years and 2 months.
        Dim TotMesi As Integer = MesiGiuridici + MesiEconomici + ((AnniEconomici + AnniGiuridici) * 12)
        Dim MesiTotali As Integer = TotMesi \ 12
        TotMesi = TotMesi Mod 12
        Dim StringaMotivazione As String = ""
        Dim Mansione As String = ""
        Dim OreMansione As Integer = 0
        Try

            ' Looks up the mansione name and its hours for the row.
            VBLeggeImporti.DatiMansione(CodiceMansione, Mansione, OreMansione, "")

            Dim NuovaRiga As DataRow = TabellaCarriera.NewRow

            With NuovaRiga
                .Item("CodiceDipende") = CodiceDipende
                .Item("Datacorrente") = DataCalcolo
                .Item("CodiceMOtivazione") = CodiceMotivazione
                .Item("MansioneStipendio") = CodiceMansione
                .Item("Mansione") = Mansione
                .Item("AnnoClasseStip") = AnnoClasse
                .Item("NomeClasseStip") = NomeClasse
                .Item("ScattoStip") = Scatti
                .Item("AnniTotali") = MesiTotali
                .Item("MesiTotali") = TotMesi
                .Item("GiorniTotali") = 0
                .Item("AnniGiuridici") = AnniGiuridici
                .Item("MesiGiuridici") = MesiGiuridici
                .Item("GiorniGiuridici") = GiorniGiuridici
                .Item("AnniEconomici") = AnniEconomici
                .Item("MesiEconomici") = MesiEconomici
                .Item("OreMansione") = OreMansione
                .Item("OreFatte") = OreMansione
                .Item("Adpersonam") = Adpersonam
            End With
            ' A constraint violation, such as a duplicate key if the table defines one, ends in
            ' the first Catch and the row is not kept.
            TabellaCarriera.Rows.Add(NuovaRiga)

            ' Marks every row as unchanged after each insert, so the table never carries pending
            ' changes.
            TabellaCarriera.AcceptChanges()


        Catch ex As System.Data.ConstraintException
            VBGenerali.MostraErrore(ex, "Salvataggio carriera")

        Catch ex As Exception
            Dim dd As String = ex.ToString
            VBGenerali.MostraErrore(ex, "Salvataggio carriera")

        End Try
        Return True
    End Function


    ''' <summary>
    ''' Counts the days from the confirmation to _DataCalcolo at 360 per year and 30 per month, and
    ''' adds GiorniTotConfermaRuolo. Legal days are that total minus the economic days, unless
    ''' economic days exist and ControllaAnzianita accepts the legal count; then legal equals total.
    ''' Mansione is a Byte, so the caller's code is narrowed on the way in. It always returns True.
    ''' </summary>
    Public Function InquadramentoDopoConfermaRuolo(ByVal _DataConfermaInRuolo As Date, ByVal _DataCalcolo As Date, ByVal Mansione As Byte, ByRef GiorniTotali As Integer, ByRef GiorniGiuridici As Integer) As Boolean
        Dim AnniTotali As Integer = 0
        Dim AppoggioTotali As Integer
        Dim AnniTotGiuridici As Integer
        Dim GiorniTotaliConfERuolo As Integer
        Dim MesiTotali As Integer = 0
        GiorniTotaliConfERuolo = 0

        ' Calcolo anni e mesi
        VBGenerali.CalcDiffDate(_DataConfermaInRuolo, _DataCalcolo, AnniTotali, MesiTotali, GiorniTotaliConfERuolo, False)


        ' For example, 3 years, 2 months and 5 days give 1145 days. With 2000 days at confirmation
        ' and 400 economic days, the total is 3145 and the legal days are 2745, or 3145 if
        ' accepted.
        AppoggioTotali = (AnniTotali * 360) + (MesiTotali * 30) + GiorniTotaliConfERuolo
        ' Totali, aggiungo al conteggio degli anni dalla data di conferma i giorni preruolo
        GiorniTotali = AppoggioTotali + GiorniTotConfermaRuolo

        ' Giuridici, di conseguenza tolgo i giorni economici
        AnniTotGiuridici = GiorniTotali - GiorniTotEconomiciConfermaRuolo
        If GiorniTotEconomiciConfermaRuolo > 0 Then
            If VbInquadramenti.ControllaAnzianita(Mansione, AnniTotGiuridici, New Date(1900, 1, 1)) Then
                GiorniGiuridici = GiorniTotali

            Else
                GiorniGiuridici = AnniTotGiuridici
            End If
        Else
            GiorniGiuridici = AnniTotGiuridici

        End If

        Return True

    End Function


    ''' <summary>
    ''' Fills the Inquadro96 row with the placement at 1 Jan 1996. It finds the 1995 class, the 1996
    ''' class and the next class, the 1995 and 1996 pay, and the ad personam gap between them. For
    ''' longer service it also finds the 1996 and 1997 accruals. The routine leaves early for
    ''' mansioni 10 to 13, for negative or 1 to 12 total months, for 2 or fewer years to the next
    ''' change, and for 6 or fewer missing months. Errors go to the handler at the end.
    ''' </summary>
    Sub Inquadramento96(ByVal MansioneStipendio95 As Byte, ByVal MansioneFunzione95 As Integer, ByVal Mesitotali95 As Integer, ByVal MesiEconomici95 As Integer, ByVal MesiFunzione95 As Integer, ByRef RigaInquadro96 As DataRow)
        Dim MesiGiuridici As Integer
        Dim GiorniGiuridici95 As Integer
        Dim Gioname As Integer
        Dim GiorniEconomici95 As Integer
        Dim GiorniTotaliFun As Integer
        Dim GiorniEconomiciFun As Integer
        Dim ClasseFun95 As Integer
        Dim codicemotivazione As String = ""
        Dim DurataScatto95 As Integer
        Dim MesiMancTotFun As Integer
        Dim MesiMancEconFun As Integer
        Dim DataCalcolo96 As Date
        Dim ClasseEco96STip As Integer
        Dim CodiceClasse95 As Integer
        Dim DurataScatto As Integer
        Dim MesiMancTot95 As Integer
        Dim MesiMancEcon95 As Integer
        Dim ClasseImproprio As Integer
        Dim AnniNellaClasseAttuale As Integer
        Dim NomeClasseStip As String = ""
        Dim AnniComplessivi95 As Integer
        Dim AnniGiuridici95 As Integer
        Dim Appoggio1 As Single
        Dim OreAggiornamento As Integer
        Dim DataProssima As Date
        Dim MotivazioneVacanza As String
        Dim CodiceAdPersona As Integer
        Dim ImportoAdPersona As Decimal
        Dim PrimaVoceStip As Decimal
        Dim SecondaVoceFun As Decimal
        Dim VacanzaIniziale As Decimal                          ' Valore vacanza contrattuale dell'inizio della carriera
        Dim StipTot95 As Decimal
        Dim StipToatalePF As Decimal
        Dim AdPersonaAnnuale As Decimal
        Dim MesiMancanti96 As Integer
        Dim Tredici As Decimal
        Dim MeseGiuriSecondA As Integer
        Dim SecondaVoceStip As Decimal
        Dim AnniEconomiciFun As Integer
        Dim AppoggioGiorni As Integer
        Dim AnniComplessiviFun As Integer
        Dim Appoggio97 As Integer
        Dim ClasseEco96 As Integer
        Dim ScattiEco96 As Integer
        Dim MesiMancTotEco96 As Integer
        Dim MesiMancEconEco96 As Integer
        Dim DifferenzaStip As Decimal
        Dim DifferenzaFun As Decimal
        Dim IncrementoFun As Decimal
        Dim GiorniGiurDopo97 As Decimal
        Dim DifferenzaAppoDate As Decimal
        Dim Rata96 As Decimal
        Dim DataNelCampo95 As Date
        Dim MesiEconomici97 As Integer
        Dim GiorniEconomici97 As Integer
        Dim MesiTotali97 As Integer
        Dim GiorniTotali97 As Integer
        Dim ClasseEco97 As Integer
        Dim ScattiEco97 As Integer
        Dim MesiMancTotEco97 As Integer
        Dim MesiMancEconEco97 As Integer
        Dim DifferenzaMesi95 As Integer
        Dim IncSommaAdp96 As Decimal
        Dim Appoggio95 As Integer
        Dim TotAdpers As Decimal
        Dim DataCambio97 As Date
        Dim RataAnnua96 As Decimal
        Dim RataAnnua97 As Decimal
        Dim TotInc96 As Decimal
        Dim TotInc97 As Decimal
        Dim MesiMaturati96 As Integer
        Dim MesiMaturati97 As Integer
        Dim MesiComplessivi96 As Integer
        Dim MesiComplessivi97 As Integer
        Dim RataAnnua As Decimal                                ' Rata annuale appoggio
        Dim RataMensile96 As Decimal
        Dim RataMensile97 As Decimal
        Dim TotaleRate96 As Decimal
        Dim TotaleRate97 As Decimal

        On Error GoTo errorToDeath
        ' Definisco gli stipendi e funzioni al XX anno dell'immissione in ruolo alla data del 1.1.1996

        Select Case MansioneStipendio95

            Case 10, 11, 12, 13

                '################################################################################################
                '### i direttori non hanno inquadramento preruolo perche hanno in qualunque caso nel 1996 uno stipendio da direttore
                '################################################################################################
            Case Else
                '################################################################################################

                Select Case Mesitotali95
                    Case Is < 0
                        Dim messagetext As String = "L'immissione in ruolo è successiva al 01.01.1996"
                        Dim CodiceStatus As Short = 1
                        VBGenerali.MsgBar(messagetext, CodiceStatus)
                        Exit Sub
                    Case 1 To 12
                        Dim messagetext As String = "L'immissione in ruolo è inferiore ad un anno, si è nell'anno di straordinariato"
                        Dim CodiceStatus As Short = 1
                        VBGenerali.MsgBar(messagetext, CodiceStatus)
                        Exit Sub
                End Select

                RataAnnua = 0
                RataMensile96 = 0
                RataMensile97 = 0

                '#########################################################################################
                'toglio conteggio mesi economici e calcolo giuridici
                '#########################################################################################

                ClasseImproprio = 0

                ' Legal months are the total minus the economic months. For example, 150 total and
                ' 30 economic months give 120 legal months, stored as 10 years and 0 months.
                MesiGiuridici = Mesitotali95 - MesiEconomici95
                GiorniGiuridici95 = 0

                RigaInquadro96.Item("CodiceMansione") = (MansioneStipendio95.ToString)
                RigaInquadro96.Item("DataCorrente") = (New Date(1995, 12, 31)).AddDays(1)
                RigaInquadro96.Item("AnniGiuridEcon") = MesiGiuridici \ 12
                RigaInquadro96.Item("MesiGiuridEcon") = MesiGiuridici Mod 12
                RigaInquadro96.Item("AnniSoloEcon") = MesiEconomici95 \ 12
                RigaInquadro96.Item("MesiSoloEcon") = MesiEconomici95 Mod 12
                RigaInquadro96.Item("AnniComplessivi") = Mesitotali95 \ 12
                RigaInquadro96.Item("MesiComplessivi") = Mesitotali95 Mod 12
                Gioname = Mesitotali95 * 30
                GiorniEconomici95 = MesiEconomici95 * 30
                '#########################################################################################################
                GiorniTotaliFun = Mesitotali95 * 30
                GiorniEconomiciFun = MesiEconomici95 * 30
                ' Looks up the function class and the stipend class at 31 Dec 1995. The stipend
                ' lookup also supplies the scatti, MesiMancTot95 and MesiMancEcon95 used later.
                ' Each call gets its own day variables, so the first call cannot affect the second
                ' one's inputs.
                CalcolaPosizStipGiorni(New Date(1995, 12, 31), GiorniTotaliFun, GiorniEconomiciFun, MansioneFunzione95, ClasseFun95, codicemotivazione, DurataScatto95, MesiMancTotFun, MesiMancEconFun, DataCalcolo96, ClasseEco96STip, 0)
                CalcolaPosizStipGiorni(New Date(1995, 12, 31), Gioname, GiorniEconomici95, MansioneStipendio95, CodiceClasse95, codicemotivazione, DurataScatto, MesiMancTot95, MesiMancEcon95, DataCalcolo96, ClasseEco96STip, 0)

                RigaInquadro96.Item("Anni95") = CodiceClasse95
                RigaInquadro96.Item("Scatti95") = DurataScatto
                Dim MansioneOrigine As Byte = MansioneStipendio95
                Dim MesiAttuali As Integer = Mesitotali95
                Dim GiorniDopovecchio As Integer = 0
                Dim ClassePostCalcolo As Integer = 0
                ' Looks up the class one day later, with both day counts plus one. It returns the
                ' 1996 class, fills GiorniDopovecchio with the months to the next change, and puts
                ' the next class into ClassePostCalcolo.
                ClasseImproprio = CalcolaClasseDopo95((New Date(1995, 12, 31)).AddDays(1), Gioname + 1, GiorniEconomici95 + 1, MansioneOrigine, GiorniDopovecchio, AnniNellaClasseAttuale, _DataProssimoCambioClasse, ClassePostCalcolo, NomeClasseStip)

                ' AnniComplessivi95 is the number of class years between the current and the next
                ' class. AnniGiuridici95 is the number of whole years until the next change.
                AnniComplessivi95 = ClassePostCalcolo - ClasseImproprio
                AnniGiuridici95 = GiorniDopovecchio \ 12
                If ClasseImproprio < 35 Then

                    ' Hours per year: for mansioni below 3, 10 at class 0, otherwise 60 divided by
                    ' the class gap; for the others, 16.67 or 100 divided by the gap. Assigning
                    ' the product to an Integer rounds it, so 16.67 × 2 gives 33.
                    If MansioneStipendio95 < 3 Then
                        If ClasseImproprio = 0 Then
                            Appoggio1 = 10
                        Else
                            Appoggio1 = 60 / AnniComplessivi95
                        End If

                    Else

                        If ClasseImproprio = 0 Then
                            Appoggio1 = 16.6666666666666
                        Else
                            Appoggio1 = 100 / AnniComplessivi95
                        End If
                    End If

                    If AnniGiuridici95 > 0 Then OreAggiornamento = Appoggio1 * AnniGiuridici95

                    ' The next change is 1 Jan of 1996 plus the whole years; class 35 or above
                    ' gets 1 Jan 2100 and no hours.
                    DataProssima = DateSerial(1996 + AnniGiuridici95, 1, 1)
                Else
                    DataProssima = DateSerial(2100, 1, 1)
                    OreAggiornamento = 0
                End If

                RigaInquadro96.Item("Classe96") = ClasseImproprio.ToString
                RigaInquadro96.Item("AnniNellaClasse") = AnniNellaClasseAttuale
                RigaInquadro96.Item("AnniMancanti") = AnniGiuridici95
                RigaInquadro96.Item("OreAggiornamento") = OreAggiornamento
                RigaInquadro96.Item("DataProssimoCambio") = DataProssima
                RigaInquadro96.Item("ClasseSuccessiva") = ClassePostCalcolo
                RigaInquadro96.Item("AnnoClasse96Assegnata") = ClasseImproprio
                RigaInquadro96.Item("NomeClasse96Assegnata") = NomeClasseStip
                RigaInquadro96.Item("AnnoClasseSuccessivaAssegnata") = ClassePostCalcolo
                RigaInquadro96.Item("NomeClasseSuccessivaAssegnata") = VbCarriera.Nomeclasse95(DataProssima, ClassePostCalcolo)

                MotivazioneVacanza = ""

                'primo ramo
                ImportoAdPersona = VBLeggeImporti.ImpAdPersona(New Date(1995, 12, 31), CodiceAdPersona)
                PrimaVoceStip = VBLeggeImporti.ImpStipendi(CodiceClasse95, MansioneStipendio95, New Date(1995, 12, 31)) + VBLeggeImporti.ImpAumentiStip(New Date(1995, 12, 31), MansioneStipendio95, DurataScatto, 1)
                SecondaVoceFun = VBLeggeImporti.ImpFunzione(ClasseFun95, MansioneFunzione95, New Date(1995, 12, 31)) + VBLeggeImporti.ImpAumentiFunz(New Date(1995, 12, 31), MansioneFunzione95, DurataScatto95)

                VacanzaIniziale = VBLeggeImporti.VacanzAumento(New Date(1995, 12, 31), CodiceClasse95, MansioneStipendio95, MotivazioneVacanza)
                StipTot95 = SecondaVoceFun + PrimaVoceStip + (240 * 1000) + VacanzaIniziale + ImportoAdPersona

                RigaInquadro96.Item("Stip95") = PrimaVoceStip + (240 * 1000)
                RigaInquadro96.Item("Funz95") = SecondaVoceFun
                RigaInquadro96.Item("Aumenti95") = VacanzaIniziale
                RigaInquadro96.Item("StipTot95") = StipTot95

                ' Only the 1996 stipend for the new class is compared with the 1995 total. A
                ' difference below 1000, including any negative one, leaves no ad personam amount.
                StipToatalePF = VBLeggeImporti.ImpStipendi(ClasseImproprio, MansioneOrigine, (New Date(1995, 12, 31)).AddDays(1))

                RigaInquadro96.Item("Stip96") = StipToatalePF
                RigaInquadro96.Item("StipTot96") = StipToatalePF
                AdPersonaAnnuale = StipTot95 - StipToatalePF
                If AdPersonaAnnuale < 1000 Then AdPersonaAnnuale = 0

                RigaInquadro96.Item("AdPersonaAnnuale") = AdPersonaAnnuale

                '###################################################
                '############# primo ramo
                '###################################################

                If AnniGiuridici95 <= 2 Then Exit Sub
                ' Counts the months still missing to the next class. For example, next class 15
                ' with 170 months served leaves 10 months and the calculation goes on; with 176
                ' months only 4 are left and it stops.
                MesiMancanti96 = ClassePostCalcolo * 12 - MesiAttuali
                ' Controllo se la differenza  >= alle 6 mensilità ,se è <,esco
                If MesiMancanti96 <= 6 Then
                    RigaInquadro96.AcceptChanges()
                    Exit Sub
                End If

                ' Inizio il secondo ramo di calcolo
                ' Rata annua maturata con gli aumenti di stipendio e funzione

                Select Case MansioneStipendio95
                    ' Tredici is multiplied by the difference in scatti in the subtractions below.
                    ' Mansioni not listed leave it at 0.
                    Case 1
                        Tredici = 228 * 1000
                        MeseGiuriSecondA = 240
                    Case 2
                        Tredici = 288 * 1000
                        MeseGiuriSecondA = 240
                    Case 3
                        Tredici = 360 * 1000
                        MeseGiuriSecondA = 216
                    Case 4, 5
                        Tredici = 360 * 1000
                        MeseGiuriSecondA = 216
                    Case 6
                        Tredici = 360 * 1000
                        MeseGiuriSecondA = 216
                    Case 7
                        Tredici = 432 * 1000
                        MeseGiuriSecondA = 216
                    Case 8
                        Tredici = 432 * 1000
                        MeseGiuriSecondA = 192
                    Case 9
                        Tredici = 528 * 1000
                        MeseGiuriSecondA = 288
                    Case 10, 11
                        Tredici = 600 * 1000
                        MeseGiuriSecondA = (5 * 240)
                End Select

                '######################################################################################
                '### parte ECONOMICA
                '######################################################################################

                SecondaVoceStip = VBLeggeImporti.ImpStipendi(CodiceClasse95, MansioneOrigine, New Date(1995, 12, 31))

                AnniEconomiciFun = MesiEconomici95

                AppoggioGiorni = MesiEconomici95 * 30

                ' Projects to the next economic change: the class there (ClasseEco96) gives
                ' stipend and function differences from the 1995 class, less the lost scatti.
                ' Their sum is IncrementoFun.
                AnniComplessiviFun = Mesitotali95 + MesiMancEcon95

                Appoggio97 = (Mesitotali95 + MesiMancEcon95) * 30
                CalcolaPosizStipGiorni(New Date(1995, 12, 31), Appoggio97, AppoggioGiorni, MansioneStipendio95, ClasseEco96, codicemotivazione, ScattiEco96, MesiMancTotEco96, MesiMancEconEco96, DataCalcolo96, ClasseEco96STip, 0)

                DifferenzaStip = VBLeggeImporti.ImpStipendi(ClasseEco96, MansioneOrigine, New Date(1995, 12, 31)) - SecondaVoceStip - ((DurataScatto - ScattiEco96) * Tredici)
                DifferenzaFun = VBLeggeImporti.ImpFunzione(ClasseEco96, MansioneFunzione95, New Date(1995, 12, 31)) - VBLeggeImporti.ImpFunzione(CodiceClasse95, MansioneFunzione95, New Date(1995, 12, 31))

                IncrementoFun = DifferenzaStip + DifferenzaFun

                ' ClasseEco96 is replaced by the projected months divided by 12 and rounded with
                ' CInt, which rounds halves to even. So 186 months give 16, while 174 months give
                ' 14.
                ClasseEco96 = CInt(AnniComplessiviFun / 12)
                ' Despite its name, GiorniGiurDopo97 counts the legal months beyond the start of
                ' the 1995 class. If it exceeds the months between the two classes, that gap is
                ' subtracted once.
                GiorniGiurDopo97 = MesiGiuridici - (CodiceClasse95 * 12)
                DifferenzaAppoDate = (ClasseEco96 - CodiceClasse95) * 12
                If GiorniGiurDopo97 > DifferenzaAppoDate Then

                    GiorniGiurDopo97 = GiorniGiurDopo97 - DifferenzaAppoDate
                End If

                ' The factors of 18 cancel, leaving the increment times the accrued months divided
                ' by the gap months. For example, 1,200,000 with 24 of 72 months gives 400,000.
                Rata96 = (18.0 * IncrementoFun * GiorniGiurDopo97) / (DifferenzaAppoDate * 18)

                ' The economic change date is 31 Dec 1995 plus MesiMancEcon95 - 1 months, clamped
                ' to the end of the month. For example, 7 months give 30 Jun 1996.
                DataNelCampo95 = DateAdd("m", MesiMancEcon95 - 1, New Date(1995, 12, 31))

                MesiEconomici97 = MesiEconomici95
                GiorniEconomici97 = MesiEconomici97 * 30
                ' Projects to the total change date in the same way. TotAdpers is 1.5 times the
                ' increment times the months over the gap: 600,000 with 12 months and a gap of 72
                ' gives 150,000.
                MesiTotali97 = Mesitotali95 + MesiMancTot95
                GiorniTotali97 = MesiTotali97 * 30
                CalcolaPosizStipGiorni(New Date(1995, 12, 31), GiorniTotali97, GiorniEconomici97, MansioneStipendio95, ClasseEco97, codicemotivazione, ScattiEco97, MesiMancTotEco97, MesiMancEconEco97, DataCalcolo96, ClasseEco96STip, 0)

                DifferenzaMesi95 = Mesitotali95 - (CodiceClasse95 * 12)

                DifferenzaStip = VBLeggeImporti.ImpStipendi(ClasseEco97, MansioneOrigine, New Date(1995, 12, 31)) - VBLeggeImporti.ImpStipendi(CodiceClasse95, MansioneOrigine, New Date(1995, 12, 31)) - ((DurataScatto - ScattiEco97) * Tredici)
                DifferenzaFun = VBLeggeImporti.ImpFunzione(ClasseEco97, MansioneFunzione95, New Date(1995, 12, 31)) - VBLeggeImporti.ImpFunzione(CodiceClasse95, MansioneFunzione95, New Date(1995, 12, 31))
                IncSommaAdp96 = DifferenzaStip + DifferenzaFun
                Appoggio95 = (ClasseEco97 - CodiceClasse95) * 12

                TotAdpers = 0
                If Appoggio95 > 0 Then
                    TotAdpers = (18.0 * IncSommaAdp96 * DifferenzaMesi95) / (Appoggio95 * 12)
                End If


                DataCambio97 = DateAdd("m", MesiMancTot95 - 1, New Date(1995, 12, 31))

                ' Compares the economic and total change dates to decide which year gets which
                ' accrual. Equal dates give Rata96 to the year of the change. A later economic
                ' date gives TotAdpers to the year of the total change, plus a 1997 share of the
                ' remainder. An earlier one gives Rata96 to the economic year, plus a 1997 share
                ' of the difference. Changes after 1997 give no accrual.
                If DataNelCampo95 = DataCambio97 Then

                    If DataNelCampo95 <= DateSerial(1996, 12, 31) Then
                        RataAnnua96 = Rata96
                        TotInc96 = IncrementoFun
                        MesiComplessivi96 = CInt(DifferenzaAppoDate)
                        MesiMaturati96 = CInt(GiorniGiurDopo97)
                    ElseIf DataNelCampo95 > DateSerial(1996, 12, 31) And DataCambio97 <= DateSerial(1997, 12, 31) Then
                        RataAnnua97 = Rata96
                        TotInc97 = IncrementoFun
                        MesiComplessivi97 = CInt(DifferenzaAppoDate)
                        MesiMaturati97 = CInt(GiorniGiurDopo97)
                    End If
                ElseIf DataNelCampo95 > DataCambio97 Then

                    If DataCambio97 <= DateSerial(1996, 12, 31) Then
                        RataAnnua96 = TotAdpers
                        TotInc96 = IncSommaAdp96
                        MesiComplessivi96 = Appoggio95
                        MesiMaturati96 = DifferenzaMesi95
                        If DataNelCampo95 >= DateSerial(1996, 12, 31) And DataNelCampo95 <= DateSerial(1997, 12, 31) Then
                            TotInc97 = IncrementoFun - IncSommaAdp96
                            MesiComplessivi97 = Appoggio95
                            MesiMaturati97 = CInt(GiorniGiurDopo97)
                            If MesiComplessivi97 > 0 Then
                                RataAnnua97 = (18.0 * TotInc97 * MesiMaturati97) / (MesiComplessivi97 * 12)
                            End If
                        End If
                    ElseIf DataCambio97 > DateSerial(1996, 12, 31) And DataCambio97 <= DateSerial(1997, 12, 31) Then
                        RataAnnua97 = TotAdpers
                        TotInc97 = IncSommaAdp96
                        MesiComplessivi97 = Appoggio95
                        MesiMaturati97 = DifferenzaMesi95
                    End If
                ElseIf DataNelCampo95 < DataCambio97 Then

                    If DataNelCampo95 <= DateSerial(1996, 12, 31) Then
                        RataAnnua96 = Rata96
                        TotInc96 = IncrementoFun
                        MesiComplessivi96 = CInt(DifferenzaAppoDate)
                        MesiMaturati96 = CInt(GiorniGiurDopo97)
                        If DataCambio97 >= DateSerial(1996, 12, 31) And DataCambio97 <= DateSerial(1997, 12, 31) Then
                            TotInc97 = IncSommaAdp96 - IncrementoFun
                            MesiComplessivi97 = CInt(DifferenzaAppoDate)
                            MesiMaturati97 = DifferenzaMesi95
                            RataAnnua97 = (18.0 * TotInc97 * MesiMaturati97) / (MesiComplessivi97 * 12)
                        End If
                    ElseIf DataNelCampo95 > DateSerial(1996, 12, 31) And DataNelCampo95 <= DateSerial(1997, 12, 31) Then
                        RataAnnua97 = Rata96
                        TotInc97 = IncrementoFun
                        MesiComplessivi97 = CInt(DifferenzaAppoDate)
                        MesiMaturati97 = CInt(GiorniGiurDopo97)
                    End If

                End If

                ' The 1996 accrual is recomputed as increment × months ÷ total months, since the
                ' 18s cancel, and written only when both values are positive; otherwise the
                ' Rateo96 fields keep the fresh row's defaults.
                If RataAnnua96 > 0 And MesiComplessivi96 > 0 Then
                    RataAnnua96 = (18.0 * TotInc96 * MesiMaturati96) / (MesiComplessivi96 * 18)

                    RigaInquadro96.Item("Incremento96") = TotInc96
                    RigaInquadro96.Item("MesiMaturati96") = MesiMaturati96
                    RigaInquadro96.Item("MesiComplessivi96") = MesiComplessivi96
                    RigaInquadro96.Item("Rateo96Annuale") = RataAnnua96

                End If

                If RataAnnua97 > 0 And MesiComplessivi97 > 0 Then
                    ' The 1997 accrual uses a factor of 18 ÷ 12, so 600,000 with 12 of 72 months
                    ' gives 150,000.
                    RataAnnua97 = (18.0 * TotInc97 * MesiMaturati97) / (MesiComplessivi97 * 12)
                    RigaInquadro96.Item("Incremento97") = TotInc97
                    RigaInquadro96.Item("MesiMaturati97") = MesiMaturati97
                    RigaInquadro96.Item("MesiComplessivi97") = MesiComplessivi97
                    RigaInquadro96.Item("Rateo97Annuale") = RataAnnua97

                End If

                RataMensile96 = RataAnnua96
                RataMensile97 = RataAnnua97
                TotaleRate96 = RataAnnua + RataAnnua96
                TotaleRate97 = RataAnnua + RataAnnua96 + RataAnnua97

                FlagInquadramenti = 1
                ' AcceptChanges commits the filled row; the early exits after the first branch
                ' leave it uncommitted.
                RigaInquadro96.AcceptChanges()

        End Select
        Exit Sub
errorToDeath:
        Select Case Err.Number
            ' Error 5 is shown and ends the routine, as 430 and 91 do.
            Case 5
                VBGenerali.ShowError()
                Exit Sub
            Case 430, 91
                VBGenerali.ShowError()

                Exit Sub
            ' Error 3021 ends the routine without a message. Any other number is shown and the
            ' Select then falls through to the end, so every error ends the routine.
            Case 3021
                Exit Sub
            Case Else

                VBGenerali.ShowError()

        End Select
    End Sub

    ''' <summary>
    ''' Returns the legal entry date plus a number of months that depends on the code: 12 for codes
    ''' 4, 5, 6 and 8, 2 for code 1, and 8 for codes 2 and 17 to 21. Any other code adds nothing.
    ''' AddMonths clamps to month end, so 31 Dec plus 2 months gives 28 Feb in a non-leap year.
    ''' </summary>
    Friend Function TrovaDataConfermaInRuoloPredefinita(ByVal Codice)
        Dim Differenza As Integer = 0
        Dim ScambiaDifferenza As Object = Codice
        Select Case ScambiaDifferenza
            Case 5, 8, 6, 4
                Differenza = 12
            Case 1
                Differenza = 2

            Case 2, 17, 20, 21, 19, 18
                Differenza = 8
        End Select

        Return D_DataImmissioneGiuridica.AddMonths(Differenza)

    End Function


End Class
