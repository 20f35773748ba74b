''' <summary>
''' Keeps a table of sixteen rows, each a years, months and days triple reduced to a 360-day total,
''' and derives Pensione and Buonuscita totals, end-of-year totals, a figurative pre-role start date
''' and a calculation code from those rows and the role start, role end and period end dates.
''' ClsValoriTabellaDatiUtiliPensione holds one row and recomputes its total when a part is set with
''' recalculation on; its two total properties return zero when the row is excluded.
''' CslTabellaDatiUtiliPensione owns the rows, writes row 1 itself from the role dates, and copies
''' writes on row 15 into row 0. After a setter it runs Ricalcola unless CkRicalcola is False.
''' Ricalcola's steps run in a fixed order because later steps read fields set by earlier ones, and
''' results land in Friend fields and in the shared DatiAnagrafe object.
''' </summary>
Public Class ClsValoriTabellaDatiUtiliPensione
    Friend ValoreErrato As Integer = ValoreErratoP
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Holds the result of the last CalcolaGiorniTotali run: False after a failed calculation, and
    ''' also False until some setter has run with recalculation on.
    ''' </summary>
    Friend CalcoloEffettuato As Boolean = False
    Dim _Anni As Integer = 0
    Private _Mesi As Integer = 0
    Private _Giorni As Integer = 0
    Private _GiorniTotali As Integer = 0
    ''' <summary>
    ''' When False, GiorniTotaliPensione reports 0, so the row drops out of every Pensione sum in
    ''' CslTabellaDatiUtiliPensione; ValidoBuonuscita does the same for Buonuscita.
    ''' </summary>
    Friend ValidoPensione As Boolean = True
    Friend ValidoBuonuscita As Boolean = True
    ''' <summary>
    ''' Set by the owning table's constructor to the row's array position; stays -1 for a row
    ''' created elsewhere.
    ''' </summary>
    Friend Indice As Integer = -1
    Friend TipoServizi As String = ""

    Sub New()
    End Sub

    ''' <summary>
    ''' Passing False stores the value without refreshing _GiorniTotali, so a caller can set several
    ''' parts and let the last setter recompute once; CalcolaRuolo sets Giorni and Mesi with False
    ''' and Anni last for this reason.
    ''' </summary>
    Friend Property Anni(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _Anni
        End Get
        Set(value As Integer)
            _Anni = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaGiorniTotali()
        End Set
    End Property

    Friend Property Mesi(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _Mesi
        End Get
        Set(value As Integer)
            _Mesi = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaGiorniTotali()
        End Set
    End Property

    Friend Property Giorni(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _Giorni
        End Get
        Set(value As Integer)
            _Giorni = value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaGiorniTotali()
        End Set
    End Property

    ''' <summary>
    ''' Returns the shared 360-day total, or 0 when the row is excluded, so callers can add rows
    ''' without checking the flag themselves.
    ''' </summary>
    Public ReadOnly Property GiorniTotaliPensione() As Integer
        Get
            If ValidoPensione Then
                Return _GiorniTotali
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property GiorniTotaliBuonuscita() As Integer
        Get
            If ValidoBuonuscita Then
                Return _GiorniTotali
            Else
                Return 0
            End If
        End Get
    End Property

    Private Function CalcolaGiorniTotali() As Boolean
        ' Cleared first so that a failed calculation leaves 0 rather than the previous total.
        _GiorniTotali = 0
        Try
            ' Uses 360-day years and 30-day months, e.g. 2 years, 3 months, 10 days gives 720 + 90
            ' + 10 = 820; if this throws, DatoErrore gets the exception text and False is
            ' returned.
            _GiorniTotali = (_Anni * 360) + (_Mesi * 30) + _Giorni
        Catch ex As Exception
            DatoErrore = "Errore nel calcolo dei giorni:" & ex.ToString
            Return False
        End Try
        Return True

    End Function


End Class

''' <summary>
''' Row 1 is derived from the role dates, rows 2 to 9 feed the figurative pre-role date, row 0
''' follows row 15, and the last row summed up to a given date comes from TrovaIndiceFinale.
''' </summary>
Public Class CslTabellaDatiUtiliPensione
    ''' <summary>
    ''' Declared with upper bound 15, so it has sixteen elements, 0 to 15; the constructor fills
    ''' each one.
    ''' </summary>
    Private C_Valori(15) As ClsValoriTabellaDatiUtiliPensione 'Accede a DB DatiUtiliPensione-DatiUtiliPensione
    Friend CalcoloEffettuato As Boolean = False
    Friend ValoreErrato As Integer = -1000
    ''' <summary>
    ''' Sentinel for a date not set; the date checks in this class treat values not after it as
    ''' missing.
    ''' </summary>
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
    ''' <summary>
    ''' These initializers read Me.DataErrata, which has a value only because DataErrata is
    ''' declared, and so initialized, earlier in the class.
    ''' </summary>
    Private _DataFigurativaInizioPreruolo As Date = Me.DataErrata
    Private _DataInizioruolo As Date = Me.DataErrata
    Private _DataTermineRuolo As Date = Me.DataErrata
    Private _DataTerminePeriodo As Date = Me.DataErrata
    Private _DataFineAnno As Date = Me.DataErrata
    Private _TipoCalcoloPensione As String = ""

    ''' <summary>
    ''' Results of CalcoloMesiDataPensione and CalcoloAnniBuonuscita, reset to 0 at the start of
    ''' each run.
    ''' </summary>
    Friend GiorniTotaliPensione_DataPensione As Integer = 0
    Friend GiorniTotaliPensioneConCumulo_DataPensione As Integer = 0
    Friend GiorniTotaliPensione_FineAnno As Integer = 0
    Friend GiorniTotaliBuonuscita_DataPensione As Integer = 0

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
    ''' <summary>
    ''' Set by TrovaTipoCalcoloPensione: 120 for code R, months from DataFine95 to
    ''' DatiAnagrafe.DataCessazioneLavoro for code M, 0 otherwise.
    ''' </summary>
    Friend MesiDa92 As Integer = 0
    Friend CodiceTipoCalcoloPensione As String = ""

    Sub New()
        ' Creates each row with its index; rows 7 and 10 to 15 start excluded from Buonuscita,
        ' while every row counts for Pensione until ValidoPensione is changed.
        For I As Integer = 0 To 15
            C_Valori(I) = New ClsValoriTabellaDatiUtiliPensione
            C_Valori(I).Indice = I
            Select Case I
                Case 7, 10, 11, 12, 13, 14, 15
                    C_Valori(I).ValidoBuonuscita = False
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Row 1 and the period figures are refreshed even when CkRicalcola is False; the full
    ''' Ricalcola runs only when it is True, so a caller setting several inputs can pass False and
    ''' call Ricalcola once at the end.
    ''' </summary>
    Public Property DataInizioruolo(Optional ByVal CkRicalcola As Boolean = True) As Date
        Get
            Return Me._DataInizioruolo
        End Get
        Set(value As Date)
            Me._DataInizioruolo = value
            Me.CalcolaRuolo()
            Me.CalcolaMesiDataPeriodo()
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    ''' <summary>
    ''' C_TabellaDatiUtili(True) = data sets the role start, as DataInizioruolo does.
    ''' </summary>
    Default Public Property Item(ByVal CkRicalcola As Boolean) As Date
        Get
            Return DataInizioruolo(CkRicalcola)
        End Get
        Set(value As Date)
            DataInizioruolo(CkRicalcola) = value
        End Set
    End Property

    Public Property DataTermineRuolo(Optional ByVal CkRicalcola As Boolean = True) As Date
        Get
            Return Me._DataTermineRuolo
        End Get
        Set(value As Date)
            Me._DataTermineRuolo = value
            ' This is the only place _DataFineAnno changes, and CalcoloMesiDataPensione reads it,
            ' so the role end must go through this setter.
            Me.TrovaDataFineAnno()
            Me.CalcolaRuolo()
            If CkRicalcola Then Ricalcola()
        End Set
    End Property
    ''' <summary>
    ''' The period end feeds only CalcolaMesiDataPeriodo, so that is all it refreshes before the
    ''' optional Ricalcola.
    ''' </summary>
    Public Property DataTerminePeriodo(Optional ByVal CkRicalcola As Boolean = True) As Date
        Get
            Return Me._DataTerminePeriodo
        End Get
        Set(value As Date)
            Me._DataTerminePeriodo = value
            Me.CalcolaMesiDataPeriodo()
            If CkRicalcola Then Ricalcola()
        End Set
    End Property


    ''' <summary>
    ''' A write goes through the row's own setter, which recomputes that row's total; a write to row
    ''' 15 also overwrites row 0, which the period and pension sums add as a separate total. An
    ''' index outside 0 to 15 throws.
    ''' </summary>
    Friend Property Anni(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return Me.C_Valori(Indice).Anni()
        End Get
        Set(value As Integer)
            Me.C_Valori(Indice).Anni() = value
            If Indice = 15 Then Me.C_Valori(0).Anni() = value
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property Mesi(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return Me.C_Valori(Indice).Mesi()
        End Get
        Set(value As Integer)
            Me.C_Valori(Indice).Mesi() = value
            If Indice = 15 Then Me.C_Valori(0).Mesi() = value
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property Giorni(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return Me.C_Valori(Indice).Giorni()
        End Get
        Set(value As Integer)
            Me.C_Valori(Indice).Giorni() = value
            If Indice = 15 Then Me.C_Valori(0).Giorni() = value
            If CkRicalcola Then Ricalcola()
        End Set
    End Property
    ''' <summary>
    ''' Exposed as Integer: the getter gives -1 for True and 0 for False, and any nonzero value set
    ''' counts as True. This flag follows row 15 into row 0; ValidoBuonuscita below does not.
    ''' </summary>
    Friend Property ValidoPensione(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return CInt(Me.C_Valori(Indice).ValidoPensione)
        End Get
        Set(value As Integer)
            Me.C_Valori(Indice).ValidoPensione = CBool(value)
            If Indice = 15 Then Me.C_Valori(0).ValidoPensione = CBool(value)
            If CkRicalcola Then Ricalcola()
        End Set
    End Property
    Friend Property ValidoBuonuscita(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return CInt(Me.C_Valori(Indice).ValidoBuonuscita)
        End Get
        Set(value As Integer)
            Me.C_Valori(Indice).ValidoBuonuscita = CBool(value)
            If CkRicalcola Then Ricalcola()
        End Set
    End Property
    ''' <summary>
    ''' Changes no total and never triggers Ricalcola.
    ''' </summary>
    Friend Property TipoServizi(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As String
        Get
            Return Me.C_Valori(Indice).TipoServizi
        End Get
        Set(value As String)
            Me.C_Valori(Indice).TipoServizi = value
        End Set
    End Property
    Friend ReadOnly Property GiorniTotaliPensione(ByVal Indice As Integer) As Integer
        Get
            Return Me.C_Valori(Indice).GiorniTotaliPensione()
        End Get
    End Property
    Friend ReadOnly Property GiorniTotaliBuonuscita(ByVal Indice As Integer) As Integer
        Get
            Return Me.C_Valori(Indice).GiorniTotaliBuonuscita()
        End Get
    End Property

    Friend ReadOnly Property GiorniTotRuolo() As Integer
        Get
            Return _GiorniTotRuolo
        End Get
    End Property
    Friend ReadOnly Property GiorniTotPensioneSenzaRuolo() As Integer
        Get
            Return _GiorniTotPensioneSenzaRuolo
        End Get
    End Property


    ''' <summary>
    ''' Order matters: CalcolaRuolo refreshes row 1 before any sum reads it, TrovaDatiFigurativi
    ''' sets the date TrovaTipoCalcoloPensione reads, and CalcoloMesiDataPensione clears MesiDa92
    ''' before TrovaTipoCalcoloPensione sets it. An exception is shown via MostraErrore, skips the
    ''' remaining steps, and True is still returned.
    ''' </summary>
    Friend Function Ricalcola() As Boolean
        Try
            CalcolaRuolo()
            CalcolaMesiDataPeriodo()
            TrovaDatiFigurativi()
            CalcoloAnniBuonuscita()
            CalcoloMesiDataPensione()
            TrovaTipoCalcoloPensione()
        Catch ex As Exception
            Call MostraErrore(ex, "Crea Riga DatiUtili", "")
        End Try
        Return True
    End Function

    Private Sub CalcolaRuolo()
        ' Both dates must be set and in order; otherwise row 1 and _GiorniTotRuolo are zeroed so
        ' old role time does not stay in the sums.
        If Me._DataInizioruolo > Me.DataErrata And Me._DataTermineRuolo > Me.DataErrata And Me._DataInizioruolo <= Me._DataTermineRuolo Then
            Dim AA As Integer = 0
            Dim MM As Integer = 0
            Dim GG As Integer = 0
            Call CalcDiffDate(Me._DataInizioruolo, Me._DataTermineRuolo, AA, MM, GG)
            ' Giorni and Mesi are stored without recalculation and Anni last with it, so row 1's
            ' total is computed once from all three new parts.
            Me.C_Valori(1).Giorni(False) = GG
            Me.C_Valori(1).Mesi(False) = MM
            Me.C_Valori(1).Anni() = AA
            ' Same 360/30 rule as a row total, e.g. 5 years, 2 months, 10 days gives 1800 + 60 +
            ' 10 = 1870.
            _GiorniTotRuolo = (AA * 360) + (MM * 30) + GG
        Else
            Me.C_Valori(1).Giorni(False) = 0
            Me.C_Valori(1).Mesi(False) = 0
            Me.C_Valori(1).Anni() = 0
            _GiorniTotRuolo = 0
        End If
    End Sub

    Private Sub TrovaDataFineAnno()
        ' Gives 31 December of the role end year, or DataErrata when no role end is set.
        If Me._DataTermineRuolo > Me.DataErrata Then
            Dim AA As Integer = Me._DataTermineRuolo.Year
            Me._DataFineAnno = DateSerial(AA, 12, 31)
        Else
            Me._DataFineAnno = Me.DataErrata
        End If
    End Sub

    Private Sub TrovaDatiFigurativi()
        Dim AA As Integer
        Dim MM As Integer
        Dim GG As Integer
        Dim GGPensione As Integer

        ' Without a role start there is nothing to count back from, so the figurative date is
        ' cleared.
        If Me._DataInizioruolo = DataErrata Then
            Me._DataFigurativaInizioPreruolo = DataErrata
            Exit Sub
        End If

        Dim i As Integer

        Dim AA_Ari As Integer
        Dim MM_Ari As Integer
        Dim GG_Ari As Integer = 0
        Dim GG_TotArr As Integer = 0

        AA_Ari = 0
        MM_Ari = 0
        GG_Ari = 0
        GG_TotArr = 0

        ' Adds up, unit by unit, the parts of rows 2 to 9 that count for Pensione, so they can be
        ' normalised below.
        For i = 2 To 9
            GG_TotArr += Me.C_Valori(i).GiorniTotaliPensione
            If Not Me.C_Valori(i).ValidoPensione Then GoTo Pross
            AA_Ari += Me.C_Valori(i).Anni()
            MM_Ari += Me.C_Valori(i).Mesi()
            GG_Ari += Me.C_Valori(i).Giorni()
 Pross:
        Next

        Dim GG_ToT1 As Integer
        Call DividiGiorni(GG_TotArr, AA, GG_ToT1, GGPensione, 0)

        ' Carries 30 days into a month and 12 months into a year, e.g. 14 months 45 days becomes
        ' 15 months 15 days, then 1 year 3 months 15 days.
        MM_Ari += GG_Ari \ 30
        GG_Ari = GG_Ari Mod 30

        AA_Ari += MM_Ari \ 12
        MM_Ari = MM_Ari Mod 12

        ' Stays DataErrata if TrovaDataFigurativa gives up without assigning its ByRef argument.
        Dim DataFigurativa As Date = Me.DataErrata
        Call TrovaDataFigurativa(DataFigurativa, Me._DataInizioruolo, AA_Ari, MM_Ari, GG_Ari)
        ' A result on or before the fixed lower bound is treated as implausible input: the user is
        ' warned and the date is cleared, so TrovaTipoCalcoloPensione exits without setting a
        ' code.
        If DataFigurativa <= DateSerial(1950, 1, 1) Then
            MsgBox("Attenzione i dati inseriti sembrano errati -  Calcolo probabilemente errato")
            Me._DataFigurativaInizioPreruolo = DataErrata
        Else
            Me._DataFigurativaInizioPreruolo = DataFigurativa
        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Walks day by day to the date before Data_InizioRuolo whose 360-day distance to it matches
    ''' _AP years, _MP months and _GP days, and writes Data_Figurativa only when it stops on a
    ''' match.
    ''' </summary>
    Private Sub TrovaDataFigurativa(ByRef Data_Figurativa As Date, ByVal Data_InizioRuolo As Date, _
                                    ByVal _AP As Integer, ByVal _MP As Integer, ByVal _GP As Integer)

        Dim Arr As Integer = 0
        Dim AA As Integer = 0
        Dim MM As Integer = 0
        Dim GG As Integer = 0

        Dim AA1 As Integer = 0
        Dim MM1 As Integer = 0
        Dim GG1 As Integer = 0
        Dim Ris As Integer = 0

        GG = _AP * 365 + _MP * 30 + _GP + _AP \ 4
        Arr = (_AP * 360) + (_MP * 30) + _GP

        Dim Maxcount As Integer
        Dim DataFigurativa As Date = DateSerial(Data_InizioRuolo.Year, Data_InizioRuolo.Month, 1)

        ' First guess is the first of the role start month moved back _AP years and _MP + 1
        ' months, e.g. _AP = 2, _MP = 3 goes back 2 years and 4 months, against a target Arr of
        ' 720 + 90 = 810.
        DataFigurativa = DataFigurativa.AddYears(-_AP)
        DataFigurativa = DataFigurativa.AddMonths(-(_MP + 1))

        Maxcount = 0
        Do
            Dim DiffArr As Integer
            Dim Diff1 As Integer

            ' Diff1 is how far the candidate's month length is from 30: -1 for a 31-day month, 2
            ' for a 28-day February, 0 for a 30-day month.
            Dim GGMese As Integer = DateSerial(DataFigurativa.Year, DataFigurativa.Month + 1, 1).AddDays(-1).Day
            Diff1 = 30 - GGMese

            Call CalcDiffDate(DataFigurativa, Data_InizioRuolo, AA1, MM1, GG1, False)
            DiffArr = (AA1 * 360) + (MM1 * 30) + GG1
            ' Ris > 0 means the candidate is still too close to the role start, so it moves a day
            ' earlier; Ris < 0 moves it a day later.
            Ris = Arr - DiffArr

            If AA1 = _AP And MM1 = _MP And GG1 = _GP Then
                Data_Figurativa = DataFigurativa
                Exit Do
            ElseIf Math.Abs(Ris) <= Math.Abs(Diff1) Then
                Data_Figurativa = DataFigurativa
                Exit Do
            ElseIf Ris > 0 Then
                DataFigurativa = DataFigurativa.AddDays(-1)
            ElseIf Ris < 0 Then
                DataFigurativa = DataFigurativa.AddDays(1)
            End If
            Maxcount += 1
            ' After 300 steps the search stops and leaves Data_Figurativa unchanged.
            If Maxcount > 300 Then
                Exit Sub
            End If
         Loop

    End Sub

    Private Sub CalcolaMesiDataPeriodo()
        ' Outputs are zeroed first so an early exit leaves zeros, not figures from a previous run.
        AnniPeriodo_DataPeriodo = 0
        MesiPeriodo_DataPeriodo = 0
        GiorniPeriodo_DataPeriodo = 0
        AnniPeriodo_FineAnnoPeriodo = 0
        MesiPeriodo_FineannoPeriodo = 0
        GiorniPeriodo_FineAnnoPeriodo = 0

        Dim AA As Integer
        Dim MM As Integer
        Dim GG As Integer
        Dim GG_Ari As Integer

        Dim AAFineAnno As Integer
        Dim MMFineAnno As Integer
        Dim GGFineAnno As Integer

        Dim GGTotPeriodo As Integer = 0
        Dim GGTotPensione As Integer
        Dim GGTotRuolo As Integer

        Dim UltimoIndice As Integer

        ' Runs only when role start and period end are set and in order.
        If Me._DataInizioruolo > Me.DataErrata And Me._DataTerminePeriodo > Me.DataErrata _
                        And Me._DataInizioruolo <= Me._DataTerminePeriodo Then
            Dim AA_Ruo As Integer = 0
            Dim MM_Ruo As Integer = 0
            Dim GG_Ruo As Integer = 0
            Call CalcDiffDate(Me._DataInizioruolo, Me._DataTerminePeriodo, AA_Ruo, MM_Ruo, GG_Ruo, True)
            GGTotPeriodo = (AA_Ruo * 360) + (MM_Ruo * 30) + GG_Ruo

        Else
            Exit Sub
        End If

        UltimoIndice = 0
        ' TrovaIndiceFinale sets the last row to include for this end date; rows 2 up to it are
        ' added, none when it is below 2.
        Call TrovaIndiceFinale(UltimoIndice, Me._DataTerminePeriodo)

        GGTotRuolo = Me.C_Valori(0).GiorniTotaliPensione

        GG_Ari = 0
        For i As Integer = 2 To UltimoIndice
            GG_Ari += Me.C_Valori(i).GiorniTotaliPensione
        Next

        ' Total is role start to period end, plus rows 2 to UltimoIndice, plus row 0, all in
        ' 360-day units.
        GGTotPensione = GGTotPeriodo + GG_Ari + GGTotRuolo

        Call DividiGiorni(GGTotPensione, _
                AnniPeriodo_DataPeriodo, MesiPeriodo_DataPeriodo, GiorniPeriodo_DataPeriodo, 0)

        AAFineAnno = Me._DataTerminePeriodo.Year
        Dim DataFineAnnoPeriodo As Date = DateSerial(AAFineAnno, 12, 31)

        AA = 0
        MM = 0

        GG = 0
        ' Adds the time from the period end to 31 December of its year, e.g. 2 months 5 days adds
        ' 65 days.
        Call CalcDiffDate(Me._DataTerminePeriodo, DataFineAnnoPeriodo, AA, MM, GG, False)
        Dim GGTotPensione_FineAnno As Integer = 0

        ' Only a gap under one year is used; otherwise the user is warned and the end-of-year
        ' total stays 0.
        If AA = 0 Then
            GGTotPensione_FineAnno = GGTotPensione + (MM * 30) + GG
        Else
            MsgBox("Calcolo data Fine Anno Periodo errato", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Attenzione")
        End If

        Call DividiGiorni(GGTotPensione_FineAnno, _
                                    AnniPeriodo_FineAnnoPeriodo, MesiPeriodo_FineannoPeriodo, _
                                     GiorniPeriodo_FineAnnoPeriodo, 0)

    End Sub

    ''' <summary>
    ''' Builds Pensione totals up to the role end: rows 1 to UltimoIndice alone, then with row 0
    ''' added for the ConCumulo figures, then extended to _DataFineAnno.
    ''' </summary>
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

        ' Cleared here and set again only by TrovaTipoCalcoloPensione, which Ricalcola runs after
        ' this method.
        MesiDa92 = 0

        GiorniTotaliPensione_DataPensione = 0
        GiorniTotaliPensioneConCumulo_DataPensione = 0
        GiorniTotaliPensione_FineAnno = 0

        Dim AA As Integer
        Dim MM As Integer
        Dim GG As Integer
        Dim GG_Ari As Integer = 0

        Dim GGTotPensione As Integer
        Dim GGTotRuolo As Integer = Me.C_Valori(0).GiorniTotaliPensione

        Dim GGTotPensione_FineAnno As Integer

        Dim UltimoIndice As Integer = 0
        Call TrovaIndiceFinale(UltimoIndice, Me._DataTermineRuolo)

        ' Starts at row 1, so the role time from CalcolaRuolo is included, unlike the period sum
        ' which starts at row 2.
        For i As Integer = 1 To UltimoIndice
            GG_Ari += Me.C_Valori(i).GiorniTotaliPensione
        Next

        GGTotPensione = GG_Ari + GGTotRuolo

        Call DividiGiorni(GG_Ari, _
                                    AnniPensione_DataPensione, MesiPensione_DataPensione, _
                                     GiorniPensione_DataPensione, 0)

        Call DividiGiorni(GGTotPensione, _
                                    AnniPensioneConCumulo_DataPensione, MesiPensioneConCumulo_DataPensione, _
                                     GiorniPensioneConCumulo_DataPensione, 0)

        AA = 0
        MM = 0
        GG = 0
        ' Relies on _DataFineAnno from TrovaDataFineAnno; same one-year check and warning as in
        ' CalcolaMesiDataPeriodo.
        Call CalcDiffDate(Me._DataTermineRuolo, Me._DataFineAnno, AA, MM, GG, False)

        If AA = 0 Then
            GGTotPensione_FineAnno = GGTotPensione + (MM * 30) + GG
        Else
            MsgBox("Calcolo data Fine Anno errato", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Attenzione")
        End If

        Call DividiGiorni(GGTotPensione_FineAnno, _
                                    AnniPensione_FineAnnoPensione, MesiPensione_FineAnnoPensione, _
                                     GiorniPensione_FineAnnoPensione, 0)

        ' Stored only here, so an exception above leaves these fields at the zeros set on entry.
        Me.GiorniTotaliPensione_DataPensione = GG_Ari
        Me.GiorniTotaliPensioneConCumulo_DataPensione = GGTotPensione
        Me.GiorniTotaliPensione_FineAnno = GGTotPensione_FineAnno
    End Sub

    ''' <summary>
    ''' Public, so it can also run outside Ricalcola; reads DatiAnagrafe and the row flags and
    ''' stores the total and its split into AnniBuonuscita, MesiBuonuscita and GiorniBuonuscita.
    ''' </summary>
    Public Sub CalcoloAnniBuonuscita()
        GiorniTotaliBuonuscita_DataPensione = 0
        Dim DataFineAnnoBuo As Date
        Dim UltimoIndice As Integer

        Dim GGTotBuo As Integer = 0

        ' TipoCalcoloTFS_TFR = 1 counts up to DataCalcoloTFS, any other value up to
        ' DataCessazioneLavoro.
        If DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then DataFineAnnoBuo = DatiAnagrafe.DataCalcoloTFS _
                                                        Else DataFineAnnoBuo = DatiAnagrafe.DataCessazioneLavoro

        UltimoIndice = 0
        Call TrovaIndiceFinale(UltimoIndice, DataFineAnnoBuo)
        ' With TFR from a date before cessation, row 1 (the role) counts only up to the TFS date,
        ' and the loop below starts after it.
        Dim PrimaRiga As Integer = 1
        If DatiAnagrafe.TipoCalcoloTFS_TFR = 1 And DataFineAnnoBuo < Me._DataTermineRuolo And Me.C_Valori(1).GiorniTotaliBuonuscita > 0 Then
            Dim AA, MM, GG As Integer
            ' When the end date falls before the role start, AA, MM and GG stay 0 and the role
            ' adds nothing, while row 1 is still skipped by the loop.
            If DataFineAnnoBuo >= Me._DataInizioruolo Then Call CalcDiffDate(Me._DataInizioruolo, DataFineAnnoBuo, AA, MM, GG, True)
            GGTotBuo = (AA * 360) + (MM * 30) + GG
            PrimaRiga = 2
        End If
        For i As Integer = PrimaRiga To UltimoIndice
            ' Rows 7 and 10 to 15, and any row with ValidoBuonuscita cleared, add 0.
            GGTotBuo = GGTotBuo + Me.C_Valori(i).GiorniTotaliBuonuscita
        Next

        Call DividiGiorni(GGTotBuo, _
                        AnniBuonuscita, MesiBuonuscita, GiorniBuonuscita, 0)

        GiorniTotaliBuonuscita_DataPensione = GGTotBuo
    End Sub

    Private Sub TrovaTipoCalcoloPensione()
        ' Without a figurative pre-role date the method exits, leaving CodiceTipoCalcoloPensione
        ' from the previous run.
        If Me._DataFigurativaInizioPreruolo <= DataErrata Then Exit Sub

        CodiceTipoCalcoloPensione = ""
        MesiDa92 = 0

        Dim Anni As Integer
        Dim Mesi As Integer
        Dim MesiTOT As Integer = 0
        Dim Giorni As Integer = 0
        If Me._DataFigurativaInizioPreruolo >= DataFine95 Then
            MesiDa92 = 0
            CodiceTipoCalcoloPensione = "C"
        Else
            Call CalcDiffDate(Me._DataFigurativaInizioPreruolo, DataFine95, Anni, Mesi, Giorni, True)
            ' Whole months from the figurative start to DataFine95 pick the code, e.g. 17 years 6
            ' months = 210 gives M, 18 years 1 month = 217 gives R, and 0 gives C.
            MesiTOT = (Anni * 12) + Mesi
            If MesiTOT < 0 Then MesiTOT = 0

            Select Case MesiTOT
                Case Is > 216
                    CodiceTipoCalcoloPensione = "R"
                    MesiDa92 = 120
                Case 1 To 216
                    CodiceTipoCalcoloPensione = "M"
                    MesiDa92 = DateDiff("m", DataFine95, DatiAnagrafe.DataCessazioneLavoro)
                Case Is <= 0
                    MesiDa92 = 0
                    CodiceTipoCalcoloPensione = "C"
            End Select
        End If

        ' This branch reads DatiAnagrafe.TipoCalcoloPensione; the code computed above is kept only
        ' in CodiceTipoCalcoloPensione.
        If DatiAnagrafe.TipoCalcoloPensione = "R" Then
            ' For R, a cessation on or after DataFine2011 without OpzioneTuttoContributivo starts
            ' DataInizioContributivo the day after DataFine2011; with the option it starts the day
            ' after DataFine95.
            If DatiAnagrafe.DataCessazioneLavoro >= DataFine2011 And Not DatiAnagrafe.OpzioneTuttoContributivo Then
                DatiAnagrafe.DataInizioContributivo = DataFine2011.AddDays(1)
            ElseIf DatiAnagrafe.DataCessazioneLavoro < DataFine2011 And Not DatiAnagrafe.OpzioneTuttoContributivo Then
                DatiAnagrafe.DataInizioContributivo = DatiAnagrafe.DataCessazioneLavoro
                DatiAnagrafe.DataInizioContributivo.AddYears(10)
            ElseIf DatiAnagrafe.OpzioneTuttoContributivo Then
                DatiAnagrafe.DataInizioContributivo = DataFine95.AddDays(1)
            End If
        ElseIf DatiAnagrafe.TipoCalcoloPensione = "M" Then
            DatiAnagrafe.DataInizioContributivo = DataFine95.AddDays(1)
        ElseIf DatiAnagrafe.TipoCalcoloPensione = "C" Then
            ' For C, counts back InizioRuoloMesi months from DataImmissioneEconomica, taking that
            ' value from DatiAnagrafe.C_Pensione_CalcoliDatiUtili.
            DatiAnagrafe.DataInizioContributivo = DatiAnagrafe.DataImmissioneEconomica.AddMonths(-DatiAnagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloMesi)
        End If

    End Sub

End Class
