Option Strict Off
Option Explicit On

Partial Public Class DtsResoconti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TFSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TFSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportoTotaleNetto_TFR_TFSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoTotaleNetto_TFR_TFS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TFSRow
            Get
                Return CType(Me.Rows(index),TFSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTFSRow(ByVal row As TFSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTFSRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataTFS As Date,  _
                    ByVal AnniBuonuscita As Short,  _
                    ByVal AnniPreruoloRiscattati As Short,  _
                    ByVal AnniRuolo As Short,  _
                    ByVal MesiConvenzionali As Short,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal StipendioUtile As Decimal,  _
                    ByVal StipendioRiferimento As Decimal,  _
                    ByVal IISBuonuscita As Decimal,  _
                    ByVal IISNettoBuonuscita As Decimal,  _
                    ByVal BuonuscitaLorda As Decimal,  _
                    ByVal BuonuscitaAnniRuolo As Decimal,  _
                    ByVal TotaleLordo As Decimal,  _
                    ByVal TotaleNettoPerBuonuscita As Decimal,  _
                    ByVal ImportoMesiConvenzionali As Short,  _
                    ByVal ImportoPerEsenzione As Decimal,  _
                    ByVal ImportoEsente As Decimal,  _
                    ByVal ImportoPerRiduzione As Decimal,  _
                    ByVal ImportoRiduzione As Decimal,  _
                    ByVal ImportoTotaleRiduzione As Decimal,  _
                    ByVal StipRiferimento As Decimal,  _
                    ByVal ImponibileIrpef As Decimal,  _
                    ByVal PercIrpefBuon As Single,  _
                    ByVal ImportoIrpefBuon As Decimal,  _
                    ByVal ImportoNettoBuon As Decimal,  _
                    ByVal ImportoTotaleBuon As Decimal,  _
                    ByVal QuotaAnnoTotale As Decimal,  _
                    ByVal QuotaInteresseTotale As Decimal,  _
                    ByVal TFRLordo As Decimal,  _
                    ByVal PercSuQuotaAnno As Decimal,  _
                    ByVal IrpefSuQuotaAnno As Decimal,  _
                    ByVal IrpefSuQuotaInteresse As Decimal,  _
                    ByVal TotaleNetto As Decimal,  _
                    ByVal ImportoTotaleNetto_TFR_TFS As Decimal) As TFSRow
            Dim rowTFSRow As TFSRow = CType(Me.NewRow,TFSRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataTFS, AnniBuonuscita, AnniPreruoloRiscattati, AnniRuolo, MesiConvenzionali, StipendioBase, StipendioUtile, StipendioRiferimento, IISBuonuscita, IISNettoBuonuscita, BuonuscitaLorda, BuonuscitaAnniRuolo, TotaleLordo, TotaleNettoPerBuonuscita, ImportoMesiConvenzionali, ImportoPerEsenzione, ImportoEsente, ImportoPerRiduzione, ImportoRiduzione, ImportoTotaleRiduzione, StipRiferimento, ImponibileIrpef, PercIrpefBuon, ImportoIrpefBuon, ImportoNettoBuon, ImportoTotaleBuon, QuotaAnnoTotale, QuotaInteresseTotale, TFRLordo, PercSuQuotaAnno, IrpefSuQuotaAnno, IrpefSuQuotaInteresse, TotaleNetto, ImportoTotaleNetto_TFR_TFS}
            rowTFSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTFSRow)
            Return rowTFSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TFSDataTable = CType(MyBase.Clone,TFSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TFSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataTFS = MyBase.Columns("DataTFS")
            Me.columnAnniBuonuscita = MyBase.Columns("AnniBuonuscita")
            Me.columnAnniPreruoloRiscattati = MyBase.Columns("AnniPreruoloRiscattati")
            Me.columnAnniRuolo = MyBase.Columns("AnniRuolo")
            Me.columnMesiConvenzionali = MyBase.Columns("MesiConvenzionali")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnStipendioUtile = MyBase.Columns("StipendioUtile")
            Me.columnStipendioRiferimento = MyBase.Columns("StipendioRiferimento")
            Me.columnIISBuonuscita = MyBase.Columns("IISBuonuscita")
            Me.columnIISNettoBuonuscita = MyBase.Columns("IISNettoBuonuscita")
            Me.columnBuonuscitaLorda = MyBase.Columns("BuonuscitaLorda")
            Me.columnBuonuscitaAnniRuolo = MyBase.Columns("BuonuscitaAnniRuolo")
            Me.columnTotaleLordo = MyBase.Columns("TotaleLordo")
            Me.columnTotaleNettoPerBuonuscita = MyBase.Columns("TotaleNettoPerBuonuscita")
            Me.columnImportoMesiConvenzionali = MyBase.Columns("ImportoMesiConvenzionali")
            Me.columnImportoPerEsenzione = MyBase.Columns("ImportoPerEsenzione")
            Me.columnImportoEsente = MyBase.Columns("ImportoEsente")
            Me.columnImportoPerRiduzione = MyBase.Columns("ImportoPerRiduzione")
            Me.columnImportoRiduzione = MyBase.Columns("ImportoRiduzione")
            Me.columnImportoTotaleRiduzione = MyBase.Columns("ImportoTotaleRiduzione")
            Me.columnStipRiferimento = MyBase.Columns("StipRiferimento")
            Me.columnImponibileIrpef = MyBase.Columns("ImponibileIrpef")
            Me.columnPercIrpefBuon = MyBase.Columns("PercIrpefBuon")
            Me.columnImportoIrpefBuon = MyBase.Columns("ImportoIrpefBuon")
            Me.columnImportoNettoBuon = MyBase.Columns("ImportoNettoBuon")
            Me.columnImportoTotaleBuon = MyBase.Columns("ImportoTotaleBuon")
            Me.columnQuotaAnnoTotale = MyBase.Columns("QuotaAnnoTotale")
            Me.columnQuotaInteresseTotale = MyBase.Columns("QuotaInteresseTotale")
            Me.columnTFRLordo = MyBase.Columns("TFRLordo")
            Me.columnPercSuQuotaAnno = MyBase.Columns("PercSuQuotaAnno")
            Me.columnIrpefSuQuotaAnno = MyBase.Columns("IrpefSuQuotaAnno")
            Me.columnIrpefSuQuotaInteresse = MyBase.Columns("IrpefSuQuotaInteresse")
            Me.columnTotaleNetto = MyBase.Columns("TotaleNetto")
            Me.columnImportoTotaleNetto_TFR_TFS = MyBase.Columns("ImportoTotaleNetto_TFR_TFS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataTFS = New Global.System.Data.DataColumn("DataTFS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTFS)
            Me.columnAnniBuonuscita = New Global.System.Data.DataColumn("AnniBuonuscita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniBuonuscita)
            Me.columnAnniPreruoloRiscattati = New Global.System.Data.DataColumn("AnniPreruoloRiscattati", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPreruoloRiscattati)
            Me.columnAnniRuolo = New Global.System.Data.DataColumn("AnniRuolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniRuolo)
            Me.columnMesiConvenzionali = New Global.System.Data.DataColumn("MesiConvenzionali", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiConvenzionali)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnStipendioUtile = New Global.System.Data.DataColumn("StipendioUtile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioUtile)
            Me.columnStipendioRiferimento = New Global.System.Data.DataColumn("StipendioRiferimento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioRiferimento)
            Me.columnIISBuonuscita = New Global.System.Data.DataColumn("IISBuonuscita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIISBuonuscita)
            Me.columnIISNettoBuonuscita = New Global.System.Data.DataColumn("IISNettoBuonuscita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIISNettoBuonuscita)
            Me.columnBuonuscitaLorda = New Global.System.Data.DataColumn("BuonuscitaLorda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuonuscitaLorda)
            Me.columnBuonuscitaAnniRuolo = New Global.System.Data.DataColumn("BuonuscitaAnniRuolo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuonuscitaAnniRuolo)
            Me.columnTotaleLordo = New Global.System.Data.DataColumn("TotaleLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleLordo)
            Me.columnTotaleNettoPerBuonuscita = New Global.System.Data.DataColumn("TotaleNettoPerBuonuscita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleNettoPerBuonuscita)
            Me.columnImportoMesiConvenzionali = New Global.System.Data.DataColumn("ImportoMesiConvenzionali", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoMesiConvenzionali)
            Me.columnImportoPerEsenzione = New Global.System.Data.DataColumn("ImportoPerEsenzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoPerEsenzione)
            Me.columnImportoEsente = New Global.System.Data.DataColumn("ImportoEsente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoEsente)
            Me.columnImportoPerRiduzione = New Global.System.Data.DataColumn("ImportoPerRiduzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoPerRiduzione)
            Me.columnImportoRiduzione = New Global.System.Data.DataColumn("ImportoRiduzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoRiduzione)
            Me.columnImportoTotaleRiduzione = New Global.System.Data.DataColumn("ImportoTotaleRiduzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoTotaleRiduzione)
            Me.columnStipRiferimento = New Global.System.Data.DataColumn("StipRiferimento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipRiferimento)
            Me.columnImponibileIrpef = New Global.System.Data.DataColumn("ImponibileIrpef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileIrpef)
            Me.columnPercIrpefBuon = New Global.System.Data.DataColumn("PercIrpefBuon", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercIrpefBuon)
            Me.columnImportoIrpefBuon = New Global.System.Data.DataColumn("ImportoIrpefBuon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoIrpefBuon)
            Me.columnImportoNettoBuon = New Global.System.Data.DataColumn("ImportoNettoBuon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoNettoBuon)
            Me.columnImportoTotaleBuon = New Global.System.Data.DataColumn("ImportoTotaleBuon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoTotaleBuon)
            Me.columnQuotaAnnoTotale = New Global.System.Data.DataColumn("QuotaAnnoTotale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaAnnoTotale)
            Me.columnQuotaInteresseTotale = New Global.System.Data.DataColumn("QuotaInteresseTotale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaInteresseTotale)
            Me.columnTFRLordo = New Global.System.Data.DataColumn("TFRLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTFRLordo)
            Me.columnPercSuQuotaAnno = New Global.System.Data.DataColumn("PercSuQuotaAnno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercSuQuotaAnno)
            Me.columnIrpefSuQuotaAnno = New Global.System.Data.DataColumn("IrpefSuQuotaAnno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefSuQuotaAnno)
            Me.columnIrpefSuQuotaInteresse = New Global.System.Data.DataColumn("IrpefSuQuotaInteresse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefSuQuotaInteresse)
            Me.columnTotaleNetto = New Global.System.Data.DataColumn("TotaleNetto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleNetto)
            Me.columnImportoTotaleNetto_TFR_TFS = New Global.System.Data.DataColumn("ImportoTotaleNetto_TFR_TFS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoTotaleNetto_TFR_TFS)
            Me.columnAnniBuonuscita.DefaultValue = CType(0,Short)
            Me.columnAnniPreruoloRiscattati.DefaultValue = CType(0,Short)
            Me.columnAnniRuolo.DefaultValue = CType(0,Short)
            Me.columnMesiConvenzionali.DefaultValue = CType(0,Short)
            Me.columnStipendioBase.AllowDBNull = false
            Me.columnStipendioBase.DefaultValue = CType(0,Decimal)
            Me.columnStipendioUtile.DefaultValue = CType(0,Decimal)
            Me.columnStipendioRiferimento.DefaultValue = CType(0,Decimal)
            Me.columnIISBuonuscita.DefaultValue = CType(0,Decimal)
            Me.columnIISNettoBuonuscita.DefaultValue = CType(0,Decimal)
            Me.columnBuonuscitaLorda.DefaultValue = CType(0,Decimal)
            Me.columnBuonuscitaAnniRuolo.DefaultValue = CType(0,Decimal)
            Me.columnTotaleLordo.DefaultValue = CType(0,Decimal)
            Me.columnTotaleNettoPerBuonuscita.DefaultValue = CType(0,Decimal)
            Me.columnImportoMesiConvenzionali.DefaultValue = CType(0,Short)
            Me.columnImportoEsente.DefaultValue = CType(0,Decimal)
            Me.columnImportoPerRiduzione.DefaultValue = CType(0,Decimal)
            Me.columnImportoRiduzione.DefaultValue = CType(0,Decimal)
            Me.columnStipRiferimento.DefaultValue = CType(0,Decimal)
            Me.columnImponibileIrpef.DefaultValue = CType(0,Decimal)
            Me.columnPercIrpefBuon.DefaultValue = CType(0,Single)
            Me.columnImportoIrpefBuon.DefaultValue = CType(0,Decimal)
            Me.columnImportoNettoBuon.DefaultValue = CType(0,Decimal)
            Me.columnImportoTotaleBuon.DefaultValue = CType(0,Decimal)
            Me.columnQuotaAnnoTotale.DefaultValue = CType(0,Decimal)
            Me.columnQuotaInteresseTotale.DefaultValue = CType(0,Decimal)
            Me.columnTFRLordo.DefaultValue = CType(0,Decimal)
            Me.columnPercSuQuotaAnno.DefaultValue = CType(0,Decimal)
            Me.columnIrpefSuQuotaAnno.DefaultValue = CType(0,Decimal)
            Me.columnIrpefSuQuotaInteresse.DefaultValue = CType(0,Decimal)
            Me.columnTotaleNetto.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTFSRow() As TFSRow
            Return CType(Me.NewRow,TFSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TFSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TFSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TFSRowChangedEvent) Is Nothing) Then
                RaiseEvent TFSRowChanged(Me, New TFSRowChangeEvent(CType(e.Row,TFSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TFSRowChangingEvent) Is Nothing) Then
                RaiseEvent TFSRowChanging(Me, New TFSRowChangeEvent(CType(e.Row,TFSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TFSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TFSRowDeleted(Me, New TFSRowChangeEvent(CType(e.Row,TFSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TFSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TFSRowDeleting(Me, New TFSRowChangeEvent(CType(e.Row,TFSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTFSRow(ByVal row As TFSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsResoconti = New DtsResoconti()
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
            attribute2.FixedValue = "TFSDataTable"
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
    Partial Public Class CalcoloTFRDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalcoloTFRRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnCompensiAnno As Global.System.Data.DataColumn
        
        Private columnTFRPrecedente As Global.System.Data.DataColumn
        
        Private columnTasso As Global.System.Data.DataColumn
        
        Private columnInteresse As Global.System.Data.DataColumn
        
        Private columnQuotaAnno As Global.System.Data.DataColumn
        
        Private columnTFRAnno As Global.System.Data.DataColumn
        
        Private columnTfrSomma As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CalcoloTFR"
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
        Public ReadOnly Property CodiceDipendeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceDipende
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompensiAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAnno
            End Get
        End Property
        
    End Class
    
End Class
