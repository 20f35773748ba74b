Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PercentualePensioneContributivoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_7Null() As Boolean
            Return Me.IsNull(Me.tablePercentualePensioneContributivo._7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_7Null()
            Me(Me.tablePercentualePensioneContributivo._7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_8Null() As Boolean
            Return Me.IsNull(Me.tablePercentualePensioneContributivo._8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_8Null()
            Me(Me.tablePercentualePensioneContributivo._8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_9Null() As Boolean
            Return Me.IsNull(Me.tablePercentualePensioneContributivo._9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_9Null()
            Me(Me.tablePercentualePensioneContributivo._9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_10Null() As Boolean
            Return Me.IsNull(Me.tablePercentualePensioneContributivo._10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_10Null()
            Me(Me.tablePercentualePensioneContributivo._10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_11Null() As Boolean
            Return Me.IsNull(Me.tablePercentualePensioneContributivo._11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_11Null()
            Me(Me.tablePercentualePensioneContributivo._11Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RequisitiPensioneAnticipataRow
        Inherits Global.System.Data.DataRow
        
        Private tableRequisitiPensioneAnticipata As RequisitiPensioneAnticipataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRequisitiPensioneAnticipata = CType(Me.Table,RequisitiPensioneAnticipataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'RequisitiPensioneAnticipata' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniUomo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.AnniUomoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniUomo' nella tabella 'RequisitiPensioneAnticipata' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.AnniUomoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiUomoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomo' nella tabella 'RequisitiPensioneAnticipata' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiUomoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomoTotale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiUomoTotaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomoTotale' nella tabella 'RequisitiPensioneAnticipata'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiUomoTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomoDa2011() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiUomoDa2011Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomoDa2011' nella tabella 'RequisitiPensioneAnticipata'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiUomoDa2011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniDonna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.AnniDonnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDonna' nella tabella 'RequisitiPensioneAnticipata' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.AnniDonnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonna' nella tabella 'RequisitiPensioneAnticipata' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaTotale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaTotaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaTotale' nella tabella 'RequisitiPensioneAnticipata'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaDa2011() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaDa2011Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaDa2011' nella tabella 'RequisitiPensioneAnticipata"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaDa2011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.Anno_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno_A' nella tabella 'RequisitiPensioneAnticipata' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.Anno_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.AumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumento' nella tabella 'RequisitiPensioneAnticipata' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniUomo_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.AnniUomo_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniUomo_A' nella tabella 'RequisitiPensioneAnticipata' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.AnniUomo_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomo_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiUomo_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomo_A' nella tabella 'RequisitiPensioneAnticipata' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiUomo_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomoTotale_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiUomoTotale_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomoTotale_A' nella tabella 'RequisitiPensioneAnticipat"& _ 
                            "a' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiUomoTotale_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUomoDa2011_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiUomoDa2011_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUomoDa2011_A' nella tabella 'RequisitiPensioneAnticipata"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiUomoDa2011_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniDonna_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.AnniDonna_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDonna_A' nella tabella 'RequisitiPensioneAnticipata' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.AnniDonna_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonna_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiDonna_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonna_A' nella tabella 'RequisitiPensioneAnticipata' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiDonna_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaTotale_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaTotale_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaTotale_A' nella tabella 'RequisitiPensioneAnticipat"& _ 
                            "a' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaTotale_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDonnaDa2011_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaDa2011_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDonnaDa2011_A' nella tabella 'RequisitiPensioneAnticipata"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaDa2011_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.AnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoNull()
            Me(Me.tableRequisitiPensioneAnticipata.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniUomoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.AnniUomoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniUomoNull()
            Me(Me.tableRequisitiPensioneAnticipata.AnniUomoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiUomoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoNull()
            Me(Me.tableRequisitiPensioneAnticipata.MesiUomoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoTotaleNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiUomoTotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoTotaleNull()
            Me(Me.tableRequisitiPensioneAnticipata.MesiUomoTotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoDa2011Null() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiUomoDa2011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoDa2011Null()
            Me(Me.tableRequisitiPensioneAnticipata.MesiUomoDa2011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniDonnaNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.AnniDonnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniDonnaNull()
            Me(Me.tableRequisitiPensioneAnticipata.AnniDonnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiDonnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaNull()
            Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaTotaleNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiDonnaTotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaTotaleNull()
            Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaTotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiDonnaDa2011Null() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiDonnaDa2011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaDa2011Null()
            Me(Me.tableRequisitiPensioneAnticipata.MesiDonnaDa2011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnno_ANull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.Anno_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnno_ANull()
            Me(Me.tableRequisitiPensioneAnticipata.Anno_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAumentoNull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.AumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAumentoNull()
            Me(Me.tableRequisitiPensioneAnticipata.AumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniUomo_ANull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.AnniUomo_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniUomo_ANull()
            Me(Me.tableRequisitiPensioneAnticipata.AnniUomo_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomo_ANull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiUomo_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomo_ANull()
            Me(Me.tableRequisitiPensioneAnticipata.MesiUomo_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiUomoTotale_ANull() As Boolean
            Return Me.IsNull(Me.tableRequisitiPensioneAnticipata.MesiUomoTotale_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiUomoTotale_ANull()
            Me(Me.tableRequisitiPensioneAnticipata.MesiUomoTotale_AColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
