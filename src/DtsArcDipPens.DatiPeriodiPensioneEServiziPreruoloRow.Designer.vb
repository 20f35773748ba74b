Option Strict Off
Option Explicit On

Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiPeriodiPensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiPeriodiPensione.AnniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anni' nella tabella 'DatiPeriodiPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiPeriodiPensione.MesiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mesi' nella tabella 'DatiPeriodiPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giorni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiPeriodiPensione.GiorniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giorni' nella tabella 'DatiPeriodiPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.GiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidoPensione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiPeriodiPensione.ValidoPensioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValidoPensione' nella tabella 'DatiPeriodiPensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.ValidoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidoBuonuscita() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiPeriodiPensione.ValidoBuonuscitaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValidoBuonuscita' nella tabella 'DatiPeriodiPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.ValidoBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnagrafeRow() As AnagrafeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AnagrafeDatiPeriodiPensione")),AnagrafeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AnagrafeDatiPeriodiPensione"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniNull() As Boolean
            Return Me.IsNull(Me.tableDatiPeriodiPensione.AnniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniNull()
            Me(Me.tableDatiPeriodiPensione.AnniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiNull() As Boolean
            Return Me.IsNull(Me.tableDatiPeriodiPensione.MesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiNull()
            Me(Me.tableDatiPeriodiPensione.MesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniNull() As Boolean
            Return Me.IsNull(Me.tableDatiPeriodiPensione.GiorniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniNull()
            Me(Me.tableDatiPeriodiPensione.GiorniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValidoPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiPeriodiPensione.ValidoPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValidoPensioneNull()
            Me(Me.tableDatiPeriodiPensione.ValidoPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValidoBuonuscitaNull() As Boolean
            Return Me.IsNull(Me.tableDatiPeriodiPensione.ValidoBuonuscitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValidoBuonuscitaNull()
            Me(Me.tableDatiPeriodiPensione.ValidoBuonuscitaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ServiziPreruoloRow
        Inherits Global.System.Data.DataRow
        
        Private tableServiziPreruolo As ServiziPreruoloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServiziPreruolo = CType(Me.Table,ServiziPreruoloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableServiziPreruolo.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableServiziPreruolo.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizio() As Date
            Get
                Return CType(Me(Me.tableServiziPreruolo.DataInizioColumn),Date)
            End Get
            Set
                Me(Me.tableServiziPreruolo.DataInizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataFine() As Date
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.DataFineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFine' nella tabella 'ServiziPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.DataFineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.CodiceMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'ServiziPreruolo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrarioSvolto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.OrarioSvoltoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioSvolto' nella tabella 'ServiziPreruolo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.OrarioSvoltoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoPreruolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.CodiceTipoPreruoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoPreruolo' nella tabella 'ServiziPreruolo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.CodiceTipoPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoRuolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.CodiceTipoRuoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoRuolo' nella tabella 'ServiziPreruolo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.CodiceTipoRuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoPreruolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.TipoPreruoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPreruolo' nella tabella 'ServiziPreruolo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.TipoPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.OreMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreMansione' nella tabella 'ServiziPreruolo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.OreMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.NomeMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMansione' nella tabella 'ServiziPreruolo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.NomeMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anni' nella tabella 'ServiziPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mesi' nella tabella 'ServiziPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giorni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruolo.GiorniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giorni' nella tabella 'ServiziPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruolo.GiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnagrafeRow() As AnagrafeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AnagrafeServiziPreruolo")),AnagrafeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AnagrafeServiziPreruolo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoPreruoloRow() As TipoPreruoloRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TipoPreruolo_ServiziPreruolo")),TipoPreruoloRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TipoPreruolo_ServiziPreruolo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TabMansioneRow() As TabMansioneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TabMansione_ServiziPreruolo")),TabMansioneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TabMansione_ServiziPreruolo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataFineNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.DataFineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataFineNull()
            Me(Me.tableServiziPreruolo.DataFineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMansioneNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.CodiceMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMansioneNull()
            Me(Me.tableServiziPreruolo.CodiceMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrarioSvoltoNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.OrarioSvoltoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrarioSvoltoNull()
            Me(Me.tableServiziPreruolo.OrarioSvoltoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoPreruoloNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.CodiceTipoPreruoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoPreruoloNull()
            Me(Me.tableServiziPreruolo.CodiceTipoPreruoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoRuoloNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.CodiceTipoRuoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoRuoloNull()
            Me(Me.tableServiziPreruolo.CodiceTipoRuoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoPreruoloNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.TipoPreruoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoPreruoloNull()
            Me(Me.tableServiziPreruolo.TipoPreruoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreMansioneNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.OreMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOreMansioneNull()
            Me(Me.tableServiziPreruolo.OreMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeMansioneNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.NomeMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeMansioneNull()
            Me(Me.tableServiziPreruolo.NomeMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.AnniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniNull()
            Me(Me.tableServiziPreruolo.AnniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.MesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiNull()
            Me(Me.tableServiziPreruolo.MesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniNull() As Boolean
            Return Me.IsNull(Me.tableServiziPreruolo.GiorniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniNull()
            Me(Me.tableServiziPreruolo.GiorniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TabMansioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabMansione As TabMansioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabMansione = CType(Me.Table,TabMansioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansione() As Short
            Get
                Return CType(Me(Me.tableTabMansione.CodiceMansioneColumn),Short)
            End Get
            Set
                Me(Me.tableTabMansione.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.NomeMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMansione' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.NomeMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MansionePrecede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMansione.MansionePrecedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MansionePrecede' nella tabella 'TabMansione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMansione.MansionePrecedeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
