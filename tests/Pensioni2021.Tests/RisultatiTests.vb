Imports Pensioni_2021
Imports Xunit

Public Class RisultatiTests
    ''' <summary>
    ''' After the teacher born 1 May 1960 is read, the old-age table fills every cell with
    ''' the date the requirements give for that birth month (men, the panel's default).
    ''' </summary>
    <Fact>
    Public Sub DatePensioneVecchiaiaPiene()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        Dim F As New FrmDatePensionamento
        F.Show()
        Dim Riga = F.GrdDateNascita.Rows(10)
        Assert.Equal(1960, CInt(Riga.Cells("Anno").Value))
        Assert.Equal(#2/1/2028#, CDate(Riga.Cells("Maggio").Value))
        Assert.Equal(38 * 12, F.GrdDateNascita.Rows.Cast(Of DataGridViewRow).Sum(Function(r) r.Cells.Cast(Of DataGridViewCell).Count(Function(c) TypeOf c.Value Is Date)))
        F.Close()
    End Sub

    ''' <summary>
    ''' With the Preruolo filter the grid shows each pre-tenure column under its own header.
    ''' </summary>
    <Fact>
    Public Sub StipendiMensiliPreruoloAlProprioPosto()
        Programma.Avvia()
        Dim T As DataTable = VbAvvioPensione.DsRiepilogoStipendi.Tables("ImpStipMensPreruolo")
        T.Clear()
        Dim R = T.NewRow()
        R("CodiceDipende") = "X" : R("Anno") = 1995 : R("Mese") = 1 : R("GiorniLavoro") = 30
        R("Stipendio") = 1000 : R("Contingenza") = 500 : R("VacaAumenti") = 10 : R("Aggiuntivi") = 0.43
        T.Rows.Add(R)
        Dim F As New FrmRiepilogoStipendiMensili
        F.Show()
        F.ToolStripFiltraTipoRuolo.SelectedIndex = 1
        Dim Cella = F.GrdStipendiMensili.Rows(0).Cells
        Assert.Equal(1510D, CDec(Cella("Totale").Value))
        Assert.Equal(0.43D, CDec(Cella("Aggiuntivi").Value), 2)
        Assert.Equal(180D, CDec(Cella("DiciottoPerCento").Value))
        F.Close()
        T.Clear()
    End Sub

    ''' <summary>From the Quadri menu twice: the reused window shows its 13 columns once each time.</summary>
    <Fact>
    Public Sub DatePensioneVecchiaiaRiapertaUnaVolta()
        Programma.Avvia()
        Dim Colonne As New List(Of Integer)
        ConOrologio(Sub()
                For Each F In Application.OpenForms.OfType(Of FrmDatePensionamento)().ToList()
                    Colonne.Add(F.GrdDateNascita.Columns.Count)
                    F.CmdChiudi.PerformClick()
                Next
            End Sub,
            Sub()
                Pensioni_2021.My.MyProject.Forms.MdiFrmBase.MnuDatePensioneVecchiaia.PerformClick()
                Pensioni_2021.My.MyProject.Forms.MdiFrmBase.MnuDatePensioneVecchiaia.PerformClick()
            End Sub)
        Assert.Equal({13, 13}, Colonne)
    End Sub
End Class
