' Lets the user pick a job type, a salary position and a date, finds the earlier or later
' salary-step date through VbCarriera and VbInquadramenti, and can save that result as a new
' ServiziRuolo row through the shared data adapter. The constructor binds the job combo to
' TabMansione and the position combo to a DataView over PosizioniRetributive. On load, that view
' is filtered by the job's salary level and the date. CmdCalcola fills three result labels, and
' CmdInserisci reads only those labels, so a calculation must come before an insert. A successful
' insert moves the inputs to the found date and position, so steps can be chained one after
' another.
Imports System
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic

Public Class FrmCalcolaDateGradoni
    Dim DvMansione As DataView
    ''' <summary>
    ''' View over PosizioniRetributive that feeds CmbPosizioneStipendio; changing its RowFilter
    ''' changes the positions the combo offers.
    ''' </summary>
    Dim DvPosizioniRetributive As New DataView

    ''' <summary>
    ''' InizializzaBinding runs here, before Load, so the combos already have data sources when Load
    ''' reads SelectedValue.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata InitializeComponent().
        InizializzaBinding()

    End Sub

    Private Sub FrmCalcolaDateGradoni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup uses Rows.Find, so TabMansione must have a primary key on the job code; when
        ' no row matches, the position list is left unfiltered.
        Dim lcmansione As Integer = CmbTipoMansione.SelectedValue
        Dim Keys(0) As Object
        Dim ElOreMansione As DataRow


        Keys(0) = lcmansione
        ElOreMansione = VbAvvioPensione.DsArcPensDip.Tables("Tabmansione").Rows.Find(Keys(0))

        If Not (ElOreMansione Is Nothing) Then
            AggiornaTabellaPosizioni()
        End If

        CmbPosizioneStipendio.Text = EtiPosizioneStipendio.Text
        ' Clearing the result labels means CmdInserisci refuses to save until CmdCalcola has
        ' produced a result.
        EtiDataTrovata.Text = ""
        EtiPosizioneTrovata.Text = ""
        EtiFasciaStipendio.Text = ""
    End Sub
    Private Sub InizializzaBinding()

        DvPosizioniRetributive.Table = VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive")


        CmbTipoMansione.DataSource = VbAvvioPensione.DsArcPensDip.Tables("TabMansione")
        CmbTipoMansione.DisplayMember = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Columns("NomeMansione").ToString
        CmbTipoMansione.ValueMember = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Columns("CodiceMansione").ToString

        ' The position combo shows and returns the same Posizione column, so its text is the
        ' number that CmdCalcola parses.
        CmbPosizioneStipendio.DataSource = DvPosizioniRetributive
        CmbPosizioneStipendio.ValueMember = "Posizione"
        CmbPosizioneStipendio.DisplayMember = "Posizione"

    End Sub

    Private Sub FrmCalcolaDateGradoni_Activated(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        ' Calcola la settima OPPURE la classe stipendio partendo, in entrambi i casi,
        ' dalla data ORE effettivamente lavorate in questa posizione (o meglio entro e
        ' fino a questa data).
        ' Come valore di TOLL. serve una data dummy.
        Dim ldData As Date
        Dim ldDataTrovata As Date
        Dim lcmansione As Integer
        Dim lcPosizione As Integer
        Dim lcPosFascia As Integer
        Dim lcPosizioneTrovata As Integer
        Dim lcClasseStip As String
        Dim lcTipoRicerca As Integer

        If IsDate(MDataCorrente.Text) Then
            ldData = MDataCorrente.Text
        Else
            MsgBox("La data indicata sembra errata ",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        lcmansione = CmbTipoMansione.SelectedValue

        ' Job codes 13 and 14 have no career calculation, so they are refused before any lookup.
        If lcmansione = 13 Or lcmansione = 14 Then
            MsgBox("Per questa mansione non è previsto il calcolo della carriera",
                   MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If

        ' The combo text must be a whole number, otherwise the calculation is refused.
        If Not Integer.TryParse(CmbPosizioneStipendio.Text, lcPosizione) Then
            MsgBox("La classe stipendio indicata sembra errata ",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' Search direction code: 2 looks for the previous step and 1 for the next one.
        If OpzPrecedente.Checked Then
            lcTipoRicerca = 2
        ElseIf OpzSuccessiva.Checked Then
            lcTipoRicerca = 1
        End If

        ' 12/31/1995 plus one day is 1/1/1996, and no calculation is allowed from exactly that
        ' date. A mask text that is not a valid date has already been refused above.
        If ldData = DataFine95.AddDays(1) Then

            MsgBox("Per questa  data" & Chr(13) & ldData.ToShortDateString() &
                   Chr(13) & "impossibile effettuare calcoli",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' The last three arguments are read afterwards as the results: the step position, the date
        ' found and the position found.
        VbCarriera.TrovaFasciaStipendio(lcTipoRicerca, lcmansione, lcPosizione,
                                        ldData, lcPosFascia, ldDataTrovata, lcPosizioneTrovata)

        ' The step name depends on the found date, not the typed date, so the label matches the
        ' period of the result.
        lcClasseStip = VbInquadramenti.NomeFascia(ldDataTrovata, lcmansione,
                                                  lcPosFascia)
        EtiDataTrovata.Text = ldDataTrovata.ToShortDateString
        EtiPosizioneTrovata.Text = lcPosFascia.ToString.Trim
        EtiFasciaStipendio.Text = lcClasseStip

    End Sub

    Private Sub CmdInserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInserisci.Click
        Dim lcmansione As Integer = 0
        Dim lcAnno As Integer = 0
        Dim lcCodDipen As String
        Dim lcTipoMotivazione As Integer
        Dim ldDataInizio As Date
        Dim lcPosizione As Integer
        Dim lcNomeGradone As String
        Dim lcServOreSvolto As Integer = 0
        Dim NrMesi As Integer = 0
        Dim GliOreMansione As Integer = 0
        Dim keysValue(0) As Object

        lcCodDipen = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        ' The save uses the labels filled by CmdCalcola, not the input fields, so editing the
        ' inputs after a calculation does not change what is saved.
        If IsDate(EtiDataTrovata.Text) Then
            ldDataInizio = EtiDataTrovata.Text
        Else
            MsgBox("La data da salvare sembra errata ",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        If Not EtiPosizioneTrovata.Text = "" Then
            ' Val reads the leading digits, so a label of "12" gives 12.
            lcPosizione = Val(EtiPosizioneTrovata.Text)
        Else
            MsgBox("La classe stipendio sembra errata ",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        lcNomeGradone = EtiFasciaStipendio.Text

        If Not CmbTipoMansione.SelectedValue.ToString = "" Then
            lcmansione = CmbTipoMansione.SelectedValue
        Else
            MsgBox("Impossibile non è stato indicato il tipo di mansione",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        keysValue(0) = lcmansione
        Dim elmOrediMansione As DataRow = VbAvvioPensione.DsArcPensDip.Tables("Tabmansione").Rows.Find(keysValue(0))
        If Not (elmOrediMansione Is Nothing) Then
            ' The hours worked for the new row come from the oreMansione column of the selected
            ' job.
            GliOreMansione = elmOrediMansione.Item("oreMansione")
        Else
            MsgBox("Impossibile trovare ore mansione, impossibile aggiornare ",
               MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        ' Motivation code 137 is the default; a start date exactly one day after DataFine95 uses
        ' 110 instead.
        lcTipoMotivazione = 137
        If ldDataInizio = DataFine95.AddDays(1) Then
            lcTipoMotivazione = 110
        End If
        Dim nRiga As DataRow = Nothing
        Try
            nRiga = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow()
            nRiga.Item("CodiceLavoratore") = lcCodDipen
            nRiga.Item("codicemansione") = lcmansione
            nRiga.Item("DataInizio") = ldDataInizio
            nRiga.Item("CodiceMotivazione") = lcTipoMotivazione
            nRiga.Item("Orariosvolto") = GliOreMansione
            ' The step position found is stored in AnnoClasseStipendio, and PosizioneStipendio is
            ' fixed at 0.
            nRiga.Item("AnnoClasseStipendio") = lcPosizione
            nRiga.Item("NomeClasseStipendio") = lcNomeGradone
            nRiga.Item("PosizioneStipendio") = 0
            nRiga.Item("ImportoAdPersonam") = 0
            VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(nRiga)
            ' The connection is opened here and closed in Finally, so it is released whether
            ' Update succeeds or throws.
            VbAvvioPensione.CnPensDip.Open()
            VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
            FrmServiziRuolo.DvServiziRuolo.Table.AcceptChanges()
            ' After a successful save the found date and position become the new inputs, so the
            ' next calculation starts from the step just recorded.
            MDataCorrente.Text = EtiDataTrovata.Text
            CmbPosizioneStipendio.Text = lcPosizione
            EtiDataTrovata.Text = ""
            EtiPosizioneTrovata.Text = ""
            EtiFasciaStipendio.Text = ""

        Catch dug As DuplicateNameException
            VBGenerali.MostraErrore(dug, "", "")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
        Finally
            ' A successful Update commits the row and it is no longer Added. A row still Added
            ' means the save failed, so it is removed to keep the in-memory table matching the
            ' database.
            If nRiga IsNot Nothing AndAlso nRiga.RowState = DataRowState.Added Then
                VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Remove(nRiga)
            End If
            VbAvvioPensione.CnPensDip.Close()
        End Try
    End Sub

    Private Function AggiornaTabellaPosizioni() As Boolean

        Dim lcCodMan As Integer
        Dim ldData As Date
        Dim Anno As Integer

        Dim FiltroRowSelect As String
        Dim PosGradone As Integer


        'Ricarica DvPosizioni in modo da avere lo stesso ordinamento della
        'tabella Livelli Stipendiali
        Try
            ' Reads the selected job code; any error is shown and the code stays 0.
            If CmbTipoMansione.ValueMember.ToString > "" Then
                lcCodMan = CmbTipoMansione.SelectedValue
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Tabella livelli", "")
        End Try

        If IsDate(MDataCorrente.Text) Then
            ' An unreadable date leaves the position filter unchanged and returns False.
            ldData = DateValue(MDataCorrente.Text)
            Anno = ldData.Year
        Else
            Return False
        End If

        ' Level -1 means no salary level for this job, so no filter is applied. Level 31 is mapped
        ' to 30 before filtering.
        PosGradone = VBLeggeImporti.LivelloStipendio(lcCodMan)

        Select Case PosGradone
            Case -1
                lcCodMan = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione
                Return False
            Case 31
                PosGradone = 30
        End Select

        ' Dates up to DataFine95 use the 1988 rows for the job's level. For example, level 31
        ' gives "Anno = 1988 and Livello = 30". Later dates use every 1995 row, whatever the
        ' level.
        If ldData <= DataFine95 Then
            FiltroRowSelect = "Anno = " _
                & "1988 and " _
                & "Livello = " & PosGradone & ""
        Else
            FiltroRowSelect = "Anno = 1995"
        End If

        ' The filter is reset before it is set again, so the view is rebuilt with the new
        ' criteria.
        DvPosizioniRetributive.RowFilter = Nothing
        DvPosizioniRetributive.RowFilter = FiltroRowSelect
        ' Selecting value 0 resets the combo's selection after the list has changed.
        CmbPosizioneStipendio.SelectedValue = 0

        Return True
    End Function
    Private Sub Tasto_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MDataCorrente.KeyDown, CmbPosizioneStipendio.KeyDown, CmbTipoMansione.KeyDown

        Dim nomectr As String
        Dim key_value As Integer

        ' sender is read late-bound, so this handler depends on the control's Name matching the
        ' strings below.
        nomectr = sender.name
        key_value = e.KeyValue

        ' Enter moves forward, and from the position combo it goes straight to the date field.
        ' Ctrl+Enter moves backward, except from the date field, where it does nothing. Both
        ' suppress the key press itself.
        If key_value = Keys.Enter Then
            If Not e.Control = True Then
                e.SuppressKeyPress = True
                If nomectr = "CmbPosizioneStipendio" Then
                    MDataCorrente.Focus()
                Else
                    'aggiunto nel caso mdata corrente sia invisibile (ho fatto modifiche)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Else
                e.SuppressKeyPress = True
                If nomectr = "MDataCorrente" Then
                    Exit Sub
                End If
                Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
            End If
        End If
    End Sub
    Private Sub Controllo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MDataCorrente.Enter, CmbPosizioneStipendio.Enter, CmbTipoMansione.Enter

        ' The focused field turns green and Controllo_Lascia turns it blue on leave; MdiFrmBase
        ' shows a hint for the field.
        sender.backcolor = Color.Green
        Dim nomectr As String = sender.name

        ' The text is cleared first, so a control not listed below leaves it empty.
        MdiFrmBase.Text = ""
        Select Case nomectr
            Case "MDataCorrente" : MdiFrmBase.Text = "Indicare la data corrente"
            Case "CmbPosizioneStipendio" : MdiFrmBase.Text = "Indicare la classe di stipendio (gradoni)"
            Case "CmbTipoMansione" : MdiFrmBase.Text = "Scegliere la qualifica posseduta alla data indicata"
        End Select
    End Sub

    Private Sub Controllo_Lascia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MDataCorrente.Leave, CmbPosizioneStipendio.Leave, CmbTipoMansione.Leave
        sender.backcolor = Color.Blue
    End Sub

End Class
