' Main MDI window of the pension calculator: on load it applies saved settings to the menu and
' panels, docks the child forms into a table layout, centres that table, shows the forms, runs a
' recalculation and fills the status bar. Menu and button handlers share methods and choose their
' action from the sender's name. Shared state sits in the VbAvvioPensione flags and in
' DatiAnagrafe.CodiceDipende, where "NESSUNO" or an empty string marks a record with no saved
' code. Settings are written through ScrivePensSET after a successful save and after each toggle
' of save-on-exit.
Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    Dim StampaCarriera As New Printing.PrintDocument
    Dim StampaPensioneBuonuscita As New Printing.PrintDocument

    Public Sub New()
        InitializeComponent()
    End Sub

    '--------Carica il quadro
    Private Sub MdiFrmBase_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim Frm As Form

        ' "S" checks the save-on-exit menu item and any other value clears it, so the choice made
        ' in mnuSalvaInChiusura_Click comes back on the next start.
        If VbAvvioPensione.FlagSalvaAlluscita = "S" Then
            Me.mnuSalvaInChiusura.Checked = True
        Else
            Me.mnuSalvaInChiusura.Checked = False
        End If
        Dim MdiC As System.Windows.Forms.Control
        ' Only the MdiClient cast succeeds; for every other control the cast throws and the empty
        ' Catch skips it, so the MDI background takes the form's colour.
        For Each MdiC In Me.Controls
            Try
                Dim MdiC2 As System.Windows.Forms.MdiClient = CType(MdiC, System.Windows.Forms.MdiClient)
                MdiC2.BackColor = Me.BackColor
            Catch ex As Exception
            End Try
        Next MdiC
        Me.Text = My.Application.Info.ProductName.ToString
        ' The status bar's owner-drawn panels are painted by DrawCustomStatusBarPanel.
        AddHandler BarraStato.DrawItem, AddressOf DrawCustomStatusBarPanel

        If VbAvvioPensione.FlagSettoreLavoro = "Scuola" Then
            TlpScuola.Visible = True
        Else
            TlpScuola.Visible = False
        End If
        ' The school panel and the other-administration panel are mutually exclusive, both driven
        ' by FlagSettoreLavoro.
        TlpAltraAmministrazione.Visible = Not (VbAvvioPensione.FlagSettoreLavoro = "Scuola")

        Me.Text = VbAvvioPensione.RegApplicazione & "  - Versione  n:  " & My.Application.Info.Version.ToString


        ' The forms are made MDI children and then placed in TlpAnagrafe; FrmVaria is not put in
        ' the table and is shown only in test mode.
        FrmAnagrafe.MdiParent = Me
        FrmTabellaSup.MdiParent = Me
        FrmResoconti.MdiParent = Me
        FrmVaria.MdiParent = Me
        ' Layout: FrmAnagrafe at column 0, row 0, FrmTabellaSup at column 1, row 0, and
        ' FrmResoconti in row 1 spanning both columns; auto-sized rows and columns let the table
        ' width follow the forms.
        TlpAnagrafe.Controls.Add(FrmAnagrafe, 0, 0)
        With TlpAnagrafe
            .RowStyles(0).SizeType = SizeType.AutoSize
        End With
        TlpAnagrafe.Controls.Add(FrmTabellaSup, 1, 0)
        With TlpAnagrafe
            .RowStyles(0).SizeType = SizeType.AutoSize
            .ColumnStyles(0).SizeType = SizeType.AutoSize
            .ColumnStyles(1).SizeType = SizeType.AutoSize
        End With
        TlpAnagrafe.Controls.Add(FrmResoconti, 0, 1)
        With TlpAnagrafe
            .RowStyles(1).SizeType = SizeType.AutoSize
            .SetColumnSpan(FrmResoconti, 2)
        End With

        ' allarga il tabellone dipende mediando la distanza e incolonnando al considenrazione de Tlpscuola a sinistra
        Dim LargSchermo, LargAnagrafe, LargScuola As Integer
        Dim paddingReale As Integer
        LargSchermo = Width
        LargAnagrafe = TlpAnagrafe.Width
        LargScuola = TlpScuola.Width
        ' Centres TlpAnagrafe in the space to the right of TlpScuola, e.g. width 1200, school 200,
        ' table 600 gives 200 + (1200 - 800) / 2 = 400; "/" gives a Double, which is rounded to
        ' even on .5 when stored in the Integer.
        paddingReale = LargScuola + ((LargSchermo - (LargScuola + LargAnagrafe)) / 2)
        TlpAnagrafe.Left = paddingReale
        ' A failure while showing the forms is reported and loading goes on, so the recalculation
        ' and the status bar still run.
        Try

            Frm = FrmAnagrafe : Frm.Show()
            Frm = FrmTabellaSup : Frm.Show()
            Frm = FrmResoconti : Frm.Show()
            ' On a single-line If every statement after Then belongs to it, so FrmVaria is shown
            ' and moved only when FlagProva is set.
            If VbAvvioPensione.FlagProva Then Frm = FrmVaria : Frm.Show() : FrmVaria.Top = 600
        Catch ex As Exception
            MostraErrore(ex, "Errore in apertura quadro", "")

        End Try
        DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()


        FrmAnagrafe.TxtCognome.Focus()
        BarraStato.Panels.Item("BpDataCorrente").Text = Trim(Today.ToShortDateString)

        ' Panel 2 shows the current employee code.
        BarraStato.Panels(2).Text = DatiAnagrafe.CodiceDipende


    End Sub

    ''' <summary>
    ''' Handles both Save and Save As; unregistered copies and incomplete data stop before any
    ''' prompt.
    ''' </summary>
    Private Sub mnuSalva_Click(sender As System.Object, e As System.EventArgs) Handles mnuSalva.Click, MnuSalvaConNome.Click
        Dim CodiceComodo, StrDipende, StrComodo As String
        Dim TipoChiamata As Integer
        Dim Risposta As MsgBoxResult
        Dim CodiceNuovoDipende As String
        If ProPro.Registrazione = False Then
            MsgBox("Funzione non attivata, necessario registrarsi", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Dim DatoErrore As Integer = 0
        If Me.ControllaSePossibileMemorizza(DatoErrore) = False Then
            MsgBox("Dati Mancanti, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        TipoChiamata = 0
        CodiceComodo = ""
        ' Save As (TipoChiamata 1) passes the old code in CodiceComodo, and falls back to a plain
        ' save when there is no real code yet.
        If sender.name = "MnuSalvaConNome" Then
            CodiceComodo = DatiAnagrafe.CodiceDipende
            TipoChiamata = 1
            If DatiAnagrafe.CodiceDipende = "NESSUNO" Or DatiAnagrafe.CodiceDipende = "" Then TipoChiamata = 0
        End If
            StrDipende = DatiAnagrafe.CodiceDipende
            StrComodo = DatiAnagrafe.CodiceDipende
            ' For a record with no code, DefinisciCodiceSalvataggio is called with both strings,
            ' and CodiceComodo is set to "NESSUNO" to mark the source as unsaved.
            If UCase(StrComodo) = "NESSUNO" Or StrComodo = "" Then
                DefinisciCodiceSalvataggio(StrComodo, StrDipende)
                CodiceComodo = "NESSUNO"
            End If
            If UCase(StrDipende) = "NESSUNO" Or StrDipende = "" Or TipoChiamata = 1 Then
                Dim msg = "Immettere il codice,  deve essere di 7 caratteri"  ' Definisce il messaggio.
                Dim TitoloBox = "Immissione codice"
                ' Loops until a 7-character code is accepted; an empty reply (Cancel) abandons the
                ' save. "NESSUNO" is cleared and then also reported as too short. "ABCDEFGH" is
                ' cut to "ABCDEFG" and offered again as the default.
                Do While True
                    CodiceNuovoDipende = UCase(InputBox(msg, TitoloBox, StrComodo))
                    If CodiceNuovoDipende = "" Then Return
                    If CodiceNuovoDipende = "NESSUNO" Then MsgBar("Valore non consentito", 0) : CodiceNuovoDipende = ""
                    If Len(CodiceNuovoDipende) = 7 Then
                        ' An existing code needs confirmation; Yes deletes the stored record
                        ' before saving over it.
                        If ControllaMemorizzazioneCodice(CodiceNuovoDipende) = True Then
                            msg = "  Codice in memoria  " & vbCr & vbCr & "  Sovrascrivere ?   "   ' Definisce il messaggio.
                            TitoloBox = "Attenzione"
                            Risposta = MsgBox(msg, MsgBoxStyle.YesNo, TitoloBox)
                            If Risposta = MsgBoxResult.No Then
                                MsgBox("Dato non memorizzato", MsgBoxStyle.Critical, "Attenzione")
                                Exit Sub
                            Else
                                CancellaDipende(CodiceNuovoDipende)
                            End If
                        End If
                        Exit Do
                    ElseIf Len(CodiceNuovoDipende) > 7 Then
                        MsgBar("ERRORE: Codice troppo lungo", 0)
                        CodiceNuovoDipende = CodiceNuovoDipende.Substring(0, 7)
                    ElseIf Len(CodiceNuovoDipende) < 7 Then
                        MsgBar("ERRORE: Codice troppo corto", 0)
                    End If
                    StrComodo = CodiceNuovoDipende
                Loop
                ' A code leaving the loop has exactly 7 characters, so StrDipende receives it.
                If CodiceNuovoDipende > "" And Len(CodiceNuovoDipende) = 7 Then StrDipende = CodiceNuovoDipende
            End If

            ' The settings file is written only when SalvaDipende reports success.
            If SalvaDipende(StrDipende, CodiceComodo, TipoChiamata) = True Then
                ScrivePensSET()
            Else
                MsgBox("Errore: Dati non salvati", MsgBoxStyle.Critical, "Salva dati")
            End If
        ' Save As is enabled according to DatiAnagrafe.CodiceDipende as it stands after the save
        ' attempt.
        If Not DatiAnagrafe.CodiceDipende.ToUpper = "NESSUNO" Then
            MnuSalvaConNome.Enabled = True
        Else
            MnuSalvaConNome.Enabled = False
        End If
    End Sub

    Private Sub mnuSalvaInChiusura_Click(sender As System.Object, e As System.EventArgs) Handles mnuSalvaInChiusura.Click
        Try
            If ProPro.Registrazione = False Then
                MsgBox("Funzione non attivata, necessario registrarsi", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            ' The menu check and FlagSalvaAlluscita are flipped together and then persisted, which
            ' keeps the load code and the exit handler in step.
            If mnuSalvaInChiusura.Checked = True Then
                mnuSalvaInChiusura.Checked = False
                FlagSalvaAlluscita = "N"
            Else
                mnuSalvaInChiusura.Checked = True
                FlagSalvaAlluscita = "S"
            End If
            ScrivePensSET()
        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
        End Try
    End Sub
    Private Sub mnuNuovo_Click(sender As System.Object, e As System.EventArgs) Handles mnuNuovo.Click
        ' Comando per preparare Un nuovo calcolo

        CreaNuovoDipende()

    End Sub

    Private Sub ApriFile(sender As Object, e As System.EventArgs) Handles CmdChiudi.Click, mnuChiudi.Click, mnuScegli.Click, MnuCalcola.Click, CmdCalcola.Click
        Dim RitMsg As Integer

        Select Case sender.name
            Case "mnuScegli"
                FrmScegliDipende.ShowDialog()

            Case "MnuCalcola", "CmdCalcola"
                CalcolaStipPensTFR()
                Exit Select
            ' Cancel keeps the program running. With save-on-exit off, the "NESSUNO" working
            ' record is deleted first. End then stops the process at once, without the usual
            ' form-closing events.
            Case "CmdChiudi", "mnuChiudi"
                RitMsg = MsgBox("Sicuro di voler uscire ", MsgBoxStyle.OkCancel, "ATTENZIONE")
                If RitMsg = MsgBoxResult.Cancel Then Exit Sub
                If mnuSalvaInChiusura.Checked = False Then
                    CancellaDipende("NESSUNO")
                End If
                End

        End Select


    End Sub
    Private Sub ApriInquadramenti(sender As Object, e As System.EventArgs) Handles MnuInquadramento96.Click, MnuRicostruzioneCarriera.Click, _
               MnuCambioMansione.Click, CmdRicostruzioneCarriera.Click, CmdInquadro96.Click, CmdTemporizzazione.Click, _
               MnuDGSATemporizzazione.Click, MnuDGSARicostruzioneCarriera.Click
    ' Every dialog here needs ControllaValiditaValori to pass first.
    If ControllaValiditaValori() = False Then Exit Sub
        ' Accede a tutti gli inquadramenti e alle ricostruzioni di carriera
        Dim SenderName As Object
        SenderName = sender.name
        Select Case SenderName
            Case "MnuInquadramento96", "CmdInquadro96"
                ' Only dates strictly after 1 January 1996 are refused; that day itself is
                ' allowed.
                If VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica > DateSerial(1996, 1, 1) Then
                    MsgBox("La data di immissione in ruolo è troppo recente", MsgBoxStyle.Exclamation, "Attenzione")
                    Exit Sub
                End If
                FrmInquadramento96.ShowDialog()
            Case "MnuRicostruzioneCarriera", "CmdRicostruzioneCarriera"
                ' Dates before 1 January 1983 are refused; 1 January 1983 itself passes.
                If VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica < DateSerial(1983, 1, 1) Then
                    MsgBox("La ricostruzione funziona per date di immissioni in ruolo dopo 1982", MsgBoxStyle.Exclamation, "Attenzione")
                    Exit Sub
                End If
                FrmImmissioneRuolo.ShowDialog()
            Case "MnuCambioMansione", "CmdTemporizzazione"
                FrmInquadramentoCambioMansione.ShowDialog()
            Case "MnuDGSATemporizzazione"
                FrmDSGATemporizzazione_2000.ShowDialog()
            Case "MnuDGSARicostruzioneCarriera"
                ' Outside test mode this command shows a notice and leaves without opening the
                ' dialog.
                If Not FlagProva Then _
                    MsgBox("Attenzione: quadro non attivo" & vbCrLf & " Per notizie scrivere a assistenza@supporto.example", _
                           MsgBoxStyle.Exclamation, "Attenzione") : Exit Sub
                FrmDGSARicostruzioneCarriera.ShowDialog()
            ' Sender names not listed above do nothing.
            Case Else
                Exit Sub
        End Select
    End Sub


End Class
