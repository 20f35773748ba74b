''' <summary>
''' Edits the rows of a chosen salary table in a grid and writes the changes back to the database.
''' Choosing a table, on load or by the user, maps the display name through Nometabella to a table
''' in the shared VbAvvioPensione.DsStipendi and binds a view of it to GrdVariaImporti. AggiornaDate
''' then loads that table's distinct start dates into DbcDate, and AggiornaImporti filters the view
''' to the chosen date, sorted by Livello. Saving and deleting act on that same view. Each database
''' step opens and closes the shared CnStipendi connection.
''' </summary>
Public Class FrmModificaStipendi
    ''' <summary>
    ''' View over DateTabella that feeds the DbcDate list.
    ''' </summary>
    Dim DvDateTabelle As New DataView
    Dim DvImportiTabelle As New DataView
    ''' <summary>
    ''' View bound to the grid; AggiornaImporti sets its filter and sort, and CmdElimina deletes
    ''' through it, so row indexes refer to the filtered, sorted order.
    ''' </summary>
    Dim DvImportiVariaTabelle As New DataView
    ''' <summary>
    ''' Holds DateTabella, which the first DaStipendi.Fill creates and later calls refill.
    ''' </summary>
    Dim DataSetImporti As New DataSet

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmArchiviStipendi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim DataCorrente As Date
        Dim TabellaScelta As String

        CreaDataset()
        ' The selection handlers ignore changes made while their control is unfocused, so Load
        ' repeats the table, date and amount loading itself.
        DbcTabelle.SelectedIndex = 0

        TabellaScelta = Nometabella(DbcTabelle.Text)
        DvImportiVariaTabelle.Table = VbAvvioPensione.DsStipendi.Tables(TabellaScelta)
        InizializzaBinding()
        If Not AggiornaDate(TabellaScelta) Then Exit Sub
        DataCorrente = Convert.ToDateTime(DbcDate.Text)
        Call AggiornaImporti(TabellaScelta, DataCorrente)
    End Sub
    Private Sub CreaDataset()
    End Sub

    Private Sub InizializzaBinding()
        DvImportiTabelle.Table = DataSetImporti.Tables("ImportiSet")
        GrdVariaImporti.DataSource = DvImportiVariaTabelle

    End Sub

    Private Sub CmdChiudi_Click_1(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub DbcTabelle_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles DbcTabelle.SelectedIndexChanged
        ' sender is Object, so focused is resolved late; the check lets only user selections
        ' reload, not the index set in Load.
        If sender.focused = False Then Exit Sub
        Dim DataCorrente As Date
        Dim TabellaScelta As String
        Dim NomeInterno As String

        TabellaScelta = DbcTabelle.Text
        NomeInterno = Nometabella(TabellaScelta)

        ' The grid is unbound before the view's table is swapped, then rebound so it shows the new
        ' table's columns.
        GrdVariaImporti.DataSource = Nothing
        DvImportiVariaTabelle.Table = VbAvvioPensione.DsStipendi.Tables(NomeInterno)
        GrdVariaImporti.DataSource = DvImportiVariaTabelle
        If Not AggiornaDate(NomeInterno) Then Exit Sub
        DataCorrente = Convert.ToDateTime(DbcDate.Text)
        Call AggiornaImporti(NomeInterno, DataCorrente)
    End Sub

    ''' <summary>
    ''' Loads the distinct start dates of the table into DbcDate. Returns False for an empty name or
    ''' a failed query, whose error is shown.
    ''' </summary>
    Public Function AggiornaDate(ByRef CodiceTabella As String) As Boolean
        Dim cmdSelect As OleDb.OleDbCommand
        Dim DaStipendi As OleDb.OleDbDataAdapter
        Dim SelectStmt As String

        ' An empty name leaves DbcDate unchanged and stops the caller before it reads a date.
        If CodiceTabella = "" Then Return False
        ' The name is bracketed and any ] doubled, so a name containing ] stays one identifier in
        ' the query.
        SelectStmt = "SELECT DISTINCT datainizio From [" & CodiceTabella.Replace("]", "]]") & "] ORDER BY datainizio"
        cmdSelect = New OleDb.OleDbCommand(SelectStmt, VbAvvioPensione.CnStipendi)

        DaStipendi = New OleDb.OleDbDataAdapter(cmdSelect)

        Try
            ' Clears the previous table's dates so Fill does not add to them; on the first call
            ' DateTabella does not exist yet and the resulting error is ignored.
            DataSetImporti.Tables("DateTabella").Rows.Clear()
        Catch ex As Exception
        End Try

        Try
            VbAvvioPensione.CnStipendi.Open()
            DaStipendi.Fill(DataSetImporti, "DateTabella")
        Catch es As Exception
            VBGenerali.MostraErrore(es, "Errore in lettura date", "")
            Return False
        Finally
            ' Runs on success and on failure, so the shared connection is never left open by this
            ' method.
            VbAvvioPensione.CnStipendi.Close()
        End Try

        DvDateTabelle.Table = DataSetImporti.Tables("DateTabella")
        DbcDate.DataSource = DvDateTabelle
        DbcDate.DisplayMember = "DataInizio"
        DbcDate.ValueMember = "DataInizio"

        ' The query sorts ascending, so index 0 is the earliest start date; set in code, it passes
        ' the focus guard of DbcDate's handler.
        DbcDate.SelectedIndex = 0
        Return True
    End Function


    Private Sub CmdSalva_Click(sender As System.Object, e As System.EventArgs) Handles CmdSalva.Click
        Dim NomeInterno As String = Nometabella(DbcTabelle.Text)
        Dim CmdImporti As New OleDb.OleDbCommand("SELECT * FROM [" & NomeInterno.Replace("]", "]]") & "]", VbAvvioPensione.CnStipendi)
        Dim DaImporti As New OleDb.OleDbDataAdapter(CmdImporti)
        ' Adds key columns to the schema if missing, as the adapter needs them to match rows on
        ' update.
        DaImporti.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaImporti)
        Try
            ' Commits the cell and row being edited so they reach the DataTable before Update
            ' reads its changes.
            GrdVariaImporti.EndEdit()
            Me.BindingContext(DvImportiVariaTabelle).EndCurrentEdit()
            VbAvvioPensione.CnStipendi.Open()
            DaImporti.Update(VbAvvioPensione.DsStipendi, NomeInterno)
            VbAvvioPensione.DsStipendi.Tables(NomeInterno).AcceptChanges()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            VbAvvioPensione.CnStipendi.Close()

        End Try
    End Sub

    Private Sub DbcDate_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles DbcDate.SelectedIndexChanged
        ' Same focus guard as the table list: only user choices reload the amounts.
        If sender.focused = False Then Exit Sub
        Dim TabellaScelta As String
        Dim NomeInterno As String
        Dim DataCorrente As Date

        If IsNothing(DbcDate.Text) Then Exit Sub
        ' Text that is not a date ends the handler without changing the filter.
        If IsDate(DbcDate.Text) Then
            DataCorrente = Convert.ToDateTime(DbcDate.Text)
        Else
            Exit Sub
        End If

        TabellaScelta = DbcTabelle.Text
        NomeInterno = Nometabella(TabellaScelta)
        Call AggiornaImporti(NomeInterno, DataCorrente)
    End Sub
    Private Sub AggiornaImporti(ByRef NomeCorrente As String, ByVal DataCorrente As Date)
        ' Errors jump to errori, where some codes resume at the next statement.
        On Error GoTo errori
        Dim Colonna As Integer
        Dim Vuota As String

        Colonna = 0
        Vuota = ""

        ' Dates from 1 January 2002 are labelled EURO; 31 December 2001 shows LIRE.
        If DataCorrente >= DateSerial(2002, 1, 1) Then
            EtiTipoImporto.Text = "EURO"
        Else
            EtiTipoImporto.Text = "LIRE"
        End If

        If NomeCorrente = "" Then Exit Sub

        If NomeCorrente = "VacaAumentiInLire" Then
            Colonna = 2
        Else
            Colonna = 1
        End If

        DvImportiVariaTabelle.RowFilter = Nothing
        ' DataView date literals are read as month/day/year, so the invariant format is used; 1
        ' March 2005 gives DataInizio = #03/01/2005#.
        DvImportiVariaTabelle.RowFilter = "DataInizio = #" & DataCorrente.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DvImportiVariaTabelle.Sort = "Livello asc"
        Exit Sub
errori:

        ' Codes 5 and 91 show the error and resume; 9 and 13 resume silently; other listed codes
        ' only print to the console and end the sub; any other code shows the error and prints
        ' Other.
        Select Case Err.Number
            Case Is = 5
                ShowError()
                Resume Next

            Case Is = 9 'Errore di indici
                Resume Next
            Case Is = 13 ' Match error
                Resume Next


            Case Is = 52
                Console.WriteLine("File Name Exception")


            Case Is = 53
                Console.WriteLine("File cannot be found")


            Case Is = 54
                Console.WriteLine("File Mode Exception")

            Case Is = 55
                Console.WriteLine("File is aleady open")


            Case Is = 58
                Console.WriteLine("File exists")


            Case Is = 68
                Console.WriteLine("Device is not available")


            Case Is = 75
                Console.WriteLine("Path Exception")

            Case Is = 76
                Console.WriteLine("Path cannot be found")

            Case Is = 91
                Console.WriteLine("Path cannot be found")
                ShowError()
                Resume Next

            Case Else
                ShowError()

                Console.WriteLine("Other")
        End Select


    End Sub
    ''' <summary>
    ''' Turns three display names into table names; any other text is returned as it is, so a list
    ''' item that is already a table name works too.
    ''' </summary>
    Private Function Nometabella(ByVal Dato As String) As String
        If Dato = "Aumenti e Vacanze Contrattuali" Then
            Return "VacaAumenti"
        ElseIf Dato = "Indennità di funzione" Then
            Return "Funzione"
        ElseIf Dato = "Compenso Aggiuntivo" Then
            Return "CompensoAggiuntivo"
        Else
            Return Dato
        End If
    End Function

    Private Sub CmdElimina_Click(sender As System.Object, e As System.EventArgs) Handles CmdElimina.Click
        Dim Riga As Integer
        Riga = -1
        ' Riga stays -1 when the grid has no current row, so nothing is deleted.
        If Not GrdVariaImporti.CurrentRow Is Nothing Then Riga = GrdVariaImporti.CurrentRow.Index
        ' The grid's empty row for a new entry is not in the view and is not deleted.
        If Riga >= 0 AndAlso Riga < DvImportiVariaTabelle.Count Then DvImportiVariaTabelle.Delete(Riga)

    End Sub
End Class
