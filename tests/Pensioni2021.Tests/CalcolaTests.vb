Imports Pensioni_2021
Imports Xunit

Public Class CalcolaTests
    ''' <summary>Puts an employee and its services into the archive tables, as the forms save them.</summary>
    Friend Shared Sub Inserisci(ByVal Codice As String, ByVal Nascita As Date, ByVal Sesso As String, ByVal Mansione As Short,
                                ByVal Immissione As Date, ByVal Pensione As Date, ByVal Servizi As Object()())
        Dim Ds = VbAvvioPensione.DsArcPensDip
        Dim Vecchia = Ds.Tables("Anagrafe").Rows.Find(Codice)
        If Vecchia IsNot Nothing Then Return
        Dim R = Ds.Tables("Anagrafe").NewRow()
        R("CodiceLavoratore") = Codice : R("Cognome") = "PROVA" : R("Nome") = Codice
        R("DataNascita") = Nascita : R("Sesso") = Sesso
        R("Codice_Coniuge") = 0 : R("FigliMinori3Anni") = 0 : R("FigliMaggiori3Anni") = 0 : R("AltriFamiliari") = 0
        R("CodicePensione") = "Vec"
        R("MesePensione") = Pensione.Month.ToString("00") : R("AnnoPensione") = Pensione.Year.ToString
        R("DataPensione") = Pensione : R("DataCessazione") = Pensione.AddDays(-1)
        R("MeseCalcoloStipendio") = Pensione.AddMonths(-1).Month.ToString("00") : R("AnnoCalcoloStipendio") = Pensione.AddMonths(-1).Year.ToString
        R("DataImmissioneGiuridica") = Immissione : R("DataImmissioneEconomica") = Immissione
        R("CodiceMansioneImmissione") = Mansione
        Ds.Tables("Anagrafe").Rows.Add(R)
        For Each S In Servizi
            Dim RS = Ds.Tables("ServiziRuolo").NewRow()
            RS("CodiceLavoratore") = Codice : RS("DataInizio") = S(0) : RS("CodiceMotivazione") = S(1)
            RS("CodiceMansione") = Mansione : RS("AnnoClasseStipendio") = S(2) : RS("NomeClasseStipendio") = S(2).ToString
            RS("PosizioneStipendio") = 0 : RS("OrarioSvolto") = S(3) : RS("OreAggiuntive") = 0
            RS("ImportoAdPersonam") = 0 : RS("ImportoAggiuntivoPensione") = 0 : RS("ImportoAggiuntivoBuonuscita") = 0
            Ds.Tables("ServiziRuolo").Rows.Add(RS)
        Next
        Ds.AcceptChanges()
    End Sub

    ''' <summary>The primary teacher DOC1985 (born 1 May 1960, hired 1 September 1985, retiring 1 September 2025) put in and read.</summary>
    Friend Shared Sub LeggeDocente1985()
        Inserisci("DOC1985", #5/1/1960#, "F", 5, #9/1/1985#, #9/1/2025#,
                  {New Object() {#9/1/1985#, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        VBLeggeArchivi.LeggeDipende("DOC1985")
    End Sub

    ''' <summary>DOC1985 read and calculated, as Calcola does.</summary>
    Private Shared Sub CalcolaDocente1985()
        Programma.Avvia()
        LeggeDocente1985()
        Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR()
    End Sub

    ''' <summary>DOC1998 (three pre-tenure years, hired 1998, part-time from 2010) put in, read and calculated.</summary>
    Private Shared Sub CalcolaDocente1998()
        Programma.Avvia()
        Inserisci("DOC1998", #3/10/1965#, "M", 7, #9/1/1998#, #9/1/2032#,
                  {New Object() {#9/1/1998#, 101, 0, 18}, New Object() {#9/1/2010#, 100, 9, 9}})
        If VbAvvioPensione.DsArcPensDip.Tables("ServiziPreruolo").Select("CodiceLavoratore = 'DOC1998'").Length = 0 Then
            Dim R = VbAvvioPensione.DsArcPensDip.Tables("ServiziPreruolo").NewRow()
            R("CodiceLavoratore") = "DOC1998" : R("DataInizio") = #9/1/1995# : R("DataFine") = #8/31/1998#
            R("CodiceMansione") = 7 : R("OrarioSvolto") = 18 : R("CodiceTipoPreruolo") = "EXSE" : R("CodiceTipoRuolo") = "DO"
            R("Anni") = 3 : R("Mesi") = 0 : R("Giorni") = 0
            VbAvvioPensione.DsArcPensDip.Tables("ServiziPreruolo").Rows.Add(R)
        End If
        VBLeggeArchivi.LeggeDipende("DOC1998")
        VbAvvioPensione.DatiAnagrafe.CkPartTimeP = True
        Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR()
    End Sub

    Private Shared Function Riga(ByVal Ds As DataSet, ByVal Tabella As String) As DataRow
        Return Ds.Tables(Tabella).Rows(0)
    End Function

    ''' <summary>Puts in, reads and calculates an employee as Calcola does, with the pension type and family the main window gives.</summary>
    Private Shared Function CalcolaConTipo(ByVal Codice As String, ByVal Nascita As Date, ByVal Immissione As Date, ByVal Pensione As Date,
                                           ByVal TipoPensione As String, ByVal Coniuge As Integer, ByVal FigliMin3 As Integer) As DataRow
        Programma.Avvia()
        Inserisci(Codice, Nascita, "M", 5, Immissione, Pensione,
                  {New Object() {Immissione, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(Codice)("CodicePensione") = TipoPensione
        VbAvvioPensione.DsArcPensDip.AcceptChanges()
        VBLeggeArchivi.LeggeDipende(Codice)
        VbAvvioPensione.DatiAnagrafe.DatoConiuge = Coniuge
        VbAvvioPensione.DatiAnagrafe.NumeroFigliMin3 = FigliMin3
        Assert.Equal("", Programma.Rispondi(DialogResult.OK, AddressOf Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR))
        Return Riga(VbAvvioPensione.DsPensione, "Pensione")
    End Function

    ''' <summary>
    ''' Total inability in 2010 (retributive) at 62 years 6 months: past 60 no months are added,
    ''' nor taken away, so the base allowance blends the service's own months.
    ''' </summary>
    <Fact>
    Public Sub InabilitaTotaleOltre60_MesiDiServizioInteri()
        Dim P = CalcolaConTipo("INT2010", #3/1/1948#, #9/1/1977#, #9/1/2010#, "InT", 1, 0)
        Dim D = Riga(VbAvvioPensione.DsCalcoli, "DatiCalcolati")
        Assert.Equal("R", CStr(D!TipoCalcoloPensione))
        Dim C = CDbl(P!ImpIIS) * 12
        Dim M = CDbl(P!AnniPensione * 12 + P!MesiPensione), M92 = CDbl(D!AnniPensione92 * 12 + D!MesiPensione92)
        Dim Base = ((CDbl(P!StipendioMedioQuotaB) + C) * M92 + ((CDbl(P!StipendioFinaleQuotaA) - C) / 1.18 + C) * (M - M92)) / M
        Assert.Equal(Base * 0.8 / 12, CDbl(P!ImpBasePensionabile80), 0.05)
    End Sub

    ''' <summary>The pension's share of the yearly contingency is the contingency times its percentage over 100.</summary>
    <Fact>
    Public Sub QuotaIIS_PercentualeSuCento()
        Dim P = CalcolaConTipo("INT2010", #3/1/1948#, #9/1/1977#, #9/1/2010#, "InT", 1, 0)
        Assert.True(P!ImpIIS > 0)
        Assert.Equal(CDbl(P!ImpIIS) * 12 * CDbl(P!PercIIS) / 100, CDbl(P!ImpPensIIS), 0.05)
    End Sub

    ''' <summary>
    ''' Retiring in 2000 (before the euro) on the retributive method: share A, from the final
    ''' salary, is on the same scale (lire) as share B, from the average salary.
    ''' </summary>
    <Fact>
    Public Sub PensionePrimaDelloEuro_QuoteAEBNellaStessaValuta()
        Dim P = CalcolaConTipo("LIR2000", #3/1/1938#, #9/1/1977#, #9/1/2000#, "Vec", 1, 0)
        Assert.Equal("R", CStr(Riga(VbAvvioPensione.DsCalcoli, "DatiCalcolati")!TipoCalcoloPensione))
        Assert.InRange(CDbl(P!StipendioFinaleQuotaA / P!StipendioMedioQuotaB), 0.5, 2.0)
    End Sub

    ''' <summary>A privileged pension (first category) is its base allowance: reduced and taxable amounts are not 0.</summary>
    <Fact>
    Public Sub PensionePrivilegiata_DalAssegnoBase()
        Dim P = CalcolaConTipo("PRI2025", #5/1/1960#, #9/1/1985#, #9/1/2025#, "Pr1", 1, 0)
        Assert.True(P!ImpPensioneTotaleRidotta > 0)
        Assert.True(P!ImpPensioneTotaleRidotta <= P!ImpBasePensionabile80)
        Assert.Equal(CDbl(P!ImpPensioneTotaleRidotta), CDbl(P!ImponibileIrpef), 2)
        Assert.True(P!ImpPensioneNetta > 0)
    End Sub

    ''' <summary>
    ''' The December salary takes in the thirteenth month's withholdings: its total is above the
    ''' withholdings it lists, which add the thirteenth month's salary share only.
    ''' </summary>
    <Fact>
    Public Sub StipendioDicembre_RitenuteConTredicesima()
        CalcolaConTipo("DIC2025", #5/1/1960#, #9/1/1985#, #1/1/2026#, "Vec", 1, 0)
        Dim S = Riga(VbAvvioPensione.DsCalcoli, "StipendioMese")
        Dim Elencate = CDbl(S!ImpRiduz01) + CDbl(S!ImpRiduz02) + CDbl(S!ImpRiduz03) + CDbl(S!ImpRiduz04)
        Assert.True(CDbl(S!TotaleRitenute) > Elencate)
    End Sub

    ''' <summary>
    ''' Retiring in 2006 (family deductions): with no spouse, the one child under three takes the
    ''' spouse's place, so the deduction is the one of a dependent spouse alone.
    ''' </summary>
    <Fact>
    Public Sub DeduzioneFamiliare2006_FiglioAlPostoDelConiuge()
        Dim Coniuge = CDbl(CalcolaConTipo("FAM2006", #3/1/1941#, #9/1/1977#, #9/1/2006#, "Vec", 0, 0)!DeduzFam)
        Assert.True(Coniuge > 0)
        Assert.Equal(Coniuge, CDbl(CalcolaConTipo("FAM2006", #3/1/1941#, #9/1/1977#, #9/1/2006#, "Vec", 2, 1)!DeduzFam), 2)
    End Sub

    ''' <summary>
    ''' Retiring in 2006 (no-tax area): the base deduction is the pensioners' one, 7500 times the
    ''' share of 26000 by which the taxable income stays under 33500.
    ''' </summary>
    <Fact>
    Public Sub DeduzioneBase2006_DaPensione()
        Dim P = CalcolaConTipo("FAM2006", #3/1/1941#, #9/1/1977#, #9/1/2006#, "Vec", 0, 0)
        Dim Quota = Math.Max(0, Math.Min(1, (33500 - CDbl(P!ImponibileIrpef) * 13) / 26000))
        Assert.InRange(CDbl(P!DeduzBase), Quota * 7500 - 4, Quota * 7500 + 4)
    End Sub

    ''' <summary>Before 2004 the deductions that ImpDetrazioni finds reach its caller (2003, income 20000: 537 a year for work).</summary>
    <Fact>
    Public Sub DetrazioniPrima2004()
        Programma.Avvia()
        Dim Moglie, Figli, Fam, Lav As Single
        Assert.True(VBLeggeImporti.ImpDetrazioni(#1/1/2003#, 20000, Moglie, Figli, Fam, Lav))
        Assert.Equal(537 / 12, Lav, 2)
    End Sub

    ''' <summary>A teacher on 12 of 24 hours keeps 12 hours on the salary date and the end of work, which carry no hours of their own.</summary>
    <Fact>
    Public Sub AggiornaCarriera_PartTimeSulleDateSenzaOre()
        Programma.Avvia()
        Inserisci("PT1990", #5/1/1962#, "F", 5, #9/1/1990#, #9/1/2025#,
                  {New Object() {#9/1/1990#, 101, 0, 12}, New Object() {#1/1/1996#, 110, 9, 12}})
        VBLeggeArchivi.LeggeDipende("PT1990")
        Assert.True(VbCarriera.AggiornaCarriera())
        Dim Righe = VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Select("CodiceMotivazione IN (2, 27)")
        Assert.Equal({12, 12}, Righe.Select(Function(R) CInt(R("OreFatte"))).ToArray())
    End Sub

    ''' <summary>DOC1960 (born 10 September 1960, hired 1990, retiring 1 September 2027) put in, read and calculated.</summary>
    Private Shared Sub CalcolaDocente1960()
        Programma.Avvia()
        Inserisci("DOC1960", #9/10/1960#, "M", 5, #9/1/1990#, #9/1/2027#,
                  {New Object() {#9/1/1990#, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        VBLeggeArchivi.LeggeDipende("DOC1960")
        Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR()
    End Sub

    ''' <summary>
    ''' 66 years 11 months and 21 days at the pension date round to 67 years 0 months, so the
    ''' contributory coefficient is the 2023 table's one for 67 years, not 66 years 11 months.
    ''' </summary>
    <Fact>
    Public Sub CalcolaCoefficienteEtaArrotondataAdAnnoPieno()
        CalcolaDocente1960()
        Assert.Equal(5.723, CDbl(VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo), 3)
    End Sub

    ''' <summary>
    ''' Retiring in 2027 a man needs 531 months; the top retributive percentage is 80 plus 2
    ''' a year for the 51 months over 40 years.
    ''' </summary>
    <Fact>
    Public Sub CalcolaPercentualeMassimaRetributivo()
        CalcolaDocente1960()
        Assert.Equal(88.5, CDbl(VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo), 2)
    End Sub

    ''' <summary>Pre-tenure months of 1995-1998, before any additional pay existed, carry no additional pay.</summary>
    <Fact>
    Public Sub PreruoloSenzaCompensiAggiuntivi()
        CalcolaDocente1998()
        Assert.Equal(0.0, CDbl(VbAvvioPensione.DsRiepilogoStipendi.Tables("ImpStipMensPreruolo").Compute("Sum(Aggiuntivi)", "")))
    End Sub

    ''' <summary>
    ''' A primary teacher born 1 May 1960, hired 1 September 1985, retiring 1 September 2025.
    ''' Calcola fills career, salary, TFS and pension, and the figures follow the rules.
    ''' </summary>
    <Fact>
    Public Sub CalcolaInsegnante1985()
        CalcolaDocente1985()
        Assert.True(VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Rows.Count > 0)
        Dim Date_ = Riga(VbAvvioPensione.DsResoconti, "DatePensione")
        Assert.Equal(#5/1/2025#, CDate(Date_!DataCompimento65Anni))
        Dim P = Riga(VbAvvioPensione.DsPensione, "Pensione")
        Assert.Equal(40, CInt(P!AnniPensione))
        ' 7 years 4 months before 1993 at 2.33 percent a year: quota A.
        Assert.Equal(17.11, CDbl(P!PercentualeQuotaA), 2)
        ' Monthly gross: the yearly quotas over 12; net: gross less the tax.
        Assert.Equal(CDbl((P!ImpPensQuotaA + P!ImpPensQuotaB + P!ImpPensContributivo) / 12), CDbl(P!ImpPensioneTotaleLorda), 2)
        Assert.Equal(CDbl(P!ImpPensioneTotaleLorda - P!IrpefSuPens), CDbl(P!ImpPensioneNetta), 2)
        Assert.True(P!ImpPensioneNetta > 1000)
        ' TFS: one twelfth of the useful yearly salary for each of the 40 years.
        Dim T = Riga(VbAvvioPensione.DsResoconti, "TFS")
        Assert.Equal(40, CInt(T!AnniBuonuscita))
        Assert.Equal(CDbl(T!StipendioUtile * 40 / 12), CDbl(T!BuonuscitaLorda), 2)
        Assert.Equal(CDbl(T!BuonuscitaLorda - T!ImportoIrpefBuon), CDbl(T!ImportoNettoBuon), 2)
    End Sub

    ''' <summary>
    ''' Second employee: hired 1998 after three years of pre-tenure service, part-time from
    ''' 2010, retiring 2032. All contributory; the pre-tenure months build their own balance.
    ''' </summary>
    <Fact>
    Public Sub CalcolaPreruoloPartTime()
        CalcolaDocente1998()
        ' A part-time year (9 of 18 hours) pays contributions on half the monthly pay.
        Dim Mesi = VbAvvioPensione.DsCalcoli.Tables("ImportiStipendiMensili")
        Dim Pieno = CDbl(Mesi.Compute("Sum(Stipendio)", "Anno = 2012")) + CDbl(Mesi.Compute("Sum(Contingenza)", "Anno = 2012"))
        Dim M2012 = VbAvvioPensione.DsPensione.Tables("MontanteContributivo").Select("Anno = 2012")(0)
        Assert.Equal(Pieno * 9 / 18, CDbl(M2012!ImpRetrAnnoCorrente), 2)
        Dim P = Riga(VbAvvioPensione.DsPensione, "Pensione")
        Assert.Equal(0.0, CDbl(P!PercentualeQuotaA))
        Assert.Equal(CDbl(P!ImpPensContributivo / 12), CDbl(P!ImpPensioneTotaleLorda), 2)
        ' Pre-tenure years 1996-1998 (none before 1996) each get a balance row.
        Assert.Equal(3, VbAvvioPensione.DsPensione.Tables("MontanteContributivoPreruolo").Rows.Count)
        Assert.Equal(34, CInt(Riga(VbAvvioPensione.DsResoconti, "TFS")!AnniBuonuscita))
    End Sub

    ''' <summary>The Quadri menus turn the main window's FrmResoconti to its tabs, which show the computed figures.</summary>
    <Fact>
    Public Sub QuadriMostranoICalcoli()
        Dim Base = Pensioni_2021.My.MyProject.Forms.MdiFrmBase
        Dim F = Pensioni_2021.My.MyProject.Forms.FrmResoconti
        ' As in the program, the main window (and FrmResoconti in it) is up before Calcola.
        Programma.Avvia()
        If Not Base.Visible Then Base.Show()
        Application.DoEvents()
        CalcolaDocente1985()
        Base.MnuBuonuscita.PerformClick()
        Assert.Equal(3, F.TabTabelle.SelectedIndex)
        Assert.Equal("40", F.EtiBuonAnniValidi.Text)
        Assert.Equal(CDbl(Riga(VbAvvioPensione.DsResoconti, "TFS")!BuonuscitaLorda).ToString("N2"), F.EtiBuonTFSLordo.Text)
        Base.MnuPensione.PerformClick()
        Assert.Equal(2, F.TabTabelle.SelectedIndex)
        Assert.Contains("vecchiaia", F.EtiTipoPensione.Text)
        Assert.Equal(CDbl(Riga(VbAvvioPensione.DsPensione, "Pensione")!ImpPensioneNetta).ToString("N2"), F.Etipensfinale.Text)
        Base.MnuCarriera.PerformClick()
        Assert.Equal(VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Rows.Count, F.GrdCarriera.Rows.Count)
        ' A second Calcola shows its own pension on the tab already seen.
        CalcolaDocente1998()
        Base.MnuPensione.PerformClick()
        Assert.Equal(CDbl(Riga(VbAvvioPensione.DsPensione, "Pensione")!ImpPensioneNetta).ToString("N2"), F.Etipensfinale.Text)
    End Sub

    ''' <summary>Opens a result form as the menu does, without the modal loop.</summary>
    Private Shared Function Apri(Of T As Form)(ByVal F As T) As T
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    ''' <summary>The salary summaries list the computed yearly and monthly rows.</summary>
    <Fact>
    Public Sub RiepiloghiStipendiMostranoLeRighe()
        CalcolaDocente1985()
        Dim F = Apri(Pensioni_2021.My.MyProject.Forms.FrmRiepilogoStipendi)
        Assert.Equal(VbAvvioPensione.DsCalcoli.Tables("RiepilogoImportiStipendi").Rows.Count, F.GrdRiepilogoStipendi.Rows.Count)
        F.Close()
        Dim M = Apri(Pensioni_2021.My.MyProject.Forms.FrmRiepilogoStipendiMensili)
        ' 13 rows a year (the 13th month) from the first career row since 1991 (1 January 1996) to
        ' the pension month, September 2025: 29 * 13 + 9.
        Assert.Equal(386, M.GrdStipendiMensili.Rows.Count)
        M.Close()
    End Sub

    ''' <summary>Average salary and yearly amounts shown as computed.</summary>
    <Fact>
    Public Sub RiepilogoPensioneEImportiAnnuali()
        CalcolaDocente1985()
        Dim P = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0)
        Dim F = Apri(Pensioni_2021.My.MyProject.Forms.FrmRiepilogoPensione)
        Assert.Equal(30, F.GrdIndiciIstat.Rows.Count)
        Assert.Equal(CDbl(P!StipendioMedioQuotaB).ToString("N2"), F.EtiStipendioMedio.Text)
        F.Close()
        Dim I = Apri(Pensioni_2021.My.MyProject.Forms.FrmPensioneIndpdap)
        Assert.Equal(CDbl(P!ImpPensioneNetta).ToString("N2"), I.EtiPensioneFinaleAnno.Text)
        Assert.Equal(CDbl(P!ImpPensQuotaA + P!ImpPensQuotaB + P!ImpPensContributivo).ToString("N2"), I.EtiImportoFinale.Text)
        I.Close()
    End Sub

    ''' <summary>Days and hours and TFR open on the computed data.</summary>
    <Fact>
    Public Sub GiorniOreETFR()
        CalcolaDocente1985()
        Dim G = Apri(Pensioni_2021.My.MyProject.Forms.FrmRiepilogoGiorniOre)
        Assert.Equal("100", G.EtiPercentuale.Text)
        G.Close()
        Dim T = Apri(Pensioni_2021.My.MyProject.Forms.FrmRiepilogoTFR)
        Assert.Equal(1, T.GrdStipendiMensili.Rows.Count)
        T.Close()
    End Sub

    ''' <summary>Age arithmetic: birth date and a later date give whole years and months.</summary>
    <Fact>
    Public Sub EtaDaNascitaEDataSuccessiva()
        Dim E As New VbClassiPensione.ClsEta
        E.DataNascita(False) = #5/1/1960#
        E.DataSuccessiva(True) = #9/1/2025#
        Assert.True(E.CalcoloEffettuato)
        Assert.Equal(65, E.Anni)
        Assert.Equal(4, E.Mesi)
        E.DataSuccessiva(True) = #4/1/1960#
        Assert.False(E.CalcoloEffettuato)
    End Sub

    ''' <summary>A teacher hired 1 September 1995 at position 0, again 0 from 1996: Calcola gives no box, no 31/12/1995 row, and results.</summary>
    <Fact>
    Public Sub Assunto1995()
        Programma.Avvia()
        Inserisci("DOC1995", #5/1/1965#, "F", 7, #9/1/1995#, #9/1/2032#,
                  {New Object() {#9/1/1995#, 101, 0, 18}, New Object() {#1/1/1996#, 110, 0, 18}})
        VBLeggeArchivi.LeggeDipende("DOC1995")
        Assert.Equal("", Programma.Rispondi(DialogResult.OK, AddressOf Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR))
        Assert.Empty(VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Select("DataCorrente = #12/31/1995#"))
        Assert.Equal(37, CInt(Riga(VbAvvioPensione.DsResoconti, "TFS")!AnniBuonuscita))
    End Sub
End Class
