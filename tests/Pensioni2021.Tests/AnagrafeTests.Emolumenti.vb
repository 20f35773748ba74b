Imports Pensioni_2021.VBLeggeArchivi
Imports Xunit

Partial Public Class AnagrafeTests
    ''' <summary>Job 17: Emolumenti opens without an error for an employee whose code holds a quote.</summary>
    <Fact>
    Public Sub EmolumentiCodiceConApostrofo()
        Programma.Avvia()
        Digita("NOVEAPEMO", "M", #4/4/1960#, 1, #9/1/1988#)
        Assert.True(SalvaDipende("J9E'API", "NESSUNO", 0))
        Dim f = Pensioni_2021.My.MyProject.Forms.FrmEmolumenti
        Assert.Equal("", Rispondi(DialogResult.OK, Sub() f.Show()))
        f.Close()
        CancellaDipende("J9E'API")
    End Sub
End Class
