''' <summary>
''' Closes and then disposes this form when the CmdChiudi button is clicked.
''' </summary>
Public Class FRMProvaStampa

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()

    End Sub
End Class
