Imports Pensioni_2021
Imports Xunit

Partial Public Class DatiInputTests
    ''' <summary>Job 14: Gradoni's Calcola from the top position 40 in 1995 stays there.</summary>
    <Fact>
    Public Sub CalcolaDateGradoni_PosizioneMassima1995()
        Dipendente()
        Dim g = Forms.FrmCalcolaDateGradoni
        g.CmbTipoMansione.SelectedValue = CShort(2)
        g.MDataCorrente.Text = "06/01/1995"
        g.EtiPosizioneStipendio.Text = "40"
        g.Show()
        Application.DoEvents()
        g.CmdCalcola.PerformClick()
        Assert.Equal({DateSerial(1995, 6, 1).ToShortDateString, "40"}, {g.EtiDataTrovata.Text, g.EtiPosizioneTrovata.Text})
        g.Close()
    End Sub
End Class
