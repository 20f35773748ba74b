Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet

    Partial Public Class RequisitiPensioneVecchiaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RequisitiPensioneVecchiaiaRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "RequisitiPensioneVecchiaiaDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ImportoMassimoPensionabileQuotaADataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportoMassimoPensionabileQuotaARow)

        Private columnAnno As Global.System.Data.DataColumn

        Private columnImportoBase As Global.System.Data.DataColumn

        Private columnUlteriore33 As Global.System.Data.DataColumn

        Private columnUlteriore66 As Global.System.Data.DataColumn

        Private columnMassimo As Global.System.Data.DataColumn

        Private columnPercentualeSuBase As Global.System.Data.DataColumn

        Private columnPercentualeSu33 As Global.System.Data.DataColumn

        Private columnPercentualeSu66 As Global.System.Data.DataColumn

        Private columnPercentualeSuMassimo As Global.System.Data.DataColumn

        Private columnTipoValuta As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            Me.New(False)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New()
            Me.TableName = "ImportoMassimoPensionabileQuotaA"
            Me.BeginInit()
            Me.InitClass()
            If (initExpressions = True) Then
                Me.InitExpressions()
            End If
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ImportoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoBase
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlteriore33
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Ulteriore66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlteriore66
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MassimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassimo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSuBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuBase
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu33
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSu66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSu66
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PercentualeSuMassimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeSuMassimo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TipoValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoValuta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportoMassimoPensionabileQuotaARow
            Get
                Return CType(Me.Rows(index), ImportoMassimoPensionabileQuotaARow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileQuotaARowChanging As ImportoMassimoPensionabileQuotaARowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileQuotaARowChanged As ImportoMassimoPensionabileQuotaARowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileQuotaARowDeleting As ImportoMassimoPensionabileQuotaARowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ImportoMassimoPensionabileQuotaARowDeleted As ImportoMassimoPensionabileQuotaARowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddImportoMassimoPensionabileQuotaARow(ByVal row As ImportoMassimoPensionabileQuotaARow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddImportoMassimoPensionabileQuotaARow(ByVal Anno As Integer, ByVal ImportoBase As Decimal, ByVal Ulteriore33 As Decimal, ByVal Ulteriore66 As Decimal, ByVal Massimo As Decimal, ByVal PercentualeSuBase As Single, ByVal PercentualeSu33 As Single, ByVal PercentualeSu66 As Single, ByVal PercentualeSuMassimo As Single, ByVal TipoValuta As String) As ImportoMassimoPensionabileQuotaARow
            Dim rowImportoMassimoPensionabileQuotaARow As ImportoMassimoPensionabileQuotaARow = CType(Me.NewRow, ImportoMassimoPensionabileQuotaARow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Ulteriore33, Ulteriore66, Massimo, PercentualeSuBase, PercentualeSu33, PercentualeSu66, PercentualeSuMassimo, TipoValuta}
            rowImportoMassimoPensionabileQuotaARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileQuotaARow)
            Return rowImportoMassimoPensionabileQuotaARow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddImportoMassimoPensionabileQuotaARow(ByVal Anno As Integer, ByVal ImportoBase As Decimal, ByVal PercentualeSuBase As Single, ByVal PercentualeSu33 As Single, ByVal PercentualeSu66 As Single, ByVal PercentualeSuMassimo As Single, ByVal TipoValuta As String) As ImportoMassimoPensionabileQuotaARow
            Dim rowImportoMassimoPensionabileQuotaARow As ImportoMassimoPensionabileQuotaARow = CType(Me.NewRow, ImportoMassimoPensionabileQuotaARow)
            Dim columnValuesArray() As Object = New Object() {Anno, ImportoBase, Nothing, Nothing, Nothing, PercentualeSuBase, PercentualeSu33, PercentualeSu66, PercentualeSuMassimo, TipoValuta}
            rowImportoMassimoPensionabileQuotaARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportoMassimoPensionabileQuotaARow)
            Return rowImportoMassimoPensionabileQuotaARow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImportoMassimoPensionabileQuotaADataTable = CType(MyBase.Clone, ImportoMassimoPensionabileQuotaADataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImportoMassimoPensionabileQuotaADataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnImportoBase = MyBase.Columns("ImportoBase")
            Me.columnUlteriore33 = MyBase.Columns("Ulteriore33")
            Me.columnUlteriore66 = MyBase.Columns("Ulteriore66")
            Me.columnMassimo = MyBase.Columns("Massimo")
            Me.columnPercentualeSuBase = MyBase.Columns("PercentualeSuBase")
            Me.columnPercentualeSu33 = MyBase.Columns("PercentualeSu33")
            Me.columnPercentualeSu66 = MyBase.Columns("PercentualeSu66")
            Me.columnPercentualeSuMassimo = MyBase.Columns("PercentualeSuMassimo")
            Me.columnTipoValuta = MyBase.Columns("TipoValuta")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnImportoBase = New Global.System.Data.DataColumn("ImportoBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoBase)
            Me.columnUlteriore33 = New Global.System.Data.DataColumn("Ulteriore33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore33)
            Me.columnUlteriore66 = New Global.System.Data.DataColumn("Ulteriore66", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlteriore66)
            Me.columnMassimo = New Global.System.Data.DataColumn("Massimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassimo)
            Me.columnPercentualeSuBase = New Global.System.Data.DataColumn("PercentualeSuBase", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuBase)
            Me.columnPercentualeSu33 = New Global.System.Data.DataColumn("PercentualeSu33", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu33)
            Me.columnPercentualeSu66 = New Global.System.Data.DataColumn("PercentualeSu66", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSu66)
            Me.columnPercentualeSuMassimo = New Global.System.Data.DataColumn("PercentualeSuMassimo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeSuMassimo)
            Me.columnTipoValuta = New Global.System.Data.DataColumn("TipoValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoValuta)
            Me.columnImportoBase.Caption = "Fino A"
            Me.columnUlteriore33.ReadOnly = True
            Me.columnUlteriore33.Caption = "Ulteriore"
            Me.columnUlteriore66.ReadOnly = True
            Me.columnUlteriore66.Caption = "Ulteriore"
            Me.columnMassimo.ReadOnly = True
            Me.columnPercentualeSuBase.DefaultValue = CType(2.0!, Single)
            Me.columnPercentualeSu33.DefaultValue = CType(1.5!, Single)
            Me.columnPercentualeSu66.DefaultValue = CType(1.25!, Single)
            Me.columnPercentualeSuMassimo.Caption = "PercentualeSuMassimo"
            Me.columnPercentualeSuMassimo.DefaultValue = CType(1.0!, Single)
            Me.columnTipoValuta.DefaultValue = "Eu"
            Me.columnTipoValuta.MaxLength = 2
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewImportoMassimoPensionabileQuotaARow() As ImportoMassimoPensionabileQuotaARow
            Return CType(Me.NewRow, ImportoMassimoPensionabileQuotaARow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportoMassimoPensionabileQuotaARow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportoMassimoPensionabileQuotaARow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitExpressions()
            Me.Ulteriore33Column.Expression = "ImportoBase*0.33"
            Me.Ulteriore66Column.Expression = "ImportoBase*0.33"
            Me.MassimoColumn.Expression = "ImportoBase+Ulteriore33+Ulteriore66"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaARowChangedEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaARowChanged(Me, New ImportoMassimoPensionabileQuotaARowChangeEvent(CType(e.Row, ImportoMassimoPensionabileQuotaARow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaARowChangingEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaARowChanging(Me, New ImportoMassimoPensionabileQuotaARowChangeEvent(CType(e.Row, ImportoMassimoPensionabileQuotaARow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaARowDeletedEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaARowDeleted(Me, New ImportoMassimoPensionabileQuotaARowChangeEvent(CType(e.Row, ImportoMassimoPensionabileQuotaARow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImportoMassimoPensionabileQuotaARowDeletingEvent) Is Nothing) Then
                RaiseEvent ImportoMassimoPensionabileQuotaARowDeleting(Me, New ImportoMassimoPensionabileQuotaARowChangeEvent(CType(e.Row, ImportoMassimoPensionabileQuotaARow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveImportoMassimoPensionabileQuotaARow(ByVal row As ImportoMassimoPensionabileQuotaARow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "ImportoMassimoPensionabileQuotaADataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub ImportoMassimoPensionabileQuotaADataTable_ColumnChanging(sender As Object, e As DataColumnChangeEventArgs) Handles MyBase.ColumnChanging
            If (e.Column.ColumnName = Me.PercentualeSu33Column.ColumnName) Then
            End If

        End Sub

    End Class

End Class
