Imports Pensioni_2021
Imports Xunit

Partial Public Class InquadramentiTests

    ''' <summary>2 years 3 months 20 days of pre-role: the 20 days count as one month, 840 days, that is 2 years 4 months.</summary>
    <Fact>
    Public Sub PreruoloRestoOltre15GiorniContaUnMese()
        Dipendente(DateSerial(1999, 9, 1), 3)
        With VbAvvioPensione.DatiAnagrafe.C_Carriera
            Try
                .AnniPreruolo(False) = 2
                .MesiPreruolo(False) = 3
                .GiorniPreruolo(False) = 20
                Assert.Equal({840, 2, 4, 0}, {.GiorniTotaliPreruolo, .AnniPreRuoloGiur, .MesiPreRuoloGiur, .GiorniPreRuoloGiur})
            Finally
                .AnniPreruolo(False) = 0
                .MesiPreruolo(False) = 0
                .GiorniPreruolo(False) = 0
            End Try
        End With
    End Sub
End Class
