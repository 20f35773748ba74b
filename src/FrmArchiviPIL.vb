' Shows the shared IndicePIL table in an editable grid ordered by year, and writes the grid's
' edits back to the database through an OLE DB adapter when saving.
Imports System.Data.SqlClient
Imports System.Data.OleDb


Public Class FrmArchiviPIL

    Dim DvIndice As New DataView

    Private Sub FrmArchiviPIL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The view wraps the shared dataset table, so grid edits change VbAvvioPensione.DsStipendi
        ' itself.
        DvIndice.Table = VbAvvioPensione.DsStipendi.Tables("IndicePIL")
        DvIndice.Sort = "Anno Asc"

        GrdIndiciPIL.AutoGenerateColumns = True
        GrdIndiciPIL.DataSource = DvIndice
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Dim sSql As String = "SELECT * FROM IndicePIL"
        Dim CmdIndice As New OleDbCommand(sSql, VbAvvioPensione.CnStipendi)
        Dim DaIndice As New OleDbDataAdapter(CmdIndice)
        DaIndice.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaIndice)

        Try
            ' Commit the cell being edited and the current row first, so the last typed value is
            ' in the table before Update reads it.
            GrdIndiciPIL.EndEdit()
            GrdIndiciPIL.BindingContext(DvIndice).EndCurrentEdit()
            VbAvvioPensione.CnStipendi.Open()
            DaIndice.Update(VbAvvioPensione.DsStipendi, "IndicePIL")
            VbAvvioPensione.DsStipendi.Tables("IndicePIL").AcceptChanges()
        Catch Ex As DuplicateNameException

        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Closing in Finally releases the shared connection even when Update throws.
            VbAvvioPensione.CnStipendi.Close()
        End Try
    End Sub
End Class
