''' <summary>
''' Holds the personal and career dates entered for one employee and turns the text typed for each
''' date into checked Date values. Anything that cannot be parsed or falls out of range becomes the
''' DataErrata sentinel, and a message is left in _DatoErrore. Setters pass each accepted date on to
''' the helper objects, including the shared VbAvvioPensione instances the constructor wires in, and
''' the pension and cessation setters rerun the cessation and percentage derivation unless
''' EffettuaRicalcolo is False. The immission dates should be set before the pension date, because
''' the pension date and the derived cessation date are checked against the economic immission date
''' at the moment they are set. The Eldaza and Trova functions then work out ages in 360-day years,
''' an old-age pension date from month offsets and the contribution months required, and report
''' failure through a Boolean and DatoErrore.
''' </summary>
Public Class ClsDatiFormAnagrafe

    ''' <summary>
    ''' These helpers receive the dates accepted by the setters below; the constructor then replaces
    ''' C_Eta and C_DatePensionamento with shared instances, so the objects created here for those
    ''' two are not the ones used.
    ''' </summary>
    Friend C_Carriera As New Clscarriera
    Friend C_Pensione_CalcoliDatiUtili As New ClsPensione_CalcoloDatiUtili
    Friend C_Eta As New VbClassiPensione.ClsEta
    Friend C_DatePensionamento As New ClsDatePensionamento
    Friend C_DateTFS_TFR As New ClsDateTFS_TFR

    ''' <summary>
    ''' Sentinel for a missing or rejected date; it is declared before the other date fields because
    ''' instance initializers run in declaration order, and those fields start from its value.
    ''' </summary>
    Friend DataErrata As Date = DataErrataP
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Sentinel (-1000) for ages that could not be computed; EldazaTrovaEta resets every age output
    ''' to it before calculating, so a caller can tell a failed run from a real age.
    ''' </summary>
    Friend ValoreErrato As Integer = -1000

    ''' <summary>
    ''' Last validation message; setters overwrite it when a date is rejected but do not clear it
    ''' when a date is accepted, and only ControllaEsattezzaDateImmissione empties it.
    ''' </summary>
    Private _DatoErrore As String = "Dati Anagrafe: "

    ''' <summary>
    ''' Each date is kept twice: the raw text as typed (the P field) and the parsed Date, which
    ''' holds DataErrata whenever the text was rejected.
    ''' </summary>
    Private _DataNascitaP As String = ""
    Private _DataNascita As Date = DataErrata
    Private _Sesso As String = "M"

    Private _DataImmissioneEconomicaP As String = ""
    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataImmissioneGiuridicaP As String = ""
    Private _DataImmissioneGiuridica As Date = DataErrata

    Private _MeseCalcoloStipendio As Integer = DataErrata.Day
    Private _AnnoCalcoloStipendio As Integer = DataErrata.Year
    Private _MesePensione As Integer = DataErrata.Day
    Private _AnnoPensione As Integer = DataErrata.Year
    ''' <summary>
    ''' Until their setters run, the supplied cessation month and year take DataErrata's month and
    ''' year; the flag decides whether the supplied date or the one derived from the pension date is
    ''' used.
    ''' </summary>
    Private _FlagDataCessazioneFornita As Boolean = False
    Private _MeseCessazioneFornito As Integer = DataErrata.Month
    Private _AnnoCessazioneFornito As Integer = DataErrata.Year

    ''' <summary>
    ''' _DataCessazioneCalcolata is the day before the pension date, _DataCessazioneFornito the last
    ''' day of the supplied month, and _DataCessazioneLavoro whichever of the two
    ''' TrovaDataCessazioneLavoro selects.
    ''' </summary>
    Private _DataCessazioneFornito As Date = DataErrata
    Private _DataCessazioneCalcolata As Date = DataErrata
    Private _DataCessazioneLavoro As Date = DataErrata
    Private _DataFineServizio As Date = DataErrata
    Private _DataPensione As Date = DataErrata
    Private _DataCalcoloStipendio As Date = DataErrata

    Private _TipoLavoro As Integer = 1	' 1 statale 2 parastato 3 enti locali
    Private _PercentualeMassimaRetributivo As Single
    Friend Domicilio As String
    Friend Property CodiceComuneNasc As String
    Friend CodiceComuneRes As String
    Friend Property CodiceFiscale As String
    Friend Property CodiceTipoCessazione As String
    Friend Property Nome As String = ""
    Friend Cognome As String = " "
    Friend Property DatoConiuge As Integer = 1
    Friend NumeroFamiliari As Integer = 0
    Friend NumeroFigliMag3 As Integer = 0
    Friend NumeroFigliMin3 As Integer = 0
    Friend NumeroAltriFam As Integer = 0
    ''' <summary>
    ''' Captured once when the object is created and not refreshed afterwards.
    ''' </summary>
    Friend AnnoCalcolo As Integer = Date.Now.Year

    ' dati provenienti da Eldaza 5
    Friend EtaAnniDataCessazione As Integer = ValoreErrato
    Friend EtaMesiDataCessazione As Integer = ValoreErrato
    Friend EtaGiorniDataCessazione As Integer = ValoreErrato
    ''' <summary>
    ''' Totals count 360-day years and 30-day months, as computed in EldazaTrovaEta.
    ''' </summary>
    Friend EtaGiorniTotaliDataCessazione As Integer = ValoreErrato
    Friend EtaGiorniTotaliDataPensione As Integer = ValoreErrato

    ''' <summary>
    ''' Age on 31 December of the pension year: the day part alone, and the same 360/30-day total.
    ''' </summary>
    Friend EtaGiorniFineAnnoPensione As Integer = ValoreErrato
    Friend EtaGiorniTotaliFineAnnoPensione As Integer = ValoreErrato
    ''' <summary>
    ''' Result of EldazaTrovaDataPensioneVecchiaia, kept apart from DataPensioneVecchiaia, which
    ''' reads C_DatePensionamento instead.
    ''' </summary>
    Friend DataPensioneVecchiaiaCalcolata As Date = DataErrata

    Friend MesiRuoloPensione As Integer = 0
    Friend AnniRuoloPensione As Integer = 0
    Friend GiorniRuoloPensione As Integer = 0


    ''' <summary>
    ''' Binds the age and retirement-date helpers to the application-wide instances in
    ''' VbAvvioPensione and hands the retirement-date helper the old-age and early-retirement
    ''' requirement tables from DsArchivi, so values set through this object reach other code that
    ''' reads those shared instances.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        C_Eta = VbAvvioPensione.CAV_Eta
        C_DatePensionamento = VbAvvioPensione.CAV_DatePensionamento
        C_DatePensionamento.C_RequisitiPensioneVecchiaia = VbAvvioPensione.DsArchivi.RequisitiPensioneVecchiaia
        C_DatePensionamento.C_RequisitiPensioneAnticipata = VbAvvioPensione.DsArchivi.RequisitiPensioneAnticipata
    End Sub
    ''' <summary>
    ''' EffettuaRicalcolo is forwarded to C_Eta.DataNascita, so a caller can store the birth date
    ''' without triggering the recalculation there.
    ''' </summary>
    Friend Property DataNascitaP(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _DataNascitaP
        End Get
        Set(ByVal Value As String)
            _DataNascitaP = Value
            _DataNascita = DataErrata
            ' TryParse uses the current culture and writes Date.MinValue on failure; the next line
            ' then maps anything before DataErrata or after today to DataErrata.
            Date.TryParse(_DataNascitaP, _DataNascita)
            If _DataNascita < DataErrata Or _DataNascita > Date.Today Then _DataNascita = DataErrata
            ' C_Eta receives the birth date first so that Data65Anni, read on the next line,
            ' already reflects it.
            C_Eta.DataNascita(EffettuaRicalcolo) = _DataNascita
            C_Pensione_CalcoliDatiUtili.DataCompimento65Anni = C_Eta.Data65Anni
        End Set
    End Property
    Friend Property Sesso() As String
        Get
            Return _Sesso
        End Get
        Set(ByVal Value As String)
            _Sesso = Value
            ' Writes to the shared VbAvvioPensione.CAV_DatePensionamento, the same instance the
            ' constructor stored in C_DatePensionamento, without checking the value;
            ' EldazaTrovaDataPensioneVecchiaia later refuses anything but M or F.
            VbAvvioPensione.CAV_DatePensionamento.Sesso = Value
        End Set
    End Property
    Friend Property DataImmissioneEconomicaP() As String
        Get
            Return _DataImmissioneEconomicaP
        End Get
        Set(ByVal Value As String)
            Try
                _DataImmissioneEconomicaP = Value
                _DataImmissioneEconomica = DataErrata
                ' Text shorter than ten characters, such as an empty field or 1/2/2020, is not
                ' parsed and stays DataErrata; future dates are rejected as well.
                If Len(Value) >= 10 Then
                    Date.TryParse(_DataImmissioneEconomicaP, _DataImmissioneEconomica)
                    If _DataImmissioneEconomica < DataErrata Or _DataImmissioneEconomica > Date.Today Then _DataImmissioneEconomica = DataErrata
                End If
            Catch ex As Exception
                _DataImmissioneEconomica = DataErrata
            End Try
            ' Both consumers receive the value even when it is DataErrata, so downstream
            ' calculations see the sentinel instead of an earlier date.
            C_Carriera.DataImmissioneEconomica = _DataImmissioneEconomica
            C_Pensione_CalcoliDatiUtili.DataInizioruolo = _DataImmissioneEconomica
            If _DataImmissioneEconomica = DataErrata Then _DatoErrore = "La data Di Immissione economica sembra errata"
        End Set
    End Property
    Friend Property DataImmissioneGiuridicaP() As String
        Get
            Return _DataImmissioneGiuridicaP
        End Get
        Set(ByVal Value As String)
            _DataImmissioneGiuridicaP = Value
            Try
                _DataImmissioneGiuridica = DataErrata
                ' Same ten-character minimum and the same window, up to today, as the economic
                ' immission date.
                If Len(Value) >= 10 Then
                    Date.TryParse(_DataImmissioneGiuridicaP, _DataImmissioneGiuridica)
                    If _DataImmissioneGiuridica < DataErrata Or _DataImmissioneGiuridica > Date.Today Then _DataImmissioneGiuridica = DataErrata
                End If
            Catch ex As Exception
                _DataImmissioneGiuridica = DataErrata
            End Try
            ' C_Carriera takes this date as short-date text in the current culture, while
            ' C_DateTFS_TFR on the next line receives the Date itself.
            C_Carriera.DataImmissioneGiuridica = _DataImmissioneGiuridica.ToShortDateString
            C_DateTFS_TFR.DataImmissioneInruoloGiuridica = _DataImmissioneGiuridica
            If _DataImmissioneGiuridica = DataErrata Then _DatoErrore = "La data Di Immissione Giuridica sembra errata"
        End Set
    End Property
    ''' <summary>
    ''' Checks both immission dates together and reports the first problem in this order: both
    ''' missing, legal date missing, economic date missing, economic date earlier than the legal
    ''' one. Only a full pass clears _DatoErrore, so DatoErrore then returns its prefix alone.
    ''' Example: legal 1 Sep 2000 with economic 1 Aug 2000 fails; economic 1 Sep 2000 passes.
    ''' </summary>
    Friend Function ControllaEsattezzaDateImmissione() As Boolean
        If _DataImmissioneEconomica = DataErrata And DataImmissioneGiuridica = DataErrata Then
            _DatoErrore = "Le date di immissione, guiridica ed sconomica, sono entrambe errate"
            Return False
        ElseIf _DataImmissioneGiuridica = DataErrata Then
            _DatoErrore = "La data di Immissione Giuridica sembra errata"
            Return False
        ElseIf _DataImmissioneEconomica = DataErrata Then
            _DatoErrore = "La data di Immissione economica sembra errata"
            Return False
        ElseIf _DataImmissioneEconomica < _DataImmissioneGiuridica Then
            _DatoErrore = "La data di Immissione economica è precedente alla data di immisione giuridica"
            Return False
        Else
            _DatoErrore = ""
            Return True
        End If


    End Function

    ''' <summary>
    ''' Rebuilds the pension date as the first of the month from the stored year and this month, so
    ''' month and year can be set in either order. Callers setting both can pass False on the first
    ''' call, so the recalculation runs once, after both parts are in place.
    ''' </summary>
    Friend Property MesePensione(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _MesePensione.ToString
        End Get
        Set(ByVal Value As String)
            ' Convert.ToInt16 throws on empty or non-numeric text and nothing here catches it; a
            ' month of 0 or 13 is accepted, and DateSerial rolls it into the year before or after.
            _MesePensione = Convert.ToInt16(Value)
            _DataPensione = DateSerial(_AnnoPensione, _MesePensione, 1)
            ' A pension start on or before the economic immission date is rejected, which is why
            ' the immission date must already be set.
            If _DataPensione <= _DataImmissioneEconomica Then _DataPensione = DataErrata
            ' The calculated cessation date has to exist before TrovaDataCessazioneLavoro chooses
            ' between it and the supplied one, and the percentage is then computed from that
            ' chosen date.
            If EffettuaRicalcolo = True Then
                TrovaDataCessazioneCalcolata()
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo = _DataCessazioneLavoro
                C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo = TrovaPercentualeMassimaRetributivo()
                C_Pensione_CalcoliDatiUtili.DataPensione = _DataPensione
            End If
        End Set
    End Property
    Friend Property AnnoPensione(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _AnnoPensione.ToString
        End Get
        Set(ByVal Value As String)
            ' Same sequence as MesePensione, rebuilt from this year and the stored month.
            _AnnoPensione = Convert.ToInt16(Value)
            _DataPensione = DateSerial(_AnnoPensione, _MesePensione, 1)
            If _DataPensione <= _DataImmissioneEconomica Then _DataPensione = DataErrata
            If EffettuaRicalcolo = True Then
                TrovaDataCessazioneCalcolata()
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo = _DataCessazioneLavoro
                C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo = TrovaPercentualeMassimaRetributivo()
                C_Pensione_CalcoliDatiUtili.DataPensione = _DataPensione
            End If
        End Set
    End Property
    Friend Property MeseCalcoloStipendio() As String
        Get
            Return _MeseCalcoloStipendio.ToString
        End Get
        Set(ByVal Value As String)
            _MeseCalcoloStipendio = Convert.ToInt16(Value)
            ' The salary calculation date is the first of the given month and year; unlike the
            ' pension setters, these two setters recalculate nothing further.
            _DataCalcoloStipendio = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)
        End Set
    End Property
    Friend Property AnnoCalcoloStipendio() As String
        Get
            Return _AnnoCalcoloStipendio.ToString
        End Get
        Set(ByVal Value As String)
            _AnnoCalcoloStipendio = Convert.ToInt16(Value)
            _DataCalcoloStipendio = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)
        End Set
    End Property
    Friend Property TipoLavoro(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _TipoLavoro
        End Get
        Set(ByVal Value As String)
            ' The text is converted to the integer field, so non-numeric text throws; only 1, 2
            ' and 3 have a female ladder in EldazaTrovaDataPensioneVecchiaia.
            _TipoLavoro = Value
        End Set
    End Property
    Friend Property FlagDataCessazioneFornita(Optional ByVal EffettuaRicalcolo As Boolean = True) As Boolean
        Get
            Return _FlagDataCessazioneFornita
        End Get
        Set(ByVal Value As Boolean)
            ' Switching between the supplied and the calculated cessation date reaches
            ' C_Pensione_CalcoliDatiUtili.DataFineRuolo at once unless EffettuaRicalcolo is False;
            ' the retributive percentage is not recomputed here.
            _FlagDataCessazioneFornita = Value
            If EffettuaRicalcolo = True Then
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo = _DataCessazioneLavoro
            End If
        End Set
    End Property
    Friend Property MeseCessazioneFornito(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _MeseCessazioneFornito.ToString
        End Get
        Set(ByVal Value As String)
            _MeseCessazioneFornito = Convert.ToInt16(Value)
            If EffettuaRicalcolo = True Then
                ' Last day of the chosen month: day 1 of the next month minus one day, e.g. year
                ' 2020 and month 2 give 1 March 2020 less a day, 29 February 2020; month 12 rolls
                ' to 1 January of the next year and gives 31 December. With EffettuaRicalcolo
                ' False, only the month is stored and _DataCessazioneFornito keeps its previous
                ' value.
                _DataCessazioneFornito = DateSerial(_AnnoCessazioneFornito, _MeseCessazioneFornito + 1, 1).AddDays(-1)
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo = _DataCessazioneLavoro
            End If
        End Set
    End Property
    Friend Property AnnoCessazioneFornito(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _AnnoCessazioneFornito.ToString
        End Get
        Set(ByVal Value As String)
            _AnnoCessazioneFornito = Convert.ToInt16(Value)
            If EffettuaRicalcolo = True Then
                ' Same last-day-of-month derivation as MeseCessazioneFornito, using the stored
                ' month.
                _DataCessazioneFornito = DateSerial(_AnnoCessazioneFornito, _MeseCessazioneFornito + 1, 1).AddDays(-1)
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo = _DataCessazioneLavoro
            End If
        End Set
    End Property


    Public ReadOnly Property DataNascita() As Date
        Get
            Return _DataNascita
        End Get
    End Property
    Public ReadOnly Property DataImmissioneEconomica() As Date
        Get
            Return _DataImmissioneEconomica
        End Get
    End Property
    Friend ReadOnly Property DataPensione() As Date
        Get
            Return _DataPensione
        End Get
    End Property
    Friend ReadOnly Property DataCalcoloStipendio() As Date
        Get
            Return _DataCalcoloStipendio
        End Get
    End Property
    Public ReadOnly Property DataImmissioneGiuridica() As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property
    Friend ReadOnly Property DataCessazioneLavoro() As Date
        Get
            ' Recomputed on every read from the current fields, so it can differ from
            ' _DataCessazioneLavoro, which only the recalculating setters refresh.
            Return TrovaDataCessazioneLavoro()
        End Get
    End Property
    Friend ReadOnly Property DataCessazioneFornito() As Date
        Get
            Return _DataCessazioneFornito
        End Get
    End Property
    Friend ReadOnly Property DataCessazioneCalcolata() As Date
        Get
            Return _DataCessazioneCalcolata
        End Get
    End Property
    Friend ReadOnly Property DataPensioneVecchiaia() As Date
        Get
            ' Read from the shared retirement-date helper, not from
            ' DataPensioneVecchiaiaCalcolata.
            Return C_DatePensionamento.DataPensioneVecchiaia
        End Get
    End Property
    Friend ReadOnly Property DataCompimento65Anni() As Date
        Get
            Return C_Eta.Data65Anni
        End Get
    End Property
    Friend ReadOnly Property DatoErrore() As String
        Get
            ' The prefix is added on every read, so after a successful immission-date check the
            ' result is the prefix alone.
            Return "Dati Anagrafe: " & _DatoErrore

        End Get
    End Property

    Friend ReadOnly Property D_DataImmissioneGiuridica() As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property


    Friend ReadOnly Property TipoCalcoloPensione() As String
        Get
            Return C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.CodiceTipoCalcoloPensione
        End Get
    End Property
    Public ReadOnly Property NomeTipoCalcoloPensione() As String
        Get
            ' Any code other than M or C, including an empty one, is shown as Retributivo.
            Select Case C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.CodiceTipoCalcoloPensione
                Case "M"
                    Return "Misto"
                Case "C"
                    Return "Contributivo"
                Case Else
                    Return "Retributivo"
            End Select

        End Get
    End Property
    Public ReadOnly Property EtaAnnifineAnnoPensione() As Integer
        Get
            ' These age readers go straight to VbAvvioPensione.CAV_Eta, the instance the
            ' constructor assigned to C_Eta, so they return whatever that shared instance holds
            ' after DataNascitaP pushed the birth date into it.
            Return VbAvvioPensione.CAV_Eta.AnniFineAnno
        End Get
    End Property
    Public ReadOnly Property EtaMesifineAnnoPensione() As Integer
        Get
            Return VbAvvioPensione.CAV_Eta.MesiFineAnno
        End Get
    End Property
    Public ReadOnly Property EtaAnniDataPensione() As Integer
        Get
            Return VbAvvioPensione.CAV_Eta.Anni
        End Get
    End Property
    Public ReadOnly Property EtaMesiDataPensione() As Integer
        Get
            Return VbAvvioPensione.CAV_Eta.Mesi
        End Get
    End Property
    Public ReadOnly Property EtaGiorniDataPensione() As Integer
        Get
            Return VbAvvioPensione.CAV_Eta.Giorni
        End Get
    End Property

    ''' <summary>
    ''' Derives the cessation date as the day before the pension date, e.g. a pension on 1 July 2024
    ''' gives 30 June 2024. If the pension date is DataErrata, or the result is not after the
    ''' economic immission date, the calculated date becomes DataErrata and a message is set.
    ''' </summary>
    Private Sub TrovaDataCessazioneCalcolata()
        If _DataPensione > DataErrata Then
            _DataCessazioneCalcolata = _DataPensione.AddDays(-1)
        Else
            _DataCessazioneCalcolata = DataErrata
        End If
        If _DataCessazioneCalcolata <= _DataImmissioneEconomica Then
            _DatoErrore = "La data di fine servizio sembra errata"
            _DataCessazioneCalcolata = DataErrata
        End If

    End Sub
    ''' <summary>
    ''' Chooses the cessation date. Without the flag, the calculated date is returned if it is
    ''' valid. With the flag, the supplied date is returned unless it is before DataErrata, on or
    ''' after a valid pension date, or before a valid legal immission date, each of which yields
    ''' DataErrata. Example: a pension on 1 July 2024 accepts a supplied 30 June 2024 but rejects 31
    ''' July 2024.
    ''' </summary>
    Friend Function TrovaDataCessazioneLavoro() As Date
        ' Reads the flag as last set, whether or not its setter ran with EffettuaRicalcolo.
        If FlagDataCessazioneFornita = False Then
            If _DataCessazioneCalcolata > DataErrata Then
                Return _DataCessazioneCalcolata
            Else
                Return DataErrata
            End If
        ElseIf _DataCessazioneFornito < DataErrata Then
            Return DataErrata
        ElseIf _DataPensione > DataErrata And _DataCessazioneFornito >= _DataPensione Then
            Return DataErrata
        ElseIf _DataImmissioneGiuridica > DataErrata And _DataCessazioneFornito < DataImmissioneGiuridica Then
            Return DataErrata
        Else
            Return _DataCessazioneFornito
        End If
    End Function
    ''' <summary>
    ''' Missing dates return True with nothing computed. Only EldazaTrovaEta reports a failure as
    ''' False.
    ''' </summary>
    Friend Overridable Function EldazaCalcolaEta() As Boolean
        ' DataCessazioneLavoro is recomputed on this read and again on the call below;
        ' DataPensione is not checked here, so a missing pension date reaches EldazaTrovaEta and
        ' is reported there.
        If DataCessazioneLavoro <= DataErrata Then Return True
        If DataNascita <= DataErrata Then Return True

        Return EldazaTrovaEta(DataNascita, DataCessazioneLavoro, DataPensione)
    End Function
    ''' <summary>
    ''' Fills the age fields for three moments: the day before the pension date, 31 December of the
    ''' pension year, and the day before cessation. Each total counts 360-day years and 30-day
    ''' months, e.g. 64 years 3 months 10 days gives 64*360 + 3*30 + 10 = 23140.
    ''' </summary>
    Friend Function EldazaTrovaEta(ByVal DataNascita As Date, ByVal DataCessazione As Date, ByVal DataPensione As Date) As Boolean
        ' Resetting first means that any early return leaves every age output at ValoreErrato
        ' rather than at values from a previous run.
        EtaAnniDataCessazione = ValoreErrato
        EtaMesiDataCessazione = ValoreErrato
        EtaGiorniDataCessazione = ValoreErrato
        EtaGiorniTotaliDataCessazione = ValoreErrato
        EtaGiorniTotaliDataPensione = ValoreErrato

        EtaGiorniFineAnnoPensione = ValoreErrato
        EtaGiorniTotaliFineAnnoPensione = ValoreErrato

        ' Checked in this order: birth date, pension date, cessation date; the first one found
        ' equal to DataErrata ends the call.
        If DataNascita = DataErrata Then
            _DatoErrore = "La data di nascita sembra errata - Impossibile calcolare l'età"
            Return False
        ElseIf DataPensione = DataErrata Then
            _DatoErrore = "La data successiva sembra errata - Impossibile calcolare l'età"
            Return False
        ElseIf DataCessazione = DataErrata Then
            _DatoErrore = "La data successiva è anteriore a qualla di nascita - Impossibile calcolare l'età"
            Return False
        Else
            Dim DataLimiteAnno As Date
            Dim AnniPensione, MesiPensione, GiorniPensione, AnniFineAnno, MesiFineAnno As Integer
            Try
                ' First day of the following year; one day less is 31 December of the pension
                ' year, e.g. a pension date in 2024 gives 31 December 2024.
                DataLimiteAnno = DateSerial(DataPensione.Year + 1, 1, 1)
                ' Ages are taken to the day before each date. CalcDiffDate leaves years, months
                ' and days in the variables passed to it, and the year-end call writes its day
                ' count straight into EtaGiorniFineAnnoPensione.
                CalcDiffDate(DataNascita, DataPensione.AddDays(-1), AnniPensione, MesiPensione, GiorniPensione, False)
                CalcDiffDate(DataNascita, DataLimiteAnno.AddDays(-1), AnniFineAnno, MesiFineAnno, EtaGiorniFineAnnoPensione, False)

                EtaGiorniTotaliDataPensione = AnniPensione * 360 + MesiPensione * 30 + GiorniPensione
                EtaGiorniTotaliFineAnnoPensione = AnniFineAnno * 360 + MesiFineAnno * 30 + EtaGiorniFineAnnoPensione
            Catch ex As Exception
                _DatoErrore = ex.ToString
                Return False
            End Try

            ' A separate Try, so if this part fails, the pension and year-end totals already
            ' computed stay set while the cessation fields hold ValoreErrato or whatever was
            ' written before the failure.
            Try
                CalcDiffDate(DataNascita, DataCessazione.AddDays(-1), EtaAnniDataCessazione, EtaMesiDataCessazione, EtaGiorniDataCessazione, False)

                EtaGiorniTotaliDataCessazione = EtaAnniDataCessazione * 360 + EtaMesiDataCessazione * 30 + EtaGiorniDataCessazione

                Return True

            Catch ex As Exception
                _DatoErrore = ex.ToString
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' Computes the old-age pension date by adding to the birth date the first month offset, in a
    ''' ladder, whose resulting date falls on or before that rung's deadline. Later rungs add more
    ''' months and have later deadlines, and after the last deadline the final offset applies. The
    ''' ladder depends on Sesso and, for F, on TipoLavoro; success stores the date in
    ''' DataPensioneVecchiaiaCalcolata and returns True.
    ''' </summary>
    Friend Overridable Function EldazaTrovaDataPensioneVecchiaia() As Boolean
        EldazaTrovaDataPensioneVecchiaia = False
        ' Cleared first, so rejected input leaves DataErrata instead of a previous result.
        DataPensioneVecchiaiaCalcolata = DataErrata
        Dim DataPensione As Date = DataErrata
        Try
            ' VB date literals are month/day/year, so this refuses birth dates on or before 1
            ' January 1930.
            If _DataNascita <= #1/1/1930# Then
                _DatoErrore = "La data di nascita sembra errata"
                Return False

            End If
            If UCase(_Sesso) <> "M" And UCase(Sesso) <> "F" Then
                _DatoErrore = "Non è stato specificato il sesso"
                Return False

            End If

            ' Offsets are in months: 780 is 65 years, 792 is 66, 804 is 67, 816 is 68 and 824 is
            ' 68 years 8 months. Example, once the DataFine2011 rung fails: born 20 May 1953, 792
            ' gives 20 May 2019, past 2012; 795 gives 20 August 2019, past 2015; 799 gives 20
            ' December 2019, past 2018; 804 gives 20 May 2020, within 2020, so that is the date.
            If UCase(Sesso) = "M" Then
                If DateAdd("m", 780, _DataNascita) <= DataFine2011 Then
                    DataPensione = DateAdd("m", 780, _DataNascita)
                ElseIf DateAdd("m", 792, _DataNascita) <= #12/31/2012# Then
                    DataPensione = DateAdd("m", 792, _DataNascita)
                ElseIf DateAdd("m", 795, _DataNascita) <= #12/31/2015# Then
                    DataPensione = DateAdd("m", 795, _DataNascita)
                ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                    DataPensione = DateAdd("m", 799, _DataNascita)
                ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                    DataPensione = DateAdd("m", 804, _DataNascita)
                ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                    DataPensione = DateAdd("m", 807, _DataNascita)
                ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                    DataPensione = DateAdd("m", 810, _DataNascita)
                ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                    DataPensione = DateAdd("m", 813, _DataNascita)
                ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                    DataPensione = DateAdd("m", 816, _DataNascita)
                ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                    DataPensione = DateAdd("m", 818, _DataNascita)
                Else
                    DataPensione = DateAdd("m", 824, _DataNascita)
                End If
            ElseIf UCase(Sesso) = "F" Then
                ' The three TipoLavoro ladders differ in their early rungs; from the 31 December
                ' 2018 rung on, all three use the same offsets as the male ladder. A TipoLavoro
                ' other than 1, 2 or 3 leaves DataPensione at DataErrata, and the function still
                ' returns True.
                If TipoLavoro = 1 Then
                    If DateAdd("m", 720, _DataNascita) <= DataFine2010 Then
                        DataPensione = DateAdd("m", 720, _DataNascita)
                    ElseIf DateAdd("m", 732, _DataNascita) <= DataFine2011 Then
                        DataPensione = DateAdd("m", 732, _DataNascita)
                    ElseIf DateAdd("m", 792, _DataNascita) <= #12/31/2012# Then
                        DataPensione = DateAdd("m", 792, _DataNascita)
                    ElseIf DateAdd("m", 795, _DataNascita) <= #12/31/2015# Then
                        DataPensione = DateAdd("m", 795, _DataNascita)
                    ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                        DataPensione = DateAdd("m", 799, _DataNascita)
                    ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                        DataPensione = DateAdd("m", 804, _DataNascita)
                    ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                        DataPensione = DateAdd("m", 807, _DataNascita)
                    ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                        DataPensione = DateAdd("m", 810, _DataNascita)
                    ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                        DataPensione = DateAdd("m", 813, _DataNascita)
                    ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                        DataPensione = DateAdd("m", 816, _DataNascita)
                    ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                        DataPensione = DateAdd("m", 818, _DataNascita)
                    Else
                        DataPensione = DateAdd("m", 824, _DataNascita)
                    End If

                ElseIf TipoLavoro = 2 Then
                    If DateAdd("m", 720, _DataNascita) <= DataFine2010 Then
                        DataPensione = DateAdd("m", 720, _DataNascita)

                    ElseIf DateAdd("m", 732, _DataNascita) <= DataFine2011 Then
                        DataPensione = DateAdd("m", 732, _DataNascita)

                    ElseIf DateAdd("m", 744, _DataNascita) <= #12/31/2012# Then
                        DataPensione = DateAdd("m", 744, _DataNascita)

                    ElseIf DateAdd("m", 747, _DataNascita) <= #12/31/2013# Then
                        DataPensione = DateAdd("m", 747, _DataNascita)

                    ElseIf DateAdd("m", 765, _DataNascita) <= #12/31/2015# Then
                        DataPensione = DateAdd("m", 765, _DataNascita)

                    ElseIf DateAdd("m", 811, _DataNascita) <= #12/31/2017# Then
                        DataPensione = DateAdd("m", 799, _DataNascita)

                    ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                        DataPensione = DateAdd("m", 799, _DataNascita)

                    ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                        DataPensione = DateAdd("m", 804, _DataNascita)

                    ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                        DataPensione = DateAdd("m", 807, _DataNascita)

                    ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                        DataPensione = DateAdd("m", 810, _DataNascita)

                    ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                        DataPensione = DateAdd("m", 813, _DataNascita)

                    ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                        DataPensione = DateAdd("m", 816, _DataNascita)

                    ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                        DataPensione = DateAdd("m", 818, _DataNascita)
                    Else
                        DataPensione = DateAdd("m", 824, _DataNascita)
                    End If

                ElseIf TipoLavoro = 3 Then
                    ' Example, once the DataFine2010 and DataFine2011 rungs fail: born 10 March
                    ' 1952, 762 months gives 10 September 2015, past 2012; 765 gives 10 December
                    ' 2015, past 2013; 777 gives 10 December 2016, past 2015; 793 gives 10 April
                    ' 2018, past 2017; 799 gives 10 October 2018, within 2018, so that is the
                    ' date.
                    If DateAdd("m", 720, _DataNascita) <= DataFine2010 Then
                        DataPensione = DateAdd("m", 720, _DataNascita)
                    ElseIf DateAdd("m", 732, _DataNascita) <= DataFine2011 Then
                        DataPensione = DateAdd("m", 732, _DataNascita)
                    ElseIf DateAdd("m", 762, _DataNascita) <= #12/31/2012# Then
                        DataPensione = DateAdd("m", 762, _DataNascita)
                    ElseIf DateAdd("m", 765, _DataNascita) <= #12/31/2013# Then
                        DataPensione = DateAdd("m", 765, _DataNascita)
                    ElseIf DateAdd("m", 777, _DataNascita) <= #12/31/2015# Then
                        DataPensione = DateAdd("m", 777, _DataNascita)
                    ElseIf DateAdd("m", 793, _DataNascita) <= #12/31/2017# Then
                        DataPensione = DateAdd("m", 793, _DataNascita)
                    ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                        DataPensione = DateAdd("m", 799, _DataNascita)
                    ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                        DataPensione = DateAdd("m", 804, _DataNascita)
                    ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                        DataPensione = DateAdd("m", 807, _DataNascita)

                    ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                        DataPensione = DateAdd("m", 810, _DataNascita)

                    ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                        DataPensione = DateAdd("m", 813, _DataNascita)

                    ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                        DataPensione = DateAdd("m", 816, _DataNascita)

                    ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                        DataPensione = DateAdd("m", 818, _DataNascita)
                    Else
                        DataPensione = DateAdd("m", 824, _DataNascita)
                    End If
                End If

            End If
            ' Reached whenever the checks above pass, including the case with no matching ladder,
            ' which stores DataErrata.
            DataPensioneVecchiaiaCalcolata = DataPensione
            Return True
        Catch ex As Exception
            _DatoErrore = "Errore nel calcolo della data della pensione di vecchiaia"
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Starts from 80 and, when the cessation date is after DataFine2011, adds 2/12 of a point for
    ''' each month the requirement exceeds 480, rounded to two decimals. Example: a male cessation
    ''' in 2020 needs 519 months, 39 over, giving 80 + 6.5 = 86.5; a female one needs 507, giving
    ''' 84.5. A Sesso other than M or F makes the requirement 0, so after DataFine2011 the result is
    ''' 0.
    ''' </summary>
    Friend Function TrovaPercentualeMassimaRetributivo() As Single
        _PercentualeMassimaRetributivo = 0
        ' Uses the field, not the DataCessazioneLavoro property, so it relies on the calling
        ' setter having just refreshed it; the default table applies because no TipoRichiesta is
        ' passed.
        Dim MesiRequisito As Integer = TrovaMesiRichiestiPensione(_DataCessazioneLavoro, _Sesso)
        Dim PercentualeTotale As Single = 80
        If _DataCessazioneLavoro > DataFine2011 Then
            Dim MesiMaggiorati As Integer = MesiRequisito - 12 * 40
            Dim ConteggioCento As Single = 2 / 12
            PercentualeTotale += Math.Round(ConteggioCento * MesiMaggiorati, 2)
        End If
        Return PercentualeTotale
    End Function
    ''' <summary>
    ''' Returns the contribution months required for a date and a sex. Q110 and the default table
    ''' agree except from 2019 to 2026, where Q110 stays at 514 (M) or 502 (F) while the default
    ''' steps up, e.g. M in 2021 needs 522 by default and 514 under Q110. Any other TipoRichiesta
    ''' uses the default table, a sex other than M or F returns 0, and DataPensione, though ByRef,
    ''' is only read.
    ''' </summary>
    Friend Function TrovaMesiRichiestiPensione(ByRef DataPensione As Date, ByVal Sesso As String, Optional ByRef TipoRichiesta As String = "Q100") As Integer
        If TipoRichiesta = "Q110" Then
            If UCase(Sesso) = "M" Then
                Select Case DataPensione
                    Case Is < DateSerial(2012, 1, 1)
                        TrovaMesiRichiestiPensione = 480
                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        TrovaMesiRichiestiPensione = 505
                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        TrovaMesiRichiestiPensione = 509
                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        TrovaMesiRichiestiPensione = 510
                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        TrovaMesiRichiestiPensione = 514
                    Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                        TrovaMesiRichiestiPensione = 514
                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        TrovaMesiRichiestiPensione = 531
                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        TrovaMesiRichiestiPensione = 533
                    ' Cases are tested in order and ranges are inclusive, so dates in 2030 stop at
                    ' the case above and this one only catches dates from 2031 on.
                    Case Is >= DateSerial(2030, 1, 1)
                        TrovaMesiRichiestiPensione = 535
                End Select
            ElseIf UCase(Sesso) = "F" Then
                Select Case DataPensione
                    Case Is < DateSerial(2012, 1, 1)
                        TrovaMesiRichiestiPensione = 480
                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        TrovaMesiRichiestiPensione = 493
                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        TrovaMesiRichiestiPensione = 497
                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        TrovaMesiRichiestiPensione = 498
                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        TrovaMesiRichiestiPensione = 502
                    Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                        TrovaMesiRichiestiPensione = 502
                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        TrovaMesiRichiestiPensione = 519
                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        TrovaMesiRichiestiPensione = 521
                    Case Is >= DateSerial(2030, 1, 1)
                        TrovaMesiRichiestiPensione = 523
                End Select
            End If
        ElseIf UCase(Sesso) = "M" Then
            ' Default table: after 2019–2020, the requirement rises by 3 months every two years up
            ' to 2027–2028, then by 2.
            Select Case DataPensione
                Case Is < DateSerial(2012, 1, 1)
                    TrovaMesiRichiestiPensione = 480
                Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                    TrovaMesiRichiestiPensione = 505
                Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                    TrovaMesiRichiestiPensione = 509
                Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                    TrovaMesiRichiestiPensione = 510
                Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                    TrovaMesiRichiestiPensione = 514
                Case DateSerial(2019, 1, 1) To DateSerial(2020, 12, 31)
                    TrovaMesiRichiestiPensione = 519
                Case DateSerial(2021, 1, 1) To DateSerial(2022, 12, 31)
                    TrovaMesiRichiestiPensione = 522
                Case DateSerial(2023, 1, 1) To DateSerial(2024, 12, 31)
                    TrovaMesiRichiestiPensione = 525
                Case DateSerial(2025, 1, 1) To DateSerial(2026, 12, 31)
                    TrovaMesiRichiestiPensione = 528
                Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                    TrovaMesiRichiestiPensione = 531
                Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                    TrovaMesiRichiestiPensione = 533
                Case Is >= DateSerial(2030, 1, 1)
                    TrovaMesiRichiestiPensione = 535
            End Select
        ElseIf UCase(Sesso) = "F" Then
            ' Female values are 12 months below the male ones for every period from 2012; before
            ' 2012, both are 480.
            Select Case DataPensione
                Case Is < DateSerial(2012, 1, 1)
                    TrovaMesiRichiestiPensione = 480
                Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                    TrovaMesiRichiestiPensione = 493
                Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                    TrovaMesiRichiestiPensione = 497
                Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                    TrovaMesiRichiestiPensione = 498
                Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                    TrovaMesiRichiestiPensione = 502
                Case DateSerial(2019, 1, 1) To DateSerial(2020, 12, 31)
                    TrovaMesiRichiestiPensione = 507
                Case DateSerial(2021, 1, 1) To DateSerial(2022, 12, 31)
                    TrovaMesiRichiestiPensione = 510
                Case DateSerial(2023, 1, 1) To DateSerial(2024, 12, 31)
                    TrovaMesiRichiestiPensione = 513
                Case DateSerial(2025, 1, 1) To DateSerial(2026, 12, 31)
                    TrovaMesiRichiestiPensione = 516
                Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                    TrovaMesiRichiestiPensione = 519
                Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                    TrovaMesiRichiestiPensione = 521
                Case Is >= DateSerial(2030, 1, 1)
                    TrovaMesiRichiestiPensione = 523
            End Select
        End If
    End Function
End Class
