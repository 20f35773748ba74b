Option Strict Off
Option Explicit On

Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "DtsArcDipPens"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsArcDipPens.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnagrafe = New AnagrafeDataTable(False)
        MyBase.Tables.Add(Me.tableAnagrafe)
        Me.tableCompensiAggiuntivi = New CompensiAggiuntiviDataTable()
        MyBase.Tables.Add(Me.tableCompensiAggiuntivi)
        Me.tableCompensiMensiliTotali = New CompensiMensiliTotaliDataTable(False)
        MyBase.Tables.Add(Me.tableCompensiMensiliTotali)
        Me.tableDatiPeriodiPensione = New DatiPeriodiPensioneDataTable()
        MyBase.Tables.Add(Me.tableDatiPeriodiPensione)
        Me.tableServiziPreruolo = New ServiziPreruoloDataTable(False)
        MyBase.Tables.Add(Me.tableServiziPreruolo)
        Me.tableTabMansione = New TabMansioneDataTable()
        MyBase.Tables.Add(Me.tableTabMansione)
        Me.tableServiziRuolo = New ServiziRuoloDataTable(False)
        MyBase.Tables.Add(Me.tableServiziRuolo)
        Me.tableDatiMesi = New DatiMesiDataTable()
        MyBase.Tables.Add(Me.tableDatiMesi)
        Me.tableTipoPreruolo = New TipoPreruoloDataTable()
        MyBase.Tables.Add(Me.tableTipoPreruolo)
        Me.tableBakAnagrafe_Vecchio = New BakAnagrafe_VecchioDataTable()
        MyBase.Tables.Add(Me.tableBakAnagrafe_Vecchio)
        Me.tableAnagrafe_Residenza = New Anagrafe_ResidenzaDataTable()
        MyBase.Tables.Add(Me.tableAnagrafe_Residenza)
        Dim fkc As ForeignKeyConstraint
        fkc = New ForeignKeyConstraint("AnagrafeCompensiAggiuntivi", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableCompensiAggiuntivi.CodiceLavoratoreColumn})
        Me.tableCompensiAggiuntivi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New ForeignKeyConstraint("AnagrafeCompensiMensiliTotali", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableCompensiMensiliTotali.CodiceLavoratoreColumn})
        Me.tableCompensiMensiliTotali.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New ForeignKeyConstraint("AnagrafeDatiPeriodiPensione", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableDatiPeriodiPensione.CodiceLavoratoreColumn})
        Me.tableDatiPeriodiPensione.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New ForeignKeyConstraint("AnagrafeServiziPreruolo", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableServiziPreruolo.CodiceLavoratoreColumn})
        Me.tableServiziPreruolo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New ForeignKeyConstraint("AnagrafeServiziRuolo", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableServiziRuolo.CodiceLavoratoreColumn})
        Me.tableServiziRuolo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New ForeignKeyConstraint("FK_Anagrafe_Anagrafe_Residenza", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableAnagrafe_Residenza.CodiceLavoratoreColumn})
        Me.tableAnagrafe_Residenza.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationAnagrafeCompensiAggiuntivi = New Global.System.Data.DataRelation("AnagrafeCompensiAggiuntivi", New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tableCompensiAggiuntivi.CodiceLavoratoreColumn}, False)
        Me.Relations.Add(Me.relationAnagrafeCompensiAggiuntivi)
        Me.relationAnagrafeCompensiMensiliTotali = New Global.System.Data.DataRelation("AnagrafeCompensiMensiliTotali", New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tableCompensiMensiliTotali.CodiceLavoratoreColumn}, False)
        Me.Relations.Add(Me.relationAnagrafeCompensiMensiliTotali)
        Me.relationAnagrafeDatiPeriodiPensione = New Global.System.Data.DataRelation("AnagrafeDatiPeriodiPensione", New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tableDatiPeriodiPensione.CodiceLavoratoreColumn}, False)
        Me.Relations.Add(Me.relationAnagrafeDatiPeriodiPensione)
        Me.relationAnagrafeServiziPreruolo = New Global.System.Data.DataRelation("AnagrafeServiziPreruolo", New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tableServiziPreruolo.CodiceLavoratoreColumn}, False)
        Me.Relations.Add(Me.relationAnagrafeServiziPreruolo)
        Me.relationAnagrafeServiziRuolo = New Global.System.Data.DataRelation("AnagrafeServiziRuolo", New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tableServiziRuolo.CodiceLavoratoreColumn}, False)
        Me.Relations.Add(Me.relationAnagrafeServiziRuolo)
        Me.relationFK_Anagrafe_Anagrafe_Residenza = New Global.System.Data.DataRelation("FK_Anagrafe_Anagrafe_Residenza", New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafe_Residenza.CodiceLavoratoreColumn}, False)
        Me.Relations.Add(Me.relationFK_Anagrafe_Anagrafe_Residenza)
        Me.relationTabMansione_Anagrafe = New Global.System.Data.DataRelation("TabMansione_Anagrafe", New Global.System.Data.DataColumn() {Me.tableTabMansione.CodiceMansioneColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafe.CodiceMansioneImmissioneColumn}, False)
        Me.Relations.Add(Me.relationTabMansione_Anagrafe)
        Me.relationTipoPreruolo_ServiziPreruolo = New Global.System.Data.DataRelation("TipoPreruolo_ServiziPreruolo", New Global.System.Data.DataColumn() {Me.tableTipoPreruolo.CodiceTipoPreruoloColumn}, New Global.System.Data.DataColumn() {Me.tableServiziPreruolo.CodiceTipoPreruoloColumn}, False)
        Me.Relations.Add(Me.relationTipoPreruolo_ServiziPreruolo)
        Me.relationTabMansione_ServiziRuolo = New Global.System.Data.DataRelation("TabMansione_ServiziRuolo", New Global.System.Data.DataColumn() {Me.tableTabMansione.CodiceMansioneColumn}, New Global.System.Data.DataColumn() {Me.tableServiziRuolo.CodiceMansioneColumn}, False)
        Me.Relations.Add(Me.relationTabMansione_ServiziRuolo)
        Me.relationTabMansione_ServiziPreruolo = New Global.System.Data.DataRelation("TabMansione_ServiziPreruolo", New Global.System.Data.DataColumn() {Me.tableTabMansione.CodiceMansioneColumn}, New Global.System.Data.DataColumn() {Me.tableServiziPreruolo.CodiceMansioneColumn}, False)
        Me.Relations.Add(Me.relationTabMansione_ServiziPreruolo)
    End Sub
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAnagrafe() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCompensiAggiuntivi() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCompensiMensiliTotali() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDatiPeriodiPensione() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeServiziPreruolo() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTabMansione() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeServiziRuolo() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDatiMesi() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTipoPreruolo() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeBakAnagrafe_Vecchio() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAnagrafe_Residenza() As Boolean
        Return False
    End Function
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsArcDipPens = New DtsArcDipPens()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitExpressions()
        Me.Anagrafe.CognomeNomeColumn.Expression = "Cognome + ' ' + Nome"
        Me.Anagrafe.NomeMansioneColumn.Expression = "Parent(TabMansione_Anagrafe).NomeMansione"
        Me.CompensiMensiliTotali.TotaleStipendioColumn.Expression = "isNUll(Stipendio,0) +isnull(IIS,0)+isnull(AltriCompensi01,0)+isnull(AltriCompensi02,0)"
        Me.ServiziPreruolo.TipoPreruoloColumn.Expression = "Parent(TipoPreruolo_ServiziPreruolo).TipoPreruolo"
        Me.ServiziPreruolo.OreMansioneColumn.Expression = "Parent(TabMansione_ServiziPreRuolo).OreMansione"
        Me.ServiziPreruolo.NomeMansioneColumn.Expression = "Parent(TabMansione_ServiziPreruolo).NomeMansione"
        Me.ServiziRuolo.NomeMansioneColumn.Expression = "Parent(TabMansione_ServiziRuolo).NomeMansione"
        Me.ServiziRuolo.OreMansioneColumn.Expression = "Parent(TabMansione_ServiziRuolo).OreMansione"
    End Sub
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AnagrafeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagrafeRow)

        Private columnCodiceLavoratore As Global.System.Data.DataColumn

        Private columnCognome As Global.System.Data.DataColumn

        Private columnNome As Global.System.Data.DataColumn

        Private columnDataNascita As Global.System.Data.DataColumn

        Private columnSesso As Global.System.Data.DataColumn

        Private columnCodice_Coniuge As Global.System.Data.DataColumn

        Private columnFigliMinori3Anni As Global.System.Data.DataColumn

        Private columnFigliMaggiori3Anni As Global.System.Data.DataColumn

        Private columnAltriFamiliari As Global.System.Data.DataColumn

        Private columnCodicePensione As Global.System.Data.DataColumn

        Private columnMesePensione As Global.System.Data.DataColumn

        Private columnAnnoPensione As Global.System.Data.DataColumn

        Private columnDataPensione As Global.System.Data.DataColumn

        Private columnTipoCalcoloPensione As Global.System.Data.DataColumn

        Private columnCodiceCessazione As Global.System.Data.DataColumn

        Private columnDataCessazione As Global.System.Data.DataColumn

        Private columnMeseCalcoloStipendio As Global.System.Data.DataColumn

        Private columnAnnoCalcoloStipendio As Global.System.Data.DataColumn

        Private columnDataCalcoloStipendio As Global.System.Data.DataColumn

        Private columnMeseCalcolo As Global.System.Data.DataColumn

        Private columnAnnoCalcolo As Global.System.Data.DataColumn

        Private columnMesiConvenzionali As Global.System.Data.DataColumn

        Private columnCkOrfanoDiGuerra As Global.System.Data.DataColumn

        Private columnMansionePensionamento As Global.System.Data.DataColumn

        Private columnDataImmissioneGiuridica As Global.System.Data.DataColumn

        Private columnDataImmissioneEconomica As Global.System.Data.DataColumn

        Private columnCodiceMansioneImmissione As Global.System.Data.DataColumn

        Private columnDataInizioContributivo As Global.System.Data.DataColumn

        Private columnDataInizioTFR As Global.System.Data.DataColumn

        Private columnAnniPreruolo As Global.System.Data.DataColumn

        Private columnMesiPreruolo As Global.System.Data.DataColumn

        Private columnGiorniPreruolo As Global.System.Data.DataColumn

        Private columnAnniMilitare As Global.System.Data.DataColumn

        Private columnMesiMilitare As Global.System.Data.DataColumn

        Private columnGiorniMilitare As Global.System.Data.DataColumn

        Private columnDataRicostruzioneCarriera As Global.System.Data.DataColumn

        Private columnCodiceComuneNasc As Global.System.Data.DataColumn

        Private columnPersoneACarico As Global.System.Data.DataColumn

        Private columnOpzioneTuttoContributivo As Global.System.Data.DataColumn

        Private columnCognomeNome As Global.System.Data.DataColumn

        Private columnNomeMansione As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            Me.New(False)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New()
            Me.TableName = "Anagrafe"
            Me.BeginInit()
            Me.InitClass()
            If initExpressions Then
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
        Public ReadOnly Property CodiceLavoratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceLavoratore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DataNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataNascita
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSesso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Codice_ConiugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Coniuge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FigliMinori3AnniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFigliMinori3Anni
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FigliMaggiori3AnniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFigliMaggiori3Anni
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AltriFamiliariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltriFamiliari
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodicePensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodicePensione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MesePensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesePensione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnoPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoPensione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DataPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPensione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TipoCalcoloPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcoloPensione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodiceCessazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceCessazione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DataCessazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCessazione
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MeseCalcoloStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeseCalcoloStipendio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnoCalcoloStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoCalcoloStipendio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DataCalcoloStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCalcoloStipendio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MeseCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeseCalcolo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoCalcolo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MesiConvenzionaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiConvenzionali
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CkOrfanoDiGuerraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCkOrfanoDiGuerra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MansionePensionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMansionePensionamento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DataImmissioneGiuridicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataImmissioneGiuridica
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DataImmissioneEconomicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataImmissioneEconomica
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AnagrafeRowChanging As AnagrafeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AnagrafeRowChanged As AnagrafeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AnagrafeRowDeleting As AnagrafeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AnagrafeRowDeleted As AnagrafeRowChangeEventHandler

    End Class

End Class
