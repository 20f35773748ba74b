Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StipendioMeseCopiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableStipendioMeseCopia As StipendioMeseCopiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStipendioMeseCopia = CType(Me.Table,StipendioMeseCopiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiImp04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiImp04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp04' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiImp04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imp04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.Imp04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp04' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.Imp04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiImp05() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiImp05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp05' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiImp05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imp05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.Imp05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp05' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.Imp05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiImp06() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiImp06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp06' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiImp06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imp06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.Imp06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp06' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.Imp06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiImp07() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiImp07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp07' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiImp07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imp07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.Imp07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp07' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.Imp07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiImp08() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiImp08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp08' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiImp08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imp08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.Imp08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp08' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.Imp08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaliImpStip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.TotaliImpStipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaliImpStip' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.TotaliImpStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiRiduz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz01' nella tabella 'StipendioMeseCopia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiDiRiduz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz01' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiSuRiduz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz01' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImpRiduz01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz01' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz02' nella tabella 'StipendioMeseCopia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiDiRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz02' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiSuRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz02' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImpRiduz02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz02' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz03' nella tabella 'StipendioMeseCopia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiSuRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz03' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiDiRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz03' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImpRiduz03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz03' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz04' nella tabella 'StipendioMeseCopia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiDiRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz04' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtiSuRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz04' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImpRiduz04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz04' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleRiduz() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.TotaleRiduzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleRiduz' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.TotaleRiduzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleStipendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.TotaleStipendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleStipendi' nella tabella 'StipendioMeseCopia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.TotaleStipendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitTesStipendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitTesStipendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitTesStipendi' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitTesStipendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitOpPreStip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitOpPreStipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitOpPreStip' nella tabella 'StipendioMeseCopia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitOpPreStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitFondoCredito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitFondoCreditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitFondoCredito' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitFondoCreditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitAssSanitaria() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitAssSanitariaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitAssSanitaria' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitAssSanitariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitTesIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitTesIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitTesIIS' nella tabella 'StipendioMeseCopia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitTesIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitOpPreIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitOpPreIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitOpPreIIS' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitOpPreIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RitEnam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitEnamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitEnam' nella tabella 'StipendioMeseCopia' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitEnamColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
