Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiUtiliPensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataPensioneAnticipata_ForneroNull()
            Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_ForneroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataPensioneAnticipata_Quota100Null() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.DataPensioneAnticipata_Quota100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataPensioneAnticipata_Quota100Null()
            Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_Quota100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpiegaNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.SpiegaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpiegaNull()
            Me(Me.tableDatiUtiliPensione.SpiegaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RiepilogoImportiStipendiRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiepilogoImportiStipendi As RiepilogoImportiStipendiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiepilogoImportiStipendi = CType(Me.Table,RiepilogoImportiStipendiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Short
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi.CodiceMotivazioneColumn),Short)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoMotivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.TipoMotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMotivazione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.TipoMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi.DataCorrenteColumn),Date)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.DataCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoClasseStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.AnnoClasseStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStipendio' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.AnnoClasseStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseFunzione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ClasseFunzioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseFunzione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ClasseFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosizioneStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.PosizioneStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PosizioneStipendio' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.PosizioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.MansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mansione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.MansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreContratto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreContrattoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreContratto' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreInPiu() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreInPiuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreInPiu' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreInPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreAggiuntive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreAggiuntiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stipendio() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.StipendioColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stipendio' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.FunzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Funzione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.FunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contingenza() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ContingenzaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoFisso() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ImportoFissoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoFisso' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ImportoFissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompensoOreAggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.CompensoOreAggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoOreAggiuntive' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CompensoOreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompensoOreInPiu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.CompensoOreInPiuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoOreInPiu' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CompensoOreInPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vacanza() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.VacanzaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vacanza' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdPersonam() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.AdPersonamColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonam' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aumento() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.AumentoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumento' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAggiuntivoPensione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoPensioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoPensione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAggiuntivoBuonuscita() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoBuonuscitaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoBuonuscita' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Varia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.VariaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Varia' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.VariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoMotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.TipoMotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoMotivazioneNull()
            Me(Me.tableRiepilogoImportiStipendi.TipoMotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoClasseStipendioNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.AnnoClasseStipendioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoClasseStipendioNull()
            Me(Me.tableRiepilogoImportiStipendi.AnnoClasseStipendioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseFunzioneNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.ClasseFunzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseFunzioneNull()
            Me(Me.tableRiepilogoImportiStipendi.ClasseFunzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosizioneStipendioNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.PosizioneStipendioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosizioneStipendioNull()
            Me(Me.tableRiepilogoImportiStipendi.PosizioneStipendioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMansioneNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.MansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMansioneNull()
            Me(Me.tableRiepilogoImportiStipendi.MansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreFatteNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.OreFatteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOreFatteNull()
            Me(Me.tableRiepilogoImportiStipendi.OreFatteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreContrattoNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.OreContrattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOreContrattoNull()
            Me(Me.tableRiepilogoImportiStipendi.OreContrattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreInPiuNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.OreInPiuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOreInPiuNull()
            Me(Me.tableRiepilogoImportiStipendi.OreInPiuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRapportoOreNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.RapportoOreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRapportoOreNull()
            Me(Me.tableRiepilogoImportiStipendi.RapportoOreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreAggiuntiveNull() As Boolean
            Return Me.IsNull(Me.tableRiepilogoImportiStipendi.OreAggiuntiveColumn)
        End Function
        
    End Class
    
End Class
