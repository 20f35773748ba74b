Option Strict Off
Option Explicit On

Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BakAnagrafe_VecchioDataTable
        Inherits Global.System.Data.TypedTableBase(Of BakAnagrafe_VecchioRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiConvenzionaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiConvenzionali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CkOrfanoDiGuerraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCkOrfanoDiGuerra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MansionePensionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMansionePensionamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataImmissioneGiuridicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataImmissioneGiuridica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataImmissioneEconomicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataImmissioneEconomica
            End Get
        End Property
        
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
        Public ReadOnly Property CapResidenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapResidenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceComuneResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceComuneRes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataRiferimentoDatiPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataRiferimentoDatiPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BakAnagrafe_VecchioRow
            Get
                Return CType(Me.Rows(index),BakAnagrafe_VecchioRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBakAnagrafe_VecchioRow(ByVal row As BakAnagrafe_VecchioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBakAnagrafe_VecchioRow( _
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
                    ByVal DataPensione As Date,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal CodiceCessazione As String,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataCalcoloStipendio As Date,  _
                    ByVal MeseCalcolo As Integer,  _
                    ByVal AnnoCalcolo As Integer,  _
                    ByVal MesiConvenzionali As Integer,  _
                    ByVal CkOrfanoDiGuerra As Short,  _
                    ByVal MansionePensionamento As String,  _
                    ByVal DataImmissioneGiuridica As Date,  _
                    ByVal DataImmissioneEconomica As Date,  _
                    ByVal CodiceMansioneImmissione As Short,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal AnniPreruolo As Integer,  _
                    ByVal MesiPreruolo As Integer,  _
                    ByVal GiorniPreruolo As Integer,  _
                    ByVal DataRicostruzioneCarriera As Date,  _
                    ByVal CodiceComuneNasc As String,  _
                    ByVal CapResidenza As String,  _
                    ByVal Domicilio As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal CodiceComuneRes As String,  _
                    ByVal DataRiferimentoDatiPensione As Date,  _
                    ByVal Telefono As String,  _
                    ByVal PersoneACarico As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal NomeMansione As String) As BakAnagrafe_VecchioRow
            Dim rowBakAnagrafe_VecchioRow As BakAnagrafe_VecchioRow = CType(Me.NewRow,BakAnagrafe_VecchioRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, Cognome, Nome, DataNascita, Sesso, Codice_Coniuge, FigliMinori3Anni, FigliMaggiori3Anni, AltriFamiliari, CodicePensione, DataPensione, TipoCalcoloPensione, CodiceCessazione, DataCessazione, DataCalcoloStipendio, MeseCalcolo, AnnoCalcolo, MesiConvenzionali, CkOrfanoDiGuerra, MansionePensionamento, DataImmissioneGiuridica, DataImmissioneEconomica, CodiceMansioneImmissione, DataInizioContributivo, DataInizioTFR, AnniPreruolo, MesiPreruolo, GiorniPreruolo, DataRicostruzioneCarriera, CodiceComuneNasc, CapResidenza, Domicilio, CodiceFiscale, CodiceComuneRes, DataRiferimentoDatiPensione, Telefono, PersoneACarico, OpzioneTuttoContributivo, NomeMansione}
            rowBakAnagrafe_VecchioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBakAnagrafe_VecchioRow)
            Return rowBakAnagrafe_VecchioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BakAnagrafe_VecchioDataTable = CType(MyBase.Clone,BakAnagrafe_VecchioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BakAnagrafe_VecchioDataTable()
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
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnTipoCalcoloPensione = MyBase.Columns("TipoCalcoloPensione")
            Me.columnCodiceCessazione = MyBase.Columns("CodiceCessazione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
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
            Me.columnDataRicostruzioneCarriera = MyBase.Columns("DataRicostruzioneCarriera")
            Me.columnCodiceComuneNasc = MyBase.Columns("CodiceComuneNasc")
            Me.columnCapResidenza = MyBase.Columns("CapResidenza")
            Me.columnDomicilio = MyBase.Columns("Domicilio")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnCodiceComuneRes = MyBase.Columns("CodiceComuneRes")
            Me.columnDataRiferimentoDatiPensione = MyBase.Columns("DataRiferimentoDatiPensione")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnPersoneACarico = MyBase.Columns("PersoneACarico")
            Me.columnOpzioneTuttoContributivo = MyBase.Columns("OpzioneTuttoContributivo")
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
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnTipoCalcoloPensione = New Global.System.Data.DataColumn("TipoCalcoloPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloPensione)
            Me.columnCodiceCessazione = New Global.System.Data.DataColumn("CodiceCessazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCessazione)
            Me.columnDataCessazione = New Global.System.Data.DataColumn("DataCessazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCessazione)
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
            Me.columnDataRicostruzioneCarriera = New Global.System.Data.DataColumn("DataRicostruzioneCarriera", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRicostruzioneCarriera)
            Me.columnCodiceComuneNasc = New Global.System.Data.DataColumn("CodiceComuneNasc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceComuneNasc)
            Me.columnCapResidenza = New Global.System.Data.DataColumn("CapResidenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapResidenza)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnCodiceComuneRes = New Global.System.Data.DataColumn("CodiceComuneRes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceComuneRes)
            Me.columnDataRiferimentoDatiPensione = New Global.System.Data.DataColumn("DataRiferimentoDatiPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRiferimentoDatiPensione)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnPersoneACarico = New Global.System.Data.DataColumn("PersoneACarico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersoneACarico)
            Me.columnOpzioneTuttoContributivo = New Global.System.Data.DataColumn("OpzioneTuttoContributivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneTuttoContributivo)
            Me.columnNomeMansione = New Global.System.Data.DataColumn("NomeMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMansione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore}, false))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.Unique = true
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnCognome.MaxLength = 50
            Me.columnNome.MaxLength = 50
            Me.columnSesso.MaxLength = 1
            Me.columnCodicePensione.MaxLength = 3
            Me.columnTipoCalcoloPensione.MaxLength = 50
            Me.columnCodiceCessazione.MaxLength = 4
            Me.columnMansionePensionamento.MaxLength = 3
            Me.columnCodiceComuneNasc.MaxLength = 4
            Me.columnCapResidenza.MaxLength = 5
            Me.columnDomicilio.MaxLength = 50
            Me.columnCodiceFiscale.MaxLength = 16
            Me.columnCodiceComuneRes.MaxLength = 4
            Me.columnTelefono.MaxLength = 15
            Me.columnPersoneACarico.MaxLength = 5
            Me.columnNomeMansione.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBakAnagrafe_VecchioRow() As BakAnagrafe_VecchioRow
            Return CType(Me.NewRow,BakAnagrafe_VecchioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BakAnagrafe_VecchioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BakAnagrafe_VecchioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BakAnagrafe_VecchioRowChangedEvent) Is Nothing) Then
                RaiseEvent BakAnagrafe_VecchioRowChanged(Me, New BakAnagrafe_VecchioRowChangeEvent(CType(e.Row,BakAnagrafe_VecchioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BakAnagrafe_VecchioRowChangingEvent) Is Nothing) Then
                RaiseEvent BakAnagrafe_VecchioRowChanging(Me, New BakAnagrafe_VecchioRowChangeEvent(CType(e.Row,BakAnagrafe_VecchioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BakAnagrafe_VecchioRowDeletedEvent) Is Nothing) Then
                RaiseEvent BakAnagrafe_VecchioRowDeleted(Me, New BakAnagrafe_VecchioRowChangeEvent(CType(e.Row,BakAnagrafe_VecchioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BakAnagrafe_VecchioRowDeletingEvent) Is Nothing) Then
                RaiseEvent BakAnagrafe_VecchioRowDeleting(Me, New BakAnagrafe_VecchioRowChangeEvent(CType(e.Row,BakAnagrafe_VecchioRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
