' Edits the data for one employee's entry into the permanent role and turns it into a career
' table. Each edit to a date or period box is written into the shared DatiAnagrafe.C_Carriera
' object. Ricalcola then runs CalcolaCarriera and refreshes the result labels, while the grid
' shows the CarrieraRuolo table that the same object is given at load. Edits to the immission
' dates are also copied onto the FrmAnagrafe form. CmdInserisci copies the computed rows into
' ServiziRuolo, replacing the employee's earlier rows through DaServiziRuolo on CnPensDip, and
' StampaTabella previews and prints the grid.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Math
Imports Generali
Imports System.Data.SqlClient
Public Class FrmImmissioneRuolo
  Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
    Me.Close()
  End Sub
  Private CodiceMotivo As Integer
  ''' <summary>
  ''' The bindings are set only after InitializeComponent, because they need the designer's
  ''' controls. Any error is shown in a message box and does not stop the form from being built.
  ''' </summary>
  Public Sub New()

    ' Chiamata richiesta da Progettazione Windows Form.
    InitializeComponent()

    ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
    Try
      InizializzaBinding()
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
    End Try
  End Sub

  ''' <summary>
  ''' The combo shows NomeMansione but keeps CodiceMansione as SelectedValue, and that code is what
  ''' Load, CmdInserisci and AggiornaControlli compare or assign. With AutoGenerateColumns off, the
  ''' grid shows only its designer columns. It is bound to the same CarrieraRuolo table that Load
  ''' passes to C_Carriera as TabellaCarriera.
  ''' </summary>
  Public Sub InizializzaBinding()
    'carico le combo
    MsgBar("Binding Immissioni in ruolo", 0)
    CmbMansione.DisplayMember = "NomeMansione"
    CmbMansione.ValueMember = "CodiceMansione"
    CmbMansione.DataSource = DsArcPensDip.Tables("TabMansione")
    GrdDipende.AutoGenerateColumns = False
    GrdDipende.DataSource = DsCarriera.CarrieraRuolo
    MsgBar("", 0)
  End Sub

  Private Sub FrmImmissioneRuolo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    MsgBar("Carico Dati", 0)
    ' If the box was checked, this raises CheckedChanged. That sets FlagPreruoloRidotto to True
    ' and recalculates before TabellaCarriera is assigned below.
    CkPreruoloRidotto.Checked = False
    Try
      ' Any exception here, for example when a value cannot be compared, is swallowed, so the
      ' warning is just skipped.
      If FrmAnagrafe.CmbMansione.SelectedValue <> DatiAnagrafe.C_Carriera.CodiceMansione(True) Then
        MsgBox("Attenzione la mansione della carriera è diversa da quella del quadro anagrafe", MsgBoxStyle.Critical, "Attenzione")
      End If
    Catch ex As Exception
    End Try
    MsgBar("", 0)
    DatiAnagrafe.C_Carriera.TabellaCarriera = DsCarriera.CarrieraRuolo
    ' A stored confirmation date that falls before the juridical immission date is replaced by the
    ' default for the immission mansione. For example, a confirmation date of 01/01/2000 with an
    ' immission date of 01/09/2001 is replaced.
    If DatiAnagrafe.C_Carriera.DataConfermainruolo < DatiAnagrafe.DataImmissioneGiuridica Then
      DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita(True) = DatiAnagrafe.C_Carriera.TrovaDataConfermaInRuoloPredefinita(DatiAnagrafe.CodiceMansioneImmissione)
    End If
    'aggiorno la finestra
    MsgBarra("Aggiorna Controlli Testo", 0, Me)

    ' None of the boxes has focus while this fills them, so the TextChanged handlers return at
    ' once and neither write back nor recalculate for each box.
    AggiornaControlli()
    ' aggiorna la carriera, che se presente viene cancellata
    'e viene generata ex novo
    Ricalcola()
  End Sub

  ''' <summary>
  ''' Shared by the date and period boxes and dispatched on sender.name through late binding. The
  ''' first Try stores the two dates, the second the six period counts. When a setter throws, the
  ''' matching value is reset. The status bar is updated before the recalculation runs.
  ''' </summary>
  Private Sub CambioValore(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataCalcoloRicostruzione.TextChanged, MTxtDataConfermaRuolo.TextChanged, TxtMesiPreruolo.TextChanged, TxtGiorniPreruolo.TextChanged, TxtGiorniMIlitare.TextChanged, TxtAnniPreruolo.TextChanged, TxtAnniMilitare.TextChanged, TxtMesiMilitare.TextChanged
    ' Only user typing in the focused box counts; text set by code on unfocused boxes is ignored,
    ' which also prevents re-entry.
    If sender.focused = False Then Exit Sub
    Try
      Select Case sender.name
        Case "MtxtDataCalcoloRicostruzione"
          DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione = MtxtDataCalcoloRicostruzione.Text
        Case "MTxtDataConfermaRuolo"
          DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita(True) = MTxtDataConfermaRuolo.Text
      End Select
    Catch ex As Exception
      Select Case sender.name
        Case "MtxtDataCalcoloRicostruzione"
          DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione = ""
        Case "MtxtDataDataConfermaRuolo"
          DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione = ""
      End Select
    End Try
    Try
      Select Case sender.name
        Case "TxtAnniPreruolo"
          ' Val reads the leading number and CInt rounds it, so "12" gives 12, "2.6" gives 3 and
          ' "" or "abc" gives 0. Text such as "99999999999" overflows CInt, and the Catch below
          ' sets the count to 0.
          DatiAnagrafe.C_Carriera.AnniPreruolo(True) = CInt(Val(sender.text))
        Case "TxtMesiPreruolo"
          DatiAnagrafe.C_Carriera.MesiPreruolo(True) = CInt(Val(sender.text))
        Case "TxtGiorniPreruolo"
          DatiAnagrafe.C_Carriera.GiorniPreruolo(True) = CInt(Val(sender.text))
        Case "TxtAnniMilitare"
          DatiAnagrafe.C_Carriera.AnniMilitare(True) = CInt(Val(sender.text))
        Case "TxtMesiMilitare"
          DatiAnagrafe.C_Carriera.MesiMilitare(True) = CInt(Val(sender.text))
        Case "TxtGiorniMIlitare"
          DatiAnagrafe.C_Carriera.GiorniMilitare(True) = CInt(Val(sender.text))
      End Select
    Catch ex As Exception
      Select Case sender.name
        Case "TxtAnniPreruolo"
          DatiAnagrafe.C_Carriera.AnniPreruolo(True) = 0
        Case "TxtMesiPreruolo"
          DatiAnagrafe.C_Carriera.MesiPreruolo(True) = 0
        Case "TxtGiorniPreruolo"
          DatiAnagrafe.C_Carriera.GiorniPreruolo(True) = 0
        Case "TxtAnniMilitare"
          DatiAnagrafe.C_Carriera.AnniMilitare(True) = 0
        Case "TxtMesiMilitare"
          DatiAnagrafe.C_Carriera.MesiMilitare(True) = 0
        Case "TxtGiorniMIlitare"
          DatiAnagrafe.C_Carriera.GiorniMilitare(True) = 0
      End Select
    End Try
    'visualizz l'esito del calcolo
    If Not DatiAnagrafe.C_Carriera.InquadramentoInizialeEffettuato Then
      ' This reflects the state before this edit's recalculation. AggiornaEtichette, called from
      ' Ricalcola, replaces it with Messaggio when the initial framing succeeds.
      Me.BarraStato.Panels("DatoErrore").Text = DatiAnagrafe.C_Carriera.DatoErrore
    Else
      BarraStato.Panels("DatoErrore").Text = ""
    End If
    Ricalcola()
  End Sub
  ''' <summary>
  ''' Keeps the economic immission date no earlier than the juridical one and copies both onto
  ''' FrmAnagrafe. A later juridical date pushes the economic date up to it. An earlier economic
  ''' date pulls the juridical date back: typing 01/09/1999 against a juridical 01/09/2000 sets both
  ''' to 01/09/1999.
  ''' </summary>
  Private Sub CambioDate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataImmissioneGiuridica.TextChanged, MtxtDataImmissioneEconomica.TextChanged, MTxtDataConfermaRuolo.TextChanged
    Dim strMessage As String = ""
    ' The box this handler fills in by code is not focused, so its own TextChanged event does
    ' nothing.
    If sender.focused = False Then Exit Sub
    If MtxtDataImmissioneGiuridica.Focused Then
      Try
        ' The P property takes the text, and DataImmissioneGiuridica is read back as a Date. The
        ' copying below runs only for dates later than DataErrata.
        DatiAnagrafe.DataImmissioneGiuridicaP = MtxtDataImmissioneGiuridica.Text
        If DatiAnagrafe.DataImmissioneGiuridica > DatiAnagrafe.DataErrata Then
          FrmAnagrafe.MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
          If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
            DatiAnagrafe.DataImmissioneEconomicaP = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
            MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomicaP
            FrmAnagrafe.MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomicaP
          End If
        End If
        FrmAnagrafe.MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
        ' A failed date check is only reported. The handler still goes on to recalculate.
        If Not DatiAnagrafe.ControllaEsattezzaDateImmissione Then
          MsgBox(DatiAnagrafe.DatoErrore, MsgBoxStyle.Critical, "Attenzione")
        End If
      Catch ex As Exception
        MsgBar("Errore nelle date", 0)
        ' On a conversion error the handler leaves without touching the status panel or
        ' recalculating.
        Exit Sub
      End Try
    ElseIf MtxtDataImmissioneEconomica.Focused Then
      Try
        DatiAnagrafe.DataImmissioneEconomicaP = MtxtDataImmissioneEconomica.Text
        If DatiAnagrafe.DataImmissioneEconomica > DatiAnagrafe.DataErrata Then
          If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
            DatiAnagrafe.DataImmissioneGiuridicaP = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
            MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridicaP
          End If
          ' Refreshed here because the juridical date may have just been pulled back.
          FrmAnagrafe.MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
        End If
        FrmAnagrafe.MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
        If Not DatiAnagrafe.ControllaEsattezzaDateImmissione Then MsgBox(DatiAnagrafe.DatoErrore, MsgBoxStyle.Critical, "Attenzione")
      Catch ex As Exception
        MsgBar("Errore nelle date", 0)
        Exit Sub
      End Try
    Else
      ' Any other focused sender, including MTxtDataConfermaRuolo, ends here. That box's edits
      ' take effect through CambioValore.
      Exit Sub
    End If
    ' Errors in this last step go only to the message bar.
    Try
      'visualizz l'esito del calcolo
      If Not DatiAnagrafe.C_Carriera.InquadramentoInizialeEffettuato Then
        BarraStato.Panels("DatoErrore").Text = DatiAnagrafe.C_Carriera.DatoErrore
      Else
        BarraStato.Panels("DatoErrore").Text = ""
      End If
      Ricalcola()
    Catch ex As Exception
      MsgBar("Errore nelle date", 0)
    End Try
  End Sub
  Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
    Ricalcola()
  End Sub

  ''' <summary>
  ''' Saves in two passes: first it deletes the employee's existing ServiziRuolo rows, then it adds
  ''' the computed rows. Each pass goes through its own Update and AcceptChanges, and
  ''' AggiornaCarriera runs only when both passes succeed.
  ''' </summary>
  Private Sub CmdInserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInserisci.Click
    Dim n As Integer
    If DsCarriera.Tables("CarrieraRuolo").Rows.Count = 0 Then
      MsgBox("Impossibile memorizzare dati mancanti", MsgBoxStyle.Critical, "Attenzione")
      Exit Sub
    End If
    If DatiAnagrafe.CodiceDipende = "" Then
      MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
      Exit Sub
    End If

    ' This compares the combo, not FrmAnagrafe, with the career's mansione. The user may choose to
    ' go on anyway.
    If CmbMansione.SelectedValue <> DatiAnagrafe.C_Carriera.CodiceMansione(True) Then
      If MsgBox("Attenzione la mansione della carriera è diversa da quella del quadro anagrafe, continuo?", MsgBoxStyle.OkCancel, "Attenzione") = MsgBoxResult.Cancel Then
        Exit Sub
      End If
    End If

    Dim strCodiceLavoratore As String
    strCodiceLavoratore = DatiAnagrafe.CodiceDipende
    ' Makes sure a master record for the employee exists before rows are stored under that code.
    If Not ControllaMemorizzazioneCodice(strCodiceLavoratore) Then
      SalvaDipende(strCodiceLavoratore, "", 0)
    End If
    ' Single quotes are doubled so that a code such as O'NEIL becomes 'O''NEIL' and stays a valid
    ' filter expression.
    Dim strCountServizi As String = "CodiceLavoratore = '" & strCodiceLavoratore.Replace("'", "''") & "'"
    Dim DrServizio() As DataRow
    DrServizio = DsArcPensDip.Tables("ServiziRuolo").Select(strCountServizi)
    If DrServizio.Length > 0 Then
      Dim strmessage As String = "Dato presente in memoria,"
      strmessage += vbCrLf & " la memorizzazione cancella tutti i dati memorizzati"
      strmessage += vbCrLf & "Proseguo?"
      n = MsgBox(strmessage, MsgBoxStyle.YesNo, "Attenzione")
      If n <> MsgBoxResult.Yes Then
        'conferma
        MsgBox("Inserimento annullato", MsgBoxStyle.Information, "Attenzione")
        Exit Sub
      End If
      'cancello quel lavoratore
      For Each DrCancServizio As DataRow In DsArcPensDip.Tables("ServiziRuolo").Select(strCountServizi)
        Try
          DrCancServizio.Delete()
        Catch ex As Exception
          ShowError()
        End Try
      Next
      'update
      Try
        ' The connection is closed in Finally even when Update fails; the save then stops and
        ' the deletions stay pending.
        CnPensDip.Open()
        DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
      Catch ex As System.Data.DuplicateNameException
        MostraErrore(ex)
        Exit Sub
      Catch ex As Exception
        MostraErrore(ex)
        Exit Sub
      Finally
        CnPensDip.Close()
      End Try
      ' Runs only after a successful Update, marking the deletions as done.
      DsArcPensDip.Tables("ServiziRuolo").AcceptChanges()
    End If
    'carico i dati della carriera
    For Each DrCarriera As DataRow In DsCarriera.Tables("CarrieraRuolo").Select("CodiceMotivazione > 105  or CodiceMotivazione < 105 ")
      Try
        ' Career columns are mapped onto ServiziRuolo columns. A constraint violation from
        ' Rows.Add is reported for that row, any other exception drops the row without notice, and
        ' the loop continues.
        Dim DrMemori As DataRow = DsArcPensDip.Tables("ServiziRuolo").NewRow
        DrMemori("CodiceLavoratore") = DrCarriera("CodiceDipende")
        DrMemori("DataInizio") = DrCarriera("DataCorrente")
        DrMemori("CodiceMansione") = DrCarriera("MansioneSTipendio")
        DrMemori("Codicemotivazione") = DrCarriera("CodiceMotivazione")
        DrMemori("OrarioSvolto") = DrCarriera("OreFatte")
        DrMemori("AnnoClasseStipendio") = DrCarriera("AnnoClassestip")
        DrMemori("posizionestipendio") = DrCarriera("ScattoStip")
        DrMemori("importoadpersonam") = DrCarriera("AdPersonam")
        DrMemori("importoadpersonam") = DrCarriera("AdPersonam")
        DrMemori("NomeClasseStipendio") = DrCarriera("NomeClasseStip")
        DrMemori("AnnoClasseStipendio") = DrCarriera("AnnoClasseStip")
        DrMemori("importoaggiuntivopensione") = 0
        DsArcPensDip.Tables("ServiziRuolo").Rows.Add(DrMemori)
      Catch ex As InvalidConstraintException
        MostraErrore(ex, "Inserimento dati, Duplicazione Riga")
      Catch ex As Exception
      End Try

    Next
    '----------------------------------
    'inserisce altri dati inattivita 1996 derivanti da altri piani
    '----------------------------------
    Try
      ' Find compares the whole DataCorrente value, so only a row dated exactly 01/01/1996 at
      ' midnight is a match.
      Dim SortView As System.Data.DataView = New DataView(DsCarriera.Tables("CarrieraRuolo"))
      SortView.Sort = " dataCorrente  ASC"
      Dim riga As Integer = SortView.Find(New Date(1995, 12, 31).AddDays(1))
      If riga < 0 Then
        Dim rigauscita As Integer
        Dim rigaMezza As Integer
        Dim rigadopo As Integer
        ' The three indexes refer to the view sorted by CodiceMotivazione. A 104 row therefore
        ' always sits after a 101 row, so the test below amounts to: 101 present, 104 present, 110
        ' absent.
        SortView.Sort = " CodiceMotivazione  ASC"
        rigauscita = SortView.Find(101)
        rigaMezza = SortView.Find(104)
        rigadopo = SortView.Find(110)
        If rigauscita >= 0 And rigaMezza > rigauscita And rigadopo < 0 Then
          Dim DataConfermaMezza As Date
          Dim DataFineMezza As Date
          DataFineMezza = SortView(rigauscita)("Datacorrente")
          DataConfermaMezza = SortView(rigaMezza)("DataCorrente")
          ' Both comparisons are strict, so a date of exactly 31/12/1995 does not qualify.
          ' Example: 101 on 30/06/1995, 104 on 01/09/1997 and no row on 01/01/1996 give a new 110
          ' row starting 01/01/1996, which takes its class, step, mansione and hours from the 101
          ' row.
          If DataFineMezza < New Date(1995, 12, 31) And DataConfermaMezza > New Date(1995, 12, 31) Then
            Dim RigaNew As DataRow = DsArcPensDip.ServiziRuolo.NewRow
            RigaNew("CodiceLavoratore") = SortView(rigauscita)("CodiceDipende")
            RigaNew("CodiceMotivazione") = 110
            RigaNew("DataInizio") = (New Date(1995, 12, 31)).AddDays(1)
            RigaNew("NomeClasseStipendio") = SortView(rigauscita)("NomeClasseStip")
            RigaNew("AnnoClasseStipendio") = SortView(rigauscita)("AnnoClasseStip")
            RigaNew("PosizioneStipendio") = SortView(rigauscita)("ScattoStip")
            RigaNew("NomeMansione") = SortView(rigauscita)("Mansione")
            RigaNew("CodiceMansione") = SortView(rigauscita)("MansioneStipendio")
            RigaNew("OrarioSvolto") = SortView(rigauscita)("OreFatte")
            RigaNew("OreAggiuntive") = 0
            RigaNew("ImportoAdPersonam") = 0
            DsArcPensDip.ServiziRuolo.Rows.Add(RigaNew)

          End If
        End If
      End If
    Catch ex As Exception
      ' A failure here is only reported, and the rows already added are still saved below.
      MostraErrore(ex, "Carriera:Aggiunge riga inizio 1996")
    End Try
    Try
      CnPensDip.Open()
      ' Sends the added rows. On failure the sub exits before AcceptChanges and AggiornaCarriera,
      ' so the additions stay pending.
      DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
    Catch ex As System.Data.DuplicateNameException
      MostraErrore(ex)
      Exit Sub
    Catch ex As Exception
      MostraErrore(ex)
      Exit Sub
    Finally
      CnPensDip.Close()
    End Try

    DsArcPensDip.Tables("ServiziRuolo").AcceptChanges()

    AggiornaCarriera()
  End Sub

  Private Sub CmdStampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
    Dim ddocStampa As New ClsStampaRicostruzione()
    ddocStampa.Carriera = DatiAnagrafe
    ddocStampa.TabellaDati = DsCarriera.CarrieraRuolo
    ddocStampa.Nometabella = "StampaRicostruzioneCarriera"
  End Sub

  ' Dichiaro un oggetto StampaGridView che mi permette 
  ' di disegnare la Pagina Stampata
  Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
    ' Static, so the next start row and the page number survive from one PrintPage call to the
    ' next within a print job. They are reset on the last page so the next job starts from the
    ' beginning.
    Static intRigaStart As Integer
    Static intPagina As Integer
    Dim stampa As New StampaDataGridView(GrdDipende)
    Dim intRiga As Integer
    ' Despite its name, this holds the grid's row count, which is the bound used below.
    Dim intTotPagine As Integer = GrdDipende.Rows.Count
    Dim fntStampa As Font
    ' crea il font per il controllo gridview
    fntStampa = GrdDipende.DefaultCellStyle.Font
    ' Dimostra un esempio di come un documento di Stampa 
    ' possa anche definire le caratteristiche del foglio.
    ' Dimostra un esempio di quello che può essere coinvolto 
    ' nell'impostazione della grafica di stampa nella proprietà
    ' GraphicsPageSettings nell'event handler  PrintPage.
    ' o in qualsiasi metodo chiamato dall' event handler.
    intRiga = 0
    e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
    ' imposta le righe da stampare
    intPagina = intPagina + 1
    intRiga = intRigaStart
    ' StampaDataGridView draws from RigaIniziale, and its RigaFinale after Draw becomes the start
    ' row for the next page.
    stampa.RigaIniziale = intRiga

    ' ritorna il Font da associare alle righe di stampa
    ' e ridisegna l'intestazione 
    stampa.Draw(e)
    'ritorna la riga da dove deve ripartire l'inizio stampa per l'evento PrintPage
    intRigaStart = stampa.RigaFinale
    'determina il numero di righe stampate
    'se sono meno delle righe disponibili per datagridview
    'Ho finito di stampare quindi esco
    'altriemnti ricalcolo per una pagina successiva
    ' stampa il numero di pagina ad una determinata posizione.
    e.Graphics.DrawString("Pagina n." & intPagina, fntStampa,
        Brushes.Black, 100, 20)
    ' With 50 grid rows, a RigaFinale of 30 asks for another page. A value of 49 or more ends the
    ' job and resets both counters.
    If intRigaStart < (intTotPagine - 1) Then
      ' se ho ancora dati da stampare genero una altra pagina
      e.HasMorePages = True
    Else
      ' se ho finito non genero altre pagine aggiuntive
      ' ed azzero le variabili
      e.HasMorePages = False
      ' rimette le righe da stampare al valore iniziale
      intRigaStart = 0
      intPagina = 0
    End If
  End Sub

  ''' <summary>
  ''' On Error Resume Next makes a failing line, such as a mansione code missing from the combo,
  ''' skip to the next one. The date boxes are cleared first, so a date not later than DataErrata
  ''' shows as empty.
  ''' </summary>
  Friend Sub AggiornaControlli()
    On Error Resume Next
    MtxtDataImmissioneGiuridica.Text = ""
    MtxtDataImmissioneEconomica.Text = ""
    MTxtDataConfermaRuolo.Text = ""
    MtxtDataCalcoloRicostruzione.Text = ""
    'le carica solo se non sono datate 1900
    If DatiAnagrafe.C_Carriera.DataImmissioneGiuridica(True) > DatiAnagrafe.C_Carriera.DataErrata Then MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.C_Carriera.DataImmissioneGiuridica(True)
    If DatiAnagrafe.C_Carriera.DataImmissioneEconomica(True) > DatiAnagrafe.C_Carriera.DataErrata Then MtxtDataImmissioneEconomica.Text = DatiAnagrafe.C_Carriera.DataImmissioneEconomica(True)
    If DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione > DatiAnagrafe.DataErrata Then MtxtDataCalcoloRicostruzione.Text = DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione
    If DatiAnagrafe.C_Carriera.DataConfermainruolo > DatiAnagrafe.DataErrata Then MTxtDataConfermaRuolo.Text = DatiAnagrafe.C_Carriera.DataConfermainruolo
    TxtAnniPreruolo.Text = DatiAnagrafe.C_Carriera.AnniPreruolo(True)
    TxtMesiPreruolo.Text = DatiAnagrafe.C_Carriera.MesiPreruolo(True)
    TxtGiorniPreruolo.Text = DatiAnagrafe.C_Carriera.GiorniPreruolo(True)
    TxtAnniMilitare.Text = DatiAnagrafe.C_Carriera.AnniMilitare(True)
    TxtMesiMilitare.Text = DatiAnagrafe.C_Carriera.MesiMilitare(True)
    TxtGiorniMIlitare.Text = DatiAnagrafe.C_Carriera.GiorniMilitare(True)
    'tipo mansione
    CmbMansione.SelectedValue = CShort(DatiAnagrafe.C_Carriera.CodiceMansione(True))
  End Sub

  ''' <summary>
  ''' When the initial framing is done, a True FlagPreruoloRidotto shows separate juridical and
  ''' economic pre-role values. Otherwise the economic values are zero and the juridical ones repeat
  ''' the entered pre-role period. When framing is not done, all the result labels are blanked.
  ''' </summary>
  Private Sub AggiornaEtichette()
    ' carica le etichette dal momento che l'inquadramento inizioale è effettuato
    If DatiAnagrafe.C_Carriera.InquadramentoInizialeEffettuato Then
      EtiDataConfermaRuolo.Text = DatiAnagrafe.C_Carriera.DataConfermainruolo
      If DatiAnagrafe.C_Carriera.FlagPreruoloRidotto(True) Then
        EtiAnniPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.AnniPreRuoloGiur
        EtiMesiPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.MesiPreRuoloGiur
        EtiGiorniPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.GiorniPreRuoloGiur.ToString
        EtiAnniPreRuoloEcon.Text = DatiAnagrafe.C_Carriera.AnniPreRuoloEcon.ToString
        EtiMesiPreRuoloEcon.Text = DatiAnagrafe.C_Carriera.MesiPreRuoloEcon.ToString
        EtiGiorniPreRuoloEcon.Text = DatiAnagrafe.C_Carriera.GiorniPreRuoloEcon.ToString
      Else
        EtiAnniPreRuoloEcon.Text = 0
        EtiMesiPreRuoloEcon.Text = 0
        EtiGiorniPreRuoloEcon.Text = 0
        EtiAnniPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.AnniPreruolo(True).ToString
        EtiMesiPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.MesiPreruolo(True).ToString
        EtiGiorniPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.GiorniPreruolo(True).ToString
      End If
      EtiAnniRuolo.Text = DatiAnagrafe.C_Carriera.AnniRuolo.ToString
      EtiMesiRuolo.Text = DatiAnagrafe.C_Carriera.MesiRuolo.ToString
      EtiGiorniRuolo.Text = DatiAnagrafe.C_Carriera.GiorniRuolo.ToString
      EtiAnniTotaleConfermaRuolo.Text = DatiAnagrafe.C_Carriera.AnniTotaleConfermaRuolo.ToString
      EtiMesiTotaleConfermaRuolo.Text = DatiAnagrafe.C_Carriera.MesiTotaleConfermaRuolo.ToString
      EtiGiorniTotaleConfermaRuolo.Text = DatiAnagrafe.C_Carriera.GiorniTotaleConfermaRuolo.ToString
      EtiClasseAssegnataConfermaRuolo.Text = DatiAnagrafe.C_Carriera.NomeClasseAssegnataRicostruzione
      EtiAnniAssegnatiConfermaRuolo.Text = DatiAnagrafe.C_Carriera.ClasseAssegnataRicostruzione.ToString
      ' Replaces any DatoErrore text that the change handlers put in the panel.
      BarraStato.Panels("DatoErrore").Text = DatiAnagrafe.C_Carriera.Messaggio

    Else
      EtiAnniPreRuoloGiur.Text = ""
      EtiMesiPreRuoloGiur.Text = ""
      EtiGiorniPreRuoloGiur.Text = ""
      EtiAnniPreRuoloEcon.Text = ""
      EtiMesiPreRuoloEcon.Text = ""
      EtiGiorniPreRuoloEcon.Text = ""
      EtiAnniRuolo.Text = ""
      EtiMesiRuolo.Text = ""
      EtiGiorniRuolo.Text = ""
      EtiAnniTotaleConfermaRuolo.Text = ""
      EtiMesiTotaleConfermaRuolo.Text = ""
      EtiGiorniTotaleConfermaRuolo.Text = ""
      EtiClasseAssegnataConfermaRuolo.Text = ""
      EtiAnniAssegnatiConfermaRuolo.Text = ""
    End If
  End Sub

  Private Sub CmdStampaTabella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaTabella.Click
    Dim pageNum As Integer = 0
    Dim printPrvDlgProperties As New ClsPrintPreviewDialogSelectPrinter()

    With StampaTabella
      ' The page settings are cloned so the landscape and margin changes below do not alter
      ' DocumentoCampione.
      .PrinterSettings = DocumentoCampione.PrinterSettings
      .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()
      ' Margins are in hundredths of an inch: 15 at the sides and 40 at top and bottom, on a
      ' landscape page. They are set on a copy, so the sample page stays as it is.
      .DefaultPageSettings.Landscape = True
      .DefaultPageSettings.Margins.Left = 15
      .DefaultPageSettings.Margins.Right = 15
      .DefaultPageSettings.Margins.Top = 40
      .DefaultPageSettings.Margins.Bottom = 40
    End With
    printPrvDlgProperties.Document = StampaTabella
    ' The preview dialog renders StampaTabella, which raises PrintPage once for each page.
    printPrvDlgProperties.ShowDialog()
  End Sub

  ''' <summary>
  ''' The single recalculation path, used by Load, the change handlers, the Calcola button and the
  ''' checkbox. If CalcolaCarriera throws, the labels are not refreshed and the error is shown in a
  ''' message box.
  ''' </summary>
  Private Sub Ricalcola()
    'ricalcola se è cambiata la mansione
    Try

      MsgBarra("Calcola Carriera", 0, Me)
      DatiAnagrafe.C_Carriera.CalcolaCarriera()
      'carica le etichette
      MsgBarra("Aggiorno le etichette", 0, Me)
      AggiornaEtichette()
      MsgBarra("Pronto", 0, Me)
    Catch ex As Exception
      MsgBox(ex.Message, vbCritical, "Aggiorna Etchette")
    End Try
  End Sub

  Private Sub CkPreruoloRidotto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkPreruoloRidotto.CheckedChanged

    ' The flag is the inverse of the box: checked sets FlagPreruoloRidotto to False, unchecked
    ' sets it to True. The recalculation runs immediately.
    DatiAnagrafe.C_Carriera.FlagPreruoloRidotto(True) = Not CkPreruoloRidotto.Checked
    Ricalcola()
  End Sub
End Class
