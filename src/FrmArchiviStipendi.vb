' Shows archived pay tables: the user picks a table and a start date, and the amounts valid from
' that date appear in a grid with one row per year and one column per level. Load first builds the
' in-memory ImportiSet table and binds the grid to it. It then reads the distinct start dates from
' the database through CnStipendi and pivots the matching rows of the selected table in
' Pensioni_2021.VbAvvioPensione.DsStipendi. Both combo handlers and the edit button repeat the
' same date and amount refresh. DvImportiVariaTabelle is the shared view whose filter and sort
' drive both the pivot and the column hiding.
Imports System.Data.OleDb

Public Class FrmArchiviStipendi
    ''' <summary>
    ''' View over the DateTabella table; it is the data source of the date combo.
    ''' </summary>
    Dim DvDateTabelle As DataView = New DataView
    Dim DvImportiTabelle As DataView = New DataView
    ''' <summary>
    ''' View over the selected table in DsStipendi; AggiornaImporti sets its RowFilter and Sort
    ''' again on every refresh.
    ''' </summary>
    Dim DvImportiVariaTabelle As DataView = New DataView
    ''' <summary>
    ''' Holds Dateset and ImportiSet, created at load, and DateTabella, which the first Fill in
    ''' AggiornaDate adds.
    ''' </summary>
    Dim DataSetImporti As DataSet = New DataSet

    Private Sub Form_Activate()
        CmdModifica.Visible = True
    End Sub

    Private Sub FrmArchiviStipendi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must run before InizializzaBinding, because the ImportiSet table that the grid binds to
        ' is created here.
        CreaRecordsetSconnessi(1)
        InizializzaBinding()
        ' Setting the index in code raises SelectedIndexChanged, but the handler returns because
        ' the combo has no focus, so Load does the refresh itself below.
        DbcTabelle.SelectedIndex = 0
        Dim NomeCorrente As String = Nometabella(DbcTabelle.Text)
        DvImportiVariaTabelle.Table = Pensioni_2021.VbAvvioPensione.DsStipendi.Tables(NomeCorrente)
        AggiornaDate(NomeCorrente)

        ' When no date was loaded the combo text is not a date, and the amounts are left
        ' untouched.
        If IsDate(DbcDate.Text) Then
            Dim DataCorrente As Date = Convert.ToDateTime(DbcDate.Text)
            AggiornaImporti(NomeCorrente, DataCorrente)
        End If

    End Sub

    Private Sub InizializzaBinding()

        Dim Msg As String = "Inizializzo Binding"
        Dim Colore As Short = 0
        MsgBar(Msg, Colore)

        DvImportiTabelle.Table = DataSetImporti.Tables("ImportiSet")
        GrdImporti.DataSource = DvImportiTabelle.Table
        GrdImporti.AutoGenerateColumns = True

        Msg = ""
        Colore = 0
        MsgBar(Msg, Colore)

    End Sub

    Private Sub CmdChiudi_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub



    Private Sub DbcTabelle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbcTabelle.SelectedIndexChanged
        ' Lets programmatic index changes, such as those from Load and AggiornaDate, through
        ' without a second refresh; only a focused, user-driven change continues.
        If sender.focused = False Then
            Exit Sub
        End If

        Dim NomeOriginale As String = DbcTabelle.Text
        Dim NomeCorrente As String = Nometabella(NomeOriginale)

        'imposto la dataview per la tabella corrente
        DvImportiVariaTabelle.Table = Pensioni_2021.VbAvvioPensione.DsStipendi.Tables(NomeCorrente)

        AggiornaDate(NomeCorrente)
        If IsDate(DbcDate.Text) Then
            Dim DataCorrente As Date = Convert.ToDateTime(DbcDate.Text)
            AggiornaImporti(NomeCorrente, DataCorrente)
        End If
    End Sub


    Private Sub CmdModifica_Click()
        FrmModificaStipendi.ShowDialog()
    End Sub


    Function AggiornaDate(ByRef CodiceTabella As String) As Boolean

        ' An empty name returns False before any query runs.
        If CodiceTabella = "" Then
            Return False
        End If

        Dim Msg As String = "Aggiorno Date"
        Dim Colore As Short = 0
        MsgBar(Msg, Colore)

        'carico un dataset sconnesso
        Dim NomeSicuro As String = CodiceTabella.Replace("[", "").Replace("]", "")
        ' Brackets are stripped so the name cannot close the bracketed identifier early; for
        ' example "a]b" is queried as [ab].
        Dim Sql As String = "SELECT DISTINCT datainizio From [" & NomeSicuro & "] ORDER BY datainizio"
        Dim cmd = New OleDb.OleDbCommand(Sql, CnStipendi)
        Dim Da = New OleDb.OleDbDataAdapter(cmd)

        Try
            ' On the first call DateTabella does not exist yet, so this throws and the error is
            ' swallowed. Later calls empty it so that Fill does not append the new dates after the
            ' old ones.
            DataSetImporti.Tables("DateTabella").Rows.Clear()
        Catch ex As Exception
        End Try

        Try
            CnStipendi.Open()
            Da.Fill(DataSetImporti, "DateTabella")
        Catch ex As Exception
            ' The Finally block still closes the connection; the combo keeps its previous data
            ' source.
            Return False
        Finally
            CnStipendi.Close()
        End Try

        'assegno la nuova data view
        DvDateTabelle.Table = DataSetImporti.Tables("DateTabella")

        DbcDate.DataSource = DvDateTabelle
        DbcDate.DisplayMember = "DataInizio"
        DbcDate.ValueMember = "DataInizio"
        ' Raises DbcDate.SelectedIndexChanged, which is ignored while the combo is unfocused, so
        ' every caller runs AggiornaImporti itself.
        DbcDate.SelectedIndex = 0

        Msg = ""
        Colore = 0
        MsgBar(Msg, Colore)
        Return True
    End Function

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            CnStipendi.Open()
        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            CnStipendi.Close()
        End Try


    End Sub

    Private Sub DbcDate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbcDate.SelectedIndexChanged


        If sender.focused = False Then
            Exit Sub
        End If


        ' An empty or non-date text ends the handler here or at the IsDate check, and the grid
        ' keeps its current amounts.
        If IsNothing(DbcDate.Text) Then
            Exit Sub

        End If
        Dim DataCorrente As Date

        If IsDate(DbcDate.Text) = True Then
            DataCorrente = Convert.ToDateTime(DbcDate.Text)
        Else
            Exit Sub
        End If


        Dim NomeOriginale As String = DbcTabelle.Text

        Dim NomeCorrente As String = Nometabella(NomeOriginale)

        AggiornaImporti(NomeCorrente, DataCorrente)

    End Sub


    ''' <summary>
    ''' Turns the filtered rows (one per year and level) into ImportiSet rows keyed by year, writing
    ''' each amount into the column named after its trimmed Livello. It then hides level columns
    ''' that have no data for this date.
    ''' </summary>
    Private Sub AggiornaImporti(ByRef NomeCorrente As String, ByVal DataCorrente As Date)
        On Error GoTo gestioneErrori
        Dim y As Integer
        Dim AnnoMin As Integer = 0
        Dim ColCorrente As String = ""

        If NomeCorrente = "" Then
            Exit Sub
        End If

        ' Dates from 1 January 2002 onward are labelled EURO and earlier ones LIRE; for example
        ' 31/12/2001 shows LIRE.
        If DataCorrente >= DateSerial(2002, 1, 1) Then
            EtiTipoImporto.Text = "EURO"
        Else
            EtiTipoImporto.Text = "LIRE"
        End If

        'svuoto la dataview corrente per evitare errore di fire index
        DvImportiVariaTabelle.RowFilter = Nothing
        'imposto una tenporary tables per avere solo quella data
        DvImportiVariaTabelle.RowFilter = "DataInizio = #" & DataCorrente.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Importo >=0"

        If NomeCorrente = "VacaAumentiInLire" Then
            AnnoMin = 2
        Else
            AnnoMin = 1
        End If
        ' Sorting by year keeps all levels of a year next to each other, which the grouping below
        ' relies on. The filter above uses invariant MM/dd/yyyy, so 1 March 2005 is written
        ' #03/01/2005# whatever the locale.
        DvImportiVariaTabelle.Sort = "Anno ASC"

        'carico un dataset sconnesso
        DataSetImporti.Tables("Importiset").Clear()

        'assegno la nuova data view
        Dim Riga As DataRow
        Dim RigaImporti As DataRow
        Dim Anno As Integer
        Dim DataTabella As Date
        Dim Importo As Single
        Dim Livello As String
        y = 0
        ' Iterates a sorted snapshot of the view, while y counts how many filtered rows have been
        ' consumed.
        For Each Riga In DvImportiVariaTabelle.ToTable.Rows
            ' The rows of the year just written were already taken by the inner loop.
            If y > 0 AndAlso Anno = Riga.Item("Anno") Then Continue For
            RigaImporti = DataSetImporti.Tables("ImportiSet").NewRow()
            Anno = CType(Riga.Item("Anno"), Integer)
            DataTabella = CType(Riga.Item("Datainizio"), Date)
            RigaImporti.Item("DataInizio") = DataTabella
            RigaImporti.Item("Anno") = Anno
            ' Trace for years 1,1,2: row 0 goes in, y becomes 1, row 1 has the same year and goes
            ' in, y becomes 2, and row 2 has year 2 so the loop exits. Year 1 is saved, row 1 is
            ' skipped, and row 2 starts a new row.
            Do
                Livello = Riga.Item("Livello").ToString.Trim
                Importo = CType(Riga.Item("Importo"), Single)
                RigaImporti.Item(Livello) = Importo
                ColCorrente = Livello
                y = y + 1
                ' Reads the next row by position from the view itself, which has the same filter
                ' and sort as the snapshot, so the positions match.
                If y < DvImportiVariaTabelle.Count Then Riga = DvImportiVariaTabelle(y).Row
                If Anno <> Riga.Item("Anno") Then
                    Exit Do
                End If
            Loop Until y > DvImportiVariaTabelle.ToTable.Rows.Count - 1
            DataSetImporti.Tables("ImportiSet").Rows.Add(RigaImporti)
        Next

        ' When the loop above consumes every filtered row, y equals the count and this loop does
        ' not run.
        Do While y < DvImportiVariaTabelle.ToTable.Rows.Count - 1
            RigaImporti = DataSetImporti.Tables("ImportiSet").NewRow()
            Anno = CType(DvImportiVariaTabelle.ToTable.Rows.Item(y).Item("Anno"), Integer)
            DataTabella = CType(DvImportiVariaTabelle.ToTable.Rows.Item(y).Item("DataInizio"), Date)
            RigaImporti.Item("DataInizio") = DataTabella
            RigaImporti.Item("Anno") = Anno
            Do
                Livello = DvImportiVariaTabelle.ToTable.Rows.Item(y).Item("Livello").ToString.Trim
                Importo = CType(DvImportiVariaTabelle.ToTable.Rows.Item(y).Item("Importo"), Single)
                RigaImporti.Item(Livello) = Importo
                ColCorrente = Livello
                y = y + 1
                If Anno <> DvImportiVariaTabelle.ToTable.Rows.Item(y).Item("Anno") Then
                    Exit Do
                End If
            Loop Until y > DvImportiVariaTabelle.ToTable.Rows.Count - 1
            DataSetImporti.Tables("ImportiSet").Rows.Add(RigaImporti)
        Loop

        'ordino per livello

        DvImportiVariaTabelle.Sort = "Livello asc"
        GrdImporti.CurrentCell = GrdImporti.Item(0, 0)

        'vado a nascondere le colonne inutillizzate
        For y = 2 To DataSetImporti.Tables("ImportiSet").Columns.Count - 1
            ColCorrente = DataSetImporti.Tables("ImportiSet").Columns(y).ColumnName
            ' Find searches the current sort key, Livello, so a column stays visible only if some
            ' filtered row has that level. Columns 0 and 1, DataInizio and Anno, are never hidden.
            Dim Riga1 As Integer = DvImportiVariaTabelle.Find(ColCorrente)
            If Riga1 < 0 Then
                GrdImporti.Columns(y).Visible = False
            Else
                GrdImporti.Columns(y).Visible = True
            End If
        Next
        Exit Sub

gestioneErrori:
        ' Codes 5, 9 and 13 resume silently and 91 shows the error before resuming. The file and
        ' path codes only log to the console and leave the method, and any other code shows the
        ' error and leaves.
        Select Case Err.Number
            Case 5
                Resume Next
            Case 9, 13
                Resume Next
            Case 52
                Console.WriteLine("File Name Exception")
            Case 53
                Console.WriteLine("File cannot be found")
            Case 54
                Console.WriteLine("File Mode Exception")
            Case 55
                Console.WriteLine("File is aleady open")
            Case 58
                Console.WriteLine("File exists")
            Case 68
                Console.WriteLine("Device is not available")
            Case 75
                Console.WriteLine("Path Exception")
            Case 76
                Console.WriteLine("Path cannot be found")
            Case 91
                Console.WriteLine("Path cannot be found")
                Call ShowError()
                Resume Next
            Case Else
                Call ShowError()
                Console.WriteLine("Other")
        End Select
    End Sub

    ''' <summary>
    ''' Maps the combo's display labels to table names; any other text is used unchanged as the
    ''' table name.
    ''' </summary>
    Private Function Nometabella(ByVal Dato As String) As String
        If Dato = "Aumenti e Vacanze Contrattuali" Then
            Return "VacaAumenti"
        ElseIf Dato = "Indennità di funzione" Then
            Return "Funzione"
        ElseIf Dato = "Compenso Aggiuntivo" Then
            Return "CompensoAggiuntivo"
        ElseIf Dato = "Elemento Perequativo" Then
            Return "ElementoPerequativo"
        Else
            Return Dato
        End If
    End Function


    ''' <summary>
    ''' Runs once at load. Adding a table name that already exists would throw, and only the
    ''' ImportiSet failure returns False.
    ''' </summary>
    Private Function CreaRecordsetSconnessi(ByVal Tipo As Object) As Boolean

        Dim Msg As String = "Creo Dataset sconnessi"
        Dim Colore As Short = 0
        MsgBar(Msg, Colore)

        Try
            Dim MyDataTable As DataTable = DataSetImporti.Tables.Add("Dateset")

            MyDataTable.Columns.Add("NomeTabella", Type.GetType("System.String"))
            MyDataTable.Columns.Add("DataInizio", Type.GetType("System.DateTime"))

        Catch ex As Exception
            MostraErrore(ex, "Crea Dataset sconnessi", "")
        End Try

        Try
            Dim MyDataTable As DataTable = DataSetImporti.Tables.Add("ImportiSet")
            MyDataTable.Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            MyDataTable.Columns.Add("Anno", Type.GetType("System.Int16"))
            ' Level columns; AggiornaImporti writes into them by matching the Livello text, so a
            ' level with no column here raises an error that the handler resumes past.
            MyDataTable.Columns.Add("20", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("21", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("30", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("31", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("40", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("41", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("50", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("60", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("61", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("70", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("71", Type.GetType("System.Decimal"))
            MyDataTable.Columns.Add("72", Type.GetType("System.Decimal"))

            Dim MyDatacolumn As DataColumn = New DataColumn("80")
            MyDatacolumn.DataType = Type.GetType("System.Decimal")
            MyDataTable.Columns.Add(MyDatacolumn)

            MyDatacolumn = New DataColumn("90")
            MyDatacolumn.DataType = Type.GetType("System.Decimal")
            MyDataTable.Columns.Add(MyDatacolumn)


            MyDatacolumn = New DataColumn("100")
            MyDatacolumn.DataType = Type.GetType("System.Decimal")
            MyDataTable.Columns.Add(MyDatacolumn)

        Catch ex As Exception
            MostraErrore(ex, "", "")

            Return False
        End Try

        Msg = ""
        Colore = 0
        MsgBar(Msg, Colore)

        Return True

    End Function

    Private Sub CmdModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdModifica.Click

        FrmModificaStipendi.ShowDialog()
        ' Refreshes the grid after the dialog closes, so that any change made there is shown.
        If IsDate(DbcDate.Text) Then
            AggiornaImporti(Nometabella(DbcTabelle.Text), Convert.ToDateTime(DbcDate.Text))
        End If


    End Sub

    Private Sub GrdImporti_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GrdImporti.CellFormatting
        If e.ColumnIndex > 2 Then
            ' Every grid row has the same DataInizio because of the date filter, so reading the
            ' current row gives the same result as reading the formatted one. For example, 1234.56
            ' shows as "1235" before DataCambioLireEuro and as "1234.56" from then on.
            If GrdImporti.CurrentRow.Cells("DataInizio").Value < DataCambioLireEuro Then
                e.Value = String.Format("{0:F0}", e.Value)
            Else
                e.Value = String.Format("{0:F2}", e.Value)
            End If
        End If
    End Sub
End Class
