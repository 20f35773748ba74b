Imports Pensioni_2021
Imports Xunit

Partial Public Class DatiInputTests
    ''' <summary>Job 16: Preruolo from the Tipo menu, Nuovo, the window closed without Chiudi: opened again, it loads and Nuovo is enabled.</summary>
    <Fact>
    Public Sub ServiziPreruolo_ChiusoSenzaChiudiRiapreConNuovo()
        Dipendente()
        SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0)
        DsArcPensDip.Tables("ServiziPreruolo").Rows.Add(DatiAnagrafe.CodiceDipende, DateSerial(1981, 9, 1), DateSerial(1982, 6, 30), 1, 36, "SERR", "N", 0, 10, 0)
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        Forms.FrmServiziPreruolo = Nothing
        Dim f = Forms.FrmServiziPreruolo
        Dim Abilitati As New List(Of Boolean)
        ConOrologio(Sub()
                If Not f.Visible Then Return
                Abilitati.Add(f.CmdNuovo.Enabled)
                f.CmdNuovo.PerformClick()
                f.Close()
            End Sub, Sub()
                Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
                Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
            End Sub)
        Assert.Equal({True, True}, Abilitati)
        Forms.FrmServiziPreruolo = Nothing
    End Sub
End Class
