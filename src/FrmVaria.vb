' On load, binds five grids to tables or default views from three datasets, showing data already
' held there.
Imports System.Data.OleDb

Public Class FrmVaria

    Private Sub FrmVaria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            GrdDatiStipendi.DataSource = DsCalcoli.StipendiMensiliTFR
            GrdDatiCalcolati.DataSource = DsCarriera.Tables("CarrieraRuolo").DefaultView
            GrdDatiUtiliPensione.DataSource = DsCalcoli.Tables("DatiUtiliPensione").DefaultView
            GrdDatitUtiliPensione.DataSource = DsArcPensDip.DatiPeriodiPensione.DefaultView
            GrdDiversi.DataSource = DsCalcoli.StipendioMese

        Catch ex As Exception
            ' Any failing binding leaves the later grids unbound; the error goes to MostraErrore.
            VBGenerali.MostraErrore(ex, "", "")

        End Try
    End Sub
End Class
