Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RequisitiPensioneAnticipataDataTable
        Inherits Global.System.Data.TypedTableBase(Of RequisitiPensioneAnticipataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaDa2011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaDa2011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Anno_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno_A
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
        Public ReadOnly Property AnniUomo_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniUomo_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUomo_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUomo_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUomoTotale_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUomoTotale_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUomoDa2011_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUomoDa2011_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniDonna_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniDonna_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonna_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonna_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaTotale_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaTotale_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiDonnaDa2011_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiDonnaDa2011_A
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RequisitiPensioneAnticipataRow
            Get
                Return CType(Me.Rows(index),RequisitiPensioneAnticipataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneAnticipataRowChanging As RequisitiPensioneAnticipataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneAnticipataRowChanged As RequisitiPensioneAnticipataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneAnticipataRowDeleting As RequisitiPensioneAnticipataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RequisitiPensioneAnticipataRowDeleted As RequisitiPensioneAnticipataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRequisitiPensioneAnticipataRow(ByVal row As RequisitiPensioneAnticipataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRequisitiPensioneAnticipataRow( _
                    ByVal Anno As Short,  _
                    ByVal AnniUomo As Integer,  _
                    ByVal MesiUomo As Integer,  _
                    ByVal MesiUomoTotale As Integer,  _
                    ByVal MesiUomoDa2011 As Integer,  _
                    ByVal AnniDonna As Integer,  _
                    ByVal MesiDonna As Integer,  _
                    ByVal MesiDonnaTotale As Integer,  _
                    ByVal MesiDonnaDa2011 As Integer,  _
                    ByVal Anno_A As Integer,  _
                    ByVal Aumento As Integer,  _
                    ByVal AnniUomo_A As Integer,  _
                    ByVal MesiUomo_A As Integer,  _
                    ByVal MesiUomoTotale_A As Integer,  _
                    ByVal MesiUomoDa2011_A As Integer,  _
                    ByVal AnniDonna_A As Integer,  _
                    ByVal MesiDonna_A As Integer,  _
                    ByVal MesiDonnaTotale_A As Integer,  _
                    ByVal MesiDonnaDa2011_A As Integer) As RequisitiPensioneAnticipataRow
            Dim rowRequisitiPensioneAnticipataRow As RequisitiPensioneAnticipataRow = CType(Me.NewRow,RequisitiPensioneAnticipataRow)
            Dim columnValuesArray() As Object = New Object() {Anno, AnniUomo, MesiUomo, MesiUomoTotale, MesiUomoDa2011, AnniDonna, MesiDonna, MesiDonnaTotale, MesiDonnaDa2011, Anno_A, Aumento, AnniUomo_A, MesiUomo_A, MesiUomoTotale_A, MesiUomoDa2011_A, AnniDonna_A, MesiDonna_A, MesiDonnaTotale_A, MesiDonnaDa2011_A}
            rowRequisitiPensioneAnticipataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRequisitiPensioneAnticipataRow)
            Return rowRequisitiPensioneAnticipataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRequisitiPensioneAnticipataRow( _
                    ByVal Anno As Short,  _
                    ByVal AnniUomo As Integer,  _
                    ByVal MesiUomo As Integer,  _
                    ByVal AnniDonna As Integer,  _
                    ByVal MesiDonna As Integer,  _
                    ByVal Anno_A As Integer,  _
                    ByVal Aumento As Integer,  _
                    ByVal AnniUomo_A As Integer,  _
                    ByVal MesiUomo_A As Integer,  _
                    ByVal MesiUomoTotale_A As Integer,  _
                    ByVal AnniDonna_A As Integer,  _
                    ByVal MesiDonna_A As Integer,  _
                    ByVal MesiDonnaTotale_A As Integer) As RequisitiPensioneAnticipataRow
            Dim rowRequisitiPensioneAnticipataRow As RequisitiPensioneAnticipataRow = CType(Me.NewRow,RequisitiPensioneAnticipataRow)
            Dim columnValuesArray() As Object = New Object() {Anno, AnniUomo, MesiUomo, Nothing, Nothing, AnniDonna, MesiDonna, Nothing, Nothing, Anno_A, Aumento, AnniUomo_A, MesiUomo_A, MesiUomoTotale_A, Nothing, AnniDonna_A, MesiDonna_A, MesiDonnaTotale_A, Nothing}
            rowRequisitiPensioneAnticipataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRequisitiPensioneAnticipataRow)
            Return rowRequisitiPensioneAnticipataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RequisitiPensioneAnticipataDataTable = CType(MyBase.Clone,RequisitiPensioneAnticipataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RequisitiPensioneAnticipataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnAnniUomo = MyBase.Columns("AnniUomo")
            Me.columnMesiUomo = MyBase.Columns("MesiUomo")
            Me.columnMesiUomoTotale = MyBase.Columns("MesiUomoTotale")
            Me.columnMesiUomoDa2011 = MyBase.Columns("MesiUomoDa2011")
            Me.columnAnniDonna = MyBase.Columns("AnniDonna")
            Me.columnMesiDonna = MyBase.Columns("MesiDonna")
            Me.columnMesiDonnaTotale = MyBase.Columns("MesiDonnaTotale")
            Me.columnMesiDonnaDa2011 = MyBase.Columns("MesiDonnaDa2011")
            Me.columnAnno_A = MyBase.Columns("Anno_A")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnAnniUomo_A = MyBase.Columns("AnniUomo_A")
            Me.columnMesiUomo_A = MyBase.Columns("MesiUomo_A")
            Me.columnMesiUomoTotale_A = MyBase.Columns("MesiUomoTotale_A")
            Me.columnMesiUomoDa2011_A = MyBase.Columns("MesiUomoDa2011_A")
            Me.columnAnniDonna_A = MyBase.Columns("AnniDonna_A")
            Me.columnMesiDonna_A = MyBase.Columns("MesiDonna_A")
            Me.columnMesiDonnaTotale_A = MyBase.Columns("MesiDonnaTotale_A")
            Me.columnMesiDonnaDa2011_A = MyBase.Columns("MesiDonnaDa2011_A")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnAnniUomo = New Global.System.Data.DataColumn("AnniUomo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniUomo)
            Me.columnMesiUomo = New Global.System.Data.DataColumn("MesiUomo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomo)
            Me.columnMesiUomoTotale = New Global.System.Data.DataColumn("MesiUomoTotale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomoTotale)
            Me.columnMesiUomoDa2011 = New Global.System.Data.DataColumn("MesiUomoDa2011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomoDa2011)
            Me.columnAnniDonna = New Global.System.Data.DataColumn("AnniDonna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDonna)
            Me.columnMesiDonna = New Global.System.Data.DataColumn("MesiDonna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonna)
            Me.columnMesiDonnaTotale = New Global.System.Data.DataColumn("MesiDonnaTotale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaTotale)
            Me.columnMesiDonnaDa2011 = New Global.System.Data.DataColumn("MesiDonnaDa2011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaDa2011)
            Me.columnAnno_A = New Global.System.Data.DataColumn("Anno_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno_A)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnAnniUomo_A = New Global.System.Data.DataColumn("AnniUomo_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniUomo_A)
            Me.columnMesiUomo_A = New Global.System.Data.DataColumn("MesiUomo_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomo_A)
            Me.columnMesiUomoTotale_A = New Global.System.Data.DataColumn("MesiUomoTotale_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomoTotale_A)
            Me.columnMesiUomoDa2011_A = New Global.System.Data.DataColumn("MesiUomoDa2011_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUomoDa2011_A)
            Me.columnAnniDonna_A = New Global.System.Data.DataColumn("AnniDonna_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDonna_A)
            Me.columnMesiDonna_A = New Global.System.Data.DataColumn("MesiDonna_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonna_A)
            Me.columnMesiDonnaTotale_A = New Global.System.Data.DataColumn("MesiDonnaTotale_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaTotale_A)
            Me.columnMesiDonnaDa2011_A = New Global.System.Data.DataColumn("MesiDonnaDa2011_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDonnaDa2011_A)
            Me.columnAnniUomo.DefaultValue = CType(0,Integer)
            Me.columnMesiUomo.DefaultValue = CType(0,Integer)
            Me.columnMesiUomoTotale.ReadOnly = true
            Me.columnMesiUomoDa2011.ReadOnly = true
            Me.columnAnniDonna.DefaultValue = CType(0,Integer)
            Me.columnMesiDonna.DefaultValue = CType(0,Integer)
            Me.columnMesiDonnaTotale.ReadOnly = true
            Me.columnMesiDonnaDa2011.ReadOnly = true
            Me.columnAnno_A.Caption = "Anno A"
            Me.columnMesiUomoTotale_A.ReadOnly = true
            Me.columnMesiUomoDa2011_A.ReadOnly = true
            Me.columnMesiUomoDa2011_A.Caption = "MesiUomoTotale_A"
            Me.columnAnniDonna_A.Caption = "Anni Donna A"
            Me.columnMesiDonna_A.Caption = "MesiUomo_A"
            Me.columnMesiDonnaTotale_A.ReadOnly = true
            Me.columnMesiDonnaTotale_A.Caption = "MesiUomoTotale_A"
            Me.columnMesiDonnaDa2011_A.ReadOnly = true
            Me.columnMesiDonnaDa2011_A.Caption = "MesiUomoTotale_A"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRequisitiPensioneAnticipataRow() As RequisitiPensioneAnticipataRow
            Return CType(Me.NewRow,RequisitiPensioneAnticipataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RequisitiPensioneAnticipataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RequisitiPensioneAnticipataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.MesiUomoTotaleColumn.Expression = "AnniUomo*12+MesiUomo"
            Me.MesiUomoDa2011Column.Expression = "MesiUomototale-(Anno-2011)*12"
            Me.MesiDonnaTotaleColumn.Expression = "AnniDonna*12+MesiDonna"
            Me.MesiDonnaDa2011Column.Expression = "MesiDonnatotale-(Anno-2011)*12"
            Me.MesiUomoDa2011_AColumn.Expression = "MesiUomototale_A-(Anno-2011)*12"
            Me.MesiDonnaDa2011_AColumn.Expression = "MesiDonnatotale_A-(Anno-2011)*12"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RequisitiPensioneAnticipataRowChanged(Me, New RequisitiPensioneAnticipataRowChangeEvent(CType(e.Row,RequisitiPensioneAnticipataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RequisitiPensioneAnticipataRowChanging(Me, New RequisitiPensioneAnticipataRowChangeEvent(CType(e.Row,RequisitiPensioneAnticipataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RequisitiPensioneAnticipataRowDeleted(Me, New RequisitiPensioneAnticipataRowChangeEvent(CType(e.Row,RequisitiPensioneAnticipataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RequisitiPensioneAnticipataRowDeleting(Me, New RequisitiPensioneAnticipataRowChangeEvent(CType(e.Row,RequisitiPensioneAnticipataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRequisitiPensioneAnticipataRow(ByVal row As RequisitiPensioneAnticipataRow)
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
            attribute2.FixedValue = "RequisitiPensioneAnticipataDataTable"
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
        
        Private Sub RequisitiPensioneAnticipataDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.AnniDonna_AColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SettaggioDataTable
        Inherits Global.System.Data.TypedTableBase(Of SettaggioRow)
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnNomiStringhe As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnDati As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Settaggio"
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
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomiStringheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomiStringhe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDati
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
        
    End Class
    
End Class
