' Edits the ServiziRuolo rows for the CodiceDipende held in DatiAnagrafe. One DataView feeds the
' grid and every detail control, so they all share a single binding position. Load filters that
' view to the code, then moves to the last row or starts a blank one. Later changes of position,
' start date or selected CodiceMansione re-filter the PosizioniRetributive list through
' AggiornaTabellaPosizioni. Save, delete and clear-all each commit the edit, open CnPensDip, push
' the table through DaServiziRuolo, accept the changes and close the connection in Finally.
' Printing lays the view's rows out in a cell matrix that PrintPage draws.
Imports System.Data.SqlClient
Public Class FrmServiziRuolo
    ''' <summary>
    ''' Friend, so other code in the assembly can reach the same filtered and sorted view. Every
    ''' binding in InizializzaBinding is registered on this object, so they all share one currency
    ''' manager.
    ''' </summary>
    Friend DvServiziRuolo As New DataView
    Dim DvPosizioniRetributive As New DataView
    Dim DvMansione As New DataView
    Private BmbServiziRuolo As BindingManagerBase
    Private ServiziRuoloBindingSource As New BindingSource
    Dim StampaDatiRuolo As New Printing.PrintDocument
    ''' <summary>
    ''' Written by AggiornaTabellaPosizioni whenever it applies a new filter. That method decides
    ''' whether to re-filter by comparing against DvPosizioniRetributive.RowFilter itself.
    ''' </summary>
    Dim FiltroPosizioni As String = "" 'this variable stores the current filter, because filtering is slow operations
    ''' <summary>
    ''' These four fields hold the anagrafe values read in Load. AggiungiNuovo and
    ''' GrdServizi_DefaultValuesNeeded use them as defaults for new rows.
    ''' </summary>
    Dim _CodiceMansioneAnagrafe As Int32 = 0
    Dim _OrarioMansioneAnagrafe As Int32 = 0
    Dim _CodiceDipende As String = ""
    Dim _NomeMansioneAnagrafe As String = ""

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        InizializzaBinding()
    End Sub
    ''' <summary>
    ''' Runs from the constructor, after InitializeComponent has created the controls. Data sources
    ''' are assigned before DataBindings are added, so each combo already has its list when its
    ''' SelectedValue is bound.
    ''' </summary>
    Private Sub InizializzaBinding()
        BdvServiziRuolo.AddNewItem.Enabled = False
        DvServiziRuolo.Table = DsArcPensDip.Tables("ServiziRuolo")
        DvPosizioniRetributive.Table = DsStipendi.Tables("PosizioniRetributive")
        DvMansione.Table = DsArcPensDip.Tables("TabMansione")
        ' Only TabMansione rows whose TipoContratto is '1' or '4' are offered in DbcMansione,
        ' sorted by name.
        DvMansione.RowFilter = "TipoContratto ='1' or TipoContratto ='4'"
        DvMansione.Sort = "NomeMansione ASC"
        BdvServiziRuolo.BindingSource = ServiziRuoloBindingSource
        GrdServizi.AutoGenerateColumns = False

        ' Taken from the form's BindingContext for the same DvServiziRuolo object the controls
        ' bind to. Positioning, AddNew, EndCurrentEdit and CancelCurrentEdit on it therefore act
        ' on what the grid and the text boxes show.
        BmbServiziRuolo = Me.BindingContext(DvServiziRuolo)
        GrdServizi.DataSource = DvServiziRuolo

        DbcMansione.DisplayMember = "NomeMansione"
        DbcMansione.ValueMember = "CodiceMansione"
        DbcMansione.DataSource = DvMansione
        ' The combo lists TabMansione but writes its value into the CodiceMansione column of the
        ' current ServiziRuolo row.
        DbcMansione.DataBindings.Add("SelectedValue", DvServiziRuolo, "CodiceMansione")

        CmbAnnoClasseStipendio.DisplayMember = "Posizione"
        CmbAnnoClasseStipendio.ValueMember = "Posizione"
        CmbAnnoClasseStipendio.DataSource = DvPosizioniRetributive
        ' The positions are Integer and the row column Short: the row value is shown as Integer so
        ' that Mono finds it in the list.
        AddHandler CmbAnnoClasseStipendio.DataBindings.Add("SelectedValue", DvServiziRuolo, "AnnoClasseStipendio").Format, AddressOf CmbAnnoClasseStipendio_Format

        EtiNomeClasse.DataBindings.Add("Text", DvServiziRuolo, "NomeClasseStipendio")
        EtiCodiceMotivazione.DataBindings.Add("Text", DvServiziRuolo, "CodiceMotivazione")
        EtiCodiceDipende.DataBindings.Add("Text", DvServiziRuolo, "CodiceLavoratore")
        EtiOreMansione.DataBindings.Add("Text", DvServiziRuolo, "Oremansione")
        ' An empty date box gives a null date, so Mono lets the focus leave it and Salva asks for the date.
        AddHandler MtxtDataIniziale.DataBindings.Add("Text", DvServiziRuolo, "DataInizio").Parse, AddressOf MtxtDataIniziale_Parse
        TxtOre.DataBindings.Add("Text", DvServiziRuolo, "OrarioSvolto")
        ' An empty step box gives a null step, so Mono lets the focus leave it.
        AddHandler TxtScattoStipendio.DataBindings.Add("Text", DvServiziRuolo, "PosizioneStipendio").Parse, AddressOf TxtScattoStipendio_Parse
        TxtAdPersonam.DataBindings.Add("Text", DvServiziRuolo, "ImportoAdPersonam")
        TxtOreAggiuntive.DataBindings.Add("Text", DvServiziRuolo, "oreaggiuntive")

        ' Registered last, after all bindings exist, so the handler can read values through the
        ' controls it refreshes.
        AddHandler BmbServiziRuolo.PositionChanged, AddressOf Bmb_PositionChanged  'Fa aggiornare i calcoli a scatto (rateo e minimo)

    End Sub
    ''' <summary>
    ''' Converts a Short coming from the row to Integer, so the value shown matches the Integer
    ''' Posizione items in the list; other types pass through unchanged.
    ''' </summary>
    Private Sub CmbAnnoClasseStipendio_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Short Then e.Value = CInt(e.Value)
    End Sub
    ''' <summary>
    ''' An empty box is stored as DBNull instead of failing to convert ""; any other text is left
    ''' for the normal conversion.
    ''' </summary>
    Private Sub TxtScattoStipendio_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub
    ''' <summary>
    ''' "__/__/____" is what the masked box reports when nothing has been typed, so only a fully
    ''' empty date becomes DBNull.
    ''' </summary>
    Private Sub MtxtDataIniziale_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CStr(e.Value) = "__/__/____" Then e.Value = DBNull.Value
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        VBLeggeArchivi.ControllaValoriCambiatiTabella() 'cambierà valore di cambiadatisaveoff
        ' Discards any half-edited row before closing, so FormClosed does not run with a pending
        ' edit.
        BmbServiziRuolo.CancelCurrentEdit()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs however the form closes, including the Close call in Load.
    ''' </summary>
    Private Sub FrmServiziRuolo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        VbCarriera.AggiornaCarriera()
        VBGenerali.MsgBar("", 1)
    End Sub
    Private Sub FrmServiziRuolo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Puts the cursor in the start date each time the form is activated, unless the user is
        ' working in the grid.
        If Not GrdServizi.Focused Then
            MtxtDataIniziale.Focus()
        End If
    End Sub

    Private Sub FrmServiziRuolo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' For these CodiceMansioneImmissione values the form warns, switches which MdiFrmBase
        ' buttons are enabled and requests its own closing.
        Select Case DatiAnagrafe.CodiceMansioneImmissione
            Case 14, 30, 31, 32
                MsgBox("Per questa mansione si devono fornire solo emolumenti", MsgBoxStyle.Exclamation, "Attenzione")
                MdiFrmBase.CmdUtiliStipendi.Enabled = False
                MdiFrmBase.CmdEmolumenti.Enabled = True
                Me.Close()
        End Select

        _CodiceMansioneAnagrafe = CInt(DatiAnagrafe.CodiceMansioneImmissione)  'Legge dati dell'anagrafe relative all'ultima mansione
        _CodiceDipende = DatiAnagrafe.CodiceDipende

        ' Passes the anagrafe fields that AggiungiNuovo later uses as defaults for hours and name.
        TrovaDatiMansione(_CodiceMansioneAnagrafe, _NomeMansioneAnagrafe, _OrarioMansioneAnagrafe, 0)

        If Not VBLeggeArchivi.ControllaMemorizzazioneCodice(_CodiceDipende) Then
            VBLeggeArchivi.SalvaDipende(CodiceDipende, "", 0)
        End If
        Try
            ' The filter is cleared first, then set with single quotes doubled so the value stays
            ' a valid literal; a code AB'1 becomes 'AB''1'.
            DvServiziRuolo.RowFilter = Nothing
            DvServiziRuolo.RowFilter = "codicelavoratore = '" & _CodiceDipende.Replace("'", "''") & "'"
            ' Within one CodiceDipende this sorts by DataInizio, so the last row is the period
            ' with the latest start.
            DvServiziRuolo.Sort = "Codicelavoratore, DataInizio ASC"
        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
        End Try

        If DbcMansione.Items.Count > 0 Then
            ' Set as Short, like in AggiungiNuovo, so both paths pass the same value type when
            ' picking the anagrafe code in the list.
            DbcMansione.SelectedValue = CShort(_CodiceMansioneAnagrafe)
        End If

        Try
            ' With rows present the most recent period is shown. With none, a blank row is added
            ' at once so the detail controls always have a current record.
            If BmbServiziRuolo.Count > 0 Then
                BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1
            Else
                AggiungiNuovo()
            End If
        Catch ex As DBConcurrencyException
            ShowError()
        Catch ex As Exception
            MostraErrore(ex, "Attenzione" & ex.StackTrace, "")
        End Try
    End Sub

    ''' <summary>
    ''' Chooses which PosizioniRetributive rows the class combo offers for a start date and
    ''' CodiceMansione. Returns False, without touching the filter, when LivelloStipendio gives -1.
    ''' In that case the ByRef CodiceMansione is reset to the anagrafe code.
    ''' </summary>
    Private Function AggiornaTabellaPosizioni(ByVal Datacorrente As Date, ByRef CodiceMansione As Int32) As Boolean
        Dim NumeroLivello As Int16 = 0
        Dim Filtro As String

        NumeroLivello = VBLeggeImporti.LivelloStipendio(CodiceMansione)
        Select Case NumeroLivello
            Case -1
                CodiceMansione = DatiAnagrafe.CodiceMansioneImmissione
                Return False
            Case 31
                ' Level 31 shares the 1988 positions of level 30, so a date on or before
                ' DataFine95 with level 31 gives "Anno = 1988 and Livello = 30".
                NumeroLivello = 30
        End Select

        ' After DataFine95 all levels use the 1995 rows with no level condition; only earlier
        ' dates filter by level.
        Filtro = "Anno = 1995"

        If Datacorrente <= DataFine95 Then
            Filtro = "Anno = 1988 and Livello = " & NumeroLivello & ""
        End If
        ' The view is re-filtered only when the wanted filter differs from the current one.
        ' TxtScattoStipendio is enabled only while the 1988 table is in use.
        If DvPosizioniRetributive.RowFilter <> Filtro Then
            DvPosizioniRetributive.RowFilter = Nothing
            DvPosizioniRetributive.RowFilter = Filtro
            If Datacorrente <= DataFine95 Then
                TxtScattoStipendio.Enabled = True
            Else
                TxtScattoStipendio.Enabled = False
            End If
            FiltroPosizioni = Filtro
        End If
        DvPosizioniRetributive.Sort = "Posizione"
        ' After the list is filtered again .NET selects the list's current position (Mono leaves
        ' none), so the position shown is the one saved.
        CmbAnnoClasseStipendio.SelectedIndex = Me.BindingContext(DvPosizioniRetributive).Position
        Return True
    End Function
    Private Sub MtxtDataIniziale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataIniziale.TextChanged
        ' Only typing by the user counts; text set by binding while moving between rows leaves the
        ' box unfocused and is ignored here.
        If sender.focused = False Then
            Exit Sub
        End If
        Try
            ' Partly typed masked text fails CDate with InvalidCastException, which is swallowed.
            ' The position list therefore changes only once a full valid date is typed.
            Dim Datacorrente As Date = CDate(MtxtDataIniziale.Text)
            Dim Mansione As Integer
            Dim Retvalue As Boolean = True

            If CStr(DbcMansione.SelectedValue) > "" Then
                Mansione = CInt(Val(DbcMansione.SelectedValue.ToString))
                Retvalue = AggiornaTabellaPosizioni(Datacorrente, Mansione)
            End If

        Catch ex As InvalidCastException

        End Try
    End Sub

    Private Sub GrdServizi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrdServizi.GotFocus
        ' Delete is enabled only when the view has at least one row; New is always re-enabled.
        If BmbServiziRuolo.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
        CmdNuovo.Enabled = True
    End Sub

    Private Sub GrdServizi_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GrdServizi.DataError
        ' A failed commit is reported in the message bar and the whole row edit is cancelled,
        ' restoring the row's previous values.
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MsgBar("Errore: " & e.Context.ToString, 0)
            BmbServiziRuolo.CancelCurrentEdit()
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If

        ' Constraint violations are marked on the row and cell instead of being thrown, so the
        ' grid stays usable.
        If TypeOf (e.Exception) Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub

    Private Sub CmdNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNuovo.Click
        AggiungiNuovo()
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Dim CodiceMotivazione As Int32
        ' Checks run in this order, and the first missing value stops the save before the row is
        ' touched.
        If Not IsDate(MtxtDataIniziale.Text) Then
            MsgBox("E' necessario fornire la data iniziale del periodo", 16, "Attenzione")
            Exit Sub
        ElseIf DbcMansione.Text = "" Then
            MsgBox("E' necessaria la mansione", 16, "Attenzione")
            Exit Sub
        ElseIf CmbAnnoClasseStipendio.Text = "" Then
            MsgBox("E' necessaria la classe dello stipendio", 16, "Attenzione")
            Exit Sub
        End If
        ' 100 is the default. A start exactly one day after DataFine95 gives 110, and that test
        ' runs first, so it wins even if the date also equals DataImmissioneGiuridica.
        CodiceMotivazione = 100
        If CDate(MtxtDataIniziale.Text) = DataFine95.AddDays(1) Then
            CodiceMotivazione = 110
        ElseIf CDate(MtxtDataIniziale.Text) = DatiAnagrafe.DataImmissioneGiuridica Then
            CodiceMotivazione = 1 'Codice mot./avv. = prima assunzione
        End If
        ' A null CodiceLavoratore marks a row never saved, so CodiceMotivazione is written only
        ' for new rows; existing rows keep theirs.
        If IsDBNull(BmbServiziRuolo.Current.Item("CodiceLavoratore")) Then
            BmbServiziRuolo.Current.Item("CodiceLavoratore") = DatiAnagrafe.CodiceDipende
            BmbServiziRuolo.Current.Item("CodiceMotivazione") = CodiceMotivazione
        End If
        ' Every saved row is forced onto the current anagrafe code, whatever the grid or defaults
        ' put there.
        If BmbServiziRuolo.Current.Item("CodiceLavoratore") <> DatiAnagrafe.CodiceDipende Then
            BmbServiziRuolo.Current.Item("CodiceLavoratore") = DatiAnagrafe.CodiceDipende
        End If

        ' Empty boxes become "0" before ValidateChildren pushes them, so the bound columns receive
        ' 0.
        If TxtScattoStipendio.Text = "" Then TxtScattoStipendio.Text = "0"
        If TxtAdPersonam.Text = "" Then TxtAdPersonam.Text = "0"
        ' Empty hours are written straight into the row from Oremansione for the selected code,
        ' instead of going through TxtOre.
        If TxtOre.Text = "" Then
            Dim Mansione As Integer
            Dim OreOrario As Integer
            Mansione = CInt(DbcMansione.SelectedValue)
            OreOrario = VBLeggeImporti.Oremansione(Mansione)
            BmbServiziRuolo.Current.Item("OrarioSvolto") = OreOrario
        End If

        ' The class name is derived from the start date and the selected position only when the
        ' row already has a class value.
        If Not IsDBNull(BmbServiziRuolo.Current.Item("AnnoClasseStipendio")) Then
            Dim AnnoClasseStipendio As String
            AnnoClasseStipendio = CStr(CmbAnnoClasseStipendio.SelectedValue)
            Dim Datacorrente As Date = CDate(MtxtDataIniziale.Text)
            BmbServiziRuolo.Current.Item("NomeClasseStipendio") = Nomeclasse95(Datacorrente, AnnoClasseStipendio)
        End If

        Try
            Me.ValidateChildren() ' Mono's EndCurrentEdit does not take the bound controls' values, as .NET's does
            ' The commit comes after ValidateChildren, and the connection opens only after that
            ' commit. Update then sends the inserted or modified row, and AcceptChanges clears the
            ' row states.
            BmbServiziRuolo.EndCurrentEdit()
            CnPensDip.Open()
            DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
            DvServiziRuolo.Table.AcceptChanges() 'serve per dfar aggiornare il datagrid servizi ruolo
        Catch ex As DuplicateNameException
            MostraErrore(ex, "", "")
        Catch ex As Exception
            BmbServiziRuolo.CancelCurrentEdit()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Closes the connection on every path, including when Open or Update threw.
            CnPensDip.Close()
        End Try

        ' Focus returns to the start date, ready for the next entry; New and Delete are
        ' re-enabled.
        MtxtDataIniziale.Focus()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True

    End Sub

    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        ' Reverts the current row to its last committed values, or drops it if it was just added.
        BmbServiziRuolo.CancelCurrentEdit()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True
    End Sub

    Private Sub CmbTipoMansione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbcMansione.SelectedIndexChanged
        ' Reacts only to a user choice; changes made by binding or by AggiungiNuovo happen while
        ' the combo is unfocused.
        If sender.focused = False Then
            Exit Sub
        End If
        Dim CodiceMansione
        Dim row2 As DataRow

        Try
            ' Any value that will not convert to Integer ends the handler quietly.
            Dim Codice As Integer = CType(sender.selectedValue, Integer)
            CodiceMansione = CInt(DbcMansione.SelectedValue)
        Catch ex As Exception
            Exit Sub
        End Try
        ' Rows.Find looks up the code through the Tabmansione primary key; Nothing means the code
        ' is not there and hours are left alone.
        row2 = DsArcPensDip.Tables("Tabmansione").Rows.Find(CodiceMansione)

        If Not row2 Is Nothing Then
            ' Hours are filled from the table only when the box is empty or "0", so hours the user
            ' already typed are kept.
            If (TxtOre.Text = "0") Or (TxtOre.Text = "") Then
                TxtOre.Text = CType(row2.Item("oreMansione"), String)
            End If
        End If
        Try
            ' With a valid date the position list is refreshed for the new code, exactly as when
            ' the date changes.
            If IsDate(MtxtDataIniziale.Text) Then
                Dim Datacorrente As Date = DateValue(MtxtDataIniziale.Text)
                Dim Mansione As Integer
                Dim Retvalue As Boolean = True

                If DbcMansione.ValueMember.ToString > "" Then
                    Mansione = CInt(Val(DbcMansione.SelectedValue.ToString))
                    Retvalue = AggiornaTabellaPosizioni(Datacorrente, Mansione)
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, " Cambio mansione", "")
        End Try
    End Sub
    ''' <summary>
    ''' Filters keystrokes in the numeric boxes. SepC is first mapped to Sep. Characters below 47,
    ''' except codes 8, 24, 42, 43, 45 and Sep, are replaced by Chr(0), and so is anything above 57.
    ''' '/' (47) and the digits 48-57 pass unchanged, while 'a' (97) becomes Chr(0).
    ''' </summary>
    Private Sub TxtTesto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtOre.KeyPress, TxtScattoStipendio.KeyPress, TxtOreAggiuntive.KeyPress
        Dim l As Short 'dichiarazione Byte

        If sender.focused = False Then
            Exit Sub
        End If
        l = Asc(e.KeyChar)
        If l = SepC Then l = Sep

        If l < 47 And l <> 24 And l <> 8 And l <> 45 And l <> Sep And l <> 43 And l <> 42 Then
            l = 0
        ElseIf l > 57 Then
            l = 0
        End If
        e.KeyChar = Chr(l)
    End Sub

    ''' <summary>
    ''' Enter moves forward and Ctrl+Enter moves backward through the controls. Explicit jumps make
    ''' a loop: forward from the date goes to DbcMansione, forward from TxtAdPersonam returns to the
    ''' date, and backward from the date goes to TxtAdPersonam.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MtxtDataIniziale.KeyDown, TxtOre.KeyDown, TxtScattoStipendio.KeyDown, TxtOreAggiuntive.KeyDown, TxtAdPersonam.KeyDown, DbcMansione.KeyDown, CmbAnnoClasseStipendio.KeyDown
        Dim nome_ctl As String = sender.name
        Dim testo As String = sender.text
        Dim MessaggioInfo As String = ""

        Select Case e.KeyValue
            Case Keys.Enter
                If e.Control = False Then
                    ' SuppressKeyPress stops Enter from also reaching the control as a KeyPress.
                    e.SuppressKeyPress = True
                    If nome_ctl = "MtxtDataIniziale" Then
                        DbcMansione.Focus()
                    ElseIf nome_ctl = "TxtAdPersonam" Then
                        MtxtDataIniziale.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl(), True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True
                    If nome_ctl = "MtxtDataIniziale" Then
                        TxtAdPersonam.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl(), False, True, True, True)
                    End If
                End If
                Return
        End Select

    End Sub

    ''' <summary>
    ''' Opens FrmCalcolaDateGradoni with the current code, date and class copied into it. Dates
    ''' before DataImmissioneGiuridica are rejected, and a date that does not convert falls into the
    ''' Catch.
    ''' </summary>
    Private Sub CmdGradoni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdGradoni.Click
        Try
            Dim DataCorrente As Date = CDate(MtxtDataIniziale.Text)
            If DataCorrente < DatiAnagrafe.DataImmissioneGiuridica Then
                MsgBox("La data riportata sembra errata", MsgBoxStyle.Critical, "Apre Quadro Gradoni")
                Exit Sub
            End If
            FrmCalcolaDateGradoni.CmbTipoMansione.SelectedValue = DbcMansione.SelectedValue
            FrmCalcolaDateGradoni.MDataCorrente.Text = MtxtDataIniziale.Text
            FrmCalcolaDateGradoni.EtiPosizioneStipendio.Text = Me.CmbAnnoClasseStipendio.Text
            FrmCalcolaDateGradoni.ShowDialog()
        Catch ex As Exception
            MostraErrore(ex, "Apre quadro Gradoni", "")
        End Try
    End Sub

    ''' <summary>
    ''' Leave and GotFocus below recolour each data control, so the one being edited stands out.
    ''' </summary>
    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles MtxtDataIniziale.Leave, DbcMansione.Leave, TxtAdPersonam.Leave, CmbAnnoClasseStipendio.Leave, TxtScattoStipendio.Leave, TxtOre.Leave, TxtOreAggiuntive.Leave
        sender.backcolor = Color.Blue
    End Sub

    ''' <summary>
    ''' Besides the colour, the form title is set from the focused control's name, as a hint for
    ''' that field.
    ''' </summary>
    Private Sub Controllo_Entra(ByVal sender As Object, ByVal e As System.EventArgs) Handles MtxtDataIniziale.GotFocus, DbcMansione.GotFocus, TxtAdPersonam.GotFocus, CmbAnnoClasseStipendio.GotFocus, TxtScattoStipendio.GotFocus, TxtOre.GotFocus, TxtOreAggiuntive.GotFocus
        Dim Nome_ctl As String
        sender.backcolor = Color.Green
        Nome_ctl = sender.name
        Select Case Nome_ctl
            Case "MtxtDataIniziale"
                Me.Text = "Indicare la data corrente"
            Case "CmbPosizioneStipendio"
                Me.Text = "Indicare la classe di stipendio (gradoni)"
            Case "CmbTipoMansione"
                Me.Text = "Scegliere la qualifica posseduta alla data indicata"
        End Select
    End Sub

    Private Sub CmdCarriera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCarriera.Click
        ' Any pending edit is dropped before FrmImmissioneRuolo opens modally.
        BmbServiziRuolo.CancelCurrentEdit()
        FrmImmissioneRuolo.ShowDialog()

    End Sub

    Private Sub CmdElimina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdElimina.Click
        ' Acts only when the button has focus.
        If sender.focused = False Then
            Exit Sub
        End If
        Dim strMsg As String = "Elimino il record corrente. Impossibile annullare.   Continuo?"
        Dim strTitle As String = "Attenzione"
        Dim response As Integer = 7
        response = CType(MsgBox(strMsg, MsgBoxStyle.YesNo, strTitle), Integer)

        ' 7 is the MsgBox result for No, which leaves the row untouched.
        If response = 7 Then
            Exit Sub
        End If
        Dim key(1) As Object
        Dim codicelavoratore As String
        Dim datainizio As Date
        codicelavoratore = GrdServizi.CurrentRow.Cells(0).Value.ToString
        datainizio = CDate(GrdServizi.CurrentRow.Cells(1).Value.ToString)
        key(0) = codicelavoratore : key(1) = datainizio

        Try
            ' RemoveAt marks the current row deleted in the table. Update then sends that delete,
            ' and AcceptChanges removes it from the DataSet.
            Dim posizione As Integer = Me.BindingContext(DvServiziRuolo).Position
            Me.BindingContext(DvServiziRuolo).RemoveAt(posizione)

            CnPensDip.Open()
            DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
            DvServiziRuolo.Table.AcceptChanges() 'serve per disattivare l'attivazione del comando annulla

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        Finally
            CnPensDip.Close()
        End Try

        ' When the last row has been deleted a blank one is added, so the form is never without a
        ' current record.
        If BmbServiziRuolo.Count = 0 Then
            BmbServiziRuolo.EndCurrentEdit()
            AggiungiNuovo()
        End If

        CmdSalva.Enabled = True
        CmdElimina.Enabled = False
        GrdServizi.Focus()
    End Sub

    Private Sub CmdAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAzzera.Click
        Dim strMsg As String = "Cancello tutti i dati "
        Dim a As Integer

        strMsg += vbCrLf + "Proseguo?"
        ' 6 is the MsgBox result for Yes; any other answer cancels.
        a = CInt(MsgBox(strMsg, MsgBoxStyle.YesNo, "Attenzione"))

        If a <> 6 Then Exit Sub

        Try
            ' Index 0 is removed until the view is empty; each deleted row leaves the view, so
            ' Count falls by one per pass. All the deletes then go to the database in one Update.
            Do While DvServiziRuolo.Count <> 0
                Me.BindingContext(DvServiziRuolo).RemoveAt(0)
                Dim Prova As Integer = DsArcPensDip.Tables("ServiziRuolo").Rows.Count
            Loop
            CnPensDip.Open()
            DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
            DvServiziRuolo.Table.AcceptChanges() 'serve per dfar aggiornare il datagrid servizi ruolo

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnPensDip.Close()
        End Try
        'se sono a zero record
        If BmbServiziRuolo.Count = 0 Then
            AggiungiNuovo()
        End If
    End Sub
    ''' <summary>
    ''' Maps a class value to its band label, but only for dates after DataFine95. For example, 10
    ''' gives "9-14" and 40 gives "da 35". An earlier date, or a value below 0, gives "NN".
    ''' Parameters are untyped, so the comparisons are late-bound.
    ''' </summary>
    Private Function Nomeclasse(ByVal datacorrente, _
    ByVal AnnoClasse) As String
        If datacorrente > DataFine95 Then
            Dim AnnoClasseStipendio = AnnoClasse
            If Not (AnnoClasseStipendio >= 0 AndAlso AnnoClasseStipendio <= 2) Then
            Else
                Return "0-2"
            End If
            If Not (AnnoClasseStipendio >= 3 AndAlso AnnoClasseStipendio <= 8) Then
            Else
                Return "3-8"
            End If
            If Not (AnnoClasseStipendio >= 9 AndAlso AnnoClasseStipendio <= 14) Then
            Else
                Return "9-14"
            End If
            If Not (AnnoClasseStipendio >= 15 AndAlso AnnoClasseStipendio <= 20) Then
            Else
                Return "15-20"
            End If
            If Not (AnnoClasseStipendio >= 21 AndAlso AnnoClasseStipendio <= 27) Then
            Else
                Return "21-27"
            End If
            If Not (AnnoClasseStipendio >= 28 AndAlso AnnoClasseStipendio <= 34) Then
            Else
                Return "28-34"
            End If
            If AnnoClasseStipendio > 34 Then
                Return "da 35"

            End If
        End If
        Return "NN"
    End Function

    ''' <summary>
    ''' Commits any pending edit first, cancelling it if the commit fails, then appends a blank row
    ''' with defaults. The code and hours come from the anagrafe fields, unless the combo holds
    ''' another code, whose hours are then looked up. Always returns True.
    ''' </summary>
    Private Function AggiungiNuovo() As Boolean
        Dim CodiceAggiunto As Int32

        Dim OreMansione As String
        Try
            BmbServiziRuolo.EndCurrentEdit()
        Catch ex As Exception
            BmbServiziRuolo.CancelCurrentEdit()

        End Try

        OreMansione = _OrarioMansioneAnagrafe.ToString
        CodiceAggiunto = _CodiceMansioneAnagrafe.ToString
        Dim NomeMansione As String
        NomeMansione = _NomeMansioneAnagrafe

        If Not IsNothing(DbcMansione.SelectedValue) Then
            CodiceAggiunto = CInt(DbcMansione.SelectedValue)
            If CodiceAggiunto <> _CodiceMansioneAnagrafe.ToString Then
                TrovaDatiMansione(CodiceAggiunto, "", OreMansione, 0)
            End If
        End If

        Try
            ' AddNew moves the shared position to the new row, so the assignments below go into
            ' that row's bound controls.
            BmbServiziRuolo.AddNew()
        Catch ex As Exception
            MostraErrore(ex, "Nuovo dato", "")
        End Try
        Try
            If DbcMansione.Items.Count > 0 Then
                DbcMansione.SelectedValue = CShort(CodiceAggiunto)
            End If
        Catch ex As Exception
            MostraErrore(ex, "Inserimento mansione", "")
        End Try
        Try
            TxtAdPersonam.Text = ""
            TxtAnnoClasseStipendio.Text = "0"
            TxtOre.Text = OreMansione.ToString
            CmbAnnoClasseStipendio.SelectedValue = 0
            ' New and Delete stay disabled until the row is saved or cancelled, or the grid gets
            ' focus.
            CmdElimina.Enabled = False
            CmdNuovo.Enabled = False
        Catch ex As Exception
            MostraErrore(ex, "Nuova data" & ex.StackTrace, "")
        End Try


        MtxtDataIniziale.Focus()
        Return True
    End Function
    ''' <summary>
    ''' Clears the three amount labels first, so a new row or an invalid position shows them empty.
    ''' For a saved row it re-filters the position list from the row's code and date, then shows the
    ''' class and the three amounts.
    ''' </summary>
    Private Sub Bmb_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim PosizioneCorrente As Int32
        Dim CodiceMansione As Int32
        Dim AnnoClasseStipendio As Int32
        Dim datacorrente As Date

        PosizioneCorrente = BmbServiziRuolo.Position
        EtiStipendi.Text = ""
        EtiFunzione.Text = ""
        EtiContingenza.Text = ""
        If PosizioneCorrente < 0 Then
            Exit Sub
        End If
        Try
            ' A row just added by AddNew has no date or class yet, so nothing is read or computed
            ' for it.
            If BmbServiziRuolo.Current.isnew = False Then
                If PosizioneCorrente >= 0 And PosizioneCorrente < DvServiziRuolo.Count Then
                    CodiceMansione = CInt(BmbServiziRuolo.Current.Item("Codicemansione"))
                    datacorrente = CDate(BmbServiziRuolo.Current.Item("DataInizio"))
                    AnnoClasseStipendio = CInt(DvServiziRuolo.Item(PosizioneCorrente)("AnnoClasseStipendio"))

                    Try
                        AggiornaTabellaPosizioni(datacorrente, CodiceMansione)
                        ' Set after the list is re-filtered, so the class text is looked up among
                        ' the positions valid for this date.
                        CmbAnnoClasseStipendio.Text = CStr(AnnoClasseStipendio)
                    Catch ex As Exception
                        MostraErrore(ex, "Errore in tabella servizi ruolo", "")
                    End Try
                    Try
                        ' "N0" formats with no decimals and group separators from the current
                        ' culture.
                        EtiStipendi.Text = VBLeggeImporti.ImpStipendi(AnnoClasseStipendio, CodiceMansione, datacorrente).ToString("N0")
                        EtiFunzione.Text = VBLeggeImporti.ImpFunzione(AnnoClasseStipendio, CodiceMansione, datacorrente).ToString("N0")
                        EtiContingenza.Text = VBLeggeImporti.ImpContingenza(CodiceMansione, datacorrente, 1).ToString("N0")
                    Catch ex As Exception
                        MostraErrore(ex, " Cambio Riga Ruolo ", "")
                    End Try

                End If
            End If

        Catch ex As Exception
            MostraErrore(ex, "Errore in tabella servizi ruolo", "")
        End Try
    End Sub
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click

        If sender.focused = False Then
            Exit Sub
        End If
        Dim dialogo As New ClsPrintPreviewDialogSelectPrinter
        ' Copies printer and page settings from DocumentoCampione, and names the document after
        ' the anagrafe surname and name, before the preview dialog shows it.
        With StampaDatiRuolo
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Dati Utili Stipendi "
        End With
        AddHandler StampaDatiRuolo.PrintPage, AddressOf StampaDatiRuolo_StampaPagina
        dialogo.Document = StampaDatiRuolo
        dialogo.ShowDialog()
    End Sub
    ''' <summary>
    ''' Draws one page: the header rows, then the body matrix, then the notes. Each array is filled
    ''' by the calls below, and cells with an empty Nome are skipped. All loops start at 1, so
    ''' element 0 is unused. HasMorePages is never set, so output is a single page.
    ''' </summary>
    Private Sub StampaDatiRuolo_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim MatDaStamp(,) As TipoDatiStampa
        Dim RigaDatiRichiesta() As TipoDatiStampa
        Dim RigaNotaBene() As TipoDatiStampa
        Dim BaseAreaStampa As Integer
        Dim AltezzaAreaStampa As Integer
        Dim margineSinistro As Integer 'era "xpos" e, nella stampa del tesserino era "PosizioneV"
        Dim AreaMassimaSinistra As Integer
        Dim AreaMassimaSuperiore As Integer
        Dim AreaMassimaDestra As Integer
        Dim NumeroColonne As Integer
        Dim RigheMatrice As Integer
        Dim margineSuperiore As Integer

        'dichiarato per tagliare il documento campione
        Dim margineinferiore As Integer
        Dim IndiceRigaMatrice As Integer
        Dim IndiceColonnaMatrice As Integer

        margineSinistro = FoglioStampa.MargineSinistro
        AreaMassimaDestra = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
        margineSuperiore = FoglioStampa.MargineSuperiore
        margineinferiore = FoglioStampa.MargineInferiore
        StampaDatiRuolo.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        ReDim RigaDatiRichiesta(35)
        Dim NumeroCelleAmpiezzaMaxima As Integer
        NumeroColonne = GrdServizi.Columns.Count + 1
        ' One row per view row, plus 1, plus 20 spare rows of room in the matrix.
        RigheMatrice = DvServiziRuolo.Count + 1 + 20
        ReDim MatDaStamp(NumeroColonne, RigheMatrice)
        Dim CellaMatrice As TipoDatiStampa
        ReDim RigaNotaBene(7)

        Dim IndiceRiga As Integer = 0
        RptInizioReport(RigaDatiRichiesta, "Dati Stipendi", "Forniti")
        ' ToTable passes the currently filtered and sorted rows as a separate table.
        StampaCorpoDatiRuolo(MatDaStamp, DvServiziRuolo.ToTable, IndiceRiga, e)

        StampaNotaBene(RigaNotaBene)
        For IndiceRigaMatrice = 1 To 35
            CellaMatrice = RigaDatiRichiesta(IndiceRigaMatrice)
            If CellaMatrice.Nome > "" Then
                StampaTestoCor(CellaMatrice, e)
            End If
        Next
        For IndiceRigaMatrice = 1 To RigheMatrice
            For IndiceColonnaMatrice = 1 To NumeroColonne

                CellaMatrice = MatDaStamp(IndiceColonnaMatrice, IndiceRigaMatrice)
                If CellaMatrice.Nome > "" Then
                    StampaTestoCor(CellaMatrice, e)
                End If
            Next
        Next


        For IndiceRigaMatrice = 1 To 6
            CellaMatrice = RigaNotaBene(IndiceRigaMatrice)
            If CellaMatrice.Nome > "" Then
                StampaTestoCor(CellaMatrice, e)

            End If
        Next

    End Sub


    Private Sub BindingManagerBase_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingManagerBase_AggiuntoNuovo(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' These four move the shared position, and with it the grid and every bound control, which
    ''' raises Bmb_PositionChanged.
    ''' </summary>
    Private Sub MoveNext()
        BmbServiziRuolo.Position += 1
    End Sub

    Private Sub MovePrevious()
        BmbServiziRuolo.Position -= 1
    End Sub

    Private Sub MoveFirst()
        BmbServiziRuolo.Position = 0
    End Sub

    Private Sub MoveLast()
        BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1
    End Sub

    ''' <summary>
    ''' Acts only for user selection in the grid. With a valid date it re-filters the positions for
    ''' the selected code, then copies TxtAnnoClasseStipendio into the class combo. Delete is
    ''' enabled only while a row is selected.
    ''' </summary>
    Private Sub GrdServizi_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.focused = False Then
            Exit Sub
        End If
        Dim Datacorrente As Date
        Try
            If IsDate(MtxtDataIniziale.Text) Then
                Datacorrente = DateValue(MtxtDataIniziale.Text)
                If DbcMansione.ValueMember.ToString > "" Then
                    Dim Mansione As Integer
                    Dim Retvalue As Boolean = True
                    Mansione = CInt(Val(DbcMansione.SelectedValue.ToString))
                    Retvalue = AggiornaTabellaPosizioni(Datacorrente, Mansione)
                End If
            End If
            CmbAnnoClasseStipendio.Text = TxtAnnoClasseStipendio.Text
        Catch ex As Exception
            MostraErrore(ex, "Errore in tabella servizi", "")
        End Try
        If GrdServizi.SelectedRows.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Pre-fills a new grid row with the anagrafe code, CodiceMotivazione 100 and the anagrafe
    ''' CodiceMansione, the same defaults Save and AggiungiNuovo apply.
    ''' </summary>
    Private Sub GrdServizi_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        Dim NuovaRiga As DataGridViewRow
        NuovaRiga = e.Row
        NuovaRiga.Cells("CodiceLavoratore").Value = _CodiceDipende
        NuovaRiga.Cells("CodiceMotivazione").Value = 100
        NuovaRiga.Cells("CodiceMansione").Value = _CodiceMansioneAnagrafe

    End Sub
End Class
