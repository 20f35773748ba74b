Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiUtiliPensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine92Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine92AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine92Anni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine92AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine92Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine92MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine92Mesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine92MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine92Perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine92PercColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine92Perc' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine92PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine95Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine95AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine95Anni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine95AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine95Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine95MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine95Mesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine95MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine95Perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine95PercColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine95Perc' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine95PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine97Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine97AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine97Anni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine97AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine97Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine97MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine97Mesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine97MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine97Perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine97PercColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine97Perc' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine97PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine2011Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine2011AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine2011Anni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine2011AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine2011Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine2011MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine2011Mesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine2011MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fine2011Perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine2011PercColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine2011Perc' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine2011PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneAnni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneAnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneAnni' nella tabella 'DatiUtiliPensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneAnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneMesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneMesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneMesi' nella tabella 'DatiUtiliPensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneMesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensionePerc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensionePercColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensionePerc' nella tabella 'DatiUtiliPensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensionePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualeContributivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.PercentualeContributivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeContributivo' nella tabella 'DatiUtiliPensione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.PercentualeContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniUtiliBuonuscita() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.AnniUtiliBuonuscitaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniUtiliBuonuscita' nella tabella 'DatiUtiliPensione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.AnniUtiliBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneVecchiaia() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneVecchiaiaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneVecchiaia' nella tabella 'DatiUtiliPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneVecchiaiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneAnzianita() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneAnzianitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneAnzianita' nella tabella 'DatiUtiliPensione' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneAnzianitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneAnticipata() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneAnticipataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneAnticipata' nella tabella 'DatiUtiliPensione' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneAnticipataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneQuota100() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneQuota100Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneQuota100' nella tabella 'DatiUtiliPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneQuota100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneAnticipata_Fornero() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_ForneroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneAnticipata_Fornero' nella tabella 'DatiUtiliPe"& _ 
                            "nsione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_ForneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensioneAnticipata_Quota100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_Quota100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensioneAnticipata_Quota100' nella tabella 'DatiUtiliP"& _ 
                            "ensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_Quota100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spiega() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.SpiegaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Spiega' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.SpiegaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceDipendeNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.CodiceDipendeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceDipendeNull()
            Me(Me.tableDatiUtiliPensione.CodiceDipendeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoDatoNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.CodiceTipoDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoDatoNull()
            Me(Me.tableDatiUtiliPensione.CodiceTipoDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniRuoloPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.AnniRuoloPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniRuoloPensioneNull()
            Me(Me.tableDatiUtiliPensione.AnniRuoloPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiRuoloPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.MesiRuoloPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiRuoloPensioneNull()
            Me(Me.tableDatiUtiliPensione.MesiRuoloPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniRuoloPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.GiorniRuoloPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniRuoloPensioneNull()
            Me(Me.tableDatiUtiliPensione.GiorniRuoloPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniTotaliPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.AnniTotaliPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniTotaliPensioneNull()
            Me(Me.tableDatiUtiliPensione.AnniTotaliPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiTotaliPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.MesiTotaliPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiTotaliPensioneNull()
            Me(Me.tableDatiUtiliPensione.MesiTotaliPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniTotaliPensioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.GiorniTotaliPensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniTotaliPensioneNull()
            Me(Me.tableDatiUtiliPensione.GiorniTotaliPensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniTotaliBuonuscitaNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.AnniTotaliBuonuscitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniTotaliBuonuscitaNull()
            Me(Me.tableDatiUtiliPensione.AnniTotaliBuonuscitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiTotaliBuonuscitaNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.MesiTotaliBuonuscitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiTotaliBuonuscitaNull()
            Me(Me.tableDatiUtiliPensione.MesiTotaliBuonuscitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniTotaliBuonuscitaNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.GiorniTotaliBuonuscitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniTotaliBuonuscitaNull()
            Me(Me.tableDatiUtiliPensione.GiorniTotaliBuonuscitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniTotalizzazioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.AnniTotalizzazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniTotalizzazioneNull()
            Me(Me.tableDatiUtiliPensione.AnniTotalizzazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiTotalizzazioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.MesiTotalizzazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiTotalizzazioneNull()
            Me(Me.tableDatiUtiliPensione.MesiTotalizzazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniTotalizzazioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiUtiliPensione.GiorniTotalizzazioneColumn)
        End Function
        
    End Class
    
End Class
