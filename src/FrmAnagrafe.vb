''' <summary>
''' Shows and edits one employee's record held in DatiAnagrafe: name, sex, dependants, birth and
''' entry dates, pension type, salary and pension month and year, and job. The constructor fills the
''' lists from DsArcPensDip through filtered DataViews, and Load and Activated copy DatiAnagrafe
''' into the controls with AggiornaControlli. Change handlers write back to DatiAnagrafe only when
''' their control has focus, so values the code sets itself are not written back. Most handlers end
''' with Ricalcola, which runs AggiornaCarriera and refreshes MdiFrmBase's status bar. Background
''' colours show focus (green), a checked exit (blue) and an error (red).
''' </summary>
Public Class FrmAnagrafe
    ''' <summary>
    ''' The two month lists use two separate views of the same DatiMesi table. Each bound DataView
    ''' gets its own binding position, so the salary month and the pension month can be chosen
    ''' independently. With one shared view, changing one combo would change the other.
    ''' </summary>
    Dim DvMesiStipendio As New DataView
    Dim DvMesiPensione As New DataView
    Dim DvTipoPensione As New DataView
    Dim DvTipoMansione As New DataView


    Public Sub New()
        MyBase.New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        ' The tooltips are set in their own Try block, so a failure here does not stop the lists
        ' from being built and bound below.
        Try
            TTAnagrafe.SetToolTip(TxtCognome, "Indicare il cognome del dipendente")
            TTAnagrafe.SetToolTip(TxtNome, "Indicare il nome del dipendente")
            TTAnagrafe.SetToolTip(TxtFigliMin3, "Indicare il numero di figli età inferiore a 3 anni")
            TTAnagrafe.SetToolTip(TxtFigliMag3, "Numero di figli età maggiore di 3 anni")
            TTAnagrafe.SetToolTip(TxtAltriFam, "Numero di altri familiari a carico")
            TTAnagrafe.SetToolTip(TxtSesso, "Indicare il sesso con M o F")
            TTAnagrafe.SetToolTip(MtxtDataNascita, "Indicare la data di nascita del dipendente")
            TTAnagrafe.SetToolTip(CmbTipoPensione, "Scegliere il tipo di pensione")
            TTAnagrafe.SetToolTip(CmbMeseStipendio, "Indicare il mese dicalcolo dello stipendio")
            TTAnagrafe.SetToolTip(CmbMesePensione, "Indicare il mese dicalcolo della pensione")
            TTAnagrafe.SetToolTip(CmbConiuge, "Scegliere il dato tra quelle riportate  ")
            TTAnagrafe.SetToolTip(CmbAnnoStipendio, "Anno calcolo dello stipendio")
            TTAnagrafe.SetToolTip(CmbAnnoPensione, "")
            TTAnagrafe.SetToolTip(MtxtDataImmissioneGiuridica, _
                                  "Indicare la data di immissione giuridica (cambia anche quella economica)")
            TTAnagrafe.SetToolTip(MtxtDataImmissioneEconomica, _
                                  "Indicare la data di immissione economica, deve essere non precedente alla giuridica")
            TTAnagrafe.SetToolTip(CmbMansione, "Scegliere la qualifica posseduta la momento della prima immissione in ruolo")
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Anagrafe", "")
        End Try
        ' CreaDataSet must run before InizializzaBinding. The binding sets SelectedIndex = 0 on
        ' the year combos, which needs the items that CreaDataSet adds.
        Try
            CreaDataSet()
            InizializzaBinding()
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Anagrafe", "")
        End Try

        ' The label and the job combo share one position, and AggiornaControlli swaps their
        ' visibility, so one always shows in place of the other.
        EtiAltroSettore.Top = CmbMansione.Top
        EtiAltroSettore.Visible = False
        CmbMansione.Visible = True

    End Sub

    Private Sub FrmAnagrafe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Panel 2 of the main status bar shows the code of the employee being edited.
        MdiFrmBase.BarraStato.Panels(2).Text = DatiAnagrafe.CodiceDipende
        DatiAnagrafe.Flag18_Contributivo = True
        ' Val gives 0 for text that is not numeric, so the region name is shown only for codes 1
        ' to 21.
        If Val(CodiceRegione) > 0 And Val(CodiceRegione) < 22 Then EtiNomeRegione.Text = NomeRegione
        AggiornaControlli()
        Ricalcola()

        TxtCognome.Focus()
    End Sub

    ''' <summary>
    ''' Runs on every reactivation, so changes made to DatiAnagrafe elsewhere while the form was
    ''' inactive are shown again.
    ''' </summary>
    Private Sub FrmAnagrafe_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        AggiornaControlli()
        Ricalcola()
        TxtCognome.Focus()
    End Sub

    Private Sub CreaDataSet()
        Try

            DvTipoMansione.Table = DsArcPensDip.Tables("TabMansione")
            ' In a RowFilter, "and" binds tighter than "or". The filter keeps contract type '1',
            ' plus contract type '4' only where ImmissioneInruolo is 'S'.
            DvTipoMansione.RowFilter = "TipoContratto ='1' or TipoContratto ='4' and ImmissioneInruolo='S'"
            DvTipoMansione.Sort = "NomeMansione ASC"

            DvMesiStipendio.Table = DsArcPensDip.Tables("DatiMesi")
            DvMesiPensione.Table = DsArcPensDip.Tables("DatiMesi")
            DvMesiPensione.RowFilter = "TipoCalcolo like 'M'"
            DvMesiStipendio.RowFilter = "TipoCalcolo like 'M'"

            DvTipoPensione.Table = DsArcPensDip.Tables("TipoPensione")
            DvTipoPensione.RowFilter = "FlagFornero = TRUE"
            DvTipoPensione.Sort = "Posizione ASC"


            ' Each year from 2008 to AltriAnni years past the current year goes into both year
            ' combos; AltriAnni defaults to 25 when 0. If the current year were 2030, the list
            ' would run from 2008 to 2055, which is 48 entries. Because the loop tests at the
            ' bottom, 2008 is always added.
            Dim Miniano As Integer = 2008
            Dim MaxAnno As Int16
            Dim Anno As Int16
            If AltriAnni = 0 Then AltriAnni = 25
            MaxAnno = Date.Today.Year
            Anno = Miniano
            Do
                CmbAnnoStipendio.Items.Add(Anno.ToString.Trim)
                CmbAnnoPensione.Items.Add(Anno.ToString.Trim)
                Anno = Anno + 1
            Loop While Anno <= MaxAnno + AltriAnni
        Catch ex As Exception
            MostraErrore(ex, "Crea Dataset Anagrafe", "")
        End Try

    End Sub
#Region "CONTROLLI"
    Private Sub InizializzaBinding()


        ' DisplayMember and ValueMember are set before DataSource, so the list binds straight to
        ' the right columns. SelectedValue elsewhere matches against CodiceMansione.
        CmbMansione.SelectedIndex = -1
        CmbMansione.DisplayMember = "NomeMansione"
        CmbMansione.ValueMember = "CodiceMansione"
        CmbMansione.DataSource = DvTipoMansione

        CmbTipoPensione.DisplayMember = "CausalePensione"
        CmbTipoPensione.ValueMember = "CodicePensione"
        CmbTipoPensione.DataSource = DvTipoPensione


        CmbMeseStipendio.DisplayMember = "NomeMese"
        CmbMeseStipendio.ValueMember = "NumeroMese"
        CmbMeseStipendio.DataSource = DvMesiStipendio
        ' Assumes the filtered month view has at least one row. An empty view makes this throw,
        ' and the constructor's Try block catches the error.
        CmbMeseStipendio.SelectedIndex = 0
        CmbAnnoStipendio.SelectedIndex = 0


        CmbMesePensione.DisplayMember = "NomeMese"
        CmbMesePensione.ValueMember = "NumeroMese"
        CmbMesePensione.DataSource = DvMesiPensione
        CmbMesePensione.SelectedIndex = 0
        CmbAnnoPensione.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Enter moves to the next control, and from the salary year it jumps back to the surname.
    ''' Ctrl+Enter moves to the previous control but does nothing on the surname. SuppressKeyPress
    ''' keeps the Enter key from reaching the control.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As Object, _
                           ByVal e As System.Windows.Forms.KeyEventArgs) _
             Handles TxtCognome.KeyDown, _
                     MtxtDataNascita.KeyDown, _
                     TxtNome.KeyDown, _
                     TxtSesso.KeyDown, _
                     TxtFigliMag3.KeyDown, _
                     TxtFigliMin3.KeyDown, _
                     TxtAltriFam.KeyDown, _
                     CmbTipoPensione.KeyDown, _
                     CmbMesePensione.KeyDown, _
                     CmbMeseStipendio.KeyDown, _
                     CmbAnnoPensione.KeyDown, _
                     CmbAnnoStipendio.KeyDown, _
                     CmbConiuge.KeyDown, _
                     CmbMansione.KeyDown, _
                     MtxtDataImmissioneGiuridica.KeyDown, _
                     MtxtDataImmissioneEconomica.KeyDown
        Dim Nome As String = sender.name
        Dim Tasto As Integer = e.KeyValue
        If Tasto = Keys.Enter Then
            If Not e.Control Then
                e.SuppressKeyPress = True
                If Nome = "CmbAnnoStipendio" Then
                    TxtCognome.Focus()
                Else
                    ' The arguments mean forward, tab stops only, nested controls included, and
                    ' wrap around at the end.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            Else
                e.SuppressKeyPress = True
                If Nome = "TxtCognome" Then Exit Sub
                Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
            End If
        End If
    End Sub

#End Region
    ''' <summary>
    ''' Copies DatiAnagrafe into the controls and fills in defaults for unset dates. Under On Error
    ''' Resume Next any failing line is skipped and the next one runs, so one bad value does not
    ''' stop the other fields from loading.
    ''' </summary>
    Friend Sub AggiornaControlli()
        On Error Resume Next

        Dim MesePensione As Integer
        Dim AnnoPensione As Integer
        ' An unset pension date defaults to September. The year is the current one, or the next
        ' one from September onwards. In October this gives September of the next year; in May it
        ' gives September of the current year.
        If DatiAnagrafe.DataPensione <= DataErrata Then
            MesePensione = 9
            AnnoPensione = Date.Now.Year
            If Date.Now.Month > 8 Then AnnoPensione += 1
            DatiAnagrafe.MesePensione(True) = MesePensione
            DatiAnagrafe.AnnoPensione(True) = AnnoPensione
        End If
        ' A salary year of 1970 or earlier is treated as unset. It takes the month before the
        ' pension month (9 gives 8) in the pension year, or December of the year before for January.
        If DatiAnagrafe.AnnoCalcoloStipendio <= 1970 Then
            If DatiAnagrafe.MesePensione(True) > 1 Then
                DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoPensione(True)
                DatiAnagrafe.MeseCalcoloStipendio = DatiAnagrafe.MesePensione(True) - 1
            Else
                DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoPensione(True) - 1
                DatiAnagrafe.MeseCalcoloStipendio = 12
            End If
        End If


        ' For pension dates after DataFine2011, a stored type "Anz" is changed to "Ant" before the
        ' combo is set, so the selection uses the changed code.
        If DatiAnagrafe.DataPensione > DataFine2011 Then
            If DatiAnagrafe.CodiceTipoPensione = "Anz" Then DatiAnagrafe.CodiceTipoPensione = "Ant"
        End If
        TxtCognome.Text = DatiAnagrafe.Cognome
        TxtNome.Text = DatiAnagrafe.Nome
        TxtSesso.Text = DatiAnagrafe.Sesso
        TxtFigliMag3.Text = DatiAnagrafe.NumeroFigliMag3.ToString.Trim
        TxtFigliMin3.Text = DatiAnagrafe.NumeroFigliMin3.ToString.Trim
        TxtAltriFam.Text = DatiAnagrafe.NumeroAltriFam.ToString.Trim
        ' DatoConiuge is stored as the list index (see CmbConiuge_SelectedIndexChanged), so it
        ' maps straight to SelectedIndex.
        CmbConiuge.SelectedIndex = DatiAnagrafe.DatoConiuge
        CmbTipoPensione.SelectedValue = DatiAnagrafe.CodiceTipoPensione

        ' The month index is the month number minus one. This assumes the month view lists the
        ' twelve months in order: month 8 gives index 7.
        CmbMeseStipendio.SelectedIndex = Convert.ToInt16(DatiAnagrafe.MeseCalcoloStipendio) - 1
        CmbAnnoStipendio.Text = DatiAnagrafe.AnnoCalcoloStipendio

        CmbMesePensione.SelectedIndex = Convert.ToInt16(DatiAnagrafe.MesePensione(True)) - 1
        CmbAnnoPensione.Text = DatiAnagrafe.AnnoPensione(True)

        ' Codes 30 to 33 hide the job combo and show the other-sector label in its place. Any
        ' other code is selected in the combo by value, and code 14 also disables CmdUtiliStipendi
        ' on the main form.
        Select Case DatiAnagrafe.CodiceMansioneImmissione(True)
            Case 30 To 33
                CmbMansione.Visible = False
                EtiAltroSettore.Visible = True
            Case Else
                CmbMansione.Visible = True
                EtiAltroSettore.Visible = False
                CmbMansione.SelectedValue = CShort(DatiAnagrafe.CodiceMansioneImmissione(True))
                If DatiAnagrafe.CodiceMansioneImmissione(True) = 14 Then 'ata
                    MdiFrmBase.CmdUtiliStipendi.Enabled = False
                Else
                    MdiFrmBase.CmdUtiliStipendi.Enabled = True
                End If
        End Select

        ' Only dates later than DataErrata are shown; anything else leaves the masked box empty.
        If DatiAnagrafe.DataNascita > DatiAnagrafe.DataErrata Then
            Dim miadata As DateTime = DatiAnagrafe.DataNascita
            MtxtDataNascita.Text = miadata.ToShortDateString()
        Else
            MtxtDataNascita.Text = ""
        End If
        If DatiAnagrafe.DataImmissioneGiuridica > DatiAnagrafe.DataErrata Then
            Dim miadata As DateTime = DatiAnagrafe.DataImmissioneGiuridica
            MtxtDataImmissioneGiuridica.Text = miadata.ToShortDateString()
        Else
            MtxtDataImmissioneGiuridica.Text = ""
        End If
        If DatiAnagrafe.DataImmissioneEconomica > DatiAnagrafe.DataErrata Then
            Dim miadata As DateTime = DatiAnagrafe.DataImmissioneEconomica
            MtxtDataImmissioneEconomica.Text = miadata.ToShortDateString()
        Else
            MtxtDataImmissioneEconomica.Text = ""
        End If

        ' Keeps the main form's checkbox in step with the option stored in the record.
        If DatiAnagrafe.OpzioneTuttoContributivo Then
            MdiFrmBase.CKTuttoContributivo.Checked = True
        Else
            MdiFrmBase.CKTuttoContributivo.Checked = False
        End If

        ' Unlike Ricalcola, the status bar is refreshed here only when AggiornaCarriera succeeds.
        If AggiornaCarriera() Then
            MdiFrmBase.AggiornaBarraStato()
            MsgBar("", 0)
        Else
            MsgBar("Carriera Non Aggiornata", 0)
        End If

    End Sub
#Region "gestione date"


    ''' <summary>
    ''' The three date boxes are not in this list; LasciaData handles their exit and colours them
    ''' blue or red after checking the date.
    ''' </summary>
    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles TxtCognome.Leave, _
             TxtSesso.Leave, _
             TxtFigliMag3.Leave, _
             TxtFigliMin3.Leave, _
             TxtNome.Leave, _
             TxtAltriFam.Leave, _
             CmbTipoPensione.Leave, _
             CmbMeseStipendio.Leave, _
             CmbMesePensione.Leave, _
             CmbAnnoPensione.Leave, _
             CmbAnnoStipendio.Leave, _
             CmbConiuge.Leave, _
             CmbMansione.Leave

        sender.backcolor = Color.Blue

    End Sub
    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles TxtCognome.Enter, _
             MtxtDataNascita.Enter, _
             TxtNome.Enter, _
             TxtSesso.Enter, _
             TxtFigliMag3.Enter, _
             TxtFigliMin3.Enter, _
             TxtAltriFam.Enter, _
             CmbTipoPensione.Enter, _
             CmbMeseStipendio.Enter, _
             CmbMesePensione.Enter, _
             CmbAnnoPensione.Enter, _
             CmbAnnoStipendio.Enter, _
             CmbConiuge.Enter, _
             CmbMansione.Enter, _
             MtxtDataImmissioneGiuridica.Enter, _
             MtxtDataImmissioneGiuridica.Enter, _
             MtxtDataImmissioneEconomica.Enter

        sender.backcolor = Color.Green
    End Sub
    ''' <summary>
    ''' The focus test at the top matters. When one immission date is moved to match the other
    ''' below, the other box's TextChanged fires without focus and returns at once, so the two
    ''' handlers do not feed each other.
    ''' </summary>
    Private Sub CambiaData(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles MtxtDataNascita.TextChanged, _
                  MtxtDataImmissioneGiuridica.TextChanged, _
                  MtxtDataImmissioneEconomica.TextChanged
        If sender.focused = False Then Exit Sub

        Dim Nome As String
        Nome = sender.name
        Dim Dato As String
        Dato = sender.Text
        Dato = Dato.Trim
        Dim Errore As Integer = 0

        Dim MyDataP As Date
        MyDataP = DatiAnagrafe.DataPensione
        Try
            If MtxtDataNascita.Focused Then
                ' The birth date is accepted only if DatiAnagrafe can then work out a valid
                ' old-age pension date. Otherwise its error text goes to the status bar, the
                ' old-age pension panel shows "Errore", and the box turns red.
                DatiAnagrafe.DataNascitaP(True) = Dato
                If DatiAnagrafe.DataPensioneVecchiaia > DatiAnagrafe.DataErrata Then

                Else
                    MdiFrmBase.BarraStato.Panels("BpMessaggio").Text = DatiAnagrafe.DatoErrore
                    MdiFrmBase.BpDataPensioneVecchiaia.Text = "Errore"
                    Errore = 1

                End If

            ElseIf MtxtDataImmissioneGiuridica.Focused Then
                DatiAnagrafe.DataImmissioneGiuridicaP = MtxtDataImmissioneGiuridica.Text

                If DatiAnagrafe.DataImmissioneGiuridica > DatiAnagrafe.DataErrata Then
                    ' An economic date earlier than the new legal date is moved up to the legal
                    ' date and shown in its box, so economic is never before legal after this
                    ' step.
                    If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
                        DatiAnagrafe.DataImmissioneEconomicaP = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
                        MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomicaP
                    End If

                End If
                ' The full consistency check runs only when the mask is complete (dd/mm/yyyy), not on
                ' every partial keystroke (under Mono the text keeps its 10 places while typing).
                If sender.MaskCompleted Then
                    If Not (DatiAnagrafe.ControllaEsattezzaDateImmissione()) Then

                        MsgBox(DatiAnagrafe.DatoErrore, MsgBoxStyle.Critical, "Attenzione")
                    End If
                End If

            ElseIf MtxtDataImmissioneEconomica.Focused Then
                DatiAnagrafe.DataImmissioneEconomicaP = MtxtDataImmissioneEconomica.Text
                If DatiAnagrafe.DataImmissioneEconomica > DatiAnagrafe.DataErrata Then

                    ' Here the legal date moves instead: if the economic date typed is 01/01/2000
                    ' and the legal date is 01/09/2000, the legal date becomes 01/01/2000.
                    If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
                        DatiAnagrafe.DataImmissioneGiuridicaP = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
                        MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridicaP

                    End If

                End If
                If sender.MaskCompleted Then
                    If Not (DatiAnagrafe.ControllaEsattezzaDateImmissione()) Then

                        MsgBox(DatiAnagrafe.DatoErrore, MsgBoxStyle.Critical, "Attenzione")
                    End If
                End If

            End If
            MsgBar("", 0)
        Catch ex As Exception
            Errore = 1
            MostraErrore(ex, "Immissione data", "")
        End Try


        ' Green means valid because the box still has focus; LasciaData sets the colour used after
        ' leaving.
        If Errore = 0 Then
            sender.backcolor = Color.Green
        Else
            sender.backcolor = Color.Red
        End If
        ' Runs even after an error, so the career and status bar always reflect what was just
        ' stored.
        Ricalcola()

    End Sub

    ''' <summary>
    ''' On exit, ControllaData checks the typed text against the range from 1 January 1930 to the
    ''' current pension date. A failed check or an exception turns the box red.
    ''' </summary>
    Private Sub LasciaData(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles MtxtDataNascita.Leave, _
               MtxtDataImmissioneGiuridica.Leave, _
               MtxtDataImmissioneEconomica.Leave

        Dim Data1 As Date, Data2 As Date
        Dim Nome As String = sender.name
        Dim Dato As String = sender.Text

        Dim Errore As Integer = 0
        Data1 = DateSerial(1930, 1, 1)
        Data2 = DatiAnagrafe.DataPensione
        Try
            If Not ControllaData(Dato, Data1, Data2) Then Errore = 1
        Catch ex As Exception
            Errore = 1
            MostraErrore(ex, "Immissione data", "")
        End Try

        If Errore = 0 Then
            sender.backcolor = Color.Blue
        Else
            sender.backcolor = Color.Red
        End If
    End Sub

#End Region

#Region " Gestione combo"
    ''' <summary>
    ''' The focus test skips the changes made by AggiornaControlli, so loading the form does not
    ''' write the values back.
    ''' </summary>
    Private Sub CambiaNomi(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TxtCognome.TextChanged, _
                TxtNome.TextChanged, _
                TxtAltriFam.TextChanged, _
                TxtFigliMag3.TextChanged, _
                TxtFigliMin3.TextChanged
        Dim Dato As String
        Dim Nome As String

        If sender.focused = False Then Exit Sub
        Nome = sender.name
        Dato = sender.Text
        If TxtCognome.Focused Then
            DatiAnagrafe.Cognome = Dato
        ElseIf TxtNome.Focused Then
            DatiAnagrafe.Nome = Dato
        ElseIf TxtAltriFam.Focused Then
            ' Any non-empty text compares greater than "", so an empty box stores 0 and anything
            ' else is converted. The KeyPress filter below lets only digits in.
            If Dato > "" Then
                DatiAnagrafe.NumeroAltriFam = Convert.ToInt16(Dato)

            Else
                DatiAnagrafe.NumeroAltriFam = 0
            End If
        ElseIf TxtFigliMag3.Focused Then
            If Dato > "" Then
                DatiAnagrafe.NumeroFigliMag3 = Convert.ToInt16(Dato)
            Else
                DatiAnagrafe.NumeroFigliMag3 = 0
            End If
        ElseIf TxtFigliMin3.Focused Then
            If Dato > "" Then
                DatiAnagrafe.NumeroFigliMin3 = Int16.Parse(Dato)
            Else
                DatiAnagrafe.NumeroFigliMin3 = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' M or F, in either case, sets the box to that letter in upper case. Any other key is
    ''' swallowed (Chr(0)) and switches the value instead: "M" becomes "F", and anything else
    ''' becomes "M". The result is stored and the career is recalculated at once.
    ''' </summary>
    Private Sub TxtSesso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TxtSesso.KeyPress
        Dim Appo As String
        Dim KeyAppo As String
        Dim Key As String

        Appo = TxtSesso.Text.ToUpper
        KeyAppo = e.KeyChar
        Key = UCase(KeyAppo)
        If (Key = "M") OrElse (Key = "F") Then
            TxtSesso.Text = KeyAppo.ToUpper
        Else

            If Appo = "M" Then
                TxtSesso.Text = "F"
            Else
                TxtSesso.Text = "M"
            End If
            e.KeyChar = Chr(0)
        End If
        DatiAnagrafe.Sesso = TxtSesso.Text
        Ricalcola()

    End Sub
    ''' <summary>
    ''' The month number is the list index plus one and the year is the combo text. Which pair is
    ''' stored depends on which combo has focus.
    ''' </summary>
    Private Sub CambiaMesi_Anni(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CmbMeseStipendio.SelectedIndexChanged, _
                CmbAnnoStipendio.SelectedIndexChanged, _
                CmbAnnoPensione.SelectedIndexChanged, _
                CmbMesePensione.SelectedIndexChanged
        Dim Anno As String
        Dim Mese As String

        If sender.focused = False Then Exit Sub
        Dim Modifica As String = sender.focused

        If CmbAnnoPensione.Focused Or CmbMesePensione.Focused Then
            Anno = CmbAnnoPensione.Text
            Mese = CmbMesePensione.SelectedIndex + 1
            DatiAnagrafe.AnnoPensione(True) = Anno
            DatiAnagrafe.MesePensione(True) = Mese

        ElseIf CmbAnnoStipendio.Focused Or CmbMeseStipendio.Focused Then

            Anno = CmbAnnoStipendio.Text
            Mese = CmbMeseStipendio.SelectedIndex + 1
            DatiAnagrafe.MeseCalcoloStipendio = Mese
            DatiAnagrafe.AnnoCalcoloStipendio = Anno
        End If

        Ricalcola()

    End Sub
    ''' <summary>
    ''' Lets through digits (codes 48 to 57) and the character codes 8 and 24; any other character
    ''' becomes Chr(0) and is dropped. A 0 typed into an empty box is also dropped, so "10" can be
    ''' typed but not "05".
    ''' </summary>
    Private Sub TxtFigliMag3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TxtFigliMag3.KeyPress, _
                TxtFigliMin3.KeyPress, _
                TxtAltriFam.KeyPress
        Dim Tasto As Int16 = Asc(e.KeyChar)
        If Tasto < 48 And Tasto <> 24 And Tasto <> 8 Then
            Tasto = 0
        ElseIf Tasto > 57 Then
            Tasto = 0
        End If
        If e.KeyChar = "0" And sender.text.Length = 0 Then
            Tasto = 0
        End If
        e.KeyChar = Chr(Tasto)
    End Sub

    ''' <summary>
    ''' The main form's settings run before the focus test, so they follow every selection,
    ''' including the one made by AggiornaControlli. Codes 13, 14 and 30 to 32 show "Altra Amm." and
    ''' disable the career buttons; any other code re-enables them.
    ''' </summary>
    Private Sub CmbTipoMansione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CmbMansione.SelectedIndexChanged

        Try
            Dim Riga As Integer
            ' With late binding, a missing SelectedValue becomes 0 here, which falls into Case
            ' Else.
            Riga = CmbMansione.SelectedValue
            Select Case Riga
                Case 13, 14, 30 To 32
                    MdiFrmBase.EtiSettore.Text = "Altra Amm."
                    MdiFrmBase.CmdUtiliStipendi.Enabled = False
                    MdiFrmBase.CmdRicostruzioneCarriera.Enabled = False
                    MdiFrmBase.CmdInquadro96.Enabled = False
                    MdiFrmBase.CmdTemporizzazione.Enabled = False
                Case Else
                    MdiFrmBase.EtiSettore.Text = "Dip. Scuola"
                    MdiFrmBase.CmdUtiliStipendi.Enabled = True
                    MdiFrmBase.CmdRicostruzioneCarriera.Enabled = True
                    MdiFrmBase.CmdInquadro96.Enabled = True
                    MdiFrmBase.CmdTemporizzazione.Enabled = True

            End Select

            If sender.focused = False Then Exit Sub

            ' Codes 13, 14 and 30 to 32 are stored through CodiceMansioneImmissione(False) and all
            ' others through (True). The check below reads back (True) and restores Riga if they
            ' differ.
            Select Case Riga
                Case 13, 14, 30 To 32
                    DatiAnagrafe.CodiceMansioneImmissione(False) = Riga
                Case Else
                    DatiAnagrafe.CodiceMansioneImmissione(True) = Riga
            End Select
            ' If the value read back differs, the user sees an error and the combo is set back to
            ' the chosen code before recalculating.
            If CmbMansione.SelectedValue <> DatiAnagrafe.CodiceMansioneImmissione(True) Then
                MsgBox("Errore nella mansione", MsgBoxStyle.Critical, "Attenzione")
                CmbMansione.SelectedValue = Riga
            End If
            Ricalcola()

        Catch ex As Exception
            MostraErrore(ex, "Scelta mansione", "")
        End Try


    End Sub

    Private Sub CmbConiuge_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CmbConiuge.SelectedIndexChanged
        If sender.focused = False Then Exit Sub
        ' The index is stored as it is; AggiornaControlli uses the same number as SelectedIndex.
        DatiAnagrafe.DatoConiuge = CmbConiuge.SelectedIndex

    End Sub

    ''' <summary>
    ''' Handles DoubleClick despite its name and opens the region picker as a modal dialog.
    ''' </summary>
    Private Sub EtiNomeRegione_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiNomeRegione.DoubleClick
        FrmScegliRegione.ShowDialog()
    End Sub

    Private Sub CmbTipoPensione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CmbTipoPensione.SelectedIndexChanged

        If sender.focused = False Then Exit Sub

        ' Both the code (ValueMember CodicePensione) and the displayed text are stored, so the
        ' record keeps the name that matches the code.
        DatiAnagrafe.CodiceTipoPensione = sender.selectedValue

        DatiAnagrafe.NomeTipoPensione = sender.text

    End Sub

    ''' <summary>
    ''' Recalculates the career from the current DatiAnagrafe and shows "Carriera Non Aggiornata"
    ''' when AggiornaCarriera fails. The status bar is refreshed in both cases.
    ''' </summary>
    Private Sub Ricalcola()

        If AggiornaCarriera() Then
            MsgBar("", 0)
        Else
            MsgBar("Carriera Non Aggiornata", 0)
        End If
        MdiFrmBase.AggiornaBarraStato()

    End Sub

#End Region


End Class
