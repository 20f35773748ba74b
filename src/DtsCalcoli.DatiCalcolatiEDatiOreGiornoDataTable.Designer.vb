Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCalcolatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnDataCessazione = New Global.System.Data.DataColumn("DataCessazione", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCessazione)
            Me.columnDataFineRetributivo = New Global.System.Data.DataColumn("DataFineRetributivo", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineRetributivo)
            Me.columnDataInizioContributivo = New Global.System.Data.DataColumn("DataInizioContributivo", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioContributivo)
            Me.columnBakDataContributivo = New Global.System.Data.DataColumn("BakDataContributivo", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBakDataContributivo)
            Me.columnClasseOggi = New Global.System.Data.DataColumn("ClasseOggi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseOggi)
            Me.columnAnniDiRuolo = New Global.System.Data.DataColumn("AnniDiRuolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDiRuolo)
            Me.columnMesidiRuolo = New Global.System.Data.DataColumn("MesidiRuolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesidiRuolo)
            Me.columnAnniDiBuonuscita = New Global.System.Data.DataColumn("AnniDiBuonuscita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDiBuonuscita)
            Me.columnAnniPensioneFineAnno = New Global.System.Data.DataColumn("AnniPensioneFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneFineAnno)
            Me.columnMesiPensioneFineAnno = New Global.System.Data.DataColumn("MesiPensioneFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneFineAnno)
            Me.columnAnniPensione = New Global.System.Data.DataColumn("AnniPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione)
            Me.columnMesiPensione = New Global.System.Data.DataColumn("MesiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione)
            Me.columnAnniPensione92 = New Global.System.Data.DataColumn("AnniPensione92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione92)
            Me.columnMesiPensione92 = New Global.System.Data.DataColumn("MesiPensione92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione92)
            Me.columnAnnida92 = New Global.System.Data.DataColumn("Annida92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnida92)
            Me.columnMesiDa92 = New Global.System.Data.DataColumn("MesiDa92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDa92)
            Me.columnMesiUtiliRateo96 = New Global.System.Data.DataColumn("MesiUtiliRateo96", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUtiliRateo96)
            Me.columnAnniPensione95 = New Global.System.Data.DataColumn("AnniPensione95", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione95)
            Me.columnMesiPensione95 = New Global.System.Data.DataColumn("MesiPensione95", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione95)
            Me.columnAnniPensione94 = New Global.System.Data.DataColumn("AnniPensione94", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione94)
            Me.columnMesiPensione94 = New Global.System.Data.DataColumn("MesiPensione94", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione94)
            Me.columnAnniPensione2011 = New Global.System.Data.DataColumn("AnniPensione2011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione2011)
            Me.columnMesiPensione2011 = New Global.System.Data.DataColumn("MesiPensione2011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione2011)
            Me.columnAnniPensioneFineRetributivo = New Global.System.Data.DataColumn("AnniPensioneFineRetributivo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneFineRetributivo)
            Me.columnMesiPensioneFineRetributivo = New Global.System.Data.DataColumn("MesiPensioneFineRetributivo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneFineRetributivo)
            Me.columnAnniPensioneCessazione = New Global.System.Data.DataColumn("AnniPensioneCessazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneCessazione)
            Me.columnMesiPensioneCessazione = New Global.System.Data.DataColumn("MesiPensioneCessazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneCessazione)
            Me.columnAnniPensioneInizioRuolo = New Global.System.Data.DataColumn("AnniPensioneInizioRuolo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneInizioRuolo)
            Me.columnMesiPensioneInizioRuolo = New Global.System.Data.DataColumn("MesiPensioneInizioRuolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneInizioRuolo)
            Me.columnTipoPensione = New Global.System.Data.DataColumn("TipoPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPensione)
            Me.columnTipoCalcoloPensione = New Global.System.Data.DataColumn("TipoCalcoloPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloPensione)
            Me.columnOpzioneTuttoContributivo = New Global.System.Data.DataColumn("OpzioneTuttoContributivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneTuttoContributivo)
            Me.columnDataInizioTFR = New Global.System.Data.DataColumn("DataInizioTFR", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioTFR)
            Me.columnDataCalcoloTFS = New Global.System.Data.DataColumn("DataCalcoloTFS", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCalcoloTFS)
            Me.columnEtaAnniFineAnno = New Global.System.Data.DataColumn("EtaAnniFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaAnniFineAnno)
            Me.columnEtaMesiFineAnno = New Global.System.Data.DataColumn("EtaMesiFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaMesiFineAnno)
            Me.columnEtaAnniPensione = New Global.System.Data.DataColumn("EtaAnniPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaAnniPensione)
            Me.columnEtaMesiPensione = New Global.System.Data.DataColumn("EtaMesiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaMesiPensione)
            Me.columnAnniPartTime = New Global.System.Data.DataColumn("AnniPartTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPartTime)
            Me.columnMesiPartTime = New Global.System.Data.DataColumn("MesiPartTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPartTime)
            Me.columnDataFigurativaInizioPreruolo = New Global.System.Data.DataColumn("DataFigurativaInizioPreruolo", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFigurativaInizioPreruolo)
            Me.columnDataPensioneVecchiaia = New Global.System.Data.DataColumn("DataPensioneVecchiaia", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneVecchiaia)
            Me.columnDataPensioneAnticipata = New Global.System.Data.DataColumn("DataPensioneAnticipata", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata)
            Me.columnDataPensioneDufficio = New Global.System.Data.DataColumn("DataPensioneDufficio", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneDufficio)
            Me.columnDataCompimento65Anni = New Global.System.Data.DataColumn("DataCompimento65Anni", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCompimento65Anni)
            Me.columnDataPensioneQuota100 = New Global.System.Data.DataColumn("DataPensioneQuota100", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota100)
            Me.columnDataPensioneAnticipata_Fornero = New Global.System.Data.DataColumn("DataPensioneAnticipata_Fornero", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Fornero)
            Me.columnDataPensioneAnticipata_Quota100 = New Global.System.Data.DataColumn("DataPensioneAnticipata_Quota100", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Quota100)
            Me.columnData35AnniOpzioneDonna = New Global.System.Data.DataColumn("Data35AnniOpzioneDonna", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData35AnniOpzioneDonna)
            Me.columnDataEtaOpzioneDonna = New Global.System.Data.DataColumn("DataEtaOpzioneDonna", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEtaOpzioneDonna)
            Me.columnDataOpzioneDonna = New Global.System.Data.DataColumn("DataOpzioneDonna", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOpzioneDonna)
            Me.columnDataInizioUsoEmolumenti = New Global.System.Data.DataColumn("DataInizioUsoEmolumenti", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioUsoEmolumenti)
            Me.columnPercPensRet92 = New Global.System.Data.DataColumn("PercPensRet92", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensRet92)
            Me.columnPercPensRet95 = New Global.System.Data.DataColumn("PercPensRet95", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensRet95)
            Me.columnPercPensRetFine2011 = New Global.System.Data.DataColumn("PercPensRetFine2011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensRetFine2011)
            Me.columnPercPensFineRetributivo = New Global.System.Data.DataColumn("PercPensFineRetributivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensFineRetributivo)
            Me.columnPercPensTotRetFin = New Global.System.Data.DataColumn("PercPensTotRetFin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensTotRetFin)
            Me.columnDiffPercPensFinRet_92 = New Global.System.Data.DataColumn("DiffPercPensFinRet_92", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffPercPensFinRet_92)
            Me.columnDiffPercPensTotRetFin_2011 = New Global.System.Data.DataColumn("DiffPercPensTotRetFin_2011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffPercPensTotRetFin_2011)
            Me.columnPercContrib = New Global.System.Data.DataColumn("PercContrib", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercContrib)
            Me.columnSpiega = New Global.System.Data.DataColumn("Spiega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpiega)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DatiCalcolatiKey1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende}, false))
            Me.columnCodiceDipende.Unique = true
            Me.columnBakDataContributivo.Caption = "DataInizioContributivo"
            Me.columnAnniDiRuolo.DefaultValue = CType(0,Short)
            Me.columnAnniDiBuonuscita.DefaultValue = CType(0,Short)
            Me.columnAnniPensioneFineAnno.DefaultValue = CType(0,Short)
            Me.columnMesiPensioneFineAnno.DefaultValue = CType(0,Short)
            Me.columnAnniPensione.DefaultValue = CType(0,Short)
            Me.columnMesiPensione.DefaultValue = CType(0,Short)
            Me.columnAnniPensione92.DefaultValue = CType(0,Short)
            Me.columnMesiPensione92.DefaultValue = CType(0,Short)
            Me.columnAnnida92.DefaultValue = CType(0,Short)
            Me.columnMesiDa92.DefaultValue = CType(0,Short)
            Me.columnMesiUtiliRateo96.DefaultValue = CType(0,Short)
            Me.columnAnniPensione95.DefaultValue = CType(0,Short)
            Me.columnMesiPensione2011.DefaultValue = CType(0,Short)
            Me.columnAnniPensioneFineRetributivo.Caption = "AnniPensioneCessazione"
            Me.columnMesiPensioneFineRetributivo.Caption = "MesiPensioneCessazione"
            Me.columnAnniPensioneInizioRuolo.DefaultValue = CType(0,Decimal)
            Me.columnMesiPensioneInizioRuolo.DefaultValue = CType("0",String)
            Me.columnEtaMesiPensione.DefaultValue = CType(0,Short)
            Me.columnAnniPartTime.DefaultValue = CType(0,Short)
            Me.columnMesiPartTime.DefaultValue = CType(0,Short)
            Me.columnDataFigurativaInizioPreruolo.Caption = "Data Figurativa Inizio Preruolo"
            Me.columnDataPensioneDufficio.Caption = "Data Pensione D'Ufficio"
            Me.columnDataCompimento65Anni.Caption = "Data Compimento 65 Anni"
            Me.columnDataInizioUsoEmolumenti.DefaultValue = Me.columnDataInizioUsoEmolumenti_defaultValue
            Me.columnPercPensRet92.DefaultValue = CType(0,Single)
            Me.columnPercPensRet95.DefaultValue = CType(0,Single)
            Me.columnPercPensFineRetributivo.Caption = "PercPensTotRetFin"
            Me.columnDiffPercPensFinRet_92.ReadOnly = true
            Me.columnDiffPercPensFinRet_92.DefaultValue = CType(0,Single)
            Me.columnDiffPercPensTotRetFin_2011.ReadOnly = true
            Me.columnDiffPercPensTotRetFin_2011.DefaultValue = CType(0,Single)
            Me.columnPercContrib.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiCalcolatiRow() As DatiCalcolatiRow
            Return CType(Me.NewRow,DatiCalcolatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiCalcolatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiCalcolatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.DiffPercPensFinRet_92Column.Expression = "PercPensFineRetributivo-PercPensRet92"
            Me.DiffPercPensTotRetFin_2011Column.Expression = "PercPensTotRetFin-PercPensRetFine2011"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DatiCalcolatiRowChanged(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DatiCalcolatiRowChanging(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DatiCalcolatiRowDeleted(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DatiCalcolatiRowDeleting(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiCalcolatiRow(ByVal row As DatiCalcolatiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsCalcoli = New DtsCalcoli()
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
            attribute2.FixedValue = "DatiCalcolatiDataTable"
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
    Partial Public Class DatiOreGiornoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiOreGiornoRow)
        
        Private columnDataInizio As Global.System.Data.DataColumn
        
        Private columnDataFine As Global.System.Data.DataColumn
        
        Private columnGiorni As Global.System.Data.DataColumn
        
        Private columnOreFatte As Global.System.Data.DataColumn
        
        Private columnOreMansione As Global.System.Data.DataColumn
        
        Private columnOreGiorniFatte As Global.System.Data.DataColumn
        
        Private columnOreGiorniMansione As Global.System.Data.DataColumn
        
        Private columnRapportoOreGiorno As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnMotivazione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(False)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiOreGiorno"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property DataInizioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataFineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OreFatteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreFatte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OreMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreMansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OreGiorniFatteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreGiorniFatte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OreGiorniMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreGiorniMansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RapportoOreGiornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOreGiorno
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
        Public ReadOnly Property MotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivazione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiOreGiornoRow
            Get
                Return CType(Me.Rows(index),DatiOreGiornoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiOreGiornoRowChanging As DatiOreGiornoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiOreGiornoRowChanged As DatiOreGiornoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiOreGiornoRowDeleting As DatiOreGiornoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiOreGiornoRowDeleted As DatiOreGiornoRowChangeEventHandler
        
    End Class
    
End Class
