' On load, the form is placed at the same horizontal position as FrmAnagrafe, and five routines
' then bind its labels to tables of DsResoconti one after another. DatePensioneBinding links the
' Text of fourteen labels to columns of the DatePensione table, and any error is passed to
' MostraErrore.
Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call the binding routines only once: binding the same Text property a second time makes
    ''' DataBindings.Add throw.
    ''' </summary>
    Private Sub FrmResoconti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the left edge is matched; the vertical position is left as it is.
        Me.Left = FrmAnagrafe.Left

        CarrieraBinding()

        PensioneBinding()

        StipendioBinding()

        TFS_TFRBinding()

        DatePensioneBinding()
    End Sub

    Private Sub DatePensioneBinding()

        Try
            ' The final True turns on formatting, so dates and numbers are converted for display,
            ' taken from the table's current row.
            EtiDataPensioneAnticipata.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataPensioneAnticipata", True)
            EtiDataPensioneVecchiaia.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataPensioneVecchiaia", True)
            EtiDataPensioneDufficio.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataPensionedufficio", True)
            EtiData65Anni.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataCompimento65Anni", True)
            EtiDataPensioneQuota100.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataPensioneQuota100", True)
            EtiDataEtaOpzioneDonna.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataEtaOpzioneDonna", True)
            EtiData35AnniOpzioneDonna.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "Data35AnniOpzioneDonna", True)
            EtiDataOpzioneDonna.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataOpzioneDonna", True)

            EtiDataCessazione.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataCessazione", True)
            EtiDataPensione_D.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "DataPensione", True)

            EtiAnniPensione.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "AnniPensione", True)
            EtiMesiPensione.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "MesiPensione", True)
            EtiAnniTotalizzazione.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "AnniTotalizzazione", True)
            EtiMesiTotalizzazione.DataBindings.Add("Text", DsResoconti.Tables("DatePensione"), "MesiTotalizzazione", True)

        Catch ex As Exception
            MostraErrore(ex, "Resoconto: Associazione Date Pensione " & ex.StackTrace, "")
        End Try

    End Sub

End Class
