Option Strict Off
Option Explicit On

Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnagrafeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice_Coniuge() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.Codice_ConiugeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Coniuge' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.Codice_ConiugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FigliMinori3Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.FigliMinori3AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FigliMinori3Anni' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.FigliMinori3AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FigliMaggiori3Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.FigliMaggiori3AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FigliMaggiori3Anni' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.FigliMaggiori3AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltriFamiliari() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AltriFamiliariColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriFamiliari' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AltriFamiliariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodicePensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodicePensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodicePensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodicePensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesePensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MesePensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesePensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MesePensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnnoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoPensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnnoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceCessazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodiceCessazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceCessazione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodiceCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeseCalcoloStipendio() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MeseCalcoloStipendioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseCalcoloStipendio' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MeseCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoCalcoloStipendio() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnnoCalcoloStipendioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoCalcoloStipendio' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnnoCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCalcoloStipendio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataCalcoloStipendioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcoloStipendio' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeseCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MeseCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseCalcolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MeseCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnnoCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoCalcolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnnoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiConvenzionali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MesiConvenzionaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiConvenzionali' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MesiConvenzionaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CkOrfanoDiGuerra() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CkOrfanoDiGuerraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CkOrfanoDiGuerra' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CkOrfanoDiGuerraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MansionePensionamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MansionePensionamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MansionePensionamento' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MansionePensionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataImmissioneGiuridica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataImmissioneGiuridicaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataImmissioneGiuridica' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataImmissioneGiuridicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataImmissioneEconomica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataImmissioneEconomicaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataImmissioneEconomica' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataImmissioneEconomicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansioneImmissione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodiceMansioneImmissioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneImmissione' nella tabella 'Anagrafe' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodiceMansioneImmissioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizioContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataInizioContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'Anagrafe' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataInizioContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizioTFR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataInizioTFRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioTFR' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataInizioTFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnniPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPreruolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnniPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MesiPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPreruolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MesiPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.GiorniPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniPreruolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.GiorniPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniMilitare() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnniMilitareColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniMilitare' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnniMilitareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiMilitare() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MesiMilitareColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMilitare' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MesiMilitareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniMilitare() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.GiorniMilitareColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniMilitare' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.GiorniMilitareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataRicostruzioneCarriera() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataRicostruzioneCarrieraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataRicostruzioneCarriera' nella tabella 'Anagrafe' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataRicostruzioneCarrieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceComuneNasc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodiceComuneNascColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceComuneNasc' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodiceComuneNascColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersoneACarico() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.PersoneACaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PersoneACarico' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.PersoneACaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CognomeNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CognomeNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CognomeNome' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CognomeNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.NomeMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMansione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.NomeMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TabMansioneRow() As TabMansioneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TabMansione_Anagrafe")),TabMansioneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TabMansione_Anagrafe"))
            End Set
        End Property
        
    End Class
    
End Class
