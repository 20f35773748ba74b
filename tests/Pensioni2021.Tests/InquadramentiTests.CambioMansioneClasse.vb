Imports Pensioni_2021
Imports Xunit

Partial Public Class InquadramentiTests

    ''' <summary>
    ''' The change-of-role class on the form's input (assistant to secondary teacher, 10 years at
    ''' 1/9/2007) gives the form's timing: class 3 to 9 (2160 days), 1483 days in it, that is 4
    ''' years 1 month 13 days, role years 7, next change 1/8/2009.
    ''' </summary>
    <Fact>
    Public Sub CambioMansioneClasse_TemporizzazioneComeIlQuadro()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Dim C As New ClsInquadroCambioMansione
        C.DataCalcolo = DateSerial(2007, 9, 1)
        C.MansioneVecchia = 2
        C.MansioneNuova = 8
        C.AnniGiuridici = 10
        Assert.True(C.CalcoloEffettuato)
        Assert.Equal({2160, 1483, 1, 13, 7}, {C.GiorniTotaliClasse(), C.GiorniPassati(), C.MesiNellaClasse(), C.GiorniNellaClasse(), C.AnniruoloMansioneSuccessiva()})
        Assert.Equal(DateSerial(2009, 8, 1), C.DataProssimoCambio())
    End Sub
End Class
