''' <summary>
''' Decides whether severance pay falls under TFS, TFR or both, and from which dates. Every
''' input setter recalculates, so the outputs always match the latest inputs whatever order they
''' are set in.
''' </summary>
Public Class ClsDateTFS_TFR
    ' Classe che gestisce TFS e TFR
    'Nella procedura di Domanda Trasformazione, per le date di inizio, viene 
    'utilizzata la data di immissione nel ruolo gridico amministrativo 
    'Prima del 1/1/2001 il TFS si ottiene con la data di immissione nel ruolo giuridico 
    'fino alla data di cessazione
    'Dal 1/1/2001 il TFR si ottiene con la data di immissione nel ruolo giuridico 
    'fino alla data di cessazione

    Private Const DataInizioTFR_Legge As Date = #1/1/2001#

    Private _DatoErrore As String = "TFS_TFR"
    Friend Messaggio As String = ""

    ''' <summary>
    ''' Must stay declared above the fields that copy it, because initializers run in
    ''' declaration order.
    ''' </summary>
    Friend DataErrata As Date = DataErrataP
    Private _DataCessazioneLavoro As Date = DataErrata
    Private _DataImmissioneInruoloGiuridica As Date = DataErrata
    Private _DataInizioTFR_Fornita As Date = DataErrata

    Private _DataInizioTFR_Calcolata As Date = DataErrata
    Private _DataCalcoloTFS As Date = DataErrata
    Private _DataCalcoloTFR As Date = DataErrata
    Private _TipoCalcoloTFS_TFR As String = "A"
    Private _Spiega As String = ""


    Public Property DataImmissioneInruoloGiuridica() As Date
        Get
            Return _DataImmissioneInruoloGiuridica
        End Get
        Set(ByVal Value As Date)
            _DataImmissioneInruoloGiuridica = Value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Public Property DataCessazioneLavoro() As Date
        Get
            Return _DataCessazioneLavoro
        End Get
        Set(ByVal Value As Date)
            _DataCessazioneLavoro = Value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Public Property TipoCalcoloTFS_TFR() As String
        Get
            Return _TipoCalcoloTFS_TFR
        End Get
        Set(ByVal Value As String)
            _TipoCalcoloTFS_TFR = Value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Friend Property DataInizioTFR_Fornita() As Date
        Get
            Return _DataInizioTFR_Fornita
        End Get
        Set(ByVal Value As Date)
            _DataInizioTFR_Fornita = Value
            CalcolaDataTFS_TFR()
        End Set
    End Property


    Friend ReadOnly Property DataCalcoloTFS() As Date
        Get
            Return _DataCalcoloTFS
        End Get
    End Property

    Friend ReadOnly Property DataCalcoloTFR() As Date
        Get
            Return _DataCalcoloTFR
        End Get
    End Property


    Friend ReadOnly Property DataInizioTFR() As Date
        Get
            Return _DataInizioTFR_Calcolata
        End Get
    End Property

    Friend ReadOnly Property Spiega() As String
        Get
            Return _Spiega
        End Get
    End Property

    ''' <summary>
    ''' Outputs are cleared first, so invalid dates leave all three dates at DataErrata and
    ''' Spiega empty. The joining date must be strictly before the cessation date.
    ''' </summary>
    Private Function CalcolaDataTFS_TFR() As Boolean

        _DataInizioTFR_Calcolata = DataErrata
        _DataCalcoloTFR = DataErrata
        _DataCalcoloTFS = DataErrata
        _Spiega = ""
        If (_DataImmissioneInruoloGiuridica <= DataErrata) Or (_DataCessazioneLavoro <= DataErrata) Then
            Return False
        ElseIf _DataImmissioneInruoloGiuridica >= _DataCessazioneLavoro Then
            Return False
        End If
        'TipocalcoloTFS viene inviato dall'impegato che effettua il controllo e puo' essere:
        ' "A" Automatico TFR se si e' passati al ruolo giuridico 1/1/2001. TFS se si e' passati prima
        'Prima del   1/1/2001  il TFS si ottiene alla data della cessazione con la data di immissione
        '                      nel ruolo gridico amministrativo 
        'Dal 1/1/2001 in poi il TFR si ottiene alla data della cessazione, con la data di immissione
        '                      nel ruolo gridico amministrativo 

        'Se TipoCalcoloTFS_TFR=
        '"TuttoTFS" tutto TFS alla data della cessazione
        '"DataTFR"  TFR dalla data impostata nella casella Data TFR Calcolo, implica TFS fino a quella data meno un giorno
        If _TipoCalcoloTFS_TFR = "A" Then
            _Spiega = "Aut. "
            ' This is the same date as DataInizioTFR_Legge. Joining on or after it gives TFR
            ' for the whole period, and the TFS date stays at DataErrata.
            If _DataImmissioneInruoloGiuridica >= DateSerial(2001, 1, 1) Then
                _DataInizioTFR_Calcolata = _DataImmissioneInruoloGiuridica
                _DataCalcoloTFR = _DataCessazioneLavoro
                _Spiega = _Spiega + "TFR " + _DataCalcoloTFR.ToShortDateString
            Else
                _DataCalcoloTFS = _DataCessazioneLavoro
                _Spiega = _Spiega + "TFS " + _DataCalcoloTFS.ToShortDateString
            End If
        ElseIf _TipoCalcoloTFS_TFR = "TuttoTFS" Then
            _DataCalcoloTFS = _DataCessazioneLavoro
            _Spiega = "Tutto TFS " + _DataCalcoloTFS.ToShortDateString
        ElseIf _TipoCalcoloTFS_TFR = "DataTFR" Then
            _DataCalcoloTFR = _DataCessazioneLavoro
            _DataInizioTFR_Calcolata = _DataInizioTFR_Fornita
            _DataCalcoloTFS = _DataInizioTFR_Fornita.AddDays(-1)
            _Spiega = "TFR dal " + _DataInizioTFR_Calcolata.ToShortDateString
        End If

        ' An unrecognised TipoCalcoloTFS_TFR also returns True, with all dates still at
        ' DataErrata and Spiega empty.
        Return True
    End Function
End Class
