Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsCalcoli"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Private tableDatiCalcolati As DatiCalcolatiDataTable
    
    Private tableDatiOreGiorno As DatiOreGiornoDataTable
    
    Private tablePrevisioni As PrevisioniDataTable
    
    Private tableDatiUtiliPensione As DatiUtiliPensioneDataTable
    
    Private tableRiepilogoImportiStipendi As RiepilogoImportiStipendiDataTable
    
    Private tableIstatRivalutato As IstatRivalutatoDataTable
    
    Private tableImportiStipendiMensili As ImportiStipendiMensiliDataTable
    
    Private tableStipendiMensiliTFR As StipendiMensiliTFRDataTable
    
    Private tableStipendioMese As StipendioMeseDataTable
    
    Private tableStipendioMeseCopia As StipendioMeseCopiaDataTable
    
    Private tableAnzianita_Percentuali As Anzianita_PercentualiDataTable
    
    Private tableDatoErrore As DatoErroreDataTable
    
    Private tableDate_Calcolate As Date_CalcolateDataTable
    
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
            If (Not (ds.Tables("DatiCalcolati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiDataTable(ds.Tables("DatiCalcolati")))
            End If
            If (Not (ds.Tables("DatiOreGiorno")) Is Nothing) Then
                MyBase.Tables.Add(New DatiOreGiornoDataTable(ds.Tables("DatiOreGiorno")))
            End If
            If (Not (ds.Tables("Previsioni")) Is Nothing) Then
                MyBase.Tables.Add(New PrevisioniDataTable(ds.Tables("Previsioni")))
            End If
            If (Not (ds.Tables("DatiUtiliPensione")) Is Nothing) Then
                MyBase.Tables.Add(New DatiUtiliPensioneDataTable(ds.Tables("DatiUtiliPensione")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("IstatRivalutato")) Is Nothing) Then
                MyBase.Tables.Add(New IstatRivalutatoDataTable(ds.Tables("IstatRivalutato")))
            End If
            If (Not (ds.Tables("ImportiStipendiMensili")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMensiliDataTable(ds.Tables("ImportiStipendiMensili")))
            End If
            If (Not (ds.Tables("StipendiMensiliTFR")) Is Nothing) Then
                MyBase.Tables.Add(New StipendiMensiliTFRDataTable(ds.Tables("StipendiMensiliTFR")))
            End If
            If (Not (ds.Tables("StipendioMese")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseDataTable(ds.Tables("StipendioMese")))
            End If
            If (Not (ds.Tables("StipendioMeseCopia")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseCopiaDataTable(ds.Tables("StipendioMeseCopia")))
            End If
            If (Not (ds.Tables("Anzianita_Percentuali")) Is Nothing) Then
                MyBase.Tables.Add(New Anzianita_PercentualiDataTable(ds.Tables("Anzianita_Percentuali")))
            End If
            If (Not (ds.Tables("DatoErrore")) Is Nothing) Then
                MyBase.Tables.Add(New DatoErroreDataTable(ds.Tables("DatoErrore")))
            End If
            If (Not (ds.Tables("Date_Calcolate")) Is Nothing) Then
                MyBase.Tables.Add(New Date_CalcolateDataTable(ds.Tables("Date_Calcolate")))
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
    Public ReadOnly Property DatiCalcolati() As DatiCalcolatiDataTable
        Get
            Return Me.tableDatiCalcolati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiOreGiorno() As DatiOreGiornoDataTable
        Get
            Return Me.tableDatiOreGiorno
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Previsioni() As PrevisioniDataTable
        Get
            Return Me.tablePrevisioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiUtiliPensione() As DatiUtiliPensioneDataTable
        Get
            Return Me.tableDatiUtiliPensione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiepilogoImportiStipendi() As RiepilogoImportiStipendiDataTable
        Get
            Return Me.tableRiepilogoImportiStipendi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IstatRivalutato() As IstatRivalutatoDataTable
        Get
            Return Me.tableIstatRivalutato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportiStipendiMensili() As ImportiStipendiMensiliDataTable
        Get
            Return Me.tableImportiStipendiMensili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StipendiMensiliTFR() As StipendiMensiliTFRDataTable
        Get
            Return Me.tableStipendiMensiliTFR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StipendioMese() As StipendioMeseDataTable
        Get
            Return Me.tableStipendioMese
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StipendioMeseCopia() As StipendioMeseCopiaDataTable
        Get
            Return Me.tableStipendioMeseCopia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anzianita_Percentuali() As Anzianita_PercentualiDataTable
        Get
            Return Me.tableAnzianita_Percentuali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatoErrore() As DatoErroreDataTable
        Get
            Return Me.tableDatoErrore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Date_Calcolate() As Date_CalcolateDataTable
        Get
            Return Me.tableDate_Calcolate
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
        Dim cln As DtsCalcoli = CType(MyBase.Clone,DtsCalcoli)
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
            If (Not (ds.Tables("DatiCalcolati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiDataTable(ds.Tables("DatiCalcolati")))
            End If
            If (Not (ds.Tables("DatiOreGiorno")) Is Nothing) Then
                MyBase.Tables.Add(New DatiOreGiornoDataTable(ds.Tables("DatiOreGiorno")))
            End If
            If (Not (ds.Tables("Previsioni")) Is Nothing) Then
                MyBase.Tables.Add(New PrevisioniDataTable(ds.Tables("Previsioni")))
            End If
            If (Not (ds.Tables("DatiUtiliPensione")) Is Nothing) Then
                MyBase.Tables.Add(New DatiUtiliPensioneDataTable(ds.Tables("DatiUtiliPensione")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("IstatRivalutato")) Is Nothing) Then
                MyBase.Tables.Add(New IstatRivalutatoDataTable(ds.Tables("IstatRivalutato")))
            End If
            If (Not (ds.Tables("ImportiStipendiMensili")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMensiliDataTable(ds.Tables("ImportiStipendiMensili")))
            End If
            If (Not (ds.Tables("StipendiMensiliTFR")) Is Nothing) Then
                MyBase.Tables.Add(New StipendiMensiliTFRDataTable(ds.Tables("StipendiMensiliTFR")))
            End If
            If (Not (ds.Tables("StipendioMese")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseDataTable(ds.Tables("StipendioMese")))
            End If
            If (Not (ds.Tables("StipendioMeseCopia")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseCopiaDataTable(ds.Tables("StipendioMeseCopia")))
            End If
            If (Not (ds.Tables("Anzianita_Percentuali")) Is Nothing) Then
                MyBase.Tables.Add(New Anzianita_PercentualiDataTable(ds.Tables("Anzianita_Percentuali")))
            End If
            If (Not (ds.Tables("DatoErrore")) Is Nothing) Then
                MyBase.Tables.Add(New DatoErroreDataTable(ds.Tables("DatoErrore")))
            End If
            If (Not (ds.Tables("Date_Calcolate")) Is Nothing) Then
                MyBase.Tables.Add(New Date_CalcolateDataTable(ds.Tables("Date_Calcolate")))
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
        Me.tableDatiCalcolati = CType(MyBase.Tables("DatiCalcolati"),DatiCalcolatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiCalcolati) Is Nothing) Then
                Me.tableDatiCalcolati.InitVars
            End If
        End If
        Me.tableDatiOreGiorno = CType(MyBase.Tables("DatiOreGiorno"),DatiOreGiornoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiOreGiorno) Is Nothing) Then
                Me.tableDatiOreGiorno.InitVars
            End If
        End If
        Me.tablePrevisioni = CType(MyBase.Tables("Previsioni"),PrevisioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrevisioni) Is Nothing) Then
                Me.tablePrevisioni.InitVars
            End If
        End If
        Me.tableDatiUtiliPensione = CType(MyBase.Tables("DatiUtiliPensione"),DatiUtiliPensioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiUtiliPensione) Is Nothing) Then
                Me.tableDatiUtiliPensione.InitVars
            End If
        End If
        Me.tableRiepilogoImportiStipendi = CType(MyBase.Tables("RiepilogoImportiStipendi"),RiepilogoImportiStipendiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiepilogoImportiStipendi) Is Nothing) Then
                Me.tableRiepilogoImportiStipendi.InitVars
            End If
        End If
        Me.tableIstatRivalutato = CType(MyBase.Tables("IstatRivalutato"),IstatRivalutatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIstatRivalutato) Is Nothing) Then
                Me.tableIstatRivalutato.InitVars
            End If
        End If
        Me.tableImportiStipendiMensili = CType(MyBase.Tables("ImportiStipendiMensili"),ImportiStipendiMensiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportiStipendiMensili) Is Nothing) Then
                Me.tableImportiStipendiMensili.InitVars
            End If
        End If
        Me.tableStipendiMensiliTFR = CType(MyBase.Tables("StipendiMensiliTFR"),StipendiMensiliTFRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendiMensiliTFR) Is Nothing) Then
                Me.tableStipendiMensiliTFR.InitVars
            End If
        End If
        Me.tableStipendioMese = CType(MyBase.Tables("StipendioMese"),StipendioMeseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioMese) Is Nothing) Then
                Me.tableStipendioMese.InitVars
            End If
        End If
        Me.tableStipendioMeseCopia = CType(MyBase.Tables("StipendioMeseCopia"),StipendioMeseCopiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioMeseCopia) Is Nothing) Then
                Me.tableStipendioMeseCopia.InitVars
            End If
        End If
        Me.tableAnzianita_Percentuali = CType(MyBase.Tables("Anzianita_Percentuali"),Anzianita_PercentualiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnzianita_Percentuali) Is Nothing) Then
                Me.tableAnzianita_Percentuali.InitVars
            End If
        End If
        Me.tableDatoErrore = CType(MyBase.Tables("DatoErrore"),DatoErroreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatoErrore) Is Nothing) Then
                Me.tableDatoErrore.InitVars
            End If
        End If
        Me.tableDate_Calcolate = CType(MyBase.Tables("Date_Calcolate"),Date_CalcolateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDate_Calcolate) Is Nothing) Then
                Me.tableDate_Calcolate.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsCalcoli"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsCalcoli.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatiCalcolati = New DatiCalcolatiDataTable(false)
        MyBase.Tables.Add(Me.tableDatiCalcolati)
        Me.tableDatiOreGiorno = New DatiOreGiornoDataTable(false)
        MyBase.Tables.Add(Me.tableDatiOreGiorno)
        Me.tablePrevisioni = New PrevisioniDataTable()
        MyBase.Tables.Add(Me.tablePrevisioni)
        Me.tableDatiUtiliPensione = New DatiUtiliPensioneDataTable()
        MyBase.Tables.Add(Me.tableDatiUtiliPensione)
        Me.tableRiepilogoImportiStipendi = New RiepilogoImportiStipendiDataTable(false)
        MyBase.Tables.Add(Me.tableRiepilogoImportiStipendi)
        Me.tableIstatRivalutato = New IstatRivalutatoDataTable()
        MyBase.Tables.Add(Me.tableIstatRivalutato)
        Me.tableImportiStipendiMensili = New ImportiStipendiMensiliDataTable(false)
        MyBase.Tables.Add(Me.tableImportiStipendiMensili)
        Me.tableStipendiMensiliTFR = New StipendiMensiliTFRDataTable()
        MyBase.Tables.Add(Me.tableStipendiMensiliTFR)
        Me.tableStipendioMese = New StipendioMeseDataTable()
        MyBase.Tables.Add(Me.tableStipendioMese)
        Me.tableStipendioMeseCopia = New StipendioMeseCopiaDataTable()
        MyBase.Tables.Add(Me.tableStipendioMeseCopia)
        Me.tableAnzianita_Percentuali = New Anzianita_PercentualiDataTable()
        MyBase.Tables.Add(Me.tableAnzianita_Percentuali)
        Me.tableDatoErrore = New DatoErroreDataTable()
        MyBase.Tables.Add(Me.tableDatoErrore)
        Me.tableDate_Calcolate = New Date_CalcolateDataTable()
        MyBase.Tables.Add(Me.tableDate_Calcolate)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiCalcolati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiOreGiorno() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrevisioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiUtiliPensione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRiepilogoImportiStipendi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIstatRivalutato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImportiStipendiMensili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStipendiMensiliTFR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStipendioMese() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStipendioMeseCopia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnzianita_Percentuali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatoErrore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDate_Calcolate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
