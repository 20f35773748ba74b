' Stand-in for Jet's Excel ISAM (SELECT * INTO [Excel 8.0;Database=...].[T] and the
' Extended Properties=Excel 5.0 reader): a real .xls workbook, one sheet a table, through NPOI.
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class OleDbExcel

        ' Writes the rows of r as sheet "foglio" of the workbook, creating the file or adding to it.
        Friend Shared Function Esporta(ByVal r As IDataReader, ByVal file As String, ByVal foglio As String) As Integer
            Dim wb As HSSFWorkbook = If(IO.File.Exists(file), Apri(file), New HSSFWorkbook)
            Dim sh As ISheet = wb.CreateSheet(foglio)
            Dim stileData As ICellStyle = wb.CreateCellStyle()
            stileData.DataFormat = HSSFDataFormat.GetBuiltinFormat("m/d/yy")
            Dim riga As IRow = sh.CreateRow(0)
            For c As Integer = 0 To r.FieldCount - 1
                riga.CreateCell(c).SetCellValue(r.GetName(c))
            Next
            Dim n As Integer = 0
            While r.Read()
                n += 1
                riga = sh.CreateRow(n)
                For c As Integer = 0 To r.FieldCount - 1
                    Dim v As Object = r.GetValue(c)
                    If TypeOf v Is String Then
                        riga.CreateCell(c).SetCellValue(CStr(v))
                    ElseIf TypeOf v Is Boolean Then
                        riga.CreateCell(c).SetCellValue(CBool(v))
                    ElseIf TypeOf v Is Date Then
                        riga.CreateCell(c).SetCellValue(CDate(v))
                        riga.GetCell(c).CellStyle = stileData
                    ElseIf Not IsDBNull(v) Then
                        riga.CreateCell(c).SetCellValue(CDbl(v))
                    End If
                Next
            End While
            Using s As New IO.FileStream(file, IO.FileMode.Create)
                wb.Write(s)
            End Using
            Return n
        End Function

        ' GetSchema("Tables"): one row per sheet, named "Sheet$".
        Friend Shared Function Fogli(ByVal file As String) As DataTable
            Dim t As New DataTable("Tables")
            t.Columns.Add("TABLE_CATALOG")
            t.Columns.Add("TABLE_SCHEMA")
            t.Columns.Add("TABLE_NAME")
            t.Columns.Add("TABLE_TYPE")
            Dim wb As HSSFWorkbook = Apri(file)
            ' Only worksheets are listed in this stub, unlike Jet, which also returns the
            ' workbook's named ranges as tables.
            For i As Integer = 0 To wb.NumberOfSheets - 1
                t.Rows.Add(Nothing, Nothing, wb.GetSheetName(i) & "$", "TABLE")
            Next
            Return t
        End Function

        ' Select * From [Sheet$]: first row the column names; a column whose cells are all numbers,
        ' dates or booleans gets that type, any other column is text.
        Friend Shared Function Leggi(ByVal file As String, ByVal foglio As String) As DataTable
            Dim sh As ISheet = Apri(file).GetSheet(foglio)
            Dim t As New DataTable(foglio)
            Dim testa As IRow = sh.GetRow(0)
            For c As Integer = 0 To testa.LastCellNum - 1
                Dim tipo As Type = Nothing
                ' Every data row is scanned and a column whose cells mix types becomes text in
                ' this stub, unlike Jet, which by default guesses each column's type from the
                ' first eight rows by majority and reads the cells that disagree as null.
                For i As Integer = 1 To sh.LastRowNum
                    Dim cella As ICell = If(sh.GetRow(i) Is Nothing, Nothing, sh.GetRow(i).GetCell(c))
                    If cella Is Nothing OrElse cella.CellType = CellType.Blank Then Continue For
                    Dim tc As Type = GetType(String)
                    If cella.CellType = CellType.Boolean Then tc = GetType(Boolean)
                    If cella.CellType = CellType.Numeric Then tc = If(DateUtil.IsCellDateFormatted(cella), GetType(Date), GetType(Double))
                    If tipo Is Nothing Then tipo = tc Else If tipo IsNot tc Then tipo = GetType(String)
                Next
                t.Columns.Add(testa.GetCell(c).ToString, If(tipo, GetType(String)))
            Next
            For i As Integer = 1 To sh.LastRowNum
                If sh.GetRow(i) Is Nothing Then Continue For
                Dim dr As DataRow = t.NewRow()
                For c As Integer = 0 To t.Columns.Count - 1
                    Dim cella As ICell = sh.GetRow(i).GetCell(c)
                    If cella Is Nothing OrElse cella.CellType = CellType.Blank Then Continue For
                    Select Case t.Columns(c).DataType
                        Case GetType(Boolean) : dr(c) = cella.BooleanCellValue
                        Case GetType(Date) : dr(c) = cella.DateCellValue
                        Case GetType(Double) : dr(c) = cella.NumericCellValue
                        Case Else : dr(c) = cella.ToString
                    End Select
                Next
                t.Rows.Add(dr)
            Next
            Return t
        End Function

        Private Shared Function Apri(ByVal file As String) As HSSFWorkbook
            Using s As New IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.Read)
                Return New HSSFWorkbook(s)
            End Using
        End Function

    End Class

End Namespace
