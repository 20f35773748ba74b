Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RequisitiPensioneVecchiaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RequisitiPensioneVecchiaiaRow)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnAumento As Global.System.Data.DataColumn
        
        Private columnAnniUomo As Global.System.Data.DataColumn
        
        Private columnMesiUomo As Global.System.Data.DataColumn
        
        Private columnMesiUomoTotale As Global.System.Data.DataColumn
        
        Private columnMesiUomoDa2011 As Global.System.Data.DataColumn
        
        Private columnAnniDonnaPri As Global.System.Data.DataColumn
        
        Private columnMesiDonnaPri As Global.System.Data.DataColumn
        
        Private columnMesiDonnaTotalePri As Global.System.Data.DataColumn
        
        Private columnMesiDonnaDa2011Pri As Global.System.Data.DataColumn
        
        Private columnAnniDonnaAut As Global.System.Data.DataColumn
        
        Private columnMesiDonnaAut As Global.System.Data.DataColumn
        
        Private columnMesiDonnaTotaleAut As Global.System.Data.DataColumn
        
        Private columnMesiDonnaDa2011Aut As Global.System.Data.DataColumn
        
        Private columnAnniDonnaPub As Global.System.Data.DataColumn
        
        Private columnMesiDonnaPub As Global.System.Data.DataColumn
        
        Private columnMesiDonnaTotalePub As Global.System.Data.DataColumn
        
        Private columnMesiDonnaDa2011Pub As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(False)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "RequisitiPensioneVecchiaia"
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
        Public ReadOnly Property AumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniUomoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniUomo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUomoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUomo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUomoTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUomoTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUomoDa2011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUomoDa2011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniDonnaPriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniDonnaPri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaPriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaPri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaTotalePriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaTotalePri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaDa2011PriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaDa2011Pri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniDonnaAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniDonnaAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaTotaleAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaTotaleAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaDa2011AutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaDa2011Aut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniDonnaPubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniDonnaPub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaPubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaPub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaTotalePubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaTotalePub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaDa2011PubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaDa2011Pub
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RequisitiPensioneVecchiaiaRow
            Get
                Return CType(Me.Rows(index),RequisitiPensioneVecchiaiaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneVecchiaiaRowChanging As RequisitiPensioneVecchiaiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneVecchiaiaRowChanged As RequisitiPensioneVecchiaiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneVecchiaiaRowDeleting As RequisitiPensioneVecchiaiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneVecchiaiaRowDeleted As RequisitiPensioneVecchiaiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRequisitiPensioneVecchiaiaRow(ByVal row As RequisitiPensioneVecchiaiaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRequisitiPensioneVecchiaiaRow( _
                    ByVal Anno As Short,  _
                    ByVal Aumento As Short,  _
                    ByVal AnniUomo As Integer,  _
                    ByVal MesiUomo As Integer,  _
                    ByVal MesiUomoTotale As Integer,  _
                    ByVal MesiUomoDa2011 As Integer,  _
                    ByVal AnniDonnaPri As Integer,  _
                    ByVal MesiDonnaPri As Integer,  _
                    ByVal MesiDonnaTotalePri As Integer,  _
                    ByVal MesiDonnaDa2011Pri As Integer,  _
                    ByVal AnniDonnaAut As Integer,  _
                    ByVal MesiDonnaAut As Integer,  _
                    ByVal MesiDonnaTotaleAut As Integer,  _
                    ByVal MesiDonnaDa2011Aut As Integer,  _
                    ByVal AnniDonnaPub As Integer,  _
                    ByVal MesiDonnaPub As Integer,  _
                    ByVal MesiDonnaTotalePub As Integer,  _
                    ByVal MesiDonnaDa2011Pub As Integer) As RequisitiPensioneVecchiaiaRow
            Dim rowRequisitiPensioneVecchiaiaRow As RequisitiPensioneVecchiaiaRow = CType(Me.NewRow,RequisitiPensioneVecchiaiaRow)
            Dim columnValuesArray() As Object = New Object() {Anno, Aumento, AnniUomo, MesiUomo, MesiUomoTotale, MesiUomoDa2011, AnniDonnaPri, MesiDonnaPri, MesiDonnaTotalePri, MesiDonnaDa2011Pri, AnniDonnaAut, MesiDonnaAut, MesiDonnaTotaleAut, MesiDonnaDa2011Aut, AnniDonnaPub, MesiDonnaPub, MesiDonnaTotalePub, MesiDonnaDa2011Pub}
            rowRequisitiPensioneVecchiaiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRequisitiPensioneVecchiaiaRow)
            Return rowRequisitiPensioneVecchiaiaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRequisitiPensioneVecchiaiaRow( _
                    ByVal Anno As Short,  _
                    ByVal Aumento As Short,  _
                    ByVal AnniUomo As Integer,  _
                    ByVal MesiUomo As Integer,  _
                    ByVal AnniDonnaPri As Integer,  _
                    ByVal MesiDonnaPri As Integer,  _
                    ByVal AnniDonnaAut As Integer,  _
                    ByVal MesiDonnaAut As Integer,  _
                    ByVal AnniDonnaPub As Integer,  _
                    ByVal MesiDonnaPub As Integer) As RequisitiPensioneVecchiaiaRow
            Dim rowRequisitiPensioneVecchiaiaRow As RequisitiPensioneVecchiaiaRow = CType(Me.NewRow,RequisitiPensioneVecchiaiaRow)
            Dim columnValuesArray() As Object = New Object() {Anno, Aumento, AnniUomo, MesiUomo, Nothing, Nothing, AnniDonnaPri, MesiDonnaPri, Nothing, Nothing, AnniDonnaAut, MesiDonnaAut, Nothing, Nothing, AnniDonnaPub, MesiDonnaPub, Nothing, Nothing}
            rowRequisitiPensioneVecchiaiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRequisitiPensioneVecchiaiaRow)
            Return rowRequisitiPensioneVecchiaiaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RequisitiPensioneVecchiaiaDataTable = CType(MyBase.Clone,RequisitiPensioneVecchiaiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RequisitiPensioneVecchiaiaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnAnniUomo = MyBase.Columns("AnniUomo")
            Me.columnMesiUomo = MyBase.Columns("MesiUomo")
            Me.columnMesiUomoTotale = MyBase.Columns("MesiUomoTotale")
            Me.columnMesiUomoDa2011 = MyBase.Columns("MesiUomoDa2011")
            Me.columnAnniDonnaPri = MyBase.Columns("AnniDonnaPri")
            Me.columnMesiDonnaPri = MyBase.Columns("MesiDonnaPri")
            Me.columnMesiDonnaTotalePri = MyBase.Columns("MesiDonnaTotalePri")
            Me.columnMesiDonnaDa2011Pri = MyBase.Columns("MesiDonnaDa2011Pri")
            Me.columnAnniDonnaAut = MyBase.Columns("AnniDonnaAut")
            Me.columnMesiDonnaAut = MyBase.Columns("MesiDonnaAut")
            Me.columnMesiDonnaTotaleAut = MyBase.Columns("MesiDonnaTotaleAut")
            Me.columnMesiDonnaDa2011Aut = MyBase.Columns("MesiDonnaDa2011Aut")
            Me.columnAnniDonnaPub = MyBase.Columns("AnniDonnaPub")
            Me.columnMesiDonnaPub = MyBase.Columns("MesiDonnaPub")
            Me.columnMesiDonnaTotalePub = MyBase.Columns("MesiDonnaTotalePub")
            Me.columnMesiDonnaDa2011Pub = MyBase.Columns("MesiDonnaDa2011Pub")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnAnniUomo = New Global.System.Data.DataColumn("AnniUomo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniUomo)
            Me.columnMesiUomo = New Global.System.Data.DataColumn("MesiUomo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomo)
            Me.columnMesiUomoTotale = New Global.System.Data.DataColumn("MesiUomoTotale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomoTotale)
            Me.columnMesiUomoDa2011 = New Global.System.Data.DataColumn("MesiUomoDa2011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomoDa2011)
            Me.columnAnniDonnaPri = New Global.System.Data.DataColumn("AnniDonnaPri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDonnaPri)
            Me.columnMesiDonnaPri = New Global.System.Data.DataColumn("MesiDonnaPri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaPri)
            Me.columnMesiDonnaTotalePri = New Global.System.Data.DataColumn("MesiDonnaTotalePri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaTotalePri)
            Me.columnMesiDonnaDa2011Pri = New Global.System.Data.DataColumn("MesiDonnaDa2011Pri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaDa2011Pri)
            Me.columnAnniDonnaAut = New Global.System.Data.DataColumn("AnniDonnaAut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDonnaAut)
            Me.columnMesiDonnaAut = New Global.System.Data.DataColumn("MesiDonnaAut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaAut)
            Me.columnMesiDonnaTotaleAut = New Global.System.Data.DataColumn("MesiDonnaTotaleAut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaTotaleAut)
            Me.columnMesiDonnaDa2011Aut = New Global.System.Data.DataColumn("MesiDonnaDa2011Aut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaDa2011Aut)
            Me.columnAnniDonnaPub = New Global.System.Data.DataColumn("AnniDonnaPub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDonnaPub)
            Me.columnMesiDonnaPub = New Global.System.Data.DataColumn("MesiDonnaPub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaPub)
            Me.columnMesiDonnaTotalePub = New Global.System.Data.DataColumn("MesiDonnaTotalePub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaTotalePub)
            Me.columnMesiDonnaDa2011Pub = New Global.System.Data.DataColumn("MesiDonnaDa2011Pub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaDa2011Pub)
            Me.columnAnniUomo.DefaultValue = CType(0,Integer)
            Me.columnMesiUomo.DefaultValue = CType(0,Integer)
            Me.columnMesiUomoTotale.ReadOnly = true
            Me.columnMesiUomoDa2011.ReadOnly = true
            Me.columnAnniDonnaPri.Caption = "AnniDonna"
            Me.columnAnniDonnaPri.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaPri.Caption = "MesiDonna"
            Me.columnMesiDonnaPri.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaTotalePri.ReadOnly = true
            Me.columnMesiDonnaTotalePri.Caption = "MesiDonnaTotale"
            Me.columnMesiDonnaDa2011Pri.ReadOnly = true
            Me.columnMesiDonnaDa2011Pri.Caption = "MesiDonnaDa2011"
            Me.columnAnniDonnaAut.Caption = "AnniDonna"
            Me.columnAnniDonnaAut.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaAut.Caption = "MesiDonna"
            Me.columnMesiDonnaAut.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaTotaleAut.ReadOnly = true
            Me.columnMesiDonnaTotaleAut.Caption = "MesiDonnaTotale"
            Me.columnMesiDonnaDa2011Aut.ReadOnly = true
            Me.columnMesiDonnaDa2011Aut.Caption = "MesiDonnaDa2011"
            Me.columnAnniDonnaPub.Caption = "AnniDonna"
            Me.columnAnniDonnaPub.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaPub.Caption = "MesiDonna"
            Me.columnMesiDonnaPub.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaTotalePub.ReadOnly = true
            Me.columnMesiDonnaTotalePub.Caption = "MesiDonnaTotale"
            Me.columnMesiDonnaDa2011Pub.ReadOnly = true
            Me.columnMesiDonnaDa2011Pub.Caption = "MesiDonnaDa2011"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRequisitiPensioneVecchiaiaRow() As RequisitiPensioneVecchiaiaRow
            Return CType(Me.NewRow,RequisitiPensioneVecchiaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RequisitiPensioneVecchiaiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RequisitiPensioneVecchiaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.MesiUomoTotaleColumn.Expression = "AnniUomo*12+MesiUomo"
            Me.MesiUomoDa2011Column.Expression = "MesiUomoTotale-(Anno-2011)*12"
            Me.MesiDonnaTotalePriColumn.Expression = "AnniDonnaPri*12+MesiDonnaPri"
            Me.MesiDonnaDa2011PriColumn.Expression = "MesiDonnaTotalePri-(Anno-2011)*12"
            Me.MesiDonnaTotaleAutColumn.Expression = "AnniDonnaAut*12+MesiDonnaAut"
            Me.MesiDonnaDa2011AutColumn.Expression = "MesiDonnaTotaleAut-(Anno-2011)*12"
            Me.MesiDonnaTotalePubColumn.Expression = "AnniDonnaPub*12+MesiDonnaPub"
            Me.MesiDonnaDa2011PubColumn.Expression = "MesiDonnaTotalePub-(Anno-2011)*12"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RequisitiPensioneVecchiaiaRowChanged(Me, New RequisitiPensioneVecchiaiaRowChangeEvent(CType(e.Row,RequisitiPensioneVecchiaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RequisitiPensioneVecchiaiaRowChanging(Me, New RequisitiPensioneVecchiaiaRowChangeEvent(CType(e.Row,RequisitiPensioneVecchiaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RequisitiPensioneVecchiaiaRowDeleted(Me, New RequisitiPensioneVecchiaiaRowChangeEvent(CType(e.Row,RequisitiPensioneVecchiaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RequisitiPensioneVecchiaiaRowDeleting(Me, New RequisitiPensioneVecchiaiaRowChangeEvent(CType(e.Row,RequisitiPensioneVecchiaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRequisitiPensioneVecchiaiaRow(ByVal row As RequisitiPensioneVecchiaiaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
