Imports Pensioni_2021
Imports Xunit

Public Class AvvioTests
    ''' <summary>
    ''' First start: the archives are found in StartupPath\Archivi, PensSET.dat names them, and the
    ''' load fills the tables from the archives' rows.
    ''' </summary>
    <Fact>
    Public Sub PrimoAvvioTrovaArchiviECaricaTabelle()
        Programma.Avvia()
        Dim Righe = IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, "PensSET.dat"))
        Assert.EndsWith("Archivi\ArcPensDip.Mdb", Righe(1))
        Assert.EndsWith("Archivi\Irpef.mdb", Righe(2))
        Assert.EndsWith("Archivi\Stipendi.mdb", Righe(3))
        Assert.Equal(25, DsArcPensDip.Tables("TabMansione").Rows.Count)
        Assert.Equal(7, DsArcPensDip.Tables("TipoPensione").Rows.Count)
        Assert.Equal(640, DsStipendi.Tables("Stipendi").Rows.Count)
        Assert.Equal(45, DsStipendi.Tables("IndiciIstat").Rows.Count)
    End Sub
End Class
