Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImportoMassimoPensionabileQuotaBDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportoMassimoPensionabileQuotaBRow)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnImportoBase As Global.System.Data.DataColumn
        
        Private columnUlteriore33 As Global.System.Data.DataColumn
        
        Private columnUlteriore66 As Global.System.Data.DataColumn
        
        Private columnUlteriore90 As Global.System.Data.DataColumn
        
        Private columnMassimo As Global.System.Data.DataColumn
        
        Private columnPercentualeSuBase As Global.System.Data.DataColumn
        
        Private columnPercentualeSu33 As Global.System.Data.DataColumn
        
        Private columnPercentualeSu66 As Global.System.Data.DataColumn
        
        Private columnPercentualeSu90 As Global.System.Data.DataColumn
        
        Private columnPercentualeSuMassimo As Global.System.Data.DataColumn
        
        Private columnTipoValuta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "ImportoMassimoPensionabileQuotaB"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ulteriore33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlteriore33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ulteriore66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlteriore66
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ulteriore90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlteriore90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MassimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentualeSuBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentualeSu33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentualeSu66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu66
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentualeSu90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentualeSuMassimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuMassimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoValuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportoMassimoPensionabileQuotaBRow
            Get
                Return CType(Me.Rows(index),ImportoMassimoPensionabileQuotaBRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileQuotaBRowChanging As ImportoMassimoPensionabileQuotaBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileQuotaBRowChanged As ImportoMassimoPensionabileQuotaBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileQuotaBRowDeleting As ImportoMassimoPensionabileQuotaBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileQuotaBRowDeleted As ImportoMassimoPensionabileQuotaBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddImportoMassimoPensionabileQuotaBRow(ByVal row As ImportoMassimoPensionabileQuotaBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddImportoMassimoPensionabileQuotaBRow( _
                    ByVal Anno As Integer,  _
                    ByVal ImportoBase As Decimal,  _
                    ByVal Ulteriore33 As Decimal,  _
                    ByVal Ulteriore66 As Decimal,  _
                    ByVal Ulteriore90 As Decimal,  _
                    ByVal Massimo As Decimal,  _
                    ByVal PercentualeSuBase As Single,  _
                    ByVal PercentualeSu33 As Single,  _
                    ByVal PercentualeSu66 As Single,  _
                    ByVal PercentualeSu90 As Single,  _
                    ByVal PercentualeSuMassimo As Single,  _
                    ByVal TipoValuta As String) As ImportoMassimoPensionabileQuotaBRow
            Dim rowImportoMassimoPensionabileQuotaBRow As ImportoMassimoPensionabileQuotaBRow = CType(Me.NewRow,ImportoMassimoPensionabileQuotaBRow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Ulteriore33, Ulteriore66, Ulteriore90, Massimo, PercentualeSuBase, PercentualeSu33, PercentualeSu66, PercentualeSu90, PercentualeSuMassimo, TipoValuta}
            rowImportoMassimoPensionabileQuotaBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileQuotaBRow)
            Return rowImportoMassimoPensionabileQuotaBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddImportoMassimoPensionabileQuotaBRow( _
                    ByVal Anno As Integer,  _
                    ByVal ImportoBase As Decimal,  _
                    ByVal PercentualeSuBase As Single,  _
                    ByVal PercentualeSu33 As Single,  _
                    ByVal PercentualeSu66 As Single,  _
                    ByVal PercentualeSu90 As Single,  _
                    ByVal PercentualeSuMassimo As Single,  _
                    ByVal TipoValuta As String) As ImportoMassimoPensionabileQuotaBRow
            Dim rowImportoMassimoPensionabileQuotaBRow As ImportoMassimoPensionabileQuotaBRow = CType(Me.NewRow,ImportoMassimoPensionabileQuotaBRow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Nothing, Nothing, Nothing, Nothing, PercentualeSuBase, PercentualeSu33, PercentualeSu66, PercentualeSu90, PercentualeSuMassimo, TipoValuta}
            rowImportoMassimoPensionabileQuotaBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileQuotaBRow)
            Return rowImportoMassimoPensionabileQuotaBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImportoMassimoPensionabileQuotaBDataTable = CType(MyBase.Clone,ImportoMassimoPensionabileQuotaBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImportoMassimoPensionabileQuotaBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnImportoBase = MyBase.Columns("ImportoBase")
            Me.columnUlteriore33 = MyBase.Columns("Ulteriore33")
            Me.columnUlteriore66 = MyBase.Columns("Ulteriore66")
            Me.columnUlteriore90 = MyBase.Columns("Ulteriore90")
            Me.columnMassimo = MyBase.Columns("Massimo")
            Me.columnPercentualeSuBase = MyBase.Columns("PercentualeSuBase")
            Me.columnPercentualeSu33 = MyBase.Columns("PercentualeSu33")
            Me.columnPercentualeSu66 = MyBase.Columns("PercentualeSu66")
            Me.columnPercentualeSu90 = MyBase.Columns("PercentualeSu90")
            Me.columnPercentualeSuMassimo = MyBase.Columns("PercentualeSuMassimo")
            Me.columnTipoValuta = MyBase.Columns("TipoValuta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnImportoBase = New Global.System.Data.DataColumn("ImportoBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoBase)
            Me.columnUlteriore33 = New Global.System.Data.DataColumn("Ulteriore33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore33)
            Me.columnUlteriore66 = New Global.System.Data.DataColumn("Ulteriore66", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore66)
            Me.columnUlteriore90 = New Global.System.Data.DataColumn("Ulteriore90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore90)
            Me.columnMassimo = New Global.System.Data.DataColumn("Massimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassimo)
            Me.columnPercentualeSuBase = New Global.System.Data.DataColumn("PercentualeSuBase", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuBase)
            Me.columnPercentualeSu33 = New Global.System.Data.DataColumn("PercentualeSu33", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu33)
            Me.columnPercentualeSu66 = New Global.System.Data.DataColumn("PercentualeSu66", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu66)
            Me.columnPercentualeSu90 = New Global.System.Data.DataColumn("PercentualeSu90", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu90)
            Me.columnPercentualeSuMassimo = New Global.System.Data.DataColumn("PercentualeSuMassimo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuMassimo)
            Me.columnTipoValuta = New Global.System.Data.DataColumn("TipoValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoValuta)
            Me.columnImportoBase.Caption = "Fino A"
            Me.columnUlteriore33.ReadOnly = true
            Me.columnUlteriore33.Caption = "Ulteriore"
            Me.columnUlteriore66.ReadOnly = true
            Me.columnUlteriore66.Caption = "Ulteriore"
            Me.columnUlteriore90.ReadOnly = true
            Me.columnUlteriore90.Caption = "Ulteriore24"
            Me.columnMassimo.ReadOnly = true
            Me.columnPercentualeSuBase.DefaultValue = CType(2,Single)
            Me.columnPercentualeSu33.DefaultValue = CType(1.6,Single)
            Me.columnPercentualeSu66.DefaultValue = CType(1.35,Single)
            Me.columnPercentualeSu90.DefaultValue = CType(1.1,Single)
            Me.columnPercentualeSuMassimo.Caption = "Percentuale Su Massimo"
            Me.columnPercentualeSuMassimo.DefaultValue = CType(0.9,Single)
            Me.columnTipoValuta.DefaultValue = "Eu"
            Me.columnTipoValuta.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewImportoMassimoPensionabileQuotaBRow() As ImportoMassimoPensionabileQuotaBRow
            Return CType(Me.NewRow,ImportoMassimoPensionabileQuotaBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportoMassimoPensionabileQuotaBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportoMassimoPensionabileQuotaBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.Ulteriore33Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore66Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore90Column.Expression = "ImportoBase*0.24"
            Me.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66+Ulteriore90"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaBRowChangedEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaBRowChanged(Me, New ImportoMassimoPensionabileQuotaBRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileQuotaBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaBRowChangingEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaBRowChanging(Me, New ImportoMassimoPensionabileQuotaBRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileQuotaBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaBRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaBRowDeleted(Me, New ImportoMassimoPensionabileQuotaBRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileQuotaBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaBRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaBRowDeleting(Me, New ImportoMassimoPensionabileQuotaBRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileQuotaBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveImportoMassimoPensionabileQuotaBRow(ByVal row As ImportoMassimoPensionabileQuotaBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArchivi = New DtsArchivi()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ImportoMassimoPensionabileQuotaBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImportoMassimoPensionabileContributivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportoMassimoPensionabileContributivoRow)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnImportoBase As Global.System.Data.DataColumn
        
        Private columnTipoSettore As Global.System.Data.DataColumn
        
        Private columnTipoValuta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ImportoMassimoPensionabileContributivo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoSettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSettore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoValuta
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileContributivoRowChanging As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileContributivoRowChanged As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileContributivoRowDeleting As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ImportoMassimoPensionabileContributivoRowDeleted As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
    End Class
    
End Class
