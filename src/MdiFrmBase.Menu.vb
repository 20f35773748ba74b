' Routes the main window's menu items and toolbar buttons to input dialogs, report tabs, print
' jobs, archive editors and utilities. Each handler picks its action by comparing the sender's
' Name with string Case labels, so every label must match a control name exactly. Input dialogs
' are gated by ControllaValiditaValori and followed by a career recalculation through
' VbCarriera.AggiornaCarriera, whose result drives the status bar. Print commands fill a ClsStampa
' or prepare one of the form's PrintDocument objects from DocumentoCampione, whose paper size and
' margins are set by the page setup command. The grid printout keeps its page number and next row
' in two form fields across PrintPage calls and resets them on the last page.
Imports GestionePensioni_Library
Imports Pensioni_2021.CalcoloPensione
Imports Pensioni_2021.MainModule
Imports System.Drawing.Printing

Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the input dialog matching the clicked control. Whatever was chosen, including a Case
    ''' Else or a refused dialog, the career is recalculated afterwards: a True result refreshes the
    ''' status bar and clears the message bar, while False shows "Carriera non Aggiornata".
    ''' </summary>
    Private Sub ApriDatiInput(sender As Object, e As EventArgs) Handles CmdEmolumenti.Click, _
                        CmdUtiliPensione.Click, CmdUtiliStipendi.Click, MnuEmolumenti.Click, _
                        MnuServiziPreruolo.Click, MnuTipoPensione.Click, MnuUtiliPensione.Click, MnuUtiliStipendio.Click

        ' A failed check leaves at once, so neither a dialog nor the career recalculation runs.
        If ControllaValiditaValori() = False Then Exit Sub

        ' sender is typed Object, so .name is resolved late-bound at run time; every control
        ' listed in Handles must expose a Name property.
        Select Case CStr(sender.name)
            Case "MnuEmolumenti", "CmdEmolumenti"
                'Emolumenti
                Try
                    FrmEmolumenti.ShowDialog()
                Catch ex As Exception
                    ' Only this branch and the Stipendio branch trap dialog errors; the others let
                    ' exceptions leave the handler.
                    MostraErrore(ex, ex.StackTrace, "ApriDatiInput")
                End Try
            Case "MnuUtiliPensione", "CmdUtiliPensione"
                'Utili Ai Fini Pensione
                If ControllaValiditaValori() Then
                    FrmServiziUtiliPensione.ShowDialog()
                End If


            Case "MnuUtiliStipendio", "CmdUtiliStipendi"
                'Utili Ai Fini Stipendio
                If VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = EnumMansione.BirnarioECappellano Then
                    MsgBox("Per queste mansioni necessario utilizzare gli emolumenti", MsgBoxStyle.Critical, "Attenzione")
                End If
                If ControllaValiditaValori() Then
                    Try
                        FrmServiziRuolo.ShowDialog()
                    Catch ex As Exception
                        MostraErrore(ex, "Apre servizi Ruolo", "")
                    End Try

                End If
            Case "MnuServiziPreruolo"
                ' The pre-role services dialog opens only when the economic entry date is set and
                ' strictly later than 1 January 1950; for example, a date of exactly 1 January
                ' 1950 is rejected with the message below.
                If IsNothing(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) = False And _
                VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica > DateSerial(1950, 1, 1) Then
                    FrmServiziPreruolo.ShowDialog()
                Else
                    MsgBox("La data di Immissione economica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
                End If

            Case "MnuTipoPensione"
                FrmTipoPensione.ShowDialog()

            ' No action here, but the career recalculation below still runs.
            Case Else
        End Select
        If VbCarriera.AggiornaCarriera() = True Then
            Me.AggiornaBarraStato()
            Call MsgBar("")
        Else
            Call MsgBar("Carriera non Aggiornata")
        End If
    End Sub

    ''' <summary>
    ''' Only changes the selected tab of FrmResoconti.TabTabelle; the form is not shown by this
    ''' handler. Indexes follow tab order: 0 for the Carriera commands, 1 Stipendio, 2 Pensione, 3
    ''' Buonuscita.
    ''' </summary>
    Private Sub ApriQuadriInResoconto(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdQuadroStipendio.Click, _
                        MnuPensione.Click, MnuStipendio.Click, MnuCarriera.Click, CmdQuadroCarriera.Click, CmdQuadroPensione.Click, CmdQuadroBuonuscita.Click, MnuBuonuscita.Click
        Dim appoggio1 = CStr(sender.name)

        Select Case appoggio1

            Case "MnuCarriera", "CmdQuadroCarriera"
                FrmResoconti.TabTabelle.SelectedIndex = 0

            Case "MnuStipendio", "CmdQuadroStipendio"
                FrmResoconti.TabTabelle.SelectedIndex = 1

            Case "MnuPensione", "CmdQuadroPensione"
                FrmResoconti.TabTabelle.SelectedIndex = 2

            Case "CmdQuadroBuonuscita", "MnuBuonuscita"
                FrmResoconti.TabTabelle.SelectedIndex = 3

            Case Else
                MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
        End Select


    End Sub

    ''' <summary>
    ''' Opens summary and forecast dialogs modally, except CmdVaria, which is shown modeless; unlike
    ''' ApriDatiInput, no validation or career recalculation runs around them.
    ''' </summary>
    Private Sub MnuQuadri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuRiepilogoPensione.Click, MnuRiepilogoStipendi.Click, _
                        MnuRiepilogoGiorniOre.Click, CmdVaria.Click, CmdPrevisioni.Click, MnuDatiInizialiCarriera.Click, MnuStipendiMensili.Click, _
                        MnuPrevisione.Click, MnuPensioneTipoInpdap.Click, MnuRiepilogoTFR.Click, MnuDatePensioneVecchiaia.Click

        Select Case sender.name


            Case "MnuRiepilogoGiorniOre"
                FrmRiepilogoGiorniOre.ShowDialog()

            Case "MnuRiepilogoStipendi"
                FrmRiepilogoStipendi.ShowDialog()

            Case "MnuStipendiMensili"
                FrmRiepilogoStipendiMensili.ShowDialog()

            Case "MnuRiepilogoTFR"
                FrmRiepilogoTFR.ShowDialog()

            Case "MnuRiepilogoPensione"
                FrmRiepilogoPensione.ShowDialog()

            Case "MnuDatePensioneVecchiaia"
                FrmDatePensionamento.ShowDialog()

            Case "MnuPensioneTipoInpdap"
                ' An empty Pensione table means the pension has not been calculated yet, so the
                ' dialog would have nothing to show.
                If VbAvvioPensione.DsPensione.Pensione.Rows.Count > 0 Then
                    FrmPensioneIndpdap.ShowDialog()
                Else
                    MsgBox("Effettuare prima il calcolo della pensione", MsgBoxStyle.Critical, "Attenzione")
                End If

            Case "MnuDatiInizialiCarriera"
                ' The insert button is hidden before the dialog opens, so this path shows the
                ' initial data without offering insertion.
                FrmDatiInizialiInput.CmdInserisci.Visible = False
                FrmDatiInizialiInput.ShowDialog()

            Case "CmdPrevisioni", "MnuPrevisione"
                If IsNothing(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) = False And _
              VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica > DateSerial(1950, 1, 1) Then
                    FrmPrevisioni.ShowDialog()
                Else
                    MsgBox("La data di Immissione economica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
                End If

            Case "CmdVaria"
                ' Show instead of ShowDialog returns at once, so the main window stays usable
                ' while FrmVaria is docked at the bottom.
                FrmVaria.Dock = DockStyle.Bottom
                FrmVaria.Show()

            Case Else
                MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
        End Select


    End Sub

    ''' <summary>
    ''' Each case either fills oggetto_stampa or prepares a PrintDocument and opens a preview.
    ''' Missing data is reported in two ways: a MsgBox followed by Exit Sub, or a thrown Exception
    ''' that the Catch passes to MostraErrore.
    ''' </summary>
    Private Sub MnuStampe_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuStampaCarriera.Click, _
                MnuStampaGriglia.Click, MnuStampaUtiliPensione.Click, MnuStampaStipendio.Click, MnuStampaPensioneEBuonuscita.Click, _
                MNUStampaTFS.Click

        Try

            Dim oggetto_stampa As New ClsStampa
            oggetto_stampa.Anagrafe = VbAvvioPensione.DatiAnagrafe
            Select Case sender.name

                Case "MnuStampaUtiliPensione"
                    'selezione periodi servizio usati per la pensione e per le utili
                    Dim appoggio As String = "codicelavoratore = '" & Replace(VbAvvioPensione.DatiAnagrafe.CodiceDipende, "'", "''") & "' and validopensione = true "
                    ' The filter doubles single quotes in the worker code so the Select expression
                    ' stays valid; a code such as ab'c becomes 'ab''c'.
                    Dim righe As DataRow() = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(appoggio)
                    Dim tabellamostra As DataTable = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Clone
                    ' CopyToDataTable throws on an empty sequence, so when no period matches, the
                    ' empty copy created above (the table's columns, no rows) is kept.
                    If righe.Length > 0 Then
                        tabellamostra = righe.CopyToDataTable
                    End If
                    If VbAvvioPensione.DsCalcoli.DatiUtiliPensione.Rows.Count > 0 Then
                        ' Only the first row of DatiUtiliPensione is passed to the print object.
                        oggetto_stampa.RigaDatiUtiliPensione = VbAvvioPensione.DsCalcoli.DatiUtiliPensione.Rows(0)
                        oggetto_stampa.TabellaDati = tabellamostra
                        oggetto_stampa.Nometabella = "StampaDatiUtiliPensione"
                    Else
                        MsgBox("Errore: Dati Utili Pensione non presenti", MsgBoxStyle.Critical, "Attenzione")
                        Exit Sub
                    End If

                Case "MnuStampaStipendio"
                    'Stampa Stipendio anno corrente
                    If VbAvvioPensione.DsCalcoli.StipendioMese.Rows.Count > 0 Then
                        oggetto_stampa.TabellaDati = VbAvvioPensione.DsCalcoli.StipendioMese
                        oggetto_stampa.Nometabella = "StipendioMese"


                    Else
                        ' Thrown to reach the Catch below, which shows it through MostraErrore
                        ' with "Stampa".
                        Throw New Exception("Manca il calcolo dello stipendio")
                    End If

                Case "MNUStampaTFS"
                    'Stampa TFS
                    If VbAvvioPensione.DsResoconti.TFS.Rows.Count > 0 Then
                        oggetto_stampa.TabellaDati = VbAvvioPensione.DsResoconti.TFS
                        oggetto_stampa.Nometabella = "CalcolaTFS"

                    Else
                        Throw New Exception("Manca il calcolo del TFS")

                    End If
                Case "MnuStampaCarriera"

                    If VbAvvioPensione.DsCarriera.DatiCarriera.Rows.Count > 0 Then
                        ' The career print takes the grid on FrmResoconti, although the check
                        ' above is on DsCarriera.DatiCarriera rows.
                        oggetto_stampa.GrigliaDati = FrmResoconti.GrdCarriera

                        oggetto_stampa.Nometabella = "StampaCarriera"

                    Else
                        MsgBox("Errore: Dati Carriera non presenti", MsgBoxStyle.Critical, "Attenzione")
                        Exit Sub
                    End If

                Case "MnuStampaPensioneEBuonuscita"
                    If VbAvvioPensione.DsPensione.Pensione.Rows.Count = 0 Then
                        MsgBox("Errore: Dati non presenti in memoria", MsgBoxStyle.Critical, "Attenzione")
                        Exit Sub
                    End If
                    ' Printed only when a pension has been calculated; the document takes printer
                    ' and page settings from DocumentoCampione.
                    Dim DocStampaTrattamento As New ClsPrintPreviewDialogSelectPrinter

                    With StampaPensioneBuonuscita
                        .PrinterSettings = DocumentoCampione.PrinterSettings
                        .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
                        .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Pensione e Buonuscita "
                        ' Removing before adding keeps a single PrintPage subscription across
                        ' repeated clicks; otherwise every earlier click would add another call to
                        ' the page routine.
                        RemoveHandler StampaPensioneBuonuscita.PrintPage, AddressOf StampaPensioneBuonuscita_StampaPagina
                        AddHandler StampaPensioneBuonuscita.PrintPage, AddressOf StampaPensioneBuonuscita_StampaPagina

                    End With

                    DocStampaTrattamento.Document = StampaPensioneBuonuscita
                    DocStampaTrattamento.ShowDialog()
                Case "MnuStampaGriglia"
                    Dim DocStampaTabella As New ClsPrintPreviewDialogSelectPrinter
                    With StampaTabella
                        .PrinterSettings = DocumentoCampione.PrinterSettings
                        .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()
                        ' The changes below apply to this copy only, not to
                        ' DocumentoCampione.DefaultPageSettings and later prints.
                        .DefaultPageSettings.Landscape = True
                        ' Margins are in hundredths of an inch: 15 gives 0.15 inch at the sides
                        ' and 40 gives 0.4 inch at top and bottom.
                        .DefaultPageSettings.Margins.Left = 15
                        .DefaultPageSettings.Margins.Right = 15
                        .DefaultPageSettings.Margins.Top = 40
                        .DefaultPageSettings.Margins.Bottom = 40
                        .DocumentName = "Stampa Corpo Dati Griglia"
                    End With

                    DocStampaTabella.Document = StampaTabella
                    DocStampaTabella.ShowDialog()

                Case Else
                    MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
            End Select


            Exit Sub
        Catch ex As Exception
            MostraErrore(ex, "Stampa")
            Exit Sub
        Finally


        End Try

    End Sub

    ''' <summary>
    ''' Opens the archive maintenance dialogs, all modally; unmatched names fall to the Case Else
    ''' message.
    ''' </summary>
    Private Sub MnuArchivi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuTabelle.Click, MnuIndiciIstat.Click, _
                MnuSupervalutazioni.Click, MnuTabelleStipendi.Click, MnuRegione.Click, MnuIrpef.Click, MnuIndiciPIL.Click, _
                mnuTabellePensioneAnticipataEAnzianita.Click, MnuPensioneSuperstitiTabelle.Click, MnuPercentualiContributivo.Click, _
                MnuPercentualiRiscattoLaurea.Click, CmdTabelle.Click, MnuCodiciMotivazioni.Click

        '(Gestione Archivi)
        Select Case sender.name

            Case "MnuRegione"
                'Costi Provincia
                FrmScegliRegione.ShowDialog()

            Case "MnuTabelle", "CmdTabelle"
                'tabelle
                FrmTabelle.ShowDialog()

            Case "MnuIndiciIstat"
                FrmIndiciIstat.ShowDialog()

            Case "MnuPercentualiContributivo"
                FrmPercentualiContributivo.ShowDialog()

            Case "MnuTabelleStipendi"
                FrmArchiviStipendi.ShowDialog()
            Case "MnuSupervalutazioni"
                FrmSupervalutazioni.ShowDialog()
            Case "MnuPensioneSuperstitiTabelle"
                FrmTabelleReversibilità.ShowDialog()
            Case "MnuIndiciPIL"
                FrmArchiviPIL.ShowDialog()

            Case "mnuTabellePensioneAnticipataEAnzianita"
                FrmTabelleDatePensione.ShowDialog()
            Case "MnuPercentualiRiscattoLaurea"
                FrmTabellaRiscattoLaurea.ShowDialog()
            Case "MnuCodiciMotivazioni"
                FrmCodiciMotivazioni.ShowDialog()
            Case "MnuIrpef"
                'Irpef
                FrmIrpef.ShowDialog()
            Case Else
                MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
        End Select
    End Sub

    Private Sub MnuInterrogativo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuPeriodi.Click, _
                        MnuCalcolatrice.Click, MnuInforma.Click, mnuImpostazioni.Click, mnuAggiornaSettaggio.Click

        Select Case sender.name

            Case "MnuPeriodi"
                FrmCalcolaPeriodi.ShowDialog()
            Case "MnuCalcolatrice"
                ' The calculator starts as a separate process and this handler does not wait for
                ' it.
                Dim MyProcessStartInfo As New ProcessStartInfo("Calc.exe") With {.WindowStyle = ProcessWindowStyle.Normal}
                Process.Start(MyProcessStartInfo)
            Case "MnuInforma"
                FrmInforma.ShowDialog()
            Case "mnuImpostazioni"
                FrmImpostazioni.ShowDialog()
            Case "mnuAggiornaSettaggio"
                'Aggiorna Settaggio
                'cancella la tabella settaggi e cambia il record settaggio
                Try
                    ' The Settaggio table is emptied before CambiaSettaggio runs; if either step
                    ' throws, the user is told to restart and End stops the whole program
                    ' immediately.
                    VbAvvioPensione.DsArchivi.Settaggio.Clear()
                    VbAvvioPensione.CambiaSettaggio()
                Catch ex As Exception
                    MsgBox("Errore nel cambio di settaggio, è necessario riavviare il programma", MsgBoxStyle.Critical, "Attenzione")
                    End
                End Try


            Case Else
                MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
        End Select
    End Sub

    ''' <summary>
    ''' Page number and next grid row shared by successive StampaTabella_PrintPage calls; both are
    ''' reset to 0 on the last page so the next print starts at page 1, row 0.
    ''' </summary>
    Private contatore_pagine As Integer = 0
    Private riga_init As Integer = 0

    ''' <summary>
    ''' Called once per page. Each call builds a new StampaDataGridView over GrdCarriera, starts it
    ''' at riga_init, draws, and keeps RigaFinale as the start row of the next page.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        'stampa griglia
        'richiede subroutine che stampa l'intestazione delle colonne 

        Dim ob1 As New StampaDataGridView(FrmResoconti.GrdCarriera)
        Dim riga_iniziale As Integer = 0
        ' Total grid rows, used below to decide whether another page is needed.
        Dim riga_finale As Integer = FrmResoconti.GrdCarriera.Rows.Count
        Dim fontPagina As System.Drawing.Font
        fontPagina = FrmResoconti.GrdCarriera.DefaultCellStyle.Font

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        contatore_pagine = contatore_pagine + 1
        riga_iniziale = riga_init
        ob1.RigaIniziale = riga_iniziale
        ob1.Draw(e)
        ' RigaFinale becomes RigaIniziale on the next call, so each page continues where the
        ' previous one stopped.
        riga_init = ob1.RigaFinale
        ' With riga_finale = 100, pages keep coming while RigaFinale is below 99.
        e.Graphics.DrawString("Pagina n." & contatore_pagine, fontPagina, Brushes.Black, 100, 20)
        If riga_init < riga_finale - 1 Then
            e.HasMorePages = True

        Else
            e.HasMorePages = False
            riga_init = 0
            contatore_pagine = 0
        End If

    End Sub

    ''' <summary>
    ''' Shows the page setup dialog on DocumentoCampione, then copies paper size and margins into
    ''' the sample document used by every print command here.
    ''' </summary>
    Private Sub MnuImpostaPagina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuImpostaPagina.Click
        'imposta i dati della pagina nel documento campione
        '(vbcampione pubblica)
        Dim vbmargini As PageSettings
        PgImpostaPagina.Document = DocumentoCampione
        PgImpostaPagina.AllowPrinter = True
        PgImpostaPagina.ShowNetwork = True
        PgImpostaPagina.ShowDialog()

        ' vbmargini refers to the sample document's own PageSettings object, so the assignments
        ' below change DocumentoCampione directly.
        vbmargini = DocumentoCampione.DefaultPageSettings
        With vbmargini
            'dimensioni        
            .PaperSize = PgImpostaPagina.PageSettings.PaperSize
            ' Orientation is always reset to portrait, whatever the dialog returned.
            .Landscape = False
            .Margins.Top = PgImpostaPagina.PageSettings.Margins.Top
            .Margins.Bottom = PgImpostaPagina.PageSettings.Margins.Bottom
            .Margins.Left = PgImpostaPagina.PageSettings.Margins.Left
            .Margins.Right = PgImpostaPagina.PageSettings.Margins.Right

        End With
    End Sub

    ''' <summary>
    ''' Prints DocumentoStampa through the preview dialog, using printer and page settings from
    ''' DocumentoCampione.
    ''' </summary>
    Private Sub FoglioCampioneToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FoglioCampioneToolStripMenuItem.Click
        'cambia foglio

        Dim finoriga As Integer
        finoriga = 0
        Dim docstampa1 As New ClsPrintPreviewDialogSelectPrinter
        With DocumentoStampa
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings


            ' Only PrintPage is removed before being added again, which keeps one page-drawing
            ' subscription across repeated clicks.
            RemoveHandler DocumentoStampa.PrintPage, AddressOf DocumentoStampa_StampaPagina
            AddHandler DocumentoStampa.QueryPageSettings, AddressOf DocumentoStampa_SettaPaginaStampa
            AddHandler DocumentoStampa.EndPrint, AddressOf DocumentoStampa_FineStampa
            AddHandler DocumentoStampa.BeginPrint, AddressOf DocumentoStampa_IniziaStampa
            AddHandler DocumentoStampa.PrintPage, AddressOf DocumentoStampa_StampaPagina

        End With
        'apre finestra preimpostata a secondo del layout
        docstampa1.Document = DocumentoStampa
        docstampa1.ShowDialog()

    End Sub


    ''' <summary>
    ''' Builds three arrays of print items: header from StampaInizioReport, body from
    ''' StampaCorpoPensioneBuonuscita, notes from StampaNotaBene. It then draws, from index 1
    ''' onward, every item with a non-empty Nome. HasMorePages is never set, so the output is one
    ''' page.
    ''' </summary>
    Private Sub StampaPensioneBuonuscita_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim vb_margine1 As Integer = FoglioStampa.MargineSinistro()
        Dim vb_margine2 As Integer = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
        Dim vb_margine_sup As Integer = FoglioStampa.MargineSuperiore
        Dim vb_margine_inf As Integer = FoglioStampa.MargineInferiore
        Dim rd As TipoDatiStampa


        ' Page settings are taken again from DocumentoCampione on every page.
        StampaPensioneBuonuscita.DefaultPageSettings = DocumentoCampione.DefaultPageSettings


        Dim fonte_N As TipoDatiStampa()

        Dim riquadro_dati_pens As TipoDatiStampa()
        Dim note As TipoDatiStampa()
        ' ReDim bounds are upper indexes: fonte_N(35) gives slots 0 to 35, and the loops below
        ' read 1 to 35, so slot 0 is never printed.
        ReDim fonte_N(35)
        ReDim riquadro_dati_pens(130)
        ReDim note(7)
        Dim n_dat_pens As Integer = 0

        StampaInizioReport(fonte_N, "Pensione e Buonuscita", "", e)
        StampaCorpoPensioneBuonuscita(riquadro_dati_pens, n_dat_pens, e)


        StampaNotaBene(note)
        For cont = 1 To fonte_N.Length - 1
            rd = fonte_N(cont)
            ' A non-empty string compares greater than "", while a Nothing Nome compares as empty
            ' in VB, so unfilled slots are skipped.
            If rd.Nome > "" Then StampaTestoCor(rd, e)

        Next

        For cont = 1 To riquadro_dati_pens.Length - 1
            rd = riquadro_dati_pens(cont)
            If rd.Nome > "" Then StampaTestoCor(rd, e)

        Next
        For cont = 1 To note.Length - 1
            rd = note(cont)
            If rd.Nome > "" Then StampaTestoCor(rd, e)

        Next
    End Sub

    ''' <summary>
    ''' Only panel index 3 reacts: it toggles BpTipoDatiStipendio between "I" and "R", and any other
    ''' text becomes "I". Panels 0 to 2 do nothing.
    ''' </summary>
    Private Sub BarraStato_PanelClick(ByVal sender As Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs) Handles BarraStato.PanelClick
        Select Case BarraStato.Panels.IndexOf(e.StatusBarPanel)

            Case 0

            Case 1

            Case 2
            Case 3
                If BpTipoDatiStipendio.Text = "I" Then
                    BpTipoDatiStipendio.Text = "R"
                Else
                    BpTipoDatiStipendio.Text = "I"
                End If
        End Select

    End Sub
End Class
