' Places an employee who changes role. From legal and economic seniority it finds the salary class
' reached in the old role and carries the salary growth earned there onto the new role's starting
' salary. It then interpolates where that salary falls between two classes of the new role. Every
' property setter refreshes the day totals and reruns CalcolaTemporizzazione, leaving the outcome
' in CalcoloEffettuato and a reason in DatoErrore. Intermediate runs fail until all inputs are
' set, and the public functions read fields left by the last successful run.
Option Explicit On

Imports Pensioni_2021.VbInquadramenti
Imports Pensioni_2021.VbAvvioPensione
Imports Pensioni_2021.VBGenerali
Imports Pensioni_2021.VBLeggeImporti
Imports System.Data
Imports System.Data.OleDb

Public Class ClsInquadroCambioMansione
    ''' <summary>
    ''' Holds the reason for the last failed run. It is not cleared when a run succeeds, so read it
    ''' only when CalcoloEffettuato is False.
    ''' </summary>
    Friend DatoErrore As String = ""
    Friend Etichetta As String
    Friend CalcoloEffettuato As Boolean
    ''' <summary>
    ''' Sentinel for an unset role. Both roles start with it, so runs fail on the equal-roles check
    ''' until the two roles differ.
    ''' </summary>
    Private Const ValoreErrato As Integer = -10000
    ''' <summary>
    ''' Defaults to a date outside the accepted 9/9/1984 to 1/1/2050 range, so no run can succeed
    ''' before DataCalcolo is assigned.
    ''' </summary>
    Private DataErrata As Date = DateSerial(3000, 1, 1)
    Private _DataCalcolo As Date = DataErrata
    Private _MansioneVecchia As Integer = ValoreErrato
    Private _MansioneNuova As Integer = ValoreErrato
    Private _AnniGiuridici As Integer = 0
    Private _MesiGiuridici As Integer = 0
    Private _GiorniGiuridici As Integer = 0
    Private _AnniEconomici As Integer = 0
    Private _MesiEconomici As Integer = 0
    Private _GiorniEconomici As Integer = 0
    Private _AnniFunzione As Integer = 0
    Private _MesiFunzione As Integer = 0
    Private _GiorniFunzione As Integer = 0
    Private AnniFunzione As Integer
    Private MesiFunzione As Integer
    Private GiorniFunzione As Integer
    Private ClasseAssegnata As Integer = 0

    ''' <summary>
    ''' CalcolaTemporizzazione writes AnniNellaClasse, and MesiNellaClasse and GiorniNellaClasse
    ''' read it.
    ''' </summary>
    Private AnnoClasseAssegnata, MesiMancanti, AnniNellaClasse, ClasseSucc, CodiceMansionePrecedente As Integer

    Private DatoMansionePrecedente As String

    Private CodiceMansioneSuccessiva As Integer
    Private DatoMansioneSuccessiva As String

    Private ClasseVecchiaMansione As Integer
    Private AnnoClasseVecchiaMansione As Integer

    ''' <summary>
    ''' These salary and class fields are filled by the last successful run and read by the public
    ''' result functions.
    ''' </summary>
    Private StipMaturatoMansPrecedente As Decimal
    Private StipInizialeMansPrecedente As Decimal
    Private StipInizialeMansSuccessiva As Decimal

    Private StipClasseAssegantaMansSuccessiva As Decimal
    Private StipClasseSuccessivaMansSuccessiva As Decimal

    Private ClasseAssegnataNuovaMansione As Integer
    Private ClasseSuccessivaNuovamansione As Integer

    Private StipClasseAssegnataMansSuccessiva As Decimal
    Private StipSupClasseSuccMansSuccessiva As Decimal

    ''' <summary>
    ''' Uses a 360-day year and 30-day month, so 2 years, 3 months and 10 days give 720 + 90 + 10 =
    ''' 820 days. The checks in CalcolaTemporizzazione read these totals, so this must run first.
    ''' </summary>
    Private Sub CalcolaGiornitotali()
        _GiorniTotaliEconomici = _AnniEconomici * 360 + _MesiEconomici * 30 + _GiorniEconomici
        _GiorniTotaliGiuridici = _AnniGiuridici * 360 + _MesiGiuridici * 30 + _GiorniGiuridici
        _GiorniTotaliGiur_Econ = _GiorniTotaliEconomici + _GiorniTotaliGiuridici
    End Sub
    ''' <summary>
    ''' All inputs are still zero here, so this first run stops at the zero-seniority check and a
    ''' new instance starts with CalcoloEffettuato False.
    ''' </summary>
    Sub New()
        CalcolaGiornitotali()
        CalcoloEffettuato = CalcolaTemporizzazione()
    End Sub

    Public Property DataCalcolo() As Date
        Get
            Return _DataCalcolo
        End Get
        Set(ByVal Value As Date)
            ' Every setter follows the same pattern: store the value, refresh the day totals, then
            ' rerun the calculation.
            _DataCalcolo = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property
    Public Property MansioneVecchia() As Integer
        Get
            Return _MansioneVecchia
        End Get

        Set(ByVal Value As Integer)
            _MansioneVecchia = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property

    Public Property MansioneNuova() As Integer
        Get
            Return _MansioneNuova
        End Get

        Set(ByVal Value As Integer)
            _MansioneNuova = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property
    Public Property AnniGiuridici() As Integer
        Get
            Return _AnniGiuridici
        End Get
        Set(ByVal Value As Integer)
            _AnniGiuridici = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property
    Public Property MesiGiuridici() As Integer
        Get
            Return _MesiGiuridici
        End Get

        Set(ByVal Value As Integer)
            _MesiGiuridici = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property
    Public Property GiorniGiuridici() As Integer
        Get
            Return _GiorniGiuridici
        End Get

        Set(ByVal Value As Integer)
            _GiorniGiuridici = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property

    Public Property AnniEconomici() As Integer
        Get
            Return _AnniEconomici
        End Get

        Set(ByVal Value As Integer)
            _AnniEconomici = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property
    Public Property MesiEconomici() As Integer
        Get
            Return _MesiEconomici
        End Get

        Set(ByVal Value As Integer)
            _MesiEconomici = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property
    Public Property GiorniEconomici() As Integer
        Get
            Return _GiorniEconomici
        End Get

        Set(ByVal Value As Integer)
            _GiorniEconomici = Value
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()
        End Set
    End Property

    ''' <summary>
    ''' Rounds to whole months, counting a remainder over 15 days as a month. For 1 year, 2 months
    ''' and 16 days: 436 days, 436 \ 30 = 14 with remainder 16, giving 15 months. A remainder of
    ''' exactly 15 is dropped.
    ''' </summary>
    Function MesiGiuridiciTotali() As Integer
        Dim GiorniTot As Integer
        Dim MesiTot As Integer

        GiorniTot = _GiorniGiuridici + _MesiGiuridici * 30 + _AnniGiuridici * 360

        MesiTot = GiorniTot \ 30
        If (GiorniTot Mod 30) > 15 Then MesiTot = MesiTot + 1
        MesiGiuridiciTotali = MesiTot
    End Function
    Function MesiEconomiciTotali() As Integer
        Dim GiorniTot As Integer
        Dim MesiTot As Integer

        GiorniTot = _AnniEconomici * 360 + _MesiEconomici * 30 + _GiorniEconomici
        MesiTot = GiorniTot \ 30
        If (GiorniTot Mod 30) > 15 Then MesiTot = MesiTot + 1
        MesiEconomiciTotali = MesiTot
    End Function
    Function MesiTotaliIniziali() As Integer
        Dim GiorniTot As Integer
        Dim MesiTot As Integer

        ' Applies the same rounding to legal and economic seniority combined, so it can exceed the
        ' sum of the two separately rounded counts. For example, 10 leftover days in each make 20,
        ' which rounds up, while each 10 alone is dropped.
        GiorniTot = (_AnniEconomici + _AnniGiuridici) * 360 + (_MesiEconomici + _MesiGiuridici) * 30 + _GiorniGiuridici + _GiorniEconomici
        MesiTot = GiorniTot \ 30
        If (GiorniTot Mod 30) > 15 Then MesiTot = MesiTot + 1
        MesiTotaliIniziali = MesiTot
    End Function

    ''' <summary>
    ''' Growth earned in the old role: its matured salary minus its class-0 salary.
    ''' </summary>
    Function DiffStipMansprecedente() As Decimal
        DiffStipMansprecedente = StipMaturatoMansPrecedente - StipInizialeMansPrecedente
    End Function
    ''' <summary>
    ''' Carries that growth over. With 1500 matured and 1200 starting in the old role, and 1400
    ''' starting in the new role, the result is 1400 + 300 = 1700.
    ''' </summary>
    Function StipMaturatoMansSuccessiva() As Decimal
        StipMaturatoMansSuccessiva = StipInizialeMansSuccessiva + DiffStipMansprecedente()
    End Function
    ''' <summary>
    ''' Each class step counts as 360 days, so moving from class 2 to class 4 spans 720 days.
    ''' </summary>
    Function GiorniTotaliClasse() As Integer
        GiorniTotaliClasse = (ClasseSuccessivaNuovamansione - ClasseAssegnataNuovaMansione) * 360
    End Function
    Function DifStipClasseSuccessiva() As Decimal
        DifStipClasseSuccessiva = StipSupClasseSuccMansSuccessiva - StipClasseAssegnataMansSuccessiva
    End Function
    ''' <summary>
    ''' Amount by which the carried-over salary exceeds the salary of the class assigned in the new
    ''' role.
    ''' </summary>
    Function AdPersonam() As Decimal
        AdPersonam = StipMaturatoMansSuccessiva() - StipClasseAssegnataMansSuccessiva
    End Function
    ''' <summary>
    ''' Linear interpolation of elapsed days across the class span. An excess of 100, a span of 720
    ''' and a salary gap of 400 between the next and assigned classes give 100 * 720 / 400 = 180
    ''' days. The Decimal result is rounded on assignment to Integer. If the two class salaries are
    ''' equal, the division throws.
    ''' </summary>
    Function GiorniPassati() As Integer
        GiorniPassati = AdPersonam() * GiorniTotaliClasse() / DifStipClasseSuccessiva()
    End Function
    ''' <summary>
    ''' Days still needed to reach the next class, for example 720 - 180 = 540.
    ''' </summary>
    Function GiorniMancanti() As Integer
        GiorniMancanti = GiorniTotaliClasse() - GiorniPassati()
    End Function

    ''' <summary>
    ''' Relies on AnniNellaClasse from the last run. With 180 days passed and 0 years this gives 6
    ''' months, and GiorniNellaClasse gives 0.
    ''' </summary>
    Function MesiNellaClasse() As Integer
        MesiNellaClasse = (GiorniPassati() - AnniNellaClasse * 360) \ 30
    End Function
    Function GiorniNellaClasse() As Integer
        GiorniNellaClasse = GiorniPassati() - AnniNellaClasse * 360 - MesiNellaClasse() * 30
    End Function
    Function AnniruoloMansioneSuccessiva() As Integer
        AnniruoloMansioneSuccessiva = AnniNellaClasse + ClasseAssegnataNuovaMansione
    End Function
    ''' <summary>
    ''' Remaining days are rounded to months, with over 15 days rounding up, and added to
    ''' DataCalcolo. For example, 200 days is 6 months and 20 days, so the result is 7 months later.
    ''' </summary>
    Function DataProssimoCambio() As Date
        Dim Mesi As Integer
        Mesi = GiorniMancanti() \ 30
        If (GiorniMancanti() Mod 30) > 15 Then Mesi = Mesi + 1
        DataProssimoCambio = DateAdd("m", Mesi, DataCalcolo)
    End Function

    ''' <summary>
    ''' Adds 360 days per class already assigned. With class 2 and 180 days passed, the next three
    ''' functions split 900 days into 2 years, 6 months and 0 days.
    ''' </summary>
    Function GiorniTotaliAssegnatiMansSucc() As Integer
        GiorniTotaliAssegnatiMansSucc = GiorniPassati() + ClasseAssegnataNuovaMansione * 360
    End Function
    Function AnniRuoloAssegnatiMansSucc() As Integer
        AnniRuoloAssegnatiMansSucc = GiorniTotaliAssegnatiMansSucc() \ 360
    End Function
    Function MesiRuoloAssegnatiMansSucc() As Integer
        MesiRuoloAssegnatiMansSucc = (GiorniTotaliAssegnatiMansSucc() - AnniRuoloAssegnatiMansSucc() * 360) \ 30
    End Function
    Function GiorniRuoloAssegnatiMansSucc() As Integer
        GiorniRuoloAssegnatiMansSucc = GiorniTotaliAssegnatiMansSucc() - AnniRuoloAssegnatiMansSucc() * 360 - MesiRuoloAssegnatiMansSucc() * 30
    End Function
    ''' <summary>
    ''' Recomputes the legal plus economic day total from the properties instead of reading
    ''' _GiorniTotaliGiur_Econ. With no As clause, the result is returned as Object.
    ''' </summary>
    Function GiorniTotali()
        Dim ImpFingerGiu, ImpFingerEco As Integer
        ImpFingerGiu = AnniGiuridici * 360 + MesiGiuridici * 30 + GiorniGiuridici
        ImpFingerEco = AnniEconomici * 360 + MesiEconomici * 30 + GiorniEconomici

        GiorniTotali = ImpFingerGiu + ImpFingerEco
    End Function
    Private _GiorniTotaliEconomici As Integer
    Private _GiorniTotaliGiuridici As Integer
    Private _GiorniTotaliGiur_Econ As Integer

    ''' <summary>
    ''' Validates the inputs, then places the employee in the new role. On success it fills the
    ''' class and salary fields read by the public functions and returns True; otherwise it returns
    ''' False. A runtime error anywhere jumps to ErrClcTemp.
    ''' </summary>
    Private Function CalcolaTemporizzazione() As Boolean
        Dim DifferenzaAnni As Decimal
        Dim DifferenzaGiorni As Integer
        Dim ClasseMaturata As Integer

        Dim ClasseSuccMaturata As Integer
        Dim DataProssimaClasse As Date
        Dim DataCambioClasse As Date

        Dim MesiAttesaMansSuccessiva As Integer
        Dim AnniAttesaMansSuccessiva As Integer
        Dim GiorniAttesaMansSuccessiva As Integer

        '***************************************
        Dim MesiTotaliFunzione As Integer

        Dim GiorniTotaliNuovaMansione As Integer
        Dim GiorniEconomici, MesiGiuridici, MesiEconomici, MesiGiurEcon, GiorniGiurEcon As Integer
        Dim ClasseSuccessiva, CodMansPrecedente, CodMansSuccessiva As Integer
        Dim CodicePrecedente, CodiceSuccessivo, ClasseVecchia, ClasseDaAssegnare As Integer
        Dim GiorniMancantiMansSuccessiva As Integer
        Dim AnniMaturatiMansSuccessiva, MesiMaturatiMansSuccessiva, GiorniMaturatiMansSuccessiva As Integer
        Dim AnniRuoloMansSuccessiva As Integer

        On Error GoTo ErrClcTemp
        '**************************************

        'Conversione anni giuridici in mesi
        MesiGiuridici = AnniGiuridici * 12 + MesiGiuridici

        ' The checks run in this order and the first failure wins: total seniority, legal
        ' seniority, legal above economic, different roles, date range, then the Media-to-Secon
        ' case.
        If _GiorniTotaliGiur_Econ <= 0 Then
            DatoErrore = "L'anzianità  uguale zero"
            Return False
        End If

        If _GiorniTotaliGiuridici <= 0 Then
            DatoErrore = "L'anzianità giuridica uguale zero"
            Return False
        End If

        ' Equal legal and economic totals are rejected as well, because the test uses <=.
        If _GiorniTotaliGiuridici <= _GiorniTotaliEconomici Then
            DatoErrore = "L'anzianità giuridica non può essere inferiore a quella economicia"
            Return False
        End If

        If _MansioneVecchia = _MansioneNuova Then
            DatoErrore = "Errore: le Mansioni devono essere diverse"
            Return False
        End If

        If _DataCalcolo < DateSerial(1984, 9, 9) Or _DataCalcolo > DateSerial(2050, 1, 1) Then
            DatoErrore = "Errore: la data di calcolo sembra errata"
            Return False
        End If

        If _MansioneVecchia = Media And _MansioneNuova = Secon Then
            DatoErrore = "Il cambio da media a secondaria non prevede temporizzazione"
            Return False
        End If

        ' This changes the local month count, not the stored field.
        If _GiorniGiuridici > 15 Then MesiGiuridici = MesiGiuridici + 1
        MesiEconomici = AnniEconomici * 12 + MesiEconomici

        If _GiorniEconomici > 15 Then MesiEconomici = MesiEconomici + 1

        '**********************************************************************

        'La temporizz. e le classi partono dal totale dei mesi
        MesiGiurEcon = MesiGiuridici + MesiEconomici
        GiorniGiurEcon = MesiGiurEcon * 30
        GiorniEconomici = CInt(MesiEconomici) * 30

        MesiTotaliFunzione = AnniFunzione * 12 + MesiFunzione
        If GiorniFunzione > 15 Then MesiTotaliFunzione = MesiTotaliFunzione + 1

        DataProssimaClasse = _DataCalcolo
        CodMansPrecedente = _MansioneVecchia
        CodMansSuccessiva = _MansioneNuova
        ClasseSuccessiva = 0

        ' ClasseMaturata, used below as the class reached in the old role, comes from
        ' CalcolaPosizStipGiorni for dates before DataFine95 and from ClasseStipendioGiorni for
        ' later dates.
        If DataProssimaClasse < DataFine95 Then
            Call CalcolaPosizStipGiorni(_DataCalcolo, _GiorniTotaliGiur_Econ, _GiorniTotaliEconomici, _MansioneVecchia, ClasseMaturata, ClasseSuccessiva, CodicePrecedente, CodiceSuccessivo, ClasseVecchia, DataCambioClasse, ClasseDaAssegnare)
        Else
            ClasseMaturata = ClasseStipendioGiorni(_DataCalcolo, _GiorniTotaliGiur_Econ, _GiorniTotaliEconomici, _MansioneVecchia, MesiAttesaMansSuccessiva, AnniAttesaMansSuccessiva, GiorniAttesaMansSuccessiva, "")
        End If

        ClasseVecchiaMansione = ClasseMaturata

        ' Salary at the matured class and at class 0 of the old role, both at the calculation
        ' date; their difference is the growth carried over.
        StipMaturatoMansPrecedente = ImpStipendi(ClasseMaturata, CodMansPrecedente, DataProssimaClasse)
        StipInizialeMansPrecedente = ImpStipendi(0, CodMansPrecedente, DataProssimaClasse)

        Dim StipMaturataMansPrecedente2, StipInizialeMansPrecedente2, StipDiffMansPrec_MansSucc As Decimal

        StipMaturataMansPrecedente2 = ImpStipendi(ClasseMaturata, CodMansPrecedente, DataProssimaClasse)
        StipInizialeMansPrecedente2 = ImpStipendi(0, CodMansPrecedente, DataProssimaClasse)
        StipDiffMansPrec_MansSucc = StipMaturataMansPrecedente2 - StipInizialeMansPrecedente2

        StipInizialeMansSuccessiva = ImpStipendi(0, CodMansSuccessiva, DataProssimaClasse)

        Dim StipInizMansSucc2, StipMaturMansSuccess As Decimal
        StipInizMansSucc2 = ImpStipendi(0, CodMansSuccessiva, DataProssimaClasse)
        ' Carried-over salary in the new role: the new class-0 salary plus the old role's growth.
        StipMaturMansSuccess = StipInizMansSucc2 + StipDiffMansPrec_MansSucc

        Dim FiltroDataInizio As String                  'Filtro
        Dim Ordine As String                            'Ordinamento
        Dim RisDataInizio() As DataRow                  'Risultato del Filtro
        Dim DataInizio As Date                          'DataInizio

        DataInizio = DataProssimaClasse                 'Data base
        Ordine = "DataInizio ASC"                       'Ordinamento crescente
        ' DataTable filter date literals between # are read in invariant, month-first form, so the
        ' format and culture are fixed whatever the user's locale.
        FiltroDataInizio = "DataInizio <= #" & DataProssimaClasse.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" 'Filtro

        ' Picks the latest salary table starting on or before DataProssimaClasse. If none exists
        ' the function returns False and DatoErrore states that no table was found.
        RisDataInizio = DsStipendi.Tables("QDateStipendi").Select(FiltroDataInizio, Ordine)
        If RisDataInizio.Length <= 0 Then
            DatoErrore = "Errore: nessuna tabella stipendi valida per la data di calcolo"
            Exit Function
        End If
        ' With ascending order, the last row is the most recent table start on or before the
        ' calculation date.
        DataInizio = RisDataInizio.Last.Item("DataInizio")

        Dim LivelloMans As Integer                      'Livello

        ' The salary level of the new role selects which table rows apply.
        LivelloMans = LivelloStipendio(CodMansSuccessiva)

        Dim fRow As DataView = New DataView(DsStipendi.Tables("Stipendi"))
        fRow.RowFilter = Nothing
        ' Salary rows for that level and table start date, sorted by Anno for the class search
        ' below.
        fRow.RowFilter = "livello = " & LivelloMans & " and DataInizio = #" & DataInizio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        fRow.Sort = "Anno"

        ' When no rows match the level, a message is shown and the function returns False, leaving
        ' DatoErrore as it was.
        If fRow.Count = 0 Then
            MsgBar("ERRORE nel calcolo della temporizzazione", 0)

            Exit Function
        End If

        Dim StipSupClasseSucc As Decimal
        StipSupClasseSucc = Nothing
        ' SCLASSE SUCCESSIVA NELLA NUOVA MANSIONE 
        FrmInquadramentoCambioMansione.TrovaClassePosizioneStipendiale(ClasseSuccessiva, ClasseSuccMaturata, StipInizMansSucc2, StipSupClasseSucc, fRow, StipMaturMansSuccess)

        ClasseAssegnataNuovaMansione = ClasseSuccessiva
        ClasseSuccessivaNuovamansione = ClasseSuccMaturata

        StipClasseAssegnataMansSuccessiva = StipInizMansSucc2

        StipSupClasseSuccMansSuccessiva = StipSupClasseSucc

        DifferenzaAnni = StipSupClasseSucc - StipInizMansSucc2
        DifferenzaAnni = StipMaturMansSuccess - StipInizMansSucc2

        GiorniTotaliNuovaMansione = (ClasseSuccMaturata - ClasseSuccessiva) * 360

        DifferenzaAnni = StipMaturMansSuccess - StipInizMansSucc2

        ' Same interpolation as GiorniPassati: the days covered toward the next class are
        ' proportional to where the carried-over salary lies between the two class salaries. The
        ' remainder is the days still missing.
        DifferenzaGiorni = ((StipMaturMansSuccess - StipInizMansSucc2) * GiorniTotaliNuovaMansione) / (StipSupClasseSucc - StipInizMansSucc2)
        GiorniMancantiMansSuccessiva = GiorniTotaliNuovaMansione - DifferenzaGiorni

        ' Splits the covered days into 360-day years, 30-day months and days. Only the years are
        ' kept in a field, AnniNellaClasse.
        AnniMaturatiMansSuccessiva = DifferenzaGiorni \ 360
        AnniNellaClasse = AnniMaturatiMansSuccessiva
        MesiMaturatiMansSuccessiva = (DifferenzaGiorni - AnniMaturatiMansSuccessiva * 360) \ 30
        GiorniMaturatiMansSuccessiva = DifferenzaGiorni - AnniMaturatiMansSuccessiva * 360 - MesiMaturatiMansSuccessiva * 30

        AnniRuoloMansSuccessiva = AnniMaturatiMansSuccessiva + ClasseSuccessiva
        ' Remaining days are rounded to months with the same over-15-days rule.
        MesiAttesaMansSuccessiva = GiorniMancantiMansSuccessiva \ 30
        If (GiorniMancantiMansSuccessiva Mod 30) > 15 Then MesiAttesaMansSuccessiva = MesiAttesaMansSuccessiva + 1
        CalcolaTemporizzazione = True
        Exit Function

' Any runtime error is shown and the run stops, returning False.
ErrClcTemp:
        ' Every error number takes the same path: show it, copy its description to DatoErrore and
        ' return False.
        Select Case Err.Number
            Case Else
                ShowError()
                DatoErrore = Err.Description
                CalcolaTemporizzazione = False
                Exit Function
        End Select

    End Function

End Class
