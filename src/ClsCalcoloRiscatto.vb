''' <summary>
''' Computes the cost of redeeming a period of service from the gross salary at the application
''' date, the requested period and the total service period, using one of two methods. Callers set
''' the properties first: the date setters validate their input and forward birth and application
''' dates to Eta, and some period setters re-run the rounding helpers straight away. CalcolaRiscatto
''' then picks a method by key. Each method first resets every output to ValoreErrato through
''' AzzeraValori, rounds the periods and adds a thirteenth month to the salary. It then checks its
''' inputs and returns False at the first failure, so outputs still at -2300 show that the run never
''' reached them. Both methods need Eta.CalcoloEffettuato to be True, so the birth and application
''' dates must be set before a calculation is started.
''' </summary>
Public Class ClsCalcoloRiscatto

    Friend Anagrafe As New ClsAnagrafe
    Friend Eta As New VbClassiPensione.ClsEta
    Friend PercentualiPensione As New VbClassi.ClsPercentualiPensione
    Private C_Importi As New VbClassi.ClsImportiEmolumenti
    Private Perc92 As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc
    Friend TabellaRiscatto As DataTable
    ''' <summary>
    ''' Sentinel date for a missing or invalid date; the calculation methods treat any date at or
    ''' before it as not supplied.
    ''' </summary>
    Public DataErrata As Date = DataErrataP
    ''' <summary>
    ''' Sentinel for values that were never computed or could not be parsed; AzzeraValori puts every
    ''' output back to it before each calculation.
    ''' </summary>
    Public ValoreErrato As Integer = -2300
    Friend CalcoloEffettuato As Boolean = False
    Friend DatoErrore As String = ""

    Private _CodiceLavoro As String
    Private _CodiceTrasformazione As String
    Friend CodiceTipoTrasformazione As String = "RCDE"
    Friend Etichetta As String
    Private _DataPresentazioneDomanda As Date = DataErrata
    Private _DataNascita As Date = Eta.DataErrata
    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataImmissioneGiuridica As Date = DataErrata
    Private _CodiceMansione As Integer = ValoreErrato
    ''' <summary>
    ''' Assigning Nothing to an Integer gives 0, so a requested or owned period that was never set
    ''' adds zero days to the rounding.
    ''' </summary>
    Private _AnniRiscattoRichiesti As Integer = Nothing
    Private _MesiRiscattoRichiesti As Integer = Nothing
    Private _GiorniRiscattoRichiesti As Integer = Nothing
    Private _AnniTotaliPosseduti As Integer = Nothing
    Private _MesiTotaliPosseduti As Integer = Nothing
    Private _GiorniTotaliPosseduti As Integer = Nothing
    Private _PercentualeRiserva As Single = ValoreErrato
    Private _PercentualePensione As Single = ValoreErrato

    Private _StipLordoDataDomanda As Decimal
    Private _ImportoTredicesima As Decimal
    Private _StipTotaleLordoDataDomanda As Decimal
    Private _QuotaPensioneCorrispondente As Decimal
    Private _TotaleContributiRiscatto As Decimal
    Private _TotaleContributiRiscattoArrotondato As Decimal
    Private _DatoErrore As String = "Calcolo Riscatto Laurea: "
    Private _NumeroRate As Integer
    Private _TipologiaCalcolo As String = ""
    Private _AliquotaContributiva As Single = ValoreErrato
    Friend EtaAnni As Integer
    Friend EtaMesi As Integer
    Friend EtaGiorni As Integer
    Friend EtaAnniArrotondati As Integer
    Friend AnniTotaliArrotondati As Integer
    Friend MesiTotaliArrotondati As Integer
    Friend AnniRichiestiArrotondati As Integer = ValoreErrato
    Friend MesiRichiestiArrotondati As Integer = ValoreErrato
    Friend AliquotaPensioneComplessiva As Single = ValoreErrato
    Friend CoeffRiservaMatematica As Single = ValoreErrato
    Friend TotaleMesi As Integer = ValoreErrato
    Friend PercentualeRiserva As Single
    Friend PercentualePensione As Single
    Friend TotaleContributiRiscattoArrotondato As Decimal
    Friend ImportoRata As Decimal
    Private Anni As Integer
    Private Mesi As Integer
    Private Giorni As Integer
    ''' <summary>
    ''' Limits of the application-date ranges; the methods below repeat the same dates as literals
    ''' instead of using these constants.
    ''' </summary>
    Friend Const DataOttobre82 As Date = #10/2/1982#
    Friend Const DataLuglio97 As Date = #7/1/1997#


    Friend Property TipologiaCalcolo() As String
        Get
            Return _TipologiaCalcolo
        End Get
        Set(ByVal Value As String)
            _TipologiaCalcolo = Value
        End Set
    End Property


    Public Property NumeroRate() As Integer
        Get
            Return _NumeroRate
        End Get
        Set(ByVal Value As Integer)
            _NumeroRate = Value
        End Set
    End Property

    Public Property StipLordoDataDomanda() As Decimal
        Get
            Return _StipLordoDataDomanda
        End Get
        Set(ByVal Value As Decimal)
            Try
                _StipLordoDataDomanda = Value
            Catch ex As Exception
                _StipLordoDataDomanda = ValoreErrato
                _ImportoTredicesima = ValoreErrato
                _StipTotaleLordoDataDomanda = ValoreErrato
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The value goes through Date.Parse and falls back to Eta's sentinel if that fails; either way
    ''' it is passed to Eta, so the age calculation uses the same application date.
    ''' </summary>
    Public Property DataPresentazioneDomanda() As Date
        Get
            Return _DataPresentazioneDomanda
        End Get
        Set(ByVal Value As Date)
            Try
                _DataPresentazioneDomanda = Date.Parse(Value)
            Catch ex As Exception
                _DataPresentazioneDomanda = Eta.DataErrata
            End Try
            Eta.DataDomanda(True) = _DataPresentazioneDomanda
        End Set
    End Property


    ''' <summary>
    ''' A date is kept only if ControllaData accepts it; otherwise Eta's sentinel is stored, and the
    ''' result is always passed on to Eta.
    ''' </summary>
    Friend Property DataNascita() As Date
        Get
            Return _DataNascita
        End Get
        Set(ByVal Value As Date)
            If ControllaData(Value) Then
                _DataNascita = Value
            Else
                _DataNascita = Eta.DataErrata
            End If
            Eta.DataNascita(True) = _DataNascita
        End Set
    End Property


    ''' <summary>
    ''' Each valid change to either hiring date recomputes the span between the juridical and
    ''' economic dates into Anni, Mesi and Giorni.
    ''' </summary>
    Friend Property DataImmissioneEconomica() As Date
        Get
            Return _DataImmissioneEconomica
        End Get
        Set(ByVal Value As Date)
            If ControllaData(Value) Then
                _DataImmissioneEconomica = Value
                CalcDiffDate(DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            Else
                _DataImmissioneEconomica = DataErrata
            End If

        End Set
    End Property
    Friend Property DataImmissioneGiuridica() As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
        Set(ByVal Value As Date)
            If ControllaData(Value) Then
                _DataImmissioneGiuridica = Value
                CalcDiffDate(DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            Else
                _DataImmissioneGiuridica = DataErrata
            End If

        End Set
    End Property

    Friend WriteOnly Property CodiceMansione() As Integer
        Set(ByVal Value As Integer)
            _CodiceMansione = Value
        End Set
    End Property

    Friend Property AnniRiscattoRichiesti() As Integer
        Get
            Return _AnniRiscattoRichiesti
        End Get
        Set(ByVal Value As Integer)
            Try
                _AnniRiscattoRichiesti = Value
            Catch ex As Exception
                _AnniRiscattoRichiesti = ValoreErrato
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Only the months setter rounds the requested period straight away; years and days are picked
    ''' up later, because both calculation methods call ArrotondaAnniRichiesti again.
    ''' </summary>
    Friend Property MesiRiscattoRichiesti() As Integer
        Get
            Return _MesiRiscattoRichiesti
        End Get
        Set(ByVal Value As Integer)
            Try
                _MesiRiscattoRichiesti = Value
            Catch ex As Exception
                _MesiRiscattoRichiesti = ValoreErrato
            End Try
            ArrotondaAnniRichiesti()
        End Set
    End Property

    Friend Property GiorniRiscattoRichiesti() As Integer
        Get
            Return _GiorniRiscattoRichiesti
        End Get
        Set(ByVal Value As Integer)
            Try
                _GiorniRiscattoRichiesti = Value
            Catch ex As Exception
                _GiorniRiscattoRichiesti = ValoreErrato
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The text is converted with CInt, and a non-numeric value stores ValoreErrato. Each of the
    ''' three setters re-runs ArrotondaAnniTotali, so AnniTotaliArrotondati always follows the
    ''' latest years, months and days.
    ''' </summary>
    Friend WriteOnly Property TxAnniTotaliPosseduti() As String
        Set(ByVal Value As String)
            Try
                _AnniTotaliPosseduti = CInt(Value)
            Catch ex As Exception
                _AnniTotaliPosseduti = ValoreErrato
            End Try
            ArrotondaAnniTotali()
        End Set
    End Property

    Friend WriteOnly Property TxMesiTotaliPosseduti() As String
        Set(ByVal Value As String)
            Try
                _MesiTotaliPosseduti = CInt(Value)
            Catch ex As Exception
                _MesiTotaliPosseduti = ValoreErrato
            End Try
            ArrotondaAnniTotali()
        End Set
    End Property

    Friend WriteOnly Property TxGiorniTotaliPosseduti() As String
        Set(ByVal Value As String)
            Try
                _GiorniTotaliPosseduti = CInt(Value)
            Catch ex As Exception
                _GiorniTotaliPosseduti = ValoreErrato
            End Try
            ArrotondaAnniTotali()
        End Set
    End Property

    Friend ReadOnly Property StipTotaleLordoDataDomanda() As Decimal
        Get
            Return _StipTotaleLordoDataDomanda
        End Get
    End Property

    Friend ReadOnly Property ImportoTredicesima() As Decimal
        Get
            Return _ImportoTredicesima
        End Get
    End Property

    Friend ReadOnly Property AnniTotaliPosseduti() As Integer
        Get
            Return _AnniTotaliPosseduti
        End Get
    End Property

    Friend ReadOnly Property MesiTotaliPosseduti() As Integer
        Get
            Return _MesiTotaliPosseduti
        End Get
    End Property
    Friend ReadOnly Property GiorniTotaliPosseduti() As Integer
        Get
            Return _GiorniTotaliPosseduti
        End Get
    End Property


    Friend ReadOnly Property TotaleContributiRiscatto() As Decimal
        Get
            Return _TotaleContributiRiscatto
        End Get
    End Property

    ''' <summary>
    ''' The stored Decimal is returned as a Single, so figures with more than about seven
    ''' significant digits lose precision.
    ''' </summary>
    Friend ReadOnly Property QuotaPensioneCorrispondente() As Single
        Get
            Return CSng(_QuotaPensioneCorrispondente)
        End Get
    End Property

    Friend ReadOnly Property AliquotaContributiva() As Single
        Get
            Return _AliquotaContributiva
        End Get
    End Property

    ''' <summary>
    ''' A date passes when CDate accepts it and its third slash-separated part reads as a year of
    ''' 1000 or more. For example, "15/3/85" shows "Anno Mancante" and fails, and text without two
    ''' slashes throws on ArrayData(2) and returns False.
    ''' </summary>
    Private Function ControllaData(ByRef DataCorrente As String) As Boolean
        Dim Validata As Date
        Dim Anno As String
        Dim AnnoValore As Integer = 0
        Dim ArrayData() As String
        Try
            Validata = CDate(DataCorrente)
            ArrayData = Split(DataCorrente, "/")
            Anno = ArrayData(2).ToString
            AnnoValore = CInt(Anno)
            If AnnoValore < 1000 Then
                MsgBar("Anno Mancante", 0)
                Return False
            End If
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Dispatches on the method key: "82_97" selects the table-based method and
    ''' "Domanda97StudioDopo96" the fixed-rate one. The remaining cases return False without
    ''' calculating, and the Object return type hands callers a boxed Boolean.
    ''' </summary>
    Friend Function CalcolaRiscatto(ByRef _TipoRiscatto As String)

        Select Case _TipoRiscatto

            Case Is = "82_97"
                Return CalcolaRiscatto82()

            Case Is = "Domanda97StudioDopo96"
                Return CalcolaRiscattoDomanda97StudioDopo96()

            Case Is < #10/2/1982#
                Return False

            Case #10/2/1982# To #7/1/1997#
                Return (False)

            Case Else
                Return False
        End Select

    End Function

    ''' <summary>
    ''' Table-based method: cost = reserve coefficient × pension share, where the share grows by 2%
    ''' per requested year. For example, with 4 requested years, a salary of 24000 and a coefficient
    ''' of 10: the thirteenth month is 2000, the total is 26000, the share is 8% (2080), the cost is
    ''' 20800, and 12 instalments give 1733.33.
    ''' </summary>
    Friend Function CalcolaRiscatto82() As Boolean
        'Calcola il ricatto per le domande fino al 1 giugno 1997  .
        ' Riprende la versione dei vecchio pensioni , adattandola all' nuova realta'.

        ' Prende originariamente i dati dallla maschera; ora sul DataGrid.
        ' Puo' essere computerizzato con dati ricevuti dall'esterno.

        'Riferimenti normativi: DL28 diecembre 1996, convertito con
        '                       modifiche nella Legge 23 gemmaio 1997, n.5

        Dim ContributiRiscattoRichiestiArrotondati As Integer

        AzzeraValori()

        ArrotondaAnniRichiesti()
        ArrotondaAnniTotali()

        ' A salary of zero passes this test but is rejected by the <= 0 check below; a negative
        ' salary also overwrites the input itself with the sentinel.
        If _StipLordoDataDomanda >= 0 Then
            _ImportoTredicesima = Math.Round(_StipLordoDataDomanda / 12, 2)
            _StipTotaleLordoDataDomanda = Math.Round(_StipLordoDataDomanda + _ImportoTredicesima, 2)
        Else : _StipLordoDataDomanda = ValoreErrato
            _ImportoTredicesima = ValoreErrato
            _StipTotaleLordoDataDomanda = ValoreErrato
            Return False
        End If

        'Controlli sul passaggio dei dati alla classe:

        If _DataPresentazioneDomanda <= DataErrata Then
            Return False
        ElseIf _DataImmissioneGiuridica <= DataErrata Then
            Return False
        ElseIf _StipLordoDataDomanda <= 0 Then
            Return False
        ElseIf Not (Eta.CalcoloEffettuato) Then
            Return False
        Else
            EtaAnni = Eta.Anni
            EtaMesi = Eta.Mesi
            EtaGiorni = Eta.Giorni
            EtaAnniArrotondati = EtaAnni
            ' The age is rounded to the nearest year using 30-day months. For example, 45 years 5
            ' months 25 days gives 175 days and stays 45, while 45 years 6 months 1 day gives 181
            ' days and becomes 46.
            If (EtaMesi * 30 + EtaGiorni) > 180 Then
                EtaAnniArrotondati += 1
            End If

            ' Cerca l'aliquota di riserva matematica da usare per l'interpolazione dei dati di tabella.
            Try
                ' The filter combines the rounded age with the rounded service years; only the
                ' first matching row's Percentuale is used, and any further matches are ignored.
                Dim sExp As String = "Eta = " & EtaAnniArrotondati & "and AnniUtiliPensione = " & AnniTotaliArrotondati
                Dim RowArray As DataRow() = DsRiscatto.Percentuali_Riscatto_Laurea.Select(sExp)
                _PercentualeRiserva = CSng(RowArray(0).Item("Percentuale"))
            Catch ex As Exception
                ' If no row is found, a message is shown and _PercentualeRiserva keeps
                ' ValoreErrato. The method then stops and returns False.
                EtiMsg("Impossibile trovare Percneutali ricatto", 12, MdiFrmBase)
                Return False
            End Try


            ' Cerca l'aliquota pensione da usare per l'interpoazione alla data del calcolo.
            PercentualiPensione.AnniDataCalcolo = AnniTotaliArrotondati
            ' MesiTotaliArrotondati is always ValoreErrato here, because ArrotondaAnniTotali keeps
            ' only whole years.
            PercentualiPensione.MesiDataCalcolo = MesiTotaliArrotondati


            ' The rounded period is turned back into months, so 2 years and 12 rounded months give
            ' 36 just like 3 years and 0 months.
            ContributiRiscattoRichiestiArrotondati = AnniRichiestiArrotondati * 12 + MesiRichiestiArrotondati
            ' Each requested month adds 2/12 of a percentage point. For example, 48 months give 8
            ' and 30 months give 5.
            _PercentualePensione = ContributiRiscattoRichiestiArrotondati * 2 / 12

            _QuotaPensioneCorrispondente = _PercentualePensione * _StipTotaleLordoDataDomanda / 100
            ' The table coefficient multiplies the annual pension share; the share is a percentage
            ' of the salary including the thirteenth month.
            _TotaleContributiRiscatto = _PercentualeRiserva * _QuotaPensioneCorrispondente

            ' The "rounded" total is a plain copy of the unrounded cost; no rounding is applied.
            Me.TotaleContributiRiscattoArrotondato = _TotaleContributiRiscatto
            PercentualePensione = _PercentualePensione
            PercentualeRiserva = _PercentualeRiserva
            ' With zero or negative instalments, ImportoRata keeps the -2300 left by AzzeraValori.
            If _NumeroRate > 0 Then
                ImportoRata = Math.Round(TotaleContributiRiscatto / _NumeroRate, 2)
            End If

            Return True
        End If

    End Function

    ''' <summary>
    ''' Fixed-rate method: it needs a positive salary and an application date after 1 July 1997, and
    ''' it uses no table and no service years. Cost = 33% of the salary including the thirteenth
    ''' month × requested months / 12. For example, 24000 gives 26000 and a share of 8580, so 48
    ''' months cost 34320.
    ''' </summary>
    Friend Function CalcolaRiscattoDomanda97StudioDopo96() As Boolean
        'Calcola il ricatto per le domande studio fatto dopo il 30/06/1996 .
        ' Riprende la versione dei vecchio pensioni , adattandola all' nuova realta'.

        ' Prende originariamente i dati dallla maschera; ora sul DataGrid.
        ' Puo' essere computerizzato con dati ricevuti dall'esterno.

        'Riferimenti normativi: DL28 diecembre 1996, convertito con
        '                       modifiche nella Legge 23 gemmaio 1997, n.5

        Dim MesiRiscatto As Integer

        AzzeraValori()

        ArrotondaAnniRichiesti()

        ' Unlike the table-based method, a salary of exactly zero already fails here.
        If _StipLordoDataDomanda > 0 Then
            _ImportoTredicesima = Math.Round(_StipLordoDataDomanda / 12, 2)
            _StipTotaleLordoDataDomanda = Math.Round(_StipLordoDataDomanda + _ImportoTredicesima, 2)
        Else : _StipLordoDataDomanda = ValoreErrato
            _ImportoTredicesima = ValoreErrato
            _StipTotaleLordoDataDomanda = ValoreErrato
            Return False
        End If


        'Controlli sul passaggio dei dati alla classe:

        If _DataPresentazioneDomanda <= DataErrata Then
            Return False
        ElseIf _DataImmissioneGiuridica <= DataErrata Then
            Return False
        ElseIf _StipLordoDataDomanda <= 0 Then
            Return False
        ElseIf Not (Eta.CalcoloEffettuato) Then
            Return False
        ElseIf _DataPresentazioneDomanda <= #7/1/1997# Then
            Return False
        Else
            EtaAnni = Eta.Anni
            EtaMesi = Eta.Mesi
            EtaGiorni = Eta.Giorni
            ' Age is rounded the same way as in the table-based method and exposed through the Eta
            ' fields, but the cost below does not depend on it.
            EtaAnniArrotondati = EtaAnni
            If (EtaMesi * 30 + EtaGiorni) > 180 Then
                EtaAnniArrotondati += 1
            End If



            MesiRiscatto = AnniRichiestiArrotondati * 12 + MesiRichiestiArrotondati

            ' The fixed rate also sets AliquotaContributiva; AzzeraValori does not reset it, so
            ' after a table-based run it still shows the last value set here.
            _AliquotaContributiva = 33

            _QuotaPensioneCorrispondente = _AliquotaContributiva * _StipTotaleLordoDataDomanda / 100
            _TotaleContributiRiscatto = (MesiRiscatto * _QuotaPensioneCorrispondente) / 12

            ' Only this method fills TotaleMesi; after a table-based run it stays at the sentinel.
            TotaleMesi = MesiRiscatto

            TotaleContributiRiscattoArrotondato = _TotaleContributiRiscatto


            If _NumeroRate > 0 Then
                ImportoRata = Math.Round(TotaleContributiRiscatto / _NumeroRate, 2)
            End If

            Return True
        End If

    End Function
    ''' <summary>
    ''' Normalises the requested period to 360-day years and 30-day months, rounding the month up
    ''' when more than 15 days remain. For example, 2 years 11 months 20 days gives 1070 days, which
    ''' is 2 years and 11 months plus 20 days, so the result is 2 years and 12 months, and the
    ''' months are not carried into the years.
    ''' </summary>
    Private Function ArrotondaAnniRichiesti() As Boolean
        Dim AnniRicatto As Integer
        Dim ResidoAnni As Integer
        Dim MesiRiscatto As Integer
        Dim ResidoMesi As Integer
        Dim GiorniRiscatto As Integer

        ' Periods entered with overflowing parts are normalised as well: 0 years 0 months 40 days
        ' gives 1 month with 10 days left, which rounds down.
        GiorniRiscatto = _AnniRiscattoRichiesti * 360 + _MesiRiscattoRichiesti * 30 + _GiorniRiscattoRichiesti
        AnniRicatto = GiorniRiscatto \ 360
        ResidoAnni = GiorniRiscatto Mod 360
        MesiRiscatto = ResidoAnni \ 30
        ResidoMesi = ResidoAnni Mod 30
        If (ResidoMesi > 15) Then
            MesiRiscatto += 1
        End If

        AnniRichiestiArrotondati = AnniRicatto
        MesiRichiestiArrotondati = MesiRiscatto

        Return True
    End Function

    ''' <summary>
    ''' Rounds the total service to whole years, rounding up when more than 180 days remain. For
    ''' example, 30 years 6 months 1 day gives 10981 days and becomes 31 years, while 30 years 6
    ''' months exactly stays 30.
    ''' </summary>
    Private Function ArrotondaAnniTotali() As Boolean
        Dim AnniTotali As Integer
        Dim ResidoAnni As Integer
        Dim GiorniTotaliPosseduti As Integer

        GiorniTotaliPosseduti = _AnniTotaliPosseduti * 360 + _MesiTotaliPosseduti * 30 + _GiorniTotaliPosseduti
        AnniTotali = GiorniTotaliPosseduti \ 360
        ResidoAnni = GiorniTotaliPosseduti Mod 360
        If (ResidoAnni > 180) Then
            AnniTotali += 1
        End If

        AnniTotaliArrotondati = AnniTotali
        ' Only whole years are kept, so the months field is set to the sentinel on every call.
        MesiTotaliArrotondati = ValoreErrato

        Return True
    End Function

    ''' <summary>
    ''' Adds the Stipendio, Maggiore and Contingenza sums over the monthly salary rows whose Anno
    ''' and mese match the application date.
    ''' </summary>
    Private Function TrovaStipendio() As Decimal
        ' FUNZIONE CHE TROVA LO STIPENDIO ALLA DATA DI DOMANDA DI PENSIONE
        ' Calcola lo stipendio sommando i dati esistenti in ImportiStipMensili


        Dim annoDomanda As Integer
        Dim meseDomanda As Integer

        annoDomanda = _DataPresentazioneDomanda.Year
        meseDomanda = _DataPresentazioneDomanda.Month
        Dim DataMin As Date = DateSerial(annoDomanda, 1, 1)
        Dim DataMax As Date = DateSerial(annoDomanda, 12, 31)


        Dim FiltroStip As String = "Anno = " & annoDomanda & " and mese = " & meseDomanda & ""
        Dim nroMesiStip As Decimal
        Dim StipendioTredicesima As Decimal
        Dim StipendioCalcolo As Decimal
        Dim SommaStipMensili As Decimal
        Dim SommaContingenza As Decimal
        Dim SommaAggiuntivo As Decimal
        Dim SommaMaggiore As Decimal

        Dim RowStip As DataRow
        Dim DaRecordStip() As DataRow

        Dim Indice As Integer = -1


        DaRecordStip = DsCalcoli.ImportiStipendiMensili.Select(FiltroStip)
        nroMesiStip = DaRecordStip.Length + Indice


        RowStip = DsPensione.ImportiStipendiMedi.NewRow


        ' SOMMA TUTTI VOCI STIPENDIALI NELLE DATE DI RIFERIMENTO
        SommaStipMensili = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", FiltroStip)
        SommaContingenza = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", FiltroStip)
        SommaAggiuntivo = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Aggiuntivi)", FiltroStip)
        SommaMaggiore = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", FiltroStip)

        StipendioTredicesima = SommaStipMensili * 18 / 100

        StipendioCalcolo = SommaStipMensili + SommaMaggiore + SommaContingenza


        Return (StipendioCalcolo)
    End Function


    ''' <summary>
    ''' Both calculation methods call this first, so a run that stops early never leaves results
    ''' from an earlier run. Inputs such as the dates, salary, requested periods and NumeroRate are
    ''' not touched.
    ''' </summary>
    Private Sub AzzeraValori()
        ' Rinizializza le classi ai valori di inizio.
        _PercentualeRiserva = ValoreErrato
        _PercentualePensione = ValoreErrato
        _ImportoTredicesima = ValoreErrato
        _StipTotaleLordoDataDomanda = ValoreErrato
        _QuotaPensioneCorrispondente = ValoreErrato
        _TotaleContributiRiscatto = ValoreErrato
        _TotaleContributiRiscattoArrotondato = ValoreErrato
        C_Importi = Nothing
        EtaAnni = ValoreErrato
        EtaMesi = ValoreErrato
        EtaGiorni = ValoreErrato
        EtaAnniArrotondati = ValoreErrato
        _TotaleContributiRiscatto = ValoreErrato
        ImportoRata = ValoreErrato
        AnniTotaliArrotondati = ValoreErrato
        MesiTotaliArrotondati = ValoreErrato
        AnniRichiestiArrotondati = ValoreErrato
        MesiRichiestiArrotondati = ValoreErrato
        AliquotaPensioneComplessiva = ValoreErrato
        CoeffRiservaMatematica = ValoreErrato
        PercentualeRiserva = ValoreErrato
        PercentualePensione = ValoreErrato
        TotaleContributiRiscattoArrotondato = ValoreErrato
        TotaleMesi = ValoreErrato
    End Sub

End Class
