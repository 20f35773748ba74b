Imports Pensioni_2021
Imports Xunit

Partial Public Class DatiInputTests
    ''' <summary>Utili Stipendio from the Tipo menu, a period saved, Nuovo and Chiudi: opened again, Nuovo and Elimina are enabled.</summary>
    <Fact>
    Public Sub ServiziRuolo_ChiudiDopoNuovoRiapreConNuovo()
        Dipendente()
        CancellaServiziRuolo()
        Forms.FrmServiziRuolo = Nothing
        Dim f = Forms.FrmServiziRuolo
        Dim Abilitati As New List(Of Boolean)
        Dim Cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' In the machine's M/d/yyyy culture the saved date comes back garbled in the day-first box and holds
        ' the focus; the start command's Italian culture shows it as typed.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            ConOrologio(Sub()
                    If Not f.Visible Then Return
                    If Abilitati.Count = 0 Then
                        f.MtxtDataIniziale.Text = "01/09/1990"
                        f.CmdSalva.PerformClick()
                        f.CmdNuovo.PerformClick()
                    End If
                    Abilitati.Add(f.CmdNuovo.Enabled And f.CmdElimina.Enabled)
                    f.CmdChiudi.PerformClick()
                End Sub, Sub()
                    Forms.MdiFrmBase.MnuUtiliStipendio.PerformClick()
                    Forms.MdiFrmBase.MnuUtiliStipendio.PerformClick()
                End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Cultura
        End Try
        Assert.Equal({False, True}, Abilitati)
        Forms.FrmServiziRuolo = Nothing
        CancellaServiziRuolo()
    End Sub
End Class
