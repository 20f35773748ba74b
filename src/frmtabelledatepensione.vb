' Shows two pension requirement tables, bound to tables of the shared dataset in VbAvvioPensione,
' and prints whichever tab is selected. The print button sets up page settings and opens a preview
' dialog, which raises PrintPage once per page. The fields y and pagina_corrente carry the next
' starting row and the page number from one PrintPage call to the next.
Imports System.Drawing.Printing


Public Class FrmTabelleDatePensione


    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()

        Me.Dispose()

    End Sub

    Private Sub FrmTabelleAntAnz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the columns defined in the designer are shown, not one per data column.
        GrdPensioneVecchiaia.AutoGenerateColumns = False
        GrdPensioneAnticipata.AutoGenerateColumns = False
        GrdPensioneAnticipata.DataSource = VbAvvioPensione.DsArchivi.Tables("RequisitiPensioneAnticipata")
        GrdPensioneVecchiaia.DataSource = VbAvvioPensione.DsArchivi.RequisitiPensioneVecchiaia

    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        Dim Pdprint As New ClsPrintPreviewDialogSelectPrinter

        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            ' Cloned so the landscape and margin changes below do not alter DocumentoCampione's
            ' own settings.
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()
            .DefaultPageSettings.Landscape = True
            ' Margins are in hundredths of an inch.
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        Pdprint.Document = StampaTabella

        Pdprint.ShowDialog()

    End Sub
    Dim y As Integer
    Dim pagina_corrente As Integer

    Private Sub StampaTabella_PrintPage(sender As Object, e As PrintPageEventArgs) Handles StampaTabella.PrintPage
        Dim StampaGriglia As StampaDataGridView
        Dim Griglia As New System.Windows.Forms.DataGridView
        Dim RigaInizio As Integer = 0, TotalRow As Integer
        Dim Font As Font

        ' Tab 0 holds the early-retirement grid; any other tab prints the old-age grid.
        If Tab_DatePensione.SelectedIndex = 0 Then
            Griglia = GrdPensioneAnticipata
        Else
            Griglia = GrdPensioneVecchiaia
        End If

        ' A new printer is built on every page, so the starting row must come from y.
        StampaGriglia = New StampaDataGridView(Griglia)

        TotalRow = Griglia.Rows.Count 'quante righe ha il tuo grid

        Font = Griglia.DefaultCellStyle.Font
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        pagina_corrente = pagina_corrente + 1

        RigaInizio = y             'scriviamo la prima intestazione

        StampaGriglia.RigaIniziale = RigaInizio
        StampaGriglia.Draw(e)    'do inizio alla stampa della griglia
        y = StampaGriglia.RigaFinale ' mi ritorna la riga finale raggiunta

        e.Graphics.DrawString("Pagina n." & pagina_corrente, Font, Brushes.Black, 100, 20)
        ' With 50 rows and a final row of 30, 30 < 49, so another page starts from row 30.
        If y < TotalRow - 1 Then
            e.HasMorePages = True  'Se la pagina precedente è ancora più piccola delle righe del grid la stampa continua
        Else
            e.HasMorePages = False
            ' Reset so the next print job starts again from the first row and page 1.
            y = 0
            pagina_corrente = 0
        End If
    End Sub
End Class
