' Windows form for browsing, filtering, editing, deleting and printing the rows of the
' PercentualePensioneContributivo table in the dataset shared on VbAvvioPensione. On load, a
' DataView sorted by start date and age feeds a BindingSource that is shared by the grid and the
' navigator. The date combo is then filled from the QDatePercentualePensioneContributivo table.
' Saving sends added rows through the shared data adapter, then writes modified and deleted rows
' with hand-built OleDb commands keyed on DataInizio and Eta. Each step opens the shared
' connection when it is closed and closes it afterwards. Printing spreads the grid over pages,
' using static counters that carry the next row and page number from one PrintPage event to the
' next.
Imports system.data.OleDb

Public Class FrmPercentualiContributivo
    ''' <summary>
    ''' Reused for every print request; its PrintPage handler is detached and re-attached on each
    ''' click so it runs once per page.
    ''' </summary>
    Private StampaTabella As New System.Drawing.Printing.PrintDocument()
    ''' <summary>
    ''' The view must stay sorted on DataInizio then Eta, because EffettuaUpdate calls DataView.Find
    ''' with a key in that order.
    ''' </summary>
    Private DvPercentualePensioneContributivo As New DataView
    Private BdsPercentualePensioneContributivo As New BindingSource
    Private Sub FrmPercentualiContributivo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The view wraps the shared dataset table, so grid edits change VbAvvioPensione.DsStipendi
        ' directly, and the save routine later selects those rows by row state.
        DvPercentualePensioneContributivo.Table = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo")
        DvPercentualePensioneContributivo.Sort = "Datainizio ASC, Eta ASC"
        BdsPercentualePensioneContributivo.DataSource = DvPercentualePensioneContributivo
        ' Grid and navigator share one BindingSource, so the navigator position and the grid's
        ' current row always agree; CmdElimina_Click relies on that.
        BdvPercentualiContributivo.BindingSource = BdsPercentualePensioneContributivo
        GrdPercentaliContributivo.DataSource = BdsPercentualePensioneContributivo
        AggiornaDateFiltro()
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Try
            ' Errors from closing the shared connection are swallowed so the form still closes.
            VbAvvioPensione.CnStipendi.Close()
        Catch ex As Exception

        End Try
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub AggiornaDateFiltro()
        ' Rebuilt after every save, since saved rows may add or remove start dates. Items are
        ' short dates in the current culture, followed by "Tutti".
        BdnFiltaPercentuali.ComboBox.Items.Clear()
        Dim DataInizio As Date
        For Each RigaTabella As DataRow In VbAvvioPensione.DsStipendi.Tables("QDatePercentualePensioneContributivo").Rows
            DataInizio = RigaTabella.Item("DataInizio")
            BdnFiltaPercentuali.ComboBox.Items.Add(DataInizio.ToShortDateString)
        Next
        BdnFiltaPercentuali.ComboBox.Items.Add("Tutti")
    End Sub

    Private Sub BdnFiltaPercentuali_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BdnFiltaPercentuali.SelectedIndexChanged
        Try
            ' The combo text is converted to Date; "Tutti", or any text that is not a date,
            ' throws, and the Catch removes the filter so every row shows.
            Dim Data As Date = sender.text
            ' The filter literal uses the invariant M/dd/yyyy format whatever the UI culture is,
            ' e.g. 1 March 2020 gives "DataInizio =#3/01/2020#".
            Dim FiltroData As String = "DataInizio =#" & Data.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            BdsPercentualePensioneContributivo.Filter = FiltroData
        Catch ex As Exception
            BdsPercentualePensioneContributivo.RemoveFilter()
        End Try
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click, SalvaToolStripButton.Click
        MsgBar("Effettuo salvataggio", 0)
        Try
            ' Commits the pending cell edit, then the binding edit, so the table row holds its
            ' final values and RowState before the selections by state below.
            GrdPercentaliContributivo.EndEdit()
            BdsPercentualePensioneContributivo.EndEdit()
        Catch ex As Exception
            MostraErrore(ex, "Salvataggio", "")
        End Try
        If VbAvvioPensione.CnStipendi.State = ConnectionState.Closed Then VbAvvioPensione.CnStipendi.Open()
        Try
            ' Only Added rows go through the adapter; modified and deleted rows are written by
            ' EffettuaUpdate and EffettuaDelete.
            VbAvvioPensione.DaPercentualePensioneContributivo.Update(VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Select("", "", DataViewRowState.Added))
        Catch ex As DuplicateNameException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Salvataggio")
        Catch ex As Exception
            MostraErrore(ex, "salvataggio", "")
        End Try

        Try
            ' Taken as an array snapshot, because EffettuaUpdate calls AcceptChanges on success
            ' and so changes row states while the loop runs.
            Dim RigheModificate() As DataRow = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Select("", "", DataViewRowState.ModifiedCurrent)

            For Each RigaModifica As DataRow In RigheModificate
                EffettuaUpdate(RigaModifica)
            Next RigaModifica
        Catch ex As DuplicateNameException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Salvataggio")
        Catch ex As DBConcurrencyException
            MostraErrore(ex, "salvataggio", "")
            ' On a concurrency failure, the row named by the exception is sent once more to
            ' EffettuaUpdate.
            Dim RigaModificata As DataRow = ex.Row
            EffettuaUpdate(RigaModificata)
        Catch ex As Exception
            MostraErrore(ex, "salvataggio", "")
        End Try

        'Cancellazijone
        Try
            ' GetChanges returns Nothing when no row is deleted, and the If then yields an empty
            ' array, so the loop does nothing.
            Dim TabellaCancellate As DataTable = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").GetChanges(DataRowState.Deleted)
            Dim RigheDeleted() As DataRow = If(TabellaCancellate Is Nothing, New DataRow() {}, TabellaCancellate.Select("", "", DataViewRowState.Deleted))
            For Each Riga As DataRow In RigheDeleted
                EffettuaDelete(Riga)
            Next Riga
        Catch ex As DeletedRowInaccessibleException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Salvataggio")
        Catch ex As Exception
            MostraErrore(ex, "salvataggio", "")
        Finally
            VbAvvioPensione.CnStipendi.Close()
        End Try
        ' Refreshes the filter dates after the database changes.
        AggiornaDateFiltro()
        MsgBar("", 0)
    End Sub
    ''' <summary>
    ''' Writes the RowError of each row in Tabella that has errors to the console; RigheErrore is
    ''' not read.
    ''' </summary>
    Private Sub PrintRowErrs(ByRef RigheErrore() As DataRow, ByVal Tabella As DataTable)
        For Each RigaErrore As DataRow In Tabella.Rows
            If RigaErrore.HasErrors Then
                Console.WriteLine(RigaErrore.RowError)
            End If
        Next RigaErrore
    End Sub

    Private Sub CmdElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdElimina.Click, BindingNavigatorDeleteItem.Click
        Dim RispostaOperazione As DialogResult = MsgBox("Sicuro di voler eliminare il dato ", MsgBoxStyle.OkCancel, "ATTENZIONE")
        If RispostaOperazione = DialogResult.Cancel Then Exit Sub
        ' Position is -1 when the list has no current row.
        If BdsPercentualePensioneContributivo.Position < 0 Then Exit Sub
        ' Current is a DataRowView because the BindingSource is bound to a DataView.
        Dim RigaCorrente As DataRow = CType(BdsPercentualePensioneContributivo.Current, DataRowView).Row
        EffettuaDelete(RigaCorrente)
    End Sub
    Private Sub EffettuaDelete(ByVal Riga As DataRow)
        ' Reading current values of a deleted row throws, so deleted rows are read through their
        ' Original version and other rows through Default.
        Dim Versione As DataRowVersion = If(Riga.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)
        ' Key values kept for Rows.Find after the refill, which matches them to the table's
        ' primary key columns in order.
        Dim Riferimento(1) As Object
        Riferimento(0) = Riga("DataInizio", Versione)
        Riferimento(1) = Riga("Eta", Versione)
        Dim DataInizio As Date = Riga("DataInizio", Versione)
        Dim Eta As Integer = Riga("Eta", Versione)

        If VbAvvioPensione.CnStipendi.State = ConnectionState.Closed Then VbAvvioPensione.CnStipendi.Open()
        Try

            Using CmdCancaPercentuali As New OleDbCommand

            ' OleDb binds ? placeholders by position, not by name, so parameters must be added in
            ' the same order as the placeholders.
            Dim sb2 As String = "DELETE FROM PercentualePensioneContributivo "
            sb2 = sb2 & "WHERE ((DataInizio = ? ) AND (Eta = ?))"
            With CmdCancaPercentuali
                .CommandText = sb2
                .Connection = VbAvvioPensione.CnStipendi
                With .Parameters
                    .Add("@DataInizio", OleDbType.DBDate)
                    .Add("@eta", OleDbType.Integer)
                End With
                With CmdCancaPercentuali
                    ' The date goes in as a Date value.
                    .Parameters("@DataInizio").Value = DataInizio
                    .Parameters("@eta").Value = Eta
                End With
                .Connection = VbAvvioPensione.CnStipendi

                .ExecuteNonQuery()
            End With
            End Using
            ' After the database delete, the local table is cleared and refilled so it matches the
            ' database; any other pending local changes in it are dropped.
            VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Clear()
            VbAvvioPensione.DaPercentualePensioneContributivo.Fill(VbAvvioPensione.DsStipendi, "PercentualePensioneContributivo")
        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")
        Finally
            VbAvvioPensione.CnStipendi.Close()
        End Try
        ' Success is reported only when the refilled table no longer holds the key.
        Dim RigaCancellata As DataRow = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Rows.Find(Riferimento)
        If RigaCancellata Is Nothing Then
            MsgBar("Cancellazione effettuata", 0)
        End If

    End Sub
    Private Sub EffettuaUpdate(ByVal Riga As DataRow)
        ' Current key values, used after the command to find the row locally; the WHERE clause
        ' uses the original key instead.
        Dim Riferimento(1) As Object
        Riferimento(0) = Riga("DataInizio")
        Riferimento(1) = Riga("Eta")
        Dim DataInizio As Date = Riga("DataInizio")
        Dim Eta As Integer = Riga("Eta")

        Dim RigheAggiornate As Integer = 0
        If VbAvvioPensione.CnStipendi.State = ConnectionState.Closed Then VbAvvioPensione.CnStipendi.Open()
        Try

            Dim CmdAggParPensione As New OleDbCommand

            ' Both key columns and columns 0 to 11 are set, so a changed key is written too, while
            ' the row is matched on its original key.
            Dim sb2 As String = "UPDATE `PercentualePensioneContributivo` "
            sb2 = sb2 & "SET "
            sb2 = sb2 & "`DataInizio` = ?, "
            sb2 = sb2 & "`Eta` = ?, "
            sb2 = sb2 & "`0` = ?, "
            sb2 = sb2 & "`1` = ?, "
            sb2 = sb2 & "`2` = ?, "
            sb2 = sb2 & "`3` = ?, "
            sb2 = sb2 & "`4` = ?, "
            sb2 = sb2 & "`5` = ?, "
            sb2 = sb2 & "`6` = ?, "
            sb2 = sb2 & "`7` = ?, "
            sb2 = sb2 & "`8` = ?, "
            sb2 = sb2 & "`9` = ?, "
            sb2 = sb2 & "`10` = ?, "
            sb2 = sb2 & "`11` = ? "
            sb2 = sb2 & " WHERE ((DataInizio = ? ) AND (Eta = ?))"

            With CmdAggParPensione
                .CommandText = sb2
                .Connection = VbAvvioPensione.CnStipendi
                ' Sixteen parameters for the sixteen placeholders: fourteen SET values, then the
                ' original key.
                With .Parameters
                    .Add("@DataInizio", OleDbType.DBDate)
                    .Add("@eta", OleDbType.Integer)
                    .Add("@0", OleDbType.Single)
                    .Add("@1", OleDbType.Single)
                    .Add("@2", OleDbType.Single)
                    .Add("@3", OleDbType.Single)
                    .Add("@4", OleDbType.Single)
                    .Add("@5", OleDbType.Single)
                    .Add("@6", OleDbType.Single)
                    .Add("@7", OleDbType.Single)
                    .Add("@8", OleDbType.Single)
                    .Add("@9", OleDbType.Single)
                    .Add("@10", OleDbType.Single)
                    .Add("@11", OleDbType.Single)
                    .Add("@Original_DataInizio", OleDbType.DBDate)
                    .Add("@Original_Eta", OleDbType.Integer)
                End With
                With CmdAggParPensione
                    .Parameters("@DataInizio").Value = Riga("datainizio")
                    .Parameters("@eta").Value = Riga("eta")
                    .Parameters("@0").Value = Riga("0")
                    .Parameters("@1").Value = Riga("1")
                    .Parameters("@2").Value = Riga("2")
                    .Parameters("@3").Value = Riga("3")
                    .Parameters("@4").Value = Riga("4")
                    .Parameters("@5").Value = Riga("5")
                    .Parameters("@6").Value = Riga("6")
                    .Parameters("@7").Value = Riga("7")
                    .Parameters("@8").Value = Riga("8")
                    .Parameters("@9").Value = Riga("9")
                    .Parameters("@10").Value = Riga("10")
                    .Parameters("@11").Value = Riga("11")
                    ' The original key is read by ordinals 0 and 1, so the table's first two
                    ' columns must be DataInizio and Eta.
                    .Parameters("@Original_DataInizio").Value = Riga(0, DataRowVersion.Original)
                    .Parameters("@Original_Eta").Value = Riga(1, DataRowVersion.Original)
                End With
                .Connection = VbAvvioPensione.CnStipendi
                RigheAggiornate = .ExecuteNonQuery()

            End With
            ' Changes are accepted only when a row was written, so a failed row stays Modified and
            ' is retried on the next save.
            If RigheAggiornate > 0 Then Riga.AcceptChanges()
            VbAvvioPensione.CnStipendi.Close()
        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")
        End Try
        Dim Riga1 As DataRow = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Rows.Find(Riferimento)
        ' When nothing was written but the row still exists, the grid moves to it. The sort is set
        ' again because DataView.Find needs a sort on the key, and Find returns -1 when no row
        ' matches.
        If RigheAggiornate = 0 AndAlso Not (Riga1 Is Nothing) Then

            MsgBar("Savataggio non effettuato", 0)
            DvPercentualePensioneContributivo.Sort = "DataInizio ASc, Eta ASC"
            Dim Posizione As Integer = DvPercentualePensioneContributivo.Find(Riferimento)
            BdsPercentualePensioneContributivo.Position = Posizione
        End If
    End Sub

    Private Sub StampaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.Click

        Dim PreviewDoc As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            ' Settings come from DocumentoCampione, and the page settings are cloned so switching
            ' to landscape does not change the sample document.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()
            .DefaultPageSettings.Landscape = True
            .DocumentName = "Percentuali Contributivo"
        End With
        ' Removing first keeps repeated clicks from attaching the handler more than once; removing
        ' a handler that is not attached does nothing.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        PreviewDoc.Document = StampaTabella
        PreviewDoc.ShowDialog()
    End Sub
    Private Sub StampaTabella_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim NumRighe As Integer = GrdPercentaliContributivo.Rows.Count
        Dim FontPiccola As Font = GrdPercentaliContributivo.DefaultCellStyle.Font
        ' Static locals keep the next row and page number between PrintPage events of one job;
        ' they are reset after the last page.
        Static RigaToPrint As Integer
        Dim RigaCorrente As Integer
        Dim Stampa As New StampaDataGridView(GrdPercentaliContributivo)
        Static PagToPrint As Integer
        RigaCorrente = 0
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        PagToPrint += 1
        RigaCorrente = RigaToPrint
        Stampa.RigaIniziale = RigaCorrente
        Stampa.Draw(e)
        ' StampaDataGridView draws from RigaIniziale and reports where it stopped in RigaFinale,
        ' which becomes the next page's start.
        RigaToPrint = Stampa.RigaFinale
        e.Graphics.DrawString("Pagina n." & PagToPrint, FontPiccola, Brushes.Black, 100, 20)
        ' Example: with 50 grid rows, a page ending at RigaFinale 30 requests another page, which
        ' starts at 30; once RigaFinale reaches 49, the counters reset for the next print.
        If RigaToPrint < (NumRighe - 1) Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            RigaToPrint = 0
            PagToPrint = 0

        End If
    End Sub
End Class
