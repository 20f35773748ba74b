Imports Pensioni_2021
Imports Xunit

Public Class PrevisioniSettoreTests
    Private Shared ReadOnly Property Forme As Pensioni_2021.My.MyProject.MyForms
        Get
            Return Pensioni_2021.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Riscatto dal 1997 with the euro mask reads the salary as the box shows it, cents included (300 000.00 is 300000).</summary>
    <Fact>
    Public Sub RiscattoDal97StipendioInEuro()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        Dim F = Forme.FrmCalcoloRiscattoDal97
        F.Show()
        F.CkLire.Checked = True
        F.CkLire.Checked = False
        F.MTxtStipLordoDataDomanda.Focus()
        F.MTxtStipLordoDataDomanda.Text = "30000000"
        Assert.Equal(300000D, CDec(F.EtiStipLordoDataDomanda.Text))
        F.Close()
    End Sub

    ''' <summary>Calcola of FrmPrevisioni starts from the employee's own year and net pension, adds the all-contributory block, enables Stampa and restores the settings.</summary>
    <Fact>
    Public Sub PrevisioniAnnoPerAnno()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        Forme.MdiFrmBase.CalcolaStipPensTFR()
        Dim Netta = CDec(VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0)!ImpPensioneNetta).ToString("N2")
        Dim F = Forme.FrmPrevisioni
        F.Show()
        VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True
        F.CmdCalcola.PerformClick()
        Dim T = CType(F.GrdDatiFuturi.DataSource, DataTable)
        Dim Righe = T.Rows.Cast(Of DataRow).ToList()
        Assert.Equal(2025, CInt(Righe(0)!AnnoPensione))
        Assert.Equal(40, CInt(Righe(0)!AnniPensione))
        Assert.Equal(Netta, Righe(0)!ImpPensione)
        Dim Sep = Righe.FindIndex(Function(R) R!ImpPensione.ToString = "Tutto Contributivo")
        Assert.True(Sep > 1)
        Assert.Equal(2025, CInt(Righe(Sep + 1)!AnnoPensione))
        Assert.True(F.CmdStampa.Enabled)
        Assert.True(VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo)
        Assert.Equal(2025, VbAvvioPensione.DatiAnagrafe.AnnoPensione(True))
        Assert.Equal("2025", VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio)
        VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = False
        F.Close()
    End Sub
    ''' <summary>Riscatto dal 1997 with Dati Prova and the employee's real birth date gives rate 33%, contribution and instalment.</summary>
    <Fact>
    Public Sub RiscattoDal97DatiProva()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        Dim F = Forme.FrmCalcoloRiscattoDal97
        F.Show()
        Assert.Equal(#5/1/1960#.ToShortDateString, F.EtiDataNascita.Text)
        F.CmdDatiProva.PerformClick()
        Assert.Equal("33", F.EtiAliquotaContributiva.Text)
        ' 30000 + 2500 thirteenth at 33% = 10725 a year; 5 years = 53625; 120 instalments.
        Assert.Equal(53625D, CDec(F.EtiTotaleContributiRiscatto.Text))
        Assert.Equal(446.88D, CDec(F.EtiImportoRata.Text))
        F.Close()
    End Sub
    ''' <summary>With Tutto Contributivo set, Calcola drops quotas A and B and pays the contributory share alone.</summary>
    <Fact>
    Public Sub TuttoContributivoCambiaCalcola()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True
        Try
            Forme.MdiFrmBase.CalcolaStipPensTFR()
            Dim P = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0)
            Assert.True(CBool(P!OpzioneTuttoContributivo))
            Assert.Equal(0.0, CDbl(P!PercentualeQuotaA))
            Assert.True(CDbl(P!ImpPensContributivo) > 0)
            Assert.Equal(CDbl(P!ImpPensContributivo / 12), CDbl(P!ImpPensioneTotaleLorda), 2)
        Finally
            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = False
        End Try
    End Sub
End Class
