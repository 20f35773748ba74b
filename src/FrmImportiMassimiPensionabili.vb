''' <summary>
''' On load, binds GrdContributivo, GrdretributivoQuotaA and GrdRetributivoQuotaB to their matching
''' DsArchivi tables, and CmdChiudi closes the form.
''' </summary>
Public Class FrmImportiMassimiPensionabili


    Private Sub FrmImportiMassimiPensionabili_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DV_totali As New DataView(DsPensione.Tables("ImportiStipendiMedi"))
        DV_totali.RowFilter = "TipoCalcoloMedia not like 'I'"


        ' Auto-generation is switched off before binding, so each grid shows only its own
        ' predefined columns instead of one column per table field.
        GrdContributivo.AutoGenerateColumns = False
        GrdContributivo.DataSource = DsArchivi.ImportoMassimoPensionabileContributivo

        GrdretributivoQuotaA.AutoGenerateColumns = False
        GrdretributivoQuotaA.DataSource = DsArchivi.ImportoMassimoPensionabileQuotaA

        GrdRetributivoQuotaB.AutoGenerateColumns = False
        GrdRetributivoQuotaB.DataSource = DsArchivi.ImportoMassimoPensionabileQuotaB
    End Sub
    

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub
End Class
