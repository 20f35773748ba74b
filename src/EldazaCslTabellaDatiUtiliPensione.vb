' Keeps a table of sixteen service rows together with role, period and end-of-year dates, and
' derives from them day totals for pension, period, pension with cumulation and severance. The
' date setters and the Anni, Mesi, Giorni and validity setters call Ricalcola unless passed False.
' Ricalcola reruns the role length, the period totals, the figurative pre-role start date, the
' severance sum and the pension totals in that order. The last row summed depends on the date band
' of the relevant end date, found by TrovaIndiceFinale. Each total is also passed to DividiGiorni
' together with its Anni, Mesi and Giorni fields.
Partial Module VbClassiPensione
    Public Class EldazaCslTabellaDatiUtiliPensione

        ''' <summary>
        ''' Rows indexed 0 to 15, taken from EnumTipoReddito and from the literal 2 to 9 loops. An
        ''' index outside 0 to 15 throws IndexOutOfRangeException in every indexed property.
        ''' </summary>
        Private C_Valori(15) As ClsValoriTabellaDatiUtiliPensione
        Friend CalcoloEffettuato As Boolean = False
        Friend ValoreErrato As Integer = -1000
        Friend DataErrata As Date = DataErrataP
        Friend DatoErrore As String = ""
        Private _DatoErrore As String = "Dati Utili Pensione: "
        Private _DatoErrore_Routine As String = "Calcola Dati Utili Pensione"

        Private _TipoServizi As String
        Private _Spiega As String = ""
        Private _GiorniTotRuolo As Integer = 0
        Private _GiorniTotPeriodo As Integer = 0
        Private _GiorniTotPensionePrimaDelRuolo As Integer = 0
        Private _GiorniTotPensioneSenzaRuolo As Integer = 0
        Private _GiorniTotaliBuonuscita As Integer = 0

        Private _GiorniTotaliPensione_DataPensione As Integer = 0
        Private _GiorniTotaliPensioneConCumulo_DataPensione As Integer = 0
        Private _GiorniTotaliPensione_FineAnno As Integer = 0
        Private _DataFigurativaInizioPreruolo As Date = DataErrata
        Private _DataInizioruolo As Date = DataErrata
        Private _DataTermineRuolo As Date = DataErrata
        Private _DataTerminePeriodo As Date = DataErrata
        Private _DataFineAnno As Date = DataErrata

        Friend AnniPensione_DataPensione As Integer
        Friend MesiPensione_DataPensione As Integer
        Friend GiorniPensione_DataPensione As Integer

        Friend AnniPensioneConCumulo_DataPensione As Integer
        Friend MesiPensioneConCumulo_DataPensione As Integer
        Friend GiorniPensioneConCumulo_DataPensione As Integer

        Friend AnniPensione_FineAnnoPensione As Integer
        Friend MesiPensione_FineAnnoPensione As Integer
        Friend GiorniPensione_FineAnnoPensione As Integer

        Friend AnniPeriodo_DataPeriodo As Integer
        Friend MesiPeriodo_DataPeriodo As Integer
        Friend GiorniPeriodo_DataPeriodo As Integer

        Friend AnniPeriodo_FineAnnoPeriodo As Integer
        Friend MesiPeriodo_FineannoPeriodo As Integer
        Friend GiorniPeriodo_FineAnnoPeriodo As Integer


        Friend AnniBuonuscita As Integer
        Friend MesiBuonuscita As Integer
        Friend GiorniBuonuscita As Integer
        Friend MesiDa92 As Integer = 0



        ''' <summary>
        ''' Creates every row up front so the indexed properties never meet Nothing. Rows 7 and 10
        ''' to 15 start out excluded from severance, and ValidoBuonuscita(Indice) can change that
        ''' later.
        ''' </summary>
        Public Sub New()
            For Valore As Integer = 0 To 15
                C_Valori(Valore) = New ClsValoriTabellaDatiUtiliPensione
                C_Valori(Valore).Indice = Valore

                Select Case Valore
                    Case 7, 10 To 15
                        C_Valori(Valore).ValidoBuonuscita = False
                End Select
            Next

        End Sub

        ''' <summary>
        ''' The role row and the period figures are refreshed even when CkRicalcola is False, since
        ''' both depend on this date. The figurative date, severance and pension totals wait for
        ''' Ricalcola.
        ''' </summary>
        Public Property DataInizioruolo(Optional ByVal CkRicalcola As Boolean = True) As Date
            Get
                Return _DataInizioruolo
            End Get
            Set(value As Date)
                _DataInizioruolo = value
                CalcolaRuolo()
                CalcolaMesiDataPeriodo()

                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        Public Property DataTermineRuolo(Optional ByVal CkRicalcola As Boolean = True) As Date
            Get
                Return _DataTermineRuolo
            End Get
            Set(value As Date)
                _DataTermineRuolo = value
                ' Runs before CalcolaRuolo so that _DataFineAnno matches the new end date when
                ' CalcoloMesiDataPensione later measures the stretch to 31 December.
                TrovaDataFineAnno()
                CalcolaRuolo()

                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only the period figures are refreshed here; the role row depends on the role dates alone
        ''' and is left as it is.
        ''' </summary>
        Public Property DataTerminePeriodo(Optional ByVal CkRicalcola As Boolean = True) As Date
            Get
                Return _DataTerminePeriodo
            End Get
            Set(value As Date)
                _DataTerminePeriodo = value
                CalcolaMesiDataPeriodo()
                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        Friend Property Anni(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
            Get
                Return C_Valori(Indice).Anni
            End Get
            Set(value As Integer)
                C_Valori(Indice).Anni = value
                ' Row 15 is mirrored into row 0, which is the row read by the period, figurative
                ' and cumulation sums. A write to row 0 itself is not copied back to row 15.
                If Indice = EnumTipoReddito.Figurativo_CorrNonRicongiunta Then
                    C_Valori(EnumTipoReddito.Pre_ruolo).Anni = value
                End If
                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        Friend Property Mesi(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
            Get
                Return C_Valori(Indice).Mesi
            End Get
            Set(value As Integer)
                C_Valori(Indice).Mesi = value
                If Indice = EnumTipoReddito.Figurativo_CorrNonRicongiunta Then
                    C_Valori(EnumTipoReddito.Pre_ruolo).Mesi = value
                End If
                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        Friend Property Giorni(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
            Get
                Return C_Valori(Indice).Giorni
            End Get
            Set(value As Integer)
                C_Valori(Indice).Giorni = value
                If Indice = EnumTipoReddito.Figurativo_CorrNonRicongiunta Then
                    C_Valori(EnumTipoReddito.Pre_ruolo).Giorni = value
                End If
                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        Friend Property ValidoPensione(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
            Get
                Return C_Valori(Indice).ValidoPensione
            End Get
            Set(value As Integer)
                C_Valori(Indice).ValidoPensione = value
                If Indice = EnumTipoReddito.Figurativo_CorrNonRicongiunta Then
                    C_Valori(EnumTipoReddito.Pre_ruolo).ValidoPensione = value
                End If
                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other row setters, this flag is not mirrored from row 15 into row 0.
        ''' </summary>
        Friend Property ValidoBuonuscita(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
            Get
                Return C_Valori(Indice).ValidoBuonuscita
            End Get
            Set(value As Integer)
                C_Valori(Indice).ValidoBuonuscita = value
                If CkRicalcola = True Then
                    Ricalcola()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Setting the service type triggers no recalculation.
        ''' </summary>
        Friend Property TipoServizi(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As String
            Get
                Return C_Valori(Indice).TipoServizi
            End Get
            Set(value As String)
                C_Valori(Indice).TipoServizi = value
            End Set
        End Property

        Friend ReadOnly Property GiorniTotaliPensione(ByVal Indice As Integer) As Integer
            Get
                Return C_Valori(Indice).GiorniTotaliPensione
            End Get
        End Property

        Friend ReadOnly Property GiorniTotaliBuonuscita(ByVal Indice As Integer) As Integer
            Get
                Return C_Valori(Indice).GiorniTotaliBuonuscita
            End Get
        End Property

        Friend ReadOnly Property GiorniTotaliPensione_DataPensione As Integer
            Get
                Return _GiorniTotaliPensione_DataPensione
            End Get
        End Property

        Friend ReadOnly Property GiorniTotaliPensioneConCumulo_DataPensione As Integer
            Get
                Return _GiorniTotaliPensioneConCumulo_DataPensione
            End Get
        End Property

        Friend ReadOnly Property GiorniTotaliPensione_FineAnno As Integer
            Get
                Return _GiorniTotaliPensione_FineAnno
            End Get
        End Property

        Friend ReadOnly Property GiorniTotRuolo As Integer
            Get
                Return _GiorniTotRuolo
            End Get
        End Property

        Friend ReadOnly Property GiorniTotPensioneSenzaRuolo As Integer
            Get
                Return _GiorniTotPensioneSenzaRuolo
            End Get
        End Property

        ''' <summary>
        ''' Returns the total summed by CalcoloAnniBuonuscita, which starts at the role row 1.
        ''' </summary>
        Friend ReadOnly Property GiorniTotBuonuscitaSenzaRuolo As Integer
            Get
                Return _GiorniTotaliBuonuscita
            End Get
        End Property

        ''' <summary>
        ''' Order matters: CalcolaRuolo fills row 1 before CalcoloMesiDataPensione sums it. The
        ''' return value is True on both paths, so a failure surfaces only through MostraErrore.
        ''' </summary>
        Friend Function Ricalcola() As Boolean
            Try
                CalcolaRuolo()
                CalcolaMesiDataPeriodo()
                TrovaDatiFigurativi()
                CalcoloAnniBuonuscita()
                CalcoloMesiDataPensione()


            Catch ex As Exception
                Call MostraErrore(ex, "Crea Riga DatiUtili")
            End Try
            Return True
        End Function

        Private Sub CalcolaRuolo()
            ' Both dates must be past the DataErrata sentinel and in order. Otherwise the role row
            ' and _GiorniTotRuolo are zeroed so that no earlier role length lingers.
            If _DataInizioruolo > DataErrata And _DataTermineRuolo > DataErrata And _DataInizioruolo <= _DataTermineRuolo Then
                Dim _Anni As Integer = 0
                Dim _Mesi As Integer = 0
                Dim _Giorni As Integer = 0
                CalcDiffDate(_DataInizioruolo, _DataTermineRuolo, _Anni, _Mesi, _Giorni, True)
                C_Valori(EnumTipoReddito.Ruolo).Giorni = _Giorni
                C_Valori(EnumTipoReddito.Ruolo).Mesi = _Mesi
                C_Valori(EnumTipoReddito.Ruolo).Anni = _Anni
                ' Example: 10 years, 2 months and 5 days give 3600 + 60 + 5 = 3665 days.
                _GiorniTotRuolo = _Anni * 360 + _Mesi * 30 + _Giorni
            Else
                C_Valori(EnumTipoReddito.Ruolo).Giorni = 0
                C_Valori(EnumTipoReddito.Ruolo).Mesi = 0
                C_Valori(EnumTipoReddito.Ruolo).Anni = 0
                _GiorniTotRuolo = 0
            End If
        End Sub

        Private Sub TrovaDataFineAnno()
            If _DataTermineRuolo > DataErrata Then
                Dim AnnoCess As Integer = _DataTermineRuolo.Year
                ' Example: a role ending 15/03/2020 gives 31/12/2020.
                _DataFineAnno = DateSerial(AnnoCess, 12, 31)
            Else
                _DataFineAnno = DataErrata
            End If
        End Sub

        Private Sub TrovaDatiFigurativi()
            ' Without a role start there is no date to count back from, so the figurative date is
            ' cleared.
            If _DataInizioruolo = DataErrata Then
                _DataFigurativaInizioPreruolo = DataErrata

                Exit Sub

            End If

            Dim _MP As Integer = C_Valori(EnumTipoReddito.Pre_ruolo).Mesi
            Dim _AP As Integer = C_Valori(EnumTipoReddito.Pre_ruolo).Anni
            Dim _GP As Integer = C_Valori(EnumTipoReddito.Pre_ruolo).Giorni

            ' Rows 2 to 9 add to row 0 only when valid for pension; the period rows 10 to 15 are
            ' left out of this sum.
            For n As Integer = 2 To 9


                If C_Valori(n).ValidoPensione = True Then

                    _AP += C_Valori(n).Anni
                    _MP += C_Valori(n).Mesi
                    _GP += C_Valori(n).Giorni

                End If
            Next

            ' Carries overflow upward. Example: 1 year, 11 months and 45 days become 1 year, 12
            ' months and 15 days, then 2 years, 0 months and 15 days.
            _MP += _GP \ 30
            _GP = _GP Mod 30
            _AP += _MP \ 12
            _MP = _MP Mod 12

            Dim _Data_Figurativa As Date = DataErrata

            TrovaDataFigurativa(_Data_Figurativa, _DataInizioruolo, _AP, _MP, _GP)
            ' A result on or before 1/1/1950 is taken as bad input: the user is warned and the
            ' figurative date is set to DataErrata.
            If _Data_Figurativa <= #1/1/1950# Then
                Dim Msg As String = "Attenzione i dati inseriti sembrano errati - " & _
                    " Calcolo probabilemente errato"

                MsgBox(Msg, MsgBoxStyle.OkOnly)
                _DataFigurativaInizioPreruolo = DataErrata
            Else
                _DataFigurativaInizioPreruolo = _Data_Figurativa
            End If

        End Sub

        Private Sub TrovaDataFigurativa(ByRef Data_Figurativa As Date,
                                          ByVal Data_InizioRuolo As Date,
                                          ByVal _AP As Integer,
                                          ByVal _MP As Integer,
                                          ByVal _GP As Integer)

            Dim TotG As Integer = _AP * 365 + _MP * 30 + _GP + _AP \ 4


            Dim GiorniTotBase As Integer = _AP * 360 + _MP * 30 + _GP

            Dim Anni As Integer = 0
            Dim Mesi As Integer = 0
            Dim Giorni As Integer = 0
            ' The search starts on the first day of the role start month, moved back the given
            ' years and one month more than the given months, so it begins at least a month early.
            ' Example: a start of 15/03/2020 with 2 years and 1 month gives 01/03/2020, then
            ' 01/03/2018, then 01/01/2018.
            Dim _Data_Figurativa As Date = DateSerial(Data_InizioRuolo.Year, Data_InizioRuolo.Month, 1)

            _Data_Figurativa = _Data_Figurativa.AddYears(-_AP)
            _Data_Figurativa = _Data_Figurativa.AddMonths(-(_MP + 1))
            Dim Contatore As Integer = 0
            Do
                Dim GiorniCor As Integer
                Dim DataMinimoLimite As Integer = _
                                    DateSerial(_Data_Figurativa.Year, _Data_Figurativa.Month + 1, 1).AddDays(-1).Day
                ' The tolerance comes from the candidate month's length: 0 for a 30-day month, 30
                ' - 31 = -1 (used as 1) for a 31-day month, and 2 for a 28-day February.
                Dim GiorniInMese As Integer = 30 - DataMinimoLimite

                ' Each pass measures from the candidate to the role start in 360-day terms and
                ' compares the result with the target GiorniTotBase.
                Call CalcDiffDate(_Data_Figurativa, Data_InizioRuolo, Anni, Mesi, Giorni, False)

                GiorniCor = Anni * 360 + Mesi * 30 + Giorni

                Dim DifferenzaAttuale As Integer = GiorniTotBase - GiorniCor

                ' An exact match on years, months and days wins. Otherwise a gap within the month
                ' tolerance is accepted; failing that, the candidate moves one day back when more
                ' days are needed or one day forward when fewer.
                If (Anni = _AP And Mesi = _MP And Giorni = _GP) Then
                    Data_Figurativa = _Data_Figurativa
                    Exit Do

                ElseIf Math.Abs(DifferenzaAttuale) <= Math.Abs(GiorniInMese) Then

                    Data_Figurativa = _Data_Figurativa
                    Exit Do

                ElseIf DifferenzaAttuale > 0 Then

                    _Data_Figurativa = _Data_Figurativa.AddDays(-1)

                ElseIf DifferenzaAttuale < 0 Then

                    _Data_Figurativa = _Data_Figurativa.AddDays(1)

                End If
                Contatore += 1

                ' After 300 steps the loop gives up, and Data_Figurativa keeps the value the
                ' caller passed in.
                If Contatore > 300 Then
                    Exit Do
                End If
            Loop
        End Sub


        Private Sub CalcolaMesiDataPeriodo()
            ' The outputs are zeroed first, so an early exit for missing or inverted dates leaves
            ' all six at zero.
            AnniPeriodo_DataPeriodo = 0
            MesiPeriodo_DataPeriodo = 0
            GiorniPeriodo_DataPeriodo = 0
            AnniPeriodo_FineAnnoPeriodo = 0
            MesiPeriodo_FineannoPeriodo = 0
            GiorniPeriodo_FineAnnoPeriodo = 0
            Dim PeriodoGiorni As Integer = 0
            Dim PeriodoAnni As Integer
            Dim PeriodoMesi As Integer
            Dim PeriodoGiorno As Integer
            If _DataInizioruolo > DataErrata And _DataTerminePeriodo > DataErrata And _DataInizioruolo <= _DataTerminePeriodo Then
                PeriodoAnni = 0
                PeriodoMesi = 0
                PeriodoGiorno = 0
                CalcDiffDate(_DataInizioruolo, _DataTerminePeriodo, PeriodoAnni, PeriodoMesi, PeriodoGiorno, True)
                PeriodoGiorni = PeriodoAnni * 360 + PeriodoMesi * 30 + PeriodoGiorno
            Else
                Exit Sub
            End If

            Dim _IndiceFinale As Integer = 0
            ' The period end date picks the last row summed, which is one of rows 10 to 14
            ' depending on the date band.
            TrovaIndiceFinale(_IndiceFinale, _DataTerminePeriodo)

            Dim GiorniPreruoloPer As Integer = C_Valori(EnumTipoReddito.Pre_ruolo).GiorniTotaliPensione

            Dim CumuloGiorni As Integer = 0
            ' Rows from 2 up to the final index are summed by their pension totals. Row 0 is added
            ' separately below, and that is how the figurative row 15 enters through its mirror.
            For n As Integer = 2 To _IndiceFinale
                CumuloGiorni += C_Valori(n).GiorniTotaliPensione
            Next
            Dim PeriodoTotGg As Integer = PeriodoGiorni + CumuloGiorni + GiorniPreruoloPer

            Call DividiGiorni(PeriodoTotGg, AnniPeriodo_DataPeriodo, MesiPeriodo_DataPeriodo, GiorniPeriodo_DataPeriodo)

            Dim AnnoFinaleCessazione As Integer = _DataTerminePeriodo.Year
            Dim DataFineAnnoCessazione As Date = DateSerial(AnnoFinaleCessazione, 12, 31)
            Dim PeriodoAnniFineAnno As Integer = 0
            Dim PeriodoMesiFineAnno As Integer = 0
            Dim PeriodoGiorniFineAnno As Integer = 0
            ' The months and days remaining to 31 December of the period end year (for example
            ' from 30/09/2020 to 31/12/2020) are added on top. A nonzero year count is treated as
            ' an error: it is warned about and 0 is passed to DividiGiorni.
            Call CalcDiffDate(_DataTerminePeriodo, DataFineAnnoCessazione, PeriodoAnniFineAnno, PeriodoMesiFineAnno, PeriodoGiorniFineAnno, False)
            Dim GiorniPeriodoFineanno As Integer = 0
            If PeriodoAnniFineAnno = 0 Then
                GiorniPeriodoFineanno = PeriodoTotGg + (PeriodoMesiFineAnno * 30) + PeriodoGiorniFineAnno
            Else
                MsgBox("Calcolo data Fine Anno Periodo errato", MsgBoxStyle.Critical, "Attenzione")
            End If
            Call DividiGiorni(GiorniPeriodoFineanno, AnniPeriodo_FineAnnoPeriodo, MesiPeriodo_FineannoPeriodo, GiorniPeriodo_FineAnnoPeriodo)

        End Sub

        Private Sub CalcoloMesiDataPensione()
            AnniPensioneConCumulo_DataPensione = 0
            MesiPensioneConCumulo_DataPensione = 0
            GiorniPensioneConCumulo_DataPensione = 0

            AnniPensione_DataPensione = 0
            MesiPensione_DataPensione = 0
            GiorniPensione_DataPensione = 0

            AnniPensione_FineAnnoPensione = 0
            MesiPensione_FineAnnoPensione = 0
            GiorniPensione_FineAnnoPensione = 0


            _GiorniTotaliPensione_DataPensione = 0
            ' Row 0 stays out of the plain total and is added only in the cumulation total.
            Dim PreRuoloGiorni As Integer = C_Valori(EnumTipoReddito.Pre_ruolo).GiorniTotaliPensione


            Dim _IndiceFinale As Integer = 0
            TrovaIndiceFinale(_IndiceFinale, _DataTermineRuolo)

            ' The sum starts at the role row 1, so the role length, rows 2 to 9 and the period
            ' rows up to the band of the role end date all count.
            For n As Integer = EnumTipoReddito.Ruolo To _IndiceFinale
                _GiorniTotaliPensione_DataPensione += C_Valori(n).GiorniTotaliPensione

            Next

            _GiorniTotaliPensioneConCumulo_DataPensione = _GiorniTotaliPensione_DataPensione + PreRuoloGiorni

            Call DividiGiorni(_GiorniTotaliPensione_DataPensione, AnniPensione_DataPensione, MesiPensione_DataPensione, GiorniPensione_DataPensione)

            Call DividiGiorni(_GiorniTotaliPensioneConCumulo_DataPensione, AnniPensioneConCumulo_DataPensione, MesiPensioneConCumulo_DataPensione, GiorniPensioneConCumulo_DataPensione)

            Dim AnniRes As Integer = 0
            Dim MesiRes As Integer = 0
            Dim GiorniRes As Integer = 0

            ' The stretch from the role end to 31 December of that year is added to the cumulation
            ' total, not to the plain one. A nonzero year count triggers a warning and sets the
            ' end-of-year total to 0.
            Call CalcDiffDate(_DataTermineRuolo, _DataFineAnno, AnniRes, MesiRes, GiorniRes, False)

            If AnniRes = 0 Then
                _GiorniTotaliPensione_FineAnno = _GiorniTotaliPensioneConCumulo_DataPensione + MesiRes * 30 + GiorniRes

            Else
                MsgBox("Calcolo data Fine Anno errato", MsgBoxStyle.Critical, "Attenzione")
                _GiorniTotaliPensione_FineAnno = 0

            End If

            Call DividiGiorni(_GiorniTotaliPensione_FineAnno, AnniPensione_FineAnnoPensione, MesiPensione_FineAnnoPensione, GiorniPensione_FineAnnoPensione)

            MesiDa92 = 0
            MesiDa92 = MesiDal92(_DataTermineRuolo, 0)

        End Sub

        Public Sub CalcoloAnniBuonuscita()
            _GiorniTotaliBuonuscita = 0
            Dim _IndiceFinale As Integer = 0
            Dim DataCessazione As Date
            ' In TFS mode the severance cut-off is DataCalcoloTFS, and any other mode uses the
            ' date work ended. That date chooses the last row summed.
            If DatiAnagrafe.TipoCalcoloTFS_TFR = EnumTipoCalcoloTFS_TFR.TFS Then
                DataCessazione = DatiAnagrafe.DataCalcoloTFS
            Else
                DataCessazione = DatiAnagrafe.DataCessazioneLavoro
            End If
            TrovaIndiceFinale(_IndiceFinale, DataCessazione)

            ' The sum starts at row 1 and runs up to the band's row, so row 0 never counts toward
            ' severance.
            For n As Integer = EnumTipoReddito.Ruolo To _IndiceFinale
                _GiorniTotaliBuonuscita += C_Valori(n).GiorniTotaliBuonuscita
            Next

            Call DividiGiorni(_GiorniTotaliBuonuscita, AnniBuonuscita, MesiBuonuscita, GiorniBuonuscita)


        End Sub

    End Class

End Module
