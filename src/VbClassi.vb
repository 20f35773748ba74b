' Holds small state classes for the rest of the program. ClsDatiInserimento is a plain holder of a
' reference date with legal and economic years, months and days. ClsImportiEmolumenti fills its
' amounts from VBLeggeImporti through TrovaImporti once DataCorrente is set.
' ClsPercentualiPensione recomputes its percentage each time the calculation date or any of its
' year, month or day counts is assigned, so PercentualeDataCalcolo reflects the inputs as of the
' last assignment. ClsBarraStato only reveals the progress bar on MdiFrmBase.
Imports System.Data.OleDb
Imports System.Math
Module VbClassi
    Public Class ClsBarraStato

        ''' <summary>
        ''' Only makes ProgressCalcola visible; nothing in this class hides it again.
        ''' </summary>
        Public Sub SettaBarra()
            MdiFrmBase.ProgressCalcola.Visible = True
        End Sub
    End Class

    ''' <summary>
    ''' Plain holder with no validation: the six counters start at 0 and DataRiferimento at the
    ''' default Date value until assigned.
    ''' </summary>
    Friend Class ClsDatiInserimento
        Private _DataRiferimento As Date
        Private _MesiGiuridici As Integer = 0
        Private _AnniGiuridici As Integer = 0
        Private _GiorniGiuridici As Integer = 0
        Private _MesiEconomici As Integer = 0
        Private _AnniEconomici As Integer = 0
        Private _GiorniEconomici As Integer = 0

        Public Property DataRiferimento() As DateTime
            Get
                Return _DataRiferimento
            End Get
            Set(ByVal Value As DateTime)
                _DataRiferimento = Value
            End Set
        End Property

        Public Property AnniGiuridici() As Integer
            Get
                Return _AnniGiuridici
            End Get
            Set(ByVal Value As Integer)
                _AnniGiuridici = Value
            End Set
        End Property

        Public Property MesiGiuridici() As Integer
            Get
                Return _MesiGiuridici
            End Get
            Set(ByVal Value As Integer)
                _MesiGiuridici = Value
            End Set
        End Property

        Public Property GiorniGiuridici() As Integer
            Get
                Return _GiorniGiuridici
            End Get
            Set(ByVal Value As Integer)
                _GiorniGiuridici = Value
            End Set
        End Property

        Public Property AnniEconomici() As Integer
            Get
                Return _AnniEconomici
            End Get
            Set(ByVal Value As Integer)
                _AnniEconomici = Value
            End Set
        End Property

        Public Property MesiEconomici() As Integer
            Get
                Return _MesiEconomici
            End Get
            Set(ByVal Value As Integer)
                _MesiEconomici = Value
            End Set
        End Property

        Public Property GiorniEconomici() As Integer
            Get
                Return _GiorniEconomici
            End Get
            Set(ByVal Value As Integer)
                _GiorniEconomici = Value
            End Set
        End Property
    End Class

    Friend Class ClsPercentualiPensione
        ''' <summary>
        ''' Becomes True after any setter runs, because CalcolaPercentuali returns True whenever it
        ''' completes; it is False only before the first assignment.
        ''' </summary>
        Friend CalcoloEffettuato As Boolean = False

        Friend PercentualiPrima95 As DataTable
        Friend PercentualiDopo95 As DataTable
        Private _DataCalcolo As Date
        Private _AnniDataCalcolo As Integer = 0
        Private _MesiDataCalcolo As Integer = 0
        Private _GiorniDataCalcolo As Integer = 0

        Private _Percentuale As Single
        Private _MesiAnzianita1992 As Integer
        Private _MesiAnzianita1994 As Integer
        Private _MesiAnzianita1997 As Integer
        Private _MesiAnzianita2011 As Integer
        Private _MesiAnzianitaDataCalcolo As Integer
        Private _MesiAnzianitaA As Integer
        Private _MesiAnzianitaB1 As Integer

        Friend Property DataCalcolo() As Date
            Get
                DataCalcolo = _DataCalcolo
            End Get
            Set(ByVal Value As Date)
                _DataCalcolo = Value
                ' Each setter stores its value and recomputes at once. Assigning the date and then
                ' the years runs the calculation twice, the first time with the old years.
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property


        Friend Property AnniDataCalcolo() As Integer
            Get
                AnniDataCalcolo = _AnniDataCalcolo
            End Get
            Set(ByVal Value As Integer)
                _AnniDataCalcolo = Value
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property

        Friend Property MesiDataCalcolo() As Integer
            Get
                MesiDataCalcolo = _MesiDataCalcolo
            End Get
            Set(ByVal Value As Integer)
                _MesiDataCalcolo = Value
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property


        Friend Property GiorniDataCalcolo() As Integer
            Get
                GiorniDataCalcolo = _GiorniDataCalcolo
            End Get
            Set(ByVal Value As Integer)
                _GiorniDataCalcolo = Value
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property


        Friend ReadOnly Property PercentualeDataCalcolo() As Single
            Get
                PercentualeDataCalcolo = _Percentuale
            End Get
        End Property

        Public Function CalcolaPercentuali() As Boolean
            Dim Anzianita1994, TotAnzianita As Integer
            Dim DataAppoggio As Date
            Dim PercTot As Single

            Anzianita1994 = _MesiAnzianita1994
            ' Seniority in months counts a day count above 15 as one more month: 3 years, 4 months
            ' and 16 days give 41, and with 15 days it gives 40.
            TotAnzianita = _AnniDataCalcolo * 12 + _MesiDataCalcolo
            If GiorniDataCalcolo > 15 Then
                TotAnzianita = TotAnzianita + 1
            End If
            DataAppoggio = _DataCalcolo
            ' Only dates before the DateSerial cut-off refresh _Percentuale, always with Mesi95 =
            ' 0; for later dates _Percentuale keeps what the previous run left, 0 at first.
            If DataAppoggio < DateSerial(1993, 1, 1) Then
                _Percentuale = PercentualeRetributivo(DataAppoggio, 0, TotAnzianita, PercTot)
            End If

            Dim Risultato As Integer
            Risultato = 24
            CalcolaPercentuali = True
        End Function

        ''' <summary>
        ''' Returns a percentage from MesiTotali and Mesi95 and also leaves it in PercTot, except on
        ''' the early return for dates before DataInizio95, which leaves PercTot as passed. Zero or
        ''' negative MesiTotali gives 0 in both.
        ''' </summary>
        Public Function PercentualeRetributivo(ByVal DataCorrente As Date, ByVal Mesi95 As Integer, ByVal MesiTotali As Integer, Optional ByRef PercTot As Single = 0) As Single
            Dim Percent, Percent1, Percent2, Percent92 As Double
            Dim QuotaA, QuotaB As Double
            Dim PercTeorica As Single

            If MesiTotali <= 0 Then
                PercTot = 0
                PercentualeRetributivo = 0
                Exit Function
            End If

            ' Percent gives 2 points a year spread over months. QuotaA = 35 - 0.15 * 180 = 8, so
            ' Percent2 * MesiTotali + QuotaA equals Percent1 * MesiTotali, 35, at 180 months, and
            ' the two formulas join there.
            Percent = 2 / 12
            Percent1 = 0.19444444444444445
            Percent2 = 0.15
            QuotaA = 35 - Percent2 * 15 * 12
            ' QuotaB grows by Percent1 - Percent, about 0.0278, for each month in Mesi95.
            QuotaB = (Percent1 - Percent) * Mesi95
            Percent92 = 0
            PercentualeRetributivo = 0
            PercTeorica = 0

            Dim P1, P2, P3, P4 As Single
            P1 = Round(Percent * MesiTotali, 4)
            P2 = Round(Percent1 * MesiTotali, 4)
            P3 = Round(Percent2 * MesiTotali + QuotaA, 4)
            P4 = Round(Percent * MesiTotali + QuotaB, 4)
            ' Before DataInizio95 only MesiTotali matters: 120 months give 23.3333, and 240 give
            ' 0.15 * 240 + 8 = 44.
            Select Case DataCorrente
                Case Is < DataInizio95
                    If MesiTotali < 180 Then
                        Return Round(Percent1 * MesiTotali, 4)
                    Else
                        Return Round(Percent2 * MesiTotali + QuotaA, 4)
                    End If
            End Select

            ' Mesi95 = 0 is caught by Case 0 before the 0 To 180 range, which therefore only sees
            ' 1 to 180. A negative Mesi95 matches no Case, and PercTot is returned unchanged.
            Select Case Mesi95
                Case 0
                    PercTot = P1
                Case 0 To 180
                    ' Once MesiTotali exceeds Mesi95, the lower of P3 and P4 is taken: Mesi95 120
                    ' and MesiTotali 300 give P3 = 53 and P4 = 50 + 3.3333 = 53.3333, so 53.
                    If MesiTotali <= Mesi95 Then
                        PercTot = P2
                    Else
                        If P3 > P4 Then     'Quota teorica meno importante quella adp
                            PercTot = P4
                        Else
                            PercTot = P3
                        End If
                    End If
                Case Is > 180
                    If MesiTotali <= 180 Then
                        PercTot = P2
                    Else
                        PercTot = P3
                    End If
            End Select

            Return PercTot
        End Function

        ''' <summary>
        ''' Uses the Percent1 rate up to 180 months. Beyond that it gives 35 plus 0.15 for each
        ''' month left over from whole years, so 200 months give 35 + 0.15 * 8 = 36.2.
        ''' </summary>
        Private Function QuotaA() As Single
            Dim Perc1 As Single = 0.19444445F
            Dim Perc2 As Single = 0.15

            If _MesiAnzianitaA <= 180 Then
                Return (Perc1 * _MesiAnzianitaA)
            Else
                Return 35 + Perc2 * (_MesiAnzianitaA Mod 12)
            End If
        End Function

        ''' <summary>
        ''' Same computation as QuotaA, on the same _MesiAnzianitaA count.
        ''' </summary>
        Private Function QuotaB1() As Single
            Dim Perc1 As Single = 0.19444445F
            Dim Perc2 As Single = 0.15

            If _MesiAnzianitaA <= 180 Then
                Return (Perc1 * _MesiAnzianitaA)
            Else
                Return 35 + Perc2 * (_MesiAnzianitaA Mod 12)
            End If
        End Function

        Private Function CalcolaDiffDate(ByVal DataIniziale As Date, ByVal DataFinale As Date, ByRef Anni As Integer, ByRef Mesi As Integer, ByRef Giorni As Integer) As Boolean
            Dim Anni1 As Integer
            ' DateDiff with DateInterval.Year counts calendar-year boundaries crossed, so dates a
            ' day apart on either side of a year end give 1.
            Anni1 = DateDiff(DateInterval.Year, DataIniziale, DataFinale)
            CalcolaDiffDate = True
        End Function
    End Class

    Friend Class ClsImportiEmolumenti
        Private _DataCorrente As Date
        Private _Mansione As Integer
        Private Datoerrato As Integer = ValoreErratoP

        Friend Stipendio As Decimal = 0
        Friend ElementoPerequativo As Decimal = 0
        Friend Vacanza As Decimal = 0
        Friend Aumento As Decimal = 0
        Friend Contingenza As Decimal = 0
        Friend Funzione As Decimal = 0
        Friend CompensoAggiuntivo As Decimal = 0
        Friend AumentoFunzione As Decimal = 0
        Friend AumentoStipendio As Decimal = 0
        Friend Fisso As Decimal = 0
        Friend AdPersonam As Decimal = 0

        Friend Property DataCorrente() As Date
            Get
                Return _DataCorrente
            End Get
            Set(ByVal Value As Date)
                _DataCorrente = Value
            End Set
        End Property

        Friend Property Mansione() As Integer
            Get
                Return _Mansione
            End Get
            Set(ByVal Value As Integer)
                _Mansione = Value
            End Set
        End Property

        ''' <summary>
        ''' Zeroes all eleven amounts first, so no value from an earlier call survives. It then
        ''' refills seven of them for _DataCorrente and the type returned by DatiAnagrafe(True);
        ''' ElementoPerequativo, Vacanza, Aumento and CompensoAggiuntivo stay 0.
        ''' </summary>
        Friend Sub TrovaImporti()
            Dim TipDip, IndAlloc, TipoMansione As Integer
            Stipendio = 0
            ElementoPerequativo = 0
            Vacanza = 0
            Aumento = 0
            Contingenza = 0
            Funzione = 0
            CompensoAggiuntivo = 0
            AumentoFunzione = 0
            AumentoStipendio = 0
            Fisso = 0
            AdPersonam = 0

            ' DataCorrente must be assigned before this call, otherwise every lookup below
            ' receives the default Date value.
            TipDip = DatiAnagrafe(True)
            Stipendio = VBLeggeImporti.ImpStipendi(0, TipDip, _DataCorrente)
            AumentoStipendio = VBLeggeImporti.ImpAumentiStip(_DataCorrente, TipDip, 0, 1)
            Contingenza = VBLeggeImporti.ImpContingenza(TipDip, _DataCorrente)
            Funzione = VBLeggeImporti.ImpFunzione(0, TipDip, _DataCorrente)
            AumentoFunzione = VBLeggeImporti.ImpAumentiFunz(_DataCorrente, TipDip, 0)
            Fisso = VBLeggeImporti.ImportiFissi(TipDip, _DataCorrente)
            AdPersonam = VBLeggeImporti.ImpAdPersona(_DataCorrente)
        End Sub
    End Class
End Module
