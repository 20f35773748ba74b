' Manages the pre-role service periods of the worker whose code is in DatiAnagrafe. A DataView
' over the ServiziPreRuolo table of DsArcPensDip feeds a grid and a set of edit controls, which
' share one BindingManagerBase, so they all follow the same current row. The constructor builds
' the total labels, fills each row's duration and wires the bindings, in that order, before Load
' filters the view to the worker and shows totals. Salva and Elimina write through
' DaServiziPreRuolo and then recompute the totals. CalcolaTotali groups durations by service type
' in 360-day years and derives conventional months, which Inserisci hands to
' FrmServiziUtiliPensione.
Imports Pensioni_2021.VbAvvioPensione
Imports Pensioni_2021.VBCodiceStato
Imports Pensioni_2021.VBStampaReport
Imports Pensioni_2021.VbStampaFunzioni

Public Class FrmServiziPreruolo

    ''' <summary>
    ''' The one view behind the grid, the bound controls, the totals and the printout, so its
    ''' RowFilter decides which rows every part of the form sees.
    ''' </summary>
    Dim DvServiziPreRuolo As New DataView
    Dim DvMansione As New DataView
    ''' <summary>
    ''' Taken from the form's BindingContext for DvServiziPreRuolo, the same manager the grid and
    ''' the bound controls use, so Position, AddNew, EndCurrentEdit and CancelCurrentEdit act on the
    ''' row shown everywhere.
    ''' </summary>
    Dim BmbServiziPreRuolo As BindingManagerBase
    ''' <summary>
    ''' Each array has slots 0 to 6, but CreaEtichette fills only 1 to 6, and CalcolaTotali writes
    ''' only those, so slot 0 stays Nothing.
    ''' </summary>
    Private EtiAnni(6) As Label
    Private EtiMesi(6) As Label
    Private EtiGiorni(6) As Label
    Private StampaDatiPreRuolo As New Printing.PrintDocument
    ''' <summary>
    ''' DataFinale starts at a far-future bound and Load replaces it with the economic entry date
    ''' only when that date is after DataIniziale.
    ''' </summary>
    Dim DataIniziale As Date = DateSerial(1900, 1, 1)
    Dim DataFinale As Date = DateSerial(2100, 1, 1)

    Public Sub New()
        InitializeComponent()
        Try
            ' The labels must exist before Load runs CalcolaTotali, which writes into EtiAnni,
            ' EtiMesi and EtiGiorni.
            CreaEtichette()
        Catch exc As Exception
            MostraErrore(exc, "Preruolo Crea Etichette", "")
        End Try
        Try
            ' Runs before the bindings so the Anni, Mesi and Giorni columns already hold values
            ' when the current-duration labels are bound to them.
            CalcolaAnniMesiPreruolo()
        Catch exc As Exception
            MostraErrore(exc, "Legge Preruolo Calcola Anni Mesi Preruolo", "")
        End Try
        Try
            ' Load needs BmbServiziPreRuolo and the filtered view, which exist only after this
            ' call.
            InizializzaBinding()
        Catch exc As Exception
            MostraErrore(exc, "Legge Preruolo Inizializza Binding", "")
        End Try
    End Sub

    '
    '  Determina gli anni e i mesi di servizi preruolo prima dell'uscita di ruolo
    '
    Public Sub CalcolaAnniMesiPreruolo()
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        ' Covers every row of the table, for all workers, not only the filtered view, writing each
        ' period's length back into its own row.
        For Each DrvPreRuolo As Object In VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo").Rows
            Anni = 0
            Mesi = 0
            Giorni = 0
            Dim DataInizio As Date = DrvPreRuolo("DataInizio")
            Dim DataFine As Date = DrvPreRuolo("DataFine")
            ' CalcDiffDate returns the length of the period through the three ByRef counters,
            ' which are zeroed before each row so values never carry over.
            CalcDiffDate(DataInizio, DataFine, Anni, Mesi, Giorni, True)
            DrvPreRuolo("Anni") = Anni
            DrvPreRuolo("Mesi") = Mesi
            DrvPreRuolo("Giorni") = Giorni
        Next
    End Sub

    Private Sub FrmServiziPreruolo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Copies the worker code into the shared module variable that the filter, the save check
        ' and the store-if-missing call read.
        VbAvvioPensione.CodiceDipende = DatiAnagrafe.CodiceDipende

        If VbAvvioPensione.CodiceDipende = "" Then
            Exit Sub
        Else
            If Not ControllaMemorizzazioneCodice(VbAvvioPensione.CodiceDipende) Then
                ' Stores the worker code with blank and zero values when
                ' ControllaMemorizzazioneCodice reports it is not yet stored, so the periods saved
                ' later refer to a known worker.
                SalvaDipende(VbAvvioPensione.CodiceDipende, "", 0)
            End If
        End If

        Try

            ' Single quotes are doubled so a code that contains one still forms a valid filter
            ' expression, e.g. O'NEIL becomes 'O''NEIL'.
            Dim riga As String = "codicelavoratore = '" & CodiceDipende.Replace("'", "''") & "'"
            ' Clearing first makes the view rebuild from the whole table before the new filter is
            ' applied.
            DvServiziPreRuolo.RowFilter = Nothing
            DvServiziPreRuolo.RowFilter = riga

        Catch exc As Exception
            MostraErrore(exc, "Legge Preruolo", "")

        End Try
        CalcolaTotali()
        ' A worker with no periods gets a blank new row at once; otherwise the last row, the
        ' latest by DataInizio, becomes current.
        If BmbServiziPreRuolo.Count = 0 Then
            AggiungiNuovo()
        Else
            BmbServiziPreRuolo.Position = BmbServiziPreRuolo.Count - 1
        End If
        If DatiAnagrafe.DataImmissioneEconomica > DataIniziale Then
            DataFinale = DatiAnagrafe.DataImmissioneEconomica
        End If
    End Sub
    Public Sub InizializzaBinding()
        Try

            ' A missing table raises NullReferenceException here, which only shows a status
            ' message, and the steps below still run.
            DvServiziPreRuolo.Table = DsArcPensDip.Tables("ServiziPreRuolo")
            ' Sorting by worker then start date keeps each worker's periods in date order in the
            ' grid and makes the last position the latest one.
            DvServiziPreRuolo.Sort = "Codicelavoratore , DataInizio ASC"
        Catch exc As NullReferenceException
            Dim percorso As String = "Servizi non di ruolo non trovati"
            MsgBar(percorso, 0)
        Catch exc As Exception
            MostraErrore(exc, "Archivi", "")
        End Try

        DvMansione.Table = DsArcPensDip.Tables("TabMansione")
        ' Only jobs flagged S in ImmissioneInruolo are offered, sorted by name.
        DvMansione.RowFilter = "ImmissioneInruolo ='S'"
        DvMansione.Sort = "NomeMansione ASC"
        BmbServiziPreRuolo = Me.BindingContext(DvServiziPreRuolo)


        ' With column generation off, the grid shows only the columns defined in the designer.
        GrdServiziPreruolo.AutoGenerateColumns = False

        GrdServiziPreruolo.DataSource = DvServiziPreRuolo

        DbcMansione.DisplayMember = "NomeMansione"
        DbcMansione.ValueMember = "CodiceMansione"
        DbcMansione.DataSource = DvMansione
        DbcTipoPreruolo.DisplayMember = "TipoPreruolo"
        DbcTipoPreruolo.ValueMember = "CodiceTipoPreruolo"
        DbcTipoPreruolo.DataSource = DsArcPensDip.Tables("TipoPreruolo")
        ' The filter combo gets its own DataView, so choosing a filter type does not move the
        ' selection of DbcTipoPreruolo, which is bound to the table itself, and the two combos
        ' keep separate currency managers.
        Dim DvServiziPreRuolo1 As New DataView
        DvServiziPreRuolo1.Table = DsArcPensDip.Tables("TipoPreruolo")
        DbcTipoFiltro.DisplayMember = "TipoPreruolo"
        DbcTipoFiltro.ValueMember = "CodiceTipoPreruolo"

        DbcTipoFiltro.DataSource = DvServiziPreRuolo1
        ' These labels follow the current row, so they show the stored duration until AggiornaData
        ' overwrites them while a date is typed.
        EtiOrarioMansione.DataBindings.Add("Text", DvServiziPreRuolo, "Oremansione")
        EtiAnniCorrenti.DataBindings.Add("Text", DvServiziPreRuolo, "Anni")
        EtiMesiCorrenti.DataBindings.Add("Text", DvServiziPreRuolo, "Mesi")
        EtiGiorniCorrenti.DataBindings.Add("Text", DvServiziPreRuolo, "Giorni")
        ' An empty date box (its text is the mask's literals alone) gives a null date, so Mono lets the focus
        ' leave it and Salva's date check runs.
        AddHandler MtxtDataIniziale.DataBindings.Add("Text", DvServiziPreRuolo, "DataInizio").Parse, AddressOf MtxtData_Parse
        AddHandler MtxtDataFinale.DataBindings.Add("Text", DvServiziPreRuolo, "DataFine").Parse, AddressOf MtxtData_Parse
        MOrarioSvolto.DataBindings.Add("Text", DvServiziPreRuolo, "OrarioSvolto")
        ' Binding SelectedValue writes the chosen code into the current row, so the combos set
        ' CodiceTipoPreruolo and CodiceMansione directly.
        DbcTipoPreruolo.DataBindings.Add("SelectedValue", DvServiziPreRuolo, "CodiceTipoPreruolo")
        DbcMansione.DataBindings.Add("SelectedValue", DvServiziPreRuolo, "CodiceMansione")
    End Sub


    Private Sub MtxtData_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Turns the text of an empty masked date box into DBNull before the value reaches the
        ' DataInizio or DataFine column.
        If CStr(e.Value) = "  /  /" Then e.Value = DBNull.Value
    End Sub

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        ' Drops any uncommitted change or unsaved new row before closing.
        BmbServiziPreRuolo.CancelCurrentEdit()
        Me.Close()
    End Sub

    Private Sub EtimesiConvenzionali_Change()
        ' CType to Short needs the label to hold a whole number; the label is filled only by
        ' CalcolaTotali.
        DatiAnagrafe.MesiConvenzionaliBuon = CType(EtiMesiConvenzionali.Text, Short)
    End Sub

    Private Sub MtxtDataIniziale_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MtxtDataIniziale.KeyUp
        Dim Testo As String
        Testo = sender.text
        ' Ten characters make a complete dd/mm/yyyy date, so focus jumps to the end date once the
        ' start date is fully typed.
        If Testo.Length = 10 Then
            MtxtDataFinale.Focus()
        End If
    End Sub
    '
    '  Ricalcola la durata in anni, mesi e giorni del periodo solo per visualizzazione su anni, mesi , giorni 
    '  corrente.
    '  Questi dati non vengono memorizzati sull'archivio.
    '  5/3/2014
    Private Sub AggiornaData(sender As Object, e As System.EventArgs) Handles MtxtDataFinale.TextChanged, MtxtDataIniziale.TextChanged
        ' Reacts only while the user is typing in the box, not when the binding changes the text
        ' as the current row moves.
        If sender.focused = False Then
            Exit Sub
        End If
        Dim Testo As String
        Dim RstAnni As Integer
        Dim RstMesi As Integer
        Dim RstGiorni As Integer
        Testo = sender.text
        ' The labels are blanked first, so an invalid or partial date leaves them empty rather
        ' than showing a stale duration.
        EtiAnniCorrenti.Text = ""
        EtiMesiCorrenti.Text = ""
        EtiGiorniCorrenti.Text = ""
        If Not IsDate(MtxtDataIniziale.Text) Or Not IsDate(MtxtDataFinale.Text) Then Exit Sub

        ' Testo is the box that changed; less than ten characters means that date is still being
        ' typed.
        If Testo.Length < 10 Then Exit Sub

        Dim DataInizio As Date
        Dim DataFinale As Date

        DataInizio = MtxtDataIniziale.Text

        DataFinale = MtxtDataFinale.Text
        ' An end date before the start date colours the box being typed red, and no duration is
        ' shown.
        If DataFinale < DataInizio Then
            MsgBar("La data finale non può essere precedente alla data iniziale", 0)

            sender.backcolor = Color.Red

            Exit Sub
        End If
        sender.backcolor = Color.Green


        RstAnni = 0
        RstMesi = 0
        RstGiorni = 0

        ' Same call as the row duration, so the figure shown here matches what
        ' CalcolaAnniMesiPreruolo would store.
        CalcDiffDate(DataInizio, DataFinale, RstAnni, RstMesi, RstGiorni, True)

        EtiAnniCorrenti.Text = RstAnni.ToString
        EtiMesiCorrenti.Text = RstMesi.ToString
        EtiGiorniCorrenti.Text = RstGiorni.ToString

    End Sub


    '
    '  Calcola il numero relativo agli anni , mesi e giorni dopo aver convertito l'espresione in anni mesi e giorni
    ' I giorni devono essere parti naturali dei mesi e gli annni senza mesi e gioirni.
    '

    Sub CalcolaTotali() Handles CmdCalcola.Click
        Dim MesiConvenzionali As Integer = 0
        Dim OreMansione As Integer
        Dim OrarioSvolto As Integer
        Dim MesiconvenzionaliScala As Integer
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        Dim NumeroAnni As Integer = 0
        Dim NumeroMesi As Integer = 0
        Dim NumeroGiorni As Integer = 0
        Dim Mesiapp As Integer
        Dim TipoPreruolo As String
        Dim TabGiorni() As Integer
        Dim I As Integer
        Dim TPos As Integer = 0
        ' TabGiorni holds days per group: slot 0 for LE29, slots 1 to 5 for EXSE, SERR, SERI, SERT
        ' and SERL, and slot 6 for the sum of slots 1 to 5.
        ReDim TabGiorni(6)
        Dim DvTabServiziPreruolo As DataTable
        ' Works on a copy of the filtered rows, so reading them does not touch the current edit in
        ' the binding manager.
        DvTabServiziPreruolo = DvServiziPreRuolo.ToTable
        For Each DRPreruolo As DataRow In DvTabServiziPreruolo.Rows
            Try

                ' A row with a null date, type or hours throws on conversion, and the Catch
                ' reports it and skips only that row.
                Dim DtInizioServizio As Date = DRPreruolo("datainizio")
                Dim DtFineServizio As Date = DRPreruolo("datafine")
                TipoPreruolo = DRPreruolo("codicetipopreruolo")
                OrarioSvolto = DRPreruolo("OrarioSvolto")
                OreMansione = DRPreruolo("OreMansione")

                Anni = 0
                Mesi = 0
                Giorni = 0
                CalcDiffDate(DtInizioServizio, DtFineServizio, Anni, Mesi, Giorni, True)
                ' Durations are turned into 360-day years and 30-day months; e.g. 2 years, 3
                ' months, 10 days gives 720 + 90 + 10 = 820 days.
                Mesiapp = Anni * 360 + Mesi * 30 + Giorni
                Select Case TipoPreruolo
                    Case "EXSE"
                        TPos = 1
                    Case "SERL"
                        TPos = 5
                    Case "SERI"
                        TPos = 3
                    Case "SERR"
                        TPos = 2
                    Case "SERT"
                        TPos = 4
                    Case "LE29"
                        TPos = 0
                End Select
                Select Case TPos
                    ' LE29 days are kept apart: they count neither in the grand total in slot 6
                    ' nor in the hours ratio.
                    Case 0
                        TabGiorni(0) += Mesiapp
                    Case 1, 2, 3, 4, 5
                        TabGiorni(TPos) += Mesiapp
                        TabGiorni(6) += Mesiapp
                        ' Each period weighs its days by the hours worked and by the job's full
                        ' hours; e.g. 820 days at 9 of 18 hours adds 7380 and 14760.
                        MesiConvenzionali = MesiConvenzionali + OrarioSvolto * Mesiapp
                        MesiconvenzionaliScala = MesiconvenzionaliScala + OreMansione * Mesiapp
                End Select
            Catch exc As Exception
                MostraErrore(exc, "Errore nel calolo dei mesi del periodo", "")
            End Try
        Next

        For I = 1 To 6
            NumeroAnni = 0
            NumeroMesi = 0
            NumeroGiorni = 0
            DividiGiorni(TabGiorni(I), NumeroAnni, NumeroMesi, NumeroGiorni, -1)
            EtiAnni(I).Text = NumeroAnni.ToString
            EtiMesi(I).Text = NumeroMesi.ToString
            EtiGiorni(I).Text = NumeroGiorni.ToString
        Next
        NumeroAnni = 0
        NumeroMesi = 0
        NumeroGiorni = 0
        ' The LE29 total goes to its own labels, outside the six-column grid.
        DividiGiorni(TabGiorni(0), NumeroAnni, NumeroMesi, NumeroGiorni, -1)
        EtiAnni29.Text = NumeroAnni.ToString
        EtiMesi29.Text = NumeroMesi.ToString
        EtiGiorni29.Text = NumeroGiorni.ToString
        ' Controlla la selezione dell'orario svolto con quello previsto , se sono esguali significa che era full time
        ' la riduzione Buon viene considerata la riduzione effettuata rispetto all'orario pieno
        Dim prct As Single = 0.0
        Try
            ' prct is the share of the full schedule not worked; with 7380 over 14760 it is 1 -
            ' 0.5 = 0.5, and when no periods count it is 1.
            If MesiconvenzionaliScala <> 0 Then
                prct = 1.0 - (MesiConvenzionali / MesiconvenzionaliScala)
            Else
                prct = 1
            End If
        Catch exc As Exception
            prct = 1
        End Try

        ' Assigning the Single product to an Integer rounds it; e.g. 820 days times 0.5 gives 410
        ' days.
        Dim Mesi1 As Integer = TabGiorni(6) * prct
        Dim Mesi2 As Integer = Mesi1 \ 30
        Dim Resto As Integer = Mesi1 Mod 30
        ' Months are rounded half up on a remainder over 15 days: 410 days is 13 months with 20
        ' left over, so 14 months are shown.
        If Resto > 15 Then
            Mesi2 = Mesi2 + 1
        End If
        EtiMesiConvenzionali.Text = Mesi2.ToString
    End Sub

    Private Sub CmdElimina_Click(sender As Object, e As System.EventArgs) Handles CmdElimina.Click
        Dim indice As Integer
        Dim Messaggio As String
        Dim style As Integer
        Dim Risposta As Integer
        Dim title As String
        ' Elimina stays disabled until a row is clicked again.
        CmdElimina.Enabled = False
        Messaggio = "Elimino il record corrente. Continuo?"
        ' The style adds up to 4, the Yes/No button set, and 7 is the value MsgBox returns for No.
        style = 1 + 2 + 1 + 0
        title = "Attenzione"

        Risposta = MsgBox(Messaggio, style, title)
        If Risposta = 7 Then
            Exit Sub
        End If
        Try

            indice = BmbServiziPreRuolo.Position
            ' Removing through the binding manager marks the current row deleted in the table, so
            ' the Update below sends a DELETE.
            BmbServiziPreRuolo.RemoveAt(indice)
            CnPensDip.Open()
            DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreRuolo")
            ' After a successful Update the row state is cleared so later saves do not send the
            ' deletion again.
            DvServiziPreRuolo.Table.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' The connection is opened just for each Update and closed in Finally, whether or not
            ' the Update succeeds.
            CnPensDip.Close()
        End Try
        CalcolaTotali()
    End Sub

    Private Sub DbcMansione_TextChanged_Click(sender As System.Object, e As System.EventArgs) Handles _
        DbcMansione.TextChanged, DbcMansione.Click
        ' Only a selection the user makes refreshes the hours label, not one set by the binding.
        If sender.focused = False Then
            Exit Sub
        End If
        Try

            ' SelectedItem is a row of DvMansione, so this shows the full hours of the chosen job.
            EtiOrarioMansione.Text = DbcMansione.SelectedItem("OreMansione").ToString
        Catch exc As Exception
            MostraErrore(exc, " Orario Mansione", "")
        End Try

    End Sub


    Private Sub CmdSalva_Click(sender As System.Object, e As System.EventArgs) Handles CmdSalva.Click
        ' Checks run in order and stop at the first failure, putting focus on the control to fix:
        ' worker code, both dates, job, hours worked, then date order.
        If CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        If Not IsDate(MtxtDataIniziale.Text) Then
            MsgBox("Impossibile memorizzare la data iniziale non è esatta", MsgBoxStyle.Critical, "Attenzione")
            MtxtDataIniziale.Focus()
            Exit Sub
        End If
        If Not IsDate(MtxtDataFinale.Text) Then
            MsgBox("Impossibile memorizzare La data iniziale non è esatta", MsgBoxStyle.Critical, "Attenzione")
            MtxtDataFinale.Focus()
            Exit Sub
        End If

        If IsNothing(DbcMansione.SelectedValue) OrElse DbcMansione.SelectedValue.ToString = "" Then
            MsgBox("Impossibile non è stato indicato il tipo di mansione", MsgBoxStyle.Critical, "Attenzione")
            DbcMansione.Focus()
            Exit Sub
        End If
        If Val(MOrarioSvolto.Text) <= 0 Then
            MsgBox("Impossibile non è stato indicato l'orario svolto", MsgBoxStyle.Critical, "Attenzione")
            MOrarioSvolto.Focus()
            Exit Sub
        End If
        If CType(MtxtDataFinale.Text, Date) < CType(MtxtDataIniziale.Text, Date) Then
            MsgBox("Impossibile memorizzare La data iniziale è successiva a quella finale", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        If CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare; manca il codice lavoratore", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Try
            ' The current row is stamped with the worker code, so a row added through the grid is
            ' still tied to the worker on screen.
            If BmbServiziPreRuolo.Current.item("CodiceLavoratore").ToString <> CodiceDipende Then
                BmbServiziPreRuolo.Current.item("CodiceLavoratore") = CodiceDipende
            End If
            If BmbServiziPreRuolo.Current.item("CodiceTipoRuolo").ToString = "" Then
                ' A blank CodiceTipoRuolo defaults to N before the row is written.
                BmbServiziPreRuolo.Current.item("CodiceTipoRuolo") = "N"
            End If

        Catch exc As Exception
            MostraErrore(exc, "Salva dato", "")
            Exit Sub
        End Try
        Try
            Me.ValidateChildren(ValidationConstraints.None) ' Mono's EndCurrentEdit does not take the bound controls' values, as .NET's does
            ' Commits the pending edit or new row to the table before Update sends it to the
            ' database.
            BmbServiziPreRuolo.EndCurrentEdit()
            CnPensDip.Open()
            DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreRuolo")

            DvServiziPreRuolo.Table.AcceptChanges()
            GrdServiziPreruolo.Refresh()
            ' Nuovo, disabled by AggiungiNuovo, comes back once the new row is saved.
            CmdNuovo.Enabled = True
        Catch exc As Exception
            ' On a failed write the pending edit is dropped, so the view is back to its last
            ' committed state.
            BmbServiziPreRuolo.CancelCurrentEdit()
            MostraErrore(exc, "Salva preruolo", "")
        Finally
            CnPensDip.Close()
        End Try
        CalcolaTotali()
    End Sub

    Private Sub CmdInserisci_Click(sender As System.Object, e As System.EventArgs) Handles CmdInserisci.Click

        ' Type columns 2 to 5 (SERR, SERI, SERT, SERL) go to slots 3 to 6 of the target form;
        ' column 1 (EXSE) and the total in column 6 are not copied.
        For i As Integer = 2 To 5
            FrmServiziUtiliPensione.TxtMesi(i + 1).Text = ""
            FrmServiziUtiliPensione.TxtAnni(i + 1).Text = ""
            FrmServiziUtiliPensione.TxtGiorni(i + 1).Text = ""
            ' Target boxes are cleared first and filled only with non-zero values, so zeros appear
            ' as blanks.
            If Val(EtiMesi(i).Text) <> 0 Then
                FrmServiziUtiliPensione.TxtMesi(i + 1).Text = Trim(EtiMesi(i).Text)
            End If
            If Val(EtiAnni(i).Text) <> 0 Then
                FrmServiziUtiliPensione.TxtAnni(i + 1).Text = EtiAnni(i).Text
            End If
            If Val(EtiGiorni(i).Text) <> 0 Then
                FrmServiziUtiliPensione.TxtGiorni(i + 1).Text = EtiGiorni(i).Text
            End If
        Next


        FrmServiziUtiliPensione.MesiConvenzionaliBuon.Text = EtiMesiConvenzionali.Text
        MtxtDataIniziale.Focus()
    End Sub

    Private Sub Tasto_Down(sender As Object, e As KeyEventArgs) Handles MtxtDataFinale.KeyDown, MtxtDataIniziale.KeyDown, DbcMansione.KeyDown, MOrarioSvolto.KeyDown, DbcTipoPreruolo.KeyDown
        Dim NomeCampo As String
        NomeCampo = sender.name
        Select Case e.KeyValue
            Case Keys.Enter

                ' Enter moves to the next control and Ctrl+Enter to the previous one;
                ' SuppressKeyPress keeps the key from reaching the control.
                If e.Control = False Then
                    e.SuppressKeyPress = True
                    ' A control named DbcTipoServizi jumps straight to the job combo instead of
                    ' the next control in tab order.
                    If NomeCampo = "DbcTipoServizi" Then
                        DbcMansione.Focus()
                        Exit Sub
                    End If

                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                Else
                    e.SuppressKeyPress = True
                    ' Ctrl+Enter in the job combo leaves focus where it is.
                    If NomeCampo = "DbcMansione" Then
                        Exit Sub
                    End If
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If
        End Select
    End Sub

    Private Sub Controllo_Lascia(sender As Object, e As EventArgs) Handles MtxtDataFinale.Leave, MtxtDataIniziale.Leave, DbcMansione.Leave, _
        DbcTipoPreruolo.Leave, MOrarioSvolto.Leave
        ' Together with Controllo_Enter, the control being edited shows green and the others blue;
        ' AggiornaData can turn a date box red or green meanwhile.
        sender.backcolor = Color.Blue
    End Sub

    Private Sub Controllo_Enter(sender As Object, e As EventArgs) Handles MtxtDataFinale.Enter, MtxtDataIniziale.Enter, DbcMansione.Enter, _
         DbcTipoPreruolo.Enter, MOrarioSvolto.Enter
        sender.backcolor = Color.Green
    End Sub

    Private Sub CreaEtichette()
        ' routine di istanziazione degli array delle 
        ' etichette degli anni mesi e giorni
        Dim Altezza As Integer = 22
        ' Labels are laid out on three rows (years, months, days) of six columns, 22 pixels apart
        ' from a top of 31.
        Dim Ampiezza As Integer = 64
        Dim Left As Integer = 58
        Dim Top As Integer = 22 + 9
        Dim LargEtichetta As Integer = 40
        Dim LargEtichetta2 As Integer = 40
        Dim Riga As Integer
        Dim colonna As Integer
        Dim Larghezza As Integer
        Dim NomeEtichetta As String
        Dim CurrEtichetta As Label
        Larghezza = 67
        For Riga = 1 To 3
            If Riga = 1 Then
                NomeEtichetta = "EtiAnni"
            ElseIf Riga = 2 Then
                NomeEtichetta = "EtiMesi"
            Else
                NomeEtichetta = "EtiGiorni"
            End If
            For colonna = 1 To 6
                ' Column 6, the total, has a 70-pixel step: columns 1 to 5 start at 58, 125, 192,
                ' 259 and 326, and column 6 at 58 + 70 × 5 = 408.
                If colonna >= 6 Then
                    Larghezza = 70
                Else
                    Larghezza = 67
                End If
                CurrEtichetta = New Label
                CurrEtichetta.Name = NomeEtichetta & colonna.ToString
                With CurrEtichetta
                    .Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular)

                    .Width = Ampiezza
                    .Height = Altezza
                    .Location = New Point(Left + Larghezza * (colonna - 1), Top)
                    ' The column number is only a placeholder until CalcolaTotali writes the real
                    ' values.
                    .Text = colonna.ToString
                    .BackColor = Color.FromArgb(192, 255, 255)
                    .TextAlign = ContentAlignment.MiddleRight

                    Controls.Add(CurrEtichetta)
                    If Riga = 1 Then
                        EtiAnni(colonna) = CurrEtichetta
                        ' The label is added to the form and then reparented to PanelEti, so its
                        ' location is measured inside the panel.
                        EtiAnni(colonna).Parent = PanelEti
                    ElseIf Riga = 2 Then
                        EtiMesi(colonna) = CurrEtichetta
                        EtiMesi(colonna).Parent = PanelEti
                    Else
                        EtiGiorni(colonna) = CurrEtichetta
                        EtiGiorni(colonna).Parent = PanelEti
                    End If
                End With
            Next
            Top = Top + Altezza
        Next Riga


        Refresh()
    End Sub

    Private Sub AggiungiNuovo() Handles CmdNuovo.Click
        ' Defaults are read before AddNew, since moving to the blank row changes what the bound
        ' combos show: the job comes from the current selection or FrmSfoglia.CodComparto, and the
        ' type from the current selection or EXSE.
        Dim Mansione As String = FrmSfoglia.CodComparto
        If Not IsNothing(DbcMansione.SelectedValue) Then
            Mansione = DbcMansione.SelectedValue.ToString
        End If
        Dim preruolo As String = "EXSE"
        If Not IsNothing(DbcTipoPreruolo.SelectedValue) Then
            preruolo = DbcTipoPreruolo.SelectedValue.ToString
        End If
        Try
            ' Any pending edit is discarded before the blank row is added.
            BmbServiziPreRuolo.CancelCurrentEdit()

            BmbServiziPreRuolo.AddNew()
            CmdElimina.Enabled = False
            ' Elimina and Nuovo stay disabled until the new row is saved or cancelled.
            CmdNuovo.Enabled = False

            DbcTipoPreruolo.SelectedValue = preruolo
            ' The job code must convert to Short, the type the combo's values are compared with.
            DbcMansione.SelectedValue = CShort(Mansione)
            EtiOrarioMansione.Text = CType(DbcMansione.SelectedItem, DataRowView)("OreMansione").ToString
            ' The hours worked start equal to the job's full hours, so a new period starts as full
            ' time until changed.
            MOrarioSvolto.Text = CType(DbcMansione.SelectedItem, DataRowView)("OreMansione").ToString
            MtxtDataIniziale.Focus()
        Catch exc As Exception
            MostraErrore(exc, "Nuovo periodo", "")
        End Try
    End Sub

    Private Sub BindingManagerBase_PositionChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub BindingManagerBase_CurrentChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub GrdServiziPreruolo_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GrdServiziPreruolo.DataError


        MessageBox.Show("Error happened " & e.Context.ToString())
        Dim msg As String

        ' Only a commit error cancels the current edit; the other contexts just show a message.
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            msg = "Errore " & e.Context.ToString
            MsgBar(msg, 0)
            BmbServiziPreRuolo.CancelCurrentEdit()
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

        ' A constraint error marks the row and the cell and sets ThrowException to False, so the
        ' grid does not raise the exception.
        If (TypeOf (e.Exception) Is System.Data.ConstraintException) Then
            Dim view As DataGridView = sender
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub

    Private Sub GrdServiziPreruolo_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles GrdServiziPreruolo.RowHeaderMouseClick, GrdServiziPreruolo.CellMouseClick
        ' sender.focus calls the grid's Focus method late-bound; Elimina is enabled when it
        ' reports that focus was taken.
        If sender.focus Then
            CmdElimina.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Also handles FormClosed, so closing the window any way drops an unsaved new row, as Chiudi does,
    ''' and the next opening has Nuovo enabled.
    ''' </summary>
    Private Sub CmdAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles CmdAnnulla.Click, Me.FormClosed
        BmbServiziPreRuolo.CancelCurrentEdit()
        CmdNuovo.Enabled = True
        CmdSalva.Enabled = True
    End Sub

    Private Sub OpzFiltroPreruoloTutti_CheckedChanged(sender As Object, e As EventArgs) Handles OpzFiltroPreruoloTutti.CheckedChanged, _
        OpzFiltroPreruoloSingolo.CheckedChanged, DbcTipoFiltro.TextChanged
        ' Runs only for a change the user makes, not when the binding sets the radio buttons or
        ' the combo.
        If sender.focused = False Then
            Exit Sub
        End If
        ' The pending edit is dropped first, since changing the filter can take the current row
        ' out of view.
        BmbServiziPreRuolo.CancelCurrentEdit()
        Dim codicelavoratore As String = DatiAnagrafe.CodiceDipende
        Dim CodiceTipoPreruolo As String
        Dim Riga As String = ""
        DvServiziPreRuolo.RowFilter = Nothing
        If OpzFiltroPreruoloTutti.Checked Then
            Riga = "codicelavoratore = '" & codicelavoratore.Replace("'", "''") & "'"
        Else
            CodiceTipoPreruolo = DbcTipoFiltro.SelectedValue
            ' LIKE with a code that holds no wildcard matches that code exactly, so only the
            ' worker's periods of the chosen type are shown.
            Riga = "codicelavoratore = '" & codicelavoratore.Replace("'", "''") & "' and Codicetipopreruolo like '" & CodiceTipoPreruolo & "'"
        End If
        DvServiziPreRuolo.RowFilter = Riga
        ' A blank new row is added after each filter change, taking its defaults from the current
        ' combos.
        AggiungiNuovo()
    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        If sender.focused = False Then
            Exit Sub
        End If
        Dim dialogoStampa As New ClsPrintPreviewDialogSelectPrinter
        With StampaDatiPreRuolo
            ' The printer and page settings are copied from DocumentoCampione, so this report
            ' prints like the other reports.
            .PrinterSettings = DocumentoCampione.PrinterSettings

            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "  Servizi Preruolo "
            AddHandler StampaDatiPreRuolo.PrintPage, AddressOf StampaDatiPreRuolo_StampaPagina
        End With

        ' The dialog shows a preview of StampaDatiPreRuolo, whose PrintPage handler draws the
        ' page.
        dialogoStampa.Document = StampaDatiPreRuolo

        dialogoStampa.ShowDialog()

    End Sub
    Private Sub StampaDatiPreRuolo_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)

        Dim ColSinistraInizio As Integer = FoglioStampa.MargineSinistro()
        Dim ColSinistraFine As Integer = FoglioStampa.MargineSinistro() + FoglioStampa.BaseAreaStampa()
        Dim RigaStampa As Integer
        Dim MargineSuperiore As Integer = FoglioStampa.MargineSuperiore()

        Dim MargineInferiore As Integer = FoglioStampa.MargineInferiore()
        Dim DatiStampa() As TipoDatiStampa
        Dim MaxColonne As Integer
        Dim MaxRighe As Integer
        Dim IndiceStampa As Integer

        StampaDatiPreRuolo.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        Dim DatiStampaRedditi(,) As TipoDatiStampa
        Dim ColRedditi As Integer 'VariabileFogliaStampa
        ' Slots 1 to 35 hold the header items filled by StampaInizioReport; slot 0 is never
        ' printed.
        ReDim DatiStampa(35)

        MaxColonne = GrdServiziPreruolo.Columns.Count + 1
        ' The grid of printable cells has one column per grid column plus one, and one row per
        ' period plus 21; e.g. 4 periods give 25 rows.
        MaxRighe = DvServiziPreRuolo.Count + 1 + 20
        ReDim DatiStampaRedditi(MaxColonne, MaxRighe)
        Dim DatiStampaNs(7) As TipoDatiStampa

        ColRedditi = 0

        VbStampaFunzioni.StampaInizioReport(DatiStampa, "Dati preruolo", "", e)

        ' Prints from a copy of the filtered rows, so the report shows the same periods as the
        ' grid.
        StampaCorpoDatiPreRuolo(DatiStampaRedditi, DvServiziPreRuolo.ToTable, ColRedditi, e)
        VbStampaFunzioni.StampaNotaBene(DatiStampaNs)

        Dim Dato As VbStampaFunzioni.TipoDatiStampa
        For RigaStampa = 1 To 35
            Dato = DatiStampa(RigaStampa)
            ' Only items with a non-empty Nome are drawn, so slots left unfilled print nothing.
            If Dato.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(Dato, e)
            End If
        Next
        Dim DatoRedditi As VbStampaFunzioni.TipoDatiStampa
        For RigaStampa = 1 To MaxRighe
            For IndiceStampa = 1 To MaxColonne

                DatoRedditi = DatiStampaRedditi(IndiceStampa, RigaStampa)
                If DatoRedditi.Nome > "" Then
                    VbStampaFunzioni.StampaTestoCor(DatoRedditi, e)
                End If
            Next
        Next
        Dim DatoNs As VbStampaFunzioni.TipoDatiStampa
        ' Only slots 1 to 6 of the note block are printed, though the array has slots 0 to 7.
        For RigaStampa = 1 To 6

            DatoNs = DatiStampaNs(RigaStampa)
            If DatoNs.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(DatoNs, e)
            End If
        Next


    End Sub
End Class
