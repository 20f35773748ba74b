Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RequisitiPensioneVecchiaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiDonnaDa2011PubNull()
            Me(Me.tableRequisitiPensioneVecchiaia.MesiDonnaDa2011PubColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ImportoMassimoPensionabileQuotaARow
        Inherits Global.System.Data.DataRow
        
        Private tableImportoMassimoPensionabileQuotaA As ImportoMassimoPensionabileQuotaADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportoMassimoPensionabileQuotaA = CType(Me.Table,ImportoMassimoPensionabileQuotaADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.AnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'ImportoMassimoPensionabileQuotaA' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.ImportoBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoBase' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "A' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.ImportoBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ulteriore33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore33Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ulteriore33' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "A' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ulteriore66() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore66Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ulteriore66' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "A' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Massimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.MassimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Massimo' nella tabella 'ImportoMassimoPensionabileQuotaA' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.MassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSuBase() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuBaseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuBase' nella tabella 'ImportoMassimoPension"& _ 
                            "abileQuotaA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSu33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu33' nella tabella 'ImportoMassimoPensionabileQ"& _ 
                            "uotaA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSu66() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu66Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu66' nella tabella 'ImportoMassimoPensionabileQ"& _ 
                            "uotaA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSuMassimo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuMassimoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuMassimo' nella tabella 'ImportoMassimoPensionab"& _ 
                            "ileQuotaA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaA.TipoValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoValuta' nella tabella 'ImportoMassimoPensionabileQuotaA'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaA.TipoValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.AnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoNull()
            Me(Me.tableImportoMassimoPensionabileQuotaA.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportoBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.ImportoBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportoBaseNull()
            Me(Me.tableImportoMassimoPensionabileQuotaA.ImportoBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUlteriore33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUlteriore33Null()
            Me(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUlteriore66Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore66Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUlteriore66Null()
            Me(Me.tableImportoMassimoPensionabileQuotaA.Ulteriore66Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMassimoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.MassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMassimoNull()
            Me(Me.tableImportoMassimoPensionabileQuotaA.MassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentualeSuBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentualeSuBaseNull()
            Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentualeSu33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentualeSu33Null()
            Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentualeSu66Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu66Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentualeSu66Null()
            Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSu66Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentualeSuMassimoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentualeSuMassimoNull()
            Me(Me.tableImportoMassimoPensionabileQuotaA.PercentualeSuMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoValutaNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaA.TipoValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoValutaNull()
            Me(Me.tableImportoMassimoPensionabileQuotaA.TipoValutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ImportoMassimoPensionabileQuotaBRow
        Inherits Global.System.Data.DataRow
        
        Private tableImportoMassimoPensionabileQuotaB As ImportoMassimoPensionabileQuotaBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportoMassimoPensionabileQuotaB = CType(Me.Table,ImportoMassimoPensionabileQuotaBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.AnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'ImportoMassimoPensionabileQuotaB' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.ImportoBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoBase' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "B' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.ImportoBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ulteriore33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore33Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ulteriore33' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "B' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ulteriore66() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore66Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ulteriore66' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "B' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ulteriore90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ulteriore90' nella tabella 'ImportoMassimoPensionabileQuota"& _ 
                            "B' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Massimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.MassimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Massimo' nella tabella 'ImportoMassimoPensionabileQuotaB' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.MassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSuBase() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSuBaseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuBase' nella tabella 'ImportoMassimoPension"& _ 
                            "abileQuotaB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSuBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSu33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSu33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu33' nella tabella 'ImportoMassimoPensionabileQ"& _ 
                            "uotaB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSu33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSu66() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSu66Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu66' nella tabella 'ImportoMassimoPensionabileQ"& _ 
                            "uotaB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSu66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSu90() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSu90Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSu90' nella tabella 'ImportoMassimoPensionabileQ"& _ 
                            "uotaB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSu90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeSuMassimo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSuMassimoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeSuMassimo' nella tabella 'ImportoMassimoPensionab"& _ 
                            "ileQuotaB' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.PercentualeSuMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportoMassimoPensionabileQuotaB.TipoValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoValuta' nella tabella 'ImportoMassimoPensionabileQuotaB'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportoMassimoPensionabileQuotaB.TipoValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaB.AnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoNull()
            Me(Me.tableImportoMassimoPensionabileQuotaB.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportoBaseNull() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaB.ImportoBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportoBaseNull()
            Me(Me.tableImportoMassimoPensionabileQuotaB.ImportoBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUlteriore33Null() As Boolean
            Return Me.IsNull(Me.tableImportoMassimoPensionabileQuotaB.Ulteriore33Column)
        End Function
        
    End Class
    
End Class
