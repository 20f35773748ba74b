' Works out several eligibility dates for one person (Vecchiaia, Anticipata, Quota100, Dufficio
' and OpzioneDonna) from the birth data in C_Eta, the sex, the work type and the accrued service
' days that C_TabellaDatiUtili reports up to a chosen period end. Setting DataImmissioneEconomica,
' Sesso or FlagTipoLavoro stores the value and then, unless EffettuaRicalcolo is False, reruns
' RicalcolaDatePensione. That routine resets the results to DataErrata, checks the birth and start
' dates and calls the Trova routines one after another. Results are read back through read-only
' properties, and a date still equal to DataErrata was not found. Several routines move
' C_TabellaDatiUtili.DataTerminePeriodo from year-end to year-end to read the years, months and
' days accrued by then, so that setting is left wherever the last routine put it. Where this code
' converts day totals itself, it uses 360-day years and 30-day months.
Imports Pensioni_2021.VbClassiPensione
Public Class ClsDatePensionamento

#Region "Variabili Utilizzate"
	''' <summary>
	''' Both objects are taken from VbAvvioPensione when the instance is created. C_Eta supplies the
	''' birth date and the 62nd and 65th birthday dates. C_TabellaDatiUtili supplies the accrued day
	''' totals and the period-end readings used throughout.
	''' </summary>
	Friend C_Eta As ClsEta = VbAvvioPensione.CAV_Eta
	Friend C_TabellaDatiUtili As CslTabellaDatiUtiliPensione = VbAvvioPensione.CAV_TabellaDatiUtili
	''' <summary>
	''' Read by TrovaDataPensioneVecchiaia, which expects the columns Anno, MesiUomoTotale and
	''' MesiDonnaTotalePub. While the table has no rows, that routine goes straight to its fixed
	''' month ladders.
	''' </summary>
	Friend C_RequisitiPensioneVecchiaia As DataTable = New DataTable
	Friend C_RequisitiPensioneAnticipata As DataTable = New DataTable
	''' <summary>
	''' Sentinel for a date that is unset or could not be found. Each date field starts at it,
	''' RicalcolaDatePensione resets the results to it, and the routines test dates against it with
	''' = or &lt;=.
	''' </summary>
	Friend DataErrata As Date = DataErrataP
	Friend CalcoloEffettuato As Boolean = False
	''' <summary>
	''' Same number that MesiRichiestiPensioneAnticipata_Tabella returns as a literal when it cannot
	''' give a requirement.
	''' </summary>
	Friend ValoreErrato As Integer = -1000
	Friend DatoErrore As String = ""
	Friend _DatoErrore_Routine As String = "Calcola DatePensionamento"

#End Region
#Region "Variabili Private"

	Private _DatoErrore As String = "Calcola DatePensionamento: "

	''' <summary>
	''' Copied from DataErrata when the instance is built. TrovaDataPensioneDufficio and the
	''' DataImmissioneEconomica setter compare with or write this copy rather than DataErrata
	''' itself.
	''' </summary>
	Private _DataErrata As Date = DataErrata
	Private _DataSuccessiva As Date = DataErrata
	Private _Sesso As String = ""
	Private _FlagTipoLavoro As Integer = 1


	Private _DataPensioneVecchiaia As Date = DataErrata '.Sola Anagrafica
	Private _DataPensioneAnticipata As Date = DataErrata
	Private _DataImmissioneEconomica As Date = DataErrata

	Private _DataPensioneQuota100 As Date = DataErrata
	Private _DataPensioneDufficio As Date = DataErrata

	Private _DataEtaOpzioneDonna As Date = DataErrata
	Private _Data35AnniOpzioneDonna As Date = DataErrata
	Private _DataOpzioneDonna As Date = DataErrata

	Private _DataFigurativaInizioPreruolo As Date = DataErrata

	Private _GiorniTotFigurativi_Prima92 As Integer = 0
	Private _GiorniTotFigurativi_92_95 As Integer = 0
	Private _GiorniTotFigurativi_95_97 As Integer = 0
	Private _GiorniTotFigurativi_Dopo97 As Integer = 0
	Private _GiorniTotFigurativi_Preruolo As Integer = 0

	''' <summary>
	''' The optional flag comes before the value, so DataImmissioneEconomica(False) = d stores the
	''' date without a recalculation. This lets several inputs be set and RicalcolaDatePensione run
	''' once at the end.
	''' </summary>
	Public Property DataImmissioneEconomica(Optional ByVal EffettuaRicalcolo As Boolean = True) As Date
		Get
			Return _DataImmissioneEconomica
		End Get
		Set(ByVal value As Date)
			_DataImmissioneEconomica = value
			' The table receives the date only when it is later than DataErrata; an earlier or
			' equal value is passed on as _DataErrata instead.
			If value > DataErrata Then
				C_TabellaDatiUtili(True) = _DataImmissioneEconomica
			Else
				C_TabellaDatiUtili(True) = _DataErrata
			End If
			' CalcoloEffettuato records whether the last recalculation passed its checks and ran
			' without an escaping exception. With the flag False it keeps its previous value.
			If EffettuaRicalcolo Then CalcoloEffettuato = RicalcolaDatePensione()
		End Set
	End Property

	Friend Property Sesso(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
		Get
			Return _Sesso
		End Get
		Set(ByVal value As String)
			_Sesso = value
			If EffettuaRicalcolo Then CalcoloEffettuato = RicalcolaDatePensione()
		End Set
	End Property

	''' <summary>
	''' The stored number picks the age ladder in TrovaDataOpzioneDonna: 1 or 2 selects one ladder,
	''' 3 another, and any other value yields no OpzioneDonna date.
	''' </summary>
	Friend Property FlagTipoLavoro(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
		Get
			Return _FlagTipoLavoro
		End Get
		Set(ByVal value As Integer)
			_FlagTipoLavoro = value
			If EffettuaRicalcolo Then CalcoloEffettuato = RicalcolaDatePensione()
		End Set
	End Property

	Friend ReadOnly Property DataPensioneVecchiaia() As Date
		Get
			Return _DataPensioneVecchiaia
		End Get
	End Property

	Friend ReadOnly Property DataPensioneQuota100() As Date
		Get
			Return _DataPensioneQuota100
		End Get
	End Property
	''' <summary>
	''' Returns the same field as DataPensioneAnticipata, so both names always give the same date.
	''' </summary>
	Friend ReadOnly Property DataPensioneAnzianita() As Date
		Get
			Return _DataPensioneAnticipata
		End Get
	End Property
	Friend ReadOnly Property DataPensioneAnticipata() As Date
		Get
			Return _DataPensioneAnticipata
		End Get
	End Property
	Friend ReadOnly Property DataPensioneDufficio() As Date
		Get
			Return _DataPensioneDufficio
		End Get
	End Property
	Friend ReadOnly Property DataOpzioneDonna() As Date
		Get
			Return _DataOpzioneDonna
		End Get
	End Property

	Friend ReadOnly Property DataEtaOpzioneDonna() As Date
		Get
			Return _DataEtaOpzioneDonna
		End Get
	End Property
	Friend ReadOnly Property Data35AnniOpzioneDonna() As Date
		Get
			Return _Data35AnniOpzioneDonna
		End Get
	End Property

	''' <summary>
	''' Not reset by RicalcolaDatePensione; it reads C_Eta directly on each call.
	''' </summary>
	Friend ReadOnly Property DataCompimento65Anni() As Date
		Get
			Return C_Eta.Data65Anni
		End Get
	End Property

#End Region

#Region "Routine Calcolo Data Pensionamento"

	''' <summary>
	''' Returns False when the birth date is on or before 1 January 1930, when the start date is on
	''' or before 1 January 1950, or when an exception escapes a Trova routine. The Boolean results
	''' of those routines are not checked, so True does not mean every date was found.
	''' </summary>
	Friend Function RicalcolaDatePensione() As Boolean

		' The results are reset first, so a run that fails validation leaves DataErrata rather
		' than dates from a previous run. The inputs _DataImmissioneEconomica, _Sesso and
		' _FlagTipoLavoro are kept.
		_DataPensioneVecchiaia = DataErrata
		_DataPensioneAnticipata = DataErrata
		_DataPensioneQuota100 = DataErrata
		_DataPensioneDufficio = DataErrata
		_DataEtaOpzioneDonna = DataErrata
		_Data35AnniOpzioneDonna = DataErrata
		_DataOpzioneDonna = DataErrata
		' Unlike ControllaDataNascita_Sesso, this test also rejects an unset birth date, because a
		' Date left at Nothing is 1 January 0001 and so falls before 1930.
		If C_Eta.DataNascita <= DateSerial(1930, 1, 1) Then
			DatoErrore = _DatoErrore & "La data di nascita sembra errata -PAN"
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			Return False
		End If

		If _DataImmissioneEconomica <= DateSerial(1950, 1, 1) Then
			DatoErrore = _DatoErrore & "La data di immissione economica sembra errata -PAN"
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			Return False
		End If

		Try

			' Dufficio reads the Anticipata and Vecchiaia dates, so it must run after both. An
			' exception stops the chain, and the later dates keep the DataErrata values set above.
			' The function returns False in that case.
			TrovaDataPensioneQuota100()
			TrovaDataPensioneVecchiaia()
			TrovaDataPensioneAnticipata()
			TrovaDataPensioneDufficio()
			TrovaDataOpzioneDonna()

		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

	''' <summary>
	''' Looks for the first row of C_RequisitiPensioneVecchiaia whose year-end lies beyond the
	''' required age in months; failing that, applies a fixed ladder chosen by sex and, for women,
	''' by sector. Returns False only when ControllaDataNascita_Sesso fails. A woman whose sector
	''' string matches no ladder gets True with the date still at DataErrata.
	''' </summary>
	Private Function TrovaDataPensioneVecchiaia() As Boolean
		_DataPensioneVecchiaia = DataErrata

		If Not ControllaDataNascita_Sesso() Then
			Return False
		End If

		Dim DataNascita_Temp As Date = C_Eta.DataNascita
		Dim TipoSettoreLavoro As String = VbAvvioPensione.FlagSettoreLavoro
		Dim AnnoPensione As Integer = 1900
		Dim Trovato As Boolean = False

		' Rows are visited in table order and the first one that qualifies wins, so row order
		' matters. A row that throws, for example on a missing column or a null cell, is skipped
		' silently.
		For Each Requisiti As DataRow In C_RequisitiPensioneVecchiaia.Rows
			Try
				AnnoPensione = Requisiti("Anno")
				Dim DataPensione As Date = DateSerial(AnnoPensione, 12, 31)

				Dim MesiRichiesti_Uomo As Integer = Requisiti("MesiUomoTotale")
				Dim MesiRichiesti_Donna As Integer = Requisiti("MesiDonnaTotalePub")

				Dim MesiEffettuati As Integer
				' DateDiff by month counts calendar-month boundaries and ignores the day. Born 20
				' July 1955, a row for 2020 gives 785 months to 31 December 2020; with a
				' requirement of 784 the result is birth plus 784 months, 20 November 2020.
				MesiEffettuati = DateDiff(DateInterval.Month, DataNascita_Temp, DataPensione)

				' Sesso is compared as stored here, so only an exact upper-case M or F matches a
				' row, whereas the ladders below apply UCase first.
				If Sesso = "M" And MesiEffettuati > MesiRichiesti_Uomo Then
					_DataPensioneVecchiaia = DateAdd("m", MesiRichiesti_Uomo, DataNascita_Temp)
					Trovato = True
					Exit For
				ElseIf Sesso = "F" And MesiEffettuati > MesiRichiesti_Donna Then
					_DataPensioneVecchiaia = DateAdd("m", MesiRichiesti_Donna, DataNascita_Temp)
					Trovato = True
					Exit For
				End If
			Catch ex As Exception

			End Try
		Next
		If Trovato Then
			Return True
		End If

		' Each rung pairs an age in months with the year-end by which it must be reached, and the
		' first rung met gives birth date plus those months. Born 15 March 1950: 780 months falls
		' on 15 March 2015, after 2011, and 792 and 795 also miss their year-ends. 799 months
		' gives 15 October 2016, within 2018, so that is the date. Births too late for every rung
		' get 824 months.
		If UCase(Sesso) = "M" Then
			If DateAdd("m", 780, DataNascita_Temp) <= DateSerial(2011, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 780, DataNascita_Temp)
			ElseIf DateAdd("m", 792, DataNascita_Temp) <= DateSerial(2012, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 792, DataNascita_Temp)
			ElseIf DateAdd("m", 795, DataNascita_Temp) <= DateSerial(2015, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 795, DataNascita_Temp)
			ElseIf DateAdd("m", 799, DataNascita_Temp) <= DateSerial(2018, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 799, DataNascita_Temp)
			ElseIf DateAdd("m", 804, DataNascita_Temp) <= DateSerial(2020, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 804, DataNascita_Temp)
			ElseIf DateAdd("m", 807, DataNascita_Temp) <= DateSerial(2022, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 807, DataNascita_Temp)
			ElseIf DateAdd("m", 810, DataNascita_Temp) <= DateSerial(2024, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 810, DataNascita_Temp)
			ElseIf DateAdd("m", 813, DataNascita_Temp) <= DateSerial(2026, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 813, DataNascita_Temp)
			ElseIf DateAdd("m", 816, DataNascita_Temp) <= DateSerial(2028, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 816, DataNascita_Temp)
			ElseIf DateAdd("m", 818, DataNascita_Temp) <= DateSerial(2030, 12, 31) Then
				_DataPensioneVecchiaia = DateAdd("m", 818, DataNascita_Temp)
			Else
				_DataPensioneVecchiaia = DateAdd("m", 824, DataNascita_Temp)
			End If
			Return True
		End If

		If UCase(Sesso) = "F" Then

			' The female ladders are chosen by the string VbAvvioPensione.FlagSettoreLavoro, not
			' by FlagTipoLavoro. Pubblico and Scuola share one ladder, while Privato and Autonomo
			' have their own rungs up to 2017; all three use the same rungs from the 2018 year-end
			' on.
			If TipoSettoreLavoro = "Pubblico" Or TipoSettoreLavoro = "Scuola" Then
				If DateAdd("m", 720, DataNascita_Temp) <= DateSerial(2010, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 720, DataNascita_Temp)
				ElseIf DateAdd("m", 732, DataNascita_Temp) <= DateSerial(2011, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 732, DataNascita_Temp)
				ElseIf DateAdd("m", 792, DataNascita_Temp) <= DateSerial(2012, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 792, DataNascita_Temp)
				ElseIf DateAdd("m", 795, DataNascita_Temp) <= DateSerial(2015, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 795, DataNascita_Temp)
				ElseIf DateAdd("m", 799, DataNascita_Temp) <= DateSerial(2018, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 799, DataNascita_Temp)
				ElseIf DateAdd("m", 804, DataNascita_Temp) <= DateSerial(2020, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 804, DataNascita_Temp)
				ElseIf DateAdd("m", 807, DataNascita_Temp) <= DateSerial(2022, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 807, DataNascita_Temp)
				ElseIf DateAdd("m", 810, DataNascita_Temp) <= DateSerial(2024, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 810, DataNascita_Temp)
				ElseIf DateAdd("m", 813, DataNascita_Temp) <= DateSerial(2026, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 813, DataNascita_Temp)
				ElseIf DateAdd("m", 816, DataNascita_Temp) <= DateSerial(2028, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 816, DataNascita_Temp)
				ElseIf DateAdd("m", 818, DataNascita_Temp) <= DateSerial(2030, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 818, DataNascita_Temp)
				Else
					_DataPensioneVecchiaia = DateAdd("m", 824, DataNascita_Temp)
				End If
			End If

			If TipoSettoreLavoro = "Privato" Then
				If DateAdd("m", 720, DataNascita_Temp) <= DateSerial(2010, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 720, DataNascita_Temp)
				ElseIf DateAdd("m", 732, DataNascita_Temp) <= DateSerial(2011, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 732, DataNascita_Temp)
				ElseIf DateAdd("m", 744, DataNascita_Temp) <= DateSerial(2012, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 744, DataNascita_Temp)
				ElseIf DateAdd("m", 747, DataNascita_Temp) <= DateSerial(2013, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 747, DataNascita_Temp)
				ElseIf DateAdd("m", 765, DataNascita_Temp) <= DateSerial(2015, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 765, DataNascita_Temp)
				ElseIf DateAdd("m", 811, DataNascita_Temp) <= DateSerial(2017, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 799, DataNascita_Temp)
				ElseIf DateAdd("m", 799, DataNascita_Temp) <= DateSerial(2018, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 799, DataNascita_Temp)
				ElseIf DateAdd("m", 804, DataNascita_Temp) <= DateSerial(2020, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 804, DataNascita_Temp)
				ElseIf DateAdd("m", 807, DataNascita_Temp) <= DateSerial(2022, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 807, DataNascita_Temp)
				ElseIf DateAdd("m", 810, DataNascita_Temp) <= DateSerial(2024, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 810, DataNascita_Temp)
				ElseIf DateAdd("m", 813, DataNascita_Temp) <= DateSerial(2026, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 813, DataNascita_Temp)
				ElseIf DateAdd("m", 816, DataNascita_Temp) <= DateSerial(2028, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 816, DataNascita_Temp)
				ElseIf DateAdd("m", 818, DataNascita_Temp) <= DateSerial(2030, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 818, DataNascita_Temp)
				Else
					_DataPensioneVecchiaia = DateAdd("m", 824, DataNascita_Temp)
				End If
			End If

			If TipoSettoreLavoro = "Autonomo" Then
				If DateAdd("m", 720, DataNascita_Temp) <= DateSerial(2010, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 720, DataNascita_Temp)
				ElseIf DateAdd("m", 732, DataNascita_Temp) <= DateSerial(2011, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 732, DataNascita_Temp)
				ElseIf DateAdd("m", 762, DataNascita_Temp) <= DateSerial(2012, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 762, DataNascita_Temp)
				ElseIf DateAdd("m", 765, DataNascita_Temp) <= DateSerial(2013, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 765, DataNascita_Temp)
				ElseIf DateAdd("m", 777, DataNascita_Temp) <= DateSerial(2015, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 777, DataNascita_Temp)
				ElseIf DateAdd("m", 793, DataNascita_Temp) <= DateSerial(2017, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 793, DataNascita_Temp)
				ElseIf DateAdd("m", 799, DataNascita_Temp) <= DateSerial(2018, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 799, DataNascita_Temp)
				ElseIf DateAdd("m", 804, DataNascita_Temp) <= DateSerial(2020, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 804, DataNascita_Temp)
				ElseIf DateAdd("m", 807, DataNascita_Temp) <= DateSerial(2022, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 807, DataNascita_Temp)
				ElseIf DateAdd("m", 810, DataNascita_Temp) <= DateSerial(2024, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 810, DataNascita_Temp)
				ElseIf DateAdd("m", 813, DataNascita_Temp) <= DateSerial(2026, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 813, DataNascita_Temp)
				ElseIf DateAdd("m", 816, DataNascita_Temp) <= DateSerial(2028, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 816, DataNascita_Temp)
				ElseIf DateAdd("m", 818, DataNascita_Temp) <= DateSerial(2030, 12, 31) Then
					_DataPensioneVecchiaia = DateAdd("m", 818, DataNascita_Temp)
				Else
					_DataPensioneVecchiaia = DateAdd("m", 824, DataNascita_Temp)

				End If

			End If
		End If
		' Reached after a ladder ran or, for a woman, after no sector string matched, in which
		' case the date is still DataErrata.
		Return True
	End Function

	''' <summary>
	''' Declared without a return type, so it returns an Object holding a Boolean, and the caller
	''' ignores it. It finds when accrued days plus the time still to serve reach 13680. The 62nd
	''' birthday is the earliest date it allows, and computed dates are then held to a window. An
	''' exception is shown through MostraErrore and leaves the date at DataErrata.
	''' </summary>
	Private Function TrovaDataPensioneQuota100()
		Try

			_DataPensioneQuota100 = DataErrata

			Dim IndiceFinale_Q100 As Integer = 0
			' The sum runs from entry 0 up to and including the index that TrovaIndiceFinale gives
			' for the 62nd birthday.
			VbClassiPensione.TrovaIndiceFinale(IndiceFinale_Q100, C_Eta.Data62Anni)

			Dim GiorniTotali As Integer = 0
			Dim GiorniTotali_NettoAbbattimento As Integer = 0

			For Indice As Integer = 0 To IndiceFinale_Q100
				GiorniTotali = GiorniTotali + C_TabellaDatiUtili.GiorniTotaliPensione(Indice)
			Next
			' Entry 1 is then taken back out, so it does not count toward the total. A negative
			' result is logged and treated as zero.
			GiorniTotali = GiorniTotali - C_TabellaDatiUtili.GiorniTotaliPensione(1)
			If GiorniTotali < 0 Then
				GiorniTotali = 0
				DatoErrore = _DatoErrore & "Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo"
				AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			End If

			' 13680 days is 38 years of 360 days. When the total already exceeds it, the 62nd
			' birthday is returned at once, without the window check further down.
			Dim GiorniQ100 As Integer = 13680
			If GiorniQ100 < GiorniTotali Then
				_DataPensioneQuota100 = C_Eta.Data62Anni
				Return True
			End If

			' The shortfall is split by DividiGiorni and added field by field to the start date,
			' not to the 62nd birthday.
			Dim GiorniDifferenza As Integer = GiorniQ100 - GiorniTotali

			Dim Anni As Integer = 0
			Dim Mesi As Integer = 0
			Dim Giorni As Integer = 0


			DividiGiorni(GiorniDifferenza, Anni, Mesi, Giorni, 0)

			Dim _Annotemp As Integer = _DataImmissioneEconomica.Year + Anni

			Dim _MeseTemp As Integer = _DataImmissioneEconomica.Month + Mesi
			Dim _GiornoTemp As Integer = _DataImmissioneEconomica.Day + Giorni

			' Days and months are normalised on 30-day months and 12-month years. Start 20 May
			' 2000 plus 3 years, 8 months and 15 days gives year 2003, month 13, day 35. Day 35
			' becomes day 5 of month 14, and month 14 becomes February 2004, so the result is 5
			' February 2004.
			_MeseTemp = _MeseTemp + (_GiornoTemp \ 30)
			_GiornoTemp = _GiornoTemp Mod 30

			' A day sum that is an exact multiple of 30 would leave day 0, so one month is
			' borrowed back and the day becomes 30. Month 5 with a day sum of 30 first becomes
			' month 6 day 0, then month 5 day 30.
			If _GiornoTemp = 0 Then
				_MeseTemp = _MeseTemp - 1
				_GiornoTemp = 30
			End If

			' Months get the same borrowing: month 24 adds two years and leaves month 0, which
			' then becomes December of the year before.
			_Annotemp = _Annotemp + (_MeseTemp \ 12)
			_MeseTemp = _MeseTemp Mod 12

			If _MeseTemp = 0 Then
				_Annotemp = _Annotemp - 1
				_MeseTemp = 12
			End If

			Dim DataPensione As Date = DateSerial(_Annotemp, _MeseTemp, _GiornoTemp)
			' The result is never earlier than the 62nd birthday.
			If DataPensione > C_Eta.Data62Anni Then
				_DataPensioneQuota100 = DataPensione
			Else
				_DataPensioneQuota100 = C_Eta.Data62Anni
			End If


			' Dates before 2019 are moved to 1 January 2019. DateSerial(2021, 11, 31) rolls over
			' to 1 December 2021, so any later date is replaced by DataErrata.
			If _DataPensioneQuota100 < DateSerial(2019, 1, 1) Then
				_DataPensioneQuota100 = DateSerial(2019, 1, 1)
			ElseIf _DataPensioneQuota100 > DateSerial(2021, 11, 31) Then
				_DataPensioneQuota100 = DataErrata
			End If

		Catch ex As Exception
			MostraErrore(ex, "Trova Data Quota 100", "")
			Return False
		Finally

		End Try
		Return True
	End Function

	''' <summary>
	''' Steps through year-ends from 31 December 2012. At each one it compares the months accrued
	''' (days ignored) with the requirement that MesiRichiestiPensioneAnticipata_Tabella gives for
	''' that year, and it stops at the first year-end with a strict surplus. It returns False,
	''' leaving DataErrata, when the sex is not M or F or the start date equals DataErrata.
	''' </summary>
	Private Function TrovaDataPensioneAnticipata() As Boolean
		Dim MesiUtiliRichiesti As Integer
		Dim _MesiUtili As Integer

		Dim DataRichiesta As Date

		If Not UCase(_Sesso) = "M" And Not UCase(_Sesso) = "F" Then
			Dim MsgTesto As String = "Non è stato specificato il sesso"
			Dim MsgIntervallo As Short = 0
			MsgBar(MsgTesto, MsgIntervallo)
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			Return False
		End If
		If _DataImmissioneEconomica = DataErrata Then
			Dim MsgTesto As String = "Data Inizio Calcolo errata"
			Dim MsgIntervallo As Short = 0
			MsgBar(MsgTesto, MsgIntervallo)
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			Return False
		End If

		' The loop has no other exit, so it ends only once accrual exceeds a requirement. A
		' requirement of -1000 (empty archive table or failed lookup) or 0 (no row for the year)
		' is beaten by any positive accrual in that pass.
		DataRichiesta = DateSerial(2012, 12, 31)

		Do
			MesiUtiliRichiesti = MesiRichiestiPensioneAnticipata_Tabella(DataRichiesta, _Sesso, "Q100")


			' Setting DataTerminePeriodo makes the table report the years and months accrued up to
			' this year-end. After the loop the setting stays on the last year tried.
			C_TabellaDatiUtili.DataTerminePeriodo = DataRichiesta

			_MesiUtili = C_TabellaDatiUtili.AnniPeriodo_FineAnnoPeriodo * 12 + C_TabellaDatiUtili.MesiPeriodo_FineannoPeriodo
			If _MesiUtili > MesiUtiliRichiesti Then
				Dim Differenza As Integer = _MesiUtili - MesiUtiliRichiesti
				' The surplus is taken back from the year-end. With 527 months accrued by 31
				' December 2020 against 519 required, the surplus of 8 gives 30 April 2020,
				' because AddMonths clips the day to the length of the month.
				_DataPensioneAnticipata = DataRichiesta.AddMonths(-Differenza)
				Exit Do
			End If

			DataRichiesta = DataRichiesta.AddYears(1)
		Loop

		Return True
	End Function

	''' <summary>
	''' Needs both the Anticipata and the Vecchiaia dates, so it depends on those routines having
	''' run first in the same recalculation.
	''' </summary>
	Private Function TrovaDataPensioneDufficio() As Boolean

		If _DataPensioneAnticipata = _DataErrata Or DataPensioneVecchiaia = _DataErrata Or C_Eta.DataNascita = _DataErrata Then
			_DataPensioneDufficio = _DataErrata
			Return False
		End If

		' The result is Vecchiaia whenever Anticipata or the 65th birthday is not earlier than it;
		' otherwise it is the later of Anticipata and the 65th birthday. With Anticipata 30 June
		' 2019, 65th birthday 1 March 2020 and Vecchiaia 1 March 2022, the result is 1 March 2020.
		If _DataPensioneAnticipata >= _DataPensioneVecchiaia Or C_Eta.Data65Anni >= _DataPensioneVecchiaia Then
			_DataPensioneDufficio = _DataPensioneVecchiaia
		ElseIf _DataPensioneAnticipata <= C_Eta.Data65Anni Then
			_DataPensioneDufficio = C_Eta.Data65Anni
		Else
			_DataPensioneDufficio = _DataPensioneAnticipata
		End If
		TrovaDataPensioneDufficio = True

	End Function

	''' <summary>
	''' For women only. It first finds the date a minimum age is reached on the ladder chosen by
	''' FlagTipoLavoro, then the date given by TrovaData35AnniOpzioneDonna, and it combines the two
	''' as described below.
	''' </summary>
	Private Function TrovaDataOpzioneDonna() As Boolean

		On Error GoTo L1

		_DataOpzioneDonna = DataErrata
		_Data35AnniOpzioneDonna = DataErrata
		_DataEtaOpzioneDonna = DataErrata

		If Not ControllaDataNascita_Sesso() Then
			Return False
		End If

		If UCase(Sesso) = "M" Then
			Return False
		End If

		Dim DataNascita As Date = C_Eta.DataNascita

		Dim DataTriennioInizio As Date
		Dim DataTriennioFine As Date

		Dim Tipolavoro As Integer = FlagTipoLavoro
		Dim DataTemp As Date = DateSerial(2015, 12, 31)

		' Each rung pairs an age in months with the year-end by which it must be reached. For
		' example, born 10 June 1959: 684 months falls on 10 June 2016, after 2015, while 687
		' months gives 10 September 2016, within 2016, so that is the date. FlagTipoLavoro 3
		' follows the same pattern with 696 to 708 months. Births past the 2020 rung get
		' DataErrata.
		If Tipolavoro = 1 Or Tipolavoro = 2 Then
			'settore pubblico

			If DateAdd("m", 684, DataNascita) <= DateSerial(2015, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 684, DataNascita)
			ElseIf DateAdd("m", 687, DataNascita) <= DateSerial(2016, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 687, DataNascita)
				DataTemp = DateSerial(2016, 12, 31)
			ElseIf DateAdd("m", 691, DataNascita) <= DateSerial(2017, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 691, DataNascita)
				DataTemp = DateSerial(2017, 12, 31)
			ElseIf DateAdd("m", 696, DataNascita) <= DateSerial(2018, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 696, DataNascita)
				DataTemp = DateSerial(2018, 12, 31)
			ElseIf DateAdd("m", 696, DataNascita) <= DateSerial(2019, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 696, DataNascita)
				DataTemp = DateSerial(2018, 12, 31)
			ElseIf DateAdd("m", 696, DataNascita) <= DateSerial(2020, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 696, DataNascita)
				DataTemp = DateSerial(2020, 12, 31)
			Else
				_DataEtaOpzioneDonna = DataErrata
				DataTemp = DataErrata
			End If
		ElseIf Tipolavoro = 3 Then
			'settore privato
			If DateAdd("m", 696, DataNascita) <= DateSerial(2015, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 696, DataNascita)
			ElseIf DateAdd("m", 699, DataNascita) <= DateSerial(2016, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 699, DataNascita)
				DataTemp = DateSerial(2016, 12, 31)
			ElseIf DateAdd("m", 703, DataNascita) <= DateSerial(2017, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 703, DataNascita)
				DataTemp = DateSerial(2017, 12, 31)
			ElseIf DateAdd("m", 708, DataNascita) <= DateSerial(2018, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 708, DataNascita)
				DataTemp = DateSerial(2018, 12, 31)
			ElseIf DateAdd("m", 708, DataNascita) <= DateSerial(2019, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 708, DataNascita)
				DataTemp = DateSerial(2019, 12, 31)
			ElseIf DateAdd("m", 708, DataNascita) <= DateSerial(2020, 12, 31) Then
				_DataEtaOpzioneDonna = DateAdd("m", 708, DataNascita)
				DataTemp = DateSerial(2020, 12, 31)
			Else
				_DataEtaOpzioneDonna = DataErrata
				DataTemp = DateSerial(2100, 12, 31)
			End If
		End If

		DataTriennioFine = DateSerial(2018, 12, 31)
		DataTriennioInizio = DateSerial(2015, 12, 31)

		' The date is DataErrata here when the birth date is past the last rung or FlagTipoLavoro
		' is not 1, 2 or 3; no accrual search is made then.
		If _DataEtaOpzioneDonna <= DataErrata Then
			Return False
		End If

		' This call also moves C_TabellaDatiUtili.DataTerminePeriodo as a side effect.
		TrovaData35AnniOpzioneDonna(_Data35AnniOpzioneDonna)
		' Both branches below keep the later of the age date and the accrual date. In effect, any
		' accrual date before 31 December 2018 qualifies, and a later one returns False with the
		' option date still DataErrata.
		If _Data35AnniOpzioneDonna < DataTriennioInizio Then
			'Prima del 31-dec-2015
			If _Data35AnniOpzioneDonna < _DataEtaOpzioneDonna Then
				_DataOpzioneDonna = _DataEtaOpzioneDonna

			Else
				'Vale la data 35 anni
				_DataOpzioneDonna = _Data35AnniOpzioneDonna
			End If
		Else
			If _Data35AnniOpzioneDonna < DataTriennioFine Then
				'Prima del 31-dec-2018 
				If _Data35AnniOpzioneDonna < _DataEtaOpzioneDonna Then
					_DataOpzioneDonna = _DataEtaOpzioneDonna
				Else
					'Vale la data 35 anni
					_DataOpzioneDonna = _Data35AnniOpzioneDonna

				End If
			Else
				Return False
			End If
		End If


		TrovaDataOpzioneDonna = True
		Exit Function
L1:

		Select Case Err.Number

			Case Else
				ShowError()
		End Select

		' After the error is shown the function returns False.
		Return False

	End Function

	'Opzione Donna con 35 di anzianità

	Private Function TrovaData35AnniOpzioneDonna(ByRef _Data35Anni As Date) As Boolean
		' Works out the date on which accrual reaches 12946 days, counting 360 days to a year, and
		' writes it to _Data35Anni; it returns True whenever it returns. It first walks year-ends
		' forward from 31 December 2015 until the minimum is reached, then steps back and counts
		' forward to the day.
		Dim _DataTemp As Date
		Dim _EtaDonnaMin As Date = DateSerial(2015, 12, 31)
		_DataTemp = DataErrata

		Dim _EtaMinGiorni As Integer = 12946
		Dim GiorniAggiuntoTemp As Integer
		Dim AnniTabella As Integer
		Dim MeseTabella As Integer
		Dim GiornoTabella As Integer
		Dim AnniGiorni As Integer

		' The loop ends only when some year-end shows at least 12946 days accrued; each pass
		' before that moves the period end one year later.
		Do

			GiorniAggiuntoTemp = 0
			AnniTabella = 0
			MeseTabella = 0
			GiornoTabella = 0

			AnniGiorni = 0

			C_TabellaDatiUtili.DataTerminePeriodo = _EtaDonnaMin

			AnniTabella = C_TabellaDatiUtili.AnniPeriodo_FineAnnoPeriodo
			MeseTabella = C_TabellaDatiUtili.MesiPeriodo_FineannoPeriodo
			GiornoTabella = C_TabellaDatiUtili.GiorniPeriodo_FineAnnoPeriodo
			AnniGiorni = AnniTabella * 360 + MeseTabella * 30 + GiornoTabella

			Dim AnniGiorniTemp As Integer
			If _EtaMinGiorni > AnniGiorni Then
				_EtaDonnaMin = DateAdd("yyyy", 1, _EtaDonnaMin)
			Else
				Dim AnniDiff As Integer
				' AnniDiff is the number of whole 360-day years by which the year-end total
				' exceeds the minimum. With accrual of a full year per year, stepping back that
				' many years lands on the year-end where the excess is under one year.
				Dim GiorniDifferenza As Integer = AnniGiorni - _EtaMinGiorni
				AnniDiff = GiorniDifferenza \ 360
				AnniTabella = 0
				MeseTabella = 0
				GiornoTabella = 0
				AnniGiorni = 0
				C_TabellaDatiUtili.DataTerminePeriodo = DateAdd("yyyy", -AnniDiff, _EtaDonnaMin)

				AnniTabella = C_TabellaDatiUtili.AnniPeriodo_FineAnnoPeriodo
				MeseTabella = C_TabellaDatiUtili.MesiPeriodo_FineannoPeriodo
				GiornoTabella = C_TabellaDatiUtili.GiorniPeriodo_FineAnnoPeriodo
				AnniGiorni = AnniTabella * 360 + MeseTabella * 30 + GiornoTabella

				' After stepping back AnniDiff years, 360 minus the excess over the minimum is
				' counted forward from the year-end one year before that stepped-back date. For example,
				' 13000 accrued days against 12946 leaves 306 days, which is 10 months and 6 days.
				AnniGiorniTemp = 360 - (AnniGiorni - _EtaMinGiorni)
				AnniTabella = 0
				MeseTabella = 0
				GiornoTabella = 0
				DividiGiorni(AnniGiorniTemp, AnniTabella, MeseTabella, GiornoTabella, 0)
				CalcDataDaDiffGiorni(DateAdd("Yyyy", -AnniDiff - 1, _EtaDonnaMin), AnniTabella, MeseTabella, GiornoTabella, _DataTemp, False)
				Exit Do
			End If
		Loop
		' _DataTemp holds whatever CalcDataDaDiffGiorni wrote. The table's period end remains at
		' the stepped-back year-end.
		_Data35Anni = _DataTemp
		Return True
	End Function

#End Region

#Region "Routine Private di Appoggio"
	''' <summary>
	''' Sums day totals up to the index for _DataCalcolo, splits the sum with DividiGiorni and
	''' returns both the exact figures and a rounded years and months pair. Before DataFine2011, a
	''' day remainder above 15 rounds up to a month, so 10 years, 11 months and 16 days becomes 11
	''' years and 0 months. From that date on the days are dropped.
	''' </summary>
	Private Function MesiUtiliPensione(ByVal _DataCalcolo As Date, ByRef _AnniUtili As Integer, ByRef _MesiUtili As Integer,
	  ByRef _GiorniUtili As Integer, ByRef _AnniArrot As Integer, ByRef _MesiArrot As Integer, ByRef FlagTipoCalcolo As Integer) As Boolean

		Dim _Giorni As Integer
		Dim GiorniTotali As Integer

		' The loop bound is IndiceFinale as it stands after TrovaIndiceFinale has been called with
		' it and the calculation date.
		Dim IndiceFinale As Integer = 13
		TrovaIndiceFinale(IndiceFinale, _DataCalcolo)
		GiorniTotali = 0
		_GiorniUtili = 0

		For Indice As Integer = 0 To IndiceFinale
			GiorniTotali = GiorniTotali + C_TabellaDatiUtili.GiorniTotaliPensione(Indice)
		Next

		If GiorniTotali < 0 Then
			GiorniTotali = 0
			DatoErrore = _DatoErrore & "Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo"
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
		End If

		DividiGiorni(GiorniTotali, _AnniUtili, _MesiUtili, _GiorniUtili, 0)

		_Giorni = _GiorniUtili

		_AnniArrot = _AnniUtili
		_MesiArrot = _MesiUtili

		If _DataCalcolo < DataFine2011 Then
			If _Giorni > 15 Then
				_MesiArrot = _MesiArrot + 1
			End If
		End If

		' Carrying months into years keeps _MesiArrot between 0 and 11 for non-negative input, and
		' the checks below raise any negative part to zero.
		_AnniArrot = _AnniArrot + (_MesiArrot \ 12)
		_MesiArrot = _MesiArrot Mod 12

		If _AnniArrot < 0 Then
			_AnniArrot = 0
		End If

		If _MesiArrot < 0 Then
			_MesiArrot = 0
		End If

		Return True
	End Function

	''' <summary>
	''' Hard-coded requirement in months by date band, sex and TipoRichiesta: Q110 has its own bands
	''' and every other value takes the Q100 bands. Case clauses are tried in order, so a date in
	''' 2030 matches the 2029–2030 band first and the last band applies only from 2031. A sex other
	''' than M or F matches nothing, and the function returns 0.
	''' </summary>
	Private Function MesiRichiestiPensioneAnticipata(ByRef DataPensione As Date, ByVal Sesso As String, Optional ByRef TipoRichiesta As String = "Q100") As Integer
		Select Case TipoRichiesta
			Case "Q110"
				Select Case UCase(Sesso)
					Case "M"
						Dim DataRif As Date = DataPensione
						Select Case DataRif
							Case Is < DateSerial(2012, 1, 1)
								Return 480
							Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
								Return 505
							Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
								Return 509
							Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
								Return 510
							Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
								Return 514
							Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
								Return 514
							Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
								Return 531
							Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
								Return 533
							Case Is >= DateSerial(2030, 1, 1)
								Return 535
						End Select
					Case "F"
						Dim DataRif As Date = DataPensione
						Select Case DataRif
							Case Is < DateSerial(2012, 1, 1)
								Return 480
							Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
								Return 493
							Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
								Return 497
							Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
								Return 498
							Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
								Return 502
							Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
								Return 502
							Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
								Return 519
							Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
								Return 521
							Case Is >= DateSerial(2030, 1, 1)
								Return 523
						End Select
				End Select

			Case Else
				'Quota 100
				Select Case UCase(Sesso)
					Case "M"
						Dim DataRif As Date = DataPensione
						Select Case DataRif
							Case Is < DateSerial(2012, 1, 1)
								Return 480
							Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
								Return 505
							Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
								Return 509
							Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
								Return 510
							Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
								Return 514
							Case DateSerial(2019, 1, 1) To DateSerial(2020, 12, 31)
								Return 519
							Case DateSerial(2021, 1, 1) To DateSerial(2022, 12, 31)
								Return 522
							Case DateSerial(2023, 1, 1) To DateSerial(2024, 12, 31)
								Return 525
							Case DateSerial(2025, 1, 1) To DateSerial(2026, 12, 31)
								Return 528
							Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
								Return 531
							Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
								Return 533
							Case Is >= DateSerial(2030, 1, 1)
								Return 535
						End Select
					Case "F"
						Dim DataRif As Date = DataPensione
						Select Case DataRif
							Case Is < DateSerial(2012, 1, 1)
								Return 480
							Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
								Return 493
							Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
								Return 497
							Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
								Return 498
							Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
								Return 502
							Case DateSerial(2019, 1, 1) To DateSerial(2020, 12, 31)
								Return 507
							Case DateSerial(2021, 1, 1) To DateSerial(2022, 12, 31)
								Return 510
							Case DateSerial(2023, 1, 1) To DateSerial(2024, 12, 31)
								Return 513
							Case DateSerial(2025, 1, 1) To DateSerial(2026, 12, 31)
								Return 516
							Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
								Return 519
							Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
								Return 521
							Case Is >= DateSerial(2030, 1, 1)
								Return 523
						End Select
				End Select

		End Select

	End Function

	''' <summary>
	''' Table-driven counterpart that reads the RequisitiPensioneAnticipata table in DsArchivi. It
	''' returns the month requirement for the year of DataPensione, or -1000 when the sex is not M
	''' or F, the table is empty or the lookup throws.
	''' </summary>
	Private Function MesiRichiestiPensioneAnticipata_Tabella(ByRef DataPensione As Date, ByVal Sesso As String, Optional ByRef TipoRichiesta As String = "Q100") As Integer

		If Not UCase(Sesso) = "M" And Not UCase(Sesso) = "F" Then
			Dim MsgTesto As String = "Non è stato specificato il sesso -PAN"
			Dim MsgIntervallo As Short = 0
			MsgBar(MsgTesto, MsgIntervallo)
			Return -1000
		End If

		If VbAvvioPensione.DsArchivi.Tables("RequisitiPensioneAnticipata").Rows.Count <= 0 Then
			Dim MsgTesto As String = "Manca archivio date pensione anticipata - PAN"
			Dim MsgIntervallo As Short = 0
			MsgBar(MsgTesto, MsgIntervallo)
			Return -1000
		End If

		' Years outside 2012 to 2040 are clamped, so 2045 reads the 2040 row and 2005 reads the
		' 2012 row.
		Dim AnnoRif As Integer = DataPensione.Year

		If AnnoRif < 2012 Then
			AnnoRif = 2012
		ElseIf AnnoRif > 2040 Then
			AnnoRif = 2040
		End If

		Dim MesiRichiestiAnno As Integer
		Dim AnnoTabella As Integer

		Try
			' The filter compares Anno with the year in quotes, and the last of the returned rows
			' is used. When no row matches, the requirement stays 0.
			Dim StrWhere As String = "Anno= '" & AnnoRif & "'"
			Dim StrOrder As String = "Anno ASC"
			Dim DataR() As DataRow = VbAvvioPensione.DsArchivi.Tables("RequisitiPensioneAnticipata").Select(StrWhere, StrOrder)
			If DataR.Length > 0 Then
				Dim Indice As Integer
				If UCase(Sesso) = "M" Then
					Indice = DataR.Length - 1
					AnnoTabella = DataR(Indice)("Anno")
					MesiRichiestiAnno = DataR(Indice)("MesiUomoTotale_A")
				ElseIf UCase(Sesso) = "F" Then
					Indice = DataR.Length - 1
					AnnoTabella = DataR(Indice)("Anno")
					MesiRichiestiAnno = DataR(Indice)("MesiDonnaTotale_A")
				Else
					MsgBox("Manca il sesso - Impossibile trovare data pensione", vbExclamation, "Attenzione")
					Return 0
				End If
			End If
		Catch ex As Exception
			Return -1000
		End Try

		Return MesiRichiestiAnno

	End Function

	''' <summary>
	''' Shows a message and fails when the birth date is set and on or before 1 January 1930, or
	''' when the sex, ignoring case, is neither M nor F. An unset birth date (1 January 0001) passes
	''' the first test because of the Nothing check.
	''' </summary>
	Private Function ControllaDataNascita_Sesso() As Boolean

		If Not C_Eta.DataNascita = Nothing And C_Eta.DataNascita <= DateSerial(1930, 1, 1) Then
			Dim MsgTesto As String = "La data di nascita sembra errata"
			Dim MsgIntervallo As Short = 0
			MsgBar(MsgTesto, MsgIntervallo)
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			Return False
		End If

		If Not UCase(_Sesso) = "M" And Not UCase(_Sesso) = "F" Then
			Dim MsgTesto As String = "Non è stato specificato il sesso"
			Dim MsgIntervallo As Short = 0
			MsgBar(MsgTesto, MsgIntervallo)
			AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
			Return False
		End If
		Return True
	End Function

	Private Sub EldazaTrovaTipoCalcoloPensione()

		Dim _AnniUtiliTemp As Integer
		Dim _MesiUtiliTemp As Integer
		Dim _GiorniUtiliTemp As Integer
		Dim _AnniArrotTemp As Integer
		Dim _MesiArrotTemp As Integer
		Dim FlagTipoCalcoloTemp As Integer

		Dim _AnniUtili As Integer = 0
		Dim _DataCalcolo As Date

		_DataCalcolo = DataFine95
		Dim _Eldaza_Misto_Pens_anni As Integer = 0
		Dim _Eldaza_Misto_Pens_Mesi As Integer = 0
		Dim _Eldaza_Misto_Pens_Giorni As Integer = 0

		Dim vTemp As Integer
		Dim Sist_sar As String = "Retributivo"
		Dim TotalemesiUtili_sarà As Integer = 12 * 10
		Dim _MesiDaSommare As Integer
		Dim DataUtililimiteTemp As Date = Me.DataImmissioneEconomica
		If DataUtililimiteTemp <= DataFine95 Then
		End If

		' Negative month counts are raised to zero before classification.
		_MesiDaSommare = _Eldaza_Misto_Pens_anni * 12 + _Eldaza_Misto_Pens_Mesi
		If _MesiDaSommare < 0 Then
			_MesiDaSommare = 0
		End If

		' More than 216 months gives Retributivo with 120 months. From 1 to 216 months gives
		' Misto, with the months from DataFine95 to the cessation date in
		' VbAvvioPensione.DatiAnagrafe. Zero gives Contributivo with 0 months.
		If _MesiDaSommare > (18 * 12) Then

			Sist_sar = "Retributivo"
			TotalemesiUtili_sarà = 12 * 10

		ElseIf _MesiDaSommare >= 1 And _MesiDaSommare <= (18 * 12) Then

			Sist_sar = "Misto"
			TotalemesiUtili_sarà = DateDiff("m", DataFine95,
											VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro)

		ElseIf _MesiDaSommare <= 0 Then
			TotalemesiUtili_sarà = 0
			Sist_sar = "Contributivo"
		End If
	End Sub

	''' <summary>
	''' Adds entries 2 to 11 of the day totals to the span from the start date to DataFine95, then
	''' splits the sum with DividiGiorni. The span is converted with 360-day years and 30-day
	''' months, so 3 years, 2 months and 5 days adds 1145 days.
	''' </summary>
	Private Sub EldazaMesiutili_Immissione_Prima95(ByRef _Anni As Integer, ByRef _Mesi As Integer, ByRef _Giorni As Integer)
		Dim _AnniTemp As Integer
		Dim _MesiTemp As Integer
		Dim _GiorniTemp As Integer


		Dim TotGiorni_Immissione_Fine_1995 As Integer = 0

		For vi As Integer = 2 To 11
			TotGiorni_Immissione_Fine_1995 = TotGiorni_Immissione_Fine_1995 + C_TabellaDatiUtili.GiorniTotaliPensione(vi)
		Next

		CalcDiffDate(Me.DataImmissioneEconomica, DataFine95,
								 _AnniTemp, _MesiTemp, _GiorniTemp, False)

		TotGiorni_Immissione_Fine_1995 = TotGiorni_Immissione_Fine_1995 + (_AnniTemp * 360) + (_MesiTemp * 30) + _GiorniTemp

		DividiGiorni(TotGiorni_Immissione_Fine_1995, _Anni, _Mesi, _Giorni, 0)
	End Sub

	''' <summary>
	''' Converts the span from DataFine95 to the start date into days the same way, then subtracts
	''' it from the sum of entries 2 to 11.
	''' </summary>
	Private Sub EldazaMesiutili_Immissione_Dopo95(ByRef _Anni As Integer, ByRef _Mesi As Integer, ByRef _Giorni As Integer)

		Dim TotGiorni_Immissione_Post_1995 As Integer = 0
		Dim AnniTemp As Integer
		Dim MesiTemp, GiorniTemp As Integer
		Dim FineIntervallo95 As Integer
		Dim TotGiorni_Immissione_Prima_1995 As Integer

		CalcDiffDate(DataFine95, Me.DataImmissioneEconomica, AnniTemp, MesiTemp, GiorniTemp, False)
		FineIntervallo95 = (AnniTemp * 360) + (MesiTemp * 30) + GiorniTemp

		For i As Integer = 2 To 11
			TotGiorni_Immissione_Post_1995 = TotGiorni_Immissione_Post_1995 + C_TabellaDatiUtili.GiorniTotaliPensione(i)
		Next

		' A negative difference gives zero years, months and days instead of a negative split.
		TotGiorni_Immissione_Prima_1995 = TotGiorni_Immissione_Post_1995 - FineIntervallo95
		If TotGiorni_Immissione_Prima_1995 >= 0 Then
			DividiGiorni(TotGiorni_Immissione_Prima_1995, _Anni, _Mesi, _Giorni, 0)
		Else
			_Anni = 0
			_Mesi = 0
			_Giorni = 0
		End If


	End Sub

#End Region


End Class
