''' <summary>
''' About the program: name and version from My.Application.Info, and the notice the
''' splash left in ProPro.Informa. It only reads; the registration state is not touched.
''' </summary>
Public Class FrmInforma

    Private Sub FrmInforma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EtiTitolo.Text = My.Application.Info.Title
        EtiVersione.Text = "Versione  n:  " & My.Application.Info.Version.ToString()
        EtiNotifica.Text = ProPro.Informa
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
End Class
