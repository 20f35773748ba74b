Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BakAnagrafe_VecchioRow
        Inherits Global.System.Data.DataRow
        
        Private tableBakAnagrafe_Vecchio As BakAnagrafe_VecchioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBakAnagrafe_Vecchio = CType(Me.Table,BakAnagrafe_VecchioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'BakAnagrafe_Vecchio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'BakAnagrafe_Vecchio' è" &  _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceCessazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CodiceCessazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceCessazione' nella tabella 'BakAnagrafe_Vecchio' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CodiceCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'BakAnagrafe_Vecchio' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCalcoloStipendio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataCalcoloStipendioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcoloStipendio' nella tabella 'BakAnagrafe_Vecchio' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeseCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.MeseCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseCalcolo' nella tabella 'BakAnagrafe_Vecchio' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.MeseCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.AnnoCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoCalcolo' nella tabella 'BakAnagrafe_Vecchio' è DBNull.",  _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.AnnoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiConvenzionali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.MesiConvenzionaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiConvenzionali' nella tabella 'BakAnagrafe_Vecchio' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.MesiConvenzionaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CkOrfanoDiGuerra() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CkOrfanoDiGuerraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CkOrfanoDiGuerra' nella tabella 'BakAnagrafe_Vecchio' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CkOrfanoDiGuerraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MansionePensionamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.MansionePensionamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MansionePensionamento' nella tabella 'BakAnagrafe_Vecchio' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.MansionePensionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataImmissioneGiuridica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataImmissioneGiuridicaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataImmissioneGiuridica' nella tabella 'BakAnagrafe_Vecchi"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataImmissioneGiuridicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataImmissioneEconomica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataImmissioneEconomicaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataImmissioneEconomica' nella tabella 'BakAnagrafe_Vecchio"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataImmissioneEconomicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansioneImmissione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CodiceMansioneImmissioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneImmissione' nella tabella 'BakAnagrafe_Vecchi"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CodiceMansioneImmissioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizioContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataInizioContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'BakAnagrafe_Vecchio"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataInizioContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizioTFR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataInizioTFRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioTFR' nella tabella 'BakAnagrafe_Vecchio' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataInizioTFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.AnniPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPreruolo' nella tabella 'BakAnagrafe_Vecchio' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.AnniPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.MesiPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPreruolo' nella tabella 'BakAnagrafe_Vecchio' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.MesiPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.GiorniPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniPreruolo' nella tabella 'BakAnagrafe_Vecchio' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.GiorniPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataRicostruzioneCarriera() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataRicostruzioneCarrieraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataRicostruzioneCarriera' nella tabella 'BakAnagrafe_Vecch"& _ 
                            "io' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataRicostruzioneCarrieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceComuneNasc() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CodiceComuneNascColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceComuneNasc' nella tabella 'BakAnagrafe_Vecchio' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CodiceComuneNascColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapResidenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CapResidenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapResidenza' nella tabella 'BakAnagrafe_Vecchio' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CapResidenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Domicilio() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Domicilio' nella tabella 'BakAnagrafe_Vecchio' è DBNull.",  _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CodiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceFiscale' nella tabella 'BakAnagrafe_Vecchio' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CodiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceComuneRes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.CodiceComuneResColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceComuneRes' nella tabella 'BakAnagrafe_Vecchio' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.CodiceComuneResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataRiferimentoDatiPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.DataRiferimentoDatiPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataRiferimentoDatiPensione' nella tabella 'BakAnagrafe_Vec"& _ 
                            "chio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.DataRiferimentoDatiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono' nella tabella 'BakAnagrafe_Vecchio' è DBNull.",  _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersoneACarico() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.PersoneACaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PersoneACarico' nella tabella 'BakAnagrafe_Vecchio' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.PersoneACaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'BakAnagrafe_Vecchio"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakAnagrafe_Vecchio.NomeMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMansione' nella tabella 'BakAnagrafe_Vecchio' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakAnagrafe_Vecchio.NomeMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.CognomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCognomeNull()
            Me(Me.tableBakAnagrafe_Vecchio.CognomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeNull()
            Me(Me.tableBakAnagrafe_Vecchio.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataNascitaNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.DataNascitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataNascitaNull()
            Me(Me.tableBakAnagrafe_Vecchio.DataNascitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSessoNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.SessoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSessoNull()
            Me(Me.tableBakAnagrafe_Vecchio.SessoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodice_ConiugeNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.Codice_ConiugeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodice_ConiugeNull()
            Me(Me.tableBakAnagrafe_Vecchio.Codice_ConiugeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFigliMinori3AnniNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.FigliMinori3AnniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFigliMinori3AnniNull()
            Me(Me.tableBakAnagrafe_Vecchio.FigliMinori3AnniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFigliMaggiori3AnniNull() As Boolean
            Return Me.IsNull(Me.tableBakAnagrafe_Vecchio.FigliMaggiori3AnniColumn)
        End Function
        
    End Class
    
End Class
