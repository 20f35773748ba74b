' Holds the personal and career inputs for one pension calculation and keeps linked objects in
' step. Setting the staff code or role code also writes it into C_Carriera, and the part-time flag
' goes into C_Pensione_CalcoliDatiUtili. Several getters derive their value instead of returning
' the stored field: the TFR start and TFS dates depend on TipoCalcoloTFS_TFR, the pension type
' name on its code, and the survivor code on the survivor flag. Some setters rewrite other fields,
' so DataImmissioneEconomica must be set before OpzioneTuttoContributivo, and switching the
' survivor flag off clears its data. DatiIniziali fills defaults for a new simulation.
Option Explicit On
Imports Pensioni_2021.VbAvvioPensione
Imports Pensioni_2021.VBGenerali
Imports Pensioni_2021.VBLeggeImporti
Imports System.Data.OleDb


Partial Public Class ClsAnagrafe
    Inherits ClsDatiFormAnagrafe

    Private _DatoErrore As String = "Classe Anagrafe: "
    Private _TipoCalcoloEspero As Integer = 0   'Su DateServizio o DecorrenzaAnz
    Private _MesiPreruolo As Integer = 0
    Private _AnniPreruolo As Integer = 0
    Private _GiorniPreruolo As Integer = 0
    Private _MesiMilitare As Integer = 0
    Private _AnniMilitare As Integer = 0
    Private _GiorniMilitare As Integer = 0
    Private _MesiFunzione As Integer = 0
    Private _Motivazione As Integer = -1
    Private _TipoCalcoloPensione As String = "R"
    Private _TipoCalcoloTFS_TFR As Integer = 0
    Private _OpzioneTuttoContributivo As Boolean = False
    Private _DataInizioContributivo As Date = DataErrata
    Private _DataCalcoloTFS As Date = DataErrata
    Private _DataInizioTFR As Date = DataErrata
    Private _CodiceDipende As String = "NESSUNO"
    Private _CodiceMansioneImmissione As Integer = -1
    Private _CodiceTipoPensione As String = "Ant"
    Private _NomeTipoPensione As String = "Anticipata"
    Private _CkPartTime As Boolean = True
    Private _FlagPensioneReversibilita As Boolean = False
    Private _CodiceTipoReversibilita As String = ""


    ''' <summary>
    ''' Initialised once per instance from DataPensione when the object is built; later changes to
    ''' DataPensione do not reach this field.
    ''' </summary>
    Friend DataCalcoloPensione As Date = DataPensione
    Friend DataCalcolo As Date = Date.Now

    Friend TipoPensione As String = "R"

    Friend NoMinimo As Boolean = False
    Friend OrfanoGuerra As Boolean = False
    Friend MesiConvenzionaliBuon As Short = 0
    ''' <summary>
    ''' Uses this class's own 1/1/1900 constant declared below, not DataErrata as the private date
    ''' fields above do.
    ''' </summary>
    Friend DataInizioUsoEmolumenti As Date = _DataErrata
    Friend NomeMansione As String
    Friend FlagUsaEmolumenti As Boolean = False
    Friend Flag18_Contributivo As Boolean = True
    Friend BeneficiariReversibilita As String = ""
    Friend PercentualeReversibilita As String = ""
    Friend BloccoNumeroRate As String = ""
    Friend FlagFineRapporto As Integer = 0

    ''' <summary>
    ''' Sentinel meaning no date; DataInizioTFR returns it when no TFR start applies.
    ''' </summary>
    Private Const _DataErrata As Date = #1/1/1900#

    Friend Property CodiceDipende() As String
        Get
            Return _CodiceDipende
        End Get
        Set(ByVal Value As String)
            _CodiceDipende = Value
            ' Keeps C_Carriera's staff code in step, so assign through this property rather than
            ' the field.
            C_Carriera.CodiceDipende = _CodiceDipende
        End Set
    End Property

    Friend Property CodiceMansioneImmissione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _CodiceMansioneImmissione
        End Get
        Set(ByVal Value As Integer)
            _CodiceMansioneImmissione = Value

            ' Only codes 13, 14, 30, 31 and 32 turn emolument use on; any other code, including
            ' the default -1, turns it off and overwrites any value written to FlagUsaEmolumenti
            ' directly.
            Select Case Value
                Case 13, 14, 30, 31, 32
                    FlagUsaEmolumenti = True
                Case Else
                    FlagUsaEmolumenti = False
            End Select

            'CHECK ANAGRAFE
            C_Carriera.CodiceMansione = CodiceMansioneImmissione

        End Set
    End Property

    ''' <summary>
    ''' DatiAnagrafe(True) reads the role code, the same value as CodiceMansioneImmissione.
    ''' </summary>
    Default Friend ReadOnly Property Item(ByVal EffettuaRicalcolo As Boolean) As Integer
        Get
            Return CodiceMansioneImmissione(EffettuaRicalcolo)
        End Get
    End Property

    Friend Property CodiceTipoPensione() As String
        Get
            Return _CodiceTipoPensione
        End Get
        Set(ByVal Value As String)
            _CodiceTipoPensione = Value
        End Set
    End Property

    ''' <summary>
    ''' With TipoCalcoloTFS_TFR at 0 the stored value is ignored: the start is
    ''' DataImmissioneGiuridica when that is on or after 1/1/2001, otherwise the 1/1/1900 sentinel.
    ''' At 1 the value set here is returned, and a negative type also yields the sentinel.
    ''' </summary>
    Friend Property DataInizioTFR() As Date
        Get
            'Se è pari a zero allora è in CalcoloCessazione Lavoro
            If _TipoCalcoloTFS_TFR = 0 Then
                If DataImmissioneGiuridica >= DateSerial(2001, 1, 1) Then
                    Return DataImmissioneGiuridica
                Else
                    Return _DataErrata
                End If
            ElseIf TipoCalcoloTFS_TFR >= 1 Then
                'Se è P effettuo il controllo sulla var privata
                Return _DataInizioTFR
            Else
                Return _DataErrata
            End If
        End Get
        Set(ByVal Value As Date)
            _DataInizioTFR = Value
        End Set
    End Property

    ''' <summary>
    ''' Type 0 returns DataCessazioneLavoro when it is on or after 1/1/2001; any other type returns
    ''' the day before _DataInizioTFR, so a TFR start of 1/1/2001 gives 12/31/2000.
    ''' </summary>
    Friend Property DataCalcoloTFS() As Date
        Get
            If _TipoCalcoloTFS_TFR = 0 Then
                'Se è pari a zero allora è in CalcoloCessazione Lavoro
                If DataCessazioneLavoro >= DateSerial(2001, 1, 1) Then
                    Return DataCessazioneLavoro
                End If
            Else
                ' è  in CalcoloTFS in base alla data Mediasi 2001 (dal 1/1/2001) 
                Return _DataInizioTFR.AddDays(-1)
            End If
            ' Reached only for type 0 with a cessation before 2001, and gives the default Date
            ' value, not the 1/1/1900 sentinel.
            Return Nothing
        End Get
        Set(ByVal Value As Date)
            _DataCalcoloTFS = Value
        End Set
    End Property
    Friend Property TipoCalcoloTFS_TFR() As Integer
        Get
            TipoCalcoloTFS_TFR = _TipoCalcoloTFS_TFR
        End Get
        Set(ByVal value As Integer)
            ' Values above 1 are clamped to 1, so a stored 3 reads back as 1 and the getters only
            ' see 0, 1 or a negative value.
            If value > 1 Then value = 1
            _TipoCalcoloTFS_TFR = value
        End Set
    End Property

    Friend Property NomeTipoPensione() As String
        Get
            ' Known codes are mapped to their display name, which is cached in _NomeTipoPensione.
            ' An unrecognised code returns whatever name was cached last or set explicitly.
            Select Case _CodiceTipoPensione
                Case "Anz"
                    NomeTipoPensione = "Anzianità"
                    _NomeTipoPensione = NomeTipoPensione
                Case "Ant"
                    NomeTipoPensione = "Anticipata"
                    _NomeTipoPensione = NomeTipoPensione
                Case "InT"
                    NomeTipoPensione = "Inabilità totale"
                    _NomeTipoPensione = NomeTipoPensione
                Case "InM"
                    NomeTipoPensione = "Inabilità alla mansione"
                    _NomeTipoPensione = NomeTipoPensione
                Case "Vec"
                    NomeTipoPensione = "Vecchiaia"
                    _NomeTipoPensione = NomeTipoPensione
            End Select
            Return _NomeTipoPensione
        End Get
        Set(ByVal Value As String)
            _NomeTipoPensione = Value
        End Set
    End Property

    Friend Property CkPartTimeP() As Boolean
        Get
            Return _CkPartTime
        End Get
        Set(ByVal Value As Boolean)
            _CkPartTime = Value
            'Aggiorno DatiUtili
            C_Pensione_CalcoliDatiUtili.CKPartTime = _CkPartTime
        End Set
    End Property

    Friend Property OpzioneTuttoContributivo() As Boolean
        Get
            Return _OpzioneTuttoContributivo
        End Get
        Set(ByVal Value As Boolean)

            ' The contributive start is fixed when this is assigned: True copies the current
            ' DataImmissioneEconomica, so that date must already be set. False resets the start to
            ' 1/1/2012. A later DataInizioContributivo assignment overrides either case.
            If Value = True Then
                _DataInizioContributivo = DataImmissioneEconomica
            Else
                _DataInizioContributivo = DateSerial(2012, 1, 1)
            End If
            _OpzioneTuttoContributivo = Value
        End Set
    End Property
    Friend Property TipoCalcoloEspero() As Integer
        Get
            Return _TipoCalcoloEspero
        End Get
        Set(ByVal Value As Integer)
            _TipoCalcoloEspero = Value
        End Set
    End Property

    Friend Property GiorniMilitare() As Integer
        Get
            Return _GiorniMilitare
        End Get
        Set(ByVal Value As Integer)
            _GiorniMilitare = Value
        End Set
    End Property

    Friend Property MesiMilitare() As Integer
        Get
            Return _MesiMilitare
        End Get
        Set(ByVal Value As Integer)
            _MesiMilitare = Value
        End Set
    End Property

    Friend Property AnniMilitare() As Integer
        Get
            Return _AnniMilitare
        End Get
        Set(ByVal Value As Integer)
            _AnniMilitare = Value
        End Set
    End Property

    Friend Property DataInizioContributivo() As Date
        Get
            Return _DataInizioContributivo
        End Get
        Set(ByVal Value As Date)
            _DataInizioContributivo = Value
        End Set
    End Property

    Friend Property FlagPensioneReversibilita() As Boolean
        Get
            Return _FlagPensioneReversibilita
        End Get
        Set(ByVal value As Boolean)
            ' Switching the flag off clears the survivor code, beneficiaries and percentage, and
            ' the Integer 0 becomes the string "0". Switching it on keeps any earlier values.
            If value = False Then
                CodiceTipoReversibilita = ""
                BeneficiariReversibilita = ""
                PercentualeReversibilita = 0
            End If
            _FlagPensioneReversibilita = value
        End Set
    End Property

    Friend Property CodiceTipoReversibilita() As String
        Get
            ' While the flag is off readers always get an empty code, even if one was stored.
            If _FlagPensioneReversibilita Then
                Return _CodiceTipoReversibilita
            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            _CodiceTipoReversibilita = Value
        End Set
    End Property


    Friend ReadOnly Property NomeMansioneImmissione() As String
        Get
            Return C_Carriera.NomeMansione
        End Get
    End Property

    Friend ReadOnly Property OreMansioneImmissione() As Integer
        Get
            ' Hours come from the role held in C_Carriera, which CodiceMansioneImmissione keeps in
            ' step with this class.
            Return Oremansione(C_Carriera.CodiceMansione())
        End Get
    End Property


    Friend Sub ChiudeClsAnagrafe()
        Me.Finalize()
    End Sub

    ''' <summary>
    ''' Targets a September pension: the current year, or the next year once today is past August.
    ''' </summary>
    Friend Sub DatiIniziali()
        Dim DaMese As Integer
        Dim DaAnno As Integer
        Dim DaData As Date
        DaAnno = Today.Year
        ' Any day from September on moves the target to next year; any day up to the end of August
        ' keeps the current year.
        If Today.Month > 8 Then DaAnno += 1

        FlagDataCessazioneFornita(False) = False
        TipoLavoro() = 1
        AnnoPensione() = DaAnno
        MesePensione() = 9

        ' The salary calculation period is one month before DataPensione, so it is read after
        ' AnnoPensione and MesePensione are assigned. Year and month both come from the shifted
        ' date, so a January date gives December of the previous year.
        DaData = DataPensione.AddMonths(-1)
        DaAnno = DaData.Year
        DaMese = DaData.Month

        'FINESTRA DATI CALCOLO DI STIPENDIO DI CUI AL MENU ANAGRAFE/MOVIMENTAZIONE SCORRIM SISTEMAZ STIPENDI
        DatiAnagrafe.AnnoCalcoloStipendio = DaAnno
        DatiAnagrafe.MeseCalcoloStipendio = DaMese

        '***************************************************************  PARAMETRI PER LA SIMULAZIONE **********************************************************
        'FINESTRA STRUTTURA DELLA CONTRIBUZIONE DI CUI AL MENU STRUMENTI / ASSEGNAZIONE SUPERIORI LIVELLI
        '*****************************************************************************************************************************************************************
        DatiAnagrafe.CodiceMansioneImmissione = Secon         'PER EVITARE DI PASSARE UNO NON PREVISTO DEBBO METTERE 8 (NELLA SIMULAZIONE NON USATO) 

    End Sub


End Class
