Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCalcolatiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesidiRuolo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesidiRuoloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesidiRuolo' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesidiRuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniDiBuonuscita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniDiBuonuscitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDiBuonuscita' nella tabella 'DatiCalcolati' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniDiBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensioneFineAnno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneFineAnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneFineAnno' nella tabella 'DatiCalcolati' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensioneFineAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensioneFineAnno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneFineAnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneFineAnno' nella tabella 'DatiCalcolati' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensioneFineAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensione92() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione92Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensione92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensione92() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione92Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensione92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annida92() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.Annida92Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Annida92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.Annida92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiDa92() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiDa92Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDa92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiDa92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUtiliRateo96() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiUtiliRateo96Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUtiliRateo96' nella tabella 'DatiCalcolati' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiUtiliRateo96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensione95() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione95Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione95' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensione95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensione95() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione95Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione95' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensione95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensione94() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione94Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione94' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensione94Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensione94() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione94Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione94' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensione94Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensione2011() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione2011Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione2011' nella tabella 'DatiCalcolati' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensione2011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensione2011() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione2011Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione2011' nella tabella 'DatiCalcolati' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensione2011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensioneFineRetributivo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneFineRetributivoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneFineRetributivo' nella tabella 'DatiCalcolat"& _ 
                            "i' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensioneFineRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensioneFineRetributivo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneFineRetributivoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneFineRetributivo' nella tabella 'DatiCalcolati"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensioneFineRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensioneCessazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneCessazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneCessazione' nella tabella 'DatiCalcolati' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensioneCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensioneCessazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneCessazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneCessazione' nella tabella 'DatiCalcolati' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensioneCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPensioneInizioRuolo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneInizioRuoloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneInizioRuolo' nella tabella 'DatiCalcolati' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPensioneInizioRuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPensioneInizioRuolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneInizioRuoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneInizioRuolo' nella tabella 'DatiCalcolati' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPensioneInizioRuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TipoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'DatiCalcolati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'DatiCalcolati' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizioTFR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.DataInizioTFRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioTFR' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.DataInizioTFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCalcoloTFS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.DataCalcoloTFSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcoloTFS' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.DataCalcoloTFSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtaAnniFineAnno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.EtaAnniFineAnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaAnniFineAnno' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.EtaAnniFineAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtaMesiFineAnno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.EtaMesiFineAnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaMesiFineAnno' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.EtaMesiFineAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtaAnniPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.EtaAnniPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaAnniPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.EtaAnniPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtaMesiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.EtaMesiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaMesiPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.EtaMesiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPartTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.AnniPartTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPartTime' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.AnniPartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPartTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.MesiPartTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPartTime' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.MesiPartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataFigurativaInizioPreruolo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.DataFigurativaInizioPreruoloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFigurativaInizioPreruolo' nella tabella 'DatiCalcolat"& _ 
                            "i' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.DataFigurativaInizioPreruoloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
