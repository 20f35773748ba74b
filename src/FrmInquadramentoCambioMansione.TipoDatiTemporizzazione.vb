' Holds service periods, class numbers and salaries for a previous and a following job role, and
' derives months of service, a personal allowance and the position reached inside the new role's
' salary class, all on a 360-day year of 30-day months. The functions chain: salaries give
' AdPersonam, which with the class gap gives GiorniPassati, which feeds every class-time breakdown
' and DataProssimoCambio counted from DataCalcolo. Each function recomputes from the fields, so
' they must be filled first. Of the form's handlers, two copy a label's text to its copies and the
' rest are empty.
Partial Public Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form

    Private Structure TipoDatiTemporizzazione
        Public DataCalcolo As DateTime  '(1)
        Public CodiceMansionePrecedente As Integer   '(2)
        Public DatoMansionePrecedente As String
        Public CodiceMansioneSuccessiva As Integer  '(3)
        Public DatoMansioneSuccessiva As String
        Public AnniGiuridici As Integer  '(4)
        Public MesiGiuridici As Integer  '(5)
        Public GiorniGiuridici As Integer '(6)
        Public AnniEconomici As Integer  '(7)
        Public MesiEconomici As Integer  '(8)
        Public Giornieconomici As Integer '(9)
        Public AnniFunzione As Integer '(4bis)
        Public MesiFunzione As Integer '(5bis)
        Public GiorniFunzione As Integer '(6bis)
        Public ClasseVecchiaMansione As Integer  '(10)
        Public AnnoClasseVecchiaMansione As Integer   '(11)
        Public StipMaturatoMansPrecedente As Decimal   '(13)
        Public StipInizialeMansPrecedente As Decimal   '(12)
        Public StipInizialeMansSuccessiva As Decimal  '(14)
        Public ClasseAssegnataNuovaMansione As Integer  '(15)
        Public ClasseSuccessivaNuovamansione As Integer '(16)
        Public StipClasseAssegnataMansSuccessiva As Decimal '(17)
        Public StipSupClasseSuccMansSuccessiva As Decimal  '(18)
        Public Function MesiGiuridiciTotali() As Integer
            ' Months are rounded to nearest with a remainder above 15 days rounding up: 1 year 2
            ' months 20 days gives 440 days, 440 \ 30 = 14, remainder 20, so 15 months; a
            ' remainder of exactly 15 rounds down.
            Dim GGTotali As Integer = GiorniGiuridici + MesiGiuridici * 30 + AnniGiuridici * 360
            Dim MeseGG = GGTotali \ 30
            If GGTotali Mod 30 > 15 Then
                MeseGG = MeseGG + 1
            End If
            Return MeseGG
        End Function

        Public Function MesiEconomiciTotali() As Integer
            Dim GGTotali As Integer = AnniEconomici * 360 + MesiEconomici * 30 + Giornieconomici

            Dim MeseGG As Integer = GGTotali \ 30

            If GGTotali Mod 30 > 15 Then
                MeseGG = MeseGG + 1
            End If
            Return MeseGG
        End Function
        Public Function MesiTotaliIniziali() As Integer
            ' Both periods are summed before rounding, so the result can differ from adding the
            ' two rounded totals: 16 days in each gives 2 rounded separately but 32 days, that is
            ' 1 month, here.
            Dim GGTotali As Integer = (AnniEconomici + AnniGiuridici) * 360 + (MesiEconomici + MesiGiuridici) * 30 + GiorniGiuridici + Giornieconomici
            Dim MeseGG As Integer = GGTotali \ 30
            If GGTotali Mod 30 > 15 Then
                MeseGG = MeseGG + 1
            End If
            Return MeseGG
        End Function
        '(19)
        Public Function DiffStipMansprecedente() As Decimal
            Return StipMaturatoMansPrecedente - StipInizialeMansPrecedente
        End Function
        'STIPENDIO MATURATO A LIVELLO DELLE MANSIONE SUCCESSIVA (FORMULA)(20)
        Public Function StipMaturatoMansSuccessiva() As Decimal
            ' Carries the salary already gained above the previous role's starting pay onto the
            ' following role's starting pay.
            Return StipInizialeMansSuccessiva + DiffStipMansprecedente(
                )
        End Function

        Public Function GiorniTotaliClasse() As Integer
            ' Each class step counts as 360 days, so moving from class 2 to class 4 spans 720
            ' days.
            Return (ClasseSuccessivaNuovamansione - ClasseAssegnataNuovaMansione) * 360

        End Function

        Public Function DifStipClasseSuccessiva() As Decimal
            Return StipSupClasseSuccMansSuccessiva - StipClasseAssegnataMansSuccessiva
        End Function
        Public Function AdPersonam() As Decimal
            Return StipMaturatoMansSuccessiva() - StipClasseAssegnataMansSuccessiva
        End Function
        '(21)
        Public Function GiorniPassati() As Integer
            ' The allowance's share of the salary gap between the two classes, scaled to the class
            ' span: allowance 300, gap 1200 and 720 days give 180 days. The Decimal quotient is
            ' converted to Integer on return, and a zero gap throws DivideByZeroException.
            Return AdPersonam() * GiorniTotaliClasse() / DifStipClasseSuccessiva()
        End Function
        Public Function GiorniMancanti() As Integer
            Return GiorniTotaliClasse() - GiorniPassati()
        End Function
        Public Function AnniNellaClasse() As Integer
            ' With 400 days passed this gives 1 year, then 1 month and 10 days in the next two
            ' functions.
            Return GiorniPassati() \ 360
        End Function
        Public Function MesiNellaClasse() As Integer
            Return (GiorniPassati() - AnniNellaClasse() * 360) \ 30
        End Function
        Public Function GiorniNellaClasse() As Integer
            Return GiorniPassati() - AnniNellaClasse() * 360 - MesiNellaClasse() * 30
        End Function
        Public Function AnniruoloMansioneSuccessiva() As Integer
            ' Adds the assigned class number straight to the whole years already spent in the
            ' class.
            Return AnniNellaClasse() + ClasseAssegnataNuovaMansione
        End Function
        '(22)
        Public Function DataProssimoCambio() As Date
            ' Uses the same over-15-days rounding, then adds calendar months: 540 missing days
            ' give 18 months after DataCalcolo.
            Dim mese As Integer = GiorniMancanti() \ 30
            If GiorniMancanti() Mod 30 > 15 Then
                mese = mese + 1
            End If
            Return DateAdd("m", mese, DataCalcolo)
        End Function
        '(23)
        Public Function GiorniTotaliAssegnatiMansSucc() As Integer
            ' Counts 360 days for each assigned class on top of the days passed; the three
            ' functions below split this total into years, months and days as above.
            Return GiorniPassati() + ClasseAssegnataNuovaMansione * 360
        End Function
        Public Function AnniRuoloAssegnatiMansSucc() As Integer
            Return GiorniTotaliAssegnatiMansSucc() \ 360
        End Function
        Public Function MesiRuoloAssegnatiMansSucc() As Integer
            Return (GiorniTotaliAssegnatiMansSucc() - AnniRuoloAssegnatiMansSucc() * 360) \ 30
        End Function
        Public Function GiorniRuoloAssegnatiMansSucc() As Integer
            Return GiorniTotaliAssegnatiMansSucc() - AnniRuoloAssegnatiMansSucc() * 360 - MesiRuoloAssegnatiMansSucc() * 30
        End Function


    End Structure

    ''' <summary>
    ''' Empty handlers; only this one is attached to an event by a Handles clause.
    ''' </summary>
    Private Sub EtiAdPersonam_Change() Handles EtiAdPersonam.TextChanged
    End Sub

    Private Sub EtiAnniMaturati_Change()
    End Sub

    Private Sub EtiClasseAssegnata_Change()
    End Sub

    Private Sub EtiDiffStip_Change()
    End Sub

    Private Sub Etidiffstipnuovo_Change()
    End Sub

    Private Sub EtiDifStipClassi_Change()
    End Sub

    Private Sub EtiGiorniMaturati_Change()
    End Sub

    Private Sub EtigiornitotaliClasse_Change()
    End Sub

    Private Sub EtiMesiMaturati_Change()
    End Sub

    Private Sub Etistipin_Change()

    End Sub

    Private Sub EtiStipInf_Change()
        ' Keeps both duplicate labels showing the same text as EtiStipInf.
        EtiStipInf01.Text = EtiStipInf.Text
        EtiStipInf02.Text = EtiStipInf.Text
    End Sub

    Private Sub EtiStipInNuovo_Change()
    End Sub

    Private Sub Etistipmat_Change()
        Etistipmat01.Text = Etistipmat.Text
    End Sub

    Private Sub Etistipmatnuovo_Change()

    End Sub


End Class
