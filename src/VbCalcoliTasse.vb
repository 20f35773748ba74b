' Works out income-tax figures: the tax for an amount by brackets, a regional tax, allowances that
' shrink as income grows, and payroll reductions. CalcoloIrpef, CalcoloIrpefRegionale,
' PercMaxsuIrpef, CalcoloNoFamiliArea and CalcoloRiduzioni each open the shared connection
' CnIrpef, fill a DataSet, and close it again in Finally. They then choose the rate set in force
' by taking the latest DataInizio not after DataCalcolo. The bracket functions then take the last
' row whose ImportoIniziale is at or below the amount. DetrazioniConiuge, DetrazioniFigli,
' DetrazioniLavDip and CalcoloNoTaxArea use no data and scale a base amount by a share computed
' from where income sits between two limits.
Imports System.Data.OleDb

''' <summary>
''' The module has no fields of its own. The only shared state its functions touch is the connection
''' CnIrpef, which each load opens and closes again, and the DatiAnagrafe counts read by
''' CalcoloNoFamiliArea.
''' </summary>
Module VbCalcoliTasse

    ''' <summary>
    ''' Returns an allowance that falls linearly from its full value to zero as ImponibileLordo
    ''' rises, and is 0 outside the date window. For TipoReddito 1 at 20000 the share is
    ''' (33000-20000)/26000 = 0.5, giving 0.5*7000 = 3500. Income of 7000 or less gets the full
    ''' 7000, and 33000 or more gets 0.
    ''' </summary>
    Friend Function CalcoloNoTaxArea(ByVal ImponibileLordo As Decimal, ByVal DataCalcolo As Date, ByVal Giorni As Integer, ByVal TipoReddito As Integer) As Decimal
        Dim PercSuDetLav As Single, PerDet As Decimal, Det As Decimal
        '-----------------------------------------------------------------------------------
        ' Nome: CalcoloNoTaxArea()
        ' Ultima Revisione 13/2/06
        '-----------------------------------------------------------------------------------
        Det = 0
        ' Only dates from 1 January 2003 up to and including 1 January 2007 reach the calculation;
        ' anything earlier or later returns 0.
        If DataCalcolo < DateSerial(2003, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Det = 0
        Else
            If DataCalcolo > DateSerial(2007, 1, 1) Then
                Det = 0
            Else
                If Giorni <= 0 Or Giorni > 365 Then Giorni = 365
                If TipoReddito = 1 Then ' Lavoro Dipendente
                    PercSuDetLav = (33000 - ImponibileLordo) / 26000
                Else
                    ' Any TipoReddito other than 1 uses the 33500 ceiling and, below, the 7500
                    ' maximum. For example, 20500 gives 13000/26000 = 0.5 and an allowance of
                    ' 3750.
                    PercSuDetLav = (33500 - ImponibileLordo) / 26000
                End If
                If PercSuDetLav < 0 Then
                    PercSuDetLav = 0
                Else
                    If PercSuDetLav > 1 Then
                        PercSuDetLav = 1
                    Else
                        ' Rounds the share to three decimals, because the \ operator first rounds
                        ' its floating operand to a whole number. For example, 13500/26000 =
                        ' 0.51923 becomes 519.23, then 519, then 0.519, so TipoReddito 1 gets
                        ' about 3633.
                        PercSuDetLav = (PercSuDetLav * 1000 \ 1) / 1000
                    End If
                End If
                If TipoReddito = 1 Then
                    PerDet = PercSuDetLav * 7000
                Else
                    PerDet = PercSuDetLav * 7500
                End If
                Det = PerDet
            End If
        End If
        Return Det
    End Function

    ''' <summary>
    ''' Computes a spouse allowance as DetMin + DetMoglie*share + Asilo. The share is
    ''' (ImpMax-ImpCor)/(ImpMax-ImpMin), rounded to four decimals. ImpMax must differ from ImpMin,
    ''' because the Decimal division throws on a zero divisor. Example after 2010: ImpMax 40000,
    ''' ImpMin 15000, ImpCor 30000 and DetMoglie 690 give a share of 0.4. With DetMin 0 the result
    ''' is 276 + 20 = 296.
    ''' </summary>
    Public Function DetrazioniConiuge(ByVal DataCalcolo As Date, ByRef DetMoglie As Decimal, _
                                      ByVal DetMin As Decimal, ByVal ImpMax As Decimal, _
                                      ByVal ImpMin As Decimal, ByVal ImpCor As Decimal) As Decimal
        '-----------------------------------------------------------------------------------
        ' Nome: DetrazioniConiuge()
        ' Ultima Revisione 20/2/06
        ' Revision 6.1.2 26/10/2013: adopted the "creche" Law 
        '-----------------------------------------------------------------------------------

        Dim PercDetCon As Single, DetCon As Decimal, Asilo As Decimal, Asil As Single
        ' The share is only floored at 0, with no upper cap. An ImpCor below ImpMin therefore
        ' yields a share above 1 and more than the full DetMoglie.
        PercDetCon = (ImpMax - ImpCor) / (ImpMax - ImpMin)
        If PercDetCon < 0 Then PercDetCon = 0
        ' Asilo Denari 6.1.2 Revision 26/11/2013 -----------------------------------------------------------

        If DataCalcolo > DateSerial(2010, 1, 1) Then
            ' Cases are tried in order and the ranges overlap, so 29000 to 29200 gets 10 and
            ' only 29201 to 34700 gets 20. ImpCor is Decimal, so a fractional amount between
            ' two whole limits, such as 34700.5 or 35000.5, falls in the higher range.
            Select Case ImpCor
                Case 29000 To 29200
                    Asilo = 10
                Case 29001 To 34700
                    Asilo = 20
                Case 34700 To 35000
                    Asilo = 30
                Case 35000 To 35100
                    Asilo = 20
                Case 35100 To 35200
                    Asilo = 10
                Case Else
                    Asilo = 0
            End Select
        End If

        Asil = Math.Round(PercDetCon, 4)
        ' The terms are added as Single and then stored in a Decimal, so the result carries Single
        ' precision rather than exact cents.
        DetCon = CSng(DetMin) + (CSng(DetMoglie) * Asil) + CSng(Asilo)

        Return DetCon

    End Function


    ''' <summary>
    ''' Computes the child allowance as NumFigli times a per-child base times the income share. With
    ''' more than three children, each child also adds 200 per child to the base. Each child under
    ''' three adds 100 to the base, and that base is then paid for every child. Example: 2 over
    ''' three and 2 under three with DetFigli 800 give NumFigli 4 and Perc 4. The base is then
    ''' 800+200+800 = 1800, and a share of 0.5 yields 4*900 = 3600.
    ''' </summary>
    Public Function DetrazioniFigli(ByVal DataCalcolo As Date, ByRef NumFigliMag3 As Integer, _
                                    ByRef NumFigliMin3 As Integer, ByRef DetFigli As Decimal, _
                                    ByVal DetMin As Decimal, ByVal ImpMax As Decimal, _
                                    ByVal ImpMin As Decimal, ByVal ImpCor As Decimal) As Decimal
        '-----------------------------------------------------------------------------------
        ' Nome: DetrazioniFigli()
        ' Ultima Revisione 20/2/06
        '-----------------------------------------------------------------------------------
        Dim PercDetFig As Single, DetFig As Decimal, NumFigli As Integer, Perc As Integer

        NumFigli = NumFigliMin3 + NumFigliMag3
        Perc = 0
        If NumFigli > 3 Then
            Perc = NumFigli
        End If
        ' CInt rounds the per-child base to a whole amount using round-half-to-even, so 800.5
        ' becomes 800.
        DetFig = CInt(DetFigli + (100 * NumFigliMin3) + (200 * Perc))
        ' Unlike the spouse and work allowances, this share is not rounded to four decimals. It is
        ' floored at 0 but not capped at 1, and ImpMax must differ from ImpMin.
        PercDetFig = (ImpMax - ImpCor) / (ImpMax - ImpMin)
        If PercDetFig < 0 Then PercDetFig = 0
        DetFig = NumFigli * (DetFig * PercDetFig)
        Return DetFig
    End Function
    ''' <summary>
    ''' Computes the allowance for dependants from the first matching row of table NotaxFamiglia,
    ''' using the household counts in DatiAnagrafe. It adds up the spouse, child and other-family
    ''' amounts. It then scales that total by ((BaseCalcoloDeduzione + OneriDeducibili -
    ''' ImponibileLordo) + total) / BaseCalcoloDeduzione, clamped to 0..1. Dates outside 1 January
    ''' 2005 to 1 January 2007, a failed load, an empty table or no row in force all return 0.
    ''' </summary>
    Public Function CalcoloNoFamiliArea(ByVal ImponibileLordo As Decimal, ByVal OneriDeducibili As Decimal, ByVal DataCalcolo As Date,
                                        ByVal Giorni As Integer, ByVal TipoReddito As Integer, ByVal Stato As Integer) As Decimal
        Dim PercSuDetLav As Single, PerDet As Decimal, Det As Decimal, DetPerFigliMin3 As Decimal
        Dim TotFigliNonMag3 As Integer, NumFigliDet As Integer, TotFigli As Integer
        Dim DetPerFigli As Decimal, TotDetNoFamiliari As Decimal, DetNoFigli As Decimal
        Dim NumFigli As Integer, NumAltriFam As Integer, DetPerFamiliariPerComune As Decimal
        Dim CmdNoTaxFamiglia As OleDbCommand, DaNoTaxFamiglia As OleDbDataAdapter
        Dim STRSQL As String
        Dim RsNoTaxFamiglia As DataSet, Query As String
        Dim DataTrovata() As DataRow, MaxPerc As Single
        '-----------------------------------------------------------------------------------
        ' Nome: CalcoloNoFamiliArea()
        ' Descrizione: Calcola le detrazioni Senza familiari a carico
        ' Ultima Revisione 13/2/06
        '-----------------------------------------------------------------------------------

        If DataCalcolo < DateSerial(2005, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            PerDet = 0
        Else
            If DataCalcolo > DateSerial(2007, 1, 1) Then
                PerDet = 0
            Else
                PerDet = 0
                If Giorni <= 0 Or Giorni > 365 Then Giorni = 365
                PerDet = 0

                STRSQL = "select * from NotaxFamiglia"
                ' The table is read without ORDER BY, so the row in force taken below is the last
                ' match in the order the filled table returns it.
                CmdNoTaxFamiglia = New OleDbCommand(STRSQL, CnIrpef)
                DaNoTaxFamiglia = New OleDbDataAdapter(CmdNoTaxFamiglia)
                RsNoTaxFamiglia = New DataSet()
                Try
                    CnIrpef.Open()
                    DaNoTaxFamiglia.Fill(RsNoTaxFamiglia, "NoTaxFamiglia")
                Catch Err As Exception
                    Return 0
                Finally
                    CnIrpef.Close()
                End Try
                If RsNoTaxFamiglia.Tables("NoTaxFamiglia").Rows.Count = 0 Then
                    Return 0
                End If
                Dim DCalcolo As Date = DataCalcolo
                ' devo trova la hprima data dopo calcolo
                Query = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                DataTrovata = RsNoTaxFamiglia.Tables("NoTaxFamiglia").Select(Query)
                If DataTrovata.Length = 0 Then
                    MsgBar("ERRORE: Non trovato data in NO tax Family", 0)
                    Return 0
                End If
                NumFigli = DatiAnagrafe.NumeroFamiliari
                NumFigliDet = DatiAnagrafe.NumeroFigliMin3
                TotFigliNonMag3 = DatiAnagrafe.NumeroFigliMag3
                TotFigli = NumFigliDet + TotFigliNonMag3
                NumAltriFam = DatiAnagrafe.NumeroAltriFam
                Dim Coniuge As Integer = DatiAnagrafe.DatoConiuge
                ' BaseCalcoloDeduzione is the divisor of the share below, so a row with 0 there
                ' makes the Decimal division throw.
                Dim LimiteDefinito As Decimal = DataTrovata.Last.Item("BaseCalcoloDeduzione")
                ' DatoConiuge chooses how the spouse counts. With 0 the spouse amount
                ' DeduzioneConiuge is added. With 1 there is no spouse amount and the children are
                ' halved. With 2 the spouse amount is added only when there are children, and one
                ' child place is given up for it.
                If Coniuge = 0 Then
                    DetPerFamiliariPerComune = DataTrovata.Last.Item("DeduzioneConiuge")

                ElseIf Coniuge = 1 Then
                    DetPerFamiliariPerComune = 0
                    If DataCalcolo > DateSerial(2002, 1, 1) Then
                        ' Integer / Integer gives a Double here, and storing it back in an Integer
                        ' rounds half to even. So 1 child counts as 0, 3 count as 2, and 5 count
                        ' as 2.
                        TotFigli = TotFigli / 2
                    End If

                ElseIf Coniuge = 2 Then  ' Altro Comune 

                    DetPerFamiliariPerComune = 0
                    ' Le linee guide della legge (chiare) impongono la detrazione di coniuge
                    ' di 800 pari a coniuge a carico anche per (e solo) f3 non gestito (per i 
                    ' gestiti si applica il cambio comune) suggerisce che a legislazione vigente
                    ' al coniuge di un dipendente gestito e a s.a. in altro comune non spetta la 
                    ' detrazione da coniuge.
                    If TotFigli > 0 Then
                        ' This assignment is the first use of DetPerFigli, so the spouse amount
                        ' becomes its starting value, and the child amounts below are added on
                        ' top.
                        DetPerFigli = DataTrovata.Last.Item("DeduzioneConiuge")
                        TotFigli = TotFigli - 1 'Poiche il coniuge è a.s.a occupa comunque un posto per la deduzione
                        ' sulla quota/test del 20/07/15 è stato scelto dal customer di togliere la condizione
                        'che una beneficia della detrazione anche se a.s.a
                        If TotFigli < 0 Then TotFigli = 0
                    End If
                End If
                ' Children over and under three are priced from separate columns, on the
                ' count left above: those under three first, the rest as over three.
                NumFigliDet = Math.Min(NumFigliDet, TotFigli)
                ' Example after halving: 2 under three and 1 over three give TotFigli 2 (3/2
                ' rounded). Both remaining places are then priced with Deduzionefigliomenotreanni,
                ' and none with Deduzioneperfiglio.
                TotFigliNonMag3 = TotFigli - NumFigliDet
                DetPerFigli = DetPerFigli + (TotFigliNonMag3 * DataTrovata.Last.Item("Deduzioneperfiglio"))
                DetPerFigli = DetPerFigli + (NumFigliDet * DataTrovata.Last.Item("Deduzionefigliomenotreanni"))
                DetNoFigli = DataTrovata.Last.Item("Deduzionealtrifamiliari") * NumAltriFam
                ' Formula
                TotDetNoFamiliari = DetPerFamiliariPerComune + DetPerFigli + DetNoFigli
                ' Deductible charges widen the headroom in the same way as lower income does.
                ' Example: base 26000, no charges, income 20000 and total 3200 give 9200/26000 =
                ' 0.353846. Rounded below this becomes 0.354, for an allowance of 1132.8.
                PercSuDetLav = ((LimiteDefinito + OneriDeducibili - ImponibileLordo) + TotDetNoFamiliari) / LimiteDefinito
                If PercSuDetLav < 0 Then
                    PercSuDetLav = 0
                Else
                    If PercSuDetLav > 1 Then
                        PercSuDetLav = 1
                    Else
                        PercSuDetLav = (PercSuDetLav * 1000 \ 1) / 1000
                    End If
                End If
                TotDetNoFamiliari = PercSuDetLav * TotDetNoFamiliari
                PerDet = TotDetNoFamiliari
            End If
        End If
        Return PerDet
    End Function

    ''' <summary>
    ''' Version before the 6.1.32 follows only to memorie 
    ''' </summary>
    Public Function CalcoloNoTaxArea(ByVal ImponibileLordo As Decimal, ByVal DataCalcolo As Date, ByVal Giorni As Integer, ByVal TipoReddito As Integer, ByVal Stato As Integer) As Decimal
        '	TipoReddito	1 - Lavoro Dipendente
        '	            2 - Pensioni e Assimilati
        Dim PercSuDetLav As Single, PerDet As Decimal, Det As Decimal

        '-----------------------------------------------------------------------------------
        ' Nome: CalcoloNoTaxArea()
        ' Descrizione:	Calcola le detrazioni per lavoro dipendente/pensione
        '
        '-----------------------------------------------------------------------------------
        Det = 0
        ' Uses the same window as the other overload: 1 January 2003 through 1 January 2007
        ' inclusive; other dates return 0.
        If DataCalcolo < DateSerial(2003, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            PerDet = 0
        Else
            If DataCalcolo > DateSerial(2007, 1, 1) Then
                PerDet = 0
            Else
                If Giorni <= 0 Or Giorni > 365 Then Giorni = 365
                If TipoReddito = 1 Then ' Lavoro Dipendente
                    PercSuDetLav = (33000 - ImponibileLordo) / 26000
                Else
                    PercSuDetLav = (33500 - ImponibileLordo) / 26000
                End If
                If PercSuDetLav < 0 Then
                    PercSuDetLav = 0
                Else
                    If PercSuDetLav > 1 Then
                        PercSuDetLav = 1
                    Else
                        ' Rounds to three decimals the same way as the other overload: the \
                        ' operator rounds the scaled Single to a whole number before dividing by
                        ' 1.
                        PercSuDetLav = (PercSuDetLav * 1000 \ 1) / 1000
                    End If
                End If
                If TipoReddito = 1 Then ' Lavoro Dipendente
                    PerDet = PercSuDetLav * 7000
                Else
                    PerDet = PercSuDetLav * 7500
                End If
            End If
        End If
        Return PerDet
    End Function

    ''' <summary>
    ''' Computes the work allowance as DetMin + DetLav*share + Asilo, where the share is
    ''' (ImpMax-ImpCor)/(ImpMax-ImpMin) floored at 0 and rounded to four decimals. The If chain
    ''' after the formula then picks the amount returned.
    ''' </summary>
    Public Function DetrazioniLavDip(ByVal DataCalcolo As Date, ByRef DetLav As Decimal, ByVal DetMin As Decimal, _
                                     ByVal ImpMax As Decimal, ByVal ImpMin As Decimal, ByVal ImpCor As Decimal) As Decimal
        '-----------------------------------------------------------------------------------
        ' Nome: DetrazioniLavDip()
        ' Descrizione (rev. 4 bis):	Calcola la quota delle detrazioni per lavoro dipendente
        '                       Utilizzando le scaglioni NoTaxArea
        ' Ultima Revisione 20/4/2000
        'La formula per il calcolo e w (fissa) la seguente:
        '                          (PercSuDetLav * DetLavDip) + DetMin
        ' 7/11/06 La detrazione minima in questa funzione è inesatta
        ' rispetto all'art13 del TUIR in vigore dal 2007 
        ' è stata quindi introdotta una seconda istruzione if per
        ' riprendere la detrazione minima tranne se questa è pari a 0
        ' poiche' imposta per legge
        '-----------------------------------------------------------------------------------
        Dim PerDet As Decimal, PercSuDetLav As Single
        Dim PercDet As Single, Det As Decimal, DetLavOrig As Decimal
        Dim Asilo As Decimal, Asil As Single
        '--------------------------------------------------------------
        Det = 0
        '--------------------------------------------------------------
        ' Asilo Denari 6.1.2 Revision 10/12/2013 -----------------------------------------------------------
        If DataCalcolo > DateSerial(2010, 1, 1) Then
            ' Same bands as in DetrazioniConiuge: the first matching range wins, and a
            ' fractional amount between two whole limits falls in the higher range.
            Select Case ImpCor
                Case 29000 To 29200
                    Asilo = 10
                Case 29001 To 34700
                    Asilo = 20
                Case 34700 To 35000
                    Asilo = 30
                Case 35000 To 35100
                    Asilo = 20
                Case 35100 To 35200
                    Asilo = 10
                Case Else
                    Asilo = 0
            End Select
        End If

        ' Example: ImpMax 55000, ImpMin 28000 and ImpCor 41500 give 13500/27000 = 0.5. ImpCor is
        ' above every Asilo band, so Asilo is 0. With DetLav 1338 and DetMin 0, PerDet is 669,
        ' which exceeds DetMin and is returned. ImpMax must differ from ImpMin.
        PercDet = (ImpMax - ImpCor) / (ImpMax - ImpMin)
        If PercDet < 0 Then PercDet = 0
        Asil = Math.Round(PercDet, 4)
        PerDet = CSng(DetMin) + (CSng(DetLav) * Asil) + CSng(Asilo)
        ' With DetLav, the share and Asilo not negative, PerDet exceeds DetMin whenever the
        ' share or Asilo adds something. Otherwise PerDet equals DetMin: a positive DetMin
        ' then returns DetMin, and a DetMin of 0 returns 0.
        If PerDet > DetMin Then
            Det = PerDet
            Return Det
        Else
            If PerDet > 0 And PerDet <= (DetLav + DetMin) Then
                Det = DetMin
                Return Det
            Else
                ' A negative PerDet, possible only through a negative DetMin or DetLav, returns 0
                ' instead of a negative allowance.
                If PerDet < 0 Then
                    Det = 0
                    Return Det
                Else
                    Det = 0
                    Return Det
                End If
            End If
        End If
        Return Det
    End Function
    '-----------------------------------------------------------------------------------
    ' Nome: CalcoloIrpefRegionale()
    ' Descrizione:	Calcola l'Irpef Regionale in base alle varie aliquote
    '-----------------------------------------------------------------------------------
    Friend Function CalcoloIrpefRegionale(ByVal CodiceRegione As String, ByVal ImportoCorrente As Decimal, ByVal DataCalcolo As Date) As Decimal
        Dim CmdIrpefRegione As OleDbCommand, DaIrpefRegione As OleDbDataAdapter
        Dim CmdDateIrpefRegione As OleDbCommand, DaDateIrpefRegione As OleDbDataAdapter
        Dim STRSQL As String, RsIrpefRegione As DataSet
        Dim CmdTemp As OleDbCommand
        '
        ' Qui vengono caricate le aliquote per il calcolo dell'Irpef relativamente alla Regione
        ' interessata
        '
        Dim ImpCor As Decimal = ImportoCorrente
        Dim ImpCorr As String, Qriday As Integer, DataRiferimento As Date, DaTemp As OleDbDataAdapter
        Dim DataImportoRif As Date
        Dim ImpFinerif As Decimal, ImpIniziorif As Decimal, PerCrif As Single, ImpMassima As Decimal
        Dim Query As String, DateIrpefRegione() As DataRow, IrpefRegione() As DataRow, Impassimarif As Decimal

        If ImportoCorrente <= 0 Or ImpCor <= 0 Or DataCalcolo < DateSerial(2008, 1, 1) Then
            CalcoloIrpefRegionale = 0
            Exit Function
        ElseIf CodiceRegione = "" Then
            CalcoloIrpefRegionale = 0
            Exit Function
        Else
            RsIrpefRegione = New DataSet
            ' The code is compared with LIKE, so wildcard characters in CodiceRegione can match
            ' rows of several regions, and all of them enter the brackets below.
            STRSQL = "SELECT * From IrpefRegionale  WHERE codiceregione like ? ORDER BY Datainizio,ImportoFinale"
            CmdIrpefRegione = New OleDbCommand(STRSQL, CnIrpef)
            CmdIrpefRegione.Parameters.AddWithValue("@CodiceRegione", CodiceRegione)
            DaIrpefRegione = New OleDbDataAdapter(CmdIrpefRegione)
            STRSQL = "SELECT  DISTINCT Datainizio From IRPEFregionale WHERE codiceregione like ?  ORDER BY Datainizio"
            CmdDateIrpefRegione = New OleDbCommand(STRSQL, CnIrpef)
            CmdDateIrpefRegione.Parameters.AddWithValue("@CodiceRegione", CodiceRegione)
            DaDateIrpefRegione = New OleDbDataAdapter(CmdDateIrpefRegione)
            Try
                CnIrpef.Open()
                DaIrpefRegione.Fill(RsIrpefRegione, "IrpefRegione")
                DaDateIrpefRegione.Fill(RsIrpefRegione, "DateIrpefRegione")
            Catch Err As Exception
                Return 0
            Finally
                CnIrpef.Close()
            End Try
            If RsIrpefRegione.Tables("DateIrpefRegione").Rows.Count = 0 Then
                Return 0
            End If
            ImpCorr = ImportoCorrente.ToString
            ' The filter expression wants a dot as decimal mark, so a culture that formats 20000,5
            ' must become 20000.5 before the amount is put into the query text.
            ImpCorr = Replace(ImpCorr, ",", ".")
            Qriday = DataCalcolo.Day
            ' devo trova la hprima data dopo calcolo
            Query = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            DateIrpefRegione = RsIrpefRegione.Tables("DateIrpefRegione").Select(Query)
            ' The distinct dates come in ascending order, so the last one kept by the filter is
            ' the latest start date not after DataCalcolo.
            DataImportoRif = DateIrpefRegione.Last.Item("DataInizio")
            Query = "datainizio = #" & DataImportoRif.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & ImpCorr & ""
            ' Rows are added in the ORDER BY of Datainizio and ImportoFinale, so the last match is
            ' the highest bracket of that date whose lower limit is still at or below the amount.
            IrpefRegione = RsIrpefRegione.Tables("IrpefRegione").Select(Query)
            ImpFinerif = IrpefRegione.Last.Item("ImportoFinale")
            ImpIniziorif = IrpefRegione.Last.Item("importoiniziale")
            PerCrif = IrpefRegione.Last.Item("Percentuale")
            Impassimarif = IrpefRegione.Last.Item("ImpostaMassima")
            If IrpefRegione.Length > 1 Then
                ' A mismatch is reported only when more than one bracket matched, and only as a
                ' message; the tax is still computed from the row found.
                If ImpIniziorif > ImportoCorrente Or ImpFinerif < ImportoCorrente Then
                    MsgBar("Irpef Regionale: Errore nel calcolo dell'Irpef ", 0)
                End If
            End If
            ' An ImpostaMassima of 0 applies the rate flat to the whole amount, so 20000 at 1.23
            ' gives 246. Otherwise ImpostaMassima is the tax carried up to the bracket start, and
            ' only the excess is taxed at the rate. Example: 184.5 + (20000-15000)*1.7/100 =
            ' 269.5.
            If Impassimarif = 0 Then
                ' se non ci sono importo massimo
                CalcoloIrpefRegionale = ImportoCorrente * PerCrif / 100
            Else
                CalcoloIrpefRegionale = Impassimarif + (ImportoCorrente - ImpIniziorif) * PerCrif / 100
            End If
        End If
        Return CalcoloIrpefRegionale
    End Function
    '-----------------------------------------------------------------------------------
    ' Nome: CalcoloIrpef()
    ' Descrizione:	Calcola l'Irpef in base alla scaglione
    '               Restituisce anche la percentuale applicata
    '-----------------------------------------------------------------------------------
    Public Function CalcoloIrpef(ByVal ImportoCorrente As Decimal, ByRef PercMax As Single, ByVal DataCalcolo As Date) As Decimal

        Dim CmdAliquoteIrpef As OleDbCommand, DaAliquoteIrpef As OleDbDataAdapter
        Dim CmdDateIrpef As OleDbCommand, DaDateIrpef As OleDbDataAdapter
        Dim STRSQL As String, RsAliquoteIrpef As DataSet
        Dim CmdTemp As OleDbCommand, DaTemp As OleDbDataAdapter
        '
        ' Qui vengono caricate le aliquote per il calcolo dell'Irpef
        '
        Dim ImpCor As Decimal, PerC As Single
        Dim ImpCorr As String, Qriday As Integer, DataRiferimento As Date
        Dim DataImportoRif As Date
        Dim ImpFinerif As Decimal, ImpIniziorif As Decimal
        Dim Query As String, DateIrpef() As DataRow, aliqueteIrpef() As DataRow
        Dim Impassimarif As Decimal, Irpef As Decimal
        ImpCor = ImportoCorrente
        If ImportoCorrente <= 0 Or ImpCor <= 0 Or DataCalcolo.Year < 1980 Then
            CalcoloIrpef = 0
            PercMax = 0
            Exit Function
        Else

            RsAliquoteIrpef = New DataSet
            STRSQL = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"
            CmdAliquoteIrpef = New OleDbCommand(STRSQL, CnIrpef)
            DaAliquoteIrpef = New OleDbDataAdapter(CmdAliquoteIrpef)
            STRSQL = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
            CmdDateIrpef = New OleDbCommand(STRSQL, CnIrpef)
            DaDateIrpef = New OleDbDataAdapter(CmdDateIrpef)
            Try
                CnIrpef.Open()
                DaAliquoteIrpef.Fill(RsAliquoteIrpef, "AliquoteIrpef")
                DaDateIrpef.Fill(RsAliquoteIrpef, "DateIrpef")
            Catch Err As Exception
                Return 0
            Finally
                CnIrpef.Close()
            End Try
            If RsAliquoteIrpef.Tables("DateIrpef").Rows.Count = 0 Then
                Return 0
            End If
            ImpCorr = ImportoCorrente.ToString
            ImpCorr = Replace(ImpCorr, ",", ".")
            Qriday = DataCalcolo.Day
            ' devo trova la hprima data dopo calcolo
            Query = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            ' The filtered distinct dates are ascending, so Last gives the rate set in force at
            ' DataCalcolo.
            DateIrpef = RsAliquoteIrpef.Tables("DateIrpef").Select(Query)
            DataImportoRif = DateIrpef.Last.Item("DataInizio")
            Query = "datainizio = #" & DataImportoRif.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & ImpCorr & ""
            ' The bracket rows follow the ORDER BY on Datainizio and ImportoFinale, so the last
            ' row of the chosen date with ImportoIniziale at or below the amount is the amount's
            ' bracket.
            aliqueteIrpef = RsAliquoteIrpef.Tables("AliquoteIrpef").Select(Query)
            ImpFinerif = aliqueteIrpef.Last.Item("ImportoFinale")
            ImpIniziorif = aliqueteIrpef.Last.Item("importoiniziale")
            PercMax = aliqueteIrpef.Last.Item("Percentuale")
            Impassimarif = aliqueteIrpef.Last.Item("ImpostaMassima")
            ' An amount above the bracket's ImportoFinale only produces a message; the tax below
            ' is still returned.
            If ImpIniziorif > ImportoCorrente Or ImpFinerif < ImportoCorrente Then
                MsgBar("Calcolo Irpef:  Errore nel calcolo dell'Irpef ", 0)
            End If
            ' Example: a bracket from 15000 with ImpostaMassima 3450 and rate 27 taxes 20000 as
            ' 3450 + 5000*27/100 = 4800, with PercMax set to 27.
            Irpef = Impassimarif + (ImportoCorrente - ImpIniziorif) * PercMax / 100
            RsAliquoteIrpef.Dispose()
            Return Irpef
        End If

    End Function

    ''' <summary>
    ''' Builds one CLSRiduzione per reduction row in force at DataCalcolo, runs its Calcolo on bases
    ''' chosen by type code, and appends it to Riduz. Its amounts are added to TotaleRid,
    ''' TotaleRid13 and TotaleRitAggiunte. The totals are added to whatever the caller passed in,
    ''' not reset here. It returns False when loading fails or there are no dates, and True
    ''' otherwise.
    ''' </summary>
    Public Function CalcoloRiduzioni(ByVal stipendio As Decimal, ByVal Contingenza As Decimal, ByVal RetribuzProfessionale As Decimal, ByVal Aggiunte As Decimal, _
                                     ByVal Mansione As Integer, ByVal DataCalcolo As Date, ByRef Riduz As Collection, ByRef TotaleRid As Decimal, ByRef TotaleRitAggiunte As Decimal, ByRef TotaleRid13 As Decimal) As Boolean
        Dim StipendioDiRiduzione As Decimal, ContingenzaDiRiduzione As Decimal, StipendioSuRiduzione As Decimal, ContingenzaSuRiduzione As Decimal
        Dim StipendioSuAggiunte As Decimal, ContingenzaSuAggiunte As Decimal, StipendioSuRiduzione0 As Decimal
        Dim CmdQRiduz As OleDbCommand, DaQRiduz As OleDbDataAdapter
        Dim CmdDateRiduz As OleDbCommand, DaDateRiduz As OleDbDataAdapter
        Dim NumRec As Integer
        Dim STRSQL As String, RsRiduz As DataSet
        Dim Query As String, DataTrovata() As DataRow, DataCedola As Date
        Dim Giorno As Integer, RiduzCorrente As CLSRiduzione, MeseColloc As Integer
        '-----------------------------------------------------------------------------------
        ' Nome: CalcoloRiduzioni()
        ' Descrizione:	Calcola le riduzioni per scopi Irpef
        '
        ' Riceve:       stipendio - Stipendio
        '   Contingenza - Indennita' di contingenza
        '
        ' Restituisce: True se il calcolo e' stato eseguito False altrimenti
        '
        ' Rivisto il 24/02/2006 per allineare al DataCalcolo
        ' Solo per le riduzioni mancava la data dinamica
        '-----------------------------------------------------------------------------------

        'Nei dati  letti dovra' essere cercata e impostata la data con Data Inizio piu' vicina a DataLavoro
        RsRiduz = New DataSet

        STRSQL = "SELECT DISTINCT Datainizio From Riduzioni  ORDER BY Datainizio"
        CmdDateRiduz = New OleDbCommand(STRSQL, CnIrpef)
        DaDateRiduz = New OleDbDataAdapter(CmdDateRiduz)
        ' Joining TipoRiduzioni supplies NomeRiduzione. A reduction whose code has no row in
        ' TipoRiduzioni is not returned at all.
        STRSQL = "SELECT Riduzioni.*, TipoRiduzioni.NomeRiduzione " _
                & "FROM Riduzioni , TipoRiduzioni " _
                & "where Riduzioni.CodiceRiduzione = TipoRiduzioni.CodiceRiduzione;"
        CmdQRiduz = New OleDbCommand(STRSQL, CnIrpef)
        DaQRiduz = New OleDbDataAdapter(CmdQRiduz)
        Try
            CnIrpef.Open()
            DaDateRiduz.Fill(RsRiduz, "DateRiduzioni")
            DaQRiduz.Fill(RsRiduz, "Qriduzioni")
        Catch Err As Exception
            Return False
        Finally
            CnIrpef.Close()
        End Try
        MeseColloc = DataCalcolo.Month
        Giorno = DataCalcolo.Day
        StipendioSuRiduzione = stipendio
        ContingenzaSuRiduzione = Contingenza

        If RsRiduz.Tables("DateRiduzioni").Rows.Count = 0 Then
            CalcoloRiduzioni = False
            Exit Function
        End If
        Query = "datainizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DataTrovata = RsRiduz.Tables("DateRiduzioni").Select(Query)
        ' The distinct dates are ascending, so Last is the latest start not after DataCalcolo.
        ' Only reductions with exactly that DataInizio are processed below.
        DataCedola = DataTrovata.Last.Item("DataInizio")
        Query = "DataInizio = #" & DataCedola.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        For Each Riga As DataRow In RsRiduz.Tables("QRiduzioni").Select(Query)
            RiduzCorrente = New CLSRiduzione
            RiduzCorrente.CodiceRiduzione = Riga.Item("CodiceRiduzione")
            RiduzCorrente.NomeRiduzione = Riga.Item("NomeRiduzione")
            RiduzCorrente.TipoRiduzione = Riga.Item("CodiceRiduzione")
            RiduzCorrente.PercentDiStipendio = Riga.Item("percstipendio")
            RiduzCorrente.PercentSuStipendio = Riga.Item("percsustipendio")
            RiduzCorrente.PercentDiContingenza = Riga.Item("perccontingenza")
            RiduzCorrente.PercentSuContingenza = Riga.Item("percsucontingenza")
            ' Only OPR differs. It takes stipendio alone as base and passes Aggiunte as the fifth
            ' argument. TES, INP, FCR, GES, ASS and every other code add RetribuzProfessionale and
            ' Aggiunte to stipendio and pass 0.
            Select Case RiduzCorrente.TipoRiduzione
                Case "TES", "INP"
                    StipendioDiRiduzione = stipendio + RetribuzProfessionale + Aggiunte
                    ContingenzaDiRiduzione = Contingenza
                    StipendioSuAggiunte = stipendio
                    ContingenzaSuAggiunte = Contingenza
                    StipendioSuRiduzione0 = 0
                Case "OPR"
                    StipendioDiRiduzione = stipendio
                    ContingenzaDiRiduzione = Contingenza
                    StipendioSuAggiunte = stipendio
                    ContingenzaSuAggiunte = Contingenza
                    StipendioSuRiduzione0 = Aggiunte
                Case "FCR"
                    StipendioDiRiduzione = stipendio + RetribuzProfessionale + Aggiunte
                    ContingenzaDiRiduzione = Contingenza
                    StipendioSuAggiunte = stipendio
                    ContingenzaSuAggiunte = Contingenza
                    StipendioSuRiduzione0 = 0
                Case "GES", "ASS"
                    StipendioDiRiduzione = stipendio + RetribuzProfessionale + Aggiunte
                    ContingenzaDiRiduzione = Contingenza
                    StipendioSuAggiunte = stipendio
                    ContingenzaSuAggiunte = Contingenza
                    StipendioSuRiduzione0 = 0
                Case Else
                    StipendioDiRiduzione = stipendio + RetribuzProfessionale + Aggiunte
                    ContingenzaDiRiduzione = Contingenza
                    StipendioSuAggiunte = stipendio
                    ContingenzaSuAggiunte = Contingenza
                    StipendioSuRiduzione0 = 0
            End Select
            RiduzCorrente.Calcolo(StipendioDiRiduzione, ContingenzaDiRiduzione, StipendioSuAggiunte, ContingenzaSuAggiunte, StipendioSuRiduzione0)
            TotaleRid = TotaleRid + (RiduzCorrente.TotaleRiduz)
            TotaleRid13 = TotaleRid13 + (RiduzCorrente.TotaleRiduz13)
            TotaleRitAggiunte = TotaleRitAggiunte + RiduzCorrente.RiduzioneAggiunte
            Riduz.Add(RiduzCorrente)
            'azzera le riduzioni di tipo ente se il compenso non è di tipo amministratore
            If RiduzCorrente.TipoRiduzione = "ENA" And Not (Mansione = Mater Or Mansione = Eleme Or Mansione = Diret) Then
                NumRec = Riduz.Count
                Riduz.Remove(NumRec)
                TotaleRid = TotaleRid - (RiduzCorrente.TotaleRiduz)
                TotaleRid13 = TotaleRid13 - (RiduzCorrente.TotaleRiduz13)
                TotaleRitAggiunte = TotaleRitAggiunte - RiduzCorrente.RiduzioneAggiunte
            ElseIf RiduzCorrente.PercentDiStipendio * RiduzCorrente.PercentSuStipendio = 0 And RiduzCorrente.PercentDiContingenza * RiduzCorrente.PercentSuContingenza = 0 Then
                NumRec = Riduz.Count
                Riduz.Remove(NumRec)
                TotaleRid = TotaleRid - (RiduzCorrente.TotaleRiduz)
                TotaleRid13 = TotaleRid13 - (RiduzCorrente.TotaleRiduz13)
                TotaleRitAggiunte = TotaleRitAggiunte - RiduzCorrente.RiduzioneAggiunte
            End If
        Next
        RsRiduz.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' Returns the rate of the bracket that contains Importo, and passes out through PercMed the
    ''' average rate, which is the whole tax as a percentage of Importo. Example: 20000 in a bracket
    ''' from 15000 with ImpostaMassima 3450 and rate 27 gives a tax of 4800. The function then
    ''' returns 27, with PercMed 24.
    ''' </summary>
    Public Function PercMaxsuIrpef(ByVal Importo As Decimal, ByVal DataCalcolo As Date, ByRef PercMed As Single) As Single
        Dim ImpoCorrente As Decimal, ESenzaTasse As Decimal, RitAcc As Decimal
        Dim CmdAliquoteIrpef As OleDbCommand, DaAliquoteIrpef As OleDbDataAdapter
        Dim CmdDateIrpef As OleDbCommand, DaDateIrpef As OleDbDataAdapter
        Dim STRSQL As String, RsAliquoteIrpef As DataSet
        Dim CmdTemp As OleDbCommand, DaTemp As OleDbDataAdapter
        '
        ' Qui vengono caricate le aliquote per il calcolo dell'Irpef
        '
        Dim ImpCor As Decimal, PerC As Single
        Dim ImpCorr As String, Qriday As Integer, DataRiferimento As Date
        Dim DataImportoRif As Date
        Dim ImpFinerif As Decimal, ImpIniziorif As Decimal
        Dim Query As String, DateIrpef() As DataRow, aliqueteIrpef() As DataRow
        Dim Impassimarif As Decimal, Irpef As Decimal, RitAccontoLorda As Decimal
        '-----------------------------------------------------------------------------------
        ' Nome: PercMaxsuIrpef()
        ' Descrizione:	Calcola il massimo percentuale di indennita' speciale esente da IRPEF
        ' Rivista per Scaglioni 13.11.1998 taglio IRPEF tabella scaglioni
        '-----------------------------------------------------------------------------------
        RsAliquoteIrpef = New DataSet
        ' Both tables are loaded into one DataSet with the same queries as CalcoloIrpef, so both
        ' functions choose the same brackets.
        STRSQL = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"
        CmdAliquoteIrpef = New OleDbCommand(STRSQL, CnIrpef)
        DaAliquoteIrpef = New OleDbDataAdapter(CmdAliquoteIrpef)
        STRSQL = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        CmdDateIrpef = New OleDbCommand(STRSQL, CnIrpef)
        DaDateIrpef = New OleDbDataAdapter(CmdDateIrpef)
        Try
            CnIrpef.Open()
            DaAliquoteIrpef.Fill(RsAliquoteIrpef, "AliquoteIrpef")
            DaDateIrpef.Fill(RsAliquoteIrpef, "DateIrpef")
        Catch Err As Exception
            Return 0
        Finally
            CnIrpef.Close()
        End Try
        If RsAliquoteIrpef.Tables("DateIrpef").Rows.Count = 0 Then
            Return 0
        End If
        ImpCorr = Importo.ToString
        ImpCorr = Replace(ImpCorr, ",", ".")
        Qriday = DataCalcolo.Day
        ' devo trova la hprima data dopo calcolo
        Query = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DateIrpef = RsAliquoteIrpef.Tables("DateIrpef").Select(Query)
        DataImportoRif = DateIrpef.Last.Item("DataInizio")
        Query = "datainizio = #" & DataImportoRif.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & ImpCorr & ""
        aliqueteIrpef = RsAliquoteIrpef.Tables("AliquoteIrpef").Select(Query)
        ImpFinerif = aliqueteIrpef.Last.Item("ImportoFinale")
        ImpIniziorif = aliqueteIrpef.Last.Item("importoiniziale")
        PerC = aliqueteIrpef.Last.Item("Percentuale")
        Impassimarif = aliqueteIrpef.Last.Item("ImpostaMassima")
        ' Unlike CalcoloIrpef, an amount outside the bracket found stops the calculation here: it
        ' returns 0 and leaves PercMed as the caller set it.
        If ImpIniziorif > Importo Or ImpFinerif < Importo Then
            MsgBar("Percentuale Max su Irpef - Errore nel calcolo ", 0)
            Return 0
        End If
        ImpoCorrente = Importo - ImpIniziorif
        RitAccontoLorda = ImpoCorrente * PerC / 100
        Irpef = RitAccontoLorda + Impassimarif

        ' A non-positive Importo gives PercMed 0, since the average rate would otherwise divide by
        ' zero.
        If Importo > 0 Then
            PercMed = (Irpef * 100) / Importo
            RsAliquoteIrpef.Dispose()
        Else
            PercMed = 0
        End If

        Return PerC
    End Function


End Module
