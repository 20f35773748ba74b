''' <summary>
''' Computes reductions on salary, contingency, their thirteenth-month amounts and additions by
''' applying two chained percentages to each amount; Calcolo stores every result in the public
''' fields, so the percentage fields must be set before calling it.
''' </summary>
Public Class CLSRiduzione

    Public CodiceRiduzione As String
    Public NomeRiduzione As String
    Public TipoRiduzione As String
    Public PercentDiStipendio As Single
    Public PercentSuStipendio As Single
    Public PercentDiContingenza As Single
    Public PercentSuContingenza As Single


    Public RiduzioneContingenza As Decimal
    Public RiduzioneStipendio As Decimal
    Public RiduzioneAggiunte As Decimal
    Public RiduzioneCont13 As Decimal
    Public RiduzioneStip13 As Decimal
    Public TotaleRiduz As Decimal
    Public TotaleRiduz13 As Decimal

    Public Sub Calcolo(ByVal stipendio As Decimal, ByVal Contingenza As Decimal, ByVal Stip13 As Decimal, ByVal Cont13 As Decimal, ByVal Aggiunte As Decimal)
        ' Each amount goes through Single, is multiplied by both percentages and divided by 10000
        ' (100 × 100), e.g. 1000 × 50 × 20 / 10000 = 100, then stored back as Decimal.
        RiduzioneContingenza = Convert.ToSingle(Contingenza) * PercentDiContingenza * PercentSuContingenza / 10000
        RiduzioneStipendio = Convert.ToSingle(stipendio) * PercentDiStipendio * PercentSuStipendio / 10000

        RiduzioneCont13 = Convert.ToSingle(Cont13) * PercentDiContingenza * PercentSuContingenza / 10000
        RiduzioneStip13 = Convert.ToSingle(Stip13) * PercentDiStipendio * PercentSuStipendio / 10000

        ' Additions use the salary percentages and are left out of both totals.
        RiduzioneAggiunte = Convert.ToSingle(Aggiunte) * PercentDiStipendio * PercentSuStipendio / 10000

        TotaleRiduz = RiduzioneContingenza + RiduzioneStipendio
        TotaleRiduz13 = RiduzioneCont13 + RiduzioneStip13

    End Sub

End Class
