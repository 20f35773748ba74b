' Shows the salary summary table in a grid and prints it. On load, the summary is computed only if
' its table is empty, then bound to the grid through a sorted default view. The print button
' configures the StampaTabella document from DocumentoCampione and opens a preview, which raises
' PrintPage once per page. Static locals in that handler carry the starting row and page number
' from one call to the next and are reset after the last page. A second page routine builds column
' descriptors by hand and draws through shared print helpers, also paging with static counters.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Public Class FrmRiepilogoStipendi
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The summary is computed only when the shared table has no rows, so reopening the form reuses
    ''' the rows already in DsCalcoli instead of recomputing them.
    ''' </summary>
    Private Sub FrmRiepilogoStipendi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0 Then
            Call CalcolaRiepilogoStipendi()

        End If
        ' Sorting the default view leaves the row order of the table itself untouched. With
        ' AutoGenerateColumns off, the grid shows only the columns defined on it.
        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "Datacorrente"
        GrdRiepilogoStipendi.AutoGenerateColumns = False
        GrdRiepilogoStipendi.DataSource = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView

    End Sub

    ''' <summary>
    ''' The print document calls this once per page. Each call builds a new StampaDataGridView over
    ''' the grid, starts it at the row where the previous page stopped and records where this page
    ''' ended.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage

        Dim Tabellastampa As New StampaDataGridView(GrdRiepilogoStipendi)

        Dim RigaIniziale As Integer = 0
        ' Counts grid rows, so paging follows what the grid shows, not the underlying table.
        Dim TotaleRighe As Integer = GrdRiepilogoStipendi.Rows.Count
        Dim Font As Font = GrdRiepilogoStipendi.DefaultCellStyle.Font

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings


        ' Static locals keep their values between PrintPage calls of one print job. For example,
        ' if the first page ends at row 40, the next call starts drawing from row 40 and labels
        ' itself page 2.
        Static Pagina As Integer
        Static INizio As Integer

        Pagina += 1

        RigaIniziale = INizio
        Tabellastampa.RigaIniziale = RigaIniziale
        Tabellastampa.Draw(e)

        INizio = Tabellastampa.RigaFinale


        ' More pages follow while the reached row is below the last index. For example, with 120
        ' rows, a page that ends at row 119 is the last one.
        ' The page number is drawn after the table, at 100,20 in page units, on every page.
        e.Graphics.DrawString("Pagina n." & Pagina, Font, Brushes.Black, 100, 20)
        If INizio < TotaleRighe - 1 Then

            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting both counters lets a later preview or print start again from row 0 and
            ' page 1.
            INizio = 0
            Pagina = 0

        End If
    End Sub

    Private Sub CmdEsposrta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEsposrta.Click

    End Sub

    ''' <summary>
    ''' Hands the personal data, the summary table, the grid and a table name to a ClsStampa
    ''' instance.
    ''' </summary>
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click

        Dim Stampacds As New ClsStampa

        Stampacds.Anagrafe = VbAvvioPensione.DatiAnagrafe

        Stampacds.TabellaDati = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi

        Stampacds.GrigliaDati = GrdRiepilogoStipendi
        Stampacds.Nometabella = "StampaRiepilogoStipendi"

    End Sub

    ''' <summary>
    ''' Alternative page routine with no Handles clause. It describes each column in row 0 of dati,
    ''' lets shared helpers fill the header, body and footer fields, then draws every named field.
    ''' </summary>
    Private Sub BakStampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)


        Dim dati(,) As TipoDatiStampa
        Dim DatiTestata() As TipoDatiStampa
        Dim DatiDipendente() As TipoDatiStampa

        Static Pagina As Integer
        ' This row counter persists between pages, starts at 1 and is set to 0 after the last
        ' page.
        Static NrigaCorrente As Integer = 1

        Dim y As Integer = 0
        Dim RigaIniziale As Integer
        Dim TotaleRighe As Integer = DsCalcoli.RiepilogoImportiStipendi.Rows.Count
        Dim Font As Font = GrdRiepilogoStipendi.DefaultCellStyle.Font

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        ReDim DatiTestata(35)
        ReDim DatiDipendente(6)

        Dim nrcol As Integer = DsCalcoli.RiepilogoImportiStipendi.Columns.Count
        Dim righe As Integer = 50

        ' Array bounds are inclusive, so dati has righe+1 rows and nrcol+1 columns. Row 0 holds
        ' the column descriptors and rows 1 to righe hold the printed cells.
        ReDim dati(righe, nrcol)

        RigaIniziale = NrigaCorrente

        For i = 0 To nrcol

            Dim Nomecolonna As String = ""
            Dim LarghezzaCol As Integer = 0
            Dim testocol As String = ""
            Dim formato As New StringFormat

            ' Indexes 0 to 8 map to fixed table columns, with widths passed through
            ' TrasformainCentPollici. Any index above 8 keeps an empty name and is skipped when
            ' drawing.
            Select Case i
                Case 0
                    Nomecolonna = "CodiceDipende"
                    LarghezzaCol = TrasformainCentPollici(15)
                    testocol = "Codice"
                Case 1
                    Nomecolonna = "Anno"
                    LarghezzaCol = TrasformainCentPollici(15)
                    testocol = "anno"
                Case 2
                    Nomecolonna = "mese"
                    LarghezzaCol = TrasformainCentPollici(15)
                    testocol = "mese"

                Case 3
                    Nomecolonna = "stipendio"
                    LarghezzaCol = TrasformainCentPollici(20)
                    testocol = "stipendio"
                Case 4
                    Nomecolonna = "contingenza"
                    LarghezzaCol = TrasformainCentPollici(20)
                    testocol = "I.I.S."

                Case 5
                    Nomecolonna = "totale"
                    LarghezzaCol = TrasformainCentPollici(20)
                    testocol = "Totale"

                Case 6
                    Nomecolonna = "aggiuntivi"
                    LarghezzaCol = TrasformainCentPollici(20)
                    testocol = "Compensi Aggiuntivi"
                Case 7
                    Nomecolonna = "18stipendio"
                    LarghezzaCol = TrasformainCentPollici(20)
                    testocol = "18 %"

                Case 8
                    Nomecolonna = "maggiore"
                    LarghezzaCol = TrasformainCentPollici(20)
                    testocol = "Maggiore"

            End Select


            With dati(0, i)

                .Nome = Nomecolonna
                .Testo = testocol

                .Larghezza = LarghezzaCol
                .LarghezzaF = LarghezzaCol
                .Altezza = TrasformainCentPollici(10)
                .AllineamentoF = formato.Alignment = StringAlignment.Center
            End With

        Next

        'invio

        Try
            ' If any of these helpers throws, the error is shown and the page ends without setting
            ' HasMorePages, so printing stops after this page.
            StampaInizioReport(DatiTestata, "Dati carrriera", "", e)

            StampaCorpoDatiTabelle(dati, DsCalcoli.RiepilogoImportiStipendi, RigaIniziale, e)

            StampaNotaBene(DatiDipendente)

        Catch exScadenza As Exception
            MostraErrore(exScadenza, "Errore nella stampa", "")
            Exit Sub

        End Try


        ' The next page starts from whatever value RigaIniziale holds after the body helper has
        ' run.
        NrigaCorrente = RigaIniziale

        y = 1

        Pagina += 1

        ' Only entries with a non-empty Nome are drawn. Index 0 of DatiTestata is not drawn by
        ' this loop.
        For i = 1 To 35

            Dim Campo As TipoDatiStampa = DatiTestata(i)
            If Campo.Nome > "" Then
                StampaTestoCor(Campo, e)
            End If
        Next

        ' Column 0 and the last index nrcol are left out of both header and body drawing.
        For i = 1 To nrcol - 1

            Dim Campo As TipoDatiStampa = dati(0, i)
            If Campo.Nome > "" Then
                StampaTestoCor(Campo, e)
            End If
        Next

        Do While y <= righe

            For J = 1 To nrcol - 1

                If dati(y, J).Nome > "" Then
                    StampaTestoCor(dati(y, J), e)

                End If

            Next

            y += 1
        Loop

        For i = 1 To 6
            Dim Campo As TipoDatiStampa = DatiDipendente(i)

            If Campo.Nome > "" Then
                StampaTestoCor(Campo, e)

            End If

        Next

        e.Graphics.DrawString("Pagina n." & Pagina, Font, Brushes.Black, 100, 20)
        ' Uses the same end test as the main handler: more pages follow while the current row is
        ' below the last row index.
        If NrigaCorrente < TotaleRighe - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            NrigaCorrente = 0
            Pagina = 0
        End If

    End Sub

    Private Sub CmdStampaTabella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaTabella.Click


        Dim preview As New ClsPrintPreviewDialogSelectPrinter

        With StampaTabella

            ' Clone gives this document its own copy of the page settings, so the landscape
            ' orientation and the margins (in hundredths of an inch) set here don't change
            ' DocumentoCampione's defaults.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40

        End With

        ' The preview dialog causes the PrintPage handler to run for each page it renders.
        preview.Document = StampaTabella
        preview.ShowDialog()

    End Sub
End Class
