Imports System.Drawing.Printing
Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

''' <summary>
''' The career rows the program writes show a motivation name from
''' the archive, the Stipendio tab lists every deduction of its total, and the Ricostruzione Carriera
''' print of a Responsabile amministrativo (DSGA placement on 1 September 2000) comes out whole.
''' </summary>
Public Class MotivazioniTests
    Private Shared ReadOnly Finestre As Pensioni_2021.My.MyProject.MyForms = Pensioni_2021.My.MyProject.Forms

    ''' <summary>A Responsabile amministrativo (role 3) hired 1 September 1985, career rebuilt as Ricostruzione Carriera does.</summary>
    Private Shared Function CarrieraResponsabile() As DataTable
        InquadramentiTests.Dipendente(DateSerial(1985, 9, 1), 3)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        Carriera.Clear()
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Return Carriera
    End Function

    ''' <summary>The rows 114 (31/8/2000) and 115 (1/9/2000) read their names from the archive's TabMotivazione.</summary>
    <Fact>
    Public Sub CarrieraDSGA_LeggeIlNomeDellaMotivazione()
        Dim Carriera = CarrieraResponsabile()
        Dim Nomi = VbAvvioPensione.DsCarriera.Tables("TabMotivazione_Archivio")
        For Each Codice In {114, 115}
            Dim Riga = Carriera.Select("CodiceMotivazione = " & Codice).First()
            Assert.NotEqual("", Riga("C_NomeMotivazione").ToString())
            Assert.Equal(Nomi.Rows.Find(Codice)("NomeMotivazione"), Riga("C_NomeMotivazione"))
        Next
    End Sub

    ''' <summary>After Calcola the Stipendio tab's four deduction lines add up to its total of deductions.</summary>
    <Fact>
    Public Sub Stipendio_LeRitenuteSommanoAlTotale()
        Programma.Avvia()
        If Not Finestre.MdiFrmBase.Visible Then Finestre.MdiFrmBase.Show()
        CalcolaTests.LeggeDocente1985()
        Finestre.MdiFrmBase.CalcolaStipPensTFR()
        Finestre.MdiFrmBase.MnuStipendio.PerformClick()
        Application.DoEvents()
        Dim F = Finestre.FrmResoconti
        Assert.Equal(1, F.TabTabelle.SelectedIndex)
        Dim Somma As Decimal = 0
        For Each Importo In {F.EtiImpRiduzioni01, F.EtiImpRiduzioni02, F.EtiImpRiduzioni03, F.EtiImpRiduzioni04}
            If Importo.Text <> "" Then Somma = Somma + CDec(Importo.Text)
        Next
        Assert.NotEqual(0D, CDec(F.EtiTotRitStip.Text))
        Assert.Equal(CDec(F.EtiTotRitStip.Text), Somma)
    End Sub

    ''' <summary>
    ''' Ricostruzione Carriera > Stampa of the DSGA career: three pages and no error box, also when a
    ''' row carries a code the archive does not name (its cell stays empty).
    ''' </summary>
    <Fact>
    Public Sub StampaRicostruzioneDSGA_EsceIntera()
        Dim Carriera = CarrieraResponsabile()
        Dim Report As New ClsStampaRicostruzione With {.Carriera = VbAvvioPensione.DatiAnagrafe, .TabellaDati = Carriera}
        Dim Doc = CType(GetType(ClsStampaRicostruzione).GetField("StampaTabella", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Report), PrintDocument)
        Dim Pagina = CType([Delegate].CreateDelegate(GetType(PrintPageEventHandler), Report, GetType(ClsStampaRicostruzione).GetMethod("StampaRicostruzioneCarriera_StampaPagina", BindingFlags.NonPublic Or BindingFlags.Instance)), PrintPageEventHandler)
        Doc.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        AddHandler Doc.PrintPage, Pagina
        Dim Anteprima As New PreviewPrintController
        Doc.PrintController = Anteprima
        Assert.Equal("", Rispondi(DialogResult.OK, Sub() Doc.Print()))
        Assert.Equal(3, Anteprima.GetPreviewPageInfo().Length)
        Carriera.Rows(1)("CodiceMotivazione") = 999
        Assert.Equal("", Rispondi(DialogResult.OK, Sub() Doc.Print()))
        RemoveHandler Doc.PrintPage, Pagina
    End Sub
End Class
