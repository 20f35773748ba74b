' Stand-in for System.Data.OleDb with the Jet 4.0 provider (Mono does not implement OleDb).
' Each archive is an SQLite file at the Data Source path, reached through Mono.Data.Sqlite.
' Only the members the program calls; Jet's Excel ISAM is in OleDbExcel.vb.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Boolean] = 11
        [Decimal] = 14
        DBDate = 133
        VarChar = 200
    End Enum

    Public Class OleDbException
        Inherits DbException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OleDbConnection
        Inherits DbConnection
        Private Stringa As String = ""
        Private Stato As ConnectionState = ConnectionState.Closed
        Friend Sqlite As SqliteConnection
        Friend Excel As Boolean
        Friend Percorso As String

        Public Sub New()
        End Sub
        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return Stringa
            End Get
            Set(ByVal value As String)
                If Stato = ConnectionState.Open Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                Stringa = value
            End Set
        End Property

        Private Function Valore(ByVal chiave As String) As String
            Dim b As New DbConnectionStringBuilder
            b.ConnectionString = Stringa
            Dim v As Object = Nothing
            If b.TryGetValue(chiave, v) Then Return CStr(v).Trim
            Return ""
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Valore("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Stato
            End Get
        End Property

        Public Overrides Sub Open()
            If Stato = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Percorso = DataSource.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(Percorso) Then Throw New OleDbException("Could not find file '" & DataSource & "'.")
            ' The Provider keyword of the connection string is never read in this stub, whereas
            ' the real OleDbConnection needs one to pick a provider.
            Excel = Valore("Extended Properties").StartsWith("Excel", StringComparison.OrdinalIgnoreCase)
            If Not Excel Then
                Sqlite = New SqliteConnection("Data Source=" & Percorso)
                Sqlite.Open()
                ' Access relationships cascade: so do the archives' foreign keys, once SQLite is told.
                Using Pragma As New SqliteCommand("PRAGMA foreign_keys = ON", Sqlite)
                    Pragma.ExecuteNonQuery()
                End Using
            End If
            Stato = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
            Stato = ConnectionState.Closed
        End Sub

        ' Called only on an Excel connection: the sheets of the workbook.
        Public Overrides Function GetSchema(ByVal collectionName As String) As DataTable
            Return OleDbExcel.Fogli(Percorso)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' This stub always gives an empty string, even when the connection is closed, unlike the
        ''' real OleDbConnection, which throws InvalidOperationException there.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' The real OleDbConnection starts a provider transaction here, while this stub always
        ''' throws.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException
        End Function
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter
        ''' <summary>
        ''' OleDbType and DbType are independent here, whereas setting either one on the real
        ''' OleDbParameter also sets the other.
        ''' </summary>
        Public Property OleDbType As OleDbType
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Overrides Property Size As Integer
        ''' <summary>
        ''' The empty body leaves both types as they are, unlike the real ResetDbType, which goes
        ''' back to inferring them from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection
        Private Lista As New ArrayList

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType}
            Lista.Add(p)
            Return p
        End Function
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Lista.Add(p)
            Return p
        End Function

        ''' <summary>
        ''' Anything is accepted here, while the real collection rejects null and any object that is
        ''' not an OleDbParameter.
        ''' </summary>
        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Return Lista.Add(value)
        End Function
        Public Overrides Sub AddRange(ByVal values As Array)
            Lista.AddRange(values)
        End Sub
        Public Overrides Sub Clear()
            Lista.Clear()
        End Sub
        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return Lista.Contains(value)
        End Function
        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            Lista.CopyTo(array, index)
        End Sub
        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property
        Public Overrides Function GetEnumerator() As IEnumerator
            Return Lista.GetEnumerator()
        End Function
        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return Lista(index)
        End Function
        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Lista(IndexOf(parameterName))
        End Function
        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return Lista.IndexOf(value)
        End Function
        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To Lista.Count - 1
                If String.Compare(Lista(i).ParameterName, parameterName, True) = 0 Then Return i
            Next
            Return -1
        End Function
        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Lista.Insert(index, value)
        End Sub
        Public Overrides Sub Remove(ByVal value As Object)
            Lista.Remove(value)
        End Sub
        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            Lista.RemoveAt(index)
        End Sub
        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            Lista.RemoveAt(IndexOf(parameterName))
        End Sub
        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Lista(index) = value
        End Sub
        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Lista(IndexOf(parameterName)) = value
        End Sub
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Lista.SyncRoot
            End Get
        End Property
    End Class

    Public Class OleDbCommand
        Inherits DbCommand
        Private Parametri As New OleDbParameterCollection

        Public Sub New()
        End Sub
        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            DbConnection = connection
        End Sub

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' This stub defaults to 0, where the real OleDbCommand defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return Parametri
            End Get
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parametri
            End Get
        End Property
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ' The SQLite command for the given text, the parameters bound by position as Jet binds them.
        Private Function ComandoSqlite(ByVal testo As String) As SqliteCommand
            Dim c As New SqliteCommand(testo, CType(DbConnection, OleDbConnection).Sqlite)
            For Each p As OleDbParameter In Parametri
                Dim v As Object = p.Value
                If v Is Nothing Then v = DBNull.Value
                If p.OleDbType = OleDbType.DBDate AndAlso TypeOf v Is String Then v = Date.Parse(v, Globalization.CultureInfo.InvariantCulture)
                c.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return c
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim m As Match = Regex.Match(CommandText, "^\s*select\s+(.+?)\s+into\s+\[Excel 8\.0;Database=([^\]]+)\]\.\[([^\]]+)\]\s*(from\s.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                Using c As SqliteCommand = ComandoSqlite("SELECT " & m.Groups(1).Value & " " & m.Groups(4).Value), r As SqliteDataReader = c.ExecuteReader()
                    Return OleDbExcel.Esporta(r, m.Groups(2).Value.Replace("\"c, IO.Path.DirectorySeparatorChar), m.Groups(3).Value)
                End Using
            End If
            ' Jet's DELETE * FROM t is SQLite's DELETE FROM t.
            Using c As SqliteCommand = ComandoSqlite(Regex.Replace(CommandText, "^\s*delete\s+\*\s+from\b", "DELETE FROM", RegexOptions.IgnoreCase))
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim cn As OleDbConnection = DbConnection
            If cn.Excel Then Return OleDbExcel.Leggi(cn.Percorso, Regex.Match(CommandText, "from\s+\[([^\]]+)\$\]", RegexOptions.IgnoreCase).Groups(1).Value).CreateDataReader()
            Return ComandoSqlite(CommandText).ExecuteReader(behavior)
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteDbDataReader(CommandBehavior.Default))
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c As SqliteCommand = ComandoSqlite(CommandText)
                Return c.ExecuteScalar()
            End Using
        End Function
        Public Overrides Sub Cancel()
        End Sub
        ''' <summary>
        ''' Prepare and Cancel do nothing in this stub, where the real ones forward the request to
        ''' the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
    End Class

    ''' <summary>
    ''' This stub is not a DbDataReader and offers only GetSchemaTable and Close, unlike the real
    ''' OleDbDataReader, which reads rows and fields.
    ''' </summary>
    Public Class OleDbDataReader
        Private Lettore As DbDataReader
        Friend Sub New(ByVal lettore As DbDataReader)
            Me.Lettore = lettore
        End Sub
        Public Function GetSchemaTable() As DataTable
            Return Lettore.GetSchemaTable()
        End Function
        Public Sub Close()
            Lettore.Close()
        End Sub
    End Class

    ' Fill, Update and the 0-rows DBConcurrencyException come from DbDataAdapter; it opens a
    ' closed connection itself and closes it after.
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
        Public Sub New()
        End Sub
        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
    End Class

    ' INSERT/UPDATE/DELETE from the key of the SELECT, positional ? parameters in column order,
    ' names in brackets, WHERE on the key only.
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            ' The real builder defaults to CompareAllSearchableValues, so its WHERE also checks
            ' the original values of the other columns.
            ConflictOption = ConflictOption.OverwriteChanges
            DataAdapter = adapter
        End Sub
        ''' <summary>
        ''' The empty body leaves each generated parameter's OleDbType unset, unlike the real
        ''' builder, which sets the type and size from the schema.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub
        Protected Overloads Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function
        Protected Overloads Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function
        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function
        ''' <summary>
        ''' The real builder hooks the adapter's RowUpdating event here to supply missing commands
        ''' during Update, while this stub hooks nothing.
        ''' </summary>
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
        End Sub
    End Class

    Public Class OleDbRowUpdatingEventArgs
        Inherits RowUpdatingEventArgs
        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub
    End Class

    Public Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs
        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub
    End Class

End Namespace
