Imports System.Data.OleDb

''' <summary>
''' The ISTAT indices of Irpef.IndiciIstat, as loaded at start-up into DsStipendi; Salva writes
''' the grid's changes back to the archive.
''' </summary>
Public Class FrmIndiciIstat

    ''' <summary>
    ''' Shows the IndiciIstat table of the shared DsStipendi dataset in a grid sorted by year, and
    ''' on save writes that table's pending changes to the database through CnIrpef.
    ''' </summary>
    Dim DvIndici As New DataView

    Private Sub FrmIndiciIstat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DvIndici.Table = VbAvvioPensione.DsStipendi.Tables("IndiciIstat")
        DvIndici.Sort = "Anno Asc"

        GrdIndiciIstat.AutoGenerateColumns = True
        ' The grid edits the shared table through the view, so edits stay pending in DsStipendi
        ' until saved.
        GrdIndiciIstat.DataSource = DvIndici
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Dim sSql As String = "SELECT * FROM IndiciIstat"
        Dim CmdIndici As New OleDbCommand(sSql, VbAvvioPensione.CnIrpef)
        Dim DaIndici As New OleDbDataAdapter(CmdIndici)
        DaIndici.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaIndici)

        Try
            ' Commits the cell still being edited, so Update sees it.
            GrdIndiciIstat.EndEdit()
            VbAvvioPensione.CnIrpef.Open()
            DaIndici.Update(VbAvvioPensione.DsStipendi, "IndiciIstat")
            ' Runs only if Update succeeds; after a failure the changes stay pending and another
            ' save tries them again.
            VbAvvioPensione.DsStipendi.Tables("IndiciIstat").AcceptChanges()
        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            VbAvvioPensione.CnIrpef.Close()
        End Try
    End Sub
End Class
