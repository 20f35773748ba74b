' Finds the Jet (.mdb) database file, lets the user browse for it when it is missing, builds OLE
' DB connection text, and checks table schemas for imports. AggiornaSettaggio looks for the
' expected file name in the given or default Archivi folder, falls back to TrovaArchivi's file
' dialog, and checks the disk again before writing the found path back through its ByRef argument.
' ImpostaStringaPerConnessione and StringaConnessioneBackup turn a path into Jet connection text
' or a Jet SQL external-database prefix. TrovaSchemaTabella reads a table's column schema, which
' ConfrontaSchemaTabella and AnalizzaSchemaAnagrafe then search for required column names.
Imports System.Data.OleDb
Imports System.Windows.Forms
Module VbSceltaArchivi


    ''' <summary>
    ''' Returns True and replaces StringaDatabaseIniziale with the full file path only when a file
    ''' named NomeDatabaseIniziale exists; CartellaDataBase may also be filled or updated.
    ''' </summary>
    Public Function AggiornaSettaggio(ByRef StringaDatabaseIniziale As String, ByVal NomeDatabaseIniziale As String, ByRef CartellaDataBase As String, ByVal StringaSettaggio As String) As Boolean
        'aggiorna la stringa dei connessione e controlla se trova l'archivio.
        'ritorna falso se non trova l'archivio altrimenti vero.


        Dim Nomedatabase As String
        Dim XPath As String = ""
        Dim MsgRisposta As String
        Dim AppName As String
        Dim nDB As String = ""
        Dim UltimoDatabase As String = ""

        ' StringaSettaggio serves only as this guard: empty means an error message and False.
        If StringaSettaggio = "" Then
            MsgBox("Impossibile aggiornare il settatto", MsgBoxStyle.Critical, "Errore")
            Return False
        End If

        Nomedatabase = NomeDatabaseIniziale
        XPath = Application.ExecutablePath
        AppName = Application.ProductName

        ' Dir gives back the bare file name when the path exists and "" when it doesn't.
        If StringaDatabaseIniziale > "" Then UltimoDatabase = Dir(StringaDatabaseIniziale)

        ' Example: StartupPath "C:\App\" becomes "C:\App", then "C:\App\Archivi".
        If CartellaDataBase = "" Then
            CartellaDataBase = (Application.StartupPath)
            CartellaDataBase = CartellaDataBase.TrimEnd("\"c)
            CartellaDataBase = CartellaDataBase & ("\Archivi")
        End If
        CartellaDataBase = CartellaDataBase.Trim()
        ' nDB is still empty here, so this branch runs every time and builds the candidate path
        ' from the folder and name, e.g. "C:\App\Archivi\Stipendi.mdb".
        If nDB = "" Or Not (UCase(UltimoDatabase) = UCase(Nomedatabase)) Then
            UltimoDatabase = ""
            XPath = CartellaDataBase.TrimEnd("\"c)
            nDB = XPath & "\" & Nomedatabase

        End If

        'ripulisco il nome
        UltimoDatabase = Dir(nDB, FileAttribute.Normal)

        'se non è quello giusto, chiedo la posizione dell'archivio
        If nDB = "" Or Not (UCase(UltimoDatabase) = UCase(Nomedatabase)) Then

            Dim formatiDb = "(*.mdb)|*.mdb"
            ' TrovaArchivi updates nDB and CartellaDataBase through ByRef when the user picks a
            ' matching file; its return value leads to no action here, and the check below decides
            ' the result.
            If TrovaArchivi(CartellaDataBase, Nomedatabase, formatiDb, nDB) = True Then


            ElseIf Not NomeDatabaseIniziale = "" Then
            End If
        End If

        'ripulisco il nome
        UltimoDatabase = Dir(nDB, FileAttribute.Normal)

        ' The name comparison ignores case, so "stipendi.mdb" on disk matches "Stipendi.mdb".
        If nDB = "" Or Not (UCase(UltimoDatabase) = UCase(Nomedatabase)) Then
            MsgRisposta = MsgBox("Posizione archivio " & Nomedatabase & " sconosciuta", MsgBoxStyle.Critical, "Attenzione")
            Return False
        Else
            StringaDatabaseIniziale = nDB
            Return True

        End If
    End Function

    ''' <summary>
    ''' Shows an open-file dialog and accepts the pick only if its path ends with the expected name;
    ''' on success it fills Database with the full path and CartellaDatabase with the folder.
    ''' </summary>
    Public Function TrovaArchivi(ByRef CartellaDatabase As String, ByRef Archivio As String, ByVal TipoArchivio As String, ByRef Database As String) As Boolean
        Dim Opf As OpenFileDialog
        Dim iNizIO As Short
        Dim NomeArcchivio As String
        Dim Archivio2 As String

        Archivio2 = Archivio
        If Archivio = "" Then
            ' With no name given, the dialog asks for "Stipendi.mdb" and any file must end with
            ' that name.
            Archivio2 = "Stipendi.mdb"
        Else
            Archivio2 = Archivio
        End If
        'carcaol nella cartella dell'applicazione
        If CartellaDatabase = "" Then CartellaDatabase = (Application.StartupPath)

        Opf = New OpenFileDialog
        Try

            With Opf
                .Title = "Fornire la posizione del file " & Archivio2
                .Filter = TipoArchivio
                .InitialDirectory = CartellaDatabase
                .FileName = Archivio2
                .Multiselect = False
                .ShowReadOnly = True
                ' Takes the text after the last dot in the filter: "(*.mdb)|*.mdb" gives "mdb".
                .DefaultExt = Mid(TipoArchivio, InStrRev(TipoArchivio, ".") + 1)

                ' Cancelling the dialog returns False with no ByRef argument changed.
                If .ShowDialog() <> DialogResult.OK Then Return False


                '---------- per annullamento
                If .FileName = "" Then Return False

                ' Case-insensitive suffix test: "C:\Dati\stipendi.mdb" ends with "STIPENDI.MDB"
                ' and is accepted.
                If Right(UCase(.FileName), Len(Archivio2)) = UCase(Archivio2) Then
                    Database = .FileName
                    NomeArcchivio = .SafeFileName
                    ' Position of the last separator; in "C:\Dati\x.mdb" it is 8, so the folder is
                    ' the first 7 characters.
                    iNizIO = InStrRev(Database, IO.Path.DirectorySeparatorChar)
                    ' The folder is everything before the last separator, returned in upper case.
                    CartellaDatabase = Left(UCase(.FileName), iNizIO - 1)
                    ' The name is filled in only when the caller passed none.
                    If Archivio = "" Then Archivio = .SafeFileName

                Else
                    Return False

                End If

            End With


            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ricerca Archivi")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Picks the template from the type, ignoring case; an unknown type leaves StringaConnessione
    ''' as the caller passed it.
    ''' </summary>
    Public Sub ImpostaStringaPerConnessione(ByVal TipoArchivio As String, ByVal Archivio As String, ByRef StringaConnessione As String, ByVal MiaPassword As String)
        'in ritorno mi mette legenerlità della srtinga di connessione rispetto al tipo di archivio 

        Dim Archivio2 As String
        Archivio2 = Archivio

        Select Case UCase(TipoArchivio)
            Case "MDB"

                ' The password is placed between single quotes in the Jet database password
                ' setting.
                StringaConnessione = ("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + Archivio2 + "; Jet OLEDB:Database Password= '" + MiaPassword + "';Persist Security Info=False;")

            Case "DBF"

                StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & Archivio2 & ";Extended Properties=dBASE IV;User ID=Admin;Password=;"
            Case "XLS" 'Excel 97 (Escel 4.0 ) e Versioni superiori

                StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Archivio2 & ";Extended Properties= Excel 5.0;"


        End Select
    End Sub

    ''' <summary>
    ''' Builds a Jet SQL prefix such as "[Excel 8.0;Database=path]." to which a table name is
    ''' appended; an unknown type leaves StringaConnessione unchanged.
    ''' </summary>
    Public Sub StringaConnessioneBackup(ByVal TipoArchivio As String, ByVal Archivio As String, ByRef StringaConnessione As String, ByVal MiaPassword As String)
        Dim Archivio2 As String
        Archivio2 = Archivio

        Select Case UCase(TipoArchivio)
            Case "XLS_8"
                StringaConnessione = ("[Excel 8.0;Database=" + Archivio2 + "].")
            Case "DBF"
                StringaConnessione = ("[dBase IV;Database=" + Archivio2 + "].")
            Case "PARAD"
                StringaConnessione = ("[Paradox 4.X;database=" + Archivio2 + "].")
        End Select
    End Sub

    Friend Function TrovaSchemaTabella(ByVal Connessione As String, ByVal NomeTabella As String, ByRef SchemaTabella As DataTable) As Boolean
        ' crea un datatable destinato a contenere lo schema della tabella di cui
        ' viene fornito il nome.
        Dim MyConnessione As New OleDbConnection(Connessione)
        Dim STR_Command As String
        Dim Mycommand As OleDbCommand
        Dim Myreader As OleDbDataReader

        ' Doubling ']' keeps the name inside the brackets: "Dati]X" becomes "[Dati]]X]".
        STR_Command = "Select * From [" & Replace(NomeTabella, "]", "]]") & "]"
        Try
            MyConnessione.Open()
            Mycommand = New OleDbCommand(STR_Command, MyConnessione)
            Myreader = Mycommand.ExecuteReader
            ' GetSchemaTable returns one row per column, with that column's name in the ColumnName
            ' field, which the compare functions below filter on.
            SchemaTabella = Myreader.GetSchemaTable
            Myreader.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore  Schema Tabella")
            Return False
        Finally
            ' The connection is closed on both the success and error paths; errors show a message
            ' and return False.
            MyConnessione.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Expects TabellaEsterna to be a schema table from TrovaSchemaTabella; returns False if any
    ''' column of TabellaInterna has no matching ColumnName row.
    ''' </summary>
    Friend Function ConfrontaSchemaTabella(ByVal TabellaInterna As DataTable, ByVal TabellaEsterna As DataTable) As Boolean
        Dim CMyCol As DataColumn
        Dim MyDataRow() As DataRow
        Dim StrNomeCampo As String
        Dim MyBool As Boolean = True
        Try
            ' cerco ogni colonna della tabella interna nella tabella esterna
            For Each CMyCol In TabellaInterna.Columns
                StrNomeCampo = (CMyCol.ColumnName)
                ' The loop carries on after a miss, so every column is checked, but one miss is
                ' enough to give False.
                MyDataRow = TabellaEsterna.Select("ColumnName = '" & StrNomeCampo & "'")
                ' se non la trova copromette l'intera importazione
                If (MyDataRow.Length = 0) Then MyBool = False
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Return False
        End Try

        Return MyBool

    End Function

    ''' <summary>
    ''' Same check as ConfrontaSchemaTabella, but against four fixed column names instead of another
    ''' table's columns.
    ''' </summary>
    Friend Function AnalizzaSchemaAnagrafe(ByVal TabellaEsterna As DataTable) As Boolean
        Dim MyDataRow() As DataRow
        Dim StrNomeCampo As String
        Dim MyBool As Boolean = True
        Dim colonne() As String = {"AnnoPensione", "MesePensione", "AnnoStipendio", "MeseStipendio"}
        Try
            'Cerco ogni colonna della tabella interna nella tabella esterna
            For contacol As Integer = 0 To colonne.Count - 1
                StrNomeCampo = colonne(contacol)
                MyDataRow = TabellaEsterna.Select("ColumnName = '" & colonne(contacol) & "'")
                'Se non la trova compromette l'intero processo di importazione
                If (MyDataRow.Length = 0) Then
                    MyBool = False
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Return False
        End Try
        Return MyBool

    End Function

    ''' <summary>
    ''' Searches the table's own Columns, not schema rows, so it needs a data table rather than a
    ''' schema table; returns True at the first name match and False if there is none.
    ''' </summary>
    Friend Function VericaPresenzaColonna(ByVal NomeColonna As String, ByVal TabellaEsterna As DataTable) As Boolean
        Dim CMyCol As DataColumn
        Dim MyBool As Boolean = False

        Try
            For Each CMyCol In TabellaEsterna.Columns

                If CMyCol.ColumnName = NomeColonna Then
                    Return True
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Return False
        End Try
        Return MyBool

    End Function


End Module
