' Runs a salary placement calculation from career years, months and days typed into text boxes,
' using the fixed reference date 1 September 2000, and stores the result as two ServiziRuolo
' records for the current worker. At load, result labels are bound to columns of the InquadroDSGA
' table. CmdCalcola_Click clears that table and hands the inputs and a fresh row to
' InquadramentoDSGA; the bound labels then show what that table holds. The change handlers copy
' several bound labels into duplicate labels elsewhere on the form. CmdInserisci_Click must come
' after a calculation, because it rejects an empty InquadroDSGA table and reads its first row and
' the labels.
#Region "Imports"

Imports System.Math
Imports Pensioni_2021.Cls
Imports Pensioni_2021.VBDeclDocumento
Imports Pensioni_2021.VBGenerali
Imports Pensioni_2021.VBPensionati
Imports Pensioni_2021.Giusto
Imports System.Windows
#End Region

Partial Public Class FrmDSGATemporizzazione_2000
    Inherits System.Windows.Forms.Form

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Bindings are created first, then the calculation date label is set, so the date below is
    ''' what the label shows right after load.
    ''' </summary>
    Private Sub FrmInquadroDSGA_Load(ByVal ser As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InizializzaBinding()
        Dim d As Date

        ' CmdInserisci_Click later parses this label with CDate as the start date of the first
        ' saved record, so the dd/MM/yyyy text must be readable under the current culture.
        d = DateSerial(2000, 9, 1)
        EtiDataCalcolo.Text = Format(d, "dd/MM/yyyy")
    End Sub

#Region "InizializzaBinding"
    ''' <summary>
    ''' Binds each result label's Text to a column of InquadroDSGA. Amounts use formatting with
    ''' "N0", which rounds to a whole number with group separators: 1234.6 is shown as 1.235 under
    ''' an Italian culture. Counts and class columns are bound without a format. This runs only
    ''' once, at load, because a second binding to the same Text property of a control raises an
    ''' error.
    ''' </summary>
    Private Sub InizializzaBinding()
        ' On any failure ShowError reports it and Resume Next moves on to the next binding, so a
        ' missing column leaves only that one label unbound.
        On Error GoTo errori
        EtiDataCalcolo.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DataCalcolo", True)
        EtiStipInDirettAmm.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipInizDirettAmm", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipInRespAmm.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipInizRespAmm", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiDiffStipIn.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DiffStipIn", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiDiffStipIn70.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DiffStipIn70", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipGodRespAmm.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipGodimRespAmm", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipClasseSuccRes.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipClasseSuccRes", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipInquadroIniziale.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipInquadroInizDirAmm", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipTotAssegn.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipTotAssegn", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiMesiClasse.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "MesiClasse")
        EtiMesiMaturati.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "MesiMaturati")
        EtiRateoMatStipRes.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipRateoMaturatoRes", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiDifStipRes.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DifStipClasRes", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipMatRes.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipAnzianMatRes", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiClasseAssegnata.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "ClasseAssegnata")
        EtiAdPesona.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "AdPersona", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipSupDir.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipSupDir", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStipInfDir.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "StipInfDir", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiDifStipDir.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DifStipDir", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiDiffStipTemporizza.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DiffStipTemporizza", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")


        EtiClasseDirInf.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "ClasseDirInf")
        EtiClasseDirSup.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "ClasseDirSup")
        EtiGiorniDellaClasse.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "GiorniDellaClasse")
        EtiGiorniMaturati.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "GiorniMaturati")

        EtiAnniTemp.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "AnniTemp")
        EtiMesiTemp.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "MesiTemp")
        EtiGiorniTemp.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "GiorniTemp")

        EtiAnniTot.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "AnniTot")
        EtiMesiTot.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "MesiTot")
        EtiGiorniTot.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "GiorniTot")

        ' CmdInserisci_Click reads this label back with CDate, so the bound DataProssimocambio
        ' value must be shown as a date the current culture can parse.
        EtiDataCambioClasse.DataBindings.Add("Text", DsInquadramenti.Tables("InquadroDSGA"), "DataProssimocambio", True)
        Exit Sub
errori:
        ShowError()
        Resume Next
    End Sub
#End Region

#Region "Riempimento tabella dati iniziali"
    ''' <summary>
    ''' Fills the shared DatiInserimento with the reference date 1 September 2000 and zeroed totals
    ''' before opening the input dialog, with "2" placed in the dialog's EtiChiamante.
    ''' </summary>
    Private Sub CmdDatiInizialiCarriera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiInizialiCarriera.Click
        DatiInserimento.DataRiferimento = DateSerial(2000, 9, 1)

        DatiInserimento.MesiTot = 0
        DatiInserimento.AnniTot = 0
        DatiInserimento.AnniGiur = 0
        DatiInserimento.MesiEcon = 0
        DatiInserimento.AnniEcon = 0

        FrmDatiInizialiInput.EtiChiamante.Text = "2"
        ' ShowDialog blocks, so the lines below run only after the dialog closes and pick up
        ' whatever values it left in DatiInserimento.
        FrmDatiInizialiInput.ShowDialog()

        TxtAnniEconomici.Text = DatiInserimento.AnniEcon.ToString
        TxtAnniGiuridici.Text = DatiInserimento.AnniGiur.ToString
        TxtMesiEconomici.Text = DatiInserimento.MesiEcon.ToString
        TxtMesiGiuridici.Text = DatiInserimento.MesiGiur.ToString

    End Sub

#End Region

#Region "stampa di tutto il form quadro b periodi"
    Private Sub CmdStampa_Click()
        On Error GoTo errori
        Exit Sub
errori:
        Dim Msg = "Impossibile stampare il form."
        MsgBox(Msg)
        Resume Next


    End Sub


#End Region

#Region "Controllo del cambio del testo delle etichette"
    ''' <summary>
    ''' Each handler copies a bound label's text into one or two duplicate labels, so every copy
    ''' follows the same data whenever the binding refreshes.
    ''' </summary>
    Private Sub EtiAnniTemp_Change() Handles EtiAnniTemp.TextChanged
        EtiAnniTemp1.Text = EtiAnniTemp.Text


    End Sub
    Private Sub EtiClasseDirInf_Change() Handles EtiClasseDirInf.TextChanged
        EtiClasseDirInf1.Text = EtiClasseDirInf.Text


    End Sub

    Private Sub EtiDiffStipIn70_Change() Handles EtiDiffStipIn70.TextChanged
        EtiDiffStipIn7001.Text = EtiDiffStipIn70.Text


    End Sub
    Private Sub EtiDiffStipTemporizza_Change() Handles EtiDiffStipTemporizza.TextChanged
        EtiDiffStipTemporizza1.Text = EtiDiffStipTemporizza.Text
    End Sub


    Private Sub EtiDifStipDir_Change() Handles EtiDifStipDir.TextChanged
        EtiDifStipDir1.Text = EtiDifStipDir.Text
    End Sub


    Private Sub EtiDifStipRes_Change()
    End Sub
    Private Sub EtiGiorniDellaClasse_Change() Handles EtiGiorniDellaClasse.TextChanged
        EtiGiorniDellaClasse1.Text = EtiGiorniDellaClasse.Text
    End Sub
    Private Sub EtiGiorniTemp_Change() Handles EtiGiorniTemp.TextChanged
        EtiGiorniTemp1.Text = EtiGiorniTemp.Text
    End Sub
    ''' <summary>
    ''' The accrued amount goes into EtiStipMatRes01, while EtiStipMatRes further down feeds
    ''' EtiMatStipRes01; keep these pairs distinct when editing.
    ''' </summary>
    Private Sub EtiRateoMatStipRes_Change() Handles EtiRateoMatStipRes.TextChanged
        EtiStipMatRes01.Text = EtiRateoMatStipRes.Text

    End Sub
    Private Sub EtiMesiTemp_Change() Handles EtiMesiTemp.TextChanged
        EtiMesiTemp1.Text = EtiMesiTemp.Text

    End Sub
    Private Sub EtiStipClasseSuccRes_Change() Handles EtiStipClasseSuccRes.TextChanged
        EtiStipClasseSuccRes2.Text = EtiStipClasseSuccRes.Text
    End Sub

    ''' <summary>
    ''' One source label feeds two copies here, and EtiStipInRespAmm below does the same.
    ''' </summary>
    Private Sub EtiStipGodRespAmm_Change() Handles EtiStipGodRespAmm.TextChanged
        EtiStipGodRespAmm1.Text = EtiStipGodRespAmm.Text
        EtiStipGodRespAmm2.Text = EtiStipGodRespAmm.Text
    End Sub
    Private Sub EtiStipInquadroIniziale_Change() Handles EtiStipInquadroIniziale.TextChanged
        EtiStipInquadroIniziale01.Text = EtiStipInquadroIniziale.Text
    End Sub
    Private Sub EtiStipInRespAmm_Change() Handles EtiStipInRespAmm.TextChanged
        EtiStipInRespAmm1.Text = EtiStipInRespAmm.Text
        EtiStipInRespAmm01.Text = EtiStipInRespAmm.Text
    End Sub

    Private Sub EtiStipMatRes_Change() Handles EtiStipMatRes.TextChanged
        EtiMatStipRes01.Text = EtiStipMatRes.Text
    End Sub

#End Region

#Region "Calcolo del temporizzato DSGA"
    ''' <summary>
    ''' Converts the typed career data into counts and passes them, with the reference date and a
    ''' fresh InquadroDSGA row, to InquadramentoDSGA.
    ''' </summary>
    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click

        Dim da As Date
        da = DateSerial(2000, 9, 1)

        Dim GiorniEconomici As Integer
        Dim GiorniGiuridici As Integer

        Dim MesiEco As Integer = 3
        Dim MesiGiu As Integer = 12
        Dim OrarioSvolto As Integer

        Dim AnniGiuridici As Integer = 120
        Dim Mesiecon As Integer = 24
        ' The starting 120 is overwritten. AnniGiuridici becomes total months: 3 years and 5
        ' months give 5 + 3*12 = 41. Val returns 0 for an empty or non-numeric box.
        AnniGiuridici = Val(TxtMesiGiuridici.Text) + Val(TxtAnniGiuridici.Text) * 12
        ' Despite its name, Mesiecon takes the value of the days box (TxtGiorniGiuridici),
        ' replacing the starting 24.
        Mesiecon = Val(TxtGiorniGiuridici.Text)
        ' OrarioSvolto also becomes total months, from the economic boxes: 2 years and 7 months
        ' give 2*12 + 7 = 31.
        OrarioSvolto = Val(TxtAnniEconomici.Text) * 12 + Val(TxtMesiEconomici.Text)
        GiorniEconomici = Val(TxtGiorniEconomici.Text)

        ' The table is cleared so the previous result is gone before recalculating. The new row is
        ' built from the table's schema but is not added here. It is passed along with the fixed
        ' MesiEco 3, MesiGiu 12 and a final 0.
        DsInquadramenti.Tables("InquadroDSGA").Clear()
        Dim Riga As DataRow
        Riga = DsInquadramenti.Tables("InquadroDSGA").NewRow

        InquadramentoDSGA(AnniGiuridici, Mesiecon, OrarioSvolto, GiorniEconomici, MesiEco, MesiGiu, da, Riga, 0)
    End Sub

#End Region

#Region "Inserimento dati in memoria"
    ''' <summary>
    ''' Saves the calculated placement as two ServiziRuolo records: one at the calculation date with
    ''' the assigned class, and one at the next change date with the following class. Any existing
    ''' records for the worker from that date on are removed first, after the user confirms.
    ''' </summary>
    Private Sub CmdInserisci_Click() Handles CmdInserisci.Click
        On Error GoTo errori

        ' Guards the Rows(0) reads further down; a calculation must have filled the table.
        If (DsInquadramenti.InquadroDSGA.Rows.Count = 0) Then
            MsgBox("Impossibile memorizzare dati mancanti", vbCritical, "Attenzione")
            Exit Sub
        End If
        Dim CodiceLavoratore As String = DatiAnagrafe.CodiceDipende
        If (CodiceLavoratore = "") Then
            MsgBox("Impossibile memorizzare fornire il codice del dipendente", vbCritical, "Attenzione")
            Exit Sub
        End If

        ' The immission date is parsed from a string with DateValue; text that cannot be parsed
        ' raises an error, which goes to the handler at the end.
        If (DateSerial(2001, 9, 1) <= DateValue(DatiAnagrafe.DataImmissioneGiuridica)) Then
            MsgBox("Impossibile memorizzare la data  di immissione in ruolo deve essere precedente al settembre 2000", vbCritical, "Attenzione")
            Exit Sub
        End If


        Dim CodMansione As Integer
        Dim AdPers As Decimal


        ' Creates the worker's registry entry if it is missing, before any service rows are added
        ' for that code.
        If Not (ControllaMemorizzazioneCodice(CodiceLavoratore)) Then
            SalvaDipende(CodiceLavoratore, "", 0)
        End If

        Dim dd As DataRow
        Dim DataInizioClasseRes As Date

        Dim DataInserimento As Date = CDate(EtiDataCalcolo.Text)

        ' The calculation date must be strictly later than the immission date; an equal date is
        ' rejected.
        If (DataInserimento <= DateValue(DatiAnagrafe.DataImmissioneGiuridica)) Then
            MsgBox("Impossibile memorizzare la data  di immissione in ruolo deve precedente alla data 01/09/2001", vbCritical, "Attenzione")
            Exit Sub
        End If

        Dim CodiceQualifica As Integer

        ' Fixed values written to both records: qualification 12, reason 100 and, further down, 36
        ' hours.
        CodiceQualifica = 12

        Dim CodiceMotivazione As Integer
        CodiceMotivazione = 100

        Dim DataProssimAdic As Date
        Dim DataProssimoCambioRes As Date
        Dim DiffConglobata70 As Double
        Dim DiffConglobata95 As Decimal
        Dim Criterio As String
        Dim NumeroRecord As Integer
        Dim ore As Integer = 36
        ' DataTable.Select expression: single quotes in the code are doubled, and the date is
        ' written invariantly inside # signs, so 1 September 2000 becomes #9/01/2000# whatever the
        ' culture. It matches this worker's records that start on or after the calculation date.
        Criterio = "CodiceLavoratore = '" & Replace(CodiceLavoratore, "'", "''") & "' and datainizio >=#" & DataInserimento.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' evitare di aggiornare i dati successivi se esiste una nuova classe di stipendio

        Dim OldDs() As DataRow

        ' Any answer other than Yes cancels with nothing changed. On Yes, every matching row is
        ' marked deleted, so the adapter Update below deletes those rows together with the
        ' inserts.
        OldDs = DsArcPensDip.Tables("ServiziRuolo").Select(Criterio)
        If (OldDs.Length > 0) Then
            Dim Messaggio As String
            Dim Risp As Integer
            Messaggio = "Dato presente in memoria," & vbCrLf
            Messaggio = Messaggio & " la memorizzazione cancella i dati utili allo stipendio" & vbCrLf
            Messaggio = Messaggio & "Proseguo?"
            Risp = MsgBox(Messaggio, vbYesNo, "Attenzione")
            If (Risp <> vbYes) Then
                MsgBox("Inserimento annullato", vbInformation, "Attenzione")
                Exit Sub
            End If
            Dim row2 As DataRow
            Dim ds1() As DataRow
            ds1 = DsArcPensDip.Tables("ServiziRuolo").Select(Criterio)
            Dim j1 As Integer = 0
            While j1 < ds1.Length
                row2 = ds1(j1)
                row2.Delete()
                j1 += 1
            End While
        End If
        ' CType raises an error if either column holds DBNull; that error goes to the handler.
        AdPers = CType(DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("AdPersona"), Decimal)
        CodMansione = CType(DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("ClasseAssegnata"), Integer)
        NumeroRecord = 0
        DiffConglobata95 = 0
        Dim dr As DataRow
        dr = DsArcPensDip.Tables("ServiziRuolo").NewRow
        ' The first record's class comes from the label text through Val: "14" gives 14, and
        ' non-numeric text gives 0.
        DiffConglobata70 = Val(EtiClasseAssegnata.Text)

        dr.Item("CodiceLavoratore") = CodiceLavoratore
        dr.Item("DataInizio") = DataInserimento
        dr.Item("CodiceMansione") = CodiceQualifica
        dr.Item("Codicemotivazione") = CodiceMotivazione
        dr.Item("OrarioSvolto") = ore
        dr.Item("AnnoClasseStipendio") = DiffConglobata70
        dr.Item("NomeClasseStipendio") = Nomeclasse95(DataInserimento, DiffConglobata70)
        dr.Item("posizionestipendio") = 0
        dr.Item("importoadpersonam") = AdPers
        dr.Item("importoaggiuntivopensione") = DiffConglobata95

        DsArcPensDip.Tables("ServiziRuolo").Rows.Add(dr)
        Dim ClasseSucc As Integer

        ' DataInserimento is reused for the change date shown in EtiDataCambioClasse, and it only
        ' feeds Nomeclasse95 for the second record. That record's DataInizio is read directly from
        ' the DataProssimoCambio column.
        DataInserimento = CDate(EtiDataCambioClasse.Text)
        ClasseSucc = DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("ClasseSucc")
        DataProssimoCambioRes = CType(DsInquadramenti.Tables("InquadroDSGA").Rows(0).Item("DataProssimoCambio"), Date)
        Dim dr3 As DataRow
        ' The second record carries ClasseSucc, with its ad personam and additional amounts set to
        ' 0.
        dr3 = DsArcPensDip.Tables("ServiziRuolo").NewRow
        dr3.Item("CodiceLavoratore") = CodiceLavoratore
        dr3.Item("DataInizio") = DataProssimoCambioRes
        dr3.Item("CodiceMansione") = CodiceQualifica
        dr3.Item("Codicemotivazione") = CodiceMotivazione
        dr3.Item("OrarioSvolto") = ore
        dr3.Item("AnnoClasseStipendio") = ClasseSucc
        dr3.Item("NomeClasseStipendio") = Nomeclasse95(DataInserimento, ClasseSucc)
        dr3.Item("posizionestipendio") = 0
        dr3.Item("importoadpersonam") = 0
        dr3.Item("importoaggiuntivopensione") = 0

        DsArcPensDip.Tables("ServiziRuolo").Rows.Add(dr3)

        ' One Update sends the pending deletes and both inserts. AcceptChanges afterwards marks
        ' the remaining rows as unchanged, so a later Update does not send them again.
        CnPensDip.Open()
        DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
        CnPensDip.Close()
        DsArcPensDip.Tables("ServiziRuolo").AcceptChanges()

        Exit Sub
errori:

        ' These two error codes are reported as a date already present in memory, and the save
        ' stops.
        Select Case Err.Number
            Case -214732571, 3022
                MsgBox("Impossibile inserire la data è già presente in memoria", vbCritical, "Attenzione")
                Exit Sub

        End Select
        ' Any error other than the duplicate-date codes is shown and then the save stops, so no
        ' further records are written after a failed step.
        ShowError()
        If CnPensDip.State = ConnectionState.Open Then CnPensDip.Close()
        Exit Sub
    End Sub

#End Region

#Region "Digita dati persona"
    ''' <summary>
    ''' Returns False only when there is no worker code. Otherwise it looks the code up with
    ''' Rows.Find, which needs Anagrafe to have a primary key, creates the entry through
    ''' SalvaDipende if it is absent, and returns True.
    ''' </summary>
    Private Function ControlloMemorizzazione() As Boolean
        Dim CodiceLavoratore As String = DatiAnagrafe.CodiceDipende
        If (CodiceLavoratore = "") Then
            MsgBox("Nessun codice lavoratore, impossibile continuare", vbCritical, "Attenzione")
            Return False
        End If

        Dim row As DataRow
        row = DsArcPensDip.Tables("Anagrafe").Rows.Find(CodiceLavoratore)
        If (row Is Nothing) Then SalvaDipende(CodiceLavoratore, "", 0)


        Return True

    End Function

#End Region


End Class
