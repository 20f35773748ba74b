''' <summary>
''' Summary window that, on load, binds a grid to the DatiOregiorno table of DsCalcoli and fills
''' labels with hour totals, an hours ratio as a percentage and its complement, and day counts split
''' into years, months and days; CmdChiudi closes it.
''' </summary>
Public Class FrmRiepilogoGiorniOre

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmRipilogoGiorniOre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GrdDatiOreGiorno.AutoGenerateColumns = False
        GrdDatiOreGiorno.DataSource = DsCalcoli.Tables("DatiOregiorno").DefaultView

        Dim AnniRuolo As Integer
        Dim TotaleGiorniPartTime As Long
        Dim GiorniRestoRuolo As Integer
        Dim GiorniRestoPartTime As Integer
        Dim MesiRestoPartTime As Integer
        Dim AnniPartTime As Integer
        Dim MesiRestoRuolo As Integer
        Dim GiorniPartTime As Integer
        Dim TotaleOreMansione As Double
        Dim TotaleOreFatte As Double
        Dim RapportoOreGiorno As Single

        Dim MesiPartTime As Integer

        ' The variables passed here are read afterwards by both DividiGiorni calls and by the
        ' labels, so this call must come first.
        PercRapportoOregiorno(DatiAnagrafe.DataCessazioneLavoro, GiorniPartTime, TotaleOreFatte, TotaleOreMansione, TotaleGiorniPartTime, RapportoOreGiorno, MesiPartTime)
        DividiGiorni(CInt(TotaleGiorniPartTime), AnniRuolo, MesiRestoRuolo, GiorniRestoRuolo, MesiPartTime)
        DividiGiorni(GiorniPartTime, AnniPartTime, MesiRestoPartTime, GiorniRestoPartTime, MesiPartTime)

        ' A format of only # signs prints nothing for zero, so a zero total leaves the label
        ' blank.
        EtiOreTotFatte.Text = TotaleOreFatte.ToString("###,###,###,###")

        EtiOreTotMansione.Text = TotaleOreMansione.ToString("###,###,###,###")

        EtiPercentuale.Text = (RapportoOreGiorno * 100).ToString("0.##")

        ' Complement of the percentage above: a ratio of 0.756 shows 75.6 there and 24.4 here.
        EtiPercPerDetrazione.Text = (100 - RapportoOreGiorno * 100).ToString("0.##")

        EtiGiorniTotali.Text = TotaleGiorniPartTime.ToString("###,###")

        EtiAnniRuolo.Text = AnniRuolo.ToString("###,###")

        EtiGiorniRuolo.Text = GiorniRestoRuolo.ToString("###,###")

        EtiMesiRuolo.Text = MesiRestoRuolo.ToString("###,###")

        EtiAnniPartTime.Text = AnniPartTime.ToString("###,###")

        EtiGiorniPartTime.Text = GiorniRestoPartTime.ToString("###,###")

        EtiMesiPartTime.Text = MesiRestoPartTime.ToString("###,###")

    End Sub

End Class
