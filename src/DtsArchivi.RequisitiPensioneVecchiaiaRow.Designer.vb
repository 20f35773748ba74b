Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PercentualePensioneRetributivoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePercentualePensioneRetributivo As PercentualePensioneRetributivoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePercentualePensioneRetributivo = CType(Me.Table,PercentualePensioneRetributivoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_10Null()
            Me(Me.tablePercentualePensioneRetributivo._10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_11Null() As Boolean
            Return Me.IsNull(Me.tablePercentualePensioneRetributivo._11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_11Null()
            Me(Me.tablePercentualePensioneRetributivo._11Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RequisitiPensioneVecchiaiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRequisitiPensioneVecchiaia As RequisitiPensioneVecchiaiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRequisitiPensioneVecchiaia = CType(Me.Table,RequisitiPensioneVecchiaiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'RequisitiPensioneVecchiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aumento() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.AumentoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumento' nella tabella 'RequisitiPensioneVecchiaia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniUomo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.AnniUomoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniUomo' nella tabella 'RequisitiPensioneVecchiaia' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.AnniUomoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomo' nella tabella 'RequisitiPensioneVecchiaia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomoTotale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoTotaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomoTotale' nella tabella 'RequisitiPensioneVecchia"& _ 
                            "ia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomoDa2011() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoDa2011Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomoDa2011' nella tabella 'RequisitiPensioneVecchia"& _ 
                            "ia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoDa2011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniDonnaPri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDonnaPri' nella tabella 'RequisitiPensioneVecchiaia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaPri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaPri' nella tabella 'RequisitiPensioneVecchiaia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaTotalePri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaTotalePri' nella tabella 'RequisitiPensioneVecc"& _ 
                            "hiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaDa2011Pri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaDa2011Pri' nella tabella 'RequisitiPensioneVecc"& _ 
                            "hiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniDonnaAut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaAutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDonnaAut' nella tabella 'RequisitiPensioneVecchiaia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaAut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaAutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaAut' nella tabella 'RequisitiPensioneVecchiaia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaTotaleAut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotaleAutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaTotaleAut' nella tabella 'RequisitiPensioneVecc"& _ 
                            "hiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotaleAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaDa2011Aut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011AutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaDa2011Aut' nella tabella 'RequisitiPensioneVecc"& _ 
                            "hiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011AutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniDonnaPub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDonnaPub' nella tabella 'RequisitiPensioneVecchiaia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaPub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaPub' nella tabella 'RequisitiPensioneVecchiaia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaTotalePub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaTotalePub' nella tabella 'RequisitiPensioneVecc"& _ 
                            "hiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaDa2011Pub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaDa2011Pub' nella tabella 'RequisitiPensioneVecc"& _ 
                            "hiaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.AnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoNull()
            Me(Me.tableRequisitiPensioneVecchiaia.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAumentoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.AumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAumentoNull()
            Me(Me.tableRequisitiPensioneVecchiaia.AumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniUomoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.AnniUomoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniUomoNull()
            Me(Me.tableRequisitiPensioneVecchiaia.AnniUomoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiUomoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoTotaleNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiUomoTotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoTotaleNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoTotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoDa2011Null() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiUomoDa2011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoDa2011Null()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiUomoDa2011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniDonnaPriNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniDonnaPriNull()
            Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaPriNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaPriNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaTotalePriNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaTotalePriNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaDa2011PriNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaDa2011PriNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniDonnaAutNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.AnniDonnaAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniDonnaAutNull()
            Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaAutNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaAutNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaTotaleAutNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotaleAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaTotaleAutNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotaleAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaDa2011AutNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011AutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaDa2011AutNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011AutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniDonnaPubNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniDonnaPubNull()
            Me(Me.tableRequisitiPensioneVecchiaia.AnniDonnaPubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaPubNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaPubNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaPubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaTotalePubNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaTotalePubNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaTotalePubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaDa2011PubNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PubColumn)
        End Function
        
    End Class
    
End Class
