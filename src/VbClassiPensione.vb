' Computes an age in years, months and days between a birth date and a later date, plus the age at
' 31 December of the later date's year, each also as a 360-day total. Both date setters clamp any
' date not after 1/1/1900 to the DataErrata sentinel and, unless told otherwise, rerun Calcola,
' whose result goes to CalcoloEffettuato. Failures leave every output at -1000 and are reported
' through AggiungiDatoErrore. The DataNNAnni properties give the birth date plus a fixed number of
' years.
Partial Module VbClassiPensione
    Public Class ClsEta
        Friend DataErrata As Date = DateSerial(1900, 1, 1)
        Friend CalcoloEffettuato As Boolean = False
        Friend ValoreErrato As Integer = -1000
        Friend DatoErrore As String = ""
        Private _DatoErrore_Routine As String = "Calcola Eta"
        Private _DatoErrore As String = "Calcolo Età: "

        Private _DataNascita As Date = DataErrata
        Private _DataSuccessiva As Date = DataErrata

        ''' <summary>
        ''' Initializers run in declaration order, so ValoreErrato is already -1000 here and every
        ''' output starts at that sentinel until a calculation succeeds.
        ''' </summary>
        Friend Anni As Integer = ValoreErrato
        Friend Mesi As Integer = ValoreErrato
        Friend Giorni As Integer = ValoreErrato
        Friend GiorniTotali As Integer = ValoreErrato

        Friend AnniFineAnno As Integer = ValoreErrato
        Friend MesiFineAnno As Integer = ValoreErrato
        Friend GiorniFineAnno As Integer = ValoreErrato
        Friend GiorniTotaliFineAnno As Integer = ValoreErrato

        Public Property DataSuccessiva(Optional ByVal EffettuaRicalcolo As Boolean = True) As Date
            Get
                Return _DataSuccessiva
            End Get
            Set(value As Date)
                ' Dates on or before 1/1/1900 are stored as DataErrata, which Calcola then
                ' rejects.
                If value > DataErrata Then
                    _DataSuccessiva = value
                Else
                    _DataSuccessiva = DataErrata
                End If
                If EffettuaRicalcolo = True Then
                    CalcoloEffettuato = Calcola()
                End If
            End Set
        End Property

        ''' <summary>
        ''' The application date is the later date of the age: CAV_Eta(True) and DataDomanda(True)
        ''' both set DataSuccessiva.
        ''' </summary>
        Default Public Property DataDomanda(ByVal EffettuaRicalcolo As Boolean) As Date
            Get
                Return DataSuccessiva(EffettuaRicalcolo)
            End Get
            Set(value As Date)
                DataSuccessiva(EffettuaRicalcolo) = value
            End Set
        End Property

        Public Property DataNascita(Optional ByVal EffettuaRicalcolo As Boolean = True) As Date
            Get
                Return _DataNascita
            End Get
            Set(value As Date)
                If value > DataErrata Then
                    _DataNascita = value
                Else
                    _DataNascita = DataErrata
                End If

                If EffettuaRicalcolo = True Then
                    CalcoloEffettuato = Calcola()
                End If
            End Set
        End Property

        ''' <summary>
        ''' AddYears maps a birth on 29 February to 28 February when the target year is not a leap
        ''' year. An unset birth date yields DataErrata.
        ''' </summary>
        Public ReadOnly Property Data65Anni As Date
            Get
                If DataNascita() > DataErrata Then
                    Return DataNascita().AddYears(65)
                Else
                    Return DataErrata
                End If
            End Get
        End Property

        Public ReadOnly Property Data57Anni As Date
            Get
                If DataNascita() > DataErrata Then
                    Return DataNascita().AddYears(57)
                Else
                    Return DataErrata
                End If
            End Get
        End Property
        Public ReadOnly Property Data58Anni As Date
            Get
                If DataNascita() > DataErrata Then
                    Return DataNascita().AddYears(58)
                Else
                    Return DataErrata
                End If
            End Get
        End Property
        Public ReadOnly Property Data62Anni As Date
            Get
                If DataNascita() > DataErrata Then
                    Return DataNascita().AddYears(62)
                Else
                    Return DataErrata
                End If
            End Get
        End Property
        Private Function Calcola() As Boolean

            Calcola = False

            ' Outputs are reset before the checks, so any failed path leaves them at -1000 rather
            ' than at an older age.
            Anni = ValoreErrato
            Mesi = ValoreErrato
            Giorni = ValoreErrato
            GiorniTotali = ValoreErrato

            AnniFineAnno = ValoreErrato
            MesiFineAnno = ValoreErrato
            GiorniFineAnno = ValoreErrato
            GiorniTotaliFineAnno = ValoreErrato

            If _DataNascita = DataErrata Then
                DatoErrore = _DatoErrore & "La data di nascita sembra errata - Impossibile calcolare l'età"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Calcola = False
            ElseIf _DataSuccessiva = DataErrata Then
                DatoErrore = _DatoErrore & "La data successiva sembra errata - Impossibile calcolare l'età"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Calcola = False
            ElseIf _DataSuccessiva < _DataNascita Then
                DatoErrore = _DatoErrore & "La data successiva è anteriore a qualla di nascita - Impossibile calcolare l'età"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Calcola = False
            Else

                Try
                    ' 1 January of the next year minus one day is 31 December, so the second age
                    ' runs to year end, while the first runs to the day before the later date.
                    ' Example: a birth on 10/05/1960 with a later date of 10/05/2025 is measured
                    ' to 09/05/2025 and to 31/12/2025.
                    Dim DataFineAnno As Date = DateSerial(DataSuccessiva().Year + 1, 1, 1)
                    Call CalcDiffDate(DataNascita(), DataSuccessiva().AddDays(-1), Anni, Mesi, Giorni, False)
                    Call CalcDiffDate(DataNascita(), DataFineAnno.AddDays(-1), AnniFineAnno, MesiFineAnno, GiorniFineAnno, False)

                    ' These are 360-day totals: 64 years, 11 months and 30 days would give 23040 +
                    ' 330 + 30 = 23400.
                    GiorniTotali = Anni * 360 + Mesi * 30 + Giorni
                    GiorniTotaliFineAnno = AnniFineAnno * 360 + MesiFineAnno * 30 + GiorniFineAnno
                Catch ex As Exception
                    DatoErrore = _DatoErrore & ex.ToString
                    AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                    Calcola = False
                    Exit Function
                End Try
                Calcola = True
            End If
        End Function


    End Class
End Module
