'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsInquadramenti"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsInquadramenti
    Inherits Global.System.Data.DataSet
    
    Private tableInquadroDSGA As Global.System.Data.DataTable
    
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
    Public ReadOnly Property InquadroDSGA() As Global.System.Data.DataTable
        Get
            Return Me.tableInquadroDSGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "DtsInquadramenti"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsInquadramenti.xsd"
        Me.EnforceConstraints = true
        Dim tableInquadro96 As Global.System.Data.DataTable = New Global.System.Data.DataTable("Inquadro96")
        tableInquadro96.Columns.Add("CodiceMansione", GetType(String))
        tableInquadro96.Columns.Add("DataCorrente", GetType(Date))
        tableInquadro96.Columns.Add("DataProssimoCambio", GetType(Date))
        tableInquadro96.Columns.Add("AnniGiuridEcon", GetType(Integer))
        tableInquadro96.Columns.Add("MesiGiuridEcon", GetType(Integer))
        tableInquadro96.Columns.Add("AnniSoloEcon", GetType(Integer))
        tableInquadro96.Columns.Add("MesiSoloEcon", GetType(Integer))
        tableInquadro96.Columns.Add("AnniComplessivi", GetType(Integer))
        tableInquadro96.Columns.Add("MesiComplessivi", GetType(Integer))
        tableInquadro96.Columns.Add("Anni95", GetType(Integer))
        tableInquadro96.Columns.Add("Scatti95", GetType(Integer))
        tableInquadro96.Columns.Add("Classe96", GetType(Integer))
        tableInquadro96.Columns.Add("AnniNellaClasse", GetType(Integer))
        tableInquadro96.Columns.Add("AnniMancanti", GetType(Integer))
        tableInquadro96.Columns.Add("OreAggiornamento", GetType(Integer))
        tableInquadro96.Columns.Add("ClasseSuccessiva", GetType(Integer))
        tableInquadro96.Columns.Add("AnnoClasse96Assegnata", GetType(Integer))
        tableInquadro96.Columns.Add("NomeClasse96Assegnata", GetType(String))
        tableInquadro96.Columns.Add("AnnoClasseSuccessivaAssegnata", GetType(Integer))
        tableInquadro96.Columns.Add("NomeClasseSuccessivaAssegnata", GetType(String))
        tableInquadro96.Columns.Add("Stip95", GetType(Decimal))
        tableInquadro96.Columns.Add("Funz95", GetType(Decimal))
        tableInquadro96.Columns.Add("Aumenti95", GetType(Decimal))
        tableInquadro96.Columns.Add("StipTot95", GetType(Decimal))
        tableInquadro96.Columns.Add("Stip96", GetType(Decimal))
        tableInquadro96.Columns.Add("StipTot96", GetType(Decimal))
        tableInquadro96.Columns.Add("AdPersonaAnnuale", GetType(Decimal))
        tableInquadro96.Columns.Add("Incremento96", GetType(Decimal)).DefaultValue = CType(0,Decimal)
        tableInquadro96.Columns.Add("MesiMaturati96", GetType(Integer)).DefaultValue = 0
        tableInquadro96.Columns.Add("MesiComplessivi96", GetType(Integer)).DefaultValue = 0
        tableInquadro96.Columns.Add("Rateo96Annuale", GetType(Decimal)).DefaultValue = CType(0,Decimal)
        tableInquadro96.Columns.Add("Incremento97", GetType(Decimal)).DefaultValue = CType(0,Decimal)
        tableInquadro96.Columns.Add("MesiMaturati97", GetType(Integer)).DefaultValue = 0
        tableInquadro96.Columns.Add("MesiComplessivi97", GetType(Integer)).DefaultValue = 0
        tableInquadro96.Columns.Add("Rateo97Annuale", GetType(Decimal)).DefaultValue = CType(0,Decimal)
        tableInquadro96.Columns.Add("AdPersonaMensile", GetType(Decimal), "AdPersonaAnnuale / 12")
        tableInquadro96.Columns.Add("Rateo96Mensile", GetType(Decimal), "Rateo96Annuale / 12")
        tableInquadro96.Columns.Add("Rateo97Mensile", GetType(Decimal), "Rateo97Annuale / 12")
        MyBase.Tables.Add(tableInquadro96)
        Me.tableInquadroDSGA = New Global.System.Data.DataTable("InquadroDSGA")
        Me.tableInquadroDSGA.Columns.Add("CodiceDipende", GetType(String))
        Me.tableInquadroDSGA.Columns.Add("DataCalcolo", GetType(Date))
        Me.tableInquadroDSGA.Columns.Add("DataProssimocambio", GetType(Date))
        Me.tableInquadroDSGA.Columns.Add("StipInizDirettAmm", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipInizRespAmm", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("DiffStipIn", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("DiffStipIn70", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipInquadroInizDirAmm", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipGodimRespAmm", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipAnzianMatRes", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipClasseSuccRes", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("DifStipClasRes", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("MesiClasse", GetType(Integer))
        Me.tableInquadroDSGA.Columns.Add("MesiMaturati", GetType(Integer))
        Me.tableInquadroDSGA.Columns.Add("StipRateoMaturatoRes", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipTotAssegn", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("StipInfDir", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("ClasseDirInf", GetType(Integer))
        Me.tableInquadroDSGA.Columns.Add("StipSupDir", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("ClasseDirSup", GetType(Byte))
        Me.tableInquadroDSGA.Columns.Add("DifStipDir", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("GiorniDellaClasse", GetType(Integer))
        Me.tableInquadroDSGA.Columns.Add("DiffStipTemporizza", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("GiorniMaturati", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("AnniTemp", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("MesiTemp", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("GiorniTemp", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("AnniTot", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("MesiTot", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("GiorniTot", GetType(Integer)).DefaultValue = 0
        Me.tableInquadroDSGA.Columns.Add("AdPersona", GetType(Decimal))
        Me.tableInquadroDSGA.Columns.Add("ClasseAssegnata", GetType(Integer))
        Me.tableInquadroDSGA.Columns.Add("ClasseSucc", GetType(Byte))
        MyBase.Tables.Add(Me.tableInquadroDSGA)
    End Sub
End Class
