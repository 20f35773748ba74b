' Edits the monthly pay rows of one worker, held in the shared dataset table
' CompensiMensiliTotali, and saves them through DaCompensiMensiliTotali on the shared connection
' CnPensDip. The constructor fills TipoValuta and binds a sorted view of the monthly table to the
' grid and navigator. Load then reads the worker's code and dates from
' VbAvvioPensione.DatiAnagrafe, hands them to ClsEmolumenti and filters the view to that code.
' ClsEmolumenti works from the same table to fill the yearly sums grid, the navigator's year combo
' and the grid on FrmVaria. A list of needed years, from a start year chosen by the calculation
' type up to the pension year, is drawn green where ClsEmolumenti's year table holds that year and
' red otherwise. Changes are written by the save, delete and clear buttons and, after a prompt,
' when the form closes.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class FrmEmolumenti

    ''' <summary>
    ''' View over CompensiMensiliTotali; its RowFilter limits the grid to this worker, and
    ''' AggiornaFiltro can also limit it to one year.
    ''' </summary>
    Private DvCompensiMensiliTotali As New DataView
    Private DvCompensiMensiliAnno As New DataView
    Private DvMesiStipendio As New DataView
    ''' <summary>
    ''' Sits between the view and both the grid and the navigator; its Position is the row that
    ''' delete and the Ctrl copy act on.
    ''' </summary>
    Private BdsCompensiMensiliTotali As New BindingSource
    ''' <summary>
    ''' Is handed the worker's code, the cessation date and the monthly table, and builds the
    ''' derived year tables shown here.
    ''' </summary>
    Private C_Emolumenti As New ClsEmolumenti
    ''' <summary>
    ''' Empty until Load copies the worker's code from DatiAnagrafe; every row filter and default
    ''' value below uses it.
    ''' </summary>
    Private CodiceDipendeEmol As String = ""

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

    '========================================================
    '    GESTIONE STIPENDI ANNUALI
    '

    Public Sub New()
        InitializeComponent()
        ' CreaDataset and InizializzaBinding catch and report their own errors, so a failure in
        ' them does not stop the next step; this Catch receives what CaricaInListaAnno throws, and
        ' Load builds that list again once the worker's data are read.
        Try
            CreaDataset()
            InizializzaBinding()
            CaricaInListaAnno()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Inzializza Form", "")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Loads the TipoValuta table into the shared dataset DsArcPensDip through the shared
    ''' connection.
    ''' </summary>
    Public Sub CreaDataset()
        Try
            Dim CmdTemp As OleDbCommand
            Dim StringaSql = "Select * from TipoValuta"
            CmdTemp = New OleDbCommand(StringaSql, CnPensDip)
            Dim DaTipoValuta As New OleDbDataAdapter
            DaTipoValuta.SelectCommand = CmdTemp
            ' Open is inside the Try, so the Finally closes the shared connection even when Fill
            ' fails; Open on a connection that is already open would throw and land in the Catch.
            CnPensDip.Open()
            ' Each call fills the same dataset table again; with a primary key the rows are
            ' refreshed, without one they are appended.
            DaTipoValuta.Fill(DsArcPensDip, "TipoValuta")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Attenzione", "")
            Exit Sub
        Finally
            CnPensDip.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Wires the data path: table, sorted view, binding source, then grid and navigator; it also
    ''' points the navigator's combo, FrmVaria's grid and the annual grid at ClsEmolumenti's tables.
    ''' </summary>
    Public Sub InizializzaBinding()
        Try

            DvCompensiMensiliTotali.Table = DsArcPensDip.Tables("CompensiMensiliTotali")
            ' Rows come out by worker code, then year, then month, so for one worker January 2015
            ' follows December 2014.
            DvCompensiMensiliTotali.Sort = "Codicelavoratore, Anno, numeroMese ASC"
            BdsCompensiMensiliTotali.DataSource = DvCompensiMensiliTotali
            BdnCompensiMensili.BindingSource = BdsCompensiMensiliTotali

            ' Month column: the cell stores NumeroMese and shows the matching NomeMese from the
            ' DatiMesi table.
            Dim ColonnaTextBox2 As New DataGridViewComboBoxColumn
            ColonnaTextBox2.DataSource = DsArcPensDip.Tables("DatiMesi")
            ColonnaTextBox2.DataPropertyName = "NumeroMese"
            ColonnaTextBox2.Name = "NomeMese"
            ColonnaTextBox2.DisplayMember = "NomeMese"
            ColonnaTextBox2.ValueMember = "NumeroMese"
            ' Inserting at index 2 moves the grid's following columns one place right; the fixed
            ' column indexes used by the handlers below (1, 2 and 6 to 10) count this column.
            GrdCompensiMensili.Columns.Insert(2, ColonnaTextBox2)
            GrdCompensiMensili.Columns(2).Width = 100

            ' Set before DataSource, so only the designer's columns and the inserted month column
            ' appear, not one per table field.
            GrdCompensiMensili.AutoGenerateColumns = False
            GrdCompensiMensili.DataSource = BdsCompensiMensiliTotali
            GrdCompensiMensili.ShowCellErrors = True

            ' Items are painted by LstAnniNecessari_DrawItem, which colours each year by the data
            ' found for it.
            LstAnniNecessari.DrawMode = DrawMode.OwnerDrawFixed
            LstAnniNecessari.ItemHeight = 19

            ' The combo lists the years held in ClsEmolumenti's TabAnniConEmolumentiForniti, with
            ' Anno as both text and value; AggiornaFiltro reads the selected year from it.
            BdnAnniInseriti.ComboBox.DataSource = C_Emolumenti.TabAnniConEmolumentiForniti
            BdnAnniInseriti.ComboBox.DisplayMember = "Anno"
            BdnAnniInseriti.ComboBox.ValueMember = "Anno"

            ' The class gets the very DataTable the grid edits, not a copy made here.
            C_Emolumenti.TabCompensiMensiliTotali = DsArcPensDip.CompensiMensiliTotali
            ' FrmVaria is reached through its default instance, so its grid is bound even if that
            ' form is not shown yet.
            FrmVaria.GrdDiversi.DataSource = C_Emolumenti.TabEmolumentiMensili

            GrdCompensiAnnuali.AutoGenerateColumns = False
            GrdCompensiAnnuali.DataSource = C_Emolumenti.TabEmolumentiSommaAnno

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apre Form Emolumenti", "InizializzaBinding")
        End Try

    End Sub

    ''' <summary>
    ''' Order matters: the worker's data are read and checked first, then passed to C_Emolumenti
    ''' before AggiornaTabelle, and only then are the year list and the row filter built.
    ''' </summary>
    Private Sub FrmStipendiAnno_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CodiceDipendeEmol = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        EtiDataPensione.Text = VbAvvioPensione.DatiAnagrafe.DataPensione.ToShortDateString
        ' Added here rather than with Handles; EditingControlShowing attaches the key and month
        ' handlers to each editing control.
        AddHandler GrdCompensiMensili.EditingControlShowing, AddressOf GrdCompensiMensili_EditingControlShowing


        ' A worker code not yet stored is saved first, with empty and zero extra values.
        If VBLeggeArchivi.ControllaMemorizzazioneCodice(CodiceDipendeEmol) = False Then
            Call VBLeggeArchivi.SalvaDipende(CodiceDipendeEmol, "", 0)
        End If

        ' The pension date must be later than VbStampaFunzioni.DataErrata; otherwise the form is
        ' closed.
        If (IsDate(VbAvvioPensione.DatiAnagrafe.DataPensione) And VbAvvioPensione.DatiAnagrafe.DataPensione > VbStampaFunzioni.DataErrata) = True Then
            EtiDataPensione.Text = VbAvvioPensione.DatiAnagrafe.DataPensione

        Else
            MsgBox("La data di pensione sembra errata", MsgBoxStyle.Critical, "Attenzione")
            ' Close does not end this handler, so the statements below still run before the form
            ' goes.
            Close()
        End If

        ' A bad immission date only warns; the form stays open.
        If VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica > VbStampaFunzioni.DataErrata Then
            EtiDataImmissioneEconomica.Text = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
        Else
            MsgBox("La data di immissione in ruolo sembra errata", MsgBoxStyle.Critical, "Attenzione")
        End If
        EtiTipoCalcoloPensione.Text = VbAvvioPensione.DatiAnagrafe.NomeTipoCalcoloPensione

        ' The code and cessation date are set on C_Emolumenti before AggiornaTabelle rebuilds its
        ' tables from them.
        C_Emolumenti.CodiceDipendeEmol = CodiceDipendeEmol
        C_Emolumenti.DataCessazioneLavoro = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

        C_Emolumenti.AggiornaTabelle()
        ' The year list is rebuilt with the worker's dates, then years that have sums are moved to
        ' its end.
        CaricaInListaAnno()
        AggiornalistaAnno()

        ' Mono's grid commits its blank new row as soon as it is entered (NoNullAllowedException):
        ' rows are added with the navigator's button, taking the values DefaultValuesNeeded gives.
        GrdCompensiMensili.AllowUserToAddRows = False
        ' The same three values DefaultValuesNeeded puts into grid cells are set on the table, so
        ' a row created through the binding source carries them too.
        DsArcPensDip.Tables("CompensiMensiliTotali").Columns("CodiceLavoratore").DefaultValue = CodiceDipendeEmol
        DsArcPensDip.Tables("CompensiMensiliTotali").Columns("NumeroMese").DefaultValue = 1
        DsArcPensDip.Tables("CompensiMensiliTotali").Columns("CodiceMotivazione").DefaultValue = 100

        ' The whole code is compared, so only this worker's rows show.
        DvCompensiMensiliTotali.RowFilter = "Codicelavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "'"

        BdnEtiMessaggio.Text = "Pronto"

    End Sub

    Private Sub FrmEmolumenti_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' GetChanges returns Nothing when no row was added, changed or deleted since the last
        ' AcceptChanges, so the prompt appears only with pending edits.
        Dim TabValoriaggiornare As DataTable = DsArcPensDip.Tables("CompensiMensiliTotali").GetChanges
        If TabValoriaggiornare IsNot Nothing Then

            Dim messaggio As String = "I dati sono cambiati. Li salvo?"
            Dim title As String = "Attenzione"
            Dim MyVar As Integer


            MyVar = MsgBox(messaggio, MsgBoxStyle.YesNo, title)

            If MyVar = vbYes Then

                Try
                    CnPensDip.Open()
                    ' Writes every pending insert, update and delete of the table through the
                    ' adapter's commands.
                    DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
                    ' Marks all rows unchanged after the write, so GetChanges finds nothing more
                    ' to save.
                    DvCompensiMensiliTotali.Table.AcceptChanges()
                Catch DBConcurrencyExceptionAlert1 As System.Data.DuplicateNameException

                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "", "")
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
                Finally
                    CnPensDip.Close()
                End Try
            End If
        End If


    End Sub

    ''' <summary>
    ''' When the year cell (column 1) is left with a value, sets the currency code and the number
    ''' format of column 6 from that year.
    ''' </summary>
    Private Sub GrdCompensiMensili_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdCompensiMensili.CellValidated
        Try
            If e.ColumnIndex = 1 And Not IsDBNull(sender.currentcell.value) Then
                ' Example: year 2002 gives "Eu" and two decimals (N2); year 2001 or earlier gives
                ' "Li" and whole numbers (N0).
                If sender.currentcell.value > 2001 Then
                    GrdCompensiMensili.CurrentRow.Cells("CodiceValuta").Value = "Eu"
                    GrdCompensiMensili.CurrentRow.Cells(6).Style.Format = "N2"
                Else
                    GrdCompensiMensili.CurrentRow.Cells("CodiceValuta").Value = "Li"
                    GrdCompensiMensili.CurrentRow.Cells(6).Style.Format = "N0"
                End If
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Validazione", "GrdCompensiMensili_CellValidated")
        End Try


    End Sub

    Private Sub GrdCompensiMensili_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdCompensiMensili.RowValidated

        Try
            If Not GrdCompensiMensili.Focused Then
                Exit Sub
            End If

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Validazione", "GrdCompensiMensili_RowValidated")
        End Try

    End Sub


    ''' <summary>
    ''' Decides by exception type and by context what the user sees; constraint and null errors are
    ''' absorbed here, while other errors keep ThrowException as the grid set it.
    ''' </summary>
    Private Sub GrdCompensiMensili_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GrdCompensiMensili.DataError

        ' A duplicate key or other constraint break marks both the row and the cell, so
        ' ShowCellErrors draws the error icon.
        If TypeOf (e.Exception) Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore: "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            e.ThrowException = False
        ElseIf TypeOf (e.Exception) Is NoNullAllowedException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore: "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            BdnEtiMessaggio.Text = e.Exception.Message
            e.ThrowException = False
        ElseIf e.Exception IsNot Nothing _
            AndAlso e.Context = DataGridViewDataErrorContexts.Commit Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore:"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            MessageBox.Show("Errore nell'inserimnto nel dataset 01")
        End If


        ' These context checks run in addition to the branch above, so a commit error with an
        ' exception shows both message 01 and message 02.
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Errore nell'inserimento nel dataset 02")
        End If

        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Valore cella cambiato")
        End If

        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("Errore nel trasformare dato")
        End If

        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("Errore nel lasciare il controllo")
        End If
        Try

            ' The arithmetic step below runs for every error except one with an exception during
            ' commit.
            If e.Exception IsNot Nothing _
            AndAlso e.Context = DataGridViewDataErrorContexts.Commit Then

            Else

                ' For columns 6 to 10, text such as "100+50" in the editing control is replaced by
                ' its result, "150". If no cell is being edited, editingcontrol is Nothing and the
                ' NullReferenceException below ends the handler silently.
                Select Case e.ColumnIndex
                    ' Amount columns: ImportoCalcolato turns the editor's text into the result,
                    ' which replaces the text only when the expression was worked out.
                    Case 6, 7, 8, 9, 10
                        Dim Origine As String = sender.editingcontrol.text
                        Dim Risultato As String = 0
                        Dim TestOk As Boolean = ImportoCalcolato(Origine, Risultato)
                        If TestOk Then
                            sender.editingcontrol.text = Risultato
                        End If

                    Case Is = 1, Is = 2
                        Dim CodiceMotivazione As String = sender.editingcontrol.text
                        MsgBox(CodiceMotivazione, MsgBoxStyle.Critical, "dgfdgf")

                End Select
            End If
        Catch NullReferenceException As NullReferenceException
            Exit Sub
        Catch dBConcurrencyException As Data.DBConcurrencyException

            VBGenerali.MostraErrore(dBConcurrencyException, "Griglia dati", "GrdCompensiMensili_DataError")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Griglia dati", "GrdCompensiMensili_DataError")

        End Try


        Exit Sub
    End Sub

    Private Sub GrdCompensiMensili_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)
        AggiornaBdnAnniInseriti()
        AggiornaListeAnno()
    End Sub

    ''' <summary>
    ''' Fills a new row's key cells: the worker being edited, reason code 100 and month 1.
    ''' </summary>
    Private Sub GrdCompensiMensili_DefaultValuesNeeded(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles GrdCompensiMensili.DefaultValuesNeeded
        Try
            Dim row As DataGridViewRow = e.Row
            row.Cells("CodiceLavoratore").Value = CodiceDipendeEmol
            row.Cells("CodiceMotivazione").Value = 100
            row.Cells("NumeroMese").Value = 1
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Dati Di Default", "GrdCompensiMensili_DefaultValuesNeeded")
        End Try


    End Sub
    ''' <summary>
    ''' Enables the delete button only when at least one whole row is selected; when the grid lacks
    ''' focus the button keeps its state.
    ''' </summary>
    Private Sub GrdStipendiMensili_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrdCompensiMensili.SelectionChanged


        If sender.focused = False Then
            Exit Sub
        End If
        If GrdCompensiMensili.SelectedRows.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Attaches key handlers to the text editor of the year and amount columns and a commit handler
    ''' to the month combo; the grid reuses editing controls, so each handler is removed before it
    ''' is added to keep it attached once.
    ''' </summary>
    Private Sub GrdCompensiMensili_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs)
        If (GrdCompensiMensili.CurrentCell.ColumnIndex > 2) Or (GrdCompensiMensili.CurrentCell.ColumnIndex = 1) Then

            Try
                ' CType throws if the editor of a column past 2 is not a TextBox; the Catch
                ' reports that and no handlers are attached.
                Dim tb As TextBox = CType(e.Control, TextBox)
                If (tb IsNot Nothing) Then
                    RemoveHandler tb.KeyPress, AddressOf txtbox_KeyPress
                    RemoveHandler tb.KeyDown, AddressOf txtbox_KeyDown
                    AddHandler tb.KeyPress, AddressOf txtbox_KeyPress
                    AddHandler tb.KeyDown, AddressOf txtbox_KeyDown
                End If
            Catch ex As Exception

                VBGenerali.MostraErrore(ex, "Evento Showing", "GrdCompensiMensili_EditingControlShowing")
            End Try

        End If
        ' Mono's combo cell takes the month's name for the number and refuses it, so the month picked
        ' is written as its number.
        If GrdCompensiMensili.CurrentCell.ColumnIndex = 2 Then
            RemoveHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf CmbMese_SelectionChangeCommitted
            AddHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf CmbMese_SelectionChangeCommitted
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen month's value, NumeroMese, straight into the cell, then cancels the
    ''' combo's own edit so the combo's value does not replace it.
    ''' </summary>
    Private Sub CmbMese_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        GrdCompensiMensili.CurrentCell.Value = sender.SelectedValue
        GrdCompensiMensili.CancelEdit()
    End Sub

    ''' <summary>
    ''' Filters keys typed in the grid's text editors: the key code SepC is swapped for Sep, codes
    ''' below 47 pass only if listed below, codes above 57 never pass, and a rejected key is
    ''' replaced by character 0 (Keys.None).
    ''' </summary>
    Private Sub txtbox_KeyPress _
        (ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim comma As Short = Asc(e.KeyChar)
        If comma = VbAvvioPensione.SepC Then comma = VbAvvioPensione.Sep

        ' The listed codes, including Keys.Back and Sep, are let through even though they are
        ' below 47.
        If comma < 47 And comma <> 24 And comma <> Keys.Back And comma <> 45 And comma <> VbAvvioPensione.Sep And comma <> 43 And comma <> 42 Then
            comma = Keys.None
        ElseIf comma > 57 Then
            comma = Keys.None
        End If
        ' A "0" typed into an empty editor is dropped, so an amount cannot start with zero.
        If e.KeyChar = "0" And sender.text.Length = 0 Then comma = Keys.None

        e.KeyChar = Chr(comma)


    End Sub
    Private Sub txtbox_KeyDown _
        (ByVal sender As Object, ByVal e As KeyEventArgs)
        Select Case e.KeyCode
            Case Is = Keys.Enter
            Case Is = Keys.Right
        End Select

    End Sub

    ''' <summary>
    ''' Same filter as txtbox_KeyPress, applied to keys the grid gets before a cell enters editing;
    ''' sender here is the grid itself.
    ''' </summary>
    Private Sub GrdCompensiMensili_KeyPress _
     (ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles GrdCompensiMensili.KeyPress
        Dim comma As Short = Asc(e.KeyChar)
        If comma = VbAvvioPensione.SepC Then comma = VbAvvioPensione.Sep

        If comma < 47 And comma <> 24 And comma <> Keys.Back And comma <> 45 And comma <> VbAvvioPensione.Sep And comma <> 43 And comma <> 42 Then
            comma = Keys.None
        ElseIf comma > 57 Then
            comma = Keys.None
        End If
        If e.KeyChar = "0" And sender.text.Length = 0 Then comma = Keys.None

        e.KeyChar = Chr(comma)

    End Sub

    Private Sub GrdCompensiMensili_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GrdCompensiMensili.KeyDown
        If e.Control Then

            If UCase(e.KeyValue) = "Q" Then

            End If
        End If

        Select Case e.KeyValue
            ' Ctrl with key value 81 copies into the current cell the value of the same column one
            ' row up; example: at position 3 in column 6, Rows(2).Cells(6) is copied.
            Case Is = 81
                Dim Valore As Decimal
                Dim ColonnaRiga As Integer
                Dim RigaSuperiore As Integer
                If e.Control Then
                    ' Needs at least two rows; at position 0 Rows(-1) throws and the Catch reports
                    ' it, as CDec does for an empty cell above.
                    If BdsCompensiMensiliTotali.Count > 1 Then
                        RigaSuperiore = BdsCompensiMensiliTotali.Position
                        ColonnaRiga = GrdCompensiMensili.CurrentCell.ColumnIndex
                        Try
                            Valore = CDec(GrdCompensiMensili.Rows(RigaSuperiore - 1).Cells(ColonnaRiga).Value)
                            GrdCompensiMensili.CurrentCell.Value = Valore
                        Catch ex As Exception

                            VBGenerali.MostraErrore(ex, "Errore in inserimento", "")
                        End Try
                    End If
                End If

            Case Is = Keys.Enter
            ' Delete or Backspace empties the cell (DBNull) only in columns 6 to 9; in any other
            ' column the handler returns without a change.
            Case Is = Keys.Delete, Keys.Back
                Select Case GrdCompensiMensili.CurrentCell.ColumnIndex
                    Case Is = 6
                    Case Is = 7
                    Case Is = 8
                    Case Is = 9
                    Case Else
                        Exit Sub
                End Select

                GrdCompensiMensili.CurrentCell.Value = DBNull.Value

        End Select


    End Sub
    ''' <summary>
    ''' Ends the cell edit and the binding source's pending row, writes all pending changes and
    ''' marks them accepted; recalculation is enabled afterwards even if the write failed.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click

        Try
            GrdCompensiMensili.EndEdit()
            ' The row added with the navigator stays pending in the view until it is ended.
            BdsCompensiMensiliTotali.EndEdit()
            CnPensDip.Open()
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            ' Runs only if Update succeeded, so rows that failed keep their pending state and are
            ' written again on the next save.
            DvCompensiMensiliTotali.Table.AcceptChanges()
        Catch DBConcurrencyExceptionAlert1 As System.Data.DuplicateNameException

        Catch dBConcurrencyException As Data.DBConcurrencyException
            ' On a concurrency error the failing row is written again on its own with the
            ' adapter's own UPDATE text; the connection is still open here because the Finally
            ' runs after this Catch.
            Dim comando As String = DaCompensiMensiliTotali.UpdateCommand.CommandText
            VBGenerali.MsgBar(dBConcurrencyException.Message, 0)
            EffettuaUpdate(dBConcurrencyException.Row, comando)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnPensDip.Close()
        End Try
        CmdRicalcola.Enabled = True
    End Sub
    ''' <summary>
    ''' Same write as CmdSalva_Click, without ending the binding source's pending row and with no
    ''' separate concurrency branch.
    ''' </summary>
    Private Sub SalvaDopoErroreConcorrenza(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            GrdCompensiMensili.EndEdit()
            CnPensDip.Open()
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            DvCompensiMensiliTotali.Table.AcceptChanges()
        Catch DBConcurrencyExceptionAlert1 As System.Data.DuplicateNameException

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnPensDip.Close()
        End Try
        CmdRicalcola.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs Sql against the shared connection with one row's current values and the original values
    ''' of its three key fields; the row's own state is left unchanged, and the caller's Finally
    ''' closes the connection.
    ''' </summary>
    Private Sub EffettuaUpdate(ByVal Riga As DataRow, Optional ByVal Sql As String = "")
        Dim Comando As OleDb.OleDbCommand
        Dim CodiceLavoratore As String
        Dim Anno As Integer
        Dim NumeroMese As Integer

        ' These reads run outside the Try, so a DBNull key field throws back to the caller.
        CodiceLavoratore = Riga("CodiceLavoratore")
        Anno = Riga("Anno")
        NumeroMese = Riga("NumeroMese")
        If CnPensDip.State = ConnectionState.Closed Then
            CnPensDip.Open()
        End If
        Dim RigheAggiornate As Integer = 0
        Try
            Comando = New OleDb.OleDbCommand
            Comando.CommandText = Sql
            Comando.Connection = CnPensDip
            ' OleDb binds parameters by position, not by name, so these seventeen must keep the
            ' same order as the placeholders in Sql: fourteen current values, then the three
            ' original key values.
            With Comando.Parameters
                .Add("@CodiceLavoratore", OleDbType.VarChar)
                .Add("@Anno", OleDbType.Integer)
                .Add("@NumeroMese", OleDbType.Integer)
                .Add("@Stipendio", OleDbType.Decimal)
                .Add("@IIS", OleDbType.Decimal)
                .Add("@AltriCompensi01", OleDbType.Decimal)
                .Add("@AltriCompensi02", OleDbType.Decimal)
                .Add("@CompensiAccessori", OleDbType.Decimal)
                .Add("@ValidoTuttoAnno", OleDbType.Boolean)
                .Add("@CodiceValuta", OleDbType.VarChar)
                .Add("@PercentualeIIS", OleDbType.Integer)
                .Add("@PercentualeAC01", OleDbType.Integer)
                .Add("@PercentualeAC02", OleDbType.Integer)
                .Add("@CodiceMotivazione", OleDbType.Integer)
                .Add("@Original_CodiceLavoratore", OleDbType.VarChar)
                .Add("@Original_Anno", OleDbType.Integer)
                .Add("@Original_NumeroMese", OleDbType.Integer)

            End With

            With Comando
                .Parameters("@CodiceLavoratore").Value = Riga("CodiceLavoratore")
                .Parameters("@Anno").Value = Riga("Anno")
                .Parameters("@NumeroMese").Value = Riga("NumeroMese")
                .Parameters("@Stipendio").Value = Riga("Stipendio")
                .Parameters("@IIS").Value = Riga("IIS")
                .Parameters("@AltriCompensi01").Value = Riga("AltriCompensi01")
                .Parameters("@AltriCompensi02").Value = Riga("AltriCompensi02")
                .Parameters("@CompensiAccessori").Value = Riga("CompensiAccessori")
                .Parameters("@ValidoTuttoAnno").Value = Riga("ValidoTuttoAnno")
                .Parameters("@CodiceValuta").Value = Riga("CodiceValuta")
                .Parameters("@PercentualeIIS").Value = Riga("PercentualeIIS")
                .Parameters("@PercentualeAC01").Value = Riga("PercentualeAC01")
                .Parameters("@PercentualeAC02").Value = Riga("PercentualeAC02")
                .Parameters("@CodiceMotivazione").Value = Riga("CodiceMotivazione")
                ' Original values identify the stored record even if its key fields were edited; a
                ' row with no original version (a newly added one) throws here and ends in the
                ' Catch.
                .Parameters("@Original_CodiceLavoratore").Value = Riga("CodiceLavoratore", DataRowVersion.Original)
                .Parameters("@Original_Anno").Value = Riga("Anno", DataRowVersion.Original)
                .Parameters("@Original_NumeroMese").Value = Riga("NumeroMese", DataRowVersion.Original)
            End With
            Comando.Connection = CnPensDip
            RigheAggiornate = Comando.ExecuteNonQuery()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva Riga con concorrenza", "")
        End Try
        ' Zero rows affected, or a failed command, both end in this message on the bar.
        If RigheAggiornate = 0 Then
            VBGenerali.MsgBar("Savataggio non effettuato", 0)
        End If


    End Sub
    ''' <summary>
    ''' Deletes the current row at once and writes the delete to the database, after a Yes/No
    ''' prompt; it returns at once unless the button has focus.
    ''' </summary>
    Private Sub CmdElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdElimina.Click
        If sender.focused = False Then
            Exit Sub
        End If
        Dim messaggio As String = "Elimino il record corrente. Impossibile annullare.   Continuo?"
        Dim title As String = "Attenzione"
        Dim MyVar As Integer

        MyVar = MsgBox(messaggio, MsgBoxStyle.YesNo, title)
        If MyVar = vbNo Then

        Else
            Try
                Dim posizione As Integer = BdsCompensiMensiliTotali.Position
                ' With no rows Position is -1, RemoveAt throws and the Catch shows the message;
                ' nothing is written.
                BdsCompensiMensiliTotali.RemoveAt(posizione)
                CnPensDip.Open()
                DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
                ' Both calls reach the same table, since the view was built on DsArcPensDip's
                ' table.
                DsArcPensDip.Tables("CompensiMensiliTotali").AcceptChanges()
                DvCompensiMensiliTotali.Table.AcceptChanges()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Finally
                CnPensDip.Close()
            End Try


            CmdRicalcola.Enabled = True
            CmdElimina.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Drops the binding source's uncommitted edit of the current row, then rebuilds
    ''' ClsEmolumenti's tables.
    ''' </summary>
    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        BdsCompensiMensiliTotali.CancelEdit()
        AggiornaBdnAnniInseriti()
        CmdRicalcola.Enabled = True

    End Sub
    Private Sub BaKTxtImportiAltri_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.focused = False Then
            Exit Sub
        End If
        Dim Testo As String = sender.text
        Dim Nome As String = sender.name
        If Testo = "" Then
            Dim riga As Integer = -1
            Select Case Nome
                Case Is = "TxtImportiAccessori"

                    riga = 6
                Case Is = "TxtImportiAltri"

                    riga = 5
                Case Is = "TxtImportiIIS"

                    riga = 4
                Case Is = "TxtImportiStipendi"

                    riga = 3

            End Select
        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Shows a print preview of StampaTabella; its pages are built by StampaTabella_PrintPage.
    ''' </summary>
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim DocStampa As New PrintDocument
        Dim DialogStampa As New ClsPrintPreviewDialogSelectPrinter

        With DocStampa
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        End With

        ' Removing before adding keeps a single PrintPage handler however many times the button is
        ' pressed.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage


        DialogStampa.Document = StampaTabella
        DialogStampa.ShowDialog()
        DialogStampa.Dispose()


        Exit Sub

    End Sub
    ''' <summary>
    ''' Lays out the page as a grid of cells: row 0 of MultDatiStampati holds the column headers,
    ''' the report helpers fill the header, body and notes, then every cell with a name is drawn.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)


        Dim Diversi As New StampaDataGridView(GrdCompensiMensili)
        Dim rigaIniziale As Integer = 0
        ' ToTable copies only the rows the view shows, in its sort order, so the print follows the
        ' worker and year filter.
        Dim RigheTotali As Integer = DvCompensiMensiliTotali.ToTable.Rows.Count
        Dim FontGriglia As Font
        FontGriglia = GrdCompensiMensili.DefaultCellStyle.Font


        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        Dim Intestazioni(35) As VbStampaFunzioni.TipoDatiStampa
        Dim ColonneTotali As Integer = 9
        ' Five rows more than the data rows; with 12 data rows the array spans rows 0 to 17 and
        ' columns 0 to 9.
        Dim RigheTotale As Integer = DvCompensiMensiliTotali.ToTable.Rows.Count + 5
        Dim NotaBene(7) As VbStampaFunzioni.TipoDatiStampa

        Dim rigaIN As Integer
        Dim ColonnaIN As Integer


        Dim MultDatiStampati(RigheTotale, ColonneTotali) As VbStampaFunzioni.TipoDatiStampa

        rigaIN = 0
        Dim rowstampa As VbStampaFunzioni.TipoDatiStampa

        'intestazione

        For ColonnaIN = 0 To ColonneTotali
            Dim NomeColonna As String = ""
            Dim LarghezzaColonna As Integer = 0
            Dim testo As String = ""
            Dim Allineamento As New StringFormat
            ' Columns 0 to 8 get a field name, title, width and alignment; column 9 matches no
            ' case, keeps an empty name and is skipped when printing.
            Select Case ColonnaIN
                Case Is = 0
                    NomeColonna = "CodiceLavoratore"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(10)
                    testo = "Codice"
                    Allineamento.Alignment = StringAlignment.Center
                Case Is = 1
                    NomeColonna = "Anno"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(10)
                    testo = "Anno"
                    Allineamento.Alignment = StringAlignment.Center
                Case Is = 2
                    NomeColonna = "NumeroMese"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(10)
                    testo = "Mese"
                    Allineamento.Alignment = StringAlignment.Far
                Case Is = 3
                    NomeColonna = "Stipendio"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(20)
                    testo = "Stipendio"
                    Allineamento.Alignment = StringAlignment.Far
                Case Is = 4
                    NomeColonna = "IIS"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(20)
                    testo = "IIS"
                    Allineamento.Alignment = StringAlignment.Far
                Case Is = 5
                    NomeColonna = "AltriCompensi01"
                    Allineamento.Alignment = StringAlignment.Far
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(20)
                    testo = "Altri Compensi"
                Case Is = 6
                    NomeColonna = "AltriCompensi02"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(20)
                    testo = "Ulteriori Compensi"
                    Allineamento.Alignment = StringAlignment.Far
                Case Is = 7
                    NomeColonna = "CompensiAccessori"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(20)
                    testo = "Compensi Accessori"
                    Allineamento.Alignment = StringAlignment.Far
                Case Is = 8
                    NomeColonna = "TotaleStipendio"
                    LarghezzaColonna = VBGenerali.TrasformainCentPollici(20)
                    testo = "Totale Stipendio"
                    Allineamento.Alignment = StringAlignment.Far
            End Select
            ' The header cells are all one unit of ten tall, through TrasformainCentPollici.
            With MultDatiStampati(rigaIN, ColonnaIN)
                .Nome = NomeColonna
                .Testo = testo
                .Larghezza = LarghezzaColonna
                .LarghezzaF = LarghezzaColonna
                .Altezza = VBGenerali.TrasformainCentPollici(10)
                .AllineamentoF = Allineamento.Alignment
            End With

        Next

        Try

            ' Fills Intestazioni, lays the view's rows into MultDatiStampati from rigaIN and fills
            ' NotaBene; if any step throws, nothing is drawn on the page.
            VbStampaFunzioni.StampaInizioReport(Intestazioni, "Dati carrriera", "", e)
            VBStampaReport.StampaCorpoDatiTabelle(MultDatiStampati, DvCompensiMensiliTotali.ToTable, rigaIN, e)
            VbStampaFunzioni.StampaNotaBene(NotaBene)
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try

        'Intestazione
        For ColonnaIN = 1 To 35
            ' Index 0 is not read; only entries whose Nome is not empty are drawn.
            rowstampa = Intestazioni(ColonnaIN)
            If rowstampa.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(rowstampa, e)
            End If


        Next
        For rigaIN = 0 To RigheTotale
            ' Only columns 1 to 8 are drawn, so column 0 is laid out but never printed here.
            For ColonnaIN = 1 To ColonneTotali - 1
                rowstampa = MultDatiStampati(rigaIN, ColonnaIN)
                If rowstampa.Nome > "" Then
                    VbStampaFunzioni.StampaTestoCor(rowstampa, e)
                End If

            Next
        Next


        ' e.HasMorePages is left False, so the document ends after this single page.
        For ColonnaIN = 1 To 7
            rowstampa = NotaBene(ColonnaIN)
            If rowstampa.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(rowstampa, e)
            End If


        Next

    End Sub

    ''' <summary>
    ''' After a Yes/No prompt, deletes every row the grid shows and writes the deletes to the
    ''' database; only rows passing the current filter are removed, so with the year filter on only
    ''' that year's months go.
    ''' </summary>
    Private Sub CmdAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAzzera.Click

        If sender.focused = False Then
            Exit Sub
        End If
        Dim messaggio As String = "Elimino tutti record. Impossibile annullare.   Continuo?"
        Dim title As String = "Attenzione"
        Dim MyVar As Integer

        MyVar = MsgBox(messaggio, MsgBoxStyle.YesNo, title)
        If MyVar = vbNo Then
            Exit Sub
        End If

        Try
            ' Removing a bound grid row deletes its data row; any exception ends the loop
            ' silently, and the deletes made so far are still written below.
            Do While GrdCompensiMensili.Rows.Count > 0
                GrdCompensiMensili.Rows.RemoveAt(0)
            Loop
        Catch ex As Exception

        End Try
        Try
            CnPensDip.Open()
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            DsArcPensDip.Tables("CompensiMensiliTotali").AcceptChanges()
            DvCompensiMensiliTotali.Table.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnPensDip.Close()
        End Try

        CmdRicalcola.Enabled = True
        CmdElimina.Enabled = False

    End Sub

    ''' <summary>
    ''' Paints one year of the needed-years list on a light yellow background, in green when the
    ''' year is found in TabAnniConEmolumentiForniti and in red otherwise.
    ''' </summary>
    Private Sub LstAnniNecessari_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles LstAnniNecessari.DrawItem
        Dim sf As System.Drawing.StringFormat
        Dim str As String
        Dim br1 As System.Drawing.SolidBrush
        Dim br2 As System.Drawing.SolidBrush
        Dim br4 As System.Drawing.SolidBrush
        Dim br3 As System.Drawing.SolidBrush
        Dim rect As Rectangle
        Dim RigaEmol As DataRow
        br2 = New System.Drawing.SolidBrush(System.Drawing.Color.Green)
        br3 = New System.Drawing.SolidBrush(System.Drawing.Color.Red)
        br1 = New System.Drawing.SolidBrush(System.Drawing.Color.LightYellow)
        str = LstAnniNecessari.Items.Item(e.Index).ToString()
        rect = e.Bounds
        sf = New System.Drawing.StringFormat()
        sf.Alignment = System.Drawing.StringAlignment.Center
        br4 = New System.Drawing.SolidBrush(System.Drawing.Color.Red)
        ' if the intems in the check list box is the same as in the data set then it is green
        RigaEmol = C_Emolumenti.TabAnniConEmolumentiForniti.Rows.Find(str)
        If RigaEmol IsNot Nothing Then
            br4.Dispose()
            br4 = br2
        End If

        e.Graphics.FillRectangle(br1, rect)
        e.Graphics.DrawString(LstAnniNecessari.Items.Item(e.Index).ToString(), e.Font, br4, e.Bounds, sf)
        br2.Dispose()
        br1.Dispose()
        br3.Dispose()
        br4.Dispose()
    End Sub
    ''' <summary>
    ''' Serves both the filter button and the year combo; the button toggles its checked state and
    ''' colour (red on, beige off) and refilters.
    ''' </summary>
    Private Sub BdnCkFiltro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BdnCkFiltro.Click, BdnAnniInseriti.SelectedIndexChanged


        Try
            If sender.name = "BdnCkFiltro" Then
                If Not BdnCkFiltro.Checked Then
                    BdnCkFiltro.Checked = True
                    BdnCkFiltro.BackColor = Color.Red
                Else
                    BdnCkFiltro.Checked = False
                    BdnCkFiltro.BackColor = Color.Beige
                End If

                AggiornaFiltro()
            ElseIf (sender.name = "BdnAnniInseriti") And (BdnCkFiltro.Checked = True) And (BdnAnniInseriti.Focused = True) Then
                AggiornaFiltro()
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, ex.StackTrace, "BdnCkFiltro_Click")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Works out the first needed year by the same rules as CaricaInListaAnno.
    ''' </summary>
    Private Sub AggiornaListeAnno()
        Dim AnnoPensione As Integer = VbAvvioPensione.DatiAnagrafe.DataPensione.Year
        Dim annoIniziale As Integer = 1996
        Dim AnnoInizialeScelto As Integer
        If VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then
            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione <> "Contributivo" Then
                annoIniziale = 1992
            Else
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.Year
            End If
        Else
            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "Contributivo" Then
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.Year
            ElseIf VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "Retributrivo" Then
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataPensione.AddYears(-10).Year
            End If
        End If
        AnnoInizialeScelto = annoIniziale
    End Sub

    ''' <summary>
    ''' Sets the view's row filter to the worker, plus the chosen year when the filter is on, and
    ''' passes that year to C_Emolumenti; returns False if any step fails.
    ''' </summary>
    Private Function AggiornaFiltro() As Boolean
        Dim AnnoFiltro As Integer = -1
        Try
            If BdnAnniInseriti.ComboBox.SelectedIndex >= 0 Then

                ' SelectedItem is a row of the bound year table; with nothing selected AnnoFiltro
                ' stays -1.
                AnnoFiltro = CInt(BdnAnniInseriti.ComboBox.SelectedItem("Anno"))
            End If

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Trova anno filtro", "AggiornaFiltro")
            Return False
        End Try
        Try
            Dim stmp As String
            stmp = "codicelavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "'"
            ' Clearing the filter first makes the new text apply on its own, not combined with the
            ' old one.
            DvCompensiMensiliTotali.RowFilter = Nothing
            ' The year clause is added only with the filter on and a year after 1900. For example,
            ' code A1 and year 2015 give "codicelavoratore = 'A1' and Anno = 2015".
            If BdnCkFiltro.Checked And AnnoFiltro > 1900 Then stmp &= " and Anno = " & AnnoFiltro

            DvCompensiMensiliTotali.RowFilter = stmp

            C_Emolumenti.AnnoFiltro = AnnoFiltro
        Catch ex As Exception


            VBGenerali.MostraErrore(ex, "Aggiunge Filtro", "AggiornaFiltro")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Works out a typed expression with a single operator (+, -, * or /) and returns its result as
    ''' text in Risultato; returns False if there is no operator or a number does not convert.
    ''' </summary>
    Private Function ImportoCalcolato(ByVal Dato As String, ByRef Risultato As String) As Boolean
        Dim stMyString As String = Dato
        Dim ValoreA, ValoreB As Single
        ValoreA = 0
        ValoreB = 0
        Dim sv As String()
        Dim Segno As String = ""
        Dim i As Integer = -1
        ' Dots become commas before converting, so "1.5+1" reaches Convert.ToSingle as "1,5" and
        ' "1".
        stMyString = Replace(stMyString, ".", ",")

        ' A leading sign is part of the first number, so the operator is searched from the second
        ' character; example: "-5*3" finds "*" at 2, giving -5 times 3, "-15".
        If stMyString.StartsWith("-") Or stMyString.StartsWith("+") Then
            i = stMyString.IndexOfAny(New Char() {"*", "+", "-", "/"}, 1)
        Else
            i = stMyString.IndexOfAny(New Char() {"*", "+", "-", "/"})
        End If
        ' With no operator Risultato gets the edited text and False tells the caller to keep the
        ' cell as it is.
        If i < 0 Then
            Risultato = stMyString
            Return False
        Else
            If (i > 0) Then Segno = stMyString.Substring(i, 1)
            sv = stMyString.Split(CChar(Segno))

            Try
                ' The first number is the text before the operator; for "100+50" that is "100".
                ValoreA = Convert.ToSingle(stMyString.Substring(0, i))
                ' The second number stops at a second use of the same operator, so "100+50+20"
                ' gives 150 and the "+20" is ignored.
                ValoreB = Convert.ToSingle(stMyString.Substring(i + 1).Split(CChar(Segno))(0))
            Catch ex As Exception
                Return False
            End Try
            Select Case Segno

                Case "+"
                    ' The sum is held as Single, so results keep about seven significant digits.
                    Risultato = CSng(ValoreA + ValoreB).ToString
                Case "*"
                    Risultato = CSng(ValoreA * ValoreB).ToString
                Case "-"
                    Risultato = CSng(ValoreA - ValoreB).ToString
                Case "/"
                    Risultato = CSng(ValoreA / ValoreB).ToString
                Case Else
                    Return False
            End Select

            Return True
        End If

    End Function
    ''' <summary>
    ''' Runs one SQL command on a new connection built from StringaConPensDip and returns the rows
    ''' it affected; on error it shows the message and returns 0.
    ''' </summary>
    Public Function ExQuery(ByVal sSQL As String) As Long
        Try

            Dim sConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;"
            sConnection = sConnection & "Data Source=" & Application.StartupPath
            sConnection = sConnection & "\DbSQL.mdb;"
            sConnection = sConnection & "Persist Security Info=False;"
            sConnection = StringaConPensDip

            ' Using disposes the connection even when ExecuteNonQuery throws.
            Using baseConnection As OleDbConnection = New OleDbConnection(sConnection)

            baseConnection.Open()

            Dim bCommand As OleDbCommand = New OleDbCommand(sSQL, baseConnection)
            ExQuery = bCommand.ExecuteNonQuery()
            baseConnection.Close()
            End Using

        Catch emerg As Exception
            MsgBox(emerg.Message, MsgBoxStyle.Critical, "General Error")
            ExQuery = Nothing
        End Try

    End Function


#Region "Gestione AnniPresenti"

    Private Sub BaKCaricaTabellaAnno()
        Dim AnnoPensione As Integer = VbAvvioPensione.DatiAnagrafe.DataPensione.Year
        Dim annoIniziale As Integer = 1996
        If VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then
            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione <> "Contributivo" Then
                annoIniziale = 1992
            Else
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.Year
            End If
        Else
            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "Contributivo" Then
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.Year
            ElseIf VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "Retributrivo" Then
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataPensione.AddYears(-10).Year
            End If
        End If

        For i As Integer = annoIniziale To AnnoPensione
        Next

    End Sub
    ''' <summary>
    ''' Fills the needed-years list with every year from the start year to the pension year; if the
    ''' start is later than the pension year the list stays empty.
    ''' </summary>
    Private Sub CaricaInListaAnno()
        Dim str As String
        Dim AnnoPensione As Integer = VbAvvioPensione.DatiAnagrafe.DataPensione.Year
        Dim annoIniziale As Integer = 1996

        LstAnniNecessari.BeginUpdate()
        LstAnniNecessari.Items.Clear()

        ' Start year: 1996 by default; with the all-contributory option, 1992 unless the type is
        ' "Contributivo", which uses the economic immission year; without it, "Contributivo" uses
        ' that year and "Retributrivo" the pension year minus ten.
        If VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then
            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione <> "Contributivo" Then
                annoIniziale = 1992
            Else
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.Year
            End If
        Else
            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "Contributivo" Then
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.Year
            ElseIf VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione = "Retributrivo" Then
                annoIniziale = VbAvvioPensione.DatiAnagrafe.DataPensione.AddYears(-10).Year
            End If
        End If


        ' Example: "Retributrivo" with a 2020 pension date gives 2010 to 2020, eleven items.
        For i As Integer = annoIniziale To AnnoPensione
            str = (i.ToString).Trim
            LstAnniNecessari.Items.Add(str)
        Next
        LstAnniNecessari.EndUpdate()

    End Sub
    ''' <summary>
    ''' Builds a table whose Anno column is Int16 and unique, so adding a second row with the same
    ''' year throws ConstraintException.
    ''' </summary>
    Private Sub BaKCreaTabAnniForniti()
        Dim TabComp As New DataTable("TabAnniForniti")
        Dim dcCodiceDipende As DataColumn
        Dim dcIntero As DataColumn

        Try

            With TabComp
                dcCodiceDipende = New DataColumn("CodiceDipende")
                dcCodiceDipende.DataType = System.Type.GetType("System.String")
                .Columns.Add(dcCodiceDipende)

                dcIntero = New DataColumn("Anno")
                dcIntero.DataType = System.Type.GetType("System.Int16")
                dcIntero.Unique = True
                .Columns.Add(dcIntero)

            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Anni Emolumenti" & ex.StackTrace, "")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ClsEmolumenti's tables, which the year combo and the sums grid are bound to; always
    ''' returns True.
    ''' </summary>
    Private Function AggiornaBdnAnniInseriti() As Boolean
        C_Emolumenti.AggiornaTabelle()

        Return True
    End Function
    ''' <summary>
    ''' Switches the view between the worker-only filter and the worker plus the year in the
    ''' sender's text; example: text "2015" gives "Codicelavoratore = 'A1' and Anno = '2015'" for
    ''' code A1.
    ''' </summary>
    Private Sub LstAnniPresenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        If DvCompensiMensiliTotali.RowFilter = "Codicelavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "'" Then
            Dim TestAnno As String
            TestAnno = sender.Text.ToString
            ' Any text not exactly four characters long becomes 1800.
            If TestAnno.Length < 4 Or TestAnno.Length > 4 Then TestAnno = "1800"
            DvCompensiMensiliTotali.RowFilter = "Codicelavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "' and Anno = '" & Val(TestAnno) & "'"
        Else
            DvCompensiMensiliTotali.RowFilter = Nothing
            DvCompensiMensiliTotali.RowFilter = "Codicelavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "'"
        End If

    End Sub
    Private Sub LstAnniPresenti_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)

        Dim sf As System.Drawing.StringFormat
        Dim str As String
        Dim br1 As System.Drawing.SolidBrush
        Dim br2 As System.Drawing.SolidBrush
        Dim br3 As System.Drawing.SolidBrush
        Dim rect As Rectangle
        br2 = New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        br1 = New System.Drawing.SolidBrush(System.Drawing.Color.LightYellow)
        br3 = New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        str = ""
        rect = e.Bounds
        sf = New System.Drawing.StringFormat()
        sf.Alignment = System.Drawing.StringAlignment.Center
        e.Graphics.FillRectangle(br1, rect)
        br1.Dispose()
        br3.Dispose()

    End Sub
#End Region
    ''' <summary>
    ''' Rebuilds ClsEmolumenti's tables from the current monthly rows, then reorders the
    ''' needed-years list by the new sums.
    ''' </summary>
    Private Sub CmdRicalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRicalcola.Click
        Try
            C_Emolumenti.AggiornaTabelle()
            AggiornalistaAnno()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Immetti Nuovo Valore", "CmdNuovo")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Moves each year that has a row in TabEmolumentiSommaAnno to the end of the needed-years
    ''' list; example: list 2010 to 2020 with sums for 2012 ends with 2012 after 2020.
    ''' </summary>
    Private Sub AggiornalistaAnno()
        Dim RigaEmol As DataRow
        Dim intAnno As Integer
        Dim indice As Integer
        For Each RigaEmol In C_Emolumenti.TabEmolumentiSommaAnno.Rows
            Try
                intAnno = RigaEmol("Anno")
                ' FindString matches the start of an item, without regard to case; -1 means the
                ' year is not listed and it is left alone.
                indice = LstAnniNecessari.FindString(intAnno.ToString.Trim)
                If indice >= 0 Then
                    ' Remove drops the first item equal to the text, and Add puts it back at the
                    ' end; a failing row is skipped silently.
                    LstAnniNecessari.Items.Remove(intAnno.ToString)
                    LstAnniNecessari.Items.Add(intAnno.ToString)
                End If
            Catch
            End Try
        Next


    End Sub

    Private Sub CreaTabellaAnno()
        Try
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tebella anno" & ex.StackTrace, "")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' For columns after 1, shows whole numbers when the grid's current row has a year before 2002
    ''' and two decimals from 2002 on.
    ''' </summary>
    Private Sub GrdImporti_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.ColumnIndex > 1 Then
            If GrdCompensiMensili.CurrentRow.Cells("Anno").Value < 2002 Then
                e.Value = String.Format("{0:F0}", e.Value)
            Else
                e.Value = String.Format("{0:F2}", e.Value)
            End If
        End If
    End Sub
End Class
