Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagrafeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagrafeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceMansioneImmissioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMansioneImmissione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataInizioContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataInizioTFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioTFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniPreruoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniPreruolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiPreruoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiPreruolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniPreruoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniPreruolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniMilitareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniMilitare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiMilitareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMilitare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniMilitareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniMilitare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataRicostruzioneCarrieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataRicostruzioneCarriera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceComuneNascColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceComuneNasc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PersoneACaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersoneACarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpzioneTuttoContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneTuttoContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CognomeNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognomeNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeMansione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnagrafeRow
            Get
                Return CType(Me.Rows(index),AnagrafeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnagrafeRow(ByVal row As AnagrafeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnagrafeRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal Cognome As String,  _
                    ByVal Nome As String,  _
                    ByVal DataNascita As Date,  _
                    ByVal Sesso As String,  _
                    ByVal Codice_Coniuge As Short,  _
                    ByVal FigliMinori3Anni As Short,  _
                    ByVal FigliMaggiori3Anni As Short,  _
                    ByVal AltriFamiliari As Short,  _
                    ByVal CodicePensione As String,  _
                    ByVal MesePensione As String,  _
                    ByVal AnnoPensione As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal CodiceCessazione As String,  _
                    ByVal DataCessazione As Date,  _
                    ByVal MeseCalcoloStipendio As String,  _
                    ByVal AnnoCalcoloStipendio As String,  _
                    ByVal DataCalcoloStipendio As Date,  _
                    ByVal MeseCalcolo As Integer,  _
                    ByVal AnnoCalcolo As Integer,  _
                    ByVal MesiConvenzionali As Integer,  _
                    ByVal CkOrfanoDiGuerra As Short,  _
                    ByVal MansionePensionamento As String,  _
                    ByVal DataImmissioneGiuridica As Date,  _
                    ByVal DataImmissioneEconomica As Date,  _
                    ByVal parentTabMansioneRowByTabMansione_Anagrafe As TabMansioneRow,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal AnniPreruolo As Integer,  _
                    ByVal MesiPreruolo As Integer,  _
                    ByVal GiorniPreruolo As Integer,  _
                    ByVal AnniMilitare As Short,  _
                    ByVal MesiMilitare As Short,  _
                    ByVal GiorniMilitare As Short,  _
                    ByVal DataRicostruzioneCarriera As Date,  _
                    ByVal CodiceComuneNasc As String,  _
                    ByVal PersoneACarico As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal CognomeNome As String,  _
                    ByVal NomeMansione As String) As AnagrafeRow
            Dim rowAnagrafeRow As AnagrafeRow = CType(Me.NewRow,AnagrafeRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, Cognome, Nome, DataNascita, Sesso, Codice_Coniuge, FigliMinori3Anni, FigliMaggiori3Anni, AltriFamiliari, CodicePensione, MesePensione, AnnoPensione, DataPensione, TipoCalcoloPensione, CodiceCessazione, DataCessazione, MeseCalcoloStipendio, AnnoCalcoloStipendio, DataCalcoloStipendio, MeseCalcolo, AnnoCalcolo, MesiConvenzionali, CkOrfanoDiGuerra, MansionePensionamento, DataImmissioneGiuridica, DataImmissioneEconomica, Nothing, DataInizioContributivo, DataInizioTFR, AnniPreruolo, MesiPreruolo, GiorniPreruolo, AnniMilitare, MesiMilitare, GiorniMilitare, DataRicostruzioneCarriera, CodiceComuneNasc, PersoneACarico, OpzioneTuttoContributivo, CognomeNome, NomeMansione}
            If (Not (parentTabMansioneRowByTabMansione_Anagrafe) Is Nothing) Then
                columnValuesArray(26) = parentTabMansioneRowByTabMansione_Anagrafe(0)
            End If
            rowAnagrafeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagrafeRow)
            Return rowAnagrafeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnagrafeRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal Cognome As String,  _
                    ByVal Nome As String,  _
                    ByVal DataNascita As Date,  _
                    ByVal Sesso As String,  _
                    ByVal Codice_Coniuge As Short,  _
                    ByVal FigliMinori3Anni As Short,  _
                    ByVal FigliMaggiori3Anni As Short,  _
                    ByVal AltriFamiliari As Short,  _
                    ByVal CodicePensione As String,  _
                    ByVal MesePensione As String,  _
                    ByVal AnnoPensione As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal CodiceCessazione As String,  _
                    ByVal DataCessazione As Date,  _
                    ByVal MeseCalcoloStipendio As String,  _
                    ByVal AnnoCalcoloStipendio As String,  _
                    ByVal DataCalcoloStipendio As Date,  _
                    ByVal MeseCalcolo As Integer,  _
                    ByVal AnnoCalcolo As Integer,  _
                    ByVal MesiConvenzionali As Integer,  _
                    ByVal CkOrfanoDiGuerra As Short,  _
                    ByVal MansionePensionamento As String,  _
                    ByVal DataImmissioneGiuridica As Date,  _
                    ByVal DataImmissioneEconomica As Date,  _
                    ByVal parentTabMansioneRowByTabMansione_Anagrafe As TabMansioneRow,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal AnniPreruolo As Integer,  _
                    ByVal MesiPreruolo As Integer,  _
                    ByVal GiorniPreruolo As Integer,  _
                    ByVal AnniMilitare As Short,  _
                    ByVal MesiMilitare As Short,  _
                    ByVal GiorniMilitare As Short,  _
                    ByVal DataRicostruzioneCarriera As Date,  _
                    ByVal CodiceComuneNasc As String,  _
                    ByVal PersoneACarico As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean) As AnagrafeRow
            Dim rowAnagrafeRow As AnagrafeRow = CType(Me.NewRow,AnagrafeRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, Cognome, Nome, DataNascita, Sesso, Codice_Coniuge, FigliMinori3Anni, FigliMaggiori3Anni, AltriFamiliari, CodicePensione, MesePensione, AnnoPensione, DataPensione, TipoCalcoloPensione, CodiceCessazione, DataCessazione, MeseCalcoloStipendio, AnnoCalcoloStipendio, DataCalcoloStipendio, MeseCalcolo, AnnoCalcolo, MesiConvenzionali, CkOrfanoDiGuerra, MansionePensionamento, DataImmissioneGiuridica, DataImmissioneEconomica, Nothing, DataInizioContributivo, DataInizioTFR, AnniPreruolo, MesiPreruolo, GiorniPreruolo, AnniMilitare, MesiMilitare, GiorniMilitare, DataRicostruzioneCarriera, CodiceComuneNasc, PersoneACarico, OpzioneTuttoContributivo, Nothing, Nothing}
            If (Not (parentTabMansioneRowByTabMansione_Anagrafe) Is Nothing) Then
                columnValuesArray(26) = parentTabMansioneRowByTabMansione_Anagrafe(0)
            End If
            rowAnagrafeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagrafeRow)
            Return rowAnagrafeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceLavoratore(ByVal CodiceLavoratore As String) As AnagrafeRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore}),AnagrafeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnagrafeDataTable = CType(MyBase.Clone,AnagrafeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnagrafeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnDataNascita = MyBase.Columns("DataNascita")
            Me.columnSesso = MyBase.Columns("Sesso")
            Me.columnCodice_Coniuge = MyBase.Columns("Codice_Coniuge")
            Me.columnFigliMinori3Anni = MyBase.Columns("FigliMinori3Anni")
            Me.columnFigliMaggiori3Anni = MyBase.Columns("FigliMaggiori3Anni")
            Me.columnAltriFamiliari = MyBase.Columns("AltriFamiliari")
            Me.columnCodicePensione = MyBase.Columns("CodicePensione")
            Me.columnMesePensione = MyBase.Columns("MesePensione")
            Me.columnAnnoPensione = MyBase.Columns("AnnoPensione")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnTipoCalcoloPensione = MyBase.Columns("TipoCalcoloPensione")
            Me.columnCodiceCessazione = MyBase.Columns("CodiceCessazione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
            Me.columnMeseCalcoloStipendio = MyBase.Columns("MeseCalcoloStipendio")
            Me.columnAnnoCalcoloStipendio = MyBase.Columns("AnnoCalcoloStipendio")
            Me.columnDataCalcoloStipendio = MyBase.Columns("DataCalcoloStipendio")
            Me.columnMeseCalcolo = MyBase.Columns("MeseCalcolo")
            Me.columnAnnoCalcolo = MyBase.Columns("AnnoCalcolo")
            Me.columnMesiConvenzionali = MyBase.Columns("MesiConvenzionali")
            Me.columnCkOrfanoDiGuerra = MyBase.Columns("CkOrfanoDiGuerra")
            Me.columnMansionePensionamento = MyBase.Columns("MansionePensionamento")
            Me.columnDataImmissioneGiuridica = MyBase.Columns("DataImmissioneGiuridica")
            Me.columnDataImmissioneEconomica = MyBase.Columns("DataImmissioneEconomica")
            Me.columnCodiceMansioneImmissione = MyBase.Columns("CodiceMansioneImmissione")
            Me.columnDataInizioContributivo = MyBase.Columns("DataInizioContributivo")
            Me.columnDataInizioTFR = MyBase.Columns("DataInizioTFR")
            Me.columnAnniPreruolo = MyBase.Columns("AnniPreruolo")
            Me.columnMesiPreruolo = MyBase.Columns("MesiPreruolo")
            Me.columnGiorniPreruolo = MyBase.Columns("GiorniPreruolo")
            Me.columnAnniMilitare = MyBase.Columns("AnniMilitare")
            Me.columnMesiMilitare = MyBase.Columns("MesiMilitare")
            Me.columnGiorniMilitare = MyBase.Columns("GiorniMilitare")
            Me.columnDataRicostruzioneCarriera = MyBase.Columns("DataRicostruzioneCarriera")
            Me.columnCodiceComuneNasc = MyBase.Columns("CodiceComuneNasc")
            Me.columnPersoneACarico = MyBase.Columns("PersoneACarico")
            Me.columnOpzioneTuttoContributivo = MyBase.Columns("OpzioneTuttoContributivo")
            Me.columnCognomeNome = MyBase.Columns("CognomeNome")
            Me.columnNomeMansione = MyBase.Columns("NomeMansione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnDataNascita = New Global.System.Data.DataColumn("DataNascita", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataNascita)
            Me.columnSesso = New Global.System.Data.DataColumn("Sesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso)
            Me.columnCodice_Coniuge = New Global.System.Data.DataColumn("Codice_Coniuge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Coniuge)
            Me.columnFigliMinori3Anni = New Global.System.Data.DataColumn("FigliMinori3Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFigliMinori3Anni)
            Me.columnFigliMaggiori3Anni = New Global.System.Data.DataColumn("FigliMaggiori3Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFigliMaggiori3Anni)
            Me.columnAltriFamiliari = New Global.System.Data.DataColumn("AltriFamiliari", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriFamiliari)
            Me.columnCodicePensione = New Global.System.Data.DataColumn("CodicePensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodicePensione)
            Me.columnMesePensione = New Global.System.Data.DataColumn("MesePensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesePensione)
            Me.columnAnnoPensione = New Global.System.Data.DataColumn("AnnoPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoPensione)
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnTipoCalcoloPensione = New Global.System.Data.DataColumn("TipoCalcoloPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloPensione)
            Me.columnCodiceCessazione = New Global.System.Data.DataColumn("CodiceCessazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCessazione)
            Me.columnDataCessazione = New Global.System.Data.DataColumn("DataCessazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCessazione)
            Me.columnMeseCalcoloStipendio = New Global.System.Data.DataColumn("MeseCalcoloStipendio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeseCalcoloStipendio)
            Me.columnAnnoCalcoloStipendio = New Global.System.Data.DataColumn("AnnoCalcoloStipendio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoCalcoloStipendio)
            Me.columnDataCalcoloStipendio = New Global.System.Data.DataColumn("DataCalcoloStipendio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCalcoloStipendio)
            Me.columnMeseCalcolo = New Global.System.Data.DataColumn("MeseCalcolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeseCalcolo)
            Me.columnAnnoCalcolo = New Global.System.Data.DataColumn("AnnoCalcolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoCalcolo)
            Me.columnMesiConvenzionali = New Global.System.Data.DataColumn("MesiConvenzionali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiConvenzionali)
            Me.columnCkOrfanoDiGuerra = New Global.System.Data.DataColumn("CkOrfanoDiGuerra", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCkOrfanoDiGuerra)
            Me.columnMansionePensionamento = New Global.System.Data.DataColumn("MansionePensionamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansionePensionamento)
            Me.columnDataImmissioneGiuridica = New Global.System.Data.DataColumn("DataImmissioneGiuridica", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataImmissioneGiuridica)
            Me.columnDataImmissioneEconomica = New Global.System.Data.DataColumn("DataImmissioneEconomica", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataImmissioneEconomica)
            Me.columnCodiceMansioneImmissione = New Global.System.Data.DataColumn("CodiceMansioneImmissione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansioneImmissione)
            Me.columnDataInizioContributivo = New Global.System.Data.DataColumn("DataInizioContributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioContributivo)
            Me.columnDataInizioTFR = New Global.System.Data.DataColumn("DataInizioTFR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioTFR)
            Me.columnAnniPreruolo = New Global.System.Data.DataColumn("AnniPreruolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPreruolo)
            Me.columnMesiPreruolo = New Global.System.Data.DataColumn("MesiPreruolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPreruolo)
            Me.columnGiorniPreruolo = New Global.System.Data.DataColumn("GiorniPreruolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniPreruolo)
            Me.columnAnniMilitare = New Global.System.Data.DataColumn("AnniMilitare", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniMilitare)
            Me.columnMesiMilitare = New Global.System.Data.DataColumn("MesiMilitare", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMilitare)
            Me.columnGiorniMilitare = New Global.System.Data.DataColumn("GiorniMilitare", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniMilitare)
            Me.columnDataRicostruzioneCarriera = New Global.System.Data.DataColumn("DataRicostruzioneCarriera", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRicostruzioneCarriera)
            Me.columnCodiceComuneNasc = New Global.System.Data.DataColumn("CodiceComuneNasc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceComuneNasc)
            Me.columnPersoneACarico = New Global.System.Data.DataColumn("PersoneACarico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersoneACarico)
            Me.columnOpzioneTuttoContributivo = New Global.System.Data.DataColumn("OpzioneTuttoContributivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneTuttoContributivo)
            Me.columnCognomeNome = New Global.System.Data.DataColumn("CognomeNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognomeNome)
            Me.columnNomeMansione = New Global.System.Data.DataColumn("NomeMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMansione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.Unique = true
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnCognome.MaxLength = 50
            Me.columnNome.MaxLength = 50
            Me.columnSesso.MaxLength = 1
            Me.columnCodicePensione.MaxLength = 3
            Me.columnMesePensione.DefaultValue = CType("9",String)
            Me.columnMesePensione.MaxLength = 2
            Me.columnAnnoPensione.MaxLength = 4
            Me.columnTipoCalcoloPensione.MaxLength = 50
            Me.columnCodiceCessazione.MaxLength = 4
            Me.columnMeseCalcoloStipendio.DefaultValue = CType("8",String)
            Me.columnMeseCalcoloStipendio.MaxLength = 2
            Me.columnAnnoCalcoloStipendio.MaxLength = 4
            Me.columnMansionePensionamento.MaxLength = 3
            Me.columnMesiMilitare.Caption = "AnniMilitare"
            Me.columnGiorniMilitare.Caption = "AnniMilitare"
            Me.columnCodiceComuneNasc.MaxLength = 4
            Me.columnPersoneACarico.MaxLength = 5
            Me.columnCognomeNome.ReadOnly = true
            Me.columnNomeMansione.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnagrafeRow() As AnagrafeRow
            Return CType(Me.NewRow,AnagrafeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnagrafeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnagrafeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.CognomeNomeColumn.Expression = "Cognome + ' ' + Nome"
            Me.NomeMansioneColumn.Expression = "Parent(TabMansione_Anagrafe).NomeMansione"
        End Sub
        
    End Class
    
End Class
