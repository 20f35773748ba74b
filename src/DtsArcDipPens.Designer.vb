Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsArcDipPens"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Private tableAnagrafe As AnagrafeDataTable
    
    Private tableCompensiAggiuntivi As CompensiAggiuntiviDataTable
    
    Private tableCompensiMensiliTotali As CompensiMensiliTotaliDataTable
    
    Private tableDatiPeriodiPensione As DatiPeriodiPensioneDataTable
    
    Private tableServiziPreruolo As ServiziPreruoloDataTable
    
    Private tableTabMansione As TabMansioneDataTable
    
    Private tableServiziRuolo As ServiziRuoloDataTable
    
    Private tableDatiMesi As DatiMesiDataTable
    
    Private tableTipoPreruolo As TipoPreruoloDataTable
    
    Private tableBakAnagrafe_Vecchio As BakAnagrafe_VecchioDataTable
    
    Private tableAnagrafe_Residenza As Anagrafe_ResidenzaDataTable
    
    Private relationAnagrafeCompensiAggiuntivi As Global.System.Data.DataRelation
    
    Private relationAnagrafeCompensiMensiliTotali As Global.System.Data.DataRelation
    
    Private relationAnagrafeDatiPeriodiPensione As Global.System.Data.DataRelation
    
    Private relationAnagrafeServiziPreruolo As Global.System.Data.DataRelation
    
    Private relationAnagrafeServiziRuolo As Global.System.Data.DataRelation
    
    Private relationFK_Anagrafe_Anagrafe_Residenza As Global.System.Data.DataRelation
    
    Private relationTabMansione_Anagrafe As Global.System.Data.DataRelation
    
    Private relationTipoPreruolo_ServiziPreruolo As Global.System.Data.DataRelation
    
    Private relationTabMansione_ServiziRuolo As Global.System.Data.DataRelation
    
    Private relationTabMansione_ServiziPreruolo As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Anagrafe")) Is Nothing) Then
                MyBase.Tables.Add(New AnagrafeDataTable(ds.Tables("Anagrafe")))
            End If
            If (Not (ds.Tables("CompensiAggiuntivi")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiAggiuntiviDataTable(ds.Tables("CompensiAggiuntivi")))
            End If
            If (Not (ds.Tables("CompensiMensiliTotali")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiMensiliTotaliDataTable(ds.Tables("CompensiMensiliTotali")))
            End If
            If (Not (ds.Tables("DatiPeriodiPensione")) Is Nothing) Then
                MyBase.Tables.Add(New DatiPeriodiPensioneDataTable(ds.Tables("DatiPeriodiPensione")))
            End If
            If (Not (ds.Tables("ServiziPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New ServiziPreruoloDataTable(ds.Tables("ServiziPreruolo")))
            End If
            If (Not (ds.Tables("TabMansione")) Is Nothing) Then
                MyBase.Tables.Add(New TabMansioneDataTable(ds.Tables("TabMansione")))
            End If
            If (Not (ds.Tables("ServiziRuolo")) Is Nothing) Then
                MyBase.Tables.Add(New ServiziRuoloDataTable(ds.Tables("ServiziRuolo")))
            End If
            If (Not (ds.Tables("DatiMesi")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMesiDataTable(ds.Tables("DatiMesi")))
            End If
            If (Not (ds.Tables("TipoPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New TipoPreruoloDataTable(ds.Tables("TipoPreruolo")))
            End If
            If (Not (ds.Tables("BakAnagrafe_Vecchio")) Is Nothing) Then
                MyBase.Tables.Add(New BakAnagrafe_VecchioDataTable(ds.Tables("BakAnagrafe_Vecchio")))
            End If
            If (Not (ds.Tables("Anagrafe_Residenza")) Is Nothing) Then
                MyBase.Tables.Add(New Anagrafe_ResidenzaDataTable(ds.Tables("Anagrafe_Residenza")))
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
    Public ReadOnly Property Anagrafe() As AnagrafeDataTable
        Get
            Return Me.tableAnagrafe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompensiAggiuntivi() As CompensiAggiuntiviDataTable
        Get
            Return Me.tableCompensiAggiuntivi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompensiMensiliTotali() As CompensiMensiliTotaliDataTable
        Get
            Return Me.tableCompensiMensiliTotali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiPeriodiPensione() As DatiPeriodiPensioneDataTable
        Get
            Return Me.tableDatiPeriodiPensione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServiziPreruolo() As ServiziPreruoloDataTable
        Get
            Return Me.tableServiziPreruolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabMansione() As TabMansioneDataTable
        Get
            Return Me.tableTabMansione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServiziRuolo() As ServiziRuoloDataTable
        Get
            Return Me.tableServiziRuolo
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
    Public ReadOnly Property TipoPreruolo() As TipoPreruoloDataTable
        Get
            Return Me.tableTipoPreruolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BakAnagrafe_Vecchio() As BakAnagrafe_VecchioDataTable
        Get
            Return Me.tableBakAnagrafe_Vecchio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anagrafe_Residenza() As Anagrafe_ResidenzaDataTable
        Get
            Return Me.tableAnagrafe_Residenza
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
        Dim cln As DtsArcDipPens = CType(MyBase.Clone,DtsArcDipPens)
        cln.InitVars
        cln.InitExpressions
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
            If (Not (ds.Tables("Anagrafe")) Is Nothing) Then
                MyBase.Tables.Add(New AnagrafeDataTable(ds.Tables("Anagrafe")))
            End If
            If (Not (ds.Tables("CompensiAggiuntivi")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiAggiuntiviDataTable(ds.Tables("CompensiAggiuntivi")))
            End If
            If (Not (ds.Tables("CompensiMensiliTotali")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiMensiliTotaliDataTable(ds.Tables("CompensiMensiliTotali")))
            End If
            If (Not (ds.Tables("DatiPeriodiPensione")) Is Nothing) Then
                MyBase.Tables.Add(New DatiPeriodiPensioneDataTable(ds.Tables("DatiPeriodiPensione")))
            End If
            If (Not (ds.Tables("ServiziPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New ServiziPreruoloDataTable(ds.Tables("ServiziPreruolo")))
            End If
            If (Not (ds.Tables("TabMansione")) Is Nothing) Then
                MyBase.Tables.Add(New TabMansioneDataTable(ds.Tables("TabMansione")))
            End If
            If (Not (ds.Tables("ServiziRuolo")) Is Nothing) Then
                MyBase.Tables.Add(New ServiziRuoloDataTable(ds.Tables("ServiziRuolo")))
            End If
            If (Not (ds.Tables("DatiMesi")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMesiDataTable(ds.Tables("DatiMesi")))
            End If
            If (Not (ds.Tables("TipoPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New TipoPreruoloDataTable(ds.Tables("TipoPreruolo")))
            End If
            If (Not (ds.Tables("BakAnagrafe_Vecchio")) Is Nothing) Then
                MyBase.Tables.Add(New BakAnagrafe_VecchioDataTable(ds.Tables("BakAnagrafe_Vecchio")))
            End If
            If (Not (ds.Tables("Anagrafe_Residenza")) Is Nothing) Then
                MyBase.Tables.Add(New Anagrafe_ResidenzaDataTable(ds.Tables("Anagrafe_Residenza")))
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
        Me.tableAnagrafe = CType(MyBase.Tables("Anagrafe"),AnagrafeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafe) Is Nothing) Then
                Me.tableAnagrafe.InitVars
            End If
        End If
        Me.tableCompensiAggiuntivi = CType(MyBase.Tables("CompensiAggiuntivi"),CompensiAggiuntiviDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompensiAggiuntivi) Is Nothing) Then
                Me.tableCompensiAggiuntivi.InitVars
            End If
        End If
        Me.tableCompensiMensiliTotali = CType(MyBase.Tables("CompensiMensiliTotali"),CompensiMensiliTotaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompensiMensiliTotali) Is Nothing) Then
                Me.tableCompensiMensiliTotali.InitVars
            End If
        End If
        Me.tableDatiPeriodiPensione = CType(MyBase.Tables("DatiPeriodiPensione"),DatiPeriodiPensioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiPeriodiPensione) Is Nothing) Then
                Me.tableDatiPeriodiPensione.InitVars
            End If
        End If
        Me.tableServiziPreruolo = CType(MyBase.Tables("ServiziPreruolo"),ServiziPreruoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServiziPreruolo) Is Nothing) Then
                Me.tableServiziPreruolo.InitVars
            End If
        End If
        Me.tableTabMansione = CType(MyBase.Tables("TabMansione"),TabMansioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabMansione) Is Nothing) Then
                Me.tableTabMansione.InitVars
            End If
        End If
        Me.tableServiziRuolo = CType(MyBase.Tables("ServiziRuolo"),ServiziRuoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServiziRuolo) Is Nothing) Then
                Me.tableServiziRuolo.InitVars
            End If
        End If
        Me.tableDatiMesi = CType(MyBase.Tables("DatiMesi"),DatiMesiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiMesi) Is Nothing) Then
                Me.tableDatiMesi.InitVars
            End If
        End If
        Me.tableTipoPreruolo = CType(MyBase.Tables("TipoPreruolo"),TipoPreruoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoPreruolo) Is Nothing) Then
                Me.tableTipoPreruolo.InitVars
            End If
        End If
        Me.tableBakAnagrafe_Vecchio = CType(MyBase.Tables("BakAnagrafe_Vecchio"),BakAnagrafe_VecchioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBakAnagrafe_Vecchio) Is Nothing) Then
                Me.tableBakAnagrafe_Vecchio.InitVars
            End If
        End If
        Me.tableAnagrafe_Residenza = CType(MyBase.Tables("Anagrafe_Residenza"),Anagrafe_ResidenzaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafe_Residenza) Is Nothing) Then
                Me.tableAnagrafe_Residenza.InitVars
            End If
        End If
        Me.relationAnagrafeCompensiAggiuntivi = Me.Relations("AnagrafeCompensiAggiuntivi")
        Me.relationAnagrafeCompensiMensiliTotali = Me.Relations("AnagrafeCompensiMensiliTotali")
        Me.relationAnagrafeDatiPeriodiPensione = Me.Relations("AnagrafeDatiPeriodiPensione")
        Me.relationAnagrafeServiziPreruolo = Me.Relations("AnagrafeServiziPreruolo")
        Me.relationAnagrafeServiziRuolo = Me.Relations("AnagrafeServiziRuolo")
        Me.relationFK_Anagrafe_Anagrafe_Residenza = Me.Relations("FK_Anagrafe_Anagrafe_Residenza")
        Me.relationTabMansione_Anagrafe = Me.Relations("TabMansione_Anagrafe")
        Me.relationTipoPreruolo_ServiziPreruolo = Me.Relations("TipoPreruolo_ServiziPreruolo")
        Me.relationTabMansione_ServiziRuolo = Me.Relations("TabMansione_ServiziRuolo")
        Me.relationTabMansione_ServiziPreruolo = Me.Relations("TabMansione_ServiziPreruolo")
    End Sub
    
End Class
