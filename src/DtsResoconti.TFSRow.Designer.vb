Option Strict Off
Option Explicit On

Partial Public Class DtsResoconti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TFSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tableTFS.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataTFS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTFS.DataTFSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataTFS' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.DataTFSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniBuonuscita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTFS.AnniBuonuscitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniBuonuscita' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.AnniBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPreruoloRiscattati() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTFS.AnniPreruoloRiscattatiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPreruoloRiscattati' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.AnniPreruoloRiscattatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniRuolo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTFS.AnniRuoloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniRuolo' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.AnniRuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiConvenzionali() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTFS.MesiConvenzionaliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiConvenzionali' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.MesiConvenzionaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Return CType(Me(Me.tableTFS.StipendioBaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableTFS.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipendioUtile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.StipendioUtileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioUtile' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.StipendioUtileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipendioRiferimento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.StipendioRiferimentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRiferimento' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.StipendioRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IISBuonuscita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.IISBuonuscitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IISBuonuscita' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.IISBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IISNettoBuonuscita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.IISNettoBuonuscitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IISNettoBuonuscita' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.IISNettoBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuonuscitaLorda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.BuonuscitaLordaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BuonuscitaLorda' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.BuonuscitaLordaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuonuscitaAnniRuolo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.BuonuscitaAnniRuoloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BuonuscitaAnniRuolo' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.BuonuscitaAnniRuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.TotaleLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleLordo' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.TotaleLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleNettoPerBuonuscita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.TotaleNettoPerBuonuscitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleNettoPerBuonuscita' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.TotaleNettoPerBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoMesiConvenzionali() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoMesiConvenzionaliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoMesiConvenzionali' nella tabella 'TFS' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoMesiConvenzionaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoPerEsenzione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoPerEsenzioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoPerEsenzione' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoPerEsenzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoEsente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoEsenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoEsente' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoEsenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoPerRiduzione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoPerRiduzioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoPerRiduzione' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoPerRiduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoRiduzione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoRiduzioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoRiduzione' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoRiduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoTotaleRiduzione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoTotaleRiduzioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoTotaleRiduzione' nella tabella 'TFS' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoTotaleRiduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipRiferimento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.StipRiferimentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipRiferimento' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.StipRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImponibileIrpef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImponibileIrpefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImponibileIrpef' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImponibileIrpefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercIrpefBuon() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTFS.PercIrpefBuonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercIrpefBuon' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.PercIrpefBuonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoIrpefBuon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoIrpefBuonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoIrpefBuon' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoIrpefBuonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoNettoBuon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoNettoBuonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoNettoBuon' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoNettoBuonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoTotaleBuon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoTotaleBuonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoTotaleBuon' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoTotaleBuonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuotaAnnoTotale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.QuotaAnnoTotaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaAnnoTotale' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.QuotaAnnoTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuotaInteresseTotale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.QuotaInteresseTotaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaInteresseTotale' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.QuotaInteresseTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TFRLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.TFRLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TFRLordo' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.TFRLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercSuQuotaAnno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.PercSuQuotaAnnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercSuQuotaAnno' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.PercSuQuotaAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IrpefSuQuotaAnno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.IrpefSuQuotaAnnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefSuQuotaAnno' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.IrpefSuQuotaAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IrpefSuQuotaInteresse() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.IrpefSuQuotaInteresseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefSuQuotaInteresse' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.IrpefSuQuotaInteresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.TotaleNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleNetto' nella tabella 'TFS' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.TotaleNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoTotaleNetto_TFR_TFS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTFS.ImportoTotaleNetto_TFR_TFSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoTotaleNetto_TFR_TFS' nella tabella 'TFS' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTFS.ImportoTotaleNetto_TFR_TFSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceDipendeNull() As Boolean
            Return Me.IsNull(Me.tableTFS.CodiceDipendeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceDipendeNull()
            Me(Me.tableTFS.CodiceDipendeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTFSNull() As Boolean
            Return Me.IsNull(Me.tableTFS.DataTFSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTFSNull()
            Me(Me.tableTFS.DataTFSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniBuonuscitaNull() As Boolean
            Return Me.IsNull(Me.tableTFS.AnniBuonuscitaColumn)
        End Function
        
    End Class
    
End Class
