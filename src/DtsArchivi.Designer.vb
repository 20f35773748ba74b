'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsArchivi"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Private tablePercentualePensioneContributivo As PercentualePensioneContributivoDataTable
    
    Private tableRequisitiPensioneAnticipata As RequisitiPensioneAnticipataDataTable
    
    Private tableSettaggio As SettaggioDataTable
    
    Private tableDatiMesi As DatiMesiDataTable
    
    Private tablePercentualePensioneRetributivo As PercentualePensioneRetributivoDataTable
    
    Private tableRequisitiPensioneVecchiaia As RequisitiPensioneVecchiaiaDataTable
    
    Private tableImportoMassimoPensionabileQuotaA As ImportoMassimoPensionabileQuotaADataTable
    
    Private tableImportoMassimoPensionabileQuotaB As ImportoMassimoPensionabileQuotaBDataTable
    
    Private tableImportoMassimoPensionabileContributivo As ImportoMassimoPensionabileContributivoDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PercentualePensioneContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New PercentualePensioneContributivoDataTable(ds.Tables("PercentualePensioneContributivo")))
            End If
            If (Not (ds.Tables("RequisitiPensioneAnticipata")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiPensioneAnticipataDataTable(ds.Tables("RequisitiPensioneAnticipata")))
            End If
            If (Not (ds.Tables("Settaggio")) Is Nothing) Then
                MyBase.Tables.Add(New SettaggioDataTable(ds.Tables("Settaggio")))
            End If
            If (Not (ds.Tables("DatiMesi")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMesiDataTable(ds.Tables("DatiMesi")))
            End If
            If (Not (ds.Tables("PercentualePensioneRetributivo")) Is Nothing) Then
                MyBase.Tables.Add(New PercentualePensioneRetributivoDataTable(ds.Tables("PercentualePensioneRetributivo")))
            End If
            If (Not (ds.Tables("RequisitiPensioneVecchiaia")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiPensioneVecchiaiaDataTable(ds.Tables("RequisitiPensioneVecchiaia")))
            End If
            If (Not (ds.Tables("ImportoMassimoPensionabileQuotaA")) Is Nothing) Then
                MyBase.Tables.Add(New ImportoMassimoPensionabileQuotaADataTable(ds.Tables("ImportoMassimoPensionabileQuotaA")))
            End If
            If (Not (ds.Tables("ImportoMassimoPensionabileQuotaB")) Is Nothing) Then
                MyBase.Tables.Add(New ImportoMassimoPensionabileQuotaBDataTable(ds.Tables("ImportoMassimoPensionabileQuotaB")))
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PercentualePensioneContributivo() As PercentualePensioneContributivoDataTable
        Get
            Return Me.tablePercentualePensioneContributivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RequisitiPensioneAnticipata() As RequisitiPensioneAnticipataDataTable
        Get
            Return Me.tableRequisitiPensioneAnticipata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Settaggio() As SettaggioDataTable
        Get
            Return Me.tableSettaggio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiMesi() As DatiMesiDataTable
        Get
            Return Me.tableDatiMesi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PercentualePensioneRetributivo() As PercentualePensioneRetributivoDataTable
        Get
            Return Me.tablePercentualePensioneRetributivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RequisitiPensioneVecchiaia() As RequisitiPensioneVecchiaiaDataTable
        Get
            Return Me.tableRequisitiPensioneVecchiaia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportoMassimoPensionabileQuotaA() As ImportoMassimoPensionabileQuotaADataTable
        Get
            Return Me.tableImportoMassimoPensionabileQuotaA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportoMassimoPensionabileQuotaB() As ImportoMassimoPensionabileQuotaBDataTable
        Get
            Return Me.tableImportoMassimoPensionabileQuotaB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportoMassimoPensionabileContributivo() As ImportoMassimoPensionabileContributivoDataTable
        Get
            Return Me.tableImportoMassimoPensionabileContributivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DtsArchivi = CType(MyBase.Clone,DtsArchivi)
        cln.InitVars
        cln.InitExpressions()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PercentualePensioneContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New PercentualePensioneContributivoDataTable(ds.Tables("PercentualePensioneContributivo")))
            End If
            If (Not (ds.Tables("RequisitiPensioneAnticipata")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiPensioneAnticipataDataTable(ds.Tables("RequisitiPensioneAnticipata")))
            End If
            If (Not (ds.Tables("Settaggio")) Is Nothing) Then
                MyBase.Tables.Add(New SettaggioDataTable(ds.Tables("Settaggio")))
            End If
            If (Not (ds.Tables("DatiMesi")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMesiDataTable(ds.Tables("DatiMesi")))
            End If
            If (Not (ds.Tables("PercentualePensioneRetributivo")) Is Nothing) Then
                MyBase.Tables.Add(New PercentualePensioneRetributivoDataTable(ds.Tables("PercentualePensioneRetributivo")))
            End If
            If (Not (ds.Tables("RequisitiPensioneVecchiaia")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiPensioneVecchiaiaDataTable(ds.Tables("RequisitiPensioneVecchiaia")))
            End If
            If (Not (ds.Tables("ImportoMassimoPensionabileQuotaA")) Is Nothing) Then
                MyBase.Tables.Add(New ImportoMassimoPensionabileQuotaADataTable(ds.Tables("ImportoMassimoPensionabileQuotaA")))
            End If
            If (Not (ds.Tables("ImportoMassimoPensionabileQuotaB")) Is Nothing) Then
                MyBase.Tables.Add(New ImportoMassimoPensionabileQuotaBDataTable(ds.Tables("ImportoMassimoPensionabileQuotaB")))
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePercentualePensioneContributivo = CType(MyBase.Tables("PercentualePensioneContributivo"),PercentualePensioneContributivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePercentualePensioneContributivo) Is Nothing) Then
                Me.tablePercentualePensioneContributivo.InitVars
            End If
        End If
        Me.tableRequisitiPensioneAnticipata = CType(MyBase.Tables("RequisitiPensioneAnticipata"),RequisitiPensioneAnticipataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRequisitiPensioneAnticipata) Is Nothing) Then
                Me.tableRequisitiPensioneAnticipata.InitVars
            End If
        End If
        Me.tableSettaggio = CType(MyBase.Tables("Settaggio"),SettaggioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettaggio) Is Nothing) Then
                Me.tableSettaggio.InitVars
            End If
        End If
        Me.tableDatiMesi = CType(MyBase.Tables("DatiMesi"),DatiMesiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiMesi) Is Nothing) Then
                Me.tableDatiMesi.InitVars
            End If
        End If
        Me.tablePercentualePensioneRetributivo = CType(MyBase.Tables("PercentualePensioneRetributivo"),PercentualePensioneRetributivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePercentualePensioneRetributivo) Is Nothing) Then
                Me.tablePercentualePensioneRetributivo.InitVars
            End If
        End If
        Me.tableRequisitiPensioneVecchiaia = CType(MyBase.Tables("RequisitiPensioneVecchiaia"),RequisitiPensioneVecchiaiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRequisitiPensioneVecchiaia) Is Nothing) Then
                Me.tableRequisitiPensioneVecchiaia.InitVars
            End If
        End If
        Me.tableImportoMassimoPensionabileQuotaA = CType(MyBase.Tables("ImportoMassimoPensionabileQuotaA"),ImportoMassimoPensionabileQuotaADataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportoMassimoPensionabileQuotaA) Is Nothing) Then
                Me.tableImportoMassimoPensionabileQuotaA.InitVars
            End If
        End If
        Me.tableImportoMassimoPensionabileQuotaB = CType(MyBase.Tables("ImportoMassimoPensionabileQuotaB"),ImportoMassimoPensionabileQuotaBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportoMassimoPensionabileQuotaB) Is Nothing) Then
                Me.tableImportoMassimoPensionabileQuotaB.InitVars
            End If
        End If
        Me.tableImportoMassimoPensionabileContributivo = CType(MyBase.Tables("ImportoMassimoPensionabileContributivo"),ImportoMassimoPensionabileContributivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportoMassimoPensionabileContributivo) Is Nothing) Then
                Me.tableImportoMassimoPensionabileContributivo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsArchivi"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsArchivi.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePercentualePensioneContributivo = New PercentualePensioneContributivoDataTable()
        MyBase.Tables.Add(Me.tablePercentualePensioneContributivo)
        Me.tableRequisitiPensioneAnticipata = New RequisitiPensioneAnticipataDataTable(false)
        MyBase.Tables.Add(Me.tableRequisitiPensioneAnticipata)
        Me.tableSettaggio = New SettaggioDataTable()
        MyBase.Tables.Add(Me.tableSettaggio)
        Me.tableDatiMesi = New DatiMesiDataTable()
        MyBase.Tables.Add(Me.tableDatiMesi)
        Me.tablePercentualePensioneRetributivo = New PercentualePensioneRetributivoDataTable()
        MyBase.Tables.Add(Me.tablePercentualePensioneRetributivo)
        Me.tableRequisitiPensioneVecchiaia = New RequisitiPensioneVecchiaiaDataTable(false)
        MyBase.Tables.Add(Me.tableRequisitiPensioneVecchiaia)
        Me.tableImportoMassimoPensionabileQuotaA = New ImportoMassimoPensionabileQuotaADataTable(false)
        MyBase.Tables.Add(Me.tableImportoMassimoPensionabileQuotaA)
        Me.tableImportoMassimoPensionabileQuotaB = New ImportoMassimoPensionabileQuotaBDataTable(false)
        MyBase.Tables.Add(Me.tableImportoMassimoPensionabileQuotaB)
        Me.tableImportoMassimoPensionabileContributivo = New ImportoMassimoPensionabileContributivoDataTable()
        MyBase.Tables.Add(Me.tableImportoMassimoPensionabileContributivo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePercentualePensioneContributivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRequisitiPensioneAnticipata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSettaggio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiMesi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePercentualePensioneRetributivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRequisitiPensioneVecchiaia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImportoMassimoPensionabileQuotaA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImportoMassimoPensionabileQuotaB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImportoMassimoPensionabileContributivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsArchivi = New DtsArchivi()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.RequisitiPensioneAnticipata.MesiUomoTotaleColumn.Expression = "AnniUomo*12+MesiUomo"
        Me.RequisitiPensioneAnticipata.MesiUomoDa2011Column.Expression = "MesiUomototale-(Anno-2011)*12"
        Me.RequisitiPensioneAnticipata.MesiDonnaTotaleColumn.Expression = "AnniDonna*12+MesiDonna"
        Me.RequisitiPensioneAnticipata.MesiDonnaDa2011Column.Expression = "MesiDonnatotale-(Anno-2011)*12"
        Me.RequisitiPensioneAnticipata.MesiUomoDa2011_AColumn.Expression = "MesiUomototale_A-(Anno-2011)*12"
        Me.RequisitiPensioneAnticipata.MesiDonnaDa2011_AColumn.Expression = "MesiDonnatotale_A-(Anno-2011)*12"
        Me.RequisitiPensioneVecchiaia.MesiUomoTotaleColumn.Expression = "AnniUomo*12+MesiUomo"
        Me.RequisitiPensioneVecchiaia.MesiUomoDa2011Column.Expression = "MesiUomoTotale-(Anno-2011)*12"
        Me.RequisitiPensioneVecchiaia.MesiDonnaTotalePriColumn.Expression = "AnniDonnaPri*12+MesiDonnaPri"
        Me.RequisitiPensioneVecchiaia.MesiDonnaDa2011PriColumn.Expression = "MesiDonnaTotalePri-(Anno-2011)*12"
        Me.RequisitiPensioneVecchiaia.MesiDonnaTotaleAutColumn.Expression = "AnniDonnaAut*12+MesiDonnaAut"
        Me.RequisitiPensioneVecchiaia.MesiDonnaDa2011AutColumn.Expression = "MesiDonnaTotaleAut-(Anno-2011)*12"
        Me.RequisitiPensioneVecchiaia.MesiDonnaTotalePubColumn.Expression = "AnniDonnaPub*12+MesiDonnaPub"
        Me.RequisitiPensioneVecchiaia.MesiDonnaDa2011PubColumn.Expression = "MesiDonnaTotalePub-(Anno-2011)*12"
        Me.ImportoMassimoPensionabileQuotaA.Ulteriore33Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileQuotaA.Ulteriore66Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileQuotaA.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66"
        Me.ImportoMassimoPensionabileQuotaB.Ulteriore33Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileQuotaB.Ulteriore66Column.Expression = "ImportoBase*0.33"
        Me.ImportoMassimoPensionabileQuotaB.Ulteriore90Column.Expression = "ImportoBase*0.24"
        Me.ImportoMassimoPensionabileQuotaB.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66+Ulteriore90"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PercentualePensioneContributivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of PercentualePensioneContributivoRow)
        
        Private columnDataInizio As Global.System.Data.DataColumn
        
        Private columnEta As Global.System.Data.DataColumn
        
        Private column0 As Global.System.Data.DataColumn
        
        Private column1 As Global.System.Data.DataColumn
        
        Private column2 As Global.System.Data.DataColumn
        
        Private column3 As Global.System.Data.DataColumn
        
        Private column4 As Global.System.Data.DataColumn
        
        Private column5 As Global.System.Data.DataColumn
        
        Private column6 As Global.System.Data.DataColumn
        
        Private column7 As Global.System.Data.DataColumn
        
        Private column8 As Global.System.Data.DataColumn
        
        Private column9 As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PercentualePensioneContributivoRowChanging As PercentualePensioneContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PercentualePensioneContributivoRowChanged As PercentualePensioneContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PercentualePensioneContributivoRowDeleting As PercentualePensioneContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PercentualePensioneContributivoRowDeleted As PercentualePensioneContributivoRowChangeEventHandler
        
    End Class
    
End Class
