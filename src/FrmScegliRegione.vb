' Fills a list with the regions from the Regioni table, sorted by name, and lets the user pick one
' or clear the choice. The chosen name and code go into shared fields of VbAvvioPensione, which
' ScrivePensSET then saves. Unless EtiChiamante reads "1", the region name is also shown on
' FrmAnagrafe.
Imports System.Data.OleDb

Public Class FrmScegliRegione

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click

        Me.Close()

    End Sub

    Private Sub CmdScegli_Click() Handles CmdScegli.Click

        VbAvvioPensione.NomeRegione = LstRegione.Text
        VbAvvioPensione.CodiceRegione = CStr(LstRegione.SelectedValue)

        ' Only codes from 1 to 21 are saved: "5" is saved, but "0" is not.
        If Val(VbAvvioPensione.CodiceRegione) > 0 And VbAvvioPensione.CodiceRegione < 22 Then
            VbAvvioPensione.ScrivePensSET()
        End If


        If EtiChiamante.Text <> "1" Then
            My.Forms.FrmAnagrafe.EtiNomeRegione.Text = VbAvvioPensione.NomeRegione
        End If


    End Sub

    Private Sub CmdAzzera_Click(sender As Object, e As EventArgs) Handles CmdAzzera.Click

        VbAvvioPensione.NomeRegione = ""
        VbAvvioPensione.CodiceRegione = ""
        ' Clearing saves the empty values without the range check.
        VbAvvioPensione.ScrivePensSET()
        If EtiChiamante.Text <> "1" Then
            My.Forms.FrmAnagrafe.EtiNomeRegione.Text = VbAvvioPensione.NomeRegione
        End If

    End Sub

    Private Sub Form_Load() Handles MyBase.Load

        Dim DsIrpef As New DataSet
        Dim Quale As String

        Quale = "SELECT  *  From Regioni  ORDER BY NomeRegione"

        Dim CmdQuale As New OleDbCommand(Quale, VbAvvioPensione.CnIrpef)

        Dim ADQualeIrpef As New OleDb.OleDbDataAdapter(CmdQuale)

        Try

            VbAvvioPensione.CnIrpef.Open()

            ADQualeIrpef.Fill(DsIrpef, "Regione")

        Catch exc As Exception

            MsgBox(exc.Message, MsgBoxStyle.Exclamation)

        Finally

            ' Closed in Finally, so the connection shuts even when Fill fails.
            VbAvvioPensione.CnIrpef.Close()

        End Try

        LstRegione.DisplayMember = "nomeregione"
        LstRegione.ValueMember = "codiceregione"
        ' If Fill failed, the table is absent and the list stays empty.
        LstRegione.DataSource = DsIrpef.Tables("Regione")


    End Sub

End Class
