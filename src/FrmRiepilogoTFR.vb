''' <summary>
''' On load, binds one grid to the monthly salary table and another to the TFR calculation table,
''' both held by VbAvvioPensione; the close button also disposes the form.
''' </summary>
Public Class FrmRiepilogoTFR

    Private Sub FrmRiepilogoTFR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With auto-generation off, only columns already defined on the grid are shown, not one
        ' for each table column.
        GrdStipendiMensili.AutoGenerateColumns = False
        GrdStipendiMensili.DataSource = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR

        GrdDatiTFR.AutoGenerateColumns = False
        GrdDatiTFR.DataSource = VbAvvioPensione.DsResoconti.CalcoloTFR
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
