''' <summary>
''' Initial career service at DatiInserimento.DataRiferimento (set by the caller), in years and
''' months, legal and economic or economic only. Inserisci writes it to DatiInserimento, which the
''' caller reads after ShowDialog; Chiudi leaves DatiInserimento as it was.
''' </summary>
Public Class FrmDatiInizialiInput

    Private Sub FrmDatiInizialiInput_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        EtiDataRiferimento.Text = "Servizio al " & DatiInserimento.DataRiferimento.ToShortDateString
        TxtAnniGiuridici.Text = DatiInserimento.AnniGiur.ToString
        TxtMesiGiuridici.Text = DatiInserimento.MesiGiur.ToString
        TxtAnniEconomici.Text = DatiInserimento.AnniEcon.ToString
        TxtMesiEconomici.Text = DatiInserimento.MesiEcon.ToString
    End Sub

    Private Sub FrmDatiInizialiInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The menu hides Inserisci for one showing only.
        CmdInserisci.Visible = True
    End Sub

    Private Sub CmdInserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInserisci.Click
        DatiInserimento.AnniGiur = CInt(Val(TxtAnniGiuridici.Text))
        DatiInserimento.MesiGiur = CInt(Val(TxtMesiGiuridici.Text))
        DatiInserimento.AnniEcon = CInt(Val(TxtAnniEconomici.Text))
        DatiInserimento.MesiEcon = CInt(Val(TxtMesiEconomici.Text))
        Me.Close()
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
End Class
