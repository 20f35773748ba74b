Imports System.Globalization
Imports System.Threading
Imports Pensioni_2021
Imports Xunit

''' <summary>The "?" menu: Periodi (FrmCalcolaPeriodi, CalcDiffDate) and Informa (FrmInforma).</summary>
Public Class MenuInterrogativoTests

    ''' <summary>Periodi: two dates typed as the program's Italian users type them, then cAlcola; a refused date shows 0.</summary>
    <Fact>
    Public Sub PeriodiDaAnniMesiGiorniERifiutaDataErrata()
        ' Loads the archives once per run; later calls return at once, so each test may call it.
        Programma.Avvia()
        Dim Cultura = Thread.CurrentThread.CurrentCulture
        ' Italian culture makes the masked boxes read dd/MM/yyyy as typed; Finally restores the
        ' old culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Dim Frm = Pensioni_2021.My.MyProject.Forms.FrmCalcolaPeriodi
        Try
            Frm.Show()
            Frm.MDataIniziale.Text = "15/03/2020"
            Frm.MDataFinale.Text = "10/05/2021"
            Frm.CmdCalcola.PerformClick()
            ' One year to 15/03/2021, one month to 15/04/2021, then 26 days to 10/05/2021.
            Assert.Equal({"1", "1", "26"}, {Frm.EtiAnni.Text, Frm.EtiMesi.Text, Frm.EtiGiorni.Text})

            ' 31 February does not exist, so the three labels drop to zero and the status bar
            ' shows the error.
            Frm.MDataIniziale.Text = "31/02/2020"
            Frm.CmdCalcola.PerformClick()
            Assert.Equal({"0", "0", "0"}, {Frm.EtiAnni.Text, Frm.EtiMesi.Text, Frm.EtiGiorni.Text})
            Assert.Equal("ERRORE: le date sembrano errate, attendere...", Pensioni_2021.My.MyProject.Forms.MdiFrmBase.BarraStato.Panels(0).Text)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the form open for the tests
            ' after.
            Frm.Close()
            Thread.CurrentThread.CurrentCulture = Cultura
        End Try
    End Sub

    ''' <summary>CalcDiffDate at a month's end, across 29 February, and with the dates swapped.</summary>
    <Fact>
    Public Sub CalcDiffDateFineMeseBisestileEDateInvertite()
        ' The three variables receive years, months and days from each call and are reused.
        Dim A, M, G As Integer
        ' With the last argument True the end day counts too: 28 days of difference come out as
        ' 29.
        CalcDiffDate(#1/31/2021#, #2/28/2021#, A, M, G, True)
        Assert.Equal({0, 0, 29}, {A, M, G})
        CalcDiffDate(#1/31/2021#, #4/30/2021#, A, M, G, False)
        Assert.Equal({0, 3, 0}, {A, M, G})
        ' Counting both ends, all 29 days of February 2020 make one whole month.
        CalcDiffDate(#2/1/2020#, #2/29/2020#, A, M, G, True)
        Assert.Equal({0, 1, 0}, {A, M, G})
        CalcDiffDate(#2/29/2020#, #2/28/2021#, A, M, G, True)
        Assert.Equal({1, 0, 1}, {A, M, G})
        ' Swapped dates give the same result as the forward period of the first test.
        CalcDiffDate(#5/10/2021#, #3/15/2020#, A, M, G, True)
        Assert.Equal({1, 1, 26}, {A, M, G})
    End Sub

    ''' <summary>Informa shows the notice the splash leaves.</summary>
    <Fact>
    Public Sub InformaMostraNotificaDellAvvio()
        Programma.Avvia()
        Dim Avvio = Pensioni_2021.My.MyProject.Forms.FrmAvvioPensione
        Avvio.Show()
        ' Avanti on the splash leaves the notice that Informa shows.
        Avvio.CmdAvanti.PerformClick()
        Dim Frm = Pensioni_2021.My.MyProject.Forms.FrmInforma
        Try
            Frm.Show()
            Assert.StartsWith("Questo programma, calcola", Frm.EtiNotifica.Text)
        Finally
            Frm.Close()
        End Try
    End Sub
End Class
