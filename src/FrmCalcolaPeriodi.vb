''' <summary>
''' Form that works out the years, months and days between two dates typed into two fields. Typing
''' in either field while it has focus, or clicking the calculate button, runs CalcolaPeriodo. That
''' method clears the three result labels, parses both fields, and passes them to CalcDiffDate only
''' when the start is after 1 January 1950 and the end is after the start. Enter moves focus between
''' the two fields, and activating the form focuses the start field.
''' </summary>
Public Class FrmCalcolaPeriodi

    Sub CalcolaPeriodo()

        Dim DtIn, DtFin As Date
        Dim AnniMeno, MesiMeno, GiorniMeno As Integer

        EtiAnni.Text = ""
        EtiMesi.Text = ""
        EtiGiorni.Text = ""

        ' Text that doesn't parse leaves the date at its default, year 1, which then fails the
        ' 1950 check below.
        If IsDate(MDataIniziale.Text) = True Then
            DtIn = MDataIniziale.Text
        End If

        If IsDate(MDataFinale.Text) = True Then
            DtFin = MDataFinale.Text
        End If

        If DtIn > DateSerial(1950, 1, 1) And DtFin > DtIn Then

            Call CalcDiffDate(DtIn, DtFin, AnniMeno, MesiMeno, GiorniMeno, True)

        Else

            Call MsgBar("ERRORE: le date sembrano errate", 1)

        End If

        ' When CalcDiffDate isn't called, the labels show 0.
        EtiAnni.Text = AnniMeno
        EtiMesi.Text = MesiMeno
        EtiGiorni.Text = GiorniMeno

    End Sub


    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub


    Private Sub MDataFinale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MDataFinale.KeyDown
        If e.KeyValue = 13 Then
            MDataIniziale.Focus()
        End If
    End Sub


    Private Sub MDataFinale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MDataFinale.TextChanged
        ' Text set from code while the field lacks focus doesn't trigger a recalculation.
        If MDataFinale.ContainsFocus = True Then
            CalcolaPeriodo()
        End If
    End Sub

    Private Sub MDataIniziale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MDataIniziale.KeyDown
        If e.KeyValue = 13 Then
            MDataFinale.Focus()
        End If
    End Sub


    Private Sub MDataIniziale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MDataIniziale.TextChanged
        If MDataIniziale.ContainsFocus = True Then
            CalcolaPeriodo()
        End If
    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        CalcolaPeriodo()
    End Sub


    Private Sub FrmCalcolaPeriodi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDataIniziale.Focus()
    End Sub
End Class
