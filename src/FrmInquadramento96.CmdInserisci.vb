' Writes a worker's service history rows into the ServiziRuolo table, using the data held in the
' Inquadro96 table. The click handler first validates the form and the first Inquadro96 row. It
' makes sure the worker exists through ControllaMemorizzazioneCodice and SalvaDipende, and after a
' Yes/No confirmation it deletes the worker's existing ServiziRuolo rows. It then adds an entry
' row, optional 1996 and 1997 accrual rows, and a row for the next class change, and sends them
' all in one DaServiziRuolo.Update call on CnPensDip. ControlloMemorizzazione runs the same
' employee check against Anagrafe and reports whether saving may go ahead.
Partial Public Class FrmInquadramento96
    Inherits System.Windows.Forms.Form

    Private Sub CmdInserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInserisci.Click
        Dim BsServrA As String
        Dim RwServR As DataRow
        Dim CodLavoratore As String
        Dim DtTrovato() As DataRow
        Dim DtServizi() As DataRow
        Dim RwServRPensione1996 As DataRow
        Dim RwServRPensione1997 As DataRow
        Dim RwServRSuccessivo As DataRow
        Dim ImportoAdPersonam As Decimal
        Dim SommaImportoPointGriglia As Decimal
        Dim AnnoClasse As Integer
        Dim AnnoClasseSuccessivo As Integer
        Dim DataInizio As Date
        Dim Messaggio As String
        Dim RispDlg As Integer
        Dim NomeClasse As String
        Dim NomeClasseSuccessivo As String
        Dim PosizioneStipendio As Integer
        Dim OrarioSvolto As Integer
        Dim TipoLavoro As Integer
        Dim DataProssimoCambio As Date
        Dim CodV As String

        ' Any runtime error is shown and the save stops there, so AcceptChanges does not run and
        ' the rows are not marked as committed.
        On Error GoTo ErrPers

        ' Every later read uses Rows(0) of Inquadro96, so an empty table is rejected here before
        ' any row is touched.
        If DsInquadramenti.Tables("Inquadro96").Rows.Count = 0 Then
            MsgBox("Impossibile memorizzare dati mancanti", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If DatiAnagrafe.CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' DataImmissioneGiuridica is parsed with DateValue and must be strictly earlier than
        ' DataInizio96, so a date equal to it is refused too; text that cannot be parsed raises an
        ' error that ErrPers handles.
        If DateValue(DatiAnagrafe.DataImmissioneGiuridica) >= DataInizio96 Then
            MsgBox("Impossibile memorizzare la data  di immissione in ruolo deve essere precedente alla fine del 1995", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        CodLavoratore = DatiAnagrafe.CodiceDipende

        ' When the code is not yet stored, SalvaDipende is called with an empty string and zero;
        ' when it is, nothing happens here.
        If ControllaMemorizzazioneCodice(CodLavoratore) Then

        Else
            SalvaDipende(CodLavoratore, "", 0)
        End If

        ' The first row always starts on DataInizio96, whatever other dates the form shows.
        DataInizio = DataInizio96

        NomeClasse = ""
        CodV = ""
        TipoLavoro = CInt(Me.CmbTipoMansione.SelectedValue)
        ' OrarioSvolto is read back after this call and must come out positive for the save to
        ' continue.
        Call DatiMansione(TipoLavoro, CodV, OrarioSvolto, NomeClasse)

        If OrarioSvolto <= 0 Then
            MsgBox("Impossibile memorizzare non è stato indicato l'orario svolto", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If



        ' Single quotes are doubled for the DataTable filter syntax, so a code such as A'1 becomes
        ' CodiceLavoratore = 'A''1'.
        BsServrA = "CodiceLavoratore = '" & CodLavoratore.Replace("'", "''") & "'"

        DtServizi = DsArcPensDip.Tables!ServiziRuolo.Select(BsServrA)


        ' Existing rows for the worker are replaced, not merged; any answer other than Yes leaves
        ' the table untouched.
        If DtServizi.Length > 0 Then
            Messaggio = "Dato presente in memoria," & vbCrLf
            Messaggio = Messaggio & " la memorizzazione cancella i dati utili allo stipendio" & vbCrLf
            Messaggio = Messaggio & "Proseguo?"


            RispDlg = MsgBox(Messaggio, MsgBoxStyle.YesNo, "Attenzione")

            If RispDlg <> MsgBoxResult.Yes Then
                MsgBox("Inserimento annullato", MsgBoxStyle.Information, "Attenzione")
                Exit Sub
            End If
            DtTrovato = DsArcPensDip.Tables!ServiziRuolo.Select(BsServrA)

            ' Delete marks loaded rows as Deleted so that the later Update removes them from the
            ' database, while rows still in the Added state are dropped at once.
            For Each dt As DataRow In DtTrovato
                dt.Delete()
            Next

        End If


        ' Only row 0 of Inquadro96 is read; the class year and name taken from it are shared by
        ' the entry row and both accrual rows.
        ImportoAdPersonam = DsInquadramenti.Tables("Inquadro96").Rows(0)("AdPersonaMensile")

        AnnoClasse = CInt(DsInquadramenti.Tables("Inquadro96").Rows(0)("AnnoClasse96Assegnata"))
        NomeClasseSuccessivo = DsInquadramenti.Tables("Inquadro96").Rows(0)("NomeClasse96Assegnata")

        ' Position and pension add-on stay zero on every row this method writes.
        PosizioneStipendio = 0

        SommaImportoPointGriglia = 0

        RwServR = DsArcPensDip.Tables!ServiziRuolo.NewRow

        RwServR("CodiceLavoratore") = CodLavoratore
        RwServR("DataInizio") = DataInizio
        RwServR("CodiceMansione") = Me.CmbTipoMansione.SelectedValue
        RwServR("Codicemotivazione") = 110 ' Ingresso in ruolo con mansione psa (SIPS)
        RwServR("OrarioSvolto") = OrarioSvolto
        RwServR("AnnoClasseStipendio") = AnnoClasse
        RwServR("NomeClasseStipendio") = NomeClasseSuccessivo
        RwServR("posizionestipendio") = PosizioneStipendio
        RwServR("importoadpersonam") = ImportoAdPersonam

        RwServR("importoaggiuntivopensione") = SommaImportoPointGriglia
        DsArcPensDip.Tables!ServiziRuolo.Rows.Add(RwServR)


        ' The 1996 row is added only when the annual accrual is positive, and its ad personam
        ' amount is cumulative: a monthly base of 100 plus a Rateo96Mensile of 20 gives 120 on
        ' this row.
        If DsInquadramenti.Tables("Inquadro96").Rows(0)("Rateo96Annuale") > 0 Then

            RwServRPensione1996 = DsArcPensDip.Tables!ServiziRuolo.NewRow

            DataInizio = DataLuglio96

            ImportoAdPersonam = ImportoAdPersonam + DsInquadramenti.Tables("Inquadro96").Rows(0)("Rateo96Mensile")
            RwServRPensione1996("CodiceLavoratore") = CodLavoratore
            RwServRPensione1996("DataInizio") = DataInizio
            RwServRPensione1996("CodiceMansione") = Me.CmbTipoMansione.SelectedValue
            RwServRPensione1996("Codicemotivazione") = 139 ' Primo Aumento 183 - rateo eccedente 1996 nella misura del 50%
            RwServRPensione1996("OrarioSvolto") = OrarioSvolto
            RwServRPensione1996("AnnoClasseStipendio") = AnnoClasse
            RwServRPensione1996("NomeClasseStipendio") = NomeClasseSuccessivo
            RwServRPensione1996("posizionestipendio") = PosizioneStipendio
            RwServRPensione1996("importoadpersonam") = ImportoAdPersonam

            RwServRPensione1996("importoaggiuntivopensione") = SommaImportoPointGriglia
            DsArcPensDip.Tables!ServiziRuolo.Rows.Add(RwServRPensione1996)
        End If

        ' The 1997 row builds on what the previous step left, so with the figures above and a
        ' Rateo97Mensile of 30 it carries 150; if the 1996 row was skipped it carries 130.
        If DsInquadramenti.Tables("Inquadro96").Rows(0)("Rateo97Annuale") > 0 Then

            RwServRPensione1997 = DsArcPensDip.Tables!ServiziRuolo.NewRow

            DataInizio = DataGennaio97

            ImportoAdPersonam = ImportoAdPersonam + DsInquadramenti.Tables("Inquadro96").Rows(0)("Rateo97Mensile")

            RwServRPensione1997("CodiceLavoratore") = CodLavoratore
            RwServRPensione1997("DataInizio") = DataInizio
            RwServRPensione1997("CodiceMansione") = Me.CmbTipoMansione.SelectedValue
            RwServRPensione1997("Codicemotivazione") = 140
            RwServRPensione1997("OrarioSvolto") = OrarioSvolto
            RwServRPensione1997("AnnoClasseStipendio") = AnnoClasse
            RwServRPensione1997("NomeClasseStipendio") = NomeClasseSuccessivo
            RwServRPensione1997("posizionestipendio") = PosizioneStipendio
            RwServRPensione1997("importoadpersonam") = ImportoAdPersonam

            RwServRPensione1997("importoaggiuntivopensione") = SommaImportoPointGriglia
            DsArcPensDip.Tables!ServiziRuolo.Rows.Add(RwServRPensione1997)
        End If

        ' The label text must convert to a date; if it does not, ErrPers stops the save before the
        ' database is reached.
        DataInizio = CDate(Etiprossimocambio.Text)
        AnnoClasseSuccessivo = CInt(DsInquadramenti.Tables("Inquadro96").Rows(0)("AnnoClasseSuccessivaAssegnata"))
        NomeClasseSuccessivo = DsInquadramenti.Tables("Inquadro96").Rows(0)("NomeClasseSuccessivaAssegnata")

        DataProssimoCambio = DsInquadramenti.Tables("Inquadro96").Rows(0)("DataProssimoCambio")


        ImportoAdPersonam = 0
        SommaImportoPointGriglia = 0
        PosizioneStipendio = 0
        ' The final row starts on DataProssimoCambio from the dataset, with the next class year
        ' and name, and sets ad personam, position and pension amounts back to zero.
        RwServRSuccessivo = DsArcPensDip.Tables!ServiziRuolo.NewRow()

        RwServRSuccessivo("CodiceLavoratore") = CodLavoratore
        RwServRSuccessivo("DataInizio") = DataProssimoCambio
        RwServRSuccessivo("CodiceMansione") = Me.CmbTipoMansione.SelectedValue
        RwServRSuccessivo("Codicemotivazione") = 100
        RwServRSuccessivo("OrarioSvolto") = OrarioSvolto
        RwServRSuccessivo("AnnoClasseStipendio") = AnnoClasseSuccessivo
        RwServRSuccessivo("NomeClasseStipendio") = NomeClasseSuccessivo
        RwServRSuccessivo("posizionestipendio") = 0
        RwServRSuccessivo("importoadpersonam") = 0
        RwServRSuccessivo("importoaggiuntivopensione") = 0
        DsArcPensDip.Tables!ServiziRuolo.Rows.Add(RwServRSuccessivo)

        ' One Update sends both the deletions and the new rows; if it throws, ErrPers closes the
        ' connection and the pending changes stay in the table.
        CnPensDip.Open()
        DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
        CnPensDip.Close()

        ' Marks the remaining rows as unchanged so that a later Update does not send them again.
        DsArcPensDip.Tables!ServiziRuolo.AcceptChanges()

        Exit Sub
ErrPers:
        ' Every error number takes the same path: show the error, close the connection if it is
        ' open, and leave.
        Select Case Err.Number
            Case Else
                ShowError()
                If CnPensDip.State = ConnectionState.Open Then CnPensDip.Close()
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Returns False only when there is no employee code; otherwise it creates the Anagrafe record
    ''' when it is missing and returns True.
    ''' </summary>
    Friend Function ControlloMemorizzazione() As Boolean
        Dim CodLavoratore As String
        Dim RwAnagraf As DataRow

        CodLavoratore = DatiAnagrafe.CodiceDipende

        If CodLavoratore = "" Then

            MsgBox("Nessun codice lavoratore, impossibile continuare", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        ' Rows.Find looks the code up by the table's primary key, which must be defined on
        ' Anagrafe.
        RwAnagraf = DsArcPensDip.Tables!Anagrafe.Rows.Find(CodLavoratore)

        If RwAnagraf Is Nothing Then
            SalvaDipende(CodLavoratore, "", 0)
        End If

        Return True
    End Function
End Class
