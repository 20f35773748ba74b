''' <summary>
''' Closes the form and releases its resources when the close button is clicked.
''' </summary>
Public Class FrmSupervalutazioni
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
