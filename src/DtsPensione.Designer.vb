'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsPensione"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsPensione
    Inherits Global.System.Data.DataSet
    
    Private tablePensione As PensioneDataTable
    
    Private tableRiepilogoPensione As Global.System.Data.DataTable
    
    Private tableImportiStipendiMedi As Global.System.Data.DataTable
    
    Private tableStipendioMedio As Global.System.Data.DataTable
    
    Private tableIndiciIstat As Global.System.Data.DataTable
    
    Private tableMontanteContributivo As Global.System.Data.DataTable
    
    Private tableMontanteContriButivoFigurativo95 As Global.System.Data.DataTable
    
    Private tableMontanteContributivoPreruolo As Global.System.Data.DataTable
    
    Private tableMontanteContributivoFigurativoInabilita As Global.System.Data.DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Pensione() As PensioneDataTable
        Get
            Return Me.tablePensione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RiepilogoPensione() As Global.System.Data.DataTable
        Get
            Return Me.tableRiepilogoPensione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ImportiStipendiMedi() As Global.System.Data.DataTable
        Get
            Return Me.tableImportiStipendiMedi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property StipendioMedio() As Global.System.Data.DataTable
        Get
            Return Me.tableStipendioMedio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property IndiciIstat() As Global.System.Data.DataTable
        Get
            Return Me.tableIndiciIstat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MontanteContributivo() As Global.System.Data.DataTable
        Get
            Return Me.tableMontanteContributivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MontanteContriButivoFigurativo95() As Global.System.Data.DataTable
        Get
            Return Me.tableMontanteContriButivoFigurativo95
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MontanteContributivoPreruolo() As Global.System.Data.DataTable
        Get
            Return Me.tableMontanteContributivoPreruolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MontanteContributivoFigurativoInabilita() As Global.System.Data.DataTable
        Get
            Return Me.tableMontanteContributivoFigurativoInabilita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "DtsPensione"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsPensione.xsd"
        Me.EnforceConstraints = true
        Me.tablePensione = New PensioneDataTable()
        MyBase.Tables.Add(Me.tablePensione)
        Me.tableRiepilogoPensione = New Global.System.Data.DataTable("RiepilogoPensione")
        MyBase.Tables.Add(Me.tableRiepilogoPensione)
        Me.tableImportiStipendiMedi = New Global.System.Data.DataTable("ImportiStipendiMedi")
        Me.tableImportiStipendiMedi.Columns.Add("CodiceDipende", GetType(String))
        Me.tableImportiStipendiMedi.Columns.Add("TipoCalcolo", GetType(String))
        Me.tableImportiStipendiMedi.Columns.Add("TipoCalcoloMedia", GetType(String))
        Me.tableImportiStipendiMedi.Columns.Add("Anno", GetType(Integer))
        Me.tableImportiStipendiMedi.Columns.Add("NumeroMesi", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("StipendioAnno", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("Imp18", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("StipendioCon18", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("IIS", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("TotaleAnnoCon18", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("StipendioRivalutato", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("StipendioTecnico", GetType(Decimal))
        Me.tableImportiStipendiMedi.Columns.Add("IndiceIstatAnno", GetType(Single))
        Me.tableImportiStipendiMedi.Columns.Add("IndiceIstatIniziale", GetType(Single))
        Me.tableImportiStipendiMedi.Columns.Add("CoefRivalutazione", GetType(Single))
        Me.tableImportiStipendiMedi.Columns.Add("PuntoPerAnni", GetType(Single))
        MyBase.Tables.Add(Me.tableImportiStipendiMedi)
        Me.tableStipendioMedio = New Global.System.Data.DataTable("StipendioMedio")
        Me.tableStipendioMedio.Columns.Add("CodiceDipende", GetType(String))
        Me.tableStipendioMedio.Columns.Add("TipoCalcolo", GetType(String))
        Me.tableStipendioMedio.Columns.Add("MesiComplessivi", GetType(Decimal))
        Me.tableStipendioMedio.Columns.Add("ImportoComplessivoTecnico", GetType(Decimal))
        Me.tableStipendioMedio.Columns.Add("Contingenza", GetType(Decimal))
        Me.tableStipendioMedio.Columns.Add("ImportoMedio", GetType(Decimal))
        MyBase.Tables.Add(Me.tableStipendioMedio)
        Me.tableIndiciIstat = New Global.System.Data.DataTable("IndiciIstat")
        Me.tableIndiciIstat.Columns.Add("Anno", GetType(Integer))
        Me.tableIndiciIstat.Columns.Add("IndiceTrovato", GetType(Single))
        Me.tableIndiciIstat.Columns.Add("IndiceFinale", GetType(Single))
        Me.tableIndiciIstat.Columns.Add("IndiceAnno", GetType(Single))
        Me.tableIndiciIstat.Columns.Add("Coefficiente", GetType(Single), "IndiceFinale / IndiceAnno")
        MyBase.Tables.Add(Me.tableIndiciIstat)
        Me.tableMontanteContributivo = New Global.System.Data.DataTable("MontanteContributivo")
        Me.tableMontanteContributivo.Columns.Add("Indice", GetType(Integer))
        Me.tableMontanteContributivo.Columns.Add("Anno", GetType(Integer))
        Me.tableMontanteContributivo.Columns.Add("Mesi", GetType(Integer))
        Me.tableMontanteContributivo.Columns.Add("PIL", GetType(Single))
        Me.tableMontanteContributivo.Columns.Add("AliquotaContribuzione", GetType(Single))
        Me.tableMontanteContributivo.Columns.Add("MontanteAnniPrecedenti", GetType(Decimal))
        Me.tableMontanteContributivo.Columns.Add("ImpRetrAnnoCorrente", GetType(Decimal))
        Me.tableMontanteContributivo.Columns.Add("ImpPerc18", GetType(Decimal))
        Me.tableMontanteContributivo.Columns.Add("ImpRetrAnnoCorrenteCon18", GetType(Decimal))
        Me.tableMontanteContributivo.Columns.Add("MontanteContrRivalutato", GetType(Decimal))
        Me.tableMontanteContributivo.Columns.Add("MontanteContrAnnoCorrente", GetType(Decimal))
        Me.tableMontanteContributivo.Columns.Add("MontanteCompRivalutato", GetType(Decimal))
        MyBase.Tables.Add(Me.tableMontanteContributivo)
        Me.tableMontanteContriButivoFigurativo95 = New Global.System.Data.DataTable("MontanteContriButivoFigurativo95")
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("Anno", GetType(Integer))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("NumeroGiorni", GetType(Integer))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("PIL", GetType(Single))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("AliquotaContribuzione", GetType(Single))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("ImpRetrAnnoCorrente", GetType(Decimal))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("MontanteAnniPrecedenti", GetType(Decimal))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("MontanteContrRivalutato", GetType(Decimal))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("MontanteContrAnnoCorrente", GetType(Decimal))
        Me.tableMontanteContriButivoFigurativo95.Columns.Add("MontanteCompRivalutato", GetType(Decimal))
        MyBase.Tables.Add(Me.tableMontanteContriButivoFigurativo95)
        Me.tableMontanteContributivoPreruolo = New Global.System.Data.DataTable("MontanteContributivoPreruolo")
        Me.tableMontanteContributivoPreruolo.Columns.Add("Indice", GetType(Integer))
        Me.tableMontanteContributivoPreruolo.Columns.Add("Anno", GetType(Integer))
        Me.tableMontanteContributivoPreruolo.Columns.Add("Mesi", GetType(Integer))
        Me.tableMontanteContributivoPreruolo.Columns.Add("PIL", GetType(Single))
        Me.tableMontanteContributivoPreruolo.Columns.Add("AliquotaContribuzione", GetType(Single))
        Me.tableMontanteContributivoPreruolo.Columns.Add("MontanteAnniPrecedenti", GetType(Decimal))
        Me.tableMontanteContributivoPreruolo.Columns.Add("ImpRetrAnnoCorrente", GetType(Decimal))
        Me.tableMontanteContributivoPreruolo.Columns.Add("ImpPerc18", GetType(Decimal))
        Me.tableMontanteContributivoPreruolo.Columns.Add("ImpRetrAnnoCorrenteCon18", GetType(Decimal))
        Me.tableMontanteContributivoPreruolo.Columns.Add("MontanteContrRivalutato", GetType(Decimal))
        Me.tableMontanteContributivoPreruolo.Columns.Add("MontanteContrAnnoCorrente", GetType(Decimal))
        Me.tableMontanteContributivoPreruolo.Columns.Add("MontanteCompRivalutato", GetType(Decimal))
        MyBase.Tables.Add(Me.tableMontanteContributivoPreruolo)
        Me.tableMontanteContributivoFigurativoInabilita = New Global.System.Data.DataTable("MontanteContributivoFigurativoInabilita")
        Me.tableMontanteContributivoFigurativoInabilita.Columns.Add("AnnoRif", GetType(Integer))
        Me.tableMontanteContributivoFigurativoInabilita.Columns.Add("GiorniRiferimento", GetType(Integer))
        Me.tableMontanteContributivoFigurativoInabilita.Columns.Add("Indice", GetType(Single))
        Me.tableMontanteContributivoFigurativoInabilita.Columns.Add("RetribuzioneMedia", GetType(Decimal))
        Me.tableMontanteContributivoFigurativoInabilita.Columns.Add("ContribuzioneTeorica", GetType(Decimal))
        MyBase.Tables.Add(Me.tableMontanteContributivoFigurativoInabilita)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class PensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of PensioneRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pensione"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PensioneRow
            Get
                Return CType(Me.Rows(index),PensioneRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddPensioneRow(ByVal row As PensioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            MyBase.Columns.Add("CodiceDipende", GetType(String))
            MyBase.Columns.Add("TipoPensione", GetType(String))
            MyBase.Columns.Add("TipoCalcolo", GetType(String))
            MyBase.Columns.Add("TipoDetrazioni", GetType(String))
            MyBase.Columns.Add("DataPensione", GetType(Date))
            MyBase.Columns.Add("DataCessazione", GetType(Date))
            MyBase.Columns.Add("DataFineRetributivo", GetType(Date))
            MyBase.Columns.Add("DataInizioContributivo", GetType(Date))
            MyBase.Columns.Add("DataCalcolo", GetType(Date))
            MyBase.Columns.Add("OpzioneTuttoContributivo", GetType(Boolean))
            MyBase.Columns.Add("AnniPensione", GetType(Short)).DefaultValue = CType(0,Short)
            MyBase.Columns.Add("MesiPensione", GetType(Short)).DefaultValue = CType(0,Short)
            MyBase.Columns.Add("PercLegge95", GetType(Short)).DefaultValue = CType(0,Short)
            MyBase.Columns.Add("PercentualeQuotaA", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercentualeQuotaB", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercIIS", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercentualeIIS", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercStipTotale", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercentualeContributivo", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercentualeOrfani", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercPartTime", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("PercentualeDetrazioni", GetType(Single)).DefaultValue = CType(0,Single)
            MyBase.Columns.Add("ImpMontanteContributivoInabilita", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("StipendioFinaleQuotaA", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensQuotaA", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("StipendioMedioQuotaB", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensQuotaB", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensQuotaB1", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpIIS", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensIIS", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpMontanteContributivo", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensContributivo", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensioneTotaleLorda", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpBaseOrfani", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpAggiuntaOrfani", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImponibileIrpef", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("IrpefRegionale", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpBasePensionabile80", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpBasePartTime", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpDetrazPartTime", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpBaseLegge95", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpDetrazLegge95", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensioneTotaleRidotta", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("DeduzBase", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("DeduzFam", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("DetLavDip", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("DetConiuge", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("DetFigli", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("DetAltriFam", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("IrpefSuPens", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpPensioneNetta", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpBaseDetrazioni", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("ImpDetrazioni", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("StipendioFinaleQuotaAMensile", GetType(Decimal), "StipendioFinaleQuotaA / 12")
            MyBase.Columns.Add("ImpPensQuotaAMensile", GetType(Decimal), "ImpPensQuotaA / 12")
            MyBase.Columns.Add("StipendioMedioQuotaBMensile", GetType(Decimal), "StipendioMedioQuotaB / 12")
            MyBase.Columns.Add("ImpPensQuotaBMensile", GetType(Decimal), "ImpPensQuotaB / 12")
            MyBase.Columns.Add("ImpMontanteContributivoMensile", GetType(Decimal), "ImpMontanteContributivo / 12")
            MyBase.Columns.Add("ImpPensContributivoMensile", GetType(Decimal), "ImpPensContributivo / 12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewPensioneRow() As PensioneRow
            Return CType(Me.NewRow,PensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PensioneRow(builder)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
