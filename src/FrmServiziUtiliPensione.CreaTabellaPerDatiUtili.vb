' Edits the service periods and flags behind the pension and severance (buonuscita) calculation.
' It stores each change in the shared VbAvvioPensione.DatiAnagrafe object and then refreshes the
' screen. Most handlers act only when their sender has focus, so values the code writes into
' controls while loading are not written back. After a user edit, Ricalcola runs the data
' recalculation, then the retirement-date recalculation, then the table refresh.
' CreaTabellaPerDatiUtili defines the columns of TbDatiUtiliPensione; the print page and the
' date-colour handler read that table's first row. Closing the form saves the data and clears the
' filter on the periods view.
Imports CalcoliPensione
Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared handler for the year and month combos. The sender's name chooses which part of the
    ''' supplied cessation date is written. The name is upper-cased on both sides, so the comparison
    ''' ignores case.
    ''' </summary>
    Private Sub CmbAnnoCessazioneLavoro_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbAnnoCessazioneLavoro.SelectedIndexChanged, CmbMeseCessazioneLavoro.SelectedIndexChanged
        Dim NomeControllo As String

        ' The sender is late-bound, so Focused is resolved at run time. Selections the code makes
        ' while filling the combos leave the control unfocused and stop here, so they are never
        ' stored.
        If sender.FOCUSED = False Then
            Exit Sub
        End If
        NomeControllo = sender.name
        Select Case NomeControllo.ToUpper
            Case "CmbAnnoCessazioneLavoro".ToUpper
                VbAvvioPensione.DatiAnagrafe.AnnoCessazioneFornito(True) = CmbAnnoCessazioneLavoro.Text
            Case "CmbMeseCessazioneLavoro".ToUpper
                ' The month is taken from the list position, not the text: index 0 stores month 1
                ' and index 11 stores month 12.
                VbAvvioPensione.DatiAnagrafe.MeseCessazioneFornito(True) = (CmbMeseCessazioneLavoro.SelectedIndex + 1)
        End Select
        ' A date equal to the pension date is accepted. A later date only blanks the label and
        ' shows the warning. The value already written above is not undone, and Ricalcola still
        ' runs in both branches.
        If VbAvvioPensione.DatiAnagrafe.DataCessazioneFornito > VbAvvioPensione.DatiAnagrafe.DataPensione Then
            EtiDataCessazioneFornita.Text = ""
            MsgBox("La Data di termine servizio non può essere successiva alla data di pensione", MsgBoxStyle.Critical, "Attenzione")
        Else
            EtiDataCessazioneFornita.Text = VbAvvioPensione.DatiAnagrafe.DataCessazioneFornito
        End If
        Ricalcola()

    End Sub
    ''' <summary>
    ''' The two labels swap with the combos. The computed cessation date shows when the combos are
    ''' hidden, and the supplied one when they are visible. Only the year combo is watched, because
    ''' AggiornaOpzioneCessazione always shows or hides both combos together.
    ''' </summary>
    Private Sub CmbAnnoCessazioneLavoro_VisibleChanged(sender As Object, e As EventArgs) Handles CmbAnnoCessazioneLavoro.VisibleChanged
        EtiDataCessazioneCalcolata.Visible = Not (sender.visible)
        EtiDataCessazioneFornita.Visible = sender.visible
    End Sub

    ''' <summary>
    ''' Lets code set a check box by writing "False" or any other text into its Text. One Static
    ''' flag is shared by every check box listed. Trace with the text set to "True": PrimaVolta is
    ''' True, so the box is checked, the flag drops to False and Text is cleared. Clearing Text
    ''' raises this event again, and that nested call only resets the flag to True, so the empty
    ''' text is never read as a state.
    ''' </summary>
    Private Sub CambiaTesto_CK(sender As Object, e As EventArgs) Handles CkBuo_02.TextChanged, CkPens_02.TextChanged, CkBuo_13.TextChanged, CkPens_13.TextChanged, CkBuo_12.TextChanged, CkPens_12.TextChanged, CkBuo_11.TextChanged, CkPens_11.TextChanged, CkBuo_10.TextChanged, CkPens_10.TextChanged, CkBuo_09.TextChanged, CkPens_09.TextChanged, CkBuo_08.TextChanged, CkPens_08.TextChanged, CkBuo_07.TextChanged, CkPens_07.TextChanged, CkBuo_06.TextChanged, CkPens_06.TextChanged, CkBuo_05.TextChanged, CkPens_05.TextChanged, CkBuo_04.TextChanged, CkPens_04.TextChanged, CkBuo_03.TextChanged, CkPens_03.TextChanged, CkPens_15.TextChanged, CkBuo_14.TextChanged, CkPens_14.TextChanged
        Static PrimaVolta As Boolean = True

        ' A focused box is being edited by the user, so its text is left alone.
        If sender.focused = True Then
            Exit Sub
        End If

        If PrimaVolta = True Then
            If sender.text = "False" Then
                ' Setting Checked here raises CambiatoStatoPensBuo, but that handler exits because
                ' the box is not focused. So loading a state does not write back into the
                ' calculation.
                sender.checked = False
            Else
                sender.checked = True
            End If

            PrimaVolta = False

            sender.text = ""
        Else
            PrimaVolta = True
        End If


    End Sub

    ''' <summary>
    ''' The control name carries both target and index. "CkBuo_07" splits into "CkBuo" and "07",
    ''' which becomes 7, so ValidoBuonuscita(7) is set. The boxes handled run from 02 to 15 for
    ''' pension and from 02 to 14 for buonuscita.
    ''' </summary>
    Private Sub CambiatoStatoPensBuo(sender As Object, e As EventArgs) Handles CkBuo_02.CheckedChanged, CkPens_02.CheckedChanged, CkBuo_13.CheckedChanged, CkPens_13.CheckedChanged, CkBuo_12.CheckedChanged, CkPens_12.CheckedChanged, CkBuo_11.CheckedChanged, CkPens_11.CheckedChanged, CkBuo_10.CheckedChanged, CkPens_10.CheckedChanged, CkBuo_09.CheckedChanged, CkPens_09.CheckedChanged, CkBuo_08.CheckedChanged, CkPens_08.CheckedChanged, CkBuo_07.CheckedChanged, CkPens_07.CheckedChanged, CkBuo_06.CheckedChanged, CkPens_06.CheckedChanged, CkBuo_05.CheckedChanged, CkPens_05.CheckedChanged, CkBuo_04.CheckedChanged, CkPens_04.CheckedChanged, CkBuo_03.CheckedChanged, CkPens_03.CheckedChanged, CkPens_15.CheckedChanged, CkBuo_14.CheckedChanged, CkPens_14.CheckedChanged
        Dim NomeComponente As String
        Dim TipoComponente As String
        Dim NumeroComponente As Int16
        Dim ValoreComponente As Boolean
        Dim S As String()

        ' Only a user click is stored. States loaded by CambiaTesto_CK arrive unfocused and stop
        ' here.
        If sender.focused = False Then
            Exit Sub
        End If

        NomeComponente = sender.name
        S = NomeComponente.Split("_")

        TipoComponente = S(0).ToString
        NumeroComponente = Convert.ToInt16(S(1))

        ValoreComponente = sender.checked


        ' Unlike the cessation combos, this comparison is case-sensitive. Any other prefix leaves
        ' without recalculating.
        Select Case TipoComponente
            Case "CkPens"
                VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoPensione(NumeroComponente) = ValoreComponente
            Case "CkBuo"
                VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoBuonuscita(NumeroComponente) = ValoreComponente
            Case Else

                Exit Sub

        End Select

        Ricalcola()
    End Sub

    ''' <summary>
    ''' Runs on the Save button and also on FormClosing, so closing the form always saves first.
    ''' Only on the closing path is the sender the form itself, which triggers the extra check
    ''' below.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click, Me.FormClosing
        Dim Codice As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende

        SalvaDatiUtiliPensione(Codice)
        If sender.name = "FrmServiziUtiliPensione" Then
            ' The dates must match exactly. For example, cessation 31 August with pension 1
            ' September clears the supplied-date flag. Saving has already happened, so the saved
            ' data keeps the flag as it was.
            If VbAvvioPensione.DatiAnagrafe.DataPensione = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro.AddDays(1) Then
                VbAvvioPensione.DatiAnagrafe.FlagDataCessazioneFornita(True) = False
            End If
        End If

    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Dim Pos As Integer
        Dim Tipo As String

        ' Val gives 0 for an empty or non-numeric label, and 0 matches no case below. The checkbox
        ' is still set and cleared, and Ricalcola still runs.
        Pos = Val(EtiPos.Text)

        Tipo = ""

        ' Positions 2 to 6 each map to a type code that is passed to the pre-role services form;
        ' other positions leave Tipo empty.
        Select Case Pos
            Case 2
                Tipo = "EXSE"
            Case 3
                Tipo = "SERR"
            Case 4
                Tipo = "SERI"
            Case 5
                Tipo = "SERT"
            Case 6
                Tipo = "SERL"
            Case Else
        End Select

        ' CkInserisci stays checked only while a dialog is open and is cleared again after every
        ' path. ShowDialog is modal, so Ricalcola below runs only after the user closes the
        ' dialog.
        CkInserisci.Checked = True

        Select Case Pos

            Case 2, 3, 4, 5, 6
                FrmServiziPreruolo.EtiTipo.Text = Tipo
                FrmServiziPreruolo.EtiPos.Text = Pos
                FrmServiziPreruolo.CmdInserisci.Enabled = True
                CkInserisci.Checked = True
                FrmServiziPreruolo.ShowDialog()
                CkInserisci.Checked = False

            Case 7, 8, 9, 10, 11, 12
                FrmCalcolaPeriodi.Etipos.Text = EtiPos.Text
                FrmCalcolaPeriodi.ShowDialog()

            ' Position 13 opens the same pre-role form with "*" instead of a number and without
            ' setting a type or enabling insertion.
            Case 13
                FrmServiziPreruolo.EtiPos.Text = "*"
                FrmServiziPreruolo.ShowDialog()

        End Select

        CkInserisci.Checked = False
        Ricalcola()


    End Sub

    Private Sub CmDAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmDAggiorna.Click
        Ricalcola()
    End Sub

    Private Sub CmdAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAzzera.Click

        ' Order matters here. The periods of the shared table are cleared and the table
        ' recomputed before Ricalcola uses it, and the screen is reloaded only after the
        ' recalculation.
        For Indice As Integer = 2 To 15
            ' Indices 2 to 15 are the same range covered by the CkPens and CkBuo boxes.
            VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(Indice, False) = 0
            VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(Indice, False) = 0
            VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(Indice, False) = 0
        Next
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.Ricalcola()

        Ricalcola()
        CaricaDatiUtiliPensione()
    End Sub

    ''' <summary>
    ''' Shared refresh used after every user edit. The table refresh runs last, after both
    ''' recalculations.
    ''' </summary>
    Private Sub Ricalcola()
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()
        Me.C_DatePensionamento.RicalcolaDatePensione()
        AggiornaTabellaPerDatiUtili()
    End Sub

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click

        ' Reacts only to a real click on the focused button.
        If sender.focused = False Then
            Exit Sub
        End If

        Try
            Dim FrmStampa As New ClsPrintPreviewDialogSelectPrinter
            ' Printer and page settings are copied from DocumentoCampione each time. The document
            ' name is built from the surname and name in DatiAnagrafe.
            With Me.StampaDatiUtiliPensione
                .PrinterSettings = DocumentoCampione.PrinterSettings
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
                .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Dati Utili Pensione "

                ' Removing the page handler before adding it keeps one subscription no matter how
                ' many times Print is clicked; otherwise each page would be drawn once per earlier
                ' click.
                RemoveHandler .PrintPage, AddressOf StampaDatiUtiliPensione_StampaPagina
                AddHandler .PrintPage, AddressOf StampaDatiUtiliPensione_StampaPagina

            End With

            FrmStampa.Document = StampaDatiUtiliPensione
            FrmStampa.ShowDialog()

        Catch ex As Exception
            MostraErrore(ex, "Stampa dati utili pensione", "")
        End Try

    End Sub
 
    ''' <summary>
    ''' Draws one page in three passes: the header, the period lines and the closing notes. Each
    ''' buffer is filled by its helper before anything is drawn. HasMorePages is never set, so the
    ''' document is always a single page.
    ''' </summary>
    Private Sub StampaDatiUtiliPensione_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim I As Integer
        Dim CorrenteRiga As Integer
        Dim TestoDaStampare As TipoDatiStampa
        ' The arrays have upper bounds 35, 130 and 7, and the loops start at 1, so element 0 of
        ' each is never printed.
        Dim TestoDaStampareCor() As TipoDatiStampa = New TipoDatiStampa(35) {}        'Dichiara le stampe del corpo della lettera
        Dim TestoDaStamparePeriodi() As TipoDatiStampa = New TipoDatiStampa(130) {}        'Dichiara le stampe del corpo della lettera
        Dim TestoDaStampareNotaBene() As TipoDatiStampa = New TipoDatiStampa(7) {}        'Dichiara le stampe del notabene della lettera

        CorrenteRiga = 0
        StampaInizioReport(TestoDaStampareCor, "Dati Utili Pensione", "", e)            'Parte la stampa del testo

        ' Period lines come from the first row of TbDatiUtiliPensione, so the table must already
        ' hold a row when printing starts.
        StampaCorpoDatiUtiliPensione(TestoDaStamparePeriodi, TbDatiUtiliPensione.AsEnumerable()(0), CorrenteRiga)

        StampaNotaBene(TestoDaStampareNotaBene)

        For I = 1 To 35
            TestoDaStampare = TestoDaStampareCor(I)
            ' In VB a Nothing string compares equal to "", so slots the helpers left unfilled are
            ' skipped. Any non-empty Nome is printed.
            If TestoDaStampare.Nome > "" Then
                StampaTestoCor(TestoDaStampare, e)                                    'Stampa il testo nella pagina
            End If
        Next

        ' The bound is whatever CorrenteRiga holds after the body helper returns. If it is still
        ' 0, no period lines are drawn.
        For J As Integer = 1 To CorrenteRiga
            TestoDaStampare = TestoDaStamparePeriodi(J)
            If TestoDaStampare.Nome > "" Then
                StampaTestoCor(TestoDaStampare, e)                                    'Stampa il testo nella pagina
            End If

        Next

        For I = 1 To 7
            TestoDaStampare = TestoDaStampareNotaBene(I)
            If TestoDaStampare.Nome > "" Then
                StampaTestoCor(TestoDaStampare, e)                                    'Stampa il testo nella pagina
            End If
        Next


    End Sub

    ''' <summary>
    ''' The part-time state is stored in two places: the Boolean in DatiAnagrafe and an "S"/"N"
    ''' label on FrmTabellaSup.
    ''' </summary>
    Private Sub CkPartTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkPartTime.CheckedChanged
        If sender.focused = False Then
            Exit Sub
        End If

        If CkPartTime.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.CkPartTimeP = True
            FrmTabellaSup.EtiFlagPartTime.Text = "S"
        Else
            VbAvvioPensione.DatiAnagrafe.CkPartTimeP = False
            FrmTabellaSup.EtiFlagPartTime.Text = "N"
        End If

        Ricalcola()
    End Sub

    ''' <summary>
    ''' Unlike the other check boxes, this one does not call Ricalcola. It stores the flag and
    ''' clears both calculation flags on VbAvvioPensione.
    ''' </summary>
    Private Sub CkOrfanoDiGuerra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkOrfanoDiGuerra.CheckedChanged
        If sender.focused = False Then
            Exit Sub
        End If


        If CkOrfanoDiGuerra.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.OrfanoGuerra = True
        Else
            VbAvvioPensione.DatiAnagrafe.OrfanoGuerra = False
        End If
        VbAvvioPensione.FlagCalcolaPensione = False
        VbAvvioPensione.FlagCalcolaBuonuscita = False

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. Switching options raises CheckedChanged on both, but
    ''' only the focused one gets past the check, so the flag is written once. It always reads
    ''' OpzDataCessazioneFornita, whichever button fired.
    ''' </summary>
    Private Sub OpzDataCessazioneCalcolata_CheckedChanged(sender As Object, e As EventArgs) Handles OpzDataCessazioneFornita.CheckedChanged, OpzDataCessazioneCalcolata.CheckedChanged

        If sender.focused = False Then
            Exit Sub
        End If

        VbAvvioPensione.DatiAnagrafe.FLagDataCessazioneFornita(True) = OpzDataCessazioneFornita.Checked

        AggiornaOpzioneCessazione()
        ' Only the data recalculation runs here. Retirement dates and the table are not refreshed,
        ' unlike in Ricalcola.
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()


    End Sub
    ''' <summary>
    ''' Showing or hiding the combos raises VisibleChanged, which swaps the supplied and computed
    ''' date labels.
    ''' </summary>
    Private Sub AggiornaOpzioneCessazione()
        If OpzDataCessazioneFornita.Checked = True Then
            CmbMeseCessazioneLavoro.Visible = True
            CmbAnnoCessazioneLavoro.Visible = True
        Else
            CmbMeseCessazioneLavoro.Visible = False
            CmbAnnoCessazioneLavoro.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the year combo with seven years ending at the pension year: a 2024 pension gives 2018
    ''' to 2024. Str puts a leading space before positive numbers, and Trim removes it. The function
    ''' always returns True.
    ''' </summary>
    Private Function AggiornaCmbAnnoCessazione() As Boolean
        Dim I As Integer
        Dim Iniziale_II As Integer
        Dim Finale_II As Integer
        Dim AnnoPensione As Integer

        AnnoPensione = VbAvvioPensione.DatiAnagrafe.DataPensione.Year
        CmbAnnoCessazioneLavoro.Items.Clear()
        Iniziale_II = AnnoPensione - 6
        Finale_II = AnnoPensione
        For I = Iniziale_II To Finale_II
            CmbAnnoCessazioneLavoro.Items.Add(Trim(Str(I)))
        Next


        Return True
    End Function

    Private Sub CmdCalcolatrice_Click(sender As Object, e As EventArgs) Handles CmdCalcolatrice.Click
        Dim startInfo3 As New ProcessStartInfo("Calc.exe")
        ' The integer 1 is converted to the argument string "1" by implicit conversion.
        startInfo3.Arguments = 1

        Process.Start(startInfo3)
    End Sub

    ''' <summary>
    ''' Double-clicking MtxtAnni_In opens the same calculator as the button.
    ''' </summary>
    Private Sub MtxtAnni_16_DoubleClick(sender As Object, e As EventArgs) Handles MtxtAnni_In.DoubleClick
        Dim startInfo3 As New ProcessStartInfo("Calc.exe")
        startInfo3.Arguments = 1

        Process.Start(startInfo3)

    End Sub
    ''' <summary>
    ''' Colours two retirement-date labels whenever their text changes. The sender's name, matched
    ''' exactly, picks the rule. Both rules compare only years, so pension in January 2025 against a
    ''' date in December 2025 still shows green.
    ''' </summary>
    Private Sub EtiDataPensioneAnticipata_TextChanged(sender As Object, e As EventArgs) Handles EtiDataPensioneAnticipata_Q100.TextChanged, EtiDataPensioneVecchiaia.TextChanged
        Dim DataPens As Date
        Try
            Select Case sender.name
                Case "EtiDataPensioneAnticipata_Q100"
                    ' DataPens starts as DataErrata and is replaced only when the first table row
                    ' exists and its computed date is not null.
                    DataPens = DataErrata
                    Try
                        If TbDatiUtiliPensione.Rows.Count > 0 Then


                            If Not IsDBNull(TbDatiUtiliPensione.Rows(0)("DataPensioneAnticipata_Q100")) Then
                                DataPens = TbDatiUtiliPensione.Rows(0)("DataPensioneAnticipata_Q100")
                            End If

                        End If
                        ' Green needs the pension year to be at least the earlier-date year, and
                        ' that year must also be after 1950.
                        If VbAvvioPensione.DatiAnagrafe.DataPensione.Year >= DataPens.Year And DataPens.Year > 1950 Then
                            EtiDataPensioneAnticipata_Q100.BackColor = Color.LimeGreen
                        Else
                            EtiDataPensioneAnticipata_Q100.BackColor = Color.Red
                        End If
                    Catch ex As Exception
                        MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace, "")
                    End Try
                Case "EtiDataPensioneVecchiaia"
                    Try
                        ' Red when the pension year comes before the old-age pension year; an
                        ' equal year is green.
                        If VbAvvioPensione.DatiAnagrafe.DataPensione.Year < VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.Year Then
                            EtiDataPensioneVecchiaia.BackColor = Color.Red
                        Else
                            EtiDataPensioneVecchiaia.BackColor = Color.LimeGreen
                        End If
                    Catch ex As Exception
                        MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace, "")
                    End Try

            End Select
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace, "")

        End Try

    End Sub

    ''' <summary>
    ''' Runs on the Close button and on FormClosed. Close raises FormClosing first, so a click also
    ''' saves through CmdSalva_Click. Clearing RowFilter makes the shared periods view show all rows
    ''' again.
    ''' </summary>
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click, Me.FormClosed


        FrmServiziPreruolo.CmdInserisci.Enabled = False
        VbAvvioPensione.DsArcPensDip.DatiPeriodiPensione.DefaultView.RowFilter = Nothing
        Me.Close()
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Builds a new, empty TbDatiUtiliPensione, replacing any earlier table. The column name
    ''' strings are what the rest of the code reads rows by; variable names do not matter.
    ''' </summary>
    Private Sub CreaTabellaPerDatiUtili()

        ' The table is created before the Try, so if a column fails, the table keeps the columns
        ' added up to that point.
        TbDatiUtiliPensione = New DataTable("TbDatiUtiliPensione")

        Try

            With TbDatiUtiliPensione
                Dim Codice As New DataColumn("CodiceDipende")
                With Codice

                    .DataType = System.Type.GetType("System.String")
                End With
                .Columns.Add(Codice)
                Dim ImmissioneEconomica As New DataColumn("DataImmissioneEconomica")
                With ImmissioneEconomica

                    .DataType = System.Type.GetType("System.DateTime")
                End With
                .Columns.Add(ImmissioneEconomica)

                Dim DataPensione As New DataColumn("DataPensione")
                With DataPensione

                    .DataType = System.Type.GetType("System.DateTime")
                End With
                .Columns.Add(DataPensione)

                Dim TipoCalcoloPensione As New DataColumn("TipoCalcoloPensione")
                With TipoCalcoloPensione

                    .DataType = System.Type.GetType("System.String")
                End With
                .Columns.Add(TipoCalcoloPensione)

                Dim TipoPensione As New DataColumn("TipoPensione")
                With TipoPensione

                    .DataType = System.Type.GetType("System.String")
                End With
                .Columns.Add(TipoPensione)

                Dim EtaAnniFineAnno As New DataColumn("EtaAnniFineAnnoPensione")
                With EtaAnniFineAnno

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(EtaAnniFineAnno)
                Dim EtaMesiFineAnno As New DataColumn("EtaMesiFineAnnoPensione")
                With EtaMesiFineAnno

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(EtaMesiFineAnno)


                Dim PensioneAnniFineAnno As New DataColumn("PensioneAnniFineAnno")
                With PensioneAnniFineAnno

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(PensioneAnniFineAnno)
                Dim PensioneMesiFineAnno As New DataColumn("PensioneMesiFineAnno")
                With PensioneMesiFineAnno

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(PensioneMesiFineAnno)

                Dim PartTime As New DataColumn("PartTimeCK")
                With PartTime

                    .DataType = System.Type.GetType("System.Boolean")
                End With
                .Columns.Add(PartTime)
                Dim PartTimeAnni As New DataColumn("PartTimeAnni")
                With PartTimeAnni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(PartTimeAnni)
                Dim PartTimeMesi As New DataColumn("PartTimeMesi")
                With PartTimeMesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(PartTimeMesi)

                Dim Fine92Anni As New DataColumn("Fine92Anni")
                With Fine92Anni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine92Anni)
                Dim Fine92Mesi As New DataColumn("Fine92Mesi")
                With Fine92Mesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine92Mesi)
                Dim Fine92Perc As New DataColumn("Fine92Perc")
                With Fine92Perc

                    ' Percentages are stored as Single; years and months are stored as Int16.
                    .DataType = System.Type.GetType("System.Single")
                End With
                .Columns.Add(Fine92Perc)

                Dim Fine95Anni As New DataColumn("Fine95Anni")
                With Fine95Anni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine95Anni)
                Dim Fine95Mesi As New DataColumn("Fine95Mesi")
                With Fine95Mesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine95Mesi)
                Dim Fine95Perc As New DataColumn("Fine95Perc")
                With Fine95Perc

                    .DataType = System.Type.GetType("System.Single")
                End With
                .Columns.Add(Fine95Perc)

                Dim Fine97Anni As New DataColumn("Fine97Anni")
                With Fine97Anni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine97Anni)
                Dim Fine97Mesi As New DataColumn("Fine97Mesi")
                With Fine97Mesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine97Mesi)
                Dim Fine97Perc As New DataColumn("Fine97Perc")
                With Fine97Perc

                    .DataType = System.Type.GetType("System.Single")
                End With
                .Columns.Add(Fine97Perc)

                Dim Fine2011Anni As New DataColumn("Fine2011Anni")
                With Fine2011Anni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine2011Anni)
                Dim Fine2011Mesi As New DataColumn("Fine2011Mesi")
                With Fine2011Mesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(Fine2011Mesi)
                Dim Fine2011Perc As New DataColumn("Fine2011Perc")
                With Fine2011Perc

                    .DataType = System.Type.GetType("System.Single")
                End With
                .Columns.Add(Fine2011Perc)

                Dim DataPensioneAnni As New DataColumn("DataPensioneAnni")
                With DataPensioneAnni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(DataPensioneAnni)
                Dim DataPensioneMesi As New DataColumn("DataPensioneMesi")
                With DataPensioneMesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(DataPensioneMesi)
                Dim DataPensionePerc As New DataColumn("DataPensionePerc")
                With DataPensionePerc

                    .DataType = System.Type.GetType("System.Single")
                End With
                .Columns.Add(DataPensionePerc)
                Dim EtaAnniDataPensione As New DataColumn("EtaAnniDataPensione")
                With EtaAnniDataPensione

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(EtaAnniDataPensione)
                Dim EtaMesiDataPensione As New DataColumn("EtaMesiDataPensione")
                With EtaMesiDataPensione

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(EtaMesiDataPensione)

                Dim AnniUtiliBuonuscita As New DataColumn("AnniUtiliBuonuscita")
                With AnniUtiliBuonuscita

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(AnniUtiliBuonuscita)

                Dim PercentualeContributivo As New DataColumn("PercentualeContributivo")
                With PercentualeContributivo

                    .DataType = System.Type.GetType("System.Single")
                End With
                .Columns.Add(PercentualeContributivo)
                Dim DataPensioneVecchiaia As New DataColumn("DataPensioneVecchiaia")
                With DataPensioneVecchiaia

                    .DataType = System.Type.GetType("System.DateTime")
                End With
                .Columns.Add(DataPensioneVecchiaia)
                Dim DataPensioneAnticipata As New DataColumn("DataPensioneAnticipata")
                With DataPensioneAnticipata

                    .DataType = System.Type.GetType("System.DateTime")
                End With
                .Columns.Add(DataPensioneAnticipata)

                Dim DataPensioneQ100 As New DataColumn("DataPensioneQ100")
                With DataPensioneQ100

                    .DataType = System.Type.GetType("System.DateTime")
                End With
                .Columns.Add(DataPensioneQ100)

                ' Computed column, added after DataPensioneQ100 and DataPensioneAnticipata, which
                ' its expression references. It gives 'Q' when the Q100 date is strictly earlier,
                ' otherwise 'F'. For example, Q100 on 1 March 2026 against early retirement on 1
                ' January 2027 gives 'Q'; equal dates give 'F'.
                Dim TipoDataPensioneAnticipata_Q100 As New DataColumn("TipoDataPensioneAnticipata_Q100")

                With TipoDataPensioneAnticipata_Q100

                    .DataType = System.Type.GetType("System.String")
                    .Expression = " IIF( DataPensioneQ100 < DataPensioneAnticipata, 'Q', 'F')"
                End With
                .Columns.Add(TipoDataPensioneAnticipata_Q100)


                ' Holds the earlier of the two dates, using the same test as the column above, so
                ' the two columns always agree. In the example above it holds 1 March 2026; on a
                ' tie it holds DataPensioneAnticipata. This is the value the label-colour handler
                ' reads.
                Dim DataPensioneAnticipata_Q100 As New DataColumn("DataPensioneAnticipata_Q100")

                With DataPensioneAnticipata_Q100
                    .DataType = System.Type.GetType("System.DateTime")
                    .Expression = " IIF( DataPensioneQ100 < DataPensioneAnticipata, DataPensioneQ100, DataPensioneAnticipata)"
                End With
                .Columns.Add(DataPensioneAnticipata_Q100)

                Dim ColonnaOrfanoDiGuerra As New DataColumn("CKOrfanodiGuerra")
                With ColonnaOrfanoDiGuerra

                    .DataType = System.Type.GetType("System.Boolean")
                End With
                .Columns.Add(ColonnaOrfanoDiGuerra)

                ' The column name here is "AnniRuoloPensione", not the variable's name. The same
                ' holds for the months and days columns below.
                Dim DifferenzaDataDecorrenzaPensioneAnnoCessazioneAnni As New DataColumn("AnniRuoloPensione")
                With DifferenzaDataDecorrenzaPensioneAnnoCessazioneAnni
                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(DifferenzaDataDecorrenzaPensioneAnnoCessazioneAnni)

                Dim DifferenzaDataDecorrenzaPensioneAnnoCessazioneMesi As New DataColumn("MesiRuoloPensione")
                With DifferenzaDataDecorrenzaPensioneAnnoCessazioneMesi

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(DifferenzaDataDecorrenzaPensioneAnnoCessazioneMesi)


                Dim DifferenzaDataDecorrenzaPensioneAnnoCessazioneGiorni As New DataColumn("GiorniRuoloPensione")
                With DifferenzaDataDecorrenzaPensioneAnnoCessazioneGiorni

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(DifferenzaDataDecorrenzaPensioneAnnoCessazioneGiorni)


                Dim AnniTotaliPensione As New DataColumn("AnniTotaliPensione")
                With AnniTotaliPensione

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(AnniTotaliPensione)


                Dim MesiTotaliPensione As New DataColumn("MesiTotaliPensione")
                With MesiTotaliPensione

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(MesiTotaliPensione)

                Dim GiorniTotaliPensione As New DataColumn("GiorniTotaliPensione")
                With GiorniTotaliPensione

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(GiorniTotaliPensione)

                Dim AnniTotaliBuonuscita As New DataColumn("AnniTotaliBuonuscita")
                With AnniTotaliBuonuscita

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(AnniTotaliBuonuscita)

                Dim MesiTotaliBuonuscita As New DataColumn("MesiTotaliBuonuscita")
                With MesiTotaliBuonuscita

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(MesiTotaliBuonuscita)

                Dim GiorniTotaliBuonuscita As New DataColumn("GiorniTotaliBuonuscita")
                With GiorniTotaliBuonuscita

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(GiorniTotaliBuonuscita)
                ' The totals with cumulo follow the same years, months and days layout as the
                ' pension and buonuscita totals.
                Dim AnniTotaliPensioneConCumulo As New DataColumn("AnniTotaliPensioneConCumulo")
                With AnniTotaliPensioneConCumulo

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(AnniTotaliPensioneConCumulo)

                Dim MesiTotaliPensioneConCumulo As New DataColumn("MesiTotaliPensioneConCumulo")
                With MesiTotaliPensioneConCumulo

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(MesiTotaliPensioneConCumulo)

                Dim GiorniTotaliPensioneConCumulo As New DataColumn("GiorniTotaliPensioneConCumulo")
                With GiorniTotaliPensioneConCumulo

                    .DataType = System.Type.GetType("System.Int16")
                End With
                .Columns.Add(GiorniTotaliPensioneConCumulo)


            End With

        Catch ex As Exception
            ' Schema errors are reported with the stack trace added to the title, and are not
            ' raised further.
            MostraErrore(ex, "Crea tebella dati Utili" & ex.StackTrace, "")
        End Try

    End Sub
End Class
