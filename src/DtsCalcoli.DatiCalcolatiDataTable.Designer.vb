Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCalcolatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataPensione As Global.System.Data.DataColumn
        
        Private columnDataCessazione As Global.System.Data.DataColumn
        
        Private columnDataFineRetributivo As Global.System.Data.DataColumn
        
        Private columnDataInizioContributivo As Global.System.Data.DataColumn
        
        Private columnBakDataContributivo As Global.System.Data.DataColumn
        
        Private columnClasseOggi As Global.System.Data.DataColumn
        
        Private columnAnniDiRuolo As Global.System.Data.DataColumn
        
        Private columnMesidiRuolo As Global.System.Data.DataColumn
        
        Private columnAnniDiBuonuscita As Global.System.Data.DataColumn
        
        Private columnAnniPensioneFineAnno As Global.System.Data.DataColumn
        
        Private columnMesiPensioneFineAnno As Global.System.Data.DataColumn
        
        Private columnAnniPensione As Global.System.Data.DataColumn
        
        Private columnMesiPensione As Global.System.Data.DataColumn
        
        Private columnAnniPensione92 As Global.System.Data.DataColumn
        
        Private columnMesiPensione92 As Global.System.Data.DataColumn
        
        Private columnAnnida92 As Global.System.Data.DataColumn
        
        Private columnMesiDa92 As Global.System.Data.DataColumn
        
        Private columnMesiUtiliRateo96 As Global.System.Data.DataColumn
        
        Private columnAnniPensione95 As Global.System.Data.DataColumn
        
        Private columnMesiPensione95 As Global.System.Data.DataColumn
        
        Private columnAnniPensione94 As Global.System.Data.DataColumn
        
        Private columnMesiPensione94 As Global.System.Data.DataColumn
        
        Private columnAnniPensione2011 As Global.System.Data.DataColumn
        
        Private columnMesiPensione2011 As Global.System.Data.DataColumn
        
        Private columnAnniPensioneFineRetributivo As Global.System.Data.DataColumn
        
        Private columnMesiPensioneFineRetributivo As Global.System.Data.DataColumn
        
        Private columnAnniPensioneCessazione As Global.System.Data.DataColumn
        
        Private columnMesiPensioneCessazione As Global.System.Data.DataColumn
        
        Private columnAnniPensioneInizioRuolo As Global.System.Data.DataColumn
        
        Private columnMesiPensioneInizioRuolo As Global.System.Data.DataColumn
        
        Private columnTipoPensione As Global.System.Data.DataColumn
        
        Private columnTipoCalcoloPensione As Global.System.Data.DataColumn
        
        Private columnOpzioneTuttoContributivo As Global.System.Data.DataColumn
        
        Private columnDataInizioTFR As Global.System.Data.DataColumn
        
        Private columnDataCalcoloTFS As Global.System.Data.DataColumn
        
        Private columnEtaAnniFineAnno As Global.System.Data.DataColumn
        
        Private columnEtaMesiFineAnno As Global.System.Data.DataColumn
        
        Private columnEtaAnniPensione As Global.System.Data.DataColumn
        
        Private columnEtaMesiPensione As Global.System.Data.DataColumn
        
        Private columnAnniPartTime As Global.System.Data.DataColumn
        
        Private columnMesiPartTime As Global.System.Data.DataColumn
        
        Private columnDataFigurativaInizioPreruolo As Global.System.Data.DataColumn
        
        Private columnDataPensioneVecchiaia As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata As Global.System.Data.DataColumn
        
        Private columnDataPensioneDufficio As Global.System.Data.DataColumn
        
        Private columnDataCompimento65Anni As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota100 As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Fornero As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Quota100 As Global.System.Data.DataColumn
        
        Private columnData35AnniOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataEtaOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataInizioUsoEmolumenti As Global.System.Data.DataColumn
        
        Private columnPercPensRet92 As Global.System.Data.DataColumn
        
        Private columnPercPensRet95 As Global.System.Data.DataColumn
        
        Private columnPercPensRetFine2011 As Global.System.Data.DataColumn
        
        Private columnPercPensFineRetributivo As Global.System.Data.DataColumn
        
        Private columnPercPensTotRetFin As Global.System.Data.DataColumn
        
        Private columnDiffPercPensFinRet_92 As Global.System.Data.DataColumn
        
        Private columnDiffPercPensTotRetFin_2011 As Global.System.Data.DataColumn
        
        Private columnPercContrib As Global.System.Data.DataColumn
        
        Private columnSpiega As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowChanged As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowDeleting As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowDeleted As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiCalcolatiRow(ByVal row As DatiCalcolatiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiCalcolatiRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataFineRetributivo As Date,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal BakDataContributivo As Date,  _
                    ByVal ClasseOggi As Short,  _
                    ByVal AnniDiRuolo As Short,  _
                    ByVal MesidiRuolo As Short,  _
                    ByVal AnniDiBuonuscita As Short,  _
                    ByVal AnniPensioneFineAnno As Short,  _
                    ByVal MesiPensioneFineAnno As Short,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal AnniPensione92 As Short,  _
                    ByVal MesiPensione92 As Short,  _
                    ByVal Annida92 As Short,  _
                    ByVal MesiDa92 As Short,  _
                    ByVal MesiUtiliRateo96 As Short,  _
                    ByVal AnniPensione95 As Short,  _
                    ByVal MesiPensione95 As Short,  _
                    ByVal AnniPensione94 As Short,  _
                    ByVal MesiPensione94 As Short,  _
                    ByVal AnniPensione2011 As Short,  _
                    ByVal MesiPensione2011 As Short,  _
                    ByVal AnniPensioneFineRetributivo As Short,  _
                    ByVal MesiPensioneFineRetributivo As Short,  _
                    ByVal AnniPensioneCessazione As Short,  _
                    ByVal MesiPensioneCessazione As Short,  _
                    ByVal AnniPensioneInizioRuolo As Decimal,  _
                    ByVal MesiPensioneInizioRuolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal DataCalcoloTFS As Date,  _
                    ByVal EtaAnniFineAnno As Short,  _
                    ByVal EtaMesiFineAnno As Short,  _
                    ByVal EtaAnniPensione As Short,  _
                    ByVal EtaMesiPensione As Short,  _
                    ByVal AnniPartTime As Short,  _
                    ByVal MesiPartTime As Short,  _
                    ByVal DataFigurativaInizioPreruolo As Date,  _
                    ByVal DataPensioneVecchiaia As Date,  _
                    ByVal DataPensioneAnticipata As Date,  _
                    ByVal DataPensioneDufficio As Date,  _
                    ByVal DataCompimento65Anni As Date,  _
                    ByVal DataPensioneQuota100 As Date,  _
                    ByVal DataPensioneAnticipata_Fornero As Date,  _
                    ByVal DataPensioneAnticipata_Quota100 As Date,  _
                    ByVal Data35AnniOpzioneDonna As Date,  _
                    ByVal DataEtaOpzioneDonna As Date,  _
                    ByVal DataOpzioneDonna As Date,  _
                    ByVal DataInizioUsoEmolumenti As Date,  _
                    ByVal PercPensRet92 As Single,  _
                    ByVal PercPensRet95 As Single,  _
                    ByVal PercPensRetFine2011 As Single,  _
                    ByVal PercPensFineRetributivo As Single,  _
                    ByVal PercPensTotRetFin As Single,  _
                    ByVal DiffPercPensFinRet_92 As Single,  _
                    ByVal DiffPercPensTotRetFin_2011 As Single,  _
                    ByVal PercContrib As Single,  _
                    ByVal Spiega As String) As DatiCalcolatiRow
            Dim rowDatiCalcolatiRow As DatiCalcolatiRow = CType(Me.NewRow,DatiCalcolatiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataPensione, DataCessazione, DataFineRetributivo, DataInizioContributivo, BakDataContributivo, ClasseOggi, AnniDiRuolo, MesidiRuolo, AnniDiBuonuscita, AnniPensioneFineAnno, MesiPensioneFineAnno, AnniPensione, MesiPensione, AnniPensione92, MesiPensione92, Annida92, MesiDa92, MesiUtiliRateo96, AnniPensione95, MesiPensione95, AnniPensione94, MesiPensione94, AnniPensione2011, MesiPensione2011, AnniPensioneFineRetributivo, MesiPensioneFineRetributivo, AnniPensioneCessazione, MesiPensioneCessazione, AnniPensioneInizioRuolo, MesiPensioneInizioRuolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, DataInizioTFR, DataCalcoloTFS, EtaAnniFineAnno, EtaMesiFineAnno, EtaAnniPensione, EtaMesiPensione, AnniPartTime, MesiPartTime, DataFigurativaInizioPreruolo, DataPensioneVecchiaia, DataPensioneAnticipata, DataPensioneDufficio, DataCompimento65Anni, DataPensioneQuota100, DataPensioneAnticipata_Fornero, DataPensioneAnticipata_Quota100, Data35AnniOpzioneDonna, DataEtaOpzioneDonna, DataOpzioneDonna, DataInizioUsoEmolumenti, PercPensRet92, PercPensRet95, PercPensRetFine2011, PercPensFineRetributivo, PercPensTotRetFin, DiffPercPensFinRet_92, DiffPercPensTotRetFin_2011, PercContrib, Spiega}
            rowDatiCalcolatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCalcolatiRow)
            Return rowDatiCalcolatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiCalcolatiRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataFineRetributivo As Date,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal BakDataContributivo As Date,  _
                    ByVal ClasseOggi As Short,  _
                    ByVal AnniDiRuolo As Short,  _
                    ByVal MesidiRuolo As Short,  _
                    ByVal AnniDiBuonuscita As Short,  _
                    ByVal AnniPensioneFineAnno As Short,  _
                    ByVal MesiPensioneFineAnno As Short,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal AnniPensione92 As Short,  _
                    ByVal MesiPensione92 As Short,  _
                    ByVal Annida92 As Short,  _
                    ByVal MesiDa92 As Short,  _
                    ByVal MesiUtiliRateo96 As Short,  _
                    ByVal AnniPensione95 As Short,  _
                    ByVal MesiPensione95 As Short,  _
                    ByVal AnniPensione94 As Short,  _
                    ByVal MesiPensione94 As Short,  _
                    ByVal AnniPensione2011 As Short,  _
                    ByVal MesiPensione2011 As Short,  _
                    ByVal AnniPensioneFineRetributivo As Short,  _
                    ByVal MesiPensioneFineRetributivo As Short,  _
                    ByVal AnniPensioneCessazione As Short,  _
                    ByVal MesiPensioneCessazione As Short,  _
                    ByVal AnniPensioneInizioRuolo As Decimal,  _
                    ByVal MesiPensioneInizioRuolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal DataCalcoloTFS As Date,  _
                    ByVal EtaAnniFineAnno As Short,  _
                    ByVal EtaMesiFineAnno As Short,  _
                    ByVal EtaAnniPensione As Short,  _
                    ByVal EtaMesiPensione As Short,  _
                    ByVal AnniPartTime As Short,  _
                    ByVal MesiPartTime As Short,  _
                    ByVal DataFigurativaInizioPreruolo As Date,  _
                    ByVal DataPensioneVecchiaia As Date,  _
                    ByVal DataPensioneAnticipata As Date,  _
                    ByVal DataPensioneDufficio As Date,  _
                    ByVal DataCompimento65Anni As Date,  _
                    ByVal DataPensioneQuota100 As Date,  _
                    ByVal DataPensioneAnticipata_Fornero As Date,  _
                    ByVal DataPensioneAnticipata_Quota100 As Date,  _
                    ByVal Data35AnniOpzioneDonna As Date,  _
                    ByVal DataEtaOpzioneDonna As Date,  _
                    ByVal DataOpzioneDonna As Date,  _
                    ByVal DataInizioUsoEmolumenti As Date,  _
                    ByVal PercPensRet92 As Single,  _
                    ByVal PercPensRet95 As Single,  _
                    ByVal PercPensRetFine2011 As Single,  _
                    ByVal PercPensFineRetributivo As Single,  _
                    ByVal PercPensTotRetFin As Single,  _
                    ByVal PercContrib As Single,  _
                    ByVal Spiega As String) As DatiCalcolatiRow
            Dim rowDatiCalcolatiRow As DatiCalcolatiRow = CType(Me.NewRow,DatiCalcolatiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataPensione, DataCessazione, DataFineRetributivo, DataInizioContributivo, BakDataContributivo, ClasseOggi, AnniDiRuolo, MesidiRuolo, AnniDiBuonuscita, AnniPensioneFineAnno, MesiPensioneFineAnno, AnniPensione, MesiPensione, AnniPensione92, MesiPensione92, Annida92, MesiDa92, MesiUtiliRateo96, AnniPensione95, MesiPensione95, AnniPensione94, MesiPensione94, AnniPensione2011, MesiPensione2011, AnniPensioneFineRetributivo, MesiPensioneFineRetributivo, AnniPensioneCessazione, MesiPensioneCessazione, AnniPensioneInizioRuolo, MesiPensioneInizioRuolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, DataInizioTFR, DataCalcoloTFS, EtaAnniFineAnno, EtaMesiFineAnno, EtaAnniPensione, EtaMesiPensione, AnniPartTime, MesiPartTime, DataFigurativaInizioPreruolo, DataPensioneVecchiaia, DataPensioneAnticipata, DataPensioneDufficio, DataCompimento65Anni, DataPensioneQuota100, DataPensioneAnticipata_Fornero, DataPensioneAnticipata_Quota100, Data35AnniOpzioneDonna, DataEtaOpzioneDonna, DataOpzioneDonna, DataInizioUsoEmolumenti, PercPensRet92, PercPensRet95, PercPensRetFine2011, PercPensFineRetributivo, PercPensTotRetFin, Nothing, Nothing, PercContrib, Spiega}
            rowDatiCalcolatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCalcolatiRow)
            Return rowDatiCalcolatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiCalcolatiDataTable = CType(MyBase.Clone,DatiCalcolatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiCalcolatiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
            Me.columnDataFineRetributivo = MyBase.Columns("DataFineRetributivo")
            Me.columnDataInizioContributivo = MyBase.Columns("DataInizioContributivo")
            Me.columnBakDataContributivo = MyBase.Columns("BakDataContributivo")
            Me.columnClasseOggi = MyBase.Columns("ClasseOggi")
            Me.columnAnniDiRuolo = MyBase.Columns("AnniDiRuolo")
            Me.columnMesidiRuolo = MyBase.Columns("MesidiRuolo")
            Me.columnAnniDiBuonuscita = MyBase.Columns("AnniDiBuonuscita")
            Me.columnAnniPensioneFineAnno = MyBase.Columns("AnniPensioneFineAnno")
            Me.columnMesiPensioneFineAnno = MyBase.Columns("MesiPensioneFineAnno")
            Me.columnAnniPensione = MyBase.Columns("AnniPensione")
            Me.columnMesiPensione = MyBase.Columns("MesiPensione")
            Me.columnAnniPensione92 = MyBase.Columns("AnniPensione92")
            Me.columnMesiPensione92 = MyBase.Columns("MesiPensione92")
            Me.columnAnnida92 = MyBase.Columns("Annida92")
            Me.columnMesiDa92 = MyBase.Columns("MesiDa92")
            Me.columnMesiUtiliRateo96 = MyBase.Columns("MesiUtiliRateo96")
            Me.columnAnniPensione95 = MyBase.Columns("AnniPensione95")
            Me.columnMesiPensione95 = MyBase.Columns("MesiPensione95")
            Me.columnAnniPensione94 = MyBase.Columns("AnniPensione94")
            Me.columnMesiPensione94 = MyBase.Columns("MesiPensione94")
            Me.columnAnniPensione2011 = MyBase.Columns("AnniPensione2011")
            Me.columnMesiPensione2011 = MyBase.Columns("MesiPensione2011")
            Me.columnAnniPensioneFineRetributivo = MyBase.Columns("AnniPensioneFineRetributivo")
            Me.columnMesiPensioneFineRetributivo = MyBase.Columns("MesiPensioneFineRetributivo")
            Me.columnAnniPensioneCessazione = MyBase.Columns("AnniPensioneCessazione")
            Me.columnMesiPensioneCessazione = MyBase.Columns("MesiPensioneCessazione")
            Me.columnAnniPensioneInizioRuolo = MyBase.Columns("AnniPensioneInizioRuolo")
            Me.columnMesiPensioneInizioRuolo = MyBase.Columns("MesiPensioneInizioRuolo")
            Me.columnTipoPensione = MyBase.Columns("TipoPensione")
            Me.columnTipoCalcoloPensione = MyBase.Columns("TipoCalcoloPensione")
            Me.columnOpzioneTuttoContributivo = MyBase.Columns("OpzioneTuttoContributivo")
            Me.columnDataInizioTFR = MyBase.Columns("DataInizioTFR")
            Me.columnDataCalcoloTFS = MyBase.Columns("DataCalcoloTFS")
            Me.columnEtaAnniFineAnno = MyBase.Columns("EtaAnniFineAnno")
            Me.columnEtaMesiFineAnno = MyBase.Columns("EtaMesiFineAnno")
            Me.columnEtaAnniPensione = MyBase.Columns("EtaAnniPensione")
            Me.columnEtaMesiPensione = MyBase.Columns("EtaMesiPensione")
            Me.columnAnniPartTime = MyBase.Columns("AnniPartTime")
            Me.columnMesiPartTime = MyBase.Columns("MesiPartTime")
            Me.columnDataFigurativaInizioPreruolo = MyBase.Columns("DataFigurativaInizioPreruolo")
            Me.columnDataPensioneVecchiaia = MyBase.Columns("DataPensioneVecchiaia")
            Me.columnDataPensioneAnticipata = MyBase.Columns("DataPensioneAnticipata")
            Me.columnDataPensioneDufficio = MyBase.Columns("DataPensioneDufficio")
            Me.columnDataCompimento65Anni = MyBase.Columns("DataCompimento65Anni")
            Me.columnDataPensioneQuota100 = MyBase.Columns("DataPensioneQuota100")
            Me.columnDataPensioneAnticipata_Fornero = MyBase.Columns("DataPensioneAnticipata_Fornero")
            Me.columnDataPensioneAnticipata_Quota100 = MyBase.Columns("DataPensioneAnticipata_Quota100")
            Me.columnData35AnniOpzioneDonna = MyBase.Columns("Data35AnniOpzioneDonna")
            Me.columnDataEtaOpzioneDonna = MyBase.Columns("DataEtaOpzioneDonna")
            Me.columnDataOpzioneDonna = MyBase.Columns("DataOpzioneDonna")
            Me.columnDataInizioUsoEmolumenti = MyBase.Columns("DataInizioUsoEmolumenti")
            Me.columnPercPensRet92 = MyBase.Columns("PercPensRet92")
            Me.columnPercPensRet95 = MyBase.Columns("PercPensRet95")
            Me.columnPercPensRetFine2011 = MyBase.Columns("PercPensRetFine2011")
            Me.columnPercPensFineRetributivo = MyBase.Columns("PercPensFineRetributivo")
            Me.columnPercPensTotRetFin = MyBase.Columns("PercPensTotRetFin")
            Me.columnDiffPercPensFinRet_92 = MyBase.Columns("DiffPercPensFinRet_92")
            Me.columnDiffPercPensTotRetFin_2011 = MyBase.Columns("DiffPercPensTotRetFin_2011")
            Me.columnPercContrib = MyBase.Columns("PercContrib")
            Me.columnSpiega = MyBase.Columns("Spiega")
        End Sub
        
    End Class
    
End Class
