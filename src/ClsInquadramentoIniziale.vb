''' <summary>
''' Computes a staff member's initial career placement from the economic and juridical entry dates,
''' the confirmation date, prior pre-role and military periods, bonus years and a role code. Periods
''' are counted in 360-day years made of twelve 30-day months. Each setter stores its input and
''' refreshes the pre-role split through CalcolaGiorni_Preruolo. Unless EffettuaRicalcolo is False,
''' it then reruns CalcolaInquadramentoIniziale, so several inputs can be set with False and one
''' recompute done at the end. CalcolaInquadramentoIniziale validates the inputs, derives role and
''' economic days, and picks the pay class either through CalcolaPosizStipGiorni and the Stipendi
''' table or through CalcolaClasseDopo95 and its year bands. DataErrata marks a missing date
''' throughout.
''' </summary>
Public Class ClsInquadramentoIniziale

    Friend FlagAnno2013 As Boolean = False

    Friend TabellaMansione As DataTable

    ''' <summary>
    ''' 1 January 1900 is the "no date" marker. Setters clamp earlier dates up to it, and checks
    ''' treat any date at or before it as missing.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    Friend DataErrata_S As String = DataErrata.ToShortDateString
    ''' <summary>
    ''' The role code starts from this negative value, so CalcolaInquadramentoIniziale rejects it
    ''' through its Case Is &lt;= 0 until a real code is set.
    ''' </summary>
    Friend ValoreErrato As Integer = -1000

    ''' <summary>
    ''' Holds the message of the last failed calculation; DatoErrore returns it with a prefix.
    ''' </summary>
    Private _DatoErrore As String = "Calcolo Inquadramento Iniziale: "

    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataImmissioneGiuridica As Date = DataErrata
    Private _DataConfermaInRuoloInserita As Date = DataErrata

    Private _CodiceMansione As Integer = ValoreErrato

    Private _AnniPreruolo As Integer = 0
    Private _MesiPreruolo As Integer = 0
    Private _GiorniPreruolo As Integer = 0
    Private _AnniMaggiorazione As Integer = 0

    Private _AnniMilitare As Integer = 0
    Private _MesiMilitare As Integer = 0
    Private _GiorniMilitare As Integer = 0

    Private _TipoMansione As String = ""
    Private _NomeMansione As String = ""

    ''' <summary>
    ''' True by default. Pre-role beyond 1440 days then counts only in part for juridical purposes,
    ''' and TrovaDataRecuperoAnzianita can return a real date.
    ''' </summary>
    Private _FlagPreruoloRidotto As Boolean = True

    Private _DataConfermaInRuoloCalcolata As Date = DataErrata
    Private _DataConfermaInRuolo As Date = DataErrata

    ''' <summary>
    ''' Pre-role totals in 30-day units. The juridical and economic parts add back to
    ''' _GiorniTotPreruolo, except when the economic part is clamped at zero.
    ''' </summary>
    Private _GiorniTotPreruolo As Integer = 0
    Private _GiorniTotMilitare As Integer = 0
    Private _GiorniTotPreruoloGiuridici As Integer = 0
    Private _GiorniTotPreruoloEconomici As Integer = 0

    ''' <summary>
    ''' _GiorniTotRuolo covers the time from juridical entry to confirmation, plus military days.
    ''' _GiorniTotConfermaRuolo adds the full pre-role and the bonus years. The economic total is
    ''' the part of it that is not counted juridically.
    ''' </summary>
    Private _GiorniTotRuolo As Integer = 0
    Private _GiorniTotConfermaRuolo As Integer = 0
    Private _GiorniTotEconomiciConfermaRuolo As Integer = 0

    ''' <summary>
    ''' Cleared at the start of every CalcolaInquadramentoIniziale run and set True only when that
    ''' run ends without returning early.
    ''' </summary>
    Private _InquadramentoInizialeEffettuato As Boolean = False

    ''' <summary>
    ''' Year/month/day breakdowns that DividiGiorni fills from the day totals in
    ''' CalcolaGiorni_Preruolo.
    ''' </summary>
    Friend AnniPreRuoloGiur As Integer = 0
    Friend MesiPreRuoloGiur As Integer = 0
    Friend GiorniPreRuoloGiur As Integer = 0
    Friend AnniPreRuoloEcon As Integer = 0
    Friend MesiPreRuoloEcon As Integer = 0
    Friend GiorniPreRuoloEcon As Integer = 0

    Friend AnniRuolo As Integer = 0
    Friend MesiRuolo As Integer = 0
    Friend GiorniRuolo As Integer = 0

    Friend AnniTotaleConfermaRuolo As Integer = 0
    Friend MesiTotaleConfermaRuolo As Integer = 0
    Friend GiorniTotaleConfermaRuolo As Integer = 0

    Friend DataRecuperoAnzianita As Date = DataErrata

    ''' <summary>
    ''' Outputs of the pay-class step. They are reset at the start of each run; a value of -1 in
    ''' ClasseAssegnataRicostruzione marks a confirmation date before 1981.
    ''' </summary>
    Friend ClasseAssegnataRicostruzione As Integer = 0
    Friend NomeClasseAssegnataRicostruzione As String = ""
    Friend AnniAssegnatiRicostruzione As Integer = 0
    Private _DataCambioClasseDopoConferma As Date = DataErrata
    Friend ClasseSuccessiva As Integer = 0
    Friend Scatti As Integer = 0
    Friend MesiMancTot As Integer = 0
    Friend MesiMancEcon As Integer = 0
    Friend AnniNellaClasse As Integer = 0

    Friend ImpAdpersonam As Decimal = 0

    ''' <summary>
    ''' Receive the entry-date difference from the two date setters. CalcolaInquadramentoIniziale
    ''' declares locals with the same names, which hide these fields inside it.
    ''' </summary>
    Private Anni As Integer
    Private Mesi As Integer
    Private Giorni As Integer


    ''' <summary>
    ''' Parameterized property: the optional argument only decides whether the full recalculation
    ''' runs. The pre-role split is always redone because ControllaAnzianita receives the role code.
    ''' </summary>
    Friend Property CodiceMansione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _CodiceMansione
        End Get
        Set(ByVal value As Integer)
            _CodiceMansione = value
            DatiMansione(_CodiceMansione, _NomeMansione, "", "")
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()

        End Set

    End Property
    ''' <summary>
    ''' Text that CDate cannot parse is stored as DataErrata instead of raising an error, and the
    ''' getter returns the short date text.
    ''' </summary>
    Friend Property DataImmissioneEconomica(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _DataImmissioneEconomica.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                _DataImmissioneEconomica = CDate(value)
            Catch ex As Exception
                _DataImmissioneEconomica = DataErrata
            End Try

            ' A date before the marker is clamped to it. Otherwise the difference from the
            ' juridical date is recomputed into the Anni, Mesi and Giorni fields.
            If _DataImmissioneEconomica < DataErrata Then _DataImmissioneEconomica = DataErrata Else _
                        CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)

            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Friend Property DataImmissioneGiuridica(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _DataImmissioneGiuridica.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                _DataImmissioneGiuridica = CDate(value)
            Catch ex As Exception
                _DataImmissioneGiuridica = DataErrata
            End Try

            If _DataImmissioneGiuridica < DataErrata Then _DataImmissioneGiuridica = DataErrata Else _
                      CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property

    ''' <summary>
    ''' Leaving this at DataErrata makes CalcolaInquadramentoIniziale and DataConfermainruolo derive
    ''' the date from the economic entry date.
    ''' </summary>
    Friend Property DataConfermaInRuoloInserita(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _DataConfermaInRuoloInserita.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                _DataConfermaInRuoloInserita = CDate(value)
            Catch ex As Exception
                _DataConfermaInRuoloInserita = DataErrata
            End Try


            If _DataConfermaInRuoloInserita < DataErrata Then _DataConfermaInRuoloInserita = DataErrata
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property


    Friend Property AnniPreruolo(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _AnniPreruolo
        End Get
        Set(ByVal value As Integer)
            _AnniPreruolo = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Friend Property MesiPreruolo(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _MesiPreruolo
        End Get
        Set(ByVal value As Integer)
            _MesiPreruolo = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Friend Property GiorniPreruolo(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _GiorniPreruolo
        End Get
        Set(ByVal value As Integer)
            _GiorniPreruolo = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property

    ''' <summary>
    ''' No pre-role recompute is needed here: these years enter only _GiorniTotConfermaRuolo, at 360
    ''' days each, inside CalcolaInquadramentoIniziale.
    ''' </summary>
    Friend Property AnniMaggiorazione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _AnniMaggiorazione
        End Get
        Set(ByVal value As Integer)
            _AnniMaggiorazione = value

            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property


    ''' <summary>
    ''' Military time is totalled in CalcolaGiorni_Preruolo, so each of the three military setters
    ''' reruns it.
    ''' </summary>
    Friend Property AnniMilitare(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _AnniMilitare
        End Get
        Set(ByVal value As Integer)
            _AnniMilitare = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Friend Property MesiMilitare(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _MesiMilitare
        End Get
        Set(ByVal value As Integer)
            _MesiMilitare = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Friend Property GiorniMilitare(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _GiorniMilitare
        End Get
        Set(ByVal value As Integer)
            _GiorniMilitare = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Friend Property FlagPreruoloRidotto(Optional ByVal EffettuaRicalcolo As Boolean = True) As Boolean
        Get
            Return _FlagPreruoloRidotto
        End Get
        Set(ByVal value As Boolean)
            ' The juridical/economic pre-role split depends on this flag, so it is redone here as
            ' in the role, pre-role and military setters.
            _FlagPreruoloRidotto = value
            CalcolaGiorni_Preruolo()
            If EffettuaRicalcolo = True Then CalcolaInquadramentoIniziale()
        End Set
    End Property
    Public ReadOnly Property InquadramentoInizialeEffettuato() As Boolean
        Get
            Return _InquadramentoInizialeEffettuato


        End Get

    End Property

    ''' <summary>
    ''' The D_ properties expose the stored Date values for comparisons, while the matching string
    ''' properties return formatted text.
    ''' </summary>
    Public ReadOnly Property D_DataImmissioneGiuridica() As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property
    Public ReadOnly Property D_DataImmissioneEconomica() As Date
        Get
            Return _DataImmissioneEconomica
        End Get

    End Property


    Public ReadOnly Property D_DataConfermaInRuoloInserita() As Date
        Get
            Return _DataConfermaInRuoloInserita
        End Get
    End Property
    ''' <summary>
    ''' An inserted date later than the marker wins. Otherwise the date is derived again on every
    ''' read and is not stored.
    ''' </summary>
    Public ReadOnly Property DataConfermainruolo() As Date
        Get
            If D_DataConfermaInRuoloInserita > DataErrata Then
                Return _DataConfermaInRuoloInserita
            Else
                Return TrovaDataConfermainRuolo()

            End If
        End Get

    End Property
    Public ReadOnly Property DataCambioClasseDopoConferma() As Date
        Get
            Return _DataCambioClasseDopoConferma

        End Get

    End Property
    Public ReadOnly Property GiorniTotaliPreruolo() As Integer
        Get
            Return _GiorniTotPreruolo
        End Get
    End Property
    Public ReadOnly Property GiorniTotaliMilitare() As Integer
        Get
            Return _GiorniTotMilitare
        End Get
    End Property

    ''' <summary>
    ''' Role days plus only the juridically counted share of the pre-role.
    ''' </summary>
    Public ReadOnly Property GiorniTotGiuridici() As Integer
        Get
            Return _GiorniTotRuolo + _GiorniTotPreruoloGiuridici
        End Get
    End Property
    Public ReadOnly Property GiorniTotConfermaRuolo() As Integer
        Get
            Return _GiorniTotConfermaRuolo
        End Get
    End Property

    Public ReadOnly Property GiorniTotEconomiciConfermaRuolo() As Integer
        Get
            Return _GiorniTotEconomiciConfermaRuolo

        End Get

    End Property

    Public ReadOnly Property NomeMansione() As String
        Get
            Return _NomeMansione
        End Get
    End Property

    Friend ReadOnly Property DatoErrore() As String
        Get
            Return "Dati Anagrafe: " & _DatoErrore
        End Get
    End Property


    ''' <summary>
    ''' Rebuilds the pre-role and military day totals and their year/month/day breakdowns. Every
    ''' setter that changes pre-role, military, role code or the reduction flag calls it before any
    ''' recalculation.
    ''' </summary>
    Private Sub CalcolaGiorni_Preruolo()


        _GiorniTotPreruolo = _GiorniPreruolo
        ' A remainder over 15 days counts as one whole month of 30 days before months and years are
        ' added. For example, 2 years 3 months 20 days gives 30 + 90 + 720 = 840.
        If _GiorniTotPreruolo > 15 Then _GiorniTotPreruolo = 30

        _GiorniTotPreruolo = _GiorniTotPreruolo + (_MesiPreruolo * 30 + _AnniPreruolo * 360)
        ' When ControllaAnzianita returns False, ValutaPeriodoPreruolo reduces the juridical
        ' share. For example, with the flag set, 2000 days give 1813 juridical and 187 economic
        ' days. Otherwise the whole pre-role counts juridically and nothing is left economic.
        If ControllaAnzianita(_CodiceMansione, _GiorniTotPreruolo, DataErrata) = False Then
            ValutaPeriodoPreruolo(_GiorniTotPreruolo, _GiorniTotPreruoloGiuridici)
            _GiorniTotPreruoloEconomici = _GiorniTotPreruolo - _GiorniTotPreruoloGiuridici
            If _GiorniTotPreruoloEconomici < 0 Then _GiorniTotPreruoloEconomici = 0
        Else
            _GiorniTotPreruoloGiuridici = _GiorniTotPreruolo
            _GiorniTotPreruoloEconomici = 0
        End If

        ' Military days are summed directly, without the 15-day rounding applied to the pre-role.
        _GiorniTotMilitare = _GiorniMilitare + _MesiMilitare * 30 + _AnniMilitare * 360

        DividiGiorni(_GiorniTotPreruoloGiuridici, AnniPreRuoloGiur, MesiPreRuoloGiur, GiorniPreRuoloGiur, 0)
        DividiGiorni(_GiorniTotPreruoloEconomici, AnniPreRuoloEcon, MesiPreRuoloEcon, GiorniPreRuoloEcon, 0)

    End Sub


    ''' <summary>
    ''' Runs the full placement. The outputs are reset first, so any early return leaves them
    ''' cleared and InquadramentoInizialeEffettuato False. Validation failures set _DatoErrore and
    ''' return False. Only a pre-role outside 0 to 45000 days reports through a message box instead.
    ''' </summary>
    Friend Function CalcolaInquadramentoIniziale() As Boolean


        Dim CodiceMansione As Integer
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        Dim GiorniGiuridici As Integer
        Dim AnnoClasseAssegnata As Integer

        Dim DataInizioAS As Date
        Dim DifferenzaGiorni As Long
        Dim NuovaScadenza As Date
        Dim GiorniConPreruoloContabile As Integer


        Try

            _InquadramentoInizialeEffettuato = False

            _DataCambioClasseDopoConferma = DataErrata

            ClasseAssegnataRicostruzione = 0
            AnniAssegnatiRicostruzione = 0
            NomeClasseAssegnataRicostruzione = ""
            AnniNellaClasse = 0
            ClasseSuccessiva = 0
            Scatti = 0
            MesiMancTot = 0
            MesiMancEcon = 0
            DataRecuperoAnzianita = DataErrata
            _DataConfermaInRuolo = DataErrata


            CodiceMansione = _CodiceMansione
            ' Cases are tested in order and the first match wins. Codes 30 and 31 therefore get
            ' the "no placement" message rather than the "Case Is > 26" one, while 27 gets the
            ' wrong-code message. Code 12 passes only with a juridical entry on or after 1
            ' September 2000.
            Select Case CodiceMansione
                Case Is <= 0
                    _DatoErrore = "La Mansione sembra errata"
                    Return False
                Case 12
                    'DSGA Nuovo Arrivato
                    If D_DataImmissioneGiuridica < DateSerial(2000, 9, 1) Then
                        _DatoErrore = "Nessun Inquadramento iniziale per i DSGA prima del 2000"
                        Return False

                    End If
                Case 13, 14, 30, 31
                    _DatoErrore = "Nessun Inquadramento iniziale per questa  mansione"
                    Return False


                Case Is > 26
                    _DatoErrore = "La Mansione sembra errata"
                    Return False

            End Select
            ' The juridical entry date is required because every role-day count below starts from
            ' it.
            If _DataImmissioneGiuridica <= DataErrata Then
                _DatoErrore = "La Data di immissione giuridica sembra errata"
                Return False

            End If
            ' The inserted confirmation date takes priority. If it is missing and no economic
            ' entry date exists either, the derived date is DataErrata and the run stops.
            If _DataConfermaInRuoloInserita <= DataErrata Then
                _DataConfermaInRuolo = TrovaDataConfermainRuolo()
            Else
                _DataConfermaInRuolo = _DataConfermaInRuoloInserita
            End If
            If _DataConfermaInRuolo = DataErrata Then
                _DatoErrore = "Necessario indicare la data di conferma in ruolo"
                Return False
            End If


            If _GiorniTotPreruolo < 0 Or _GiorniTotPreruolo > 45000 Then
                MsgBox("Possibili errori nel preruolo", MsgBoxStyle.Critical, "Attenzione")
                Return False

            End If

            DataInizioAS = DataInizioAnnoScolastico(_DataConfermaInRuolo)
            DifferenzaGiorni = DateDiff(DateInterval.Day, _DataConfermaInRuolo, DataInizioAS)

            ' The confirmation date becomes the reference date for choosing the pay-class path
            ' below.
            NuovaScadenza = _DataConfermaInRuolo

            ' Fills the local Anni, Mesi and Giorni with the span from juridical entry to
            ' confirmation.
            CalcDiffDate(_DataImmissioneGiuridica, _DataConfermaInRuolo, Anni, Mesi, Giorni, False)

            If _DataImmissioneGiuridica.Year = 2013 Then
                ' Months are removed when a date falls in 2013. With entry in March 2013,
                ' 12 - 2 = 10 are removed. With only the confirmation in 2013, in May,
                ' 5 - 1 = 4 are removed.
                Mesi = Mesi - (12 - (_DataImmissioneGiuridica.Month - 1))
            ElseIf _DataConfermaInRuolo.Year = 2013 Then
                Mesi = Mesi - (_DataConfermaInRuolo.Month - 1)
            ElseIf _DataImmissioneGiuridica.Year < 2013 And _DataConfermaInRuolo.Year > 2013 Then
                Mesi = Mesi - 12

            End If

            ' Converts the span to 30-day units. Any leftover days round up to the next whole
            ' month: 2 years 3 months 5 days gives 815, then 815 Mod 30 = 5, so 25 is added to
            ' reach 840.
            GiorniGiuridici = Anni * 360 + Mesi * 30 + Giorni
            If Giorni > 0 Then

                If _TipoMansione = "DOC" Then
                    GiorniGiuridici = GiorniGiuridici + (30 - GiorniGiuridici Mod 30)
                Else
                    GiorniGiuridici = GiorniGiuridici + (30 - GiorniGiuridici Mod 30)
                End If
            End If
            ' Military days are added after rounding, so they are not rounded themselves.
            _GiorniTotRuolo = GiorniGiuridici + _GiorniTotMilitare

            DividiGiorni(_GiorniTotRuolo, AnniRuolo, MesiRuolo, GiorniRuolo, 0)


            ' Starts as role days plus the reduced pre-role. The difference from the full total
            ' below becomes the economic share.
            GiorniConPreruoloContabile = _GiorniTotRuolo + _GiorniTotPreruoloGiuridici

            _GiorniTotConfermaRuolo = _GiorniTotRuolo + _GiorniTotPreruolo
            _GiorniTotConfermaRuolo = _GiorniTotConfermaRuolo + (_AnniMaggiorazione * 360)

            ' With the reduction on, reaching the role's threshold cancels it, and all days count.
            ' With role 3000, pre-role 2000 (1813 juridical) and code 1, 4813 stays below 7200, so
            ' 187 economic days remain. With the reduction off the economic share is always zero.
            If _FlagPreruoloRidotto = True Then
                If GiorniConPreruoloContabile >= GiorniCompletaAnzianita(CodiceMansione) Then
                    GiorniConPreruoloContabile = _GiorniTotConfermaRuolo
                End If
            Else
                GiorniConPreruoloContabile = _GiorniTotConfermaRuolo
            End If

            _GiorniTotEconomiciConfermaRuolo = _GiorniTotConfermaRuolo - GiorniConPreruoloContabile
            ' Receives the full confirmation total, not only the juridical days.
            DataRecuperoAnzianita = TrovaDataRecuperoAnzianita(NuovaScadenza, CodiceMansione, _GiorniTotConfermaRuolo, GiorniTotaliPreruolo)

            DividiGiorni(_GiorniTotConfermaRuolo, AnniTotaleConfermaRuolo, MesiTotaleConfermaRuolo, GiorniTotaleConfermaRuolo, 0)


            AnnoClasseAssegnata = 0
            ' The confirmation date decides the method. Before 1981 only a label is set; up to
            ' DataFine95 the Stipendi table is used; later dates use the year bands of
            ' CalcolaClasseDopo95.
            If NuovaScadenza < DateSerial(1981, 1, 1) Then
                NomeClasseAssegnataRicostruzione = "Anteriore 1981"
                ClasseAssegnataRicostruzione = -1
            ElseIf NuovaScadenza <= DataFine95 Then
                ' The economic total is passed by reference, and CalcolaPosizStipGiorni may set it
                ' to zero. The role-code parameter receives the integer class output, and the name
                ' parameter receives the class text.
                CalcolaPosizStipGiorni(NuovaScadenza, _GiorniTotConfermaRuolo, _GiorniTotEconomiciConfermaRuolo, CodiceMansione,
                                        ClasseAssegnataRicostruzione, NomeClasseAssegnataRicostruzione, Scatti, MesiMancTot, MesiMancEcon,
                                        _DataCambioClasseDopoConferma, DatoErrore, 0)

            Else
                ' A failure in the post-1995 class step is only shown. The run still counts as
                ' completed.
                Try
                    ClasseAssegnataRicostruzione = CalcolaClasseDopo95(NuovaScadenza, _GiorniTotConfermaRuolo, _GiorniTotEconomiciConfermaRuolo, CodiceMansione, MesiMancTot, AnnoClasseAssegnata, _DataCambioClasseDopoConferma, ClasseSuccessiva, NomeClasseAssegnataRicostruzione)
                Catch ex1 As Exception
                    ShowError()
                End Try


            End If

        Catch ex As Exception
            ' Any other error reports through MostraErrore and leaves the run marked as not done.
            MostraErrore(ex, "Calcolo ricostruzione Carriera", "")
            Return False
        End Try
        _InquadramentoInizialeEffettuato = True
        Return _InquadramentoInizialeEffettuato
    End Function
    ''' <summary>
    ''' Keeps the first 1440 days (four 360-day years) in full and counts only two thirds of the
    ''' excess, rounded by CInt. Example: 2000 days give 1440 + 1120/3 = 1813.33, stored as 1813.
    ''' With the reduction flag off the input passes through unchanged.
    ''' </summary>
    Public Sub ValutaPeriodoPreruolo(ByVal GiorniPreruolo As Integer, ByRef GiorniGiuridici As Integer)


        If _FlagPreruoloRidotto = True Then
            If GiorniPreruolo <= 1440 Then
                GiorniGiuridici = GiorniPreruolo
            Else
                GiorniGiuridici = CInt(1440 + (2 * (GiorniPreruolo - 1440)) / 3)
            End If

        Else
            GiorniGiuridici = GiorniPreruolo

        End If

    End Sub

    ''' <summary>
    ''' Returns the day threshold per role code. Any unlisted code gets 100000, which leaves the
    ''' reduction of CalcolaInquadramentoIniziale in place unless the total reaches it.
    ''' </summary>
    Public Function GiorniCompletaAnzianita(ByVal Mansione As Integer) As Integer
        GiorniCompletaAnzianita = 0
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                Return 7200
            Case 3, 4, 5, 6, 7
                Return 6480

            Case 8
                Return 5760

            Case 9
                Return 8640

            Case Else
                Return 100000

        End Select

    End Function
    ''' <summary>
    ''' Finds when the reduced pre-role starts counting fully. The result is DataErrata if the
    ''' pre-role is at most 1440 days or the reduction is off. Thresholds match
    ''' GiorniCompletaAnzianita, except that unlisted codes get 0 here.
    ''' </summary>
    Friend Function TrovaDataRecuperoAnzianita(ByVal DataImGiuridica As Date, ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer, ByVal GiorniPreruolo As Integer) As Date

        Dim GiorniCA As Integer


        Dim MesiGiorniCA As Integer
        Dim AnniSup As Integer, MesiSup As Integer, GiorniSup As Integer

        If GiorniPreruolo <= 1440 Or _FlagPreruoloRidotto = False Then
            Return DataErrata
        End If
        GiorniCA = 0
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                GiorniCA = 7200
            Case 3, 4, 5, 6, 7
                GiorniCA = 6480
            Case 8
                GiorniCA = 5760
            Case 9
                GiorniCA = 8640
            Case 10, 11, 12, 13, 14, 16
                GiorniCA = 0
        End Select

        ' A total already above the threshold returns the reference date itself. With a threshold
        ' of 0, any positive total does so.
        If GiorniGiuridici > GiorniCA Then
            Return DataImGiuridica

        End If
        ' Threshold converted to months. Example: code 1 gives 240 months. If DividiGiorni splits
        ' 5000 days into 13 years, 10 months and 20 days, the 20 days round to 11 months, and the
        ' date is 240 - 167 = 73 months after the reference date.
        MesiGiorniCA = GiorniCA \ 30

        AnniSup = 0
        MesiSup = 0
        GiorniSup = 0
        DividiGiorni(GiorniGiuridici, AnniSup, MesiSup, GiorniSup, 0)
        If GiorniSup > 15 Then MesiSup += 1
        TrovaDataRecuperoAnzianita = DataImGiuridica.AddMonths(MesiGiorniCA - (AnniSup * 12 + MesiSup))
        ' A threshold already passed in months gives DataErrata rather than an earlier date.
        If TrovaDataRecuperoAnzianita < DataImGiuridica Then Return DataErrata
        Return DataImGiuridica.AddMonths(MesiGiorniCA - (AnniSup * 12 + MesiSup))


    End Function
    ''' <summary>
    ''' Places the salary position for reference dates up to DataFine95 using FasciaStipendio and
    ''' the Stipendi table. It returns the class text, plus "/scatti" when an economic share exists,
    ''' along with months to the next step and the earliest next change date. GiorniEconomici is
    ''' ByRef, so zeroing it also changes the caller's variable.
    ''' </summary>
    Friend Function CalcolaPosizStipGiorni(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByRef GiorniEconomici As Integer,
                                           ByVal Mansione As Integer, ByRef AnnoClasseAssegnata As Integer, ByRef ClasseAssegnata As String,
                                            ByRef Scatti As Integer, ByRef MesiMancTot As Integer, ByRef MesiMancGiur As Integer,
                                             ByRef DataProssima As Date, ByVal MessaggioErrore As String, Optional ByVal Stato As Integer = 0) As Boolean

        Dim SelectView As String
        Dim riga As Integer

        Dim AA As Integer
        Dim AD As Integer, MD As Integer

        Dim AE As Integer, [ME] As Integer

        Dim MdClasse As Integer
        Dim DataTable1 As Date
        Dim V1 As Integer
        Dim AG As Integer


        Dim MesiMancDataCalcoloGiur As Date
        Dim MesiMancDataCalcolotot As Date
        Dim DataProssimaGiur As Date

        Dim OldG As Integer
        Dim AM As Integer

        Dim AG1 As Integer
        Dim MG1 As Integer
        Dim Livello As Integer

        Dim II As Integer
        Dim JJ As Integer
        Dim AnniClasseAss2, MesiPRoxScatto As Integer
        Stato = -1

        Scatti = 0

        If DataCalcolo > DataFine95 Then
            Dim msg As String
            msg = "Attenzione la posizione stipendiale presenta degli errori DataCalcolo > Fine 95"
            MsgBar(msg, 0)
            Return False

        End If

        ' Reference dates earlier than the parsed limit are rejected with a message box before any
        ' computation.
        If DataCalcolo < DateValue("01 /01/1980") Then
            MsgBox("La data di conferma in ruolo è precedente al 01/01/1981", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If



        If GiorniEconomici > GiorniTotali Then
            Dim msg As String
            msg = "Attenzione la posizione stipendiale presenta degli errori"
            MsgBar(msg, 0)
            Return False

        End If
        ' Levels 31 and 41 share the salary rows of levels 30 and 40.
        Livello = LivelloStipendio(Mansione)

        Select Case Livello
            Case 31
                Livello = 30
            Case 41
                Livello = 40

        End Select


        ' OldG holds the days counted juridically. If ControllaAnzianita accepts them, every day
        ' counts and the economic part is dropped.
        OldG = GiorniTotali - GiorniEconomici

        If GiorniEconomici > 0 Then
            If ControllaAnzianita(Mansione, GiorniTotali - GiorniEconomici, DataErrata) Then
                OldG = GiorniTotali
                GiorniEconomici = 0

            End If
        End If

        DividiGiorni(GiorniTotali, AA, MdClasse, JJ, Stato)
        DividiGiorni(OldG, AD, MD, II, Stato)
        DividiGiorni(GiorniEconomici, AE, [ME], II, Stato)


        ' Places the juridical days. AM receives the class year, MesiPRoxScatto the year of the
        ' next step, and DataTable1 the table start date used in the row filter below.
        FasciaStipendio(DataCalcolo, Mansione, OldG, AM, AG, MesiPRoxScatto, Stato, ClasseAssegnata, DataTable1)
        AnnoClasseAssegnata = AM

        ' The result is in months despite the parameter name. Example: next step at year 9, with 7
        ' years 4 months served, gives (9 - 7) * 12 - 4 = 20 months.
        MesiMancGiur = ((MesiPRoxScatto - AD) * 12) - MD
        DataProssimaGiur = DataCalcolo.AddMonths(MesiMancGiur)

        ' With no economic part the class needs no step count, so it gets a "/0" suffix and the
        ' function returns right away.
        If OldG = GiorniTotali Then


            ClasseAssegnata = ClasseAssegnata.ToString() + "/0"
            MesiMancTot = MesiMancGiur
            DataProssima = DataProssimaGiur
            AnnoClasseAssegnata = AM

            Scatti = 0

            MsgBar("", 0)

            If MesiMancTot < 0 And CodiceMansione = 24 Then MesiMancTot = 0       '(per errore 2012)
            If MesiMancTot < 0 Then MsgBox("Valore Negativo", MsgBoxStyle.Critical, "Attenzione")
            Return True

        Else
            ' Places the full total to find the class year AG1 and the year of its next step.
            Call FasciaStipendio(DataCalcolo, Mansione, GiorniTotali, AG1, MG1, AnniClasseAss2, Stato, "", Nothing)

            MesiMancTot = (AnniClasseAss2 - AA) * 12 - MdClasse


            If MesiMancTot < 0 And CodiceMansione = 24 Then MesiMancTot = 0     'solo per errore 2012
            If MesiMancTot < 0 Then MsgBox("Valore Negativo", MsgBoxStyle.Critical, "CalcolaPosizStipGiorni")
            MesiMancDataCalcoloGiur = DataCalcolo.AddMonths(MesiMancGiur)
            MesiMancDataCalcolotot = DataCalcolo.AddMonths(MesiMancTot)

        End If

        ' The earlier of the juridical and total next-change dates is reported.
        If MesiMancDataCalcoloGiur < MesiMancDataCalcolotot Then
            DataProssima = MesiMancDataCalcoloGiur
        Else
            DataProssima = MesiMancDataCalcolotot
        End If

        Scatti = 0
        ' The filter date uses invariant M/dd/yyyy inside # marks, the date literal format
        ' DataView filters parse. The view is sorted by Anno so that Find looks rows up by year.
        SelectView = "livello =" & Livello & " and datainizio = #" & DataTable1.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        DsStipendi.Tables("Stipendi").DefaultView.RowFilter = SelectView
        DsStipendi.Tables("Stipendi").DefaultView.Sort = "Anno"

        ' Steps are the distance between the rows for the full-total year and the juridical year
        ' in the filtered, sorted view. DataView.Find returns -1 for a missing year, which skews
        ' the count.
        riga = DsStipendi.Tables("Stipendi").DefaultView.Find(AM)

        V1 = DsStipendi.Tables("Stipendi").DefaultView.Find(AG1)
        Scatti = V1 - riga

        ClasseAssegnata = ClasseAssegnata & "/" & Scatti.ToString.Trim

        Stato = 0
        Return True

    End Function
    ''' <summary>
    ''' Places reference dates from DataFine95 on. Days are turned into 30-day units, the economic
    ''' units are removed, and the rest is split into whole years and a remainder. Example: 5000
    ''' total and 187 economic days give 167 - 6 = 161, that is 13 years and 5, which falls in band
    ''' 9-14. That gives 4 years in the class, 180 - 161 = 19 units to year 15, and a return value
    ''' of 9.
    ''' </summary>
    Friend Function CalcolaClasseDopo95(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByVal GiorniEconomici As Integer, ByVal CodiceMansione As Integer,
                                           ByRef _MesiMancanti As Integer, ByRef _AnniFattiNellaClasse As Integer, ByRef DataProssima As Date, ByRef _ClasseSuccessiva As Integer,
                                           Optional ByRef _NomeClasse As String = "") As Integer

        Dim AnniClasseDopo As Integer
        Dim AnniPrec As Integer
        Dim AnnoSucc As Integer

        Dim GiorniCalcoloInizioAnno As Integer = 0


        Dim AnniDaDatainizioServizio As Integer
        Dim AnniDaDataDECorrenza As Integer
        Dim AnniStipendio As Integer

        ' Earlier dates return 0 and leave every ByRef output unchanged.
        If DataCalcolo < DataFine95 Then Return 0
        If DataCalcolo <> DataFine95 Then GiorniCalcoloInizioAnno = DataCalcolo.Month - 1

        If ControllaAnzianita(CodiceMansione, GiorniTotali - GiorniEconomici, DataCalcolo) Then GiorniEconomici = 0


        ' A partial unit of total days rounds up, while economic days below round down, so the
        ' difference never loses service.
        AnniDaDatainizioServizio = GiorniTotali \ 30
        If GiorniTotali Mod 30 > 0 Then AnniDaDatainizioServizio += 1


        AnniDaDataDECorrenza = GiorniEconomici \ 30


        AnniStipendio = AnniDaDatainizioServizio - AnniDaDataDECorrenza


        AnniClasseDopo = AnniStipendio \ 12

        AnniStipendio = AnniStipendio Mod 12




        ' Only on the day after DataFine95 is a remainder of six or more counted as a whole extra
        ' year. Otherwise it is dropped, so no partial time carries into the months left.
        If DataCalcolo = DataFine95.AddDays(+1) Then


            If AnniStipendio >= 6 Then

                AnniClasseDopo = AnniClasseDopo + 1

                AnniStipendio = 0
            End If
            AnniStipendio = 0

        End If

        AnniPrec = 0
        AnnoSucc = 0

        TrovaClasseDopo95(DataCalcolo, AnniClasseDopo, _NomeClasse, AnniPrec, AnnoSucc)


        _ClasseSuccessiva = AnnoSucc

        _AnniFattiNellaClasse = AnniClasseDopo - AnniPrec

        ' Months to reach the next band's start year. Negative values are clamped to 0, so
        ' DataProssima is never before DataCalcolo.
        _MesiMancanti = (AnnoSucc * 12 - ((_AnniFattiNellaClasse + AnniPrec) * 12 + AnniStipendio))
        If _MesiMancanti < 0 Then _MesiMancanti = 0

        DataProssima = DataCalcolo.AddMonths(_MesiMancanti)

        Return AnniPrec


    End Function

    ''' <summary>
    ''' Maps service years to a class band, its start year and the next band's start year. Reference
    ''' dates from 1 September 2011 merge the first two bands into 0-8. The top band uses 100 as the
    ''' next start. A negative input returns False and leaves the outputs unchanged.
    ''' </summary>
    Private Function TrovaClasseDopo95(ByVal DataCalcolo As Date, ByVal AnniStipendio As Integer, ByRef Classe As String, ByRef AnnoRif As Integer, ByRef AnnoSuc As Integer) As Boolean


        If DataCalcolo < DateSerial(2011, 9, 1) Then


            Select Case AnniStipendio
                Case 0 To 2
                    Classe = "0-2"
                    AnnoRif = 0
                    AnnoSuc = 3
                Case 3 To 8
                    Classe = "3-8"
                    AnnoRif = 3
                    AnnoSuc = 9
                Case 9 To 14
                    Classe = "9-14"
                    AnnoRif = 9
                    AnnoSuc = 15
                Case 15 To 20
                    Classe = "15-20"
                    AnnoRif = 15
                    AnnoSuc = 21
                Case 21 To 27
                    Classe = "21-27"
                    AnnoRif = 21
                    AnnoSuc = 28
                Case 28 To 34
                    Classe = "28-34"
                    AnnoRif = 28
                    AnnoSuc = 35
                Case Is > 34
                    Classe = "da 35"
                    AnnoRif = 35
                    AnnoSuc = 100
                Case Else
                    Return False
            End Select
        Else
            Select Case AnniStipendio
                Case 0 To 8
                    Classe = "0-8"
                    AnnoRif = 0
                    AnnoSuc = 9
                Case 9 To 14
                    Classe = "9-14"
                    AnnoRif = 9
                    AnnoSuc = 15
                Case 15 To 20
                    Classe = "15-20"
                    AnnoRif = 15
                    AnnoSuc = 21
                Case 21 To 27
                    Classe = "21-27"
                    AnnoRif = 21
                    AnnoSuc = 28
                Case 28 To 34
                    Classe = "28-34"
                    AnnoRif = 28
                    AnnoSuc = 35
                Case Is > 34
                    Classe = "da 35"
                    AnnoRif = 35
                    AnnoSuc = 100
                Case Else
                    Return False
            End Select
        End If
        Return True

    End Function

    ''' <summary>
    ''' Derives the confirmation date from the economic entry date. The date is rounded to the first
    ''' of the month, moving to the next month when the day is after the 15th. The per-code count is
    ''' then added as months. Example: 20 March 2005 with code 1 gives 1 April plus 2 months, that
    ''' is 1 June 2005. Codes not listed add nothing.
    ''' </summary>
    Private Function TrovaDataConfermainRuolo() As Date

        Dim Anno As Integer
        Dim Annipermansione As Integer
        Dim DataAppoggio As Date
        Dim MeseDataI As Integer
        Dim Giorno As Integer
        Try
            If _DataImmissioneEconomica <= DataErrata Then
                TrovaDataConfermainRuolo = DataErrata
                Exit Function
            End If

            MeseDataI = _DataImmissioneEconomica.Month
            Anno = _DataImmissioneEconomica.Year

            Giorno = _DataImmissioneEconomica.Day


            If Giorno > 15 Then MeseDataI = MeseDataI + 1

            ' DateSerial rolls month 13 into January of the next year, so a December entry after
            ' the 15th still yields a valid date.
            DataAppoggio = DateSerial(Anno, MeseDataI, 1)

            Annipermansione = 0

            Select Case _CodiceMansione
                Case 4, 5, 6, 7, 8, 9, 25, 26 ' personale ata
                    Annipermansione = 12
                Case 1  'professori infanzia
                    Annipermansione = 2

                Case 2, 3, 17, 18, 19, 20, 21 'maestre e profs primaria cl. conc

                    Annipermansione = 4
                Case 10, 11, 12, 13    'Dirigenti
                    Annipermansione = 12

                Case Else
                    Annipermansione = 0

            End Select

            TrovaDataConfermainRuolo = DateAdd("m", Annipermansione, DataAppoggio)
        Catch ex As Exception
            _DatoErrore = ex.ToString
            TrovaDataConfermainRuolo = DataErrata
        End Try

    End Function
    ''' <summary>
    ''' Returns the school-year start for a date. January to August belong to the school year that
    ''' began in the previous calendar year. The start day depends on the period: 1 October, 10
    ''' September, or 1 September from 1986. Example: 15 March 1990 gives 1 September 1989. Dates
    ''' before 1 October 1950 come back unchanged.
    ''' </summary>
    Private Function DataInizioAnnoScolastico(ByVal DataCorrente As Date) As Date

        Dim Mese As Integer
        Dim AnnoScolastico As Integer
        Dim doi As Date
        doi = DataCorrente

        Mese = DataCorrente.Month
        If Mese >= 1 AndAlso Mese <= 8 Then
            AnnoScolastico = DataCorrente.Year - 1
        Else
            AnnoScolastico = DataCorrente.Year
        End If

        With DataCorrente

            If doi <= DataErrata Then
                DataInizioAnnoScolastico = DataErrata
                Exit Function
            End If

            If doi >= #10/1/1950# AndAlso doi <= #9/10/1975# Then
                doi = DateSerial(AnnoScolastico, 10, 1)
            ElseIf doi >= #9/10/1975# AndAlso doi <= #8/31/1986# Then
                doi = DateSerial(AnnoScolastico, 9, 10)

            ElseIf doi >= #9/1/1986# Then
                doi = DateSerial(AnnoScolastico, 9, 1)

            End If

        End With
        DataInizioAnnoScolastico = doi

    End Function

End Class
