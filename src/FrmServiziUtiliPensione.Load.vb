' Runs the pension service-period entry form. Construction builds a grid of years, months and days
' boxes for rows 2 to 15, wires them to shared handlers and binds result labels to
' TbDatiUtiliPensione. Load registers the employee code if needed, fills the cessation-date
' controls, copies stored periods into the grid and calls Ricalcola. Each cell's name, such as
' TxtMesi_7, carries its column and row, and every handler recovers them by splitting on "_". A
' value reaches DatiAnagrafe.C_Pensione_CalcoliDatiUtili only when the cell has focus or
' CkInserisci is checked, and only a focused edit calls Ricalcola.
Imports System.Security.Permissions

Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    Dim C_CalcoliDatiUtili As ClsPensione_CalcoloDatiUtili = New ClsPensione_CalcoloDatiUtili
    Dim C_DatePensionamento As ClsDatePensionamento = New ClsDatePensionamento
    Dim TbDatiUtiliPensione As DataTable = New DataTable
    Dim StampaDatiUtiliPensione As Printing.PrintDocument = New Printing.PrintDocument
    ''' <summary>
    ''' An upper bound of 15 gives elements 0 to 15. CreaCaselleTesto fills only 2 to 15, so
    ''' elements 0 and 1 stay Nothing, and the keyboard handlers treat rows 2 and 15 as the ends of
    ''' the grid.
    ''' </summary>
    Friend TxtAnni(15) As System.Windows.Forms.TextBox
    Friend TxtMesi(15) As System.Windows.Forms.TextBox
    Friend TxtGiorni(15) As System.Windows.Forms.TextBox

    Sub New()
        InitializeComponent()
        ' An exception in any step is shown by MostraErrore and skips the remaining steps,
        ' including the label placement, but the form is still constructed.
        Try
            CreaCaselleTesto()
            CreaTabellaPerDatiUtili()
            InizializzaBinding()
            ' Puts both cessation-date labels level with OpzDataCessazioneFornita; the calculated
            ' one also takes the month combo's X.
            EtiDataCessazioneCalcolata.Location = New Point(CmbMeseCessazioneLavoro.Location.X, OpzDataCessazioneFornita.Location.Y)
            EtiDataCessazioneFornita.Location = New Point(EtiDataCessazioneFornita.Location.X, OpzDataCessazioneFornita.Location.Y)
        Catch ex As Exception
            MostraErrore(ex, "Genera Quadro Datiutili Pensione", "")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the form from DatiAnagrafe when it opens. An exception in any step is shown by
    ''' MostraErrore and skips everything after it, so the status bar texts are set only when all
    ''' earlier steps succeed.
    ''' </summary>
    Private Sub FrmServiziUtiliPensione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The print button is visible only while FlagProva is True.
        If FlagProva = True Then
            CmdStampaQuadro.Visible = True
        Else
            CmdStampaQuadro.Visible = False
        End If

        Try

            Dim Dipendente As String
            EtiAnniInferioriMinimo.Text = "Anni utili alla pensione" & vbCrLf & "Inferiori al minimo (20)"
            EtiAnniInferioriMinimo.Visible = False

            ' CkInserisci is unchecked before the grid is filled, so the TextChanged events that
            ' CaricaDatiUtiliPensione raises on unfocused cells leave the model untouched.
            CkInserisci.Checked = False
            ' An empty employee code becomes "Nessuno", so the existence check and SalvaDipende
            ' below always get a non-empty code; an unknown code is saved with an empty second
            ' argument and 0.
            If DatiAnagrafe.CodiceDipende = "" Then
                DatiAnagrafe.CodiceDipende = "Nessuno"
            End If

            Dipendente = DatiAnagrafe.CodiceDipende

            MsgBar("Controlla se è memorizzato, se non è stato memorizzato si memorizza (codice nessuno)", 0)
            If ControllaMemorizzazioneCodice(Dipendente) = False Then
                'scelto dipendente non esistente
                SalvaDipende(Dipendente, "", 0)
            End If

            AggiornaCmbAnnoCessazione()

            ' The same stored month serves here as the combo's SelectedIndex and below as the
            ' month number passed to DateSerial.
            CmbMeseCessazioneLavoro.SelectedIndex = CInt(DatiAnagrafe.MeseCessazioneFornito(True))

            CmbAnnoCessazioneLavoro.Text = CStr(DatiAnagrafe.AnnoCessazioneFornito(True))
            If DatiAnagrafe.FlagDataCessazioneFornita(True) = True Then
                OpzDataCessazioneFornita.Checked = True
            Else
                OpzDataCessazioneCalcolata.Checked = True
            End If
            AggiornaOpzioneCessazione()

            EtiDataCessazioneCalcolata.Text = CStr(DatiAnagrafe.DataCessazioneCalcolata)

            ' Shows the last day of the supplied month: DateSerial goes to day 1 of the following
            ' month and one day is subtracted. For year 2020 and month 2, DateSerial(2020, 3, 1)
            ' minus one day gives 29/02/2020. For month 12, month 13 rolls over to 1 January of
            ' the next year, giving 31 December.
            EtiDataCessazioneFornita.Text = DateSerial(CType(DatiAnagrafe.AnnoCessazioneFornito(True), Int16), CType(DatiAnagrafe.MeseCessazioneFornito(True), Int16) + 1, 1).AddDays(-1)
            ' A cessation date at or before DataErrata is recomputed by TrovaDataCessazioneLavoro
            ' before the age at cessation is checked.
            If DatiAnagrafe.DataCessazioneLavoro <= DataErrata Then
                DatiAnagrafe.TrovaDataCessazioneLavoro()
            End If
            If DatiAnagrafe.EtaAnniDataCessazione < 0 Then CAV_Eta(True) = DatiAnagrafe.DataCessazioneLavoro
            CkPartTime.Checked = DatiAnagrafe.CkPartTimeP

            ' The grid is filled from the model before Ricalcola runs, and Ricalcola runs before
            ' the pension date and end-of-year age labels are set.
            CaricaDatiUtiliPensione()

            Ricalcola()
            ' The economic entry date is shown only when its string form parses as a date;
            ' otherwise the label keeps its previous text.
            If IsDate(CStr(DatiAnagrafe.DataImmissioneEconomica)) = True Then
                EtiDataImmissioneEconomica.Text = CStr(DatiAnagrafe.DataImmissioneEconomica)
            End If
            EtiDataPensione.Text = CStr(DatiAnagrafe.DataPensione.ToShortDateString)
            AggiornaEtichetta(CAV_Eta.AnniFineAnno, EtiEtaAnniFineAnno, 0)
            AggiornaEtichetta(CAV_Eta.MesiFineAnno, EtiEtaMesiFineAnno, 0)

            ' A hire date exactly on 01/01/2001 falls in the else branch and is labelled TFR.
            If DatiAnagrafe.DataImmissioneGiuridica < CDate("01/01/2001") Then
                EtiSpiega.Text = "Assunzione precedente al 01/01/2001, regime di TFS"
            Else
                EtiSpiega.Text = "Assunzione Successiva al 01/01/2001, regime di TFR"
            End If
            BarraStato.Panels("Messaggio").Text = "Immettere i dati utili al calcolo della pensione e del TFS/TFR"

            BarraStato.Panels("CodiceDipende").Text = DatiAnagrafe.CodiceDipende

        Catch ex As Exception
            MostraErrore(ex, "Apre quadro Servizi Utili Pensione", "")
        End Try

    End Sub
    ''' <summary>
    ''' Creates 42 text boxes, three per row for rows 2 to 15, named TxtAnni_n, TxtMesi_n and
    ''' TxtGiorni_n with n unpadded, and stores each in the matching array at index n. Each row's
    ''' vertical position is read from the CkPens_nn check box in Quadro_Testi. If that check box is
    ''' missing, the lookup returns Nothing, reading Top throws, and the constructor's Catch stops
    ''' the build.
    ''' </summary>
    Private Sub CreaCaselleTesto()

        Dim Lrg As Integer = 37
        Dim Alt As Integer = 19
        Dim XPartenza As Integer = 357
        Dim DeltaPosX As Integer = 40
        Dim NomeContr As String

        ' Within a row the cells are created as years, then months, then days. The Down and Up
        ' keys step three times through tab order to reach the same column one row away, which
        ' works only while the tab order follows this creation order.
        For Ir As Integer = 2 To 15
            For Ic As Integer = 1 To 3
                If Ic = 1 Then
                    NomeContr = "TxtAnni"
                ElseIf Ic = 2 Then
                    NomeContr = "TxtMesi"
                Else
                    NomeContr = "TxtGiorni"
                End If
                Dim caska As New System.Windows.Forms.TextBox()
                caska.Name = NomeContr & "_" & Ir.ToString
                caska.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                caska.Width = Lrg
                caska.Height = Alt
                ' For example, the days cell of row 7 lands at X = 357 + 40*2 = 437, level with
                ' the row's CkPens_07 box as the form's scaling placed it (5 above it, 152 as
                ' designed).
                caska.Location = New Point(XPartenza + (DeltaPosX * (Ic - 1)), Quadro_Testi.Controls("CkPens_" & Ir.ToString("00")).Top - 5)
                caska.BackColor = Color.Blue
                caska.ForeColor = Color.White
                caska.TextAlign = HorizontalAlignment.Right
                caska.BorderStyle = BorderStyle.None

                caska.Text = ""
                ' Multiline lets the 19-pixel Height take effect, since a single-line TextBox
                ' sizes itself to its font. It also means an Enter that is not suppressed would
                ' insert a line break.
                caska.Multiline = True
                caska.Tag = Ir.ToString
                ' The box is added to the form and then moved into Quadro_Testi by setting Parent
                ' below, so it ends up among the controls that CaricaDatiUtiliPensione walks.
                Me.Controls.Add(caska)
                If Ic = 1 Then
                    ' Years and months accept up to three characters, days up to four.
                    caska.MaxLength = 3
                    TxtAnni(Ir) = caska
                    TxtAnni(Ir).Parent = Me.Quadro_Testi
                    AddHandler TxtAnni(Ir).Enter, AddressOf TxtCella_Enter
                    AddHandler TxtAnni(Ir).Click, AddressOf TxtCella_Enter
                    AddHandler TxtAnni(Ir).Leave, AddressOf TxtCella_Lascia
                    AddHandler TxtAnni(Ir).KeyDown, AddressOf TxtCella_Down
                    AddHandler TxtAnni(Ir).TextChanged, AddressOf TxtCella_TextChanged
                    AddHandler TxtAnni(Ir).KeyPress, AddressOf TxtCella_KeyPress

                ElseIf Ic = 2 Then
                    caska.MaxLength = 3
                    TxtMesi(Ir) = caska
                    TxtMesi(Ir).Parent = Me.Quadro_Testi
                    AddHandler TxtMesi(Ir).Enter, AddressOf TxtCella_Enter
                    AddHandler TxtMesi(Ir).Click, AddressOf TxtCella_Enter
                    AddHandler TxtMesi(Ir).Leave, AddressOf TxtCella_Lascia
                    AddHandler TxtMesi(Ir).KeyDown, AddressOf TxtCella_Down
                    AddHandler TxtMesi(Ir).TextChanged, AddressOf TxtCella_TextChanged
                    AddHandler TxtMesi(Ir).KeyPress, AddressOf TxtCella_KeyPress

                Else
                    caska.MaxLength = 4
                    TxtGiorni(Ir) = caska
                    TxtGiorni(Ir).Parent = Me.Quadro_Testi
                    AddHandler TxtGiorni(Ir).Enter, AddressOf TxtCella_Enter
                    AddHandler TxtGiorni(Ir).Click, AddressOf TxtCella_Enter
                    AddHandler TxtGiorni(Ir).Leave, AddressOf TxtCella_Lascia
                    AddHandler TxtGiorni(Ir).KeyDown, AddressOf TxtCella_Down
                    AddHandler TxtGiorni(Ir).TextChanged, AddressOf TxtCella_TextChanged
                    AddHandler TxtGiorni(Ir).KeyPress, AddressOf TxtCella_KeyPress
                End If
            Next Ic
        Next Ir
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Wired to both Enter and Click, so clicking an already focused cell repeats the highlighting.
    ''' </summary>
    Private Sub TxtCella_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
MtxtAnni_In.Enter, MtxtMesi_In.Enter, MtxtGiorni_In.Enter
        ' The text after "_" goes to EtiPos: the row number for a grid cell, or "In" for the
        ' MtxtAnni_In-style boxes.
        Dim parole() As String = sender.name.ToString.Split(CChar("_"))

        Me.EtiPos.Text = parole(1)
        ' A focused cell turns green, and TxtCella_Lascia restores the blue set at creation.
        sender.backcolor = Color.Green

    End Sub

    Private Sub TxtCella_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        MtxtAnni_In.Leave, MtxtMesi_In.Leave, MtxtGiorni_In.Leave

        sender.backcolor = Color.Blue
    End Sub
    Private Sub TxtCella_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
MtxtAnni_In.KeyDown, MtxtMesi_In.KeyDown, MtxtGiorni_In.KeyDown
        Dim NomeCntrl As String = sender.name
        Dim parole() As String = NomeCntrl.Split(CChar("_"))
        Dim parola0 As String = parole(0).ToString
        Dim parola1 As Int16 = 0
        ' TryParse leaves parola1 at 0 for the "_In" boxes. On those boxes Down moves focus (0 <
        ' 15) while Up does nothing (0 is not above 2).
        Int16.TryParse(parole(1), parola1)
        Select Case e.KeyValue
            Case Keys.Enter
                If e.Control = False Then
                    ' Suppressing the key keeps the multiline cell from receiving a line break.
                    ' Plain Enter moves forward in tab order and wraps from the last days cell to
                    ' the first years cell.
                    e.SuppressKeyPress = True
                    If TxtGiorni(15).Focused = True Then
                        TxtAnni(2).Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                    End If
                Else
                    ' Ctrl+Enter moves backward, wrapping from TxtAnni(2) to TxtGiorni(15).
                    e.SuppressKeyPress = True
                    If TxtAnni(2).Focused = True Then
                        TxtGiorni(15).Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If
                End If

            Case Keys.Down
                e.SuppressKeyPress = True
                ' Three forward steps go from a cell to the same column one row down. On row 15
                ' the key is swallowed without moving.
                If parola1 < 15 Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Case Keys.Up
                e.SuppressKeyPress = True
                ' Mirror of Down: three backward steps reach the row above, and on row 2 focus
                ' stays put.
                If parola1 > 2 Then
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If


        End Select


    End Sub

    Private Sub TxtCella_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        MtxtAnni_In.KeyPress, MtxtMesi_In.KeyPress, MtxtGiorni_In.KeyPress

        Dim KeyAscii As Short = CType(Asc(e.KeyChar), Short)
        ' Only digits, backspace (8), character 24 and "-" (45) pass; any other character is
        ' replaced by Chr(0).
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And KeyAscii <> 45 Then
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If
        ' A "0" typed into an empty cell is rejected, so a value cannot begin with zero that way,
        ' though "-" is still accepted as the first character.
        If e.KeyChar = "0" And sender.text.Length = 0 Then
            KeyAscii = 0
        End If
        e.KeyChar = Chr(KeyAscii)

    End Sub

    Private Sub TxtCella_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Both conditions must hold to skip. With CkInserisci checked, a change made from code is
        ' still written to the model, but the later focus check keeps it from calling Ricalcola.
        If sender.focused = False And Me.CkInserisci.Checked = False Then
            'dovuto alla inizializzazione del binding
            Exit Sub
        End If

        Dim nomecomp As String = sender.name
        Dim parole() As String = Split(nomecomp, "_")

        Dim NomeCampo As String = parole(0).ToString
        ' For the cells built by CreaCaselleTesto, the part after "_" is the row number, 2 to 15.
        Dim Indice As Int16 = Convert.ToInt16(parole(1))
        Dim Valore1 As String = RTrim(sender.text)
        Dim Valore As Int16 = 0
        ' Anything Convert.ToInt16 rejects becomes 0, such as an empty cell, a lone "-" or a
        ' number above 32767. For example, "12" stores 12 and "" stores 0.
        Try
            Valore = Convert.ToInt16(Valore1)
        Catch ex As Exception
            Valore = 0
        End Try


        ' The name prefix picks the column and Indice the row. Writes pass True as the second
        ' argument, while CaricaDatiUtiliPensione reads with the index alone.
        Select Case NomeCampo.ToUpper
            Case "TXTANNI"
                DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(Indice, True) = Valore

            Case "TXTMESI"
                DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(Indice, True) = Valore
            Case "TXTGIORNI"
                DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(Indice, True) = Valore
        End Select
        If sender.focused = False Then
            'dovuto alla inizializzazione del binding
            Exit Sub
        End If
        ' Recalculation follows only a change made while the cell has focus.
        Ricalcola()

    End Sub

    ''' <summary>
    ''' Points the calculation object at the shared CAV_TabellaDatiUtili and replaces the form's own
    ''' ClsDatePensionamento instance with CAV_DatePensionamento, then binds result labels to
    ''' columns of TbDatiUtiliPensione. The two Try blocks are separate, so a failure in the
    ''' assignments still lets the bindings be added. Within the second block, the first binding
    ''' that throws stops all later ones.
    ''' </summary>
    Private Sub InizializzaBinding()
        MsgBar("Binding Dati Utili Pensione", 0)
        Try
            C_CalcoliDatiUtili.C_TabellaDatiUtili = CAV_TabellaDatiUtili
            C_DatePensionamento = CAV_DatePensionamento

        Catch ex As Exception
            MostraErrore(ex, "Inizializza Binding", "")
        End Try
        Try

            EtiAnniRuoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniRuoloPensione")
            EtiMesiRuoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiRuoloPensione")
            EtiGiorniRuoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniRuoloPensione")

            EtiAnniTotPens.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniTotaliPensione")
            EtiMesiTotPens.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiTotaliPensione")
            EtiGiorniTotPens.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniTotaliPensione")

            EtiAnniBuon.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniTotaliBuonuscita")
            EtiMesiBuon.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiTotaliBuonuscita")
            EtiGiorniBuon.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniTotaliBuonuscita")

            EtiAnniTotPensConCumulo.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniTotaliPensioneConCumulo")
            EtiMesiTotPensConCumulo.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiTotaliPensioneConCumulo")
            EtiGiorniTotPensConCumulo.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniTotaliPensioneConCumulo")

            EtiTipoCalcoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "TipoCalcoloPensione")

            EtiAnniPensioneFineAnno.DataBindings.Add("Text", TbDatiUtiliPensione, "PensioneAnniFineAnno", True)
            EtiMesiPensioneFIneAnno.DataBindings.Add("Text", TbDatiUtiliPensione, "PensioneMesiFineAnno", True)

            EtiAnniPartTime.DataBindings.Add("Text", TbDatiUtiliPensione, "PartTimeAnni")
            EtiMesiPartTime.DataBindings.Add("Text", TbDatiUtiliPensione, "PartTimeMesi")

            EtiAnni92.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine92Anni")
            EtiMesi92.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine92Mesi")
            ' Formatting with "N3" shows three decimals with the current culture's separators; for
            ' example 12.34567 appears as 12.346. The other Perc labels use the same format.
            EtiPerc92.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine92Perc", True, DataSourceUpdateMode.OnValidation,
         Nothing, "N3")


            EtiAnni95.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine95Anni")
            EtiMesi95.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine95Mesi")
            EtiPerc95.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine95Perc", True, DataSourceUpdateMode.OnValidation,
            Nothing, "N3")

            EtiAnni97.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine97Anni")
            Etimesi97.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine97Mesi")
            EtiPerc97.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine97Perc", True, DataSourceUpdateMode.OnValidation,
            Nothing, "N3")

            EtiAnni2011.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine2011Anni")
            EtiMesi2011.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine2011Mesi")
            EtiPerc2011.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine2011Perc", True, DataSourceUpdateMode.OnValidation,
         Nothing, "N3")

            EtiAnniDataCess.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneAnni")
            EtiMesiDataCess.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneMesi")
            EtiPercDataCess.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensionePerc", True, DataSourceUpdateMode.OnValidation,
         Nothing, "N3")

            EtiEtaAnniPensionamento.DataBindings.Add("Text", TbDatiUtiliPensione, "EtaAnniDataPensione")
            EtiEtaMesiPensionamento.DataBindings.Add("Text", TbDatiUtiliPensione, "EtaMesiDataPensione")

            ' "N4" gives four decimals here, so 12.5 appears as 12.5000.
            EtiPercContributivo.DataBindings.Add("Text", TbDatiUtiliPensione, "PercentualeContributivo", True, DataSourceUpdateMode.OnValidation,
                        Nothing, "N4")

            EtiAnniBuonuscita.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniUtiliBuonuscita")
            EtiDataPensioneVecchiaia.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneVecchiaia", True)

            EtiDataPensioneAnticipata_Q100.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneAnticipata_Q100", True)
            EtiTipoDataPensioneAnticipata_Q100.DataBindings.Add("Text", TbDatiUtiliPensione, "TipoDataPensioneAnticipata_Q100", True)

        Catch ex As Exception
            MostraErrore(ex, "Inizializza Binding", "")
        End Try

    End Sub
    ''' <summary>
    ''' Fills the cells and the CkPens_n and CkBuo_n check boxes from C_Pensione_CalcoliDatiUtili.
    ''' Every TextBox and CheckBox in Quadro_Testi needs a "_" in its name. For a CheckBox and for a
    ''' TextBox not ending in "_In", the part after "_" must be a number, or the whole load stops
    ''' and the method returns False.
    ''' </summary>
    Private Function CaricaDatiUtiliPensione() As Boolean

        Dim Indici() As String
        Dim Indici1() As String


        Dim Cmp As Control
        Dim NomeCntrl As String
        Dim nomecomp As String
        Dim NomeCampo As String
        Dim NomeCampoperc As String

        Dim Indice1 As Int16
        Dim Indice1Perc As Int16

        Try
            ' The walk includes the cells made by CreaCaselleTesto, because those were reparented
            ' into Quadro_Testi.
            For Each Cmp In Quadro_Testi.Controls
                If TypeOf (Cmp) Is TextBox Then
                    NomeCntrl = Cmp.Name
                    Indici = NomeCntrl.Split(CChar("_"))
                    NomeCampo = Indici(0).ToString

                    If Indici(1) <> "In" Then
                        Indice1 = Convert.ToInt16(Indici(1))

                        Select Case NomeCampo.ToUpper
                            Case "TXTANNI"
                                ' Clearing first means a zero value leaves the cell empty rather
                                ' than showing "0". These writes hit unfocused cells, so
                                ' TxtCella_TextChanged sends them back to the model only if
                                ' CkInserisci is checked.
                                Cmp.Text = ""
                                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(Indice1) <> 0 Then
                                    Cmp.Text = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(Indice1).ToString
                                End If
                            Case "TXTMESI"
                                Cmp.Text = ""
                                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(Indice1) <> 0 Then
                                    Cmp.Text = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(Indice1).ToString
                                End If

                            Case "TXTGIORNI"
                                Cmp.Text = ""
                                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(Indice1) <> 0 Then
                                    Cmp.Text = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(Indice1).ToString
                                End If
                        End Select
                    End If
                End If
                ' CheckBox prefixes are matched case-sensitively, unlike the upper-cased TextBox
                ' prefixes. A check box with any other prefix is left unchanged.
                If TypeOf (Cmp) Is CheckBox Then
                    nomecomp = Cmp.Name
                    Indici1 = nomecomp.Split(CChar("_"))
                    NomeCampoperc = Indici1(0).ToString
                    Indice1Perc = Convert.ToInt16(Indici1(1))

                    Select Case NomeCampoperc
                        Case "CkPens"
                            CType(Cmp, CheckBox).Checked = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoPensione(Indice1Perc)
                        Case "CkBuo"
                            CType(Cmp, CheckBox).Checked = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoBuonuscita(Indice1Perc)
                    End Select

                End If
            Next
            ' The orphan-of-war flag is copied from DatiAnagrafe when the cells are loaded.
            CkOrfanoDiGuerra.Checked = DatiAnagrafe.OrfanoGuerra
        Catch ex As Exception
            MostraErrore(ex, "Errore in Aggiorna Controlli", "")
            ' Controls visited before the failure keep the values already set; the rest, and
            ' CkOrfanoDiGuerra, are not updated.
            Return False
        End Try

        Return True
    End Function


End Class
