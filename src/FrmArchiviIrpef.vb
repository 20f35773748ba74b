' Closes and disposes this form when its close button is clicked.
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Public Class FrmArchiviIrpef
    Inherits System.Windows.Forms.Form

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
