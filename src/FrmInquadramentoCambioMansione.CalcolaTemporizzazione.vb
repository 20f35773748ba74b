' Computes where an employee lands in the salary table of a new mansione after moving from an old
' one, and shows the result on the form. Form_Load fills the inputs with starting values, binds
' both mansione lists to TabMansione and shows the initial service as years and months. Each edit
' in a focused input re-totals the service and reruns CmdCalcola_Click. That method reads the
' controls into a TipoDatiTemporizzazione, passes it by reference to CalcolaTemporizzazione and
' copies the filled fields into labels, some of which appear two or three times.
' CalcolaTemporizzazione carries the salary gained in the old mansione over onto the new
' mansione's starting salary, and TrovaClassePosizioneStipendiale places that amount between two
' classes of the new salary table; a print button previews a one-page report.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

Partial Public Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()


    End Sub

    Private Sub Form_Load() Handles Me.Load

        ' Starting values for the screen; the previous mansione code comes from
        ' VbAvvioPensione.DatiAnagrafe, the rest are fixed.
        Dim TemporizzazioneAttuale As TipoDatiTemporizzazione
        With TemporizzazioneAttuale
            .CodiceMansionePrecedente = VbAvvioPensione.DatiAnagrafe(True)
            .CodiceMansioneSuccessiva = 8
            ' Under Option Strict Off this string is converted to Date with the current culture's
            ' date rules.
            .DataCalcolo = "01/09/2007"
            .AnniGiuridici = 29
            .MesiGiuridici = 8
            .GiorniGiuridici = 0
            .AnniEconomici = 0
            .MesiEconomici = 0
            .Giornieconomici = 0
            ' Binding must come before the SelectedValue assignments below, because SelectedValue
            ' only finds an item once ValueMember and DataSource are set.
            InizializzaBinding()


            ' SelectedValue picks the item whose CodiceMansione equals the given object, so the
            ' code is converted to Short before the lookup.
            Me.CmbMansionePrecedente.SelectedValue = CShort(.CodiceMansionePrecedente)
            CmbMansioneSuccessiva.SelectedValue = CShort(.CodiceMansioneSuccessiva)

            TDataCalcolo.Text = .DataCalcolo.ToShortDateString

            TxtAnniGiuridici.Text = .AnniGiuridici
            TxtMesiGiuridici.Text = .MesiGiuridici
            TxtGiorniGiuridici.Text = .GiorniGiuridici
            TxtAnniEconomici.Text = .AnniEconomici
            TxtMesiEconomici.Text = .MesiEconomici
            TxtGiorniEconomici.Text = .Giornieconomici

            ' Total months split into years and months, e.g. 356 months show as 29 and 8.
            EtiAnniVecchiaMansione.Text = .MesiTotaliIniziali \ 12
            EtiMesiVecchiaMansione.Text = .MesiTotaliIniziali Mod 12
            EtiGiorniVecchiaMansione.Text = ""

            .DatoMansionePrecedente = Me.CmbMansionePrecedente.Text
            .DatoMansioneSuccessiva = Me.CmbMansioneSuccessiva.Text

        End With

    End Sub

    Private Sub InizializzaBinding()
        ' Each combo gets its own DataView over the same table, so they keep separate binding
        ' positions; with one shared source, choosing in one combo would move the other.
        Dim VistaMansioni As New DataView(DsArcPensDip.Tables("TabMansione"))
        Dim VistaMansioni01 As New DataView(DsArcPensDip.Tables("TabMansione"))
        With CmbMansionePrecedente
            .DisplayMember = "NomeMansione"
            .ValueMember = "CodiceMansione"
            .DataSource = VistaMansioni
        End With

        With CmbMansioneSuccessiva
            .DisplayMember = "NomeMansione"
            .ValueMember = "CodiceMansione"
            .DataSource = VistaMansioni01
        End With
    End Sub

    Private Sub Tasto_KeyDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAnniEconomici.KeyDown, CmbMansioneSuccessiva.KeyDown, CmbMansionePrecedente.KeyDown
        ' The handler is declared with EventArgs, so the argument is cast back to KeyEventArgs to
        ' read the key.
        Dim Tasto As Keys = CType(e, KeyEventArgs).KeyCode

        Select Case Tasto
            Case Keys.Return
                ' Enter acts like Tab: it moves to the next tab-stop control, wrapping around
                ' after the last one.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End Select

    End Sub

    Private Sub Tgiorni_KeyDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGiorniEconomici.KeyDown
        Dim Tasto As Keys = CType(e, KeyEventArgs).KeyCode

        Select Case Tasto
            Case Keys.Return
                ' Enter on the last economic field jumps back to the calculation date instead of
                ' following the tab order.
                Me.TDataCalcolo.Focus()
        End Select
    End Sub

    Private Sub Dati_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtMesiEconomici.TextChanged, TxtAnniEconomici.TextChanged, TxtMesiGiuridici.TextChanged, TxtAnniGiuridici.TextChanged, CmbMansioneSuccessiva.SelectedIndexChanged, TDataCalcolo.TextChanged, TxtGiorniEconomici.TextChanged, TxtGiorniGiuridici.TextChanged, CmbMansionePrecedente.SelectedIndexChanged
        ' Only a change made in the focused control recalculates: no control has the focus while
        ' the form loads, so values set before the form is shown trigger no recalculation.
        If sender.focused = False Then
            Exit Sub
        End If

        ' The service labels are refreshed first, then the whole calculation is rerun, so every
        ' input edit updates all results at once.
        AggiornaDatiInizialiTotali()
        CmdCalcola_Click()

    End Sub


    ''' <summary>
    ''' Adds legal (giuridici) and economic years, months and days on a 360-day year with 30-day
    ''' months, then rounds to whole months and shows them as years and months.
    ''' </summary>
    Private Sub AggiornaDatiInizialiTotali()
        'totalizzazione firmalibera

        On Error Resume Next
        Dim AnniEconomici, MesiEconomici As Integer
        Dim GiorniEconomici As Integer
        Dim AnniGiuridici, AnniLavDipendente As Integer
        Dim MesiGiuridici, MesiLavDipendente As Integer
        Dim GiorniGiuridici, GiorniLavDipendente As Integer
        Dim GiorniTotali As Integer
        Dim MesiTotali As Integer


        AnniGiuridici = TxtAnniGiuridici.Text
        MesiGiuridici = TxtMesiGiuridici.Text
        GiorniGiuridici = TxtGiorniGiuridici.Text

        AnniEconomici = TxtAnniEconomici.Text
        MesiEconomici = TxtMesiEconomici.Text
        GiorniEconomici = TxtGiorniEconomici.Text

        AnniLavDipendente = AnniEconomici + AnniGiuridici

        'sommare quindi mesi, giorni e quelli del lavoro dip.
        'questi riguardano anche gli inf18, cioè tutti
        MesiLavDipendente = MesiEconomici + MesiGiuridici

        'su 360, visto che comunque ragioniamo a mesi
        GiorniLavDipendente = GiorniEconomici + GiorniGiuridici

        'Si calcola cosa maturano, quanto serve al calcolo stipendio
        GiorniTotali = AnniLavDipendente * 360 + MesiLavDipendente * 30 + GiorniGiuridici + GiorniEconomici

        MesiTotali = GiorniTotali \ 30
        ' A remainder above 15 days counts as a full month: 10680 days are 356 months, and 10696
        ' days would also become 356 + 1 = 357.
        If GiorniTotali Mod 30 > 15 Then
            MesiTotali = MesiTotali + 1
        End If

        Me.EtiAnniVecchiaMansione.Text = MesiTotali \ 12
        Me.EtiMesiVecchiaMansione.Text = MesiTotali Mod 12

    End Sub

    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click
        ' With On Error Resume Next, a step that fails is skipped and the rest still runs, so some
        ' labels can keep earlier text.
        On Error Resume Next
        Dim DatiTemporizzazione As TipoDatiTemporizzazione

        With DatiTemporizzazione
            ' Text converted to Date under Option Strict Off; if the text is not a date, the field
            ' keeps its default value.
            .DataCalcolo = TDataCalcolo.Text

            .CodiceMansionePrecedente = CmbMansionePrecedente.SelectedValue
            ' Val reads the leading number and gives 0 for non-numeric text, so blank inputs count
            ' as zero.
            .CodiceMansioneSuccessiva = Val(CmbMansioneSuccessiva.SelectedValue)


            .AnniGiuridici = Val(TxtAnniGiuridici.Text)
            .MesiGiuridici = Val(TxtMesiGiuridici.Text)
            .GiorniGiuridici = Val(TxtGiorniGiuridici.Text)

            .AnniEconomici = Val(TxtAnniEconomici.Text)
            .MesiEconomici = Val(TxtMesiEconomici.Text)
            .Giornieconomici = Val(TxtGiorniEconomici.Text)


            ' Passed ByRef: CalcolaTemporizzazione writes its results back into this same
            ' structure, and the lines below read them.
            CalcolaTemporizzazione(DatiTemporizzazione)

            Me.EtiClasseIniziale.Text = .ClasseVecchiaMansione

            'Stipendio Precedente
            Etistipmat.Text = Format(.StipMaturatoMansPrecedente, "###,###,###,###")
            ' The same value is shown in several labels, so the copies take the already formatted
            ' text.
            Etistipmat01.Text = Etistipmat.Text

            Etistipin.Text = Format(.StipInizialeMansPrecedente, "###,###,###,###")
            EtistipIn01.Text = Etistipin.Text

            EtiDiffStip.Text = Format(.DiffStipMansprecedente, "###,###,###,###")
            EtiDiffStip01.Text = EtiDiffStip.Text

            EtiStipInNuovo.Text = Format(.StipInizialeMansSuccessiva, "###,###,###,###")
            EtiStipInNuovo01.Text = EtiStipInNuovo.Text

            EtiStipMatNuovo.Text = Format(.StipMaturatoMansSuccessiva, "###,###,###,###")
            EtiStipMatNuovo01.Text = EtiStipMatNuovo.Text

            EtiClasseAssegnata.Text = .ClasseAssegnataNuovaMansione

            EtiStipInf.Text = Format(.StipClasseAssegnataMansSuccessiva, "###,###,###,###")
            EtiStipInf01.Text = EtiStipInf.Text
            EtiStipInf02.Text = EtiStipInf.Text

            EtiStipSup.Text = Format(.StipSupClasseSuccMansSuccessiva, "###,###,###,###")

            EtiAdPersonam.Text = Format(.AdPersonam, "###,###,###,###")
            EtiAdPersonam01.Text = EtiAdPersonam.Text
            EtiAdPersonam02.Text = EtiAdPersonam.Text

            EtiClassesuccessiva.Text = .ClasseSuccessivaNuovamansione
            EtiClasseAssegnata01.Text = EtiClasseAssegnata.Text

            EtiDifStipClassi.Text = Format(.DifStipClasseSuccessiva, "###,###,###,###")
            EtiDifStipClassi01.Text = EtiDifStipClassi.Text

            EtiGiorniTotaliClasse.Text = Format(.GiorniTotaliClasse, "###,###")
            EtiGiorniTotaliClasse01.Text = EtiGiorniTotaliClasse.Text

            EtigiorniTotalimaturati.Text = Format(.GiorniPassati, "###,###")

            EtiAnniMaturati.Text = Format(.AnniNellaClasse, "###,###")
            EtiAnniMaturati01.Text = EtiAnniMaturati.Text
            EtiMesiMaturati.Text = Format(.MesiNellaClasse, "###,###")
            EtiMesiMaturati01.Text = EtiMesiMaturati.Text
            EtiGiorniMaturati.Text = Format(.GiorniNellaClasse, "###,###")
            EtiGiorniMaturati01.Text = EtiGiorniMaturati.Text

            EtiAnniAssegnati.Text = .ClasseAssegnataNuovaMansione
            EtiDataProssimoCambio.Text = .DataProssimoCambio.ToShortDateString

            EtiAnzAnni.Text = Format(.AnniRuoloAssegnatiMansSucc, "###,###")
            EtiAnzMesi.Text = Format(.MesiRuoloAssegnatiMansSucc, "###,###")
            EtiAnzGiorni.Text = Format(.GiorniRuoloAssegnatiMansSucc, "###,###")

        End With
    End Sub


    ''' <summary>
    ''' Converts the service into months and finds the class held in the old mansione. It then
    ''' computes the target salary in the new mansione and places it between two classes of the
    ''' salary table in force on the calculation date. Results go back through DatiTemporizzazione;
    ''' it returns False when a check fails or no salary data is found.
    ''' </summary>
    Private Function CalcolaTemporizzazione(ByRef DatiTemporizzazione As TipoDatiTemporizzazione, Optional ByVal Stato As Integer = 0) As Boolean
        'Se il cambio ha un'anzianità inferiore al minimo viene eseguita nei 18 mesi prima

        On Error GoTo ChkErr
        Dim ClasseRiconosciutaStipInizialeMansionePrecedente As Integer

        Dim AdPersonam As Integer

        Dim ClasseVecchiaMansione As Integer
        Dim ClasseNuovaMansione As Integer
        Dim ClasseNuovaMansioneSup As Integer
        Dim ClasseIniziale As Integer
        Dim AnniRuoloIniziali As Integer
        Dim DataCalcoloAttuale As Date
        Dim DataProxCambio As Date
        Dim MesiTotaliIniziali As Integer

        Dim DataRiferimento As Date
        Dim DataRiferimentoStr As String
        Dim Ordinamento As String

        Dim StipInizialeQualificaAttuale As Decimal
        Dim StipInizialeQualificaSup As Decimal

        Dim DVLivelloStipendio As DataView
        Dim LivelloStipendio As Integer
        Dim GiorniRuoloAssegnazione As Integer
        Dim AnniDeltaAssegnazione As Integer
        Dim MesiDeltaAssegnazione As Integer
        Dim AnniRuoloAssegnazione As Integer
        Dim MesiRuoloAssegnazione As Integer
        Dim MesiTotali As Integer
        Dim GiorniTotali As Integer
        Dim GiorniTotaliIniziali As Integer

        'Conto le Mensilità


        'Qua si prevede l'inizio al primo giorno del mese successivo
        'Con la relativa decorrenza del cambio di qualifica

        '******************************* BUONO EX TEMPORIZZAZIONE***********

        MesiTotali = DatiTemporizzazione.AnniGiuridici * 12 + _
      DatiTemporizzazione.MesiGiuridici
        ' More than 15 residual days round up to one more month, the same rule used by
        ' AggiornaDatiInizialiTotali.
        If DatiTemporizzazione.GiorniGiuridici > 15 Then
            MesiTotali = MesiTotali + 1
        End If

        MesiTotaliIniziali = DatiTemporizzazione.AnniEconomici * 12 + DatiTemporizzazione.MesiEconomici
        If DatiTemporizzazione.Giornieconomici > 15 Then
            MesiTotaliIniziali = MesiTotaliIniziali + 1
        End If

        Dim AnniDelta As Integer
        Dim MesiDelta As Integer
        Dim GiorniDelta As Integer

        'Qui si definisce la data della mansione precedente agginunta la 
        'data con inizio il primo giorno del mese successivo

        Dim MesiTotaliAttuali As Integer
        ' Legal plus economic months, turned into 30-day months below for the class lookup.
        MesiTotaliAttuali = MesiTotali + MesiTotaliIniziali

        GiorniTotali = MesiTotaliAttuali * 30

        GiorniTotaliIniziali = MesiTotaliIniziali * 30
        Dim GiorniDeltaAssegnazione As Integer

        ' Built in months from the Funzione fields of the structure.
        GiorniRuoloAssegnazione = DatiTemporizzazione.AnniFunzione * 12 + DatiTemporizzazione.MesiFunzione
        If DatiTemporizzazione.GiorniFunzione > 15 Then
            GiorniRuoloAssegnazione = GiorniRuoloAssegnazione + 1
        End If

        'prende la data del calcolo
        DataCalcoloAttuale = DatiTemporizzazione.DataCalcolo
        ClasseVecchiaMansione = DatiTemporizzazione.CodiceMansionePrecedente
        ClasseNuovaMansione = DatiTemporizzazione.CodiceMansioneSuccessiva

        Dim Messaggio As String

        ' Negative service stops the calculation without a message.
        If MesiTotali < 0 Then
            Return False
        End If

        ' A move to the same mansione gives no placement, so it is rejected with a message.
        If ClasseVecchiaMansione = ClasseNuovaMansione Then
            Messaggio = "Errore: le Mansioni sono errate"
            MsgBar(Messaggio)
            CalcolaTemporizzazione = False
            Stato = -1
            Exit Function
        End If

        ' Calculation dates before this fixed date are rejected with a message.
        If DataCalcoloAttuale < DateSerial(1984, 9, 9) Then
            Messaggio = "Errore: le date sono errate"
            MsgBar(Messaggio)
            CalcolaTemporizzazione = False
            Stato = -1
            Exit Function
        End If

        ' non prevede la temporizzazione se torna da direttivo o supplente a insegnamento
        If ClasseVecchiaMansione = 7 And ClasseNuovaMansione = 8 Then
            ' The move from code 7 to code 8 is refused with a blocking message box instead of the
            ' status bar message.
            MsgBox("il cambio da media a secondaria non prevede temporizzazione", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        'trova la classe
        AnniDeltaAssegnazione = 0
        ' Dates before DataFine95 use CalcolaPosizStipGiorni, which fills its results through its
        ' arguments; later dates use ClasseStipendioGiorni, whose return value is the recognized
        ' class.
        If DataCalcoloAttuale < DataFine95 Then
            CalcolaPosizStipGiorni(DataCalcoloAttuale, GiorniTotali, GiorniTotaliIniziali, ClasseVecchiaMansione,
                                   ClasseRiconosciutaStipInizialeMansionePrecedente, AnniDeltaAssegnazione,
                                   AnniRuoloAssegnazione, MesiDeltaAssegnazione, AnniRuoloIniziali,
                                   DataProxCambio, ClasseIniziale)
            EtiClasseIniziale.Text = AnniDeltaAssegnazione
        Else
            ClasseRiconosciutaStipInizialeMansionePrecedente =
                ClasseStipendioGiorni(DataCalcoloAttuale, GiorniTotali, GiorniTotaliIniziali, ClasseVecchiaMansione,
                                      MesiRuoloAssegnazione, GiorniDeltaAssegnazione,
                                      AdPersonam, "")
            EtiClasseIniziale.Text = ClasseRiconosciutaStipInizialeMansionePrecedente

        End If

        DatiTemporizzazione.ClasseVecchiaMansione = ClasseRiconosciutaStipInizialeMansionePrecedente
        'trova lo stipendio mansione precedente se ha l'anzianità degli anni giuridici
        DatiTemporizzazione.StipMaturatoMansPrecedente =
            ImpStipendi(ClasseRiconosciutaStipInizialeMansionePrecedente, ClasseVecchiaMansione, DataCalcoloAttuale)

        'trova lo stipendio iniziale mansione precedente
        DatiTemporizzazione.StipInizialeMansPrecedente = ImpStipendi(0, ClasseVecchiaMansione, DataCalcoloAttuale)

        Dim StipMatVecchiaMans As Decimal
        Dim DiffStipMatIni As Decimal

        StipMatVecchiaMans = ImpStipendi(ClasseRiconosciutaStipInizialeMansionePrecedente, ClasseVecchiaMansione,
                                         DataCalcoloAttuale)
        StipInizialeQualificaAttuale = ImpStipendi(0, ClasseVecchiaMansione, DataCalcoloAttuale)
        ' Salary gained in the old mansione: matured salary at the recognized class minus that
        ' mansione's starting salary (class 0).
        DiffStipMatIni = StipMatVecchiaMans - StipInizialeQualificaAttuale

        'trova lo stipendio iniziale della nuova mansione
        DatiTemporizzazione.StipInizialeMansSuccessiva = ImpStipendi(0, ClasseNuovaMansione, DataCalcoloAttuale)

        Dim StipMaxNuovaMans As Decimal

        StipInizialeQualificaAttuale = ImpStipendi(0, ClasseNuovaMansione, DataCalcoloAttuale)
        ' That gain is added to the new mansione's starting salary; e.g. old 1200 matured and 1000
        ' initial give 200, and a new initial of 1100 makes the target 1300.
        StipMaxNuovaMans = StipInizialeQualificaAttuale + DiffStipMatIni

        'aggiunge differenza iniziale  ex dpr 1197 allo stipendio iniziale

        'trova Anni di Permanenza della Mansione Precedente

        DataRiferimento = DataCalcoloAttuale
        Ordinamento = "DataInizio ASC"
        ' DataView filter date literals between # signs are read in invariant month/day/year form,
        ' hence the invariant culture format.
        DataRiferimentoStr = "DataInizio <= #" & DataCalcoloAttuale.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        Dim Stipendio() As DataRow

        ' Salary table start dates not later than the calculation date, oldest first.
        Stipendio = DsStipendi.Tables("QDateStipendi").Select(DataRiferimentoStr, Ordinamento)
        ' With no table in force the function leaves with its default result, False.
        If Stipendio.Length <= 0 Then Exit Function

        ' The last row after the ascending sort is the newest table still in force on the
        ' calculation date.
        DataRiferimento = Stipendio.Last()("DataInizio")

        '** Vista limitata nel filtro nel livello stipendio e data
        LivelloStipendio = VBLeggeImporti.LivelloStipendio(ClasseNuovaMansione)

        'tra l'altro qua quando esce la nuova tabella vedere se esce il 1997
        'tenere conto in futuro che potrebbe essere anche 1997  occhio************
        DVLivelloStipendio = New DataView(DsStipendi.Tables("Stipendi"))
        DVLivelloStipendio.RowFilter = Nothing
        ' Keeps only the rows of the new mansione's salary level for that exact table date, one
        ' row per class (Anno).
        DVLivelloStipendio.RowFilter = "livello = " & LivelloStipendio & " and DataInizio = #" & _
          DataRiferimento.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        'ecco che fa' la data uguale e visto tutto? OCCHIO
        DVLivelloStipendio.Sort = "Anno"
        If DVLivelloStipendio.Count = 0 Then
            Messaggio = "ERRORE nel calcolo della temporizzazione"
            MsgBar(Messaggio)
            Return False
        End If

        StipInizialeQualificaSup = 0

        ' Fills the assigned class, the next higher class and both amounts through its ByRef
        ' arguments.
        TrovaClassePosizioneStipendiale(AnniDeltaAssegnazione,
                                        ClasseNuovaMansioneSup,
                                        StipInizialeQualificaAttuale,
                                        StipInizialeQualificaSup,
                                        DVLivelloStipendio,
                                        StipMaxNuovaMans)
        DatiTemporizzazione.ClasseAssegnataNuovaMansione = AnniDeltaAssegnazione
        DatiTemporizzazione.ClasseSuccessivaNuovamansione = ClasseNuovaMansioneSup
        DatiTemporizzazione.StipClasseAssegnataMansSuccessiva = StipInizialeQualificaAttuale
        DatiTemporizzazione.StipSupClasseSuccMansSuccessiva = StipInizialeQualificaSup

        'trova differenza rimane fra gli stipendi 
        Dim DiffeStip As Decimal

        'differenza fra stipendi nclasse e mclasse sup   ge
        DiffeStip = StipInizialeQualificaSup - StipInizialeQualificaAttuale

        'differenza fra stipendio corrente e stipendio alla mclasse
        DiffeStip = StipMaxNuovaMans - StipInizialeQualificaAttuale

        Dim NumeroGiorni As Integer

        ' Days between the assigned class and the next one, at 360 days per class year; e.g.
        ' classes 3 and 6 give 1080.
        NumeroGiorni = (ClasseNuovaMansioneSup - AnniDeltaAssegnazione) * 360

        DiffeStip = StipMaxNuovaMans - StipInizialeQualificaAttuale
        'GIORNI PASSATI ALL'INTERNO DELLA CORRENTE CLASSE
        Dim GiorniPassati As Integer
        Dim GiorniResidui As Integer
        Dim ClasseCorrente As Integer

        ' Linear share of those days already earned: target 1300 between 1250 and 1400 gives
        ' 50*1080/150 = 360 days. When both classes are the same, the divisor is zero, which
        ' raises an error and goes to ChkErr.
        GiorniPassati = CInt((StipMaxNuovaMans - StipInizialeQualificaAttuale) * NumeroGiorni / (StipInizialeQualificaSup - StipInizialeQualificaAttuale))
        GiorniDelta = NumeroGiorni - GiorniPassati

        ' 360 days split as 1 year, 0 months, 0 days, so the current class is 3 + 1 = 4.
        AnniDelta = GiorniPassati \ 360
        MesiDelta = (GiorniPassati - AnniDelta * 360) \ 30
        GiorniResidui = GiorniPassati - AnniDelta * 360 - MesiDelta * 30

        ClasseCorrente = AnniDelta + AnniDeltaAssegnazione

        ' Remaining days, here 1080 - 360 = 720, turned into months with the over-15-days rule,
        ' giving 24.
        MesiRuoloAssegnazione = GiorniDelta \ 30
        If GiorniDelta Mod 30 > 15 Then
            MesiRuoloAssegnazione = MesiRuoloAssegnazione + 1
        End If

        Return True
ChkErr:
        ' Any error is shown, then Resume Next continues with the statement after the one that
        ' failed, so the calculation goes on past the failing step.
        Select Case Err.Number
            Case Else
                ShowError()
        End Select
        Resume Next
    End Function

    ''' <summary>
    ''' Walks the salary rows from the highest class down and stops at the first whose amount is not
    ''' above ImportoCorrente. That row becomes the assigned class, and the row seen just before it,
    ''' which is higher, becomes the next class. Example with rows 0:1100, 3:1250, 6:1400 and 1300:
    ''' class 3 at 1250, next class 6 at 1400.
    ''' </summary>
    Friend Shared Function TrovaClassePosizioneStipendiale(ByRef ClasseAssegnata As Integer, ByRef ClasseSuccessiva As Integer, ByRef ImportoStipClasse As Decimal, ByRef ImportoStipClasseSup As Decimal, ByRef DVStipendi As DataView, ByVal ImportoCorrente As Decimal) As Boolean

        Dim Messaggio As String
        If DVStipendi.Count = 0 Then
            Messaggio = "ERRORE nel calcolo della temporizzazione"
            MsgBar(Messaggio)
            Return False
        End If

        Dim ImportoStipClasseSupPrecedente As Decimal
        Dim ClasseAssegnataPrecedente As Integer
        Dim ClasseAssegnataCorrente As Integer
        Dim ImportoStipClasseCorrente As Decimal

        ImportoStipClasseCorrente = 0
        ImportoStipClasseSupPrecedente = 0
        ClasseAssegnataCorrente = 0
        ClasseAssegnataPrecedente = 0

        ' Descending order makes the first row not above the target the highest class the target
        ' reaches.
        DVStipendi.Sort = "Anno Desc"

        Dim ConteggioRighe As Integer
        'Anno 1999 vale 13 qualifica nuovo minimabile inizia la verifica dal primo indietro
        For ConteggioRighe = 0 To DVStipendi.Count - 1
            ImportoStipClasseCorrente = DVStipendi(ConteggioRighe)("importo")
            ClasseAssegnataCorrente = DVStipendi(ConteggioRighe)("anno")
            If ImportoStipClasseCorrente <= ImportoCorrente Then
                ClasseAssegnata = ClasseAssegnataCorrente
                ImportoStipClasse = ImportoStipClasseCorrente
                ' If the assigned row is the first one read, or the class above does not pay more,
                ' the next class equals the assigned class.
                If ImportoStipClasseSupPrecedente > ImportoStipClasseCorrente Then
                    ImportoStipClasseSup = ImportoStipClasseSupPrecedente
                    ClasseSuccessiva = ClasseAssegnataPrecedente
                Else
                    ImportoStipClasseSup = ImportoStipClasseCorrente
                    ClasseSuccessiva = ClasseAssegnata
                End If

                Exit For
            Else
                ' Keeps the higher row so it can become the next class once a lower row qualifies.
                ImportoStipClasseSupPrecedente = ImportoStipClasseCorrente
                ClasseAssegnataPrecedente = ClasseAssegnataCorrente

            End If

        Next

        ' If every amount exceeds the target, no ByRef output is changed and the result is still
        ' True.
        Return True

    End Function

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Try


            Dim PrinterDialog As New ClsPrintPreviewDialogSelectPrinter

            With StampaCambioMansione
                ' Page and printer settings are copied from DocumentoCampione, so this report
                ' prints with that document's setup.
                .PrinterSettings = DocumentoCampione.PrinterSettings
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
                ' Removing the handler before adding it keeps repeated clicks from attaching it
                ' twice, which would run the page drawing more than once per page.
                RemoveHandler StampaCambioMansione.PrintPage, AddressOf StampaCambioMansione_StampaPagina
                AddHandler StampaCambioMansione.PrintPage, AddressOf StampaCambioMansione_StampaPagina
            End With

            PrinterDialog.Document = StampaCambioMansione
            PrinterDialog.ShowDialog()
            PrinterDialog.Dispose()

        Catch ex As Exception
            MostraErrore(ex, "Stampa Form", "")
        End Try

    End Sub

    Private Sub StampaCambioMansione_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim stringa As String
        ' The bounds 25, 110 and 7 are upper indexes, so the arrays hold 26, 111 and 8 items; the
        ' fill methods put the header, body and footnote lines into them.
        Dim Dati(25) As TipoDatiStampa
        Dim Dati00(110) As TipoDatiStampa
        Dim Dati01(7) As TipoDatiStampa
        Dim k As Integer
        Dim I As Integer

        k = 0
        stringa = "applicazione art. 6 d.p.r. 25.06.1983 n. 345"


        RptInizioReport(Dati, "TEMPORIZZAZIONE PASSAGGIO A QUALIFICA O LIVELLO SUPERIORE", stringa)

        RptCambioMansione(Dati00)
        StampaNotaBene(Dati01)

        ' Printing starts at index 1, and items whose Nome is empty or unset are skipped.
        For I = 1 To Dati.Count - 1
            If Dati(I).Nome > "" Then
                StampaTestoCor(Dati(I), e)
            End If
        Next I

        For I = 1 To Dati00.Count - 1
            If Dati00(I).Nome > "" Then
                StampaTestoCor(Dati00(I), e)
            End If
        Next I

        ' Fixed bound 7 matches the upper index of Dati01.
        For I = 1 To 7
            If Dati01(I).Nome > "" Then

                StampaTestoCor(Dati01(I), e)
            End If
        Next I

        ' The whole report fits on a single page.
        e.HasMorePages = False
    End Sub

End Class
