' Runs the whole salary, pension, TFS and TFR calculation for the current worker, and handles the
' main form's sector switches, status-bar text and several menu commands. CalcolaStipPensTFR first
' checks the dates and the emoluments, then calls the career rebuild, salary summary, current,
' preruolo and monthly salaries, TFS, TFR, their Irpef and the pension in a fixed order. It moves
' ProgressCalcola forward and updates MsgBar at each step. Nearly all state lives in the shared
' VbAvvioPensione object (DatiAnagrafe, the data sets and the flags), which the handlers here read
' and write. Sector changes from buttons, the combo box and checkboxes go through CambiaSettore,
' which can save the current worker before starting a new one.
Imports Pensioni_2021.VbStampaFunzioni
Imports Pensioni_2021.VbCarriera
Imports Pensioni_2021.VbCalcoli
Imports System.Resources
Imports Microsoft.Win32
Imports Pensioni_2021.VBGenerali
Imports Pensioni_2021.VBLeggeArchivi

Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Some failures end the run with a message: bad dates, missing emoluments, the career rebuild,
    ''' the salary summary and the monthly salaries. Others only show a message and let the run go
    ''' on: the current-month salary, preruolo salaries, TFS, TFR, Irpef and the pension.
    ''' </summary>
    Friend Sub CalcolaStipPensTFR()
        ' A runtime error in any step jumps to Errore, which shows the error and resumes at the
        ' statement after the failing one, so one exception does not abort the remaining steps.
        On Error GoTo Errore
        ' Each precondition check stops before the progress bar or any table is touched: a hire
        ' date before 1950, a retirement date equal to DataErrata, or a birth date before 1920.
        If VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica < #1/1/1950# Then
            MsgBox("Errore: La data di immissione in ruolo sembra errata, impossibile fare i calcoli", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If VbAvvioPensione.DatiAnagrafe.DataPensione = DataErrata Then
            MsgBox("Errore: La data di pensionamaneto sembra errata, impossibile fare i calcoli", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        'Se data pensione senza data nascita e data presente
        If VbAvvioPensione.DatiAnagrafe.DataNascita < #1/1/1920# Then
            MsgBox("ERRORE: La data di nascita sembra errata - Impossibile fare i calcoli ", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If
        ''============================================================================
        If VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True Then
            ' With emoluments selected, at least one CompensiMensiliTotali row must exist for the
            ' current worker code, otherwise nothing is calculated.
            If ControllaPresenzaEmulomenti() = False Then
                MsgBox("ERRORE: Selezionato 'Uso emolumenti'" & vbCrLf & "Non è stato inserito alcun dato " & vbCrLf & "Impossibile fare i calcoli ", MsgBoxStyle.Exclamation, "Attenzione")
                Exit Sub
            End If
        End If
        ''============================================================================

        ProgressCalcola.Maximum = 10
        ' The bar runs from 1 to 10 and is raised by one before each of nine steps, so after the
        ' last step (Controllo Risultati) it reaches exactly 10, the Maximum, before being reset
        ' to 1.
        ProgressCalcola.Minimum = 1
        ProgressCalcola.Value = 1

        '==================================  Ricostruzione carriera  ================================
        If AggiornaCarriera() = False Then
            MsgBox("La Carriera non è stata aggiornata, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        '========================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcolo il riepilogo degli stipendi", 1)
        '====================================  Ricostruzione Stipendi totali ==================================
        If Not CalcolaRiepilogoStipendi() Then
            MsgBox("Gli stipendi non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        '================================================================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcolo lo stipendio del mese corrente", 1)
        '=======================================  Calcolo dello stipendio corrente  ==================================================
        If Not CalcolaStipendio() Then
            ' A failed current-month salary is only reported; the run continues to the preruolo
            ' salaries.
            MsgBox("Stipendio Mensile non calcolato", MsgBoxStyle.Critical, "Attenzione")
        End If
        '================================================================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcolo stipendi mensili preruolo", 1)
        '=======================================  Calcolo degli Stipendi mensili preruolo   =========================================================
        If Not CalcolaStipendiMensiliPreruolo() Then
            MsgBox("Stipendio Mensili preruolo non calcolati", MsgBoxStyle.Critical, "Attenzione")
        End If
        '================================================================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcolo tutti gli stipendi mensili", 1)
        '======================================  Calcolo dello Stipendi mensili  ===================================
        If VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True Then
            ' Monthly salaries come either from the entered emoluments or from the normal
            ' calculation, chosen by FlagUsaEmolumenti; a failure on either path ends the run.
            If Not CalcolaStipendiMensiliDaEmolumenti() Then
                MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
        Else
            If Not CalcolaStipendiMensili() Then
                MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
        End If
        '================================================================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcolo buonuscita", 1)
        '=================================================  Calcola il TFS =================================================
        If VbAvvioPensione.CAV_TFS_TFR.CalcolaTFS = False Then
            ' When CalcolaTFS returns False the message is shown only if FlagCalcolaBuonuscita is
            ' below 2; on success the TFS result is written into the TFS table of DsResoconti.
            If VbAvvioPensione.FlagCalcolaBuonuscita < 2 Then
                MsgBar("TFS non calcolato", 0)
            End If
        Else
            VbAvvioPensione.CAV_TFS_TFR.AggiornaTabellaTFS(VbAvvioPensione.DsResoconti.TFS)
        End If
        '========================= ================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcola il TFR", 1)
        '=================================================  Calcola il TFR =================================================
        If Not VbAvvioPensione.CAV_TFS_TFR.CalcolaIlTFR() Then
            MsgBox("TFR non calcolato", MsgBoxStyle.Critical, "Attenzione")
        Else
            ' The TFR table is filled only after CalcolaIlTFR succeeds, and a failure to store it
            ' gets its own message.
            If Not VbAvvioPensione.CAV_TFS_TFR.AggiornaTabellaTFR(VbAvvioPensione.DsResoconti.TFR) Then
                MsgBox("TFR non memorizzato", MsgBoxStyle.Critical, "Attenzione")
            End If
        End If
        ' The combined TFS_TFR table is updated in every case, also after a failed TFS or TFR.
        VbAvvioPensione.CAV_TFS_TFR.AggiornaTabellaTFRTFS(VbAvvioPensione.DsResoconti.TFS_TFR)
        '========================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcola irpef su TFS - TFR", 1)
        '===========================================  Irpef su TFS - TFR ===================================================
        If Not CalcoloIrpefTFRBuonuscita() Then
            MsgBox("Irpef Su TFS  e/o TFR non calcolato", MsgBoxStyle.Critical, "Attenzione")
            ' A failed Irpef sets FlagCalcolaBuonuscita to 0, and the run still goes on to the
            ' pension.
            VbAvvioPensione.FlagCalcolaBuonuscita = 0
        End If
        '========================================================================================================================

        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Calcolo della pensione", 1)
        '==================================================  Calcola della pensione  ===========================================================
        If Not CalcolaPensione() Then
            MsgBox("Pensione non calcolata", MsgBoxStyle.Critical, "Attenzione")
            ' A failed pension sets FlagCalcolaPensione to 0; the bound labels are still refreshed
            ' below.
            VbAvvioPensione.FlagCalcolaPensione = 0
        End If
        ' Under Mono the labels bound to Pensione, TFS, TFR and TFS_TFR miss the values written into their rows after Rows.Add.
        CType(FrmResoconti.BindingContext(VbAvvioPensione.DsPensione.Tables("Pensione")), CurrencyManager).Refresh()
        CType(FrmResoconti.BindingContext(VbAvvioPensione.DsResoconti.TFS), CurrencyManager).Refresh()
        CType(FrmResoconti.BindingContext(VbAvvioPensione.DsResoconti.TFR), CurrencyManager).Refresh()
        CType(FrmResoconti.BindingContext(VbAvvioPensione.DsResoconti.TFS_TFR), CurrencyManager).Refresh()
        ' Sorting the career table's default view by DataCorrente makes every control bound to
        ' that view list the rows in date order.
        VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

        '================================================================================================================================

        MsgBar("Calcolo della pensione", 1)
        VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
        ProgressCalcola.Value = ProgressCalcola.Value + 1
        MsgBar("Controllo Risultati", 1)
        ' controllo se la pensione e' doppia dell'ultimo stipendio.
        If CDec(VbAvvioPensione.DsPensione.Pensione(0)!ImpPensioneNetta) > CDec(2 * VbAvvioPensione.DsCalcoli.StipendioMese(0)!StipendioNetto) Then
            MsgBox("La pensione sembra alta, i risultati potrebbero essere errati", MsgBoxStyle.Critical, "Attenzione")
        End If
        ' Once the run ends, the bar goes back to its minimum and the status message is cleared.
        ProgressCalcola.Value = 1
        MsgBar("", 0)
        Exit Sub
Errore:
        ' Any error, 424 included, shows the message and continues with the statement after the one
        ' that failed, so later steps still run.
        Select Case Err.Number
            Case 424
                ShowError()
                Resume Next
            Case Else
                ShowError()
                Resume Next
        End Select

    End Sub
    ''' <summary>
    ''' Fills the status-bar panels with the TFS/TFR explanation and three retirement dates. A date
    ''' not later than DataErrata leaves only its prefix "V - ", "A - " or "Q - ", so an unset date
    ''' shows no value.
    ''' </summary>
    Friend Sub AggiornaBarraStato()
        BarraStato.Panels.Item("BpTFS_TFR").Text = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.Spiega

        If VbAvvioPensione.CAV_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
            BarraStato.Panels.Item("BpDataPensioneVecchiaia").Text = "V - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneVecchiaia.ToShortDateString)
        Else
            BarraStato.Panels.Item("BpDataPensioneVecchiaia").Text = "V - "
        End If
        If VbAvvioPensione.CAV_DatePensionamento.DataPensioneAnticipata > DataErrata Then
            BarraStato.Panels.Item("BpDataPensioneAnticipata").Text = "A - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneAnticipata.ToShortDateString)
        Else
            BarraStato.Panels.Item("BpDataPensioneAnticipata").Text = "A - "
        End If
        If VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota100 > DataErrata Then
            BarraStato.Panels.Item("BpDataPensioneQuota100").Text = "Q - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota100.ToShortDateString)
        Else
            BarraStato.Panels.Item("BpDataPensioneQuota100").Text = "Q - "
        End If
    End Sub
    ''' <summary>
    ''' Takes printer and page settings from DocumentoCampione and forces landscape with margins of
    ''' 15 and 40 (hundredths of an inch, as PageSettings uses). It then shows StampaTabella in the
    ''' printer-selecting preview dialog, which is disposed once closed.
    ''' </summary>
    Private Sub StampaGriglia_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim frm As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
            .DocumentName = "Stampa Corpo Dati Griglia"
        End With
        frm.Document = StampaTabella
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Owner-draw routine for status-bar panels: it fills the panel AliceBlue and draws the panel
    ''' text in dark blue with the bar's font. The text is centred both ways, and the StringFormat
    ''' is disposed after drawing.
    ''' </summary>
    Private Sub DrawCustomStatusBarPanel(ByVal sender As Object, ByVal e As System.Windows.Forms.StatusBarDrawItemEventArgs)
        'background color

        e.Graphics.FillRectangle(Brushes.AliceBlue, e.Bounds)

        'String Format
        Dim sf As New StringFormat()
        sf.LineAlignment = StringAlignment.Center
        sf.Alignment = StringAlignment.Center

        'draw the string.
        e.Graphics.DrawString(e.Panel.Text, BarraStato.Font, Brushes.DarkBlue, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height), sf)
        sf.Dispose()
    End Sub

    ''' <summary>
    ''' Both buttons share this handler and are told apart by the late-bound control name:
    ''' "CmdAltroSettore" gives "Pubblico" and "CmdSettoreScuola" gives "Scuola".
    ''' </summary>
    Private Sub CmdAltroSettore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAltroSettore.Click, _
                    CmdSettoreScuola.Click
        Select Case sender.name
            Case "CmdAltroSettore"
                CambiaSettore("Pubblico")
            Case "CmdSettoreScuola"
                CambiaSettore("Scuola")
        End Select
    End Sub
    Private Sub MnuCmbSettore_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                  MnuCmbSettore.SelectedIndexChanged

        ' Changes made while the combo has no focus, such as SelectedIndex being set from code,
        ' are ignored, so only a user's pick switches the sector. Index 0 means Scuola and any
        ' other index means Pubblico.
        If sender.focused = False Then Exit Sub

        If MnuCmbSettore.SelectedIndex = 0 Then
            CambiaSettore("Scuola")
        Else
            CambiaSettore("Pubblico")
        End If
    End Sub
    Private Sub ImportiMassimiPensionabiliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportiMassimiPensionabiliToolStripMenuItem.Click
        FrmImportiMassimiPensionabili.ShowDialog()
    End Sub
    Private Sub MnuImportoRiscattoContributivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuImportoRiscattoContributivo.Click, _
                    CmdRiscattoUniversità.Click
        ' Both the menu item and the university-redemption button open the same dialog modally.
        FrmTipoRiscatto.ShowDialog()
    End Sub
    Private Sub TlpScuola_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TlpScuola.VisibleChanged
        ' Mono raises this already when InitializeComponent adds the panel to the hidden form, where
        ' it would turn the sector to "Pubblico": only a change on the shown form counts.
        If Not Me.Visible Then Exit Sub
        ' The sector layout follows TlpScuola: the other-administration panel takes the opposite
        ' visibility, and the mansion combo shows only for the school. FlagSettoreLavoro is
        ' rewritten from the panel state each time.
        TlpAltraAmministrazione.Visible = Not TlpScuola.Visible
        FrmAnagrafe.CmbMansione.Visible = TlpScuola.Visible
        FrmAnagrafe.EtiAltroSettore.Visible = TlpAltraAmministrazione.Visible
        If TlpScuola.Visible = False Then
            CmdUtiliStipendi.Visible = False
            VbAvvioPensione.FlagSettoreLavoro = "Pubblico"
        Else
            CmdUtiliStipendi.Visible = True
            VbAvvioPensione.FlagSettoreLavoro = "Scuola"
        End If
    End Sub
    ''' <summary>
    ''' Fills DatiAnagrafe with fixed test data under the code "NESSUNO", with the salary month and
    ''' year taken from today. The retirement month is always September, in this year or, from
    ''' September on, the next one. Run in March it gives 9 of this year; run in October it gives 9
    ''' of next year.
    ''' </summary>
    Private Sub ValoriDiProva()
        VbAvvioPensione.DatiAnagrafe.CodiceDipende = "NESSUNO"
        Dim Mese, Anno, MeseP As Short
        Mese = Today.Month
        Anno = Today.Year
        MeseP = 9
        Dim AnnoP As Short = Anno
        If Mese >= 9 Then AnnoP += 1
        VbAvvioPensione.DatiAnagrafe.Cognome = "AAAAPROVA"
        VbAvvioPensione.DatiAnagrafe.Nome = "BBBBBProva"
        VbAvvioPensione.DatiAnagrafe.DataNascitaP = DateSerial(1950, 1, 1).ToShortDateString
        VbAvvioPensione.DatiAnagrafe.MesePensione = MeseP.ToString
        VbAvvioPensione.DatiAnagrafe.AnnoPensione = AnnoP.ToString
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = Mese.ToString
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = Anno.ToString
        VbAvvioPensione.DatiAnagrafe.Sesso = "M"
        VbAvvioPensione.DatiAnagrafe.DatoConiuge = 2
        VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = "Ant"
        VbAvvioPensione.DatiAnagrafe.BloccoNumeroRate = "1"
        VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomicaP = DateSerial(1990, 10, 9).ToShortDateString
        VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP = DateSerial(1989, 1, 1).ToShortDateString
    End Sub
    ''' <summary>
    ''' FlagProva is set even when the sector does not change. Asking the same sector again exits at
    ''' once, and FlagSettoreLavoro is updated before any save prompt. MsgBox style 4 is Yes/No and
    ''' a result of 6 means Yes. ScrivePensSET runs only after SalvaDipende succeeds.
    ''' </summary>
    Private Sub CambiaSettore(Optional ByRef Nome As String = "Scuola")
        ' cambia il settore di attività

        VbAvvioPensione.FlagProva = True

        If Nome = VbAvvioPensione.FlagSettoreLavoro Then Exit Sub

        VbAvvioPensione.FlagSettoreLavoro = Nome

        ' A worker still coded "Nessuno" (case-insensitive) is offered a save only if both surname
        ' and first name are non-blank. It first gets a new code from CreaNuovoDipende; a coded
        ' worker is saved under its own code.
        If UCase(VbAvvioPensione.DatiAnagrafe.CodiceDipende) = UCase("Nessuno") Then
            If VbAvvioPensione.DatiAnagrafe.Cognome.Trim > "" And VbAvvioPensione.DatiAnagrafe.Nome.Trim > "" Then
                Dim frase As String = "  Dati non salvati  " & Chr(13) & Chr(13) & "  Salvo Adesso ?   "
                If CInt(MsgBox(frase, 4, "Attenzione")) = 6 Then
                    '6 significa va bene
                    Dim STRCommento As String = ""
                    CreaNuovoDipende()
                    If SalvaDipende(STRCommento, VbAvvioPensione.DatiAnagrafe.CodiceDipende, 0) Then
                        ScrivePensSET()
                    Else
                        MsgBox("Errore: Dati non salvati", MsgBoxStyle.Critical, "Salva dati")
                    End If
                End If
            End If
        Else
            Dim frase As String = "  Salvo i dati ?   "
            If CInt(MsgBox(frase, 4, "Attenzione")) = 6 Then
                '6 significa va bene
                If SalvaDipende(VbAvvioPensione.DatiAnagrafe.CodiceDipende, VbAvvioPensione.DatiAnagrafe.CodiceDipende, 0) Then
                    ScrivePensSET()
                Else
                    MsgBox("Errore: Dati non salvati", MsgBoxStyle.Critical, "Salva dati")
                End If
            End If
        End If
        ' Whatever was chosen at the prompt, a new worker is started for the new sector. Changing
        ' TlpScuola.Visible then raises TlpScuola_VisibleChanged, which sets FlagSettoreLavoro
        ' again from the panel state.
        CreaNuovoDipende()
        If VbAvvioPensione.FlagSettoreLavoro <> "Scuola" Then
            TlpScuola.Visible = False
            If VbAvvioPensione.FlagSettoreLavoro = "Privato" Then
                CkSettorePrivato.Checked = True
            ElseIf VbAvvioPensione.FlagSettoreLavoro = "Pubblico" Then
                CkSettorePubblico.Checked = True
            ElseIf VbAvvioPensione.FlagSettoreLavoro = "Autonomo" Then
                CkSettoreAutonomo.Checked = True
            End If
            ' Outside the school the mansion code is AltraAmm; for the school it is the value
            ' currently selected in the anagraphic form's mansion combo.
            VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = AltraAmm
        Else
            TlpScuola.Visible = True
            VbAvvioPensione.FlagSettoreLavoro = "Scuola"
            VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = FrmAnagrafe.CmbMansione.SelectedValue
        End If
    End Sub
    Private Sub CkSettorePubblico_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkSettorePubblico.CheckedChanged, _
                        CkSettorePrivato.CheckedChanged, CkSettoreAutonomo.CheckedChanged
        ' Shared by three checkboxes, and ignored unless the clicked box has focus. The first
        ' checked box in the order Pubblico, Privato, Autonomo sets the mansion code and name;
        ' with none checked nothing changes.
        If sender.focused = False Then Exit Sub
        If CkSettorePubblico.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = SetPub
            VbAvvioPensione.DatiAnagrafe.NomeMansione = "Settore Pubblico"
        ElseIf CkSettorePrivato.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = SetPri
            VbAvvioPensione.DatiAnagrafe.NomeMansione = "Settore Privato"
        ElseIf CkSettoreAutonomo.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = SetAut
            VbAvvioPensione.DatiAnagrafe.NomeMansione = "Settore Autonomo"
        End If

    End Sub
    Private Sub EtiSettore_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiSettore.TextChanged
        ' The "DIP. SCUOLA" label enables the school tools. CmdInquadro96 is enabled only when the
        ' legal hire date lies strictly between DataErrata and DataFine95; otherwise it keeps its
        ' previous state in this branch.
        If EtiSettore.Text = "DIP. SCUOLA" Then
            If VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica > DataErrata And VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica < DataFine95 Then
                CmdInquadro96.Enabled = True
            End If
            CmdTemporizzazione.Enabled = True
            CmdRicostruzioneCarriera.Enabled = True
            CmdUtiliStipendi.Enabled = True
        Else
            CmdInquadro96.Enabled = False
            CmdUtiliStipendi.Enabled = False
            CmdTemporizzazione.Enabled = False
            CmdRicostruzioneCarriera.Enabled = False
        End If
    End Sub
    Private Sub CkEmolumento_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkEmolumento.CheckedChanged
        ' Only a user click changes FlagUsaEmolumenti. The box turns light green when on and takes
        ' CmdRicostruzioneCarriera's back colour when off.
        If sender.focused = False Then Exit Sub

        If sender.Checked = False Then
            VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = False
            CkEmolumento.BackColor = CmdRicostruzioneCarriera.BackColor
        ElseIf sender.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True
            CkEmolumento.BackColor = Color.LightGreen
        End If
    End Sub
    ''' <summary>
    ''' Filters CompensiMensiliTotali on the current worker code and returns True when at least one
    ''' row matches. Single quotes are doubled so a code containing an apostrophe stays a valid
    ''' filter literal. The sort order has no effect on the result.
    ''' </summary>
    Private Function ControllaPresenzaEmulomenti() As Boolean


        Dim MyDv As New DataView(VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali"))
        Dim MyDv1 As New DataView(VbAvvioPensione.DsArcPensDip.Tables("DatiMesi"))
        MyDv.RowFilter = "Codicelavoratore = '" & Replace(VbAvvioPensione.DatiAnagrafe.CodiceDipende, "'", "''") & "'"
        MyDv.Sort = "Codicelavoratore, Anno, numeroMese ASC"

        If MyDv.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub MnuCancellaDatiNessuno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuCancellaDatiNessuno.Click
        ' cancellazione dei dati di tipo Nessuno
        If MsgBox("Cancello dati?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.Yes Then
            ' Deletes the records stored under the code "NESSUNO". AcceptChanges then marks every
            ' pending change in DsArcPensDip as accepted.
            CancellaDipende("NESSUNO")
            VbAvvioPensione.DsArcPensDip.AcceptChanges()
        End If

    End Sub
    Private Sub MnuAutomaticoTFS_TFR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuAutomaticoTFS_TFR.Click, _
                    MnuTuttoTFS.Click, MnuDataTFS_TFR.Click
        ' The three menu items act as one choice: the clicked item flips its own check and the
        ' other two take the opposite of its new state. Clicking an unchecked MnuTuttoTFS checks
        ' it and unchecks both others; clicking it again unchecks it and checks both others.
        sender.Checked = Not sender.Checked
        Select Case sender.name
            Case "MnuAutomaticoTFS_TFR"
                MnuTuttoTFS.Checked = Not MnuAutomaticoTFS_TFR.Checked
                MnuDataTFS_TFR.Checked = Not MnuAutomaticoTFS_TFR.Checked
            Case "MnuTuttoTFS"
                MnuAutomaticoTFS_TFR.Checked = Not MnuTuttoTFS.Checked
                MnuDataTFS_TFR.Checked = Not MnuTuttoTFS.Checked
            Case "MnuDataTFS_TFR"
                MnuAutomaticoTFS_TFR.Checked = Not MnuDataTFS_TFR.Checked
                MnuTuttoTFS.Checked = Not MnuDataTFS_TFR.Checked
                ' Choosing calculation by date opens FrmSceltaData modally to set the date.
                FrmSceltaData.ShowDialog()
                ' chiede la data 

            Case "mnuSalvaInChiusura"
                If mnuSalvaInChiusura.Checked Then
                    mnuSalvaInChiusura.Checked = False
                    VbAvvioPensione.FlagSalvaAlluscita = "N"
                Else
                    mnuSalvaInChiusura.Checked = True
                    VbAvvioPensione.FlagSalvaAlluscita = "S"
                End If

        End Select
        ' The TFS and TFR steps read the type and start date kept by Tipo Pensione too.
        VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 0
        VbAvvioPensione.FlagTipoCalcoloTFR = 0
        ' Both type flags are reset to 0 first, then set by priority: a checked date item gives
        ' type 1 and copies DataInizioTFR from C_DateTFS_TFR. Failing that, TuttoTFS is used, and
        ' otherwise "A". When the date item and TuttoTFS are both checked, the date item wins.
        If MnuDataTFS_TFR.Checked Then
            ' per data
            VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR = "DataTFR"
            VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 1
            VbAvvioPensione.DatiAnagrafe.DataInizioTFR = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR
            VbAvvioPensione.FlagTipoCalcoloTFR = 1
        ElseIf MnuTuttoTFS.Checked Then
            VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR = "TuttoTFS"
        Else
            VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR = "A" ' Tutto A
        End If

        ' The status bar is refreshed so BpTFS_TFR shows the explanation for the new choice.
        AggiornaBarraStato()
    End Sub
    Private Sub AbakmnuAzzeraSettaggio_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Removes the stored application settings under RegSezione and RegApplicazione. Resume
        ' Next lets every deletion be attempted even if an earlier one raises, for example for a
        ' key that was never written.
        On Error Resume Next
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "CartellaArcPensDip")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "DatabaseArcPensDip")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "CartellaArchivi")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "DataBaseIrpef")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "DataBaseStipendi")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "IntestazioneReport")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "AliquotaStipendioTFR")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "FlagSalvaAlluscita")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "CodiceRegione")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "NomeRegione")
        DeleteSetting(VbAvvioPensione.RegSezione, VbAvvioPensione.RegApplicazione, "CodiceDipende")
    End Sub


End Class
