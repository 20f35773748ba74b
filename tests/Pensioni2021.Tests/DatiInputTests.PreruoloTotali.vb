Imports Pensioni_2021
Imports Xunit

Partial Public Class DatiInputTests
    ''' <summary>Issue 38: Preruolo shown for an employee with a period, then another employee with none read: opened again, every total reads 0.</summary>
    <Fact>
    Public Sub ServiziPreruolo_TotaliAZeroPerAltroDipendente()
        Dipendente()
        SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0)
        Dim Codice = DatiAnagrafe.CodiceDipende
        Dim Riga = DsArcPensDip.Tables("ServiziPreruolo").Rows.Add(Codice, DateSerial(1979, 9, 1), DateSerial(1980, 6, 30), 1, 18, "SERT", "N", 0, 10, 0)
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        CalcolaTests.Inserisci("PRE0", #5/1/1965#, "M", 1, #9/1/1990#, #9/1/2030#, {})
        Forms.FrmServiziPreruolo = Nothing
        Dim f = Forms.FrmServiziPreruolo
        Dim Totali As New List(Of String)
        Dim Cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' The stored date shows in the day-first box as the start command's Italian culture writes it, so Chiudi closes.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            ConOrologio(Sub()
                    If Not f.Visible Then Return
                    Totali.Add(String.Join(" ", From N In {"EtiAnni", "EtiMesi", "EtiGiorni"}, I In Enumerable.Range(1, 6) Select f.Controls.Find(N & I, True)(0).Text) & " " & f.EtiMesiConvenzionali.Text)
                    f.CmdChiudi.PerformClick()
                End Sub, Sub()
                    Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
                    VBLeggeArchivi.LeggeDipende("PRE0")
                    Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
                End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Cultura
        End Try
        VBLeggeArchivi.LeggeDipende(Codice)
        Riga.Delete()
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        Forms.FrmServiziPreruolo = Nothing
        Dim Zeri = String.Join(" ", Enumerable.Repeat("0", 19))
        Assert.NotEqual(Zeri, Totali(0))
        Assert.Equal({Totali(0), Zeri}, Totali)
    End Sub
End Class
