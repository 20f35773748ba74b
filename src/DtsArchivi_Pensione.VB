<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("DtsArchivi_Pensione"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class DtsArchivi_Pensione
    Inherits System.Data.DataSet
    
    Private tableImportoMassimoPensionabileRetributivo As ImportoMassimoPensionabileRetributivoDataTable
    
    Private tableImportoMassimoPensionabileContributivo As ImportoMassimoPensionabileContributivoDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
        Else
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("ImportoMassimoPensionabileRetributivo")) Is Nothing) Then
                    MyBase.Tables.Add(New ImportoMassimoPensionabileRetributivoDataTable(ds.Tables("ImportoMassimoPensionabileRetributivo")))
                End If
                If (Not (ds.Tables("ImportoMassimoPensionabileContributivo")) Is Nothing) Then
                    MyBase.Tables.Add(New ImportoMassimoPensionabileContributivoDataTable(ds.Tables("ImportoMassimoPensionabileContributivo")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                Me.InitExpressions
            End If
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ImportoMassimoPensionabileRetributivo() As ImportoMassimoPensionabileRetributivoDataTable
        Get
            Return Me.tableImportoMassimoPensionabileRetributivo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ImportoMassimoPensionabileContributivo() As ImportoMassimoPensionabileContributivoDataTable
        Get
            Return Me.tableImportoMassimoPensionabileContributivo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.BrowsableAttribute(true), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As DtsArchivi_Pensione = CType(MyBase.Clone,DtsArchivi_Pensione)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ImportoMassimoPensionabileRetributivo")) Is Nothing) Then
                MyBase.Tables.Add(New ImportoMassimoPensionabileRetributivoDataTable(ds.Tables("ImportoMassimoPensionabileRetributivo")))
            End If
            If (Not (ds.Tables("ImportoMassimoPensionabileContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New ImportoMassimoPensionabileContributivoDataTable(ds.Tables("ImportoMassimoPensionabileContributivo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableImportoMassimoPensionabileRetributivo = CType(MyBase.Tables("ImportoMassimoPensionabileRetributivo"),ImportoMassimoPensionabileRetributivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportoMassimoPensionabileRetributivo) Is Nothing) Then
                Me.tableImportoMassimoPensionabileRetributivo.InitVars
            End If
        End If
        Me.tableImportoMassimoPensionabileContributivo = CType(MyBase.Tables("ImportoMassimoPensionabileContributivo"),ImportoMassimoPensionabileContributivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportoMassimoPensionabileContributivo) Is Nothing) Then
                Me.tableImportoMassimoPensionabileContributivo.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "DtsArchivi_Pensione"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsArchivi_Pensione.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableImportoMassimoPensionabileRetributivo = New ImportoMassimoPensionabileRetributivoDataTable(false)
        MyBase.Tables.Add(Me.tableImportoMassimoPensionabileRetributivo)
        Me.tableImportoMassimoPensionabileContributivo = New ImportoMassimoPensionabileContributivoDataTable(false)
        MyBase.Tables.Add(Me.tableImportoMassimoPensionabileContributivo)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeImportoMassimoPensionabileRetributivo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeImportoMassimoPensionabileContributivo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsArchivi_Pensione = New DtsArchivi_Pensione()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitExpressions()
        Me.ImportoMassimoPensionabileRetributivo.Ulteriore33Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileRetributivo.Ulteriore66Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileRetributivo.Ulteriore24Column.Expression = "ImportoBase*0.24"
        Me.ImportoMassimoPensionabileRetributivo.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66+Ulteriore24"
        Me.ImportoMassimoPensionabileContributivo.Ulteriore33Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileContributivo.Ulteriore66Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileContributivo.Ulteriore24Column.Expression = "ImportoBase*0.24"
        Me.ImportoMassimoPensionabileContributivo.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66+Ulteriore24"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ImportoMassimoPensionabileRetributivoDataTable
        Inherits System.Data.TypedTableBase(Of ImportoMassimoPensionabileRetributivoRow)

        Private columnAnno As System.Data.DataColumn

        Private columnImportoBase As System.Data.DataColumn

        Private columnUlteriore33 As System.Data.DataColumn

        Private columnUlteriore66 As System.Data.DataColumn

        Private columnUlteriore24 As System.Data.DataColumn

        Private columnMassimo As System.Data.DataColumn

        Private columnPercentualeSuBase As System.Data.DataColumn

        Private columnPercentualesu33 As System.Data.DataColumn

        Private columnPercentualeSu66 As System.Data.DataColumn

        Private columnPercentualeSu90 As System.Data.DataColumn

        Private columnPercentualeSuMassimo As System.Data.DataColumn

        Private columnTipoValuta As System.Data.DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            Me.New(false)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "ImportoMassimoPensionabileRetributivo"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As System.Data.DataTable)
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ImportoBaseColumn() As System.Data.DataColumn
            Get
                Return Me.columnImportoBase
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore33Column() As System.Data.DataColumn
            Get
                Return Me.columnUlteriore33
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore66Column() As System.Data.DataColumn
            Get
                Return Me.columnUlteriore66
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore24Column() As System.Data.DataColumn
            Get
                Return Me.columnUlteriore24
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.columnMassimo
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSuBaseColumn() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuBase
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Percentualesu33Column() As System.Data.DataColumn
            Get
                Return Me.columnPercentualesu33
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu66Column() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu66
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu90Column() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu90
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSuMassimoColumn() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuMassimo
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TipoValutaColumn() As System.Data.DataColumn
            Get
                Return Me.columnTipoValuta
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportoMassimoPensionabileRetributivoRow
            Get
                Return CType(Me.Rows(index),ImportoMassimoPensionabileRetributivoRow)
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileRetributivoRowChanging As ImportoMassimoPensionabileRetributivoRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileRetributivoRowChanged As ImportoMassimoPensionabileRetributivoRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileRetributivoRowDeleting As ImportoMassimoPensionabileRetributivoRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileRetributivoRowDeleted As ImportoMassimoPensionabileRetributivoRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddImportoMassimoPensionabileRetributivoRow(ByVal row As ImportoMassimoPensionabileRetributivoRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddImportoMassimoPensionabileRetributivoRow(ByVal Anno As Integer, ByVal ImportoBase As Decimal, ByVal Ulteriore33 As Decimal, ByVal Ulteriore66 As String, ByVal Ulteriore24 As Decimal, ByVal Massimo As Decimal, ByVal PercentualeSuBase As Single, ByVal Percentualesu33 As Single, ByVal PercentualeSu66 As Single, ByVal PercentualeSu90 As String, ByVal PercentualeSuMassimo As String, ByVal TipoValuta As String) As ImportoMassimoPensionabileRetributivoRow
            Dim rowImportoMassimoPensionabileRetributivoRow As ImportoMassimoPensionabileRetributivoRow = CType(Me.NewRow,ImportoMassimoPensionabileRetributivoRow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Ulteriore33, Ulteriore66, Ulteriore24, Massimo, PercentualeSuBase, Percentualesu33, PercentualeSu66, PercentualeSu90, PercentualeSuMassimo, TipoValuta}
            rowImportoMassimoPensionabileRetributivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileRetributivoRow)
            Return rowImportoMassimoPensionabileRetributivoRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddImportoMassimoPensionabileRetributivoRow(ByVal Anno As Integer, ByVal ImportoBase As Decimal, ByVal PercentualeSuBase As Single, ByVal Percentualesu33 As Single, ByVal PercentualeSu66 As Single, ByVal PercentualeSu90 As String, ByVal PercentualeSuMassimo As String, ByVal TipoValuta As String) As ImportoMassimoPensionabileRetributivoRow
            Dim rowImportoMassimoPensionabileRetributivoRow As ImportoMassimoPensionabileRetributivoRow = CType(Me.NewRow,ImportoMassimoPensionabileRetributivoRow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Nothing, Nothing, Nothing, Nothing, PercentualeSuBase, Percentualesu33, PercentualeSu66, PercentualeSu90, PercentualeSuMassimo, TipoValuta}
            rowImportoMassimoPensionabileRetributivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileRetributivoRow)
            Return rowImportoMassimoPensionabileRetributivoRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As ImportoMassimoPensionabileRetributivoDataTable = CType(MyBase.Clone,ImportoMassimoPensionabileRetributivoDataTable)
            cln.InitVars
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New ImportoMassimoPensionabileRetributivoDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnImportoBase = MyBase.Columns("ImportoBase")
            Me.columnUlteriore33 = MyBase.Columns("Ulteriore33")
            Me.columnUlteriore66 = MyBase.Columns("Ulteriore66")
            Me.columnUlteriore24 = MyBase.Columns("Ulteriore24")
            Me.columnMassimo = MyBase.Columns("Massimo")
            Me.columnPercentualeSuBase = MyBase.Columns("PercentualeSuBase")
            Me.columnPercentualesu33 = MyBase.Columns("PercentualeSu33")
            Me.columnPercentualeSu66 = MyBase.Columns("PercentualeSu66")
            Me.columnPercentualeSu90 = MyBase.Columns("PercentualeSu90")
            Me.columnPercentualeSuMassimo = MyBase.Columns("PercentualeSuMassimo")
            Me.columnTipoValuta = MyBase.Columns("TipoValuta")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnAnno = New System.Data.DataColumn("Anno", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnImportoBase = New System.Data.DataColumn("ImportoBase", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoBase)
            Me.columnUlteriore33 = New System.Data.DataColumn("Ulteriore33", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore33)
            Me.columnUlteriore66 = New System.Data.DataColumn("Ulteriore66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore66)
            Me.columnUlteriore24 = New System.Data.DataColumn("Ulteriore24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore24)
            Me.columnMassimo = New System.Data.DataColumn("Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassimo)
            Me.columnPercentualeSuBase = New System.Data.DataColumn("PercentualeSuBase", GetType(System.Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuBase)
            Me.columnPercentualesu33 = New System.Data.DataColumn("PercentualeSu33", GetType(System.Single), Nothing, System.Data.MappingType.Element)
            Me.columnPercentualesu33.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Percentualesu33")
            Me.columnPercentualesu33.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Percentualesu33Column")
            Me.columnPercentualesu33.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPercentualesu33")
            Me.columnPercentualesu33.ExtendedProperties.Add("Generator_UserColumnName", "PercentualeSu33")
            MyBase.Columns.Add(Me.columnPercentualesu33)
            Me.columnPercentualeSu66 = New System.Data.DataColumn("PercentualeSu66", GetType(System.Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu66)
            Me.columnPercentualeSu90 = New System.Data.DataColumn("PercentualeSu90", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu90)
            Me.columnPercentualeSuMassimo = New System.Data.DataColumn("PercentualeSuMassimo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuMassimo)
            Me.columnTipoValuta = New System.Data.DataColumn("TipoValuta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoValuta)
            Me.columnImportoBase.Caption = "Fino A"
            Me.columnUlteriore33.ReadOnly = true
            Me.columnUlteriore33.Caption = "Ulteriore"
            Me.columnUlteriore66.ReadOnly = true
            Me.columnUlteriore66.Caption = "Ulteriore"
            Me.columnUlteriore24.ReadOnly = true
            Me.columnMassimo.ReadOnly = true
            Me.columnPercentualeSuBase.DefaultValue = CType(2,Single)
            Me.columnPercentualesu33.DefaultValue = CType(16,Single)
            Me.columnPercentualeSu66.DefaultValue = CType(135,Single)
            Me.columnPercentualeSu90.DefaultValue = CType("1.15",String)
            Me.columnPercentualeSuMassimo.DefaultValue = CType("0.9",String)
            Me.columnTipoValuta.DefaultValue = CType("Eu",String)
            Me.columnTipoValuta.MaxLength = 2
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewImportoMassimoPensionabileRetributivoRow() As ImportoMassimoPensionabileRetributivoRow
            Return CType(Me.NewRow,ImportoMassimoPensionabileRetributivoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ImportoMassimoPensionabileRetributivoRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ImportoMassimoPensionabileRetributivoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitExpressions()
            Me.Ulteriore33Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore66Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore24Column.Expression = "ImportoBase*0.24"
            Me.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66+Ulteriore24"
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ImportoMassimoPensionabileRetributivoRowChanged(Me, New ImportoMassimoPensionabileRetributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileRetributivoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImportoMassimoPensionabileRetributivoRowChanging(Me, New ImportoMassimoPensionabileRetributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileRetributivoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImportoMassimoPensionabileRetributivoRowDeleted(Me, New ImportoMassimoPensionabileRetributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileRetributivoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImportoMassimoPensionabileRetributivoRowDeleting(Me, New ImportoMassimoPensionabileRetributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileRetributivoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveImportoMassimoPensionabileRetributivoRow(ByVal row As ImportoMassimoPensionabileRetributivoRow)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArchivi_Pensione = New DtsArchivi_Pensione()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ImportoMassimoPensionabileRetributivoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ImportoMassimoPensionabileContributivoDataTable
        Inherits System.Data.TypedTableBase(Of ImportoMassimoPensionabileContributivoRow)
        
        Private columnAnno As System.Data.DataColumn
        
        Private columnImportoBase As System.Data.DataColumn
        
        Private columnUlteriore33 As System.Data.DataColumn
        
        Private columnUlteriore66 As System.Data.DataColumn
        
        Private columnUlteriore24 As System.Data.DataColumn
        
        Private columnMassimo As System.Data.DataColumn
        
        Private columnPercentualeSuBase As System.Data.DataColumn
        
        Private columnPercentualeSu33 As System.Data.DataColumn
        
        Private columnPercentualeSu66 As System.Data.DataColumn
        
        Private columnPercentualeSu90 As System.Data.DataColumn
        
        Private columnPercentualeSuMassimo As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "ImportoMassimoPensionabileContributivo"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ImportoBaseColumn() As System.Data.DataColumn
            Get
                Return Me.columnImportoBase
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore33Column() As System.Data.DataColumn
            Get
                Return Me.columnUlteriore33
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore66Column() As System.Data.DataColumn
            Get
                Return Me.columnUlteriore66
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore24Column() As System.Data.DataColumn
            Get
                Return Me.columnUlteriore24
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.columnMassimo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSuBaseColumn() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuBase
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu33Column() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu33
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu66Column() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu66
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu90Column() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu90
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSuMassimoColumn() As System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuMassimo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportoMassimoPensionabileContributivoRow
            Get
                Return CType(Me.Rows(index),ImportoMassimoPensionabileContributivoRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileContributivoRowChanging As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileContributivoRowChanged As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileContributivoRowDeleting As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileContributivoRowDeleted As ImportoMassimoPensionabileContributivoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddImportoMassimoPensionabileContributivoRow(ByVal row As ImportoMassimoPensionabileContributivoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddImportoMassimoPensionabileContributivoRow(ByVal Anno As Integer, ByVal ImportoBase As Decimal, ByVal Ulteriore33 As Decimal, ByVal Ulteriore66 As String, ByVal Ulteriore24 As Decimal, ByVal Massimo As Decimal, ByVal PercentualeSuBase As Single, ByVal PercentualeSu33 As Single, ByVal PercentualeSu66 As Single, ByVal PercentualeSu90 As String, ByVal PercentualeSuMassimo As String) As ImportoMassimoPensionabileContributivoRow
            Dim rowImportoMassimoPensionabileContributivoRow As ImportoMassimoPensionabileContributivoRow = CType(Me.NewRow,ImportoMassimoPensionabileContributivoRow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Ulteriore33, Ulteriore66, Ulteriore24, Massimo, PercentualeSuBase, PercentualeSu33, PercentualeSu66, PercentualeSu90, PercentualeSuMassimo}
            rowImportoMassimoPensionabileContributivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileContributivoRow)
            Return rowImportoMassimoPensionabileContributivoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddImportoMassimoPensionabileContributivoRow(ByVal Anno As Integer, ByVal ImportoBase As Decimal, ByVal PercentualeSuBase As Single, ByVal PercentualeSu33 As Single, ByVal PercentualeSu66 As Single, ByVal PercentualeSu90 As String, ByVal PercentualeSuMassimo As String) As ImportoMassimoPensionabileContributivoRow
            Dim rowImportoMassimoPensionabileContributivoRow As ImportoMassimoPensionabileContributivoRow = CType(Me.NewRow,ImportoMassimoPensionabileContributivoRow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Nothing, Nothing, Nothing, Nothing, PercentualeSuBase, PercentualeSu33, PercentualeSu66, PercentualeSu90, PercentualeSuMassimo}
            rowImportoMassimoPensionabileContributivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileContributivoRow)
            Return rowImportoMassimoPensionabileContributivoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As ImportoMassimoPensionabileContributivoDataTable = CType(MyBase.Clone,ImportoMassimoPensionabileContributivoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New ImportoMassimoPensionabileContributivoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnImportoBase = MyBase.Columns("ImportoBase")
            Me.columnUlteriore33 = MyBase.Columns("Ulteriore33")
            Me.columnUlteriore66 = MyBase.Columns("Ulteriore66")
            Me.columnUlteriore24 = MyBase.Columns("Ulteriore24")
            Me.columnMassimo = MyBase.Columns("Massimo")
            Me.columnPercentualeSuBase = MyBase.Columns("PercentualeSuBase")
            Me.columnPercentualeSu33 = MyBase.Columns("PercentualeSu33")
            Me.columnPercentualeSu66 = MyBase.Columns("PercentualeSu66")
            Me.columnPercentualeSu90 = MyBase.Columns("PercentualeSu90")
            Me.columnPercentualeSuMassimo = MyBase.Columns("PercentualeSuMassimo")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnAnno = New System.Data.DataColumn("Anno", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnImportoBase = New System.Data.DataColumn("ImportoBase", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoBase)
            Me.columnUlteriore33 = New System.Data.DataColumn("Ulteriore33", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore33)
            Me.columnUlteriore66 = New System.Data.DataColumn("Ulteriore66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore66)
            Me.columnUlteriore24 = New System.Data.DataColumn("Ulteriore24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore24)
            Me.columnMassimo = New System.Data.DataColumn("Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassimo)
            Me.columnPercentualeSuBase = New System.Data.DataColumn("PercentualeSuBase", GetType(System.Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuBase)
            Me.columnPercentualeSu33 = New System.Data.DataColumn("PercentualeSu33", GetType(System.Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu33)
            Me.columnPercentualeSu66 = New System.Data.DataColumn("PercentualeSu66", GetType(System.Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu66)
            Me.columnPercentualeSu90 = New System.Data.DataColumn("PercentualeSu90", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu90)
            Me.columnPercentualeSuMassimo = New System.Data.DataColumn("PercentualeSuMassimo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuMassimo)
            Me.columnImportoBase.Caption = "Fino A"
            Me.columnUlteriore33.ReadOnly = true
            Me.columnUlteriore33.Caption = "Ulteriore"
            Me.columnUlteriore66.ReadOnly = true
            Me.columnUlteriore66.Caption = "Ulteriore"
            Me.columnUlteriore24.ReadOnly = true
            Me.columnMassimo.ReadOnly = true
            Me.columnPercentualeSuBase.DefaultValue = CType(2,Single)
            Me.columnPercentualeSu33.DefaultValue = CType(16,Single)
            Me.columnPercentualeSu66.DefaultValue = CType(135,Single)
            Me.columnPercentualeSu90.DefaultValue = CType("1.15",String)
            Me.columnPercentualeSuMassimo.DefaultValue = CType("0.9",String)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewImportoMassimoPensionabileContributivoRow() As ImportoMassimoPensionabileContributivoRow
            Return CType(Me.NewRow,ImportoMassimoPensionabileContributivoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ImportoMassimoPensionabileContributivoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ImportoMassimoPensionabileContributivoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitExpressions()
            Me.Ulteriore33Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore66Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore24Column.Expression = "ImportoBase*0.24"
            Me.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66+Ulteriore24"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ImportoMassimoPensionabileContributivoRowChanged(Me, New ImportoMassimoPensionabileContributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileContributivoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImportoMassimoPensionabileContributivoRowChanging(Me, New ImportoMassimoPensionabileContributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileContributivoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImportoMassimoPensionabileContributivoRowDeleted(Me, New ImportoMassimoPensionabileContributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileContributivoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImportoMassimoPensionabileContributivoRowDeleting(Me, New ImportoMassimoPensionabileContributivoRowChangeEvent(CType(e.Row,ImportoMassimoPensionabileContributivoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveImportoMassimoPensionabileContributivoRow(ByVal row As ImportoMassimoPensionabileContributivoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArchivi_Pensione = New DtsArchivi_Pensione()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ImportoMassimoPensionabileContributivoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ImportoMassimoPensionabileRetributivoRow
        Inherits System.Data.DataRow
        
        Private tableImportoMassimoPensionabileRetributivo As ImportoMassimoPensionabileRetributivoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportoMassimoPensionabileRetributivo = CType(Me.Table,ImportoMassimoPensionabileRetributivoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.AnnoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'ImportoMassimoPensionabileRetribut"& _ 
                            "ivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.AnnoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ImportoBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.ImportoBaseColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'ImportoBase' nella tabella 'ImportoMassimoPensionabileR"& _ 
                            "etributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.ImportoBaseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ulteriore33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore33Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Ulteriore33' nella tabella 'ImportoMassimoPensionabileR"& _ 
                            "etributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore33Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ulteriore66() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore66Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Ulteriore66' nella tabella 'ImportoMassimoPensionabileR"& _ 
                            "etributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore66Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ulteriore24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore24Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Ulteriore24' nella tabella 'ImportoMassimoPensionabileR"& _ 
                            "etributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore24Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Massimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.MassimoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Massimo' nella tabella 'ImportoMassimoPensionabileRetri"& _ 
                            "butivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.MassimoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSuBase() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuBaseColumn),Single)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuBase' nella tabella 'ImportoMassimoPension"& _ 
                            "abileRetributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuBaseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Percentualesu33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.Percentualesu33Column),Single)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu33' nella tabella 'ImportoMassimoPensionabi"& _ 
                            "leRetributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.Percentualesu33Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSu66() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu66Column),Single)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu66' nella tabella 'ImportoMassimoPensiona"& _ 
                            "bileRetributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu66Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSu90() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu90Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu90' nella tabella 'ImportoMassimoPensionabil"& _ 
                            "eRetributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu90Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSuMassimo() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuMassimoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuMassimo' nella tabella 'ImportoMassimoPensio"& _ 
                            "nabileRetributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuMassimoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TipoValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileRetributivo.TipoValutaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'TipoValuta' nella tabella 'ImportoMassimoPensionabileRe"& _ 
                            "tributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileRetributivo.TipoValutaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.AnnoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAnnoNull()
            Me(Me.tableImportoMassimoPensionabileRetributivo.AnnoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsImportoBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.ImportoBaseColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetImportoBaseNull()
            Me(Me.tableImportoMassimoPensionabileRetributivo.ImportoBaseColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUlteriore33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore33Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUlteriore33Null()
            Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore33Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUlteriore66Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore66Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUlteriore66Null()
            Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore66Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUlteriore24Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore24Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUlteriore24Null()
            Me(Me.tableImportoMassimoPensionabileRetributivo.Ulteriore24Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMassimoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.MassimoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMassimoNull()
            Me(Me.tableImportoMassimoPensionabileRetributivo.MassimoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSuBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuBaseColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSuBaseNull()
            Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuBaseColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualesu33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.Percentualesu33Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualesu33Null()
            Me(Me.tableImportoMassimoPensionabileRetributivo.Percentualesu33Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSu66Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu66Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSu66Null()
            Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu66Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSu90Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu90Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSu90Null()
            Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSu90Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSuMassimoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuMassimoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSuMassimoNull()
            Me(Me.tableImportoMassimoPensionabileRetributivo.PercentualeSuMassimoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTipoValutaNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileRetributivo.TipoValutaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTipoValutaNull()
            Me(Me.tableImportoMassimoPensionabileRetributivo.TipoValutaColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ImportoMassimoPensionabileContributivoRow
        Inherits System.Data.DataRow
        
        Private tableImportoMassimoPensionabileContributivo As ImportoMassimoPensionabileContributivoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportoMassimoPensionabileContributivo = CType(Me.Table,ImportoMassimoPensionabileContributivoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.AnnoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'ImportoMassimoPensionabileContribut"& _ 
                            "ivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.AnnoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ImportoBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.ImportoBaseColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'ImportoBase' nella tabella 'ImportoMassimoPensionabileC"& _ 
                            "ontributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.ImportoBaseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ulteriore33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore33Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Ulteriore33' nella tabella 'ImportoMassimoPensionabileC"& _ 
                            "ontributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore33Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ulteriore66() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore66Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Ulteriore66' nella tabella 'ImportoMassimoPensionabileC"& _ 
                            "ontributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore66Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ulteriore24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore24Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Ulteriore24' nella tabella 'ImportoMassimoPensionabileC"& _ 
                            "ontributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore24Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Massimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.MassimoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'Massimo' nella tabella 'ImportoMassimoPensionabileContri"& _ 
                            "butivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.MassimoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSuBase() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuBaseColumn),Single)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuBase' nella tabella 'ImportoMassimoPension"& _ 
                            "abileContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuBaseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSu33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu33Column),Single)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu33' nella tabella 'ImportoMassimoPensionabi"& _ 
                            "leContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu33Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSu66() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu66Column),Single)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu66' nella tabella 'ImportoMassimoPensiona"& _ 
                            "bileContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu66Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSu90() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu90Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu90' nella tabella 'ImportoMassimoPensionabil"& _ 
                            "eContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu90Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PercentualeSuMassimo() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuMassimoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuMassimo' nella tabella 'ImportoMassimoPensio"& _ 
                            "nabileContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuMassimoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.AnnoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAnnoNull()
            Me(Me.tableImportoMassimoPensionabileContributivo.AnnoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsImportoBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.ImportoBaseColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetImportoBaseNull()
            Me(Me.tableImportoMassimoPensionabileContributivo.ImportoBaseColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUlteriore33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.Ulteriore33Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUlteriore33Null()
            Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore33Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUlteriore66Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.Ulteriore66Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUlteriore66Null()
            Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore66Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUlteriore24Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.Ulteriore24Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUlteriore24Null()
            Me(Me.tableImportoMassimoPensionabileContributivo.Ulteriore24Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMassimoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.MassimoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMassimoNull()
            Me(Me.tableImportoMassimoPensionabileContributivo.MassimoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSuBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuBaseColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSuBaseNull()
            Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuBaseColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSu33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu33Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSu33Null()
            Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu33Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSu66Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu66Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSu66Null()
            Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu66Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSu90Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu90Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSu90Null()
            Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSu90Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPercentualeSuMassimoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuMassimoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPercentualeSuMassimoNull()
            Me(Me.tableImportoMassimoPensionabileContributivo.PercentualeSuMassimoColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class ImportoMassimoPensionabileRetributivoRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As ImportoMassimoPensionabileRetributivoRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As ImportoMassimoPensionabileRetributivoRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As ImportoMassimoPensionabileRetributivoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class ImportoMassimoPensionabileContributivoRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As ImportoMassimoPensionabileContributivoRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As ImportoMassimoPensionabileContributivoRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As ImportoMassimoPensionabileContributivoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub ImportoMassimoPensionabileContributivoRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportoMassimoPensionabileContributivoRowChangeEvent)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub ImportoMassimoPensionabileRetributivoRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportoMassimoPensionabileRetributivoRowChangeEvent)
End Class
