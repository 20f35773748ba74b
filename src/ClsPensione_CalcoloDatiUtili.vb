''' <summary>
''' Computes the pension and severance service figures for one employee and writes them as a row of
''' the DatiUtiliPensione result table. Setters for the service start and end dates, and for each
''' table entry's years, months, days and validity flags, write into C_TabellaDatiUtili and then
''' rerun Ricalcola_InDatiUtili unless CkRicalcola is False. That method deletes the earlier 'CL'
''' rows and checks the personal data. It then runs TrovaDatiFigurativi, which dates the pre-role
''' credited period back from the service start, and CalcolaPercentualiPensione, which measures
''' service up to each cutoff date and turns it into percentages. Last,
''' AggiornaRigaDatiUtiliPensione adds the new row. The order matters because every span in the
''' percentage step is measured from _DataFigurativaInizioPreruolo, which only TrovaDatiFigurativi
''' sets, and all periods are counted on a 360-day year of 30-day months.
''' </summary>
Public Class ClsPensione_CalcoloDatiUtili
    Inherits ClsValori_DatiUtili
    ''' <summary>
    ''' Table of service entries by index that every getter and setter below goes through, taken
    ''' from VbAvvioPensione.CAV_TabellaDatiUtili when the object is created. Entries 2 to 9 feed
    ''' the pre-role credited period, 10 onwards the credited day totals, and entries 1 and 14 are
    ''' copied to the result row as role and totalization figures.
    ''' </summary>
    Friend C_TabellaDatiUtili As CslTabellaDatiUtiliPensione = VbAvvioPensione.CAV_TabellaDatiUtili
    ''' <summary>
    ''' Row added by the latest AggiornaRigaDatiUtiliPensione call; each recalculation adds a new
    ''' one rather than updating this one.
    ''' </summary>
    Dim RigaDatiUtiliPensione As DataRow
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Last validation message from MesiUtiliPensione2019, built as _DatoErrore followed by the
    ''' reason; the shown methods only overwrite it, they never clear it on success.
    ''' </summary>
    Friend DatoErrore As String = ""
    Dim _DatoErrore As String = "Dati Utili Pensione: "
    Dim GiorniFigurativiPrima77 As Integer = 30
    Dim GiorniFigurativiPrima86 As Integer = 9
    Dim _DataInizioruolo As DateTime
    Dim _DataCorrente As DateTime
    ''' <summary>
    ''' Defaults to True, so the part-time deduction in MesiUtiliPensione2019 applies to every
    ''' cutoff except the Fine95 one unless a caller switches it off.
    ''' </summary>
    Dim _CKPartTime As Boolean = True
    Dim _CKOrfanodiGuerra As Boolean
    Dim _TipoServizi As String
    Dim _Spiega As String = ""

    ''' <summary>
    ''' Filled by the DataFine2011 call in CalcolaPercentualiPensione with the unrounded years,
    ''' months and days up to that date.
    ''' </summary>
    Dim _PensioneAnniFine2011 As Integer = 0

    Dim _PensioneMesiFine2011 As Integer = 0

    Dim _PensioneGiorniFine2011 As Integer = 0


    Dim _PensioneGiorniPreruolo As Integer = 0

    ''' <summary>
    ''' Starts at DataErrata, so MesiUtiliPensione2019 rejects every span until TrovaDatiFigurativi
    ''' has stored a real date.
    ''' </summary>
    Dim _DataFigurativaInizioPreruolo As Date = DataErrata
    ''' <summary>
    ''' TrovaDatiFigurativi adds to this total on every run, over entries 2 to 9 whatever their
    ''' validity flag.
    ''' </summary>
    Dim _GiorniTotFigurativi_Preruolo As Integer = 0
    Friend CodiceDipende As String
    Friend CodiceTipoDato As String = "CL"
    Friend DataPensione As DateTime
    Friend TipoPensione As String = "C"
    ''' <summary>
    ''' Ceiling applied to Fine2011Perc and DataPensionePerc. It must be set before recalculating,
    ''' because at its default of 0 any positive percentage at those two dates is cut to 0.
    ''' </summary>
    Friend PercentualeMassimaRetributivo As Single = 0
    ''' <summary>
    ''' Setting the start date writes it into the table through its default property with True and
    ''' recalculates at once, so every derived value and the result row follow the new date.
    ''' </summary>
    Public Property DataInizioruolo() As DateTime
        Get
            Return _DataInizioruolo
        End Get
        Set(ByVal Value As DateTime)
            _DataInizioruolo = Value
            C_TabellaDatiUtili(True) = Value
            Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' The getter returns _DataCorrente, which Ricalcola_InDatiUtili replaces with
    ''' DatiAnagrafe.DataCessazioneLavoro when it is not a valid date; that replacement is not
    ''' written into the table.
    ''' </summary>
    Public Property DataFineRuolo() As DateTime
        Get
            Return _DataCorrente
        End Get
        Set(ByVal Value As DateTime)
            _DataCorrente = Value
            C_TabellaDatiUtili.DataTermineRuolo(True) = Value
            Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property: reads always pass True to the table, while writes pass
    ''' CkRicalcola, so a caller can set several entries with False and recalculate once at the end.
    ''' Mesi, Giorni, ValidoPensione and ValidoBuonuscita follow the same pattern.
    ''' </summary>
    Default Friend Property Anni(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.Anni(Indice, True)
        End Get
        Set(ByVal value As Integer)
            C_TabellaDatiUtili.Anni(Indice, CkRicalcola) = value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    Friend Property Mesi(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.Mesi(Indice, True)
        End Get
        Set(ByVal value As Integer)
            C_TabellaDatiUtili.Mesi(Indice, CkRicalcola) = value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    Friend Property Giorni(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.Giorni(Indice, True)
        End Get
        Set(ByVal value As Integer)
            C_TabellaDatiUtili.Giorni(Indice, CkRicalcola) = value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' TrovaDatiFigurativi counts an entry only when this reads -1, the integer value of True in
    ''' VB.
    ''' </summary>
    Friend Property ValidoPensione(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.ValidoPensione(Indice, True)
        End Get
        Set(ByVal value As Integer)
            C_TabellaDatiUtili.ValidoPensione(Indice, CkRicalcola) = value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    Friend Property ValidoBuonuscita(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.ValidoBuonuscita(Indice, True)
        End Get
        Set(ByVal value As Integer)
            C_TabellaDatiUtili.ValidoBuonuscita(Indice, CkRicalcola) = value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' Changing the flag alone does not touch the table; the recalculation picks it up in every
    ''' MesiUtiliPensione2019 call except the Fine95 one.
    ''' </summary>
    Friend Property CKPartTime(Optional ByVal CkRicalcola As Boolean = True) As Boolean
        Get
            Return _CKPartTime
        End Get
        Set(ByVal Value As Boolean)
            _CKPartTime = Value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    Friend Property CKOrfanodiGuerra(Optional ByVal CkRicalcola As Boolean = True) As Boolean
        Get
            Return _CKOrfanodiGuerra
        End Get
        Set(ByVal Value As Boolean)
            _CKOrfanodiGuerra = Value
            If CkRicalcola = True Then Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other indexed setters this one never recalculates and always passes True; the
    ''' getter ignores Indice and returns the last value set for any index.
    ''' </summary>
    Friend Property TipoServizi(ByVal Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As String
        Get
            Return _TipoServizi
        End Get
        Set(ByVal Value As String)
            _TipoServizi = Value
            C_TabellaDatiUtili.TipoServizi(Indice, True) = Value
        End Set
    End Property

    ''' <summary>
    ''' Role-period figures read from table entry 1, the same values copied into the Ruolo columns
    ''' of the result row.
    ''' </summary>
    Public ReadOnly Property AnniRuoloPensione() As Integer
        Get
            Return C_TabellaDatiUtili.Anni(1, True)
        End Get
    End Property

    Public ReadOnly Property MesiRuoloPensione() As Integer
        Get
            Return C_TabellaDatiUtili.Mesi(1, True)
        End Get
    End Property

    Public ReadOnly Property GiorniRuoloPensione() As Integer
        Get
            Return C_TabellaDatiUtili.Giorni(1, True)
        End Get
    End Property

    ''' <summary>
    ''' Totals up to the pension date as the table reports them; the ConCumulo variants below come
    ''' from separate table members.
    ''' </summary>
    Friend ReadOnly Property AnniPensione_DataPensione() As Integer
        Get
            Return C_TabellaDatiUtili.AnniPensione_DataPensione
        End Get
    End Property

    Friend ReadOnly Property MesiPensione_Datapensione() As Integer
        Get
            Return C_TabellaDatiUtili.MesiPensione_DataPensione
        End Get
    End Property

    Friend ReadOnly Property GiorniPensione_DataPensione() As Integer
        Get
            Return C_TabellaDatiUtili.GiorniPensione_DataPensione
        End Get
    End Property
    Friend ReadOnly Property AnniPensioneConCumulo_Datapensione() As Integer
        Get
            Return C_TabellaDatiUtili.AnniPensioneConCumulo_DataPensione
        End Get
    End Property

    Friend ReadOnly Property MesiPensioneConCumulo_Datapensione() As Integer
        Get
            Return C_TabellaDatiUtili.MesiPensioneConCumulo_DataPensione
        End Get
    End Property

    Friend ReadOnly Property GiorniPensioneConCumulo_DataPensione() As Integer
        Get
            Return C_TabellaDatiUtili.GiorniPensioneConCumulo_DataPensione
        End Get
    End Property

    ''' <summary>
    ''' Totals at the end of the pension year, read straight from the table without rounding.
    ''' </summary>
    Friend ReadOnly Property PensioneAnniFineAnno() As Integer
        Get
            Return C_TabellaDatiUtili.AnniPensione_FineAnnoPensione
        End Get
    End Property

    Friend ReadOnly Property PensioneMesiFineAnno() As Integer
        Get
            Return C_TabellaDatiUtili.MesiPensione_FineAnnoPensione
        End Get
    End Property

    Friend ReadOnly Property AnniTotaliBuonuscita() As Integer
        Get
            Return C_TabellaDatiUtili.AnniBuonuscita
        End Get
    End Property

    Friend ReadOnly Property MesiTotaliBuonuscita() As Integer
        Get
            Return C_TabellaDatiUtili.MesiBuonuscita
        End Get
    End Property

    Friend ReadOnly Property GiorniTotaliBuonuscita() As Integer
        Get
            Return C_TabellaDatiUtili.GiorniBuonuscita
        End Get
    End Property

    ''' <summary>
    ''' Rounds the severance service to whole years: more than 14 days count as a month, then more
    ''' than 6 months count as a year. For example 10 years 6 months 20 days becomes 10 years 7
    ''' months and then 11 years, while 10 years 6 months 10 days stays 10.
    ''' </summary>
    Friend ReadOnly Property AnniUtiliBuonuscita() As Integer
        Get
            Dim Mesi, Giorni, AA As Integer
            Giorni = C_TabellaDatiUtili.GiorniBuonuscita
            Mesi = C_TabellaDatiUtili.MesiBuonuscita
            AA = C_TabellaDatiUtili.AnniBuonuscita
            If Giorni > 14 Then
                Mesi = Mesi + 1
                ' A month count of exactly 12 is not carried here, but the test below still adds
                ' one year, so 10 years 11 months 20 days also gives 11.
                If Mesi > 12 Then
                    AA = AA + Mesi \ 12
                    Mesi = Mesi Mod 12
                End If
            End If
            If Mesi > 6 Then AA = AA + 1
            Return AA
        End Get
    End Property


    ''' <summary>
    ''' Service up to the Fine95 cutoff in whole months, from the values CalcolaPercentualiPensione
    ''' stores.
    ''' </summary>
    Friend ReadOnly Property MesiTotFine95() As Integer
        Get
            Return Fine95Anni * 12 + Fine95Mesi
        End Get
    End Property


    ''' <summary>
    ''' Credited days of entries 10 to 13 only; entry 14 is left out here, whereas
    ''' MesiUtiliPensione2019 sums from 10 up to an index chosen by the end date.
    ''' </summary>
    Friend ReadOnly Property GiorniTotFigurativi() As Integer
        Get
            Return C_TabellaDatiUtili.GiorniTotaliPensione(10) + C_TabellaDatiUtili.GiorniTotaliPensione(11) + C_TabellaDatiUtili.GiorniTotaliPensione(12) + C_TabellaDatiUtili.GiorniTotaliPensione(13)
        End Get
    End Property

    Friend ReadOnly Property CodiceTipoCalcoloPensione() As String
        Get
            Return C_TabellaDatiUtili.CodiceTipoCalcoloPensione
        End Get
    End Property

    Friend ReadOnly Property Mesida92() As Integer
        Get
            Return C_TabellaDatiUtili.MesiDa92
        End Get
    End Property
    ''' <summary>
    ''' DataErrata before the first recalculation, or when the computed date fell on or before 1
    ''' January 1950.
    ''' </summary>
    Friend ReadOnly Property DataFigurativaInizioPreruolo As Date
        Get
            Return _DataFigurativaInizioPreruolo
        End Get
    End Property

    ''' <summary>
    ''' Returns False after a message at the first failed check or caught exception, and True once
    ''' the new row is added. AzzeraValoriCalcolati runs and the 'CL' rows are deleted before any
    ''' check, so a failed check leaves no result row rather than a stale one.
    ''' </summary>
    Friend Function Ricalcola_InDatiUtili() As Boolean
        Dim RigaDati As DataRow
        Try
            Call AzzeraValoriCalcolati()
            Dim RowDatiUtili As DataRow()
            RowDatiUtili = DsCalcoli.DatiUtiliPensione.Select("CodiceTipodato= 'CL'")
            For Each RigaDati In RowDatiUtili
                RigaDati.Delete()
            Next
        Catch ex As Exception
            MostraErrore(ex, "Ricalcola Datiutili - Rimuove Riga", "")
            Return False
        End Try

        Dim Mess As String
        Dim Stile As Short
        ' Each check below shows its message through MsgBar and stops before any calculation;
        ' table values already set by the caller stay, but the result is not rebuilt. A birth date
        ' on or after the cessation date is rejected as well.
        If DatiAnagrafe.DataNascita <= DateSerial(1930, 1, 1) Then
            Mess = "La data di nascita sembra errata -PAN"
            Stile = 0
            MsgBar(Mess, Stile)
            Return False
        End If
        If DatiAnagrafe.DataNascita >= DatiAnagrafe.DataCessazioneLavoro Then
            Mess = "La data di nascita non può essere successiva alla data di calcolo -PAN"
            Stile = 0
            MsgBar(Mess, Stile)
            Return False
        End If
        ' UCase lets lowercase input pass; anything other than M or F stops the calculation.
        If UCase(DatiAnagrafe.Sesso) <> "M" And UCase(DatiAnagrafe.Sesso) <> "F" Then
            Mess = "Non è stato specificato il sesso -PAN"
            Stile = 0
            MsgBar(Mess, Stile)
            Return False
        End If
        If DsArchivi.Tables("RequisitiPensioneAnticipata").Rows.Count <= 0 Then
            Mess = "Manca archivio date pensione anticipata - PAN"
            Stile = 0
            MsgBar(Mess, Stile)
            Return False
        End If
        If _DataInizioruolo <= DataErrata Then
            Mess = "Manca la data di inizio Servizio - PAN"
            Stile = 0
            MsgBar(Mess, Stile)
            Return False
        End If
        ' An unset end date falls back to the cessation date; only when both are unset does the
        ' calculation stop.
        If _DataCorrente <= DataErrata Then
            _DataCorrente = DatiAnagrafe.DataCessazioneLavoro
            If _DataCorrente <= DataErrata Then
                Mess = "Manca la data di pensione - PAN"
                Stile = 0
                MsgBar(Mess, Stile)
                Return False
            End If
        End If
        ' TrovaDatiFigurativi must run first, because CalcolaPercentualiPensione measures every
        ' span from the date it sets. CalcolaPercentualiPensione catches its own exceptions, so a
        ' failure there is reported but does not stop the row from being written.
        Try
            Call TrovaDatiFigurativi()
            Call CalcolaPercentualiPensione()
        Catch ex As Exception
            MostraErrore(ex, "Crea Riga DatiUtili", "")
            Return False
        End Try

        Try
            Dim PartTimeAnni, PartTimeMesi As Integer
            PartTimeAnni = 0
            PartTimeMesi = 0
            ' The inherited part-time figures are assigned only when CalcolaMesiPartTime returns
            ' True; otherwise this method does not assign them before the row is written.
            If CalcolaMesiPartTime(DatiAnagrafe.DataCessazioneLavoro, PartTimeAnni, PartTimeMesi) Then
                Me.PartTimeAnni = PartTimeAnni
                Me.PartTimeMesi = PartTimeMesi
            End If
            Call AggiornaRigaDatiUtiliPensione()
        Catch ex As Exception
            MostraErrore(ex, "Crea Riga DatiUtili", "")
            Return False
        End Try
        Return True


    End Function

    ''' <summary>
    ''' Adds up the years, months and days of entries 2 to 9 flagged valid, normalizes them on
    ''' 30-day months and 12-month years, and asks TrovaDataFigurativa for the date that lies that
    ''' far before the service start.
    ''' </summary>
    Private Sub TrovaDatiFigurativi()
        Dim Anni, Mesi, Giorni As Integer
        Dim Data_Figurativa As Date
        Dim Ind As Integer

        Anni = 0
        Mesi = 0
        Giorni = 0
        For Ind = 2 To 9
            If C_TabellaDatiUtili.ValidoPensione(Ind, True) = -1 Then
                Anni = Anni + C_TabellaDatiUtili.Anni(Ind, True)
                Mesi = Mesi + C_TabellaDatiUtili.Mesi(Ind, True)
                Giorni = Giorni + C_TabellaDatiUtili.Giorni(Ind, True)
            End If
            ' This running total takes every entry from 2 to 9, valid or not, and adds to whatever
            ' the field already holds.
            _GiorniTotFigurativi_Preruolo = _GiorniTotFigurativi_Preruolo + C_TabellaDatiUtili.GiorniTotaliPensione(Ind)
        Next
        ' Example: 3 years 14 months 45 days becomes 3 years 15 months 15 days, then 4 years 3
        ' months 15 days.
        Mesi = Mesi + Giorni \ 30
        Giorni = Giorni Mod 30
        Anni = Anni + Mesi \ 12
        Mesi = Mesi Mod 12
        ' Preset because TrovaDataFigurativa leaves its argument untouched when it gives up after
        ' its step limit.
        Data_Figurativa = DataErrata
        Call TrovaDataFigurativa(Data_Figurativa, _DataInizioruolo, Anni, Mesi, Giorni)
        ' A date on or before 1 January 1950 is reported in a message box and replaced by
        ' DataErrata, which MesiUtiliPensione2019 then rejects, so every cutoff figure comes out
        ' as zero.
        If Data_Figurativa <= #1/1/1950# Then
            MsgBox("Attenzione i dati inseriti sembrano errati -  Calcolo probabilemente errato")
            _DataFigurativaInizioPreruolo = DataErrata
        Else
            _DataFigurativaInizioPreruolo = Data_Figurativa
        End If

    End Sub

    ''' <summary>
    ''' Searches day by day for the date from which the span to Data_InizioRuolo, as CalcDiffDate
    ''' measures it, equals the given years, months and days. The target is first flattened to
    ''' 360-day units, e.g. 2 years 3 months 10 days gives 720 + 90 + 10 = 820.
    ''' </summary>
    Private Sub TrovaDataFigurativa(ByRef Data_Figurativa As DateTime, ByVal Data_InizioRuolo As Date, ByVal _AP As Integer, ByVal _MP As Integer, ByVal _GP As Integer)
        Dim AA, MM, GG As Integer
        Dim Data_Temp As Date
        Dim GiorniTot, GiorniNew, Diff, DiffMese, MeseAtt As Integer
        Dim Conta As Integer = 0
        AA = 0
        MM = 0
        GG = 0
        GiorniTot = _AP * 360 + _MP * 30 + _GP ' perchè cosi si unifica tutto 

        ' The search starts on the first of the start month, moved back _AP years and _MP + 1
        ' months. For a start of 15 March 2000 and 2 years 3 months it begins on 1 November 1997,
        ' a little earlier than the target, and then walks towards it.
        Data_Temp = DateSerial(Data_InizioRuolo.Year, Data_InizioRuolo.Month, 1)
        Data_Temp = Data_Temp.AddYears(-_AP)
        Data_Temp = Data_Temp.AddMonths(-(_MP + 1))
        Do
            ' MeseAtt is the length of Data_Temp's month, so DiffMese is 0 for 30-day months, -1
            ' for 31-day months and 1 or 2 for February; its absolute value is the tolerance
            ' allowed below.
            MeseAtt = DateSerial(Data_Temp.Year, Data_Temp.Month + 1, 1).AddDays(-1).Day
            DiffMese = 30 - MeseAtt
            CalcDiffDate(Data_Temp, Data_InizioRuolo, AA, MM, GG, False)
            GiorniNew = AA * 360 + MM * 30 + GG
            Diff = GiorniTot - GiorniNew
            ' An exact match of years, months and days ends the search. Otherwise a 360-day
            ' difference no larger than the month-length tolerance is accepted, so in a 31-day
            ' month a one-day miss is enough.
            If AA = _AP And MM = _MP And GG = _GP Then
                Data_Figurativa = Data_Temp
                Exit Do
            End If
            If Math.Abs(Diff) <= Math.Abs(DiffMese) Then
                Data_Figurativa = Data_Temp
                Exit Do
            End If
            ' A positive Diff means the measured span is still too short, so the start moves one
            ' day earlier; a negative one moves it a day later.
            If Diff > 0 Then
                Data_Temp = Data_Temp.AddDays(-1)
            ElseIf Diff < 0 Then
                Data_Temp = Data_Temp.AddDays(1)
            End If
            Conta = Conta + 1
            ' After 301 steps the method returns without assigning Data_Figurativa, leaving the
            ' caller's value in place.
            If Conta > 300 Then Exit Sub
        Loop

    End Sub

    ''' <summary>
    ''' Adds one new row to TabellaDatiUtili and fills it with dates and ages from DatiAnagrafe,
    ''' table totals, and the cutoff figures and percentages from CalcolaPercentualiPensione. Any
    ''' exception is reported with its stack trace and gives False, and a row already added stays in
    ''' the table with the columns filled so far.
    ''' </summary>
    Friend Function AggiornaRigaDatiUtiliPensione() As Boolean
        Try
            Dim NomeRiga As String = "C0"
            ' When TabellaDatiUtili has no columns yet it is bound to DsCalcoli.DatiUtiliPensione
            ' and emptied; after that, rows are only added here.
            If TabellaDatiUtili.Columns.Count = 0 Then

                TabellaDatiUtili = DsCalcoli.DatiUtiliPensione
                TabellaDatiUtili.Clear()
            End If
            ' Rows.Add with no values creates a row with column defaults and adds it to the table
            ' before any field is filled.
            RigaDatiUtiliPensione = TabellaDatiUtili.Rows.Add()
            RigaDatiUtiliPensione("DataPensioneVecchiaia") = DatiAnagrafe.DataPensioneVecchiaia
            RigaDatiUtiliPensione("DataPensioneAnticipata") = DataPensioneAnticipata
            RigaDatiUtiliPensione("DataPensioneQuota100") = DataPensioneQuota100
            RigaDatiUtiliPensione("DataPensioneAnticipata_Fornero") = DataPensioneAnticipata_Fornero
            RigaDatiUtiliPensione("DataPensione") = DatiAnagrafe.DataPensione
            RigaDatiUtiliPensione("TipoPensione") = DatiAnagrafe.NomeTipoPensione
            RigaDatiUtiliPensione("TipoCalcoloPensione") = DatiAnagrafe.NomeTipoCalcoloPensione


            RigaDatiUtiliPensione("EtaAnniFineAnnoPensione") = DatiAnagrafe.EtaAnnifineAnnoPensione
            RigaDatiUtiliPensione("EtaMesiFineAnnoPensione") = DatiAnagrafe.EtaMesifineAnnoPensione


            RigaDatiUtiliPensione("EtaAnniDataPensione") = DatiAnagrafe.EtaAnniDataPensione
            RigaDatiUtiliPensione("EtaMesiDataPensione") = DatiAnagrafe.EtaMesiDataPensione
            RigaDatiUtiliPensione("CKOrfanodiGuerra") = DatiAnagrafe.OrfanoGuerra
            RigaDatiUtiliPensione("MesiConvenzionaliBuon") = DatiAnagrafe.MesiConvenzionaliBuon
            RigaDatiUtiliPensione("AnniRuoloPensione") = C_TabellaDatiUtili.Anni(1, True)
            RigaDatiUtiliPensione("MesiRuoloPensione") = C_TabellaDatiUtili.Mesi(1, True)
            RigaDatiUtiliPensione("GiorniRuoloPensione") = C_TabellaDatiUtili.Giorni(1, True)
            RigaDatiUtiliPensione("AnniTotaliPensione") = C_TabellaDatiUtili.AnniPensione_DataPensione
            RigaDatiUtiliPensione("MesiTotaliPensione") = C_TabellaDatiUtili.MesiPensione_DataPensione
            RigaDatiUtiliPensione("GiorniTotaliPensione") = C_TabellaDatiUtili.GiorniPensione_DataPensione
            RigaDatiUtiliPensione("AnniTotalizzazione") = C_TabellaDatiUtili.Anni(14, True)
            RigaDatiUtiliPensione("MesiTotalizzazione") = C_TabellaDatiUtili.Mesi(14, True)
            RigaDatiUtiliPensione("GiorniTotalizzazione") = C_TabellaDatiUtili.Giorni(14, True)

            RigaDatiUtiliPensione("AnniTotaliPensioneConCumulo") = C_TabellaDatiUtili.AnniPensioneConCumulo_DataPensione
            RigaDatiUtiliPensione("MesiTotaliPensioneConCumulo") = C_TabellaDatiUtili.MesiPensioneConCumulo_DataPensione
            RigaDatiUtiliPensione("GiorniTotaliPensioneConCumulo") = C_TabellaDatiUtili.GiorniPensioneConCumulo_DataPensione


            RigaDatiUtiliPensione("PensioneAnniFineAnno") = C_TabellaDatiUtili.AnniPensione_FineAnnoPensione
            RigaDatiUtiliPensione("PensioneMesiFineAnno") = C_TabellaDatiUtili.MesiPensione_FineAnnoPensione
            RigaDatiUtiliPensione("PartTimeCK") = DatiAnagrafe.CkPartTimeP
            RigaDatiUtiliPensione("PartTimeAnni") = Me.PartTimeAnni
            RigaDatiUtiliPensione("PartTimeMesi") = Me.PartTimeMesi
            RigaDatiUtiliPensione("Fine92Anni") = Fine92Anni
            RigaDatiUtiliPensione("Fine92Mesi") = Fine92Mesi
            RigaDatiUtiliPensione("Fine92Perc") = Fine92Perc
            RigaDatiUtiliPensione("Fine95Anni") = Fine95Anni
            RigaDatiUtiliPensione("Fine95Mesi") = Fine95Mesi
            RigaDatiUtiliPensione("Fine95Perc") = Fine95Perc
            RigaDatiUtiliPensione("Fine97Anni") = Fine97Anni
            RigaDatiUtiliPensione("Fine97mesi") = Fine97Mesi
            RigaDatiUtiliPensione("Fine97Perc") = Fine97Perc
            RigaDatiUtiliPensione("Fine2011Anni") = Fine2011Anni
            RigaDatiUtiliPensione("Fine2011Mesi") = Fine2011Mesi
            RigaDatiUtiliPensione("Fine2011Perc") = Fine2011Perc

            RigaDatiUtiliPensione("DataPensioneAnni") = DataPensioneAnni
            RigaDatiUtiliPensione("DataPensioneMesi") = DataPensioneMesi
            RigaDatiUtiliPensione("DataPensionePerc") = DataPensionePerc

            RigaDatiUtiliPensione("PercentualeContributivo") = PercentualeContributivo

            ' Overwrites the name written above with the code from the table, so the row ends up
            ' holding the code.
            RigaDatiUtiliPensione("TipoCalcoloPensione") = CodiceTipoCalcoloPensione

            ' The rounded severance years and the raw years, months and days are stored side by
            ' side.
            RigaDatiUtiliPensione("AnniUtiliBuonuscita") = AnniUtiliBuonuscita
            RigaDatiUtiliPensione("AnniTotaliBuonuscita") = AnniTotaliBuonuscita
            RigaDatiUtiliPensione("MesiTotaliBuonuscita") = MesiTotaliBuonuscita
            RigaDatiUtiliPensione("GiorniTotaliBuonuscita") = GiorniTotaliBuonuscita
            RigaDatiUtiliPensione("CodiceDipende") = DatiAnagrafe.CodiceDipende
            RigaDatiUtiliPensione("Spiega") = Spiega
        Catch WW As Exception
            MostraErrore(WW, "Aggiorna riga Dati utili" & WW.StackTrace, "")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Measures service from _DataFigurativaInizioPreruolo to each cutoff date with
    ''' MesiUtiliPensione2019, keeps the rounded years and months in the inherited fields, and turns
    ''' each total in months into a percentage with CalcolaPercentualeRetributivo. Every percentage
    ''' call gets the months up to 31 December 1994 as its first argument. It ends with the
    ''' contributive percentage for the rounded age at the pension date, and exceptions are only
    ''' reported, so the fields after a failure are not assigned.
    ''' </summary>
    Public Sub CalcolaPercentualiPensione()
        Dim GiorniPart As Integer
        Dim MesiPart As Integer
        Dim AnniTemp As Integer

        Dim DataPensioneMTutali As Integer

        Dim PensioneggPreruolo As Integer
        Dim PensionelMesiPreruolo As Integer
        Dim PensionelAnniPreruolo As Integer

        Dim Pensionegg2011 As Integer
        Dim PensionelMesi2011 As Integer
        Dim PensionelAnni2011 As Integer

        Dim GiorniCessazione, MesiCessazione, AnniCessazione As Integer

        Dim Data177 As DateTime
        Dim Mesi97 As Integer
        Dim Mesi92 As Integer
        Dim Anni95 As Integer
        Dim MesiTot95 As Integer
        Dim Anni2011 As Integer
        Dim DataPensione As DateTime
        Try
            PensioneggPreruolo = 0
            PensionelMesiPreruolo = 0
            PensionelAnniPreruolo = 0
            Pensionegg2011 = 0
            PensionelMesi2011 = 0
            PensionelAnni2011 = 0
            Data177 = DatiAnagrafe.DataImmissioneEconomica
            ' The Fine95 call passes False for part time, unlike every other call here, so that
            ' figure is never reduced for part-time months.
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DataFine95, Pensionegg2011, PensionelMesi2011, PensionelAnni2011, Fine95Mesi, Fine95Anni, 0, False)
            Anni95 = (Fine95Anni * 12) + Fine95Mesi
            If Anni95 < 0 Then Anni95 = 0
            ' The months up to 31 December 1994, taken with part time, become MesiTot95, the first
            ' argument of every percentage call below.
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DateSerial(1994, 12, 31), Pensionegg2011, PensionelMesi2011, PensionelAnni2011, Fine94Mesi, Fine94Anni, 0, _CKPartTime)
            MesiTot95 = Fine94Anni * 12 + Fine94Mesi
            ' The unrounded outputs of these calls land in scratch variables that later calls
            ' overwrite; only the rounded years and months are kept.
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DataInizioruolo, PensioneggPreruolo, PensionelMesiPreruolo, PensionelAnniPreruolo, InizioRuoloMesi, InizioRuoloAnni, 0, _CKPartTime)

            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DataFine92, PensioneggPreruolo, PensionelMesiPreruolo, PensionelAnniPreruolo, Fine92Mesi, Fine92Anni, 0, _CKPartTime)
            Mesi92 = (Fine92Anni * 12) + Fine92Mesi
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DateSerial(1997, 12, 31), PensioneggPreruolo, PensionelMesiPreruolo, PensionelAnniPreruolo, Fine97Mesi, Fine97Anni, 0, _CKPartTime)
            Mesi97 = (Fine97Anni * 12) + Fine97Mesi
            ' Unlike the calls above, the 2011 call keeps its unrounded years, months and days in
            ' the class fields.
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DataFine2011, _PensioneGiorniFine2011, _PensioneMesiFine2011, _PensioneAnniFine2011, Fine2011Mesi, Fine2011Anni, 0, _CKPartTime)
            Anni2011 = (Fine2011Anni * 12) + Fine2011Mesi
            If Anni2011 < 0 Then Anni2011 = 0

            ' The span to the cessation date is stored twice, as DataPensione and as
            ' DataCessazione figures, and its capped percentage is likewise copied to
            ' DataCessazionePerc.
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DatiAnagrafe.DataCessazioneLavoro, GiorniCessazione, MesiCessazione, AnniCessazione, DataPensioneMesi, DataPensioneAnni, 0, _CKPartTime)
            DataPensioneMTutali = (DataPensioneAnni * 12) + DataPensioneMesi
            DataCessazioneAnni = DataPensioneAnni
            DataCessazioneMesi = DataPensioneMesi
            ' The result of MesiUtiliPensione2019 is ignored, so a rejected span yields 0 months,
            ' and that 0 is what reaches these percentage calls.
            Call CalcolaPercentualeRetributivo(MesiTot95, Mesi92, Fine92Perc)
            Call CalcolaPercentualeRetributivo(MesiTot95, Anni95, Fine95Perc)
            Call CalcolaPercentualeRetributivo(MesiTot95, Mesi97, Fine97Perc)
            Call CalcolaPercentualeRetributivo(MesiTot95, Anni2011, Fine2011Perc)
            If Fine2011Perc > PercentualeMassimaRetributivo Then
                Fine2011Perc = PercentualeMassimaRetributivo
            End If
            Call CalcolaPercentualeRetributivo(MesiTot95, DataPensioneMTutali, DataPensionePerc)
            If DataPensionePerc > PercentualeMassimaRetributivo Then
                DataPensionePerc = PercentualeMassimaRetributivo
            End If
            DataCessazionePerc = DataPensionePerc
            DataPensione = DatiAnagrafe.DataPensione
            AnniTemp = DatiAnagrafe.EtaAnniDataPensione
            MesiPart = DatiAnagrafe.EtaMesiDataPensione
            GiorniPart = DatiAnagrafe.EtaGiorniDataPensione
            ' Rounds the age at the pension date to months. More than 14 days add a month, and
            ' reaching 12 months carries a year. For example, 64 years 5 months 20 days becomes 64
            ' years 6 months.
            If GiorniPart > 14 Then
                MesiPart = MesiPart + 1
                If MesiPart >= 12 Then
                    AnniTemp = AnniTemp + 1
                    MesiPart = MesiPart - 12
                End If
            End If

            ' The age rounded above, not the exact one, selects the contributive percentage.
            PercentualeContributivo = ImpPercentualeContributivo(DataPensione, AnniTemp, MesiPart, 0)

        Catch VV As Exception
            MostraErrore(VV, "Calcola Percentuali Pensione", "")
        End Try
    End Sub


    ''' <summary>
    ''' Measures service from Datainizio to DataFine in 360-day units, adding the credited days of
    ''' table entries from 10 up to the index TrovaIndiceFinale picks for DataFine. It returns the
    ''' total twice: exact in years, months and days, and rounded in years and months after any
    ''' part-time deduction. All outputs are zeroed first, so on a rejected date the caller gets
    ''' zeros and False.
    ''' </summary>
    Private Function MesiUtiliPensione2019(ByVal Datainizio As DateTime,
 ByVal DataFine As DateTime,
 ByRef GiorniUtili As Integer,
 ByRef MesiUtili As Integer,
 ByRef AnniUtili As Integer,
 ByRef MesiArrot As Integer,
 ByRef AnniArrot As Integer,
 ByRef FlagTipoCalcolo As Integer,
 ByVal FlagPartTime As Boolean) As Boolean
        ' le pensioni prima dell’introduzione del metodo contributivo erano calcolate utilizzando anziane ì fino ad 11 caselle:
        ' Casella
        ' 1 Costituzione del rapporto
        ' 2 Riscatto Laurea
        ' 3 Riscatto militari
        ' 4 Figurativi Pre-ruolo
        ' 5 Totalizzazioni
        ' 6 Figurativi Post-ruolo

        Dim GiorniPost As Integer
        Dim GiorniPrerUOLO As Integer
        Dim GiorniRiscMilit As Integer
        Dim GiorniRiscLaurea As Integer
        Dim GiorniTotalizzazione As Integer

        GiorniUtili = 0
        MesiUtili = 0
        AnniUtili = 0
        MesiArrot = 0
        AnniArrot = 0

        GiorniPrerUOLO = C_TabellaDatiUtili.GiorniTotaliPensione(10)
        GiorniRiscLaurea = C_TabellaDatiUtili.GiorniTotaliPensione(11)
        GiorniRiscMilit = C_TabellaDatiUtili.GiorniTotaliPensione(12)
        GiorniPost = C_TabellaDatiUtili.GiorniTotaliPensione(13)
        GiorniTotalizzazione = C_TabellaDatiUtili.GiorniTotaliPensione(14)

        Dim DataFinePensione As DateTime
        Dim InizioRuolo As DateTime
        Try
            ' Either date equal to DataErrata, a start on or before 1 January 1950, or an end
            ' after 31 December of the cessation year stops the method with a reason in
            ' DatoErrore.
            If Datainizio = DataErrata Or DataFine = DataErrata Then
                DatoErrore = _DatoErrore & "Le date sembrano errate"
                Return False
            End If
            InizioRuolo = Datainizio
            DataFinePensione = DatiAnagrafe.DataCessazioneLavoro
            If Datainizio <= DateSerial(1950, 1, 1) Then
                DatoErrore = _DatoErrore & "La data di immissione sembra errata"
                Return False
            End If
            ' An end anywhere within the cessation year is still accepted, even after the
            ' cessation date itself.
            If DataFine > DateSerial(DataFinePensione.Year, 12, 31) Then
                DatoErrore = _DatoErrore & "La data di fine periodo è successiva alla cessazione dal servizio"
                Return False
            End If

            ' ed 11 contatori:
            '  c01 servizio di ruolo
            '  c02 servizi in CPDEL (lettura fascicolo)e valutati 
            '  c03 part time
            '  c04 abbondanza ed arricchimento
            '  c05 servizi alle dipendenze di Enti o altre casse soppresse o in sopranumero
            '  c06 riscatto corso legale laurea
            '  c07 riscatto servizio militare presso la CPDEL
            '  c08 servizi figurativi prima del 30/04/1977
            '  c09 servizi figurativi prima del 30/04/1986
            '   c10 figurativi  pre-immissione
            '   c11 servizi riscattati
            '   c12 servizi figurati non riscattati
            ' per ogni singola casella si deve indicare 4 dati:
            ' anni, mesi,giorni, percentuali
            Dim GiorniTot As Integer
            Dim LimiteP As Integer
            Dim AAF As Integer
            Dim GGF As Integer
            Dim Ind As Integer
            Dim GiorniBuona As Integer
            GiorniTot = 0
            LimiteP = 0
            VbClassiPensione.TrovaIndiceFinale(LimiteP, DataFine)
            ' If TrovaIndiceFinale leaves LimiteP below 10 no credited days are added.
            For Ind = 10 To LimiteP
                GiorniTot = GiorniTot + C_TabellaDatiUtili.GiorniTotaliPensione(Ind)
            Next
            AAF = 0
            GiorniBuona = 0
            GGF = 0
            ' Only a positive span is measured; an end on or before the start contributes nothing
            ' beyond the credited days.
            If DataFine > Datainizio Then
                CalcDiffDate(Datainizio, DataFine, AAF, GiorniBuona, GGF, True)
            End If
            ' CalcDiffDate's years, months and days are flattened like the credited days, e.g. 5
            ' years 2 months 3 days give 1800 + 60 + 3 = 1863.
            GiorniTot = GiorniTot + ((AAF * 360) + (GiorniBuona * 30) + GGF)

            Call DividiGiorni(GiorniTot, AnniUtili, MesiUtili, GiorniUtili, 0)

            Dim MesiPartTime As Integer
            Dim AnniPartTime As Integer
            Dim GiorniPartTime As Integer
            MesiPartTime = 0
            AnniPartTime = 0
            GiorniPartTime = 0
            ' Part time is deducted only when the flag is set, FlagTipoCalcolo is below 1 and the
            ' table reports the 'R' calculation type; every call in this class passes 0 as
            ' FlagTipoCalcolo. The part-time years and months become 30-day months, e.g. 1 year 4
            ' months gives 480 days.
            If FlagPartTime = True And FlagTipoCalcolo < 1 And CodiceTipoCalcoloPensione = "R" Then
                CalcolaMesiPartTime(DataFine, AnniPartTime, MesiPartTime)

                GiorniPartTime = ((MesiPartTime + AnniPartTime * 12) * 30)
            End If
            Dim GiorniTotaliArten As Integer
            GiorniTotaliArten = GiorniTot - GiorniPartTime

            Dim GiorniTotaliArrott As Integer
            GiorniTotaliArrott = 0
            Call DividiGiorni(GiorniTotaliArten, AnniArrot, MesiArrot, GiorniTotaliArrott, 0)
            ' For ends before DataFine2011, more than 15 leftover days round up a month; from that
            ' date on they are dropped. For example 3 years 11 months 16 days becomes 3 years 12
            ' months and, after the carry below, 4 years 0 months.
            If DataFine < DataFine2011 And GiorniTotaliArrott > 15 Then
                MesiArrot = MesiArrot + 1
            End If
            AnniArrot = AnniArrot + (MesiArrot \ 12)
            MesiArrot = MesiArrot Mod 12
            ' Negative rounded values are floored at 0, so callers never receive a negative year
            ' or month count.
            If AnniArrot < 0 Then AnniArrot = 0
            If MesiArrot < 0 Then MesiArrot = 0

        Catch ex As Exception
            MostraErrore(ex, "Calcola mesi utili Pensione", "")
            Return False
        End Try
        Return True

    End Function
End Class
