Imports Pensioni_2021
Imports Xunit

Partial Public Class DatiInputTests

    ''' <summary>Text set in Servizi Utili's years input box starts no calculator (a Calc.exe put first on PATH notes each start).</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_TestoAnniSenzaCalcolatrice()
        Dipendente()
        Dim Cartella = IO.Path.Combine(IO.Path.GetTempPath(), "CalcProva" & Process.GetCurrentProcess().Id)
        Dim Avvii = IO.Path.Combine(Cartella, "avvii.txt")
        IO.Directory.CreateDirectory(Cartella)
        IO.File.Delete(Avvii)
        IO.File.WriteAllText(IO.Path.Combine(Cartella, "Calc.exe"), "#!/bin/sh" & vbLf & "echo x >> '" & Avvii & "'" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(Cartella, "Calc.exe")).WaitForExit()
        Dim Percorso = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Cartella & ":" & Percorso)
        Dim f = Forms.FrmServiziUtiliPensione
        Try
            f.Show()
            Application.DoEvents()
            f.MtxtAnni_In.Text = "1"
            f.MtxtAnni_In.Text = "12"
            Threading.Thread.Sleep(1000)
        Finally
            Environment.SetEnvironmentVariable("PATH", Percorso)
            f.Close()
        End Try
        Dim Avviata = IO.File.Exists(Avvii)
        IO.Directory.Delete(Cartella, True)
        Assert.False(Avviata)
    End Sub
End Class
