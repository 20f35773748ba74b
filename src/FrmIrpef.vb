' Shows the IRPEF rate brackets, the reductions and the deduction tables from an OleDb database,
' and lets the user filter each one by start date. The constructor fills Ds_Archivi through
' CaricaDataSet and then attaches one DataView per table in InizializzaBinding, so that order must
' hold. The Sscelta index, from 0 to 6, picks both the table of distinct dates listed in LstDate
' and the view that FiltraPerData narrows to the chosen date. CkTutti clears every filter at once.
' FrmIrpef_Load hides the editing buttons unless NomeProgramma matches one fixed name.
Imports System.Data.OleDb
Public Class FrmIrpef

    '*** Lista delel Variabili del Datasource
    Dim Ds_Archivi As New DataSet()

    '****** Dataview per Formattare le Griglie in Stampa e visualizzazioni
    Dim DvDate As New DataView
    ''' <summary>
    ''' Bound to GrdAliquoteIrpef; FiltraPerData narrows it to one start date and CkTutti clears
    ''' that filter again.
    ''' </summary>
    Dim DvAliquoteIrpef As New DataView
    Dim DvDateAliquoteIrpef As New DataView

    '*** 303 Riduzioni
    Dim DvRiduzioni As New DataView
    Dim DvDateRiduzioni As New DataView

    '***** Detrazioni Lavoro 
    Dim DvDetrazioniLav_DIP As New DataView
    Dim DvDateDetrazioniLav_DIP As New DataView
    Dim DvDetrazioniLav_Pens As New DataView
    Dim DvDateDetrazioniLav_Pens As New DataView

    Dim DvDetrazioniMoglie As New DataView
    Dim DvDateDetrazioniMoglie As New DataView

    Dim DvDetrazioniFigli As New DataView
    Dim DvDateDetrazioniFigli As New DataView

    Dim DvDetrazioniAltriFam As New DataView




    Dim CartellaIrpef As String
    Dim DataCorrenteIrpef As Long, DataCorrenteRiduzioni As Long, DataCorrenteDetLav As Long, DataCorrenteDetFam As Long
    Dim PosizioneDataBaseIrpef As String
    ''' <summary>
    ''' Compared in FrmIrpef_Load with "GestioneArchiviStipendi"; any other value, including an
    ''' empty one, hides the editing buttons.
    ''' </summary>
    Dim NomeProgramma As String

    Sub New()
        InitializeComponent()
        ' CaricaDataSet must run before InizializzaBinding, which looks its tables up by name in
        ' Ds_Archivi. Its Boolean result is not checked here, so after a failed load the binding
        ' step runs against whatever tables were filled.
        CaricaDataSet()
        InizializzaBinding()
    End Sub

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Builds an adapter pair for each archive: a full query and a DISTINCT Datainizio query. It
    ''' fills them into Ds_Archivi under fixed table names that InizializzaBinding and
    ''' Sscelta_SelectedIndexChanged look up. Returns True only when all fourteen fills succeed.
    ''' </summary>
    Private Function CaricaDataSet() As Boolean
        Dim Sql, SqlDate As String
        Dim CmAliquoteIrpef As OleDb.OleDbCommand
        Dim CmDateAliquoteIrpef As OleDb.OleDbCommand
        Dim DaAliquoteIrpef As OleDb.OleDbDataAdapter
        Dim DaDateAliquoteIrpef As OleDb.OleDbDataAdapter

        '**** Riduzioni 303
        Dim CmRiduzioni As OleDb.OleDbCommand
        Dim CmDateRiduzioni As OleDb.OleDbCommand
        Dim DaRiduzioni As OleDb.OleDbDataAdapter
        Dim DaDateRiduzioni As OleDb.OleDbDataAdapter

        Dim CmDetrazioniLav_Dip As OleDb.OleDbCommand
        Dim CmDateDetrazioniLav_Dip As OleDb.OleDbCommand
        Dim DaDetrazioniLav_Dip As OleDb.OleDbDataAdapter
        Dim DaDateDetrazioniLav_Dip As OleDb.OleDbDataAdapter

        Dim CmDetrazioniLav_Pens As OleDb.OleDbCommand
        Dim DaDetrazioniLav_Pens As OleDb.OleDbDataAdapter
        Dim CmDateDetrazioniLav_Pens As OleDb.OleDbCommand
        Dim DaDateDetrazioniLav_Pens As OleDb.OleDbDataAdapter


        Dim CmDetrazioniMoglie As OleDb.OleDbCommand
        Dim DaDetrazioniMoglie As OleDb.OleDbDataAdapter
        Dim CmDateDetrazioniMoglie As OleDb.OleDbCommand
        Dim DaDateDetrazioniMoglie As OleDb.OleDbDataAdapter

        Dim CmDetrazioniFigli As OleDb.OleDbCommand
        Dim DaDetrazioniFigli As OleDb.OleDbDataAdapter
        Dim CmDateDetrazioniFigli As OleDb.OleDbCommand
        Dim DaDateDetrazioniFigli As OleDb.OleDbDataAdapter

        Dim CmDetrazioniAltriFam As OleDb.OleDbCommand
        Dim DaDetrazioniAltriFam As OleDb.OleDbDataAdapter
        Dim CmDateDetrazioniAltriFam As OleDb.OleDbCommand
        Dim DaDateDetrazioniAltriFam As OleDb.OleDbDataAdapter

        ' Rows arrive ordered by start date and ImportoFinale, but the grid shows the order set on
        ' DvAliquoteIrpef in InizializzaBinding, which sorts by ImportoIniziale instead.
        Sql = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"
        CmAliquoteIrpef = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaAliquoteIrpef = New OleDb.OleDbDataAdapter(CmAliquoteIrpef)

        ' One row per start date; this table becomes the list of dates offered in LstDate when
        ' Sscelta is 0.
        SqlDate = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        CmDateAliquoteIrpef = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateAliquoteIrpef = New OleDb.OleDbDataAdapter(CmDateAliquoteIrpef)


        '****** Carico 303 Riduzioni
        SqlDate = "SELECT DISTINCT Datainizio From Riduzioni  ORDER BY Datainizio"
        CmDateRiduzioni = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateRiduzioni = New OleDb.OleDbDataAdapter(CmDateRiduzioni)


        ' The comma join with a WHERE acts as an inner join, so a reduction whose CodiceRiduzione
        ' has no row in TipoRiduzioni is left out. Each kept row gains NomeRiduzione.
        Sql = "SELECT Riduzioni.*, TipoRiduzioni.NomeRiduzione FROM Riduzioni , TipoRiduzioni where Riduzioni.CodiceRiduzione = TipoRiduzioni.CodiceRiduzione;"
        CmRiduzioni = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaRiduzioni = New OleDb.OleDbDataAdapter(CmRiduzioni)

        '*********** Detrazioni Lavoro 
        DaDetrazioniLav_Dip = New OleDb.OleDbDataAdapter
        ' Created empty and given their SelectCommand further down, which gives the same adapter
        ' as passing the command to the constructor the way the other adapters do.
        DaDateDetrazioniLav_Dip = New OleDb.OleDbDataAdapter

        '******* Detrazioni Pensione
        DaDetrazioniLav_Pens = New OleDb.OleDbDataAdapter
        DaDateDetrazioniLav_Pens = New OleDb.OleDbDataAdapter


        Sql = "SELECT  *  From DetrazioniPensioni  ORDER BY Datainizio, ImportoFinale"
        CmDetrazioniLav_Pens = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaDetrazioniLav_Pens.SelectCommand = CmDetrazioniLav_Pens

        SqlDate = "SELECT DISTINCT Datainizio From DetrazioniPensioni  ORDER BY Datainizio"
        CmDateDetrazioniLav_Pens = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateDetrazioniLav_Pens.SelectCommand = CmDateDetrazioniLav_Pens

        Sql = "SELECT  *  From DetrazioniLavoro  ORDER BY Datainizio, ImportoFinale"
        CmDetrazioniLav_Dip = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaDetrazioniLav_Dip.SelectCommand = CmDetrazioniLav_Dip

        SqlDate = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
        CmDateDetrazioniLav_Dip = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateDetrazioniLav_Dip.SelectCommand = CmDateDetrazioniLav_Dip

        Sql = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio, ImportoFinale"
        CmDetrazioniMoglie = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaDetrazioniMoglie = New OleDb.OleDbDataAdapter(CmDetrazioniMoglie)

        SqlDate = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        CmDateDetrazioniMoglie = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateDetrazioniMoglie = New OleDb.OleDbDataAdapter(CmDateDetrazioniMoglie)

        Sql = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        CmDetrazioniFigli = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaDetrazioniFigli = New OleDb.OleDbDataAdapter(CmDetrazioniFigli)

        SqlDate = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        CmDateDetrazioniFigli = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateDetrazioniFigli = New OleDb.OleDbDataAdapter(CmDateDetrazioniFigli)

        Sql = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        CmDetrazioniAltriFam = New OleDb.OleDbCommand(Sql, CnIrpef)
        DaDetrazioniAltriFam = New OleDb.OleDbDataAdapter(CmDetrazioniAltriFam)

        SqlDate = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        CmDateDetrazioniAltriFam = New OleDb.OleDbCommand(SqlDate, CnIrpef)
        DaDateDetrazioniAltriFam = New OleDb.OleDbDataAdapter(CmDateDetrazioniAltriFam)

        ' One open connection serves every fill, and Finally closes it even on failure. The fills
        ' run in order, so an exception leaves the failing table and all later ones out of
        ' Ds_Archivi. The error is then reported and the function returns False.
        Try
            CnIrpef.Open()
            DaAliquoteIrpef.Fill(Ds_Archivi, "AliquoteIrpef")
            DaDateAliquoteIrpef.Fill(Ds_Archivi, "DateAliquoteIrpef")

            ' DataSet table lookups ignore case when only one name matches, so this "Qriduzioni"
            ' table is later found by InizializzaBinding as "QRiduzioni".
            DaRiduzioni.Fill(Ds_Archivi, "Qriduzioni")
            DaDateRiduzioni.Fill(Ds_Archivi, "DateRiduzioni")

            DaDetrazioniLav_Pens.Fill(Ds_Archivi, "DetrazioniPens")
            DaDateDetrazioniLav_Pens.Fill(Ds_Archivi, "DateDetrazioniPens")

            DaDetrazioniLav_Dip.Fill(Ds_Archivi, "DetrazioniLav")
            DaDateDetrazioniLav_Dip.Fill(Ds_Archivi, "DateDetrazioniLav")


            DaDetrazioniMoglie.Fill(Ds_Archivi, "DetrazioniMoglie")
            DaDateDetrazioniMoglie.Fill(Ds_Archivi, "DateDetrazioniMoglie")

            DaDetrazioniFigli.Fill(Ds_Archivi, "DetrazioniFigli")
            DaDateDetrazioniFigli.Fill(Ds_Archivi, "DateDetrazioniFigli")

            DaDetrazioniAltriFam.Fill(Ds_Archivi, "DetrazioniAltriF")
            DaDateDetrazioniAltriFam.Fill(Ds_Archivi, "DateDetrazioniAltriF")

        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")
            Return False
        Finally
            CnIrpef.Close()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Points each DataView at its table and binds the grids to the views. Sorting or filtering a
    ''' view then changes what its grid shows without touching the rows in Ds_Archivi.
    ''' </summary>
    Public Sub InizializzaBinding()

        '***** Aliquote Irpef 
        Try

            DvAliquoteIrpef.Table = Ds_Archivi.Tables("AliquoteIrpef")
            ' The sort names DataInizio while the queries return Datainizio; column names in sort
            ' expressions are also matched without regard to case.
            DvAliquoteIrpef.Sort = "DataInizio ASC,ImportoIniziale ASC"

            DvDateAliquoteIrpef.Table = Ds_Archivi.Tables("DateAliquoteIrpef")
            DvDateAliquoteIrpef.Sort = "DataInizio ASC"

            '*** 303 Riduzioni 
            DvRiduzioni.Table = Ds_Archivi.Tables("QRiduzioni")
            ' Reductions are grouped by code first, so each type's dates stay together when no
            ' date filter applies.
            DvRiduzioni.Sort = "CodiceRiduzione ASC, DataInizio ASC"

            DvDateRiduzioni.Table = Ds_Archivi.Tables("DateRiduzioni")
            DvDateRiduzioni.Sort = "DataInizio ASC"

            '*** Detrazioni Lav Dipendente
            DvDetrazioniLav_DIP.Table = Ds_Archivi.Tables("DetrazioniLav")
            DvDetrazioniLav_DIP.Sort = "DataInizio ASC,ImportoIniziale ASC"

            '*** Detrazioni Lav Pensionato
            DvDetrazioniLav_Pens.Table = Ds_Archivi.Tables("DetrazioniPens")
            DvDetrazioniLav_Pens.Sort = "DataInizio ASC, ImportoIniziale ASC"

            '*** Detrazione Coniuge e Figli
            DvDetrazioniMoglie.Table = Ds_Archivi.Tables("DetrazioniMoglie")
            ' These three views get no Sort, so their rows keep the order from their queries:
            ' Datainizio, then ImportoFinale.
            DvDetrazioniFigli.Table = Ds_Archivi.Tables("DetrazioniFigli")

            DvDetrazioniAltriFam.Table = Ds_Archivi.Tables("DetrazioniAltriF")
        Catch ex As System.NullReferenceException

            ' A null reference here is reported only as a status message; any other exception goes
            ' to MostraErrore. In both cases the grid binding below still runs.
            MsgBar("Aliquote Irpef non trovate", 0)
        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")

        End Try


        ' Columns of these two grids come from the designer rather than from the view.
        ' FiltraPerData refers to GrdAliquoteIrpef columns by name and CkTutti refers to column 0,
        ' so those columns must exist. The other five grids keep their default settings and take
        ' their columns from the bound tables.
        Me.GrdAliquoteIrpef.AutoGenerateColumns = False
        Me.GrdAliquoteIrpef.DataSource = DvAliquoteIrpef

        Me.GrdRiduzioni.AutoGenerateColumns = False
        Me.GrdRiduzioni.DataSource = DvRiduzioni

        Me.GrdDetrazioniLav_Dip.DataSource = DvDetrazioniLav_DIP
        Me.GrdDetrazioniLav_Pens.DataSource = DvDetrazioniLav_Pens

        Me.GrdDetrazioneMoglie.DataSource = DvDetrazioniMoglie
        Me.GrdDetrazioneFigli.DataSource = DvDetrazioniFigli
        Me.GrdDetrazioneAltriFam.DataSource = DvDetrazioniAltriFam


    End Sub

    Private Sub FrmIrpef_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        MsgBar("Carico il quadro", 0)

        ' The five editing buttons stay visible only when NomeProgramma equals
        ' "GestioneArchiviStipendi".
        If NomeProgramma <> "GestioneArchiviStipendi" Then
            Me.CmdElimina.Visible = False
            Me.CmdNuovo.Visible = False
            Me.CmdSalva.Visible = False
            Me.CmdAggiungi.Visible = False
            Me.CmdEdit.Visible = False
        End If
        CkPerData.Checked = True

        MsgBar("ApreiFile", 0)

        MsgBar("FattoApreifile", 0)

    End Sub

    ''' <summary>
    ''' Index order here must match the Select Case in FiltraPerData: 0 AliquoteIrpef, 1 Qriduzioni,
    ''' 2 DetrazioniLav, 3 DetrazioniPens, 4 DetrazioniMoglie, 5 DetrazioniFigli, 6
    ''' DetrazioniAltriF. It differs from the fill order in CaricaDataSet. An index outside 0 to 6
    ''' leaves DvDate on its previous table.
    ''' </summary>
    Private Sub Sscelta_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Sscelta.SelectedIndexChanged

        Try
            Select Case Sscelta.SelectedIndex
                Case 0
                    DvDate.Table = Me.Ds_Archivi.Tables("DateAliquoteIrpef")
                Case 1
                    DvDate.Table = Me.Ds_Archivi.Tables("DateRiduzioni")

                Case 2
                    DvDate.Table = Me.Ds_Archivi.Tables("DateDetrazioniLav")
                Case 3
                    DvDate.Table = Me.Ds_Archivi.Tables("DateDetrazioniPens")

                Case 4
                    DvDate.Table = Me.Ds_Archivi.Tables("DateDetrazioniMoglie")
                Case 5
                    DvDate.Table = Me.Ds_Archivi.Tables("DateDetrazioniFigli")

                Case 6
                    DvDate.Table = Me.Ds_Archivi.Tables("DateDetrazioniAltriF")
            End Select

            LstDate.DisplayMember = "DataInizio"
            LstDate.ValueMember = "DataInizio"
            ' DataSource is set after DisplayMember and ValueMember, so the list shows the
            ' DataInizio values from its first binding.
            LstDate.DataSource = DvDate
        Catch ex As Exception

            ShowError()
        End Try

    End Sub

    ''' <summary>
    ''' Narrows the view picked by Sscelta to rows whose DataInizio equals the chosen date. Views
    ''' that are not picked keep any filter they already had.
    ''' </summary>
    Private Sub FiltraPerData(ByVal _DataCorrente As Date, ByRef _Nome As String)
        Dim Filtro As String

        Try
            ' Column 0 of the rates grid is hidden whichever table Sscelta shows, because after
            ' filtering every row in the grid shares one date.
            Me.GrdAliquoteIrpef.Columns(0).Visible = False '****  Data
            ' DataView filter expressions read dates between # signs in month/day/year order, so
            ' the invariant culture is used on every locale. For example, 1 March 2005 becomes
            ' "DataInizio = #03/01/2005#".
            Filtro = "DataInizio = #" & _DataCorrente.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Select Case Sscelta.SelectedIndex
                Case 0
                    ' Dates on or before DataCambioLireEuro show these three columns with N0, with
                    ' no decimals; later dates use N2 with two decimals. Group separators follow
                    ' the current culture.
                    If _DataCorrente <= DataCambioLireEuro Then
                        Me.GrdAliquoteIrpef.Columns("ImportoIniziale").DefaultCellStyle.Format = "N0"
                        Me.GrdAliquoteIrpef.Columns("ImportoFinale").DefaultCellStyle.Format = "N0"
                        Me.GrdAliquoteIrpef.Columns("ImpostaMassima").DefaultCellStyle.Format = "N0"
                    Else
                        Me.GrdAliquoteIrpef.Columns("ImportoIniziale").DefaultCellStyle.Format = "N2"
                        Me.GrdAliquoteIrpef.Columns("ImportoFinale").DefaultCellStyle.Format = "N2"
                        Me.GrdAliquoteIrpef.Columns("ImpostaMassima").DefaultCellStyle.Format = "N2"
                    End If


                    ' An expression that DataView cannot parse throws when RowFilter is set and is
                    ' shown through ShowError.
                    DvAliquoteIrpef.RowFilter = Nothing
                    DvAliquoteIrpef.RowFilter = Filtro


                Case 1
                    DvRiduzioni.RowFilter = Nothing
                    DvRiduzioni.RowFilter = Filtro


                Case 2
                    DvDetrazioniLav_DIP.RowFilter = Nothing
                    DvDetrazioniLav_DIP.RowFilter = Filtro

                Case 3
                    DvDetrazioniLav_Pens.RowFilter = Nothing
                    DvDetrazioniLav_Pens.RowFilter = Filtro
                Case 4
                    DvDetrazioniMoglie.RowFilter = Nothing
                    DvDetrazioniMoglie.RowFilter = Filtro
                Case 5
                    DvDetrazioniFigli.RowFilter = Nothing
                    DvDetrazioniFigli.RowFilter = Filtro
                Case 6
                    DvDetrazioniAltriFam.RowFilter = Nothing
                    DvDetrazioniAltriFam.RowFilter = Filtro


            End Select

        Catch ex As Exception

            ShowError()
        End Try

    End Sub

    ''' <summary>
    ''' Checked clears the filters on all seven views, disables the date list and shows column 0 on
    ''' six grids. Unchecked enables the list and hides that column again, but the views stay
    ''' unfiltered until a date is picked.
    ''' </summary>
    Private Sub CkTutti_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CkTutti.CheckedChanged
        Const CHECKED_BY_TUTTI As Boolean = True
        Select Case CkTutti.Checked
            ' Not CHECKED_BY_TUTTI evaluates to False, so this case runs when the box is cleared.
            Case Not CHECKED_BY_TUTTI
                LstDate.Enabled = True
                ' Only six grids are changed here and in the other case; column 0 of
                ' GrdDetrazioneAltriFam keeps whatever visibility it has.
                Me.GrdAliquoteIrpef.Columns(0).Visible = False '   ***' Data
                Me.GrdRiduzioni.Columns(0).Visible = False '   ***' Data
                Me.GrdDetrazioniLav_Dip.Columns(0).Visible = False '   ***' Data
                Me.GrdDetrazioniLav_Pens.Columns(0).Visible = False '   ***' Data
                Me.GrdDetrazioneMoglie.Columns(0).Visible = False
                Me.GrdDetrazioneFigli.Columns(0).Visible = False

            Case CHECKED_BY_TUTTI

                DvAliquoteIrpef.RowFilter = Nothing
                DvRiduzioni.RowFilter = Nothing
                DvDetrazioniLav_DIP.RowFilter = Nothing
                DvDetrazioniLav_Pens.RowFilter = Nothing
                DvDetrazioniMoglie.RowFilter = Nothing
                DvDetrazioniFigli.RowFilter = Nothing
                DvDetrazioniAltriFam.RowFilter = Nothing
                LstDate.Enabled = False
                Me.GrdAliquoteIrpef.Columns(0).Visible = True '   ***' Data
                Me.GrdRiduzioni.Columns(0).Visible = True '   ***' Data
                Me.GrdDetrazioniLav_Dip.Columns(0).Visible = True '   ***' Data
                Me.GrdDetrazioniLav_Pens.Columns(0).Visible = True '   ***' Data
                Me.GrdDetrazioneMoglie.Columns(0).Visible = True
                Me.GrdDetrazioneFigli.Columns(0).Visible = True


        End Select
    End Sub

    Private Sub LstDate_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LstDate.SelectedIndexChanged
        ' The late-bound call resolves to Control.Focus, which tries to move focus to the list and
        ' returns False when it cannot, for example while the list is disabled or not yet shown.
        ' In that case no filter is applied.
        If sender.focus = False Then Exit Sub
        Try
            Dim Nome As String
            Dim CurrentData As Date
            ' Converts the list text to a Date with the current culture; text that is not a date
            ' throws and is reported through MostraErrore.
            CurrentData = sender.text
            Nome = Sscelta.TabIndex.ToString

            FiltraPerData(CurrentData, Nome) '** Per  proseguire il filtro

        Catch ex As Exception
            MostraErrore(ex, "Cambio Indice", "")

        End Try

    End Sub

    Private Sub AggiornaColonne()
        Select Case Sscelta.SelectedIndex
            Case 0      '** Irpef
        End Select

    End Sub

    ''' <summary>
    ''' Looks for Irpef.mdb in CartellaIrpef, then in the startup folder, then in its Archivi
    ''' subfolder, and stores the first full path found in DatabaseIrpef. TrovaArchivi is called
    ''' only when all three are missing.
    ''' </summary>
    Private Function CaricaIrpef() As Boolean
        Dim Risposta As MsgBoxResult
        Dim Fd As String = ""

        If My.Computer.FileSystem.FileExists(CartellaIrpef & "\Irpef.mdb") = True Then
            DatabaseIrpef = CartellaIrpef & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Irpef.mdb") = True Then
            DatabaseIrpef = Application.StartupPath & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\Irpef.mdb") = True Then
            DatabaseIrpef = Application.StartupPath & "\Archivi\Irpef.mdb"
        Else
            ' Returns False only when TrovaArchivi returns True and the user answers Yes. Every
            ' other path falls through to True, including the No answer and a False result from
            ' TrovaArchivi.
            If TrovaArchivi(CartellaArchivi, "Irpef.mdb", Fd, DatabaseIrpef) = True Then
                Risposta = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                If Risposta = MsgBoxResult.Yes Then
                    Return False
                Else
                    MsgBox("Archivio IRPEF non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If
        Return True
    End Function

  
    Private Sub LstDateAliquoteIrpef_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        ' Applies the same focus test as LstDate_SelectedIndexChanged, so nothing is filtered
        ' while the list cannot take focus.
        If sender.focus = False Then Exit Sub

        Dim CurrentData As Date
        CurrentData = sender.text
        ' Here the sender's own name is passed as Nome, where LstDate_SelectedIndexChanged passes
        ' the TabIndex of Sscelta.
        Dim Nome As String = sender.name
        FiltraPerData(CurrentData, Nome) '** Per  proseguire il filtro
    End Sub

End Class
