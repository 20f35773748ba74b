Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompensiMensiliTotaliDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensiMensiliTotaliRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIIS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltriCompensi01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltriCompensi01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltriCompensi02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltriCompensi02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltriCompensiUnaTantumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltriCompensiUnaTantum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompensiAccessoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAccessori
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompensiAccessoriUnaTantumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAccessoriUnaTantum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidoTuttoAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidoTuttoAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceValuta
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property percentualeIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercentualeIIS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercentualeAC01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeAC01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentualeAC02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeAC02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotaleStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleStipendio
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompensiMensiliTotaliRow
            Get
                Return CType(Me.Rows(index),CompensiMensiliTotaliRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCompensiMensiliTotaliRow(ByVal row As CompensiMensiliTotaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompensiMensiliTotaliRow(ByVal parentAnagrafeRowByAnagrafeCompensiMensiliTotali As AnagrafeRow, ByVal Anno As Short, ByVal NumeroMese As Short, ByVal Stipendio As Decimal, ByVal IIS As Decimal, ByVal AltriCompensi01 As Decimal, ByVal AltriCompensi02 As Decimal, ByVal AltriCompensiUnaTantum As Decimal, ByVal CompensiAccessori As Decimal, ByVal CompensiAccessoriUnaTantum As Decimal, ByVal ValidoTuttoAnno As Boolean, ByVal CodiceValuta As String, ByVal percentualeIIS As Short, ByVal PercentualeAC01 As Short, ByVal PercentualeAC02 As Short, ByVal CodiceMotivazione As Integer, ByVal TotaleStipendio As Decimal) As CompensiMensiliTotaliRow
            Dim rowCompensiMensiliTotaliRow As CompensiMensiliTotaliRow = CType(Me.NewRow,CompensiMensiliTotaliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anno, NumeroMese, Stipendio, IIS, AltriCompensi01, AltriCompensi02, AltriCompensiUnaTantum, CompensiAccessori, CompensiAccessoriUnaTantum, ValidoTuttoAnno, CodiceValuta, percentualeIIS, PercentualeAC01, PercentualeAC02, CodiceMotivazione, TotaleStipendio}
            If (Not (parentAnagrafeRowByAnagrafeCompensiMensiliTotali) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByAnagrafeCompensiMensiliTotali(0)
            End If
            rowCompensiMensiliTotaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensiMensiliTotaliRow)
            Return rowCompensiMensiliTotaliRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompensiMensiliTotaliRow(ByVal parentAnagrafeRowByAnagrafeCompensiMensiliTotali As AnagrafeRow, ByVal Anno As Short, ByVal NumeroMese As Short, ByVal Stipendio As Decimal, ByVal IIS As Decimal, ByVal AltriCompensi01 As Decimal, ByVal AltriCompensi02 As Decimal, ByVal AltriCompensiUnaTantum As Decimal, ByVal CompensiAccessori As Decimal, ByVal CompensiAccessoriUnaTantum As Decimal, ByVal ValidoTuttoAnno As Boolean, ByVal CodiceValuta As String, ByVal percentualeIIS As Short, ByVal PercentualeAC01 As Short, ByVal PercentualeAC02 As Short, ByVal CodiceMotivazione As Integer) As CompensiMensiliTotaliRow
            Dim rowCompensiMensiliTotaliRow As CompensiMensiliTotaliRow = CType(Me.NewRow,CompensiMensiliTotaliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anno, NumeroMese, Stipendio, IIS, AltriCompensi01, AltriCompensi02, AltriCompensiUnaTantum, CompensiAccessori, CompensiAccessoriUnaTantum, ValidoTuttoAnno, CodiceValuta, percentualeIIS, PercentualeAC01, PercentualeAC02, CodiceMotivazione, Nothing}
            If (Not (parentAnagrafeRowByAnagrafeCompensiMensiliTotali) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByAnagrafeCompensiMensiliTotali(0)
            End If
            rowCompensiMensiliTotaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensiMensiliTotaliRow)
            Return rowCompensiMensiliTotaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceLavoratoreAnnoNumeroMese(ByVal CodiceLavoratore As String, ByVal Anno As Short, ByVal NumeroMese As Short) As CompensiMensiliTotaliRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, Anno, NumeroMese}),CompensiMensiliTotaliRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompensiMensiliTotaliDataTable = CType(MyBase.Clone,CompensiMensiliTotaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompensiMensiliTotaliDataTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnNumeroMese = MyBase.Columns("NumeroMese")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnIIS = MyBase.Columns("IIS")
            Me.columnAltriCompensi01 = MyBase.Columns("AltriCompensi01")
            Me.columnAltriCompensi02 = MyBase.Columns("AltriCompensi02")
            Me.columnAltriCompensiUnaTantum = MyBase.Columns("AltriCompensiUnaTantum")
            Me.columnCompensiAccessori = MyBase.Columns("CompensiAccessori")
            Me.columnCompensiAccessoriUnaTantum = MyBase.Columns("CompensiAccessoriUnaTantum")
            Me.columnValidoTuttoAnno = MyBase.Columns("ValidoTuttoAnno")
            Me.columnCodiceValuta = MyBase.Columns("CodiceValuta")
            Me.columnpercentualeIIS = MyBase.Columns("PercentualeIIS")
            Me.columnPercentualeAC01 = MyBase.Columns("PercentualeAC01")
            Me.columnPercentualeAC02 = MyBase.Columns("PercentualeAC02")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnTotaleStipendio = MyBase.Columns("TotaleStipendio")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnNumeroMese = New Global.System.Data.DataColumn("NumeroMese", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMese)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnIIS = New Global.System.Data.DataColumn("IIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIIS)
            Me.columnAltriCompensi01 = New Global.System.Data.DataColumn("AltriCompensi01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriCompensi01)
            Me.columnAltriCompensi02 = New Global.System.Data.DataColumn("AltriCompensi02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriCompensi02)
            Me.columnAltriCompensiUnaTantum = New Global.System.Data.DataColumn("AltriCompensiUnaTantum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriCompensiUnaTantum)
            Me.columnCompensiAccessori = New Global.System.Data.DataColumn("CompensiAccessori", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAccessori)
            Me.columnCompensiAccessoriUnaTantum = New Global.System.Data.DataColumn("CompensiAccessoriUnaTantum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAccessoriUnaTantum)
            Me.columnValidoTuttoAnno = New Global.System.Data.DataColumn("ValidoTuttoAnno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidoTuttoAnno)
            Me.columnCodiceValuta = New Global.System.Data.DataColumn("CodiceValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceValuta)
            Me.columnpercentualeIIS = New Global.System.Data.DataColumn("PercentualeIIS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnpercentualeIIS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "percentualeIIS")
            Me.columnpercentualeIIS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "percentualeIISColumn")
            Me.columnpercentualeIIS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnpercentualeIIS")
            Me.columnpercentualeIIS.ExtendedProperties.Add("Generator_UserColumnName", "PercentualeIIS")
            MyBase.Columns.Add(Me.columnpercentualeIIS)
            Me.columnPercentualeAC01 = New Global.System.Data.DataColumn("PercentualeAC01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeAC01)
            Me.columnPercentualeAC02 = New Global.System.Data.DataColumn("PercentualeAC02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeAC02)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnTotaleStipendio = New Global.System.Data.DataColumn("TotaleStipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleStipendio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnAnno, Me.columnNumeroMese}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnAnno.AllowDBNull = false
            Me.columnNumeroMese.AllowDBNull = false
            Me.columnStipendio.AllowDBNull = false
            Me.columnStipendio.DefaultValue = CType(0,Decimal)
            Me.columnIIS.DefaultValue = CType(0,Decimal)
            Me.columnValidoTuttoAnno.DefaultValue = CType(false,Boolean)
            Me.columnCodiceValuta.MaxLength = 2
            Me.columnTotaleStipendio.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCompensiMensiliTotaliRow() As CompensiMensiliTotaliRow
            Return CType(Me.NewRow,CompensiMensiliTotaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompensiMensiliTotaliRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompensiMensiliTotaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleStipendioColumn.Expression = "isNUll(Stipendio,0) +isnull(IIS,0)+isnull(AltriCompensi01,0)+isnull(AltriCompensi02,0)"
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompensiMensiliTotaliRowChanged(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompensiMensiliTotaliRowChanging(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompensiMensiliTotaliRowDeleted(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompensiMensiliTotaliRowDeleting(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompensiMensiliTotaliRow(ByVal row As CompensiMensiliTotaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArcDipPens = New DtsArcDipPens()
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
            attribute2.FixedValue = "CompensiMensiliTotaliDataTable"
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
    Partial Public Class DatiPeriodiPensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiPeriodiPensioneRow)
        
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        Private columnCodiceDato As Global.System.Data.DataColumn
        
        Private columnAnni As Global.System.Data.DataColumn
        
        Private columnMesi As Global.System.Data.DataColumn
        
        Private columnGiorni As Global.System.Data.DataColumn
        
        Private columnValidoPensione As Global.System.Data.DataColumn
        
        Private columnValidoBuonuscita As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiPeriodiPensione"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceLavoratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceLavoratore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceDato
            End Get
        End Property
        
    End Class
    
End Class
