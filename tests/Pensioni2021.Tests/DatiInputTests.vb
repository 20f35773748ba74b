Imports Pensioni_2021
Imports Xunit

''' <summary>
''' Data input forms of menu Tipo (jobs 14-22), run through the program's own forms on an employee
''' entered as FrmAnagrafe enters it. Dates are written in the machine's culture (M/d/yyyy).
''' </summary>
Public Class DatiInputTests
    Private ReadOnly Forms As Pensioni_2021.My.MyProject.MyForms = Pensioni_2021.My.MyProject.Forms

    Private Sub Dipendente()
        Programma.Avvia()
        DatiAnagrafe.Cognome = "ROSSI"
        DatiAnagrafe.Nome = "MARIO"
        DatiAnagrafe.DataNascitaP = DateSerial(1962, 3, 15).ToShortDateString
        DatiAnagrafe.CodiceMansioneImmissione = 1
        DatiAnagrafe.DataImmissioneGiuridicaP = DateSerial(1990, 9, 1).ToShortDateString
        DatiAnagrafe.DataImmissioneEconomicaP = DateSerial(1990, 9, 1).ToShortDateString
    End Sub

    ''' <summary>Job 14: the form starts a row on the employee's role and Salva stores it.</summary>
    <Fact>
    Public Sub ServiziRuolo_SalvaPeriodoConLaMansione()
        Dipendente()
        Dim f = Forms.FrmServiziRuolo
        f.Show()
        Application.DoEvents()
        Assert.Equal(CShort(1), f.DbcMansione.SelectedValue)
        f.MtxtDataIniziale.Text = DateSerial(1990, 9, 1).ToShortDateString
        f.CmbAnnoClasseStipendio.SelectedIndex = 0
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("ServiziRuolo").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, DateSerial(1990, 9, 1)})
        Assert.NotNull(Riga)
        Assert.Equal(CShort(1), Riga("CodiceMansione"))
        Assert.Equal(DataRowState.Unchanged, Riga.RowState)
        f.Close()
    End Sub

    ''' <summary>Job 15: a period typed in a row adds to the totals (30-day months) and Salva writes it.</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_SommaPeriodoESalva()
        Dipendente()
        Dim f = Forms.FrmServiziUtiliPensione
        f.Show()
        Application.DoEvents()
        Dim Prima = New Integer() {CInt(f.EtiAnniTotPens.Text), CInt(f.EtiMesiTotPens.Text), CInt(f.EtiGiorniTotPens.Text)}
        f.CkInserisci.Checked = True
        f.TxtAnni(9).Text = "1" : f.TxtMesi(9).Text = "2" : f.TxtGiorni(9).Text = "15"
        f.CkInserisci.Checked = False
        f.CmDAggiorna.PerformClick()
        Dim GiorniPrima = Prima(0) * 360 + Prima(1) * 30 + Prima(2)
        Dim GiorniDopo = CInt(f.EtiAnniTotPens.Text) * 360 + CInt(f.EtiMesiTotPens.Text) * 30 + CInt(f.EtiGiorniTotPens.Text)
        Assert.Equal(GiorniPrima + 360 + 60 + 15, GiorniDopo)
        Assert.InRange(CInt(f.EtiGiorniTotPens.Text), 0, 29)
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("DatiPeriodiPensione").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, 9})
        Assert.Equal("1|2|15", Riga("Anni").ToString & "|" & Riga("Mesi").ToString & "|" & Riga("Giorni").ToString)
        f.Close()
    End Sub

    ''' <summary>Job 15: the war-orphan box, now joined, sets the employee's flag on a user click.</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_OrfanoDiGuerra()
        Dipendente()
        DatiAnagrafe.OrfanoGuerra = False
        Dim f = Forms.FrmServiziUtiliPensione
        f.Show()
        Application.DoEvents()
        f.CkOrfanoDiGuerra.Focus()
        Application.DoEvents()
        f.CkOrfanoDiGuerra.Checked = True
        Assert.True(DatiAnagrafe.OrfanoGuerra)
        f.Close()
    End Sub

    ''' <summary>Job 19: the survivor share comes from Irpef.MisuraPensioneSuperstiti and is stored when checked.</summary>
    <Fact>
    Public Sub TipoPensione_QuotaSuperstiti()
        Dipendente()
        Dim f = Forms.FrmTipoPensione
        f.Show()
        Application.DoEvents()
        Assert.True(f.CmbMisuraReversibilita.Items.Count > 1)
        f.CmbMisuraReversibilita.SelectedIndex = 1
        f.CKReversibilita.Checked = True
        Assert.True(DatiAnagrafe.FlagPensioneReversibilita)
        Assert.Equal(f.CmbMisuraReversibilita.Text, DatiAnagrafe.BeneficiariReversibilita)
        Assert.Equal(CSng(f.CmbMisuraReversibilita.SelectedValue), CSng(DatiAnagrafe.PercentualeReversibilita))
        f.Close()
    End Sub

    ''' <summary>Job 20: Tipo Buonuscita items toggle each other and set the severance type.</summary>
    <Fact>
    Public Sub TipoBuonuscita_TuttoTFSEAutomatico()
        Dipendente()
        Dim m = Forms.MdiFrmBase
        m.MnuTuttoTFS.PerformClick()
        Assert.Equal("TuttoTFS", DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR)
        Assert.False(m.MnuAutomaticoTFS_TFR.Checked)
        m.MnuAutomaticoTFS_TFR.PerformClick()
        Assert.Equal("A", DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR)
        Assert.False(m.MnuTuttoTFS.Checked)
    End Sub
End Class
