Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagrafeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCompensiAggiuntiviRows() As CompensiAggiuntiviRow()
            If (Me.Table.ChildRelations("AnagrafeCompensiAggiuntivi") Is Nothing) Then
                Return New CompensiAggiuntiviRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("AnagrafeCompensiAggiuntivi")),CompensiAggiuntiviRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CompensiAggiuntiviRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompensiAggiuntivi As CompensiAggiuntiviDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompensiAggiuntivi = CType(Me.Table,CompensiAggiuntiviDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableCompensiAggiuntivi.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableCompensiAggiuntivi.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Return CType(Me(Me.tableCompensiAggiuntivi.AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableCompensiAggiuntivi.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoCompenso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiAggiuntivi.ImportoCompensoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoCompenso' nella tabella 'CompensiAggiuntivi' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiAggiuntivi.ImportoCompensoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoValuta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCompensiAggiuntivi.TipoValutaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoValuta' nella tabella 'CompensiAggiuntivi' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiAggiuntivi.TipoValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnagrafeRow() As AnagrafeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AnagrafeCompensiAggiuntivi")),AnagrafeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AnagrafeCompensiAggiuntivi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportoCompensoNull() As Boolean
            Return Me.IsNull(Me.tableCompensiAggiuntivi.ImportoCompensoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportoCompensoNull()
            Me(Me.tableCompensiAggiuntivi.ImportoCompensoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoValutaNull() As Boolean
            Return Me.IsNull(Me.tableCompensiAggiuntivi.TipoValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoValutaNull()
            Me(Me.tableCompensiAggiuntivi.TipoValutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CompensiMensiliTotaliRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompensiMensiliTotali As CompensiMensiliTotaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompensiMensiliTotali = CType(Me.Table,CompensiMensiliTotaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroMese() As Short
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.NumeroMeseColumn),Short)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.NumeroMeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stipendio() As Decimal
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.StipendioColumn),Decimal)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.IISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IIS' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.IISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltriCompensi01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.AltriCompensi01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriCompensi01' nella tabella 'CompensiMensiliTotali' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AltriCompensi01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltriCompensi02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.AltriCompensi02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriCompensi02' nella tabella 'CompensiMensiliTotali' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AltriCompensi02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltriCompensiUnaTantum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.AltriCompensiUnaTantumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriCompensiUnaTantum' nella tabella 'CompensiMensiliT"& _ 
                            "otali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AltriCompensiUnaTantumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompensiAccessori() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CompensiAccessoriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAccessori' nella tabella 'CompensiMensiliTotali'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CompensiAccessoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompensiAccessoriUnaTantum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CompensiAccessoriUnaTantumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAccessoriUnaTantum' nella tabella 'CompensiMensil"& _ 
                            "iTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CompensiAccessoriUnaTantumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidoTuttoAnno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.ValidoTuttoAnnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValidoTuttoAnno' nella tabella 'CompensiMensiliTotali' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.ValidoTuttoAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CodiceValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceValuta' nella tabella 'CompensiMensiliTotali' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CodiceValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property percentualeIIS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.percentualeIISColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeIIS' nella tabella 'CompensiMensiliTotali' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.percentualeIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeAC01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.PercentualeAC01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeAC01' nella tabella 'CompensiMensiliTotali' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.PercentualeAC01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeAC02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.PercentualeAC02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeAC02' nella tabella 'CompensiMensiliTotali' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.PercentualeAC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CodiceMotivazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'CompensiMensiliTotali'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleStipendio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.TotaleStipendioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleStipendio' nella tabella 'CompensiMensiliTotali' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.TotaleStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnagrafeRow() As AnagrafeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AnagrafeCompensiMensiliTotali")),AnagrafeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AnagrafeCompensiMensiliTotali"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIISNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.IISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIISNull()
            Me(Me.tableCompensiMensiliTotali.IISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltriCompensi01Null() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.AltriCompensi01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltriCompensi01Null()
            Me(Me.tableCompensiMensiliTotali.AltriCompensi01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltriCompensi02Null() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.AltriCompensi02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltriCompensi02Null()
            Me(Me.tableCompensiMensiliTotali.AltriCompensi02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltriCompensiUnaTantumNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.AltriCompensiUnaTantumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltriCompensiUnaTantumNull()
            Me(Me.tableCompensiMensiliTotali.AltriCompensiUnaTantumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompensiAccessoriNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.CompensiAccessoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompensiAccessoriNull()
            Me(Me.tableCompensiMensiliTotali.CompensiAccessoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompensiAccessoriUnaTantumNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.CompensiAccessoriUnaTantumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompensiAccessoriUnaTantumNull()
            Me(Me.tableCompensiMensiliTotali.CompensiAccessoriUnaTantumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValidoTuttoAnnoNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.ValidoTuttoAnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValidoTuttoAnnoNull()
            Me(Me.tableCompensiMensiliTotali.ValidoTuttoAnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceValutaNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.CodiceValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceValutaNull()
            Me(Me.tableCompensiMensiliTotali.CodiceValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspercentualeIISNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.percentualeIISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpercentualeIISNull()
            Me(Me.tableCompensiMensiliTotali.percentualeIISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentualeAC01Null() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.PercentualeAC01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentualeAC01Null()
            Me(Me.tableCompensiMensiliTotali.PercentualeAC01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentualeAC02Null() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.PercentualeAC02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentualeAC02Null()
            Me(Me.tableCompensiMensiliTotali.PercentualeAC02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.CodiceMotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMotivazioneNull()
            Me(Me.tableCompensiMensiliTotali.CodiceMotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotaleStipendioNull() As Boolean
            Return Me.IsNull(Me.tableCompensiMensiliTotali.TotaleStipendioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotaleStipendioNull()
            Me(Me.tableCompensiMensiliTotali.TotaleStipendioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatiPeriodiPensioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiPeriodiPensione As DatiPeriodiPensioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiPeriodiPensione = CType(Me.Table,DatiPeriodiPensioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableDatiPeriodiPensione.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceDato() As Integer
            Get
                Return CType(Me(Me.tableDatiPeriodiPensione.CodiceDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableDatiPeriodiPensione.CodiceDatoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
