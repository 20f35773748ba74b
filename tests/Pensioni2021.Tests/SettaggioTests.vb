Imports Pensioni_2021
Imports Xunit

Public Class SettaggioTests
    ''' <summary>
    ''' Aggiorna Settaggio, run in the program's own folder as the start command runs it, drops
    ''' PensSET.dat, finds the archives again, names them anew and reloads the tables. Runs last: the
    ''' reload leaves some start-up tables empty.
    ''' </summary>
    <Fact>
    Public Sub AggiornaSettaggioRitrovaArchiviERicarica()
        Programma.Avvia()
        Dim PensSET = IO.Path.Combine(Application.StartupPath, "PensSET.dat")
        IO.File.WriteAllLines(PensSET, IO.File.ReadAllLines(PensSET).Select(Function(Riga) Riga.Replace("Archivi", "Spostati")))
        Environment.CurrentDirectory = Application.StartupPath
        Pensioni_2021.My.MyProject.Forms.MdiFrmBase.mnuAggiornaSettaggio.PerformClick()
        Assert.EndsWith("Archivi\Stipendi.mdb", IO.File.ReadAllLines(PensSET)(3))
        Assert.Equal(640, DsStipendi.Tables("Stipendi").Rows.Count)
    End Sub
End Class
