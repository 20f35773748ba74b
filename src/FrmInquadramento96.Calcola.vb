' Shows and prints the results of a 1996 pay classification worked out from years and months of
' service entered on the form. InizializzaBinding ties the form's labels to columns of the
' Inquadro96 table and fills the job-type combo, so it must run before any calculation for the
' results to appear. The career-data button gathers years and months through FrmDatiInizialiInput
' and the shared DatiInserimento, then clears the table. Calcola turns those inputs into month
' totals, has Inquadramento96 fill one new row, and adds it so the bound labels show it. Printing
' hooks a page handler that builds three arrays of report lines and draws them on a single page.
Imports Pensioni_2021.VbInquadramenti
Imports Pensioni_2021.VBStrutture
Imports Pensioni_2021.VbStampaFunzioni
Imports System.Drawing.Printing
Imports Pensioni_2021.VBGenerali
Imports Pensioni_2021.ClsPrintPreviewDialogSelectPrinter
Imports Pensioni_2021.VbAvvioPensione

Partial Public Class FrmInquadramento96
    Inherits System.Windows.Forms.Form

    Public Sub InizializzaBinding()
        ' If any binding fails, ShowError reports it and Resume Next goes on to the following
        ' line, so one bad column name leaves the other labels still bound.
        On Error GoTo errGest
        Etianni95.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "anni95")
        EtiAnniComplessivi.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "AnniComplessivi")
        EtiAnniGiuridEcon.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "AnniGiuridEcon")
        Etiannimancanti.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "annimancanti")
        Etianninellaclasse.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "anninellaclasse")
        EtiAnniSoloEcon.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "AnniSoloEcon")
        Eticlasse96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "classe96")
        EtiClasseSuccessiva.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "ClasseSuccessiva")
        EtiMesiComplessivi.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiComplessivi")
        EtiMesiComplessivi96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiComplessivi96")
        EtiMesiComplessivi97.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiComplessivi97")
        EtiMesiGiuridEcon.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiGiuridEcon")
        EtiMesiMaturati96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiMaturati96")
        EtiMesiMaturati97.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiMaturati97")
        EtiMesiSoloEcon.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "MesiSoloEcon")
        Etioreaggiornamento.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "oreaggiornamento")
        ' Formatting is enabled but no format string is given, so the date column is shown in its
        ' default text form.
        Etiprossimocambio.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "DataProssimocambio", True)
        ' The "N0" format shows amounts with group separators and no decimal places.
        EtiAumeni95.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Aumenti95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiIncremento96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Incremento96", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiIncremento97.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Incremento97", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")

        EtiFunz95.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Funz95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiAdpersona.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "AdPersonaAnnuale", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiAdpersonaMensile.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "AdPersonaMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Rateo96Annuale", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo96Mensile.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Rateo96Mensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo97.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Rateo97Annuale", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo97Mensile.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Rateo97Mensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")

        EtiStip95.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Stip95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStip96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "Stip96", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtistipTot95.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "stipTot95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtistipTot96.DataBindings.Add("Text", DsInquadramenti.Tables("Inquadro96"), "stipTot96", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")

        CmbTipoMansione.DataSource = DsArcPensDip.Tables("TabMansione")
        CmbTipoMansione.DisplayMember = DsArcPensDip.Tables("TabMansione").Columns("NomeMansione").ToString
        CmbTipoMansione.ValueMember = DsArcPensDip.Tables("TabMansione").Columns("CodiceMansione").ToString
        ' The combo starts on the value returned by DatiAnagrafe(True), converted to Short.
        CmbTipoMansione.SelectedValue = CShort(DatiAnagrafe(True))

        MsgBar("Binding Tabella Iscritti", 0)
        Exit Sub
errGest:
        ShowError()
        Resume Next
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub CmdDatiInizialiCarriera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiInizialiCarriera.Click

        ' Before the modal dialog opens, EtiChiamante on the input form is set to "1" and the
        ' shared reference date is set to DataFine95.
        FrmDatiInizialiInput.EtiChiamante.Text = "1"
        DatiInserimento.DataRiferimento = DataFine95
        FrmDatiInizialiInput.ShowDialog()
        ' These values are read only after ShowDialog returns, so they are whatever the dialog
        ' left in DatiInserimento.
        TxtAnniEconomici.Text = DatiInserimento.AnniEcon.ToString
        TxtAnniGiuridici.Text = DatiInserimento.AnniGiur.ToString
        CmbTipoMansione.SelectedValue = CmbTipoMansione.SelectedValue
        TxtMesiEconomici.Text = DatiInserimento.MesiEcon.ToString
        TxtMesiGiuridici.Text = DatiInserimento.MesiGiur.ToString

        ' Clearing the table blanks the bound labels, so a result from earlier input is not left
        ' showing beside the new figures.
        DsInquadramenti.Tables("Inquadro96").Clear()
    End Sub

    Private Sub Calcola(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Dim CodiceTipoMansione As Integer
        Dim CodTipoAccessoProposto As Integer
        Dim TotMesiInquadramento As Integer
        Dim TotMesiEconAutomatic, TotMesiEcon As Integer
        Dim oRow As DataRow

        ' Val turns an empty selection into 0, so no exception is raised here when nothing is
        ' chosen.
        CodiceTipoMansione = CInt(Val(CmbTipoMansione.SelectedValue))
        CodTipoAccessoProposto = CodiceTipoMansione

        ' The economic and legal parts are added together, for example 3 + 4 months and 10 + 5
        ' years, giving 15 * 12 + 7 = 187 months below.
        Dim TotMesiEconGiur As Single = CSng(Val(TxtMesiEconomici.Text) + Val(TxtMesiGiuridici.Text))
        Dim TotAnniEconGiur As Single = CSng(Val(TxtAnniEconomici.Text) + Val(TxtAnniGiuridici.Text))
        TotMesiInquadramento = CInt(TotAnniEconGiur * 12 + TotMesiEconGiur)
        ' Only the economic part is counted here, so the same input gives 10 * 12 + 3 = 123
        ' months.
        TotMesiEcon = CInt(Val(TxtAnniEconomici.Text) * 12 + Val(TxtMesiEconomici.Text))
        TotMesiEconAutomatic = CInt(Val(TxtAnniFunzione.Text) * 12 + Val(TxtMesiFunzione.Text))

        ' Blank function fields give 0, and in that case the automatic economic months fall back
        ' to the full 187-month classification total.
        If TotMesiEconAutomatic <= 0 Then TotMesiEconAutomatic = TotMesiInquadramento

        ' This check comes before the table is cleared, so input under a year leaves the previous
        ' result on screen.
        If (TotMesiInquadramento < 12) Then
            MsgBox("Dati inseriti troppo bassi", MsgBoxStyle.Critical, "Errore")
            Exit Sub
        End If

        ''''Cancella la tabella che serve da appoggio
        DsInquadramenti.Tables("Inquadro96").Clear()

        ' A single row is filled by Inquadramento96 and then added; the bound labels show this
        ' row.
        oRow = DsInquadramenti.Tables("Inquadro96").NewRow
        ' The mansione code is narrowed to Byte and is also passed as the proposed access type.
        ' Inquadramento96 writes its results into the columns of oRow.
        Inquadramento96(CByte(CodiceTipoMansione), CodTipoAccessoProposto, TotMesiInquadramento, TotMesiEcon, TotMesiEconAutomatic, oRow)
        DsInquadramenti.Tables("Inquadro96").Rows.Add(oRow)
        ' The labels read the row as it is added, before the table works out its monthly columns
        ' (annual / 12); accepting the row shows it to them again, complete.
        DsInquadramenti.Tables("Inquadro96").AcceptChanges()
    End Sub

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        ' Each click creates a new preview dialog with its own printer selection.
        Dim Stampante As New ClsPrintPreviewDialogSelectPrinter
        With StampaInquadramento96
            ' Printer and page settings are copied from DocumentoCampione, so every print uses
            ' that shared setup.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            ' The handler is removed before it is added, so repeated clicks keep exactly one
            ' PrintPage handler and each page is not drawn more than once.
            RemoveHandler StampaInquadramento96.PrintPage, AddressOf StampaInquadramento96_StampaPagina
            AddHandler StampaInquadramento96.PrintPage, AddressOf StampaInquadramento96_StampaPagina
        End With
        Stampante.Document = StampaInquadramento96
        Stampante.ShowDialog()

    End Sub

    ''' <summary>
    ''' Each of the three arrays is filled by its report routine and then drawn in order: title,
    ''' body, then notes. Index 0 is never printed, and entries with an empty Nome are skipped.
    ''' </summary>
    Private Sub StampaInquadramento96_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer
        Dim TitoloStampa As String
        Dim DatiStampaTit(25) As TipoDatiStampa
        Dim DatiStampa(75) As TipoDatiStampa
        Dim DatiStampaNB(7) As TipoDatiStampa
        Dim NumRigaPag1 As Integer
        Dim Riga As TipoDatiStampa

        NumRigaPag1 = 0

        TitoloStampa = "Trattamento economico, spettante in applicazione del CCNL del comparto scuola sottoscritto il 04.08.1995"
        ' RptInizioReport fills the title lines from the report name and the title text.
        Call RptInizioReport(DatiStampaTit, "Inquadramento 96", TitoloStampa)

        Call RptInquadro96(DatiStampa)


        Call StampaNotaBene(DatiStampaNB)

        ' Count - 1 is the upper bound, so this covers indexes 1 to 25 of the 26-element title
        ' array.
        For i = 1 To DatiStampaTit.Count - 1
            Riga = DatiStampaTit(i)
            If Riga.Nome > "" Then Call StampaTestoCor(Riga, e)
        Next

        For i = 1 To DatiStampa.Count - 1
            Riga = DatiStampa(i)
            If Riga.Nome > "" Then Call StampaTestoCor(Riga, e)
        Next
        ' The fixed bound 7 matches the size declared for DatiStampaNB.
        For i = 1 To 7
            Riga = DatiStampaNB(i)
            If Riga.Nome > "" Then Call StampaTestoCor(Riga, e)
        Next
        ' All content goes on one page, and any lines that fall below the page area are not
        ' carried over to a second page.
        e.HasMorePages = False

    End Sub

End Class
