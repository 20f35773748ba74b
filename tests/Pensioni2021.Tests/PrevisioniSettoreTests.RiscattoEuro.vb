Imports Pensioni_2021
Imports Xunit

Partial Public Class PrevisioniSettoreTests
    ''' <summary>Job 18: Riscatto dal 1997 with the euro mask reads the salary as the box shows it, cents included (300 000.00 is 300000).</summary>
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
End Class
