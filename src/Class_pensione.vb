''' <summary>
''' Reads pay amounts for a date and computes ages, an old-age pension date and a disability pension
''' check from registry and dataset data held in VbAvvioPensione. In ClsImportiStipendi the caller
''' sets DataCorrente, then calls TrovaImporti, which fills six amount fields from VBLeggeImporti
''' using one code taken from DatiAnagrafe(True). In ClsPensione, CalcolaEta needs _DataNascita and
''' _DataCalcoloPensione set first; it calls DiffDate and stores ages as day counts on a 360-day
''' year and 30-day month basis, which the Eta functions split back into years and months.
''' TrovaDataPensioneVecchiaia picks a pension date from birth date and sex.
''' </summary>
Public Class ClsImportiStipendi

    Friend Stipendio, ElementoPerequativo, Vacanza, Aumento, Contingenza As Decimal
    Friend Funzione, CompensoAggiuntivo As Decimal

    Dim _DataCorrente As Date
    Dim _Mansione As Integer
    Friend Property DataCorrente() As Date
        Get
            DataCorrente = _DataCorrente
        End Get
        Set(ByVal Value As Date)
            _DataCorrente = Value
        End Set
    End Property
    Friend Property Mansione() As Integer
        Get
            Mansione = _Mansione
        End Get
        Set(ByVal Value As Integer)
            _Mansione = Value
        End Set
    End Property

    ''' <summary>
    ''' Seeds every amount field below, so an amount that TrovaImporti has not yet read, or did not
    ''' reach, still holds this marker.
    ''' </summary>
    Private Datoerrato As Integer = ValoreErratoP
    Friend ImportoStip As Decimal = Datoerrato, ImportoAumentiStip As Decimal = Datoerrato
    Friend ImportoCont As Decimal = Datoerrato

    Friend ImportoFunzione As Decimal = Datoerrato, ImportoAumentiFunz As Decimal = Datoerrato
    Friend ImportoFisso As Decimal = Datoerrato

    Friend Sub TrovaImporti()
        ' The same PL code is used for all six reads. The reads run in order; an exception stops
        ' the rest, leaving them at the marker, and is shown through MostraErrore rather than
        ' passed on.
        Dim PL As Integer = VbAvvioPensione.DatiAnagrafe(True)

        Try
            ImportoStip = VBLeggeImporti.ImpStipendi(0, PL, _DataCorrente)
            ImportoAumentiStip = VBLeggeImporti.ImpAumentiStip(DataCorrente, PL, 0, 1)
            ImportoCont = VBLeggeImporti.ImpContingenza(PL, DataCorrente, 0)
            ImportoFunzione = VBLeggeImporti.ImpFunzione(0, PL, _DataCorrente)
            ImportoAumentiFunz = VBLeggeImporti.ImpAumentiFunz(DataCorrente, PL, 0)

            ImportoFisso = VBLeggeImporti.ImportiFissi(PL, DataCorrente)
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "TrovaImporti", "")
        End Try
    End Sub
End Class


Public Class ClsPensione

    ''' <summary>
    ''' Running totals and averages are kept as public fields, all starting at zero.
    ''' </summary>
    Friend MontanteContributiviFigurativo95 As Integer = 0, Giornifigurativi9395 As Integer = 0, ContribuzioneMediaFigurativa95 As Decimal = 0
    Friend GiorniServizioFine92 As Integer = 0, AliquotaMedia92 As Integer = 0
    Friend GiorniTotaliFigurativi As Integer = 0
    Friend AliquotaMediaFinale As Single = 0
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Error marker copied into the two age holders below until CalcolaEta replaces them.
    ''' </summary>
    Friend DatoErrato As Integer = ValoreErratoP

    Private _DataNascita As Date = DataErrata
    Private _DataPensioneVecchiaia As Date = DataErrata
    Private _DataFineServizio As Date = DataErrata
    Private _DataCalcoloPensione As Date = DataErrata
    ''' <summary>
    ''' Held as Object, so the \ and Mod in the Eta functions are resolved at run time on whatever
    ''' CalcolaEta stored.
    ''' </summary>
    Private _EtaGiorniFineAnno As Object = DatoErrato
    Private _EtaGiorniPensione As Object = DatoErrato

    ''' <summary>
    ''' Sentinel for dates not yet set. CalcolaEta and TrovaDataPensioneVecchiaia both test for it.
    ''' </summary>
    Private Const DataErrata As Date = #1-1-1800#

    ''' <summary>
    ''' Contribution time comes from the first row of DatiCalcolati as AnniPensione * 12 +
    ''' Mesipensione months. When this is under five whole years, the function writes a message into
    ''' TipoPensione of the first Pensione row and returns False. Otherwise it returns True.
    ''' </summary>
    Public Function CalcolaPensioneInabilitaTotale(DataPensione As Date) As Boolean
        'Anzianità Anagrafica Anni
        Dim Kk As Integer = VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione

        'Anzianità Contributiva
        Dim AnniContributivi As Integer = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)("AnniPensione") * 12 +
                                          VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)("Mesipensione")

        ' Integer division drops spare months. For example, 4 years 11 months is 59 months, giving
        ' 4, which fails the five-year minimum.
        Dim ContributiInvalidita As Integer = AnniContributivi \ 12
        If ContributiInvalidita < 5 Then
            VbAvvioPensione.DsPensione.Pensione.Rows(0)("TipoPensione") = "Anni utili alla pensione inferiori al minimo"
            Return False
        End If

        Dim AnniRichiestiTotali As Integer = 60
        Dim AnniAttivita As Integer = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)("AnniPensione95")

        Dim AnniAttivitaValutati As Integer = 0
        Dim MesiAttivitaValutati As Integer = 0

        ' With AnniPensione95 at 18 or more, contribution years are topped up by the years still
        ' missing to age 60. For example, age 50 with 20 years gives 60 - 50 + 20 = 30. The total
        ' is capped at 40.
        Select Case AnniAttivita
            Case Is >= 18
                If VbAvvioPensione.DatiAnagrafe.Sesso = "F" Then     'Calcolo come le donne con 60 anni raggiunti 4 sett in meno
                    ContributiInvalidita = AnniRichiestiTotali - VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione + ContributiInvalidita
                Else
                    ContributiInvalidita = AnniRichiestiTotali - VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione + ContributiInvalidita
                End If

                If ContributiInvalidita > 40 Then ContributiInvalidita = 40

                AnniAttivitaValutati = ContributiInvalidita
                MesiAttivitaValutati = 0
            Case Is < 18
                Dim MesiPensione As Integer
                If VbAvvioPensione.DatiAnagrafe.Sesso = "F" Then     'Calcolo come le donne con 60 anni raggiunti 4 sett in meno
                    MesiPensione = VbAvvioPensione.DatiAnagrafe.EtaMesiDataPensione
                Else
                    MesiPensione = VbAvvioPensione.DatiAnagrafe.EtaMesiDataPensione
                End If

                Dim Importo As Decimal
                Dim ImportoFinale As Decimal = 0
                Dim DataRiferimento As Date

                ' Averages pay with the "I" mode over 60 from the cessation date. DataRiferimento
                ' and ImportoFinale are passed in for the call to use.
                Importo = VBCalcoliPensione.ImpStipendioMedio(VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro,
                                                              "I", 60, DataRiferimento, ImportoFinale, 0)
                ' Amounts whose cessation date is before DataCambioLireEuro are multiplied by
                ' 1936.27.
                If VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro < DataCambioLireEuro Then Importo = CType(Importo * 1936.27, Decimal)
                ImportoFinale = 0
                ' Takes 33% of the average times whole years of age. For example, 1000 with 750
                ' months of age gives 1000 * 0.33 * 62 = 20460.
                Dim PensioneMax As Decimal = CType(Importo * 0.33 * (MesiPensione \ 12), Decimal)
        End Select

        AnniContributivi = ContributiInvalidita * 12

        Return True
    End Function
    Friend Function EtaAnniFineAnno() As Integer   '  Recupera le differenze tra le date calcolate
        ' This treats a year as 360 days. _EtaGiorniFineAnno holds the age as 360-day years, 30-day
        ' months and days, and stays -2000 until CalcolaEta has run; -2000 \ 360 gives -5.
        Return _EtaGiorniFineAnno \ 360
    End Function
    Friend Function EtaMesiFineAnno() As Integer   '  Recupera le differenze tra le date calcolate
        ' Days left after whole 360-day years are split into 30-day months. For example, 12345
        ' days leaves 105, returned as 3.
        Return (_EtaGiorniFineAnno Mod 360) \ 30
    End Function
    Friend Function EtaAnniPensione() As Integer
        Return _EtaGiorniPensione \ 360
    End Function
    Friend Function EtaMesipensione() As Integer
        ' The days left after whole 360-day years are divided into 30-day months. For example,
        ' 5460 days gives 60 left over, returned as 2.
        Return (_EtaGiorniPensione Mod 360) \ 30
    End Function
    ''' <summary>
    ''' A date on or before 1 Jan 1900 is stored as Nothing. It then fails the 1900 test in
    ''' CalcolaEta and the Nothing test in TrovaDataPensioneVecchiaia.
    ''' </summary>
    Friend Property DataNascita() As Date
        Get
            DataNascita = _DataNascita
        End Get
        Set(ByVal V As Date)
            If V > DateSerial(1900, 1, 1) Then
                _DataNascita = V
            Else
                _DataNascita = Nothing
            End If
        End Set
    End Property
    Friend Function DataPensioneVecchiaia() As Date
        Return _DataPensioneVecchiaia
    End Function


    ''' <summary>
    ''' Returns the same stored date as DataPensioneVecchiaia.
    ''' </summary>
    Friend Function DataPensioneUfficio() As Date
        Return _DataPensioneVecchiaia
    End Function

    ''' <summary>
    ''' Each of the three guards only shows a bar message and leaves both stored ages as they were.
    ''' Otherwise the age at 31 December of the calculation year and the age at the calculation date
    ''' are each stored as years * 360 + months * 30 + days. For example, 65 years 2 months 10 days
    ''' becomes 23470.
    ''' </summary>
    Private Sub CalcolaEta()
        Dim AnniToMonth As Date
        Dim Anni As Integer = 0
        If _DataNascita < DateSerial(1900, 1, 1) Then
            VBGenerali.MsgBar("La data di nascita sembra errata - Impossibile calcolare l'età", 0)

        ElseIf _DataCalcoloPensione = DataErrata Then
            VBGenerali.MsgBar("La data di pensione sembra errata - Impossibile calcolare l'età", 0)

        ElseIf _DataCalcoloPensione < DataNascita Then
            VBGenerali.MsgBar("La data di nascita è successiva a quella di pensione - Età non calcolata", 0)
        Else
            'Data fine anno calcolo pensione
            AnniToMonth = _DataCalcoloPensione

            'Per la valutazione dei contributi salariali
            'Tramite funzione DiffDate vengono passate in Anni mesi e giorni la differenza tra:
            '   - Data di nascita e data fine anno
            '   - Data di nascita e data di pensione

            Dim DataFineAnno As Date = DateSerial(_DataCalcoloPensione.Year, 12, 31)
            Dim AnniCalc, MesiCalc, GiorniCalc As Integer
            ' The day before is passed because DiffDate adds one day to a later end date, so the
            ' span runs up to 31 December itself.
            Call DiffDate(DataNascita, DataFineAnno.AddDays(-1), AnniCalc, MesiCalc, GiorniCalc)
            _EtaGiorniFineAnno = AnniCalc * 360 + MesiCalc * 30 + GiorniCalc
            Call DiffDate(DataNascita, AnniToMonth.AddDays(-1), AnniCalc, MesiCalc, GiorniCalc)
            ' Same encoding, measured up to the calculation date through the same one-day offset.
            _EtaGiorniPensione = AnniCalc * 360 + MesiCalc * 30 + GiorniCalc
        End If
    End Sub
    ''' <summary>
    ''' All checks and month offsets work from the _DataNascita field. The first failed check shows
    ''' a message and returns False.
    ''' </summary>
    Private Function TrovaDataPensioneVecchiaia(ByVal DataNascita As Date, ByVal Sesso As String, ByVal Tipolavoro As Integer) As Boolean
        On Error GoTo L0
        If _DataNascita = DataErrata OrElse _DataNascita = Nothing Then
            VBGenerali.MsgBar("La data di nascita sembra errata", 0)
            Return False
        End If
        If _DataNascita <> Nothing And _DataNascita <= DateSerial(1930, 1, 1) Then
            VBGenerali.MsgBar("La data di nascita sembra errata", 0)
            Return False
        End If
        If UCase(Sesso) <> "M" And UCase(Sesso) <> "F" Then
            VBGenerali.MsgBar("Non è stato specificato il sesso", 0)
            Return False
        End If
        If UCase(Sesso) = "M" Then
            ' Tries longer month offsets in turn and keeps the first whose date falls on or before
            ' that tier's cutoff. For example, for a birth on 15 Mar 1955, once the 780-month test
            ' fails, 792, 795, 799 and 803 months give 15 Mar 2021, 15 Jun 2021, 15 Oct 2021 and
            ' 15 Feb 2022, all past their cutoffs. Then 806 months gives 15 May 2022, within 31
            ' Dec 2022, so that date is kept.
            If DateAdd("m", 780, _DataNascita) <= DataFine2011 Then
                _DataPensioneVecchiaia = DateAdd("m", 780, _DataNascita)
            ElseIf DateAdd("m", 792, _DataNascita) <= #12/31/2012# Then
                _DataPensioneVecchiaia = DateAdd("m", 792, _DataNascita)
            ElseIf DateAdd("m", 795, _DataNascita) <= #12/31/2015# Then
                _DataPensioneVecchiaia = DateAdd("m", 795, _DataNascita)
            ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                _DataPensioneVecchiaia = DateAdd("m", 799, _DataNascita)
            ElseIf DateAdd("m", 803, _DataNascita) <= #12/31/2020# Then
                _DataPensioneVecchiaia = DateAdd("m", 803, _DataNascita)
            ElseIf DateAdd("m", 806, _DataNascita) <= #12/31/2022# Then
                _DataPensioneVecchiaia = DateAdd("m", 806, _DataNascita)
            ElseIf DateAdd("m", 809, _DataNascita) <= #12/31/2024# Then
                _DataPensioneVecchiaia = DateAdd("m", 809, _DataNascita)
            ElseIf DateAdd("m", 812, _DataNascita) <= #12/31/2026# Then
                _DataPensioneVecchiaia = DateAdd("m", 812, _DataNascita)
            ElseIf DateAdd("m", 815, _DataNascita) <= #12/31/2028# Then
                _DataPensioneVecchiaia = DateAdd("m", 815, _DataNascita)
            ElseIf DateAdd("m", 817, _DataNascita) <= #12/31/2030# Then
                _DataPensioneVecchiaia = DateAdd("m", 817, _DataNascita)
            Else
                _DataPensioneVecchiaia = DateAdd("m", 823, _DataNascita) 'Incerto
            End If
        ElseIf UCase(Sesso) = "F" Then
            ' Same ladder for women, with two extra starting tiers at 720 and 732 months.
            If DateAdd("m", 720, _DataNascita) <= DataFine2010 Then
                _DataPensioneVecchiaia = DateAdd("m", 720, _DataNascita)
            ElseIf DateAdd("m", 732, _DataNascita) <= DataFine2011 Then
                _DataPensioneVecchiaia = DateAdd("m", 732, _DataNascita)
            ElseIf DateAdd("m", 792, _DataNascita) <= #12/31/2012# Then
                _DataPensioneVecchiaia = DateAdd("m", 792, _DataNascita)
            ElseIf DateAdd("m", 795, _DataNascita) <= #12/31/2015# Then
                _DataPensioneVecchiaia = DateAdd("m", 795, _DataNascita)
            ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                _DataPensioneVecchiaia = DateAdd("m", 799, _DataNascita)
            ElseIf DateAdd("m", 803, _DataNascita) <= #12/31/2020# Then
                _DataPensioneVecchiaia = DateAdd("m", 803, _DataNascita)
            ElseIf DateAdd("m", 806, _DataNascita) <= #12/31/2022# Then
                _DataPensioneVecchiaia = DateAdd("m", 806, _DataNascita)
            ElseIf DateAdd("m", 809, _DataNascita) <= #12/31/2024# Then
                _DataPensioneVecchiaia = DateAdd("m", 809, _DataNascita)
            ElseIf DateAdd("m", 812, _DataNascita) <= #12/31/2026# Then
                _DataPensioneVecchiaia = DateAdd("m", 812, _DataNascita)
            ElseIf DateAdd("m", 815, _DataNascita) <= #12/31/2028# Then
                _DataPensioneVecchiaia = DateAdd("m", 815, _DataNascita)
            ElseIf DateAdd("m", 817, _DataNascita) <= #12/31/2030# Then
                _DataPensioneVecchiaia = DateAdd("m", 817, _DataNascita)
            Else
                _DataPensioneVecchiaia = DateAdd("m", 823, _DataNascita) 'Incerto
            End If
        End If

        Return True
' Any run-time error above jumps here, shows the error and returns False, leaving
' _DataPensioneVecchiaia as it was.
L0:
        Select Case Err().Number
        End Select
        VBGenerali.ShowError()
        Return False
    End Function
    ''' <summary>
    ''' Returns the span through the ByRef outputs. The second Select decides the order: the earlier
    ''' date becomes DInizio, the later date plus one day becomes DFine, and Sgn is negative when
    ''' DataFine is the earlier one. Equal dates give 0 years, 0 months and 1 day.
    ''' </summary>
    Private Function DiffDate(ByVal DataInizio As Date, ByVal DataFine As Date,
                              ByRef Anno As Integer, ByRef Mese As Integer, ByRef Giorno As Integer) As Boolean
        '  Recupera le differenze tra le date calcolate

        On Error GoTo L0
        Dim Dd, DInizio, DFine As Date
        Dim Sgn As Integer
        Dim Confronto As String

        Anno = 0
        Mese = 0
        Giorno = 0

        Select Case DataInizio
            Case Is < DataFine
                DInizio = DataFine
                DFine = DataInizio
                Sgn = -1
                Confronto = "is earlier than"

            Case Is > DataFine
                DInizio = DataInizio
                DFine = DataFine
                Sgn = +1
            Case Else
                Giorno = 1
                Return True
        End Select

        Select Case DataFine
            Case Is < DataInizio
                DInizio = DataFine
                DFine = DataInizio.AddDays(1)
                Sgn = -1

            Case Is > DataInizio
                DInizio = DataInizio
                DFine = DataFine.AddDays(1)            'La censura viene calcolata al giorno successivo di chiusura
                Sgn = +1                               'Il successivo del 30/60 o al 15/1 viene considerato altro giorno
            Case Else
                Giorno = 1
                Return True
        End Select

        Dim AnniDiff, Mesi As Integer
        Dim GD, MD, AD, GF, MF, AF As Integer

        GD = DInizio.Day
        MD = DInizio.Month
        AD = DInizio.Year
        GF = DFine.Day
        MF = DFine.Month
        AF = DFine.Year

        ' A date with a year below 10 is rejected with a message, and the outputs stay at zero.
        If GD = 0 Or MD = 0 Or AD < 10 Or GF = 0 Or MF = 0 Or AF < 10 Then
            VBGenerali.MsgBar("Errore nelle date", 0)
            Return False
        End If

        ' DateDiff counts month boundaries crossed, so Mesi can be one too many when the start day
        ' is later in the month than the end day.
        AnniDiff = DateDiff(DateInterval.Year, DInizio, DFine)
        Mesi = DateDiff(DateInterval.Month, DInizio, DFine)
        Dd = DateSerial(AD, MD + Mesi, GD)
        ' Steps back until the anniversary is not past DFine. For example, 20 Jan 2000 to 10 Mar
        ' 2000 first gives Dd of 20 Mar and Mesi of 2. It steps back to 20 Feb with Mesi 1, and
        ' the leftover is 19 days.
        Do While Dd > DFine
            Dd = Dd.AddMonths(-1)
            Mesi = Mesi - 1
        Loop

        ' An exact month anniversary returns whole years and months with zero days.
        If Dd = DFine Then
            Anno = Mesi \ 12
            Mese = Mesi Mod 12
            Anno = Anno * Sgn
            Mese = Mese * Sgn
            Giorno = 0

            Return True
        End If

        ' Leftover days run from the last anniversary to DFine. For example, 10 Mar 1960 to 31 Dec
        ' 2025 gives 789 months and Dd of 10 Dec 2025, hence 21 days, later split into 65 years 9
        ' months.
        Giorno = DateDiff("d", Dd, DFine)
        If Mesi >= 12 Then
            Anno = Anno + Mesi \ 12
            Mesi = Mesi Mod 12
        Else
            Anno = 0
        End If

        Anno = Anno * Sgn
        Mese = Mesi * Sgn
        Giorno = Giorno * Sgn
        Return True


' Reached on any run-time error. It shows both messages and returns the function's own result
' variable, which no path assigns, so the result is False.
L0:
        VBGenerali.MsgBar("Calcola periodi tra due date", 1)
        VBGenerali.ShowError()
        Return DiffDate

    End Function
End Class
