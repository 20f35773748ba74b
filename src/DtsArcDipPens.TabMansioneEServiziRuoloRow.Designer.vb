Option Strict Off
Option Explicit On

Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabMansioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreMansione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.OreMansioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreMansione' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.OreMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImmissioneInruolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.ImmissioneInruoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImmissioneInruolo' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.ImmissioneInruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.LivelloStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloStipendio' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.LivelloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InizioValidita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.InizioValiditaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InizioValidita' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.InizioValiditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FineValidita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.FineValiditaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FineValidita' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.FineValiditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoContratto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.TipoContrattoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoContratto' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.TipoContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dirigenti() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.DirigentiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dirigenti' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.DirigentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.TipoMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMansione' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.TipoMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeMansioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.NomeMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeMansioneNull()
            Me(Me.tableTabMansione.NomeMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMansionePrecedeNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.MansionePrecedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMansionePrecedeNull()
            Me(Me.tableTabMansione.MansionePrecedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreMansioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.OreMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOreMansioneNull()
            Me(Me.tableTabMansione.OreMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImmissioneInruoloNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.ImmissioneInruoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImmissioneInruoloNull()
            Me(Me.tableTabMansione.ImmissioneInruoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLivelloStipendioNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.LivelloStipendioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLivelloStipendioNull()
            Me(Me.tableTabMansione.LivelloStipendioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInizioValiditaNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.InizioValiditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInizioValiditaNull()
            Me(Me.tableTabMansione.InizioValiditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFineValiditaNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.FineValiditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFineValiditaNull()
            Me(Me.tableTabMansione.FineValiditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoContrattoNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.TipoContrattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoContrattoNull()
            Me(Me.tableTabMansione.TipoContrattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDirigentiNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.DirigentiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDirigentiNull()
            Me(Me.tableTabMansione.DirigentiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoMansioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMansione.TipoMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoMansioneNull()
            Me(Me.tableTabMansione.TipoMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAnagrafeRows() As AnagrafeRow()
            If (Me.Table.ChildRelations("TabMansione_Anagrafe") Is Nothing) Then
                Return New AnagrafeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TabMansione_Anagrafe")),AnagrafeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetServiziRuoloRows() As ServiziRuoloRow()
            If (Me.Table.ChildRelations("TabMansione_ServiziRuolo") Is Nothing) Then
                Return New ServiziRuoloRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TabMansione_ServiziRuolo")),ServiziRuoloRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetServiziPreruoloRows() As ServiziPreruoloRow()
            If (Me.Table.ChildRelations("TabMansione_ServiziPreruolo") Is Nothing) Then
                Return New ServiziPreruoloRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TabMansione_ServiziPreruolo")),ServiziPreruoloRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ServiziRuoloRow
        Inherits Global.System.Data.DataRow
        
        Private tableServiziRuolo As ServiziRuoloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServiziRuolo = CType(Me.Table,ServiziRuoloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableServiziRuolo.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableServiziRuolo.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizio() As Date
            Get
                Return CType(Me(Me.tableServiziRuolo.DataInizioColumn),Date)
            End Get
            Set
                Me(Me.tableServiziRuolo.DataInizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.CodiceMotivazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'ServiziRuolo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.CodiceMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'ServiziRuolo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoClasseStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.AnnoClasseStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStipendio' nella tabella 'ServiziRuolo' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.AnnoClasseStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeClasseStipendio() As String
            Get
                If Me.IsNomeClasseStipendioNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableServiziRuolo.NomeClasseStipendioColumn),String)
                End If
            End Get
            Set
                Me(Me.tableServiziRuolo.NomeClasseStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosizioneStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.PosizioneStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PosizioneStipendio' nella tabella 'ServiziRuolo' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.PosizioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrarioSvolto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.OrarioSvoltoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioSvolto' nella tabella 'ServiziRuolo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.OrarioSvoltoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreAggiuntive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.OreAggiuntiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'ServiziRuolo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniGiuriEconom() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.AnniGiuriEconomColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniGiuriEconom' nella tabella 'ServiziRuolo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.AnniGiuriEconomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiGiuriEconom() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.MesiGiuriEconomColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiGiuriEconom' nella tabella 'ServiziRuolo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.MesiGiuriEconomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniSoloEconom() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.AnniSoloEconomColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniSoloEconom' nella tabella 'ServiziRuolo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.AnniSoloEconomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiSoloEconom() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.MesiSoloEconomColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiSoloEconom' nella tabella 'ServiziRuolo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.MesiSoloEconomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAdPersonam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.ImportoAdPersonamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAdPersonam' nella tabella 'ServiziRuolo' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.ImportoAdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAggiuntivoPensione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.ImportoAggiuntivoPensioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoPensione' nella tabella 'ServiziRuolo'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.ImportoAggiuntivoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAggiuntivoBuonuscita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.ImportoAggiuntivoBuonuscitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoBuonuscita' nella tabella 'ServiziRuolo'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.ImportoAggiuntivoBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoImporto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.CodiceTipoImportoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoImporto' nella tabella 'ServiziRuolo' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.CodiceTipoImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.NomeMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMansione' nella tabella 'ServiziRuolo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.NomeMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziRuolo.OreMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreMansione' nella tabella 'ServiziRuolo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziRuolo.OreMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeClasseStipendioNull() As Boolean
            Return Me.IsNull(Me.tableServiziRuolo.NomeClasseStipendioColumn)
        End Function
        
    End Class
    
End Class
