' Lets the user pick an employee from the in-memory registry table and make it the current one, or
' delete, export or search registry rows. Load puts a sorted, read-only view over the shared
' dataset and binds it to the grid and the navigator through a single binding source. Every button
' reads the selected row through that binding source's Current item. Choosing an employee loads it
' and refreshes dependent forms and settings, while deleting an employee writes the removal to the
' database through the shared adapter and reloads the service records.
Imports System.Data.OleDb
Public Class FrmScegliDipende
    ''' <summary>
    ''' Every handler sees only the rows this view's filter lets through, because the grid and the
    ''' navigator are both bound to it.
    ''' </summary>
    Private DvAnagrafe As New DataView
    Dim DaAnagrafeCorrente As New OleDbDataAdapter
    Dim AnagrafeBindingSource As New BindingSource
    Private Sub FrmScegliDipende_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DvAnagrafe.Table = DsArcPensDip.Tables("Anagrafe")
            DvAnagrafe.Sort = "Cognome, Nome"
            ' This hides the placeholder codes NESSUNO and CoBak so they cannot be chosen or
            ' deleted. Without wildcards, LIKE here matches the whole value.
            DvAnagrafe.RowFilter = "(codicelavoratore not like 'NESSUNO') and (codicelavoratore not like 'CoBak')"
        Catch exnull As NullReferenceException
            ' This reports a null reference only on the status bar, and the row count check below
            ' still runs.
            MsgBar("Servizi non di ruolo non trovati", 0)
        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")
        End Try


        ' When the view has no rows, the grid is left unbound.
        If DvAnagrafe.Count = 0 Then
            MsgBox("Nessun dato in memoria", vbCritical, "Attenzione")
        Else
            'disabilita inserimento e modifica dal control
            DvAnagrafe.AllowNew = False
            ' The grid can't add or edit rows, so deletion is the only change it can make, through
            ' RemoveAt or the navigator.
            DvAnagrafe.AllowEdit = False

            ' associazione struttura e maschera
            AnagrafeBindingSource.DataSource = DvAnagrafe
            BdvAnagrafe.BindingSource = AnagrafeBindingSource
            ' The columns come from the grid's own definitions, not from the table.
            GrdDipende.AutoGenerateColumns = False
            GrdDipende.DataSource = AnagrafeBindingSource
            GrdDipende.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs this same handler, and the sender decides at the end whether
    ''' the form closes.
    ''' </summary>
    Private Sub CmdScegli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdScegli.Click, GrdDipende.DoubleClick
        '-----------------------------------------------------
        'controlla valore dipendente, se diverso da nessuno
        'chiede se salvare
        '-----------------------------------------------------
        Dim _CodiceDaSalvare As String = DatiAnagrafe.CodiceDipende
        ' An unsaved employee sits under code NESSUNO with a surname filled in. If it isn't saved
        ' here, CancellaDipende below removes it.
        If _CodiceDaSalvare = "NESSUNO" _
            And DatiAnagrafe.Cognome.Trim > "" _
            Then
            If MsgBox("Dato in memoria non salvato, lo salvo?", vbYesNo, "Attenzione") = vbYes Then
                'salva e non propone anagrafe
                SalvaDipende("ProvaSa", "Nessuno", 0)
            End If
        End If
        '-----------------------------------------------------
        Try
            Dim _Codice As String
            _Codice = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
            ' Picking the employee already in use stops here, before anything is reloaded,
            ' disposed or deleted.
            If _Codice = _CodiceDaSalvare Then
                MsgBox("Il codice scelto è uguale a quello in uso", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            Else
                'prima dichiara quale è il dipendente corrente 
                LeggeDipende(_Codice)
                ' LeggeDipende has to run first, so that the registry form refreshes from the
                ' newly loaded data.
                FrmAnagrafe.AggiornaControlli()
                ' These forms are disposed through their default instances, as Nuovo does, so the
                ' next reference creates fresh forms for the chosen employee.
                FrmServiziUtiliPensione.Dispose()
                FrmServiziRuolo.Dispose()
                ScrivePensSET() 'scrive il codice nella cartella di lavoro
                ' This writes the chosen code into the application's settings store under
                ' RegSezione and RegApplicazione.
                SaveSetting(RegSezione, RegApplicazione, "CodiceDipende", _Codice) ' aggiorna osservatore
                'aggiorna nomeclassestipendio se diversa
                AggiornaNomeClasseServiziRuolo(_Codice)
            End If
        Catch ex As Exception
            MostraErrore(ex, "Carica dati", "")
        Finally
            ' The status bar shows whatever code is current afterwards, even if loading failed
            ' partway.
            MdiFrmBase.BarraStato.Panels.Item(2).Text = DatiAnagrafe.CodiceDipende
        End Try
        'elimina l'eventuale dipendente senza dati
        '----------------------------------------
        CancellaDipende("Nessuno")
        ' This runs on every path except the early exit for an unchanged code.
        If AggiornaCarriera() Then MsgBar("", 1)

        ' The name is read late-bound from the sender, and the grid's name differs, so a
        ' double-click leaves the form open.
        If sender.name = "CmdScegli" Then Me.Close()
    End Sub

    Private Sub CmdElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdElimina.Click
        Dim _Codice As String
        Dim _Risp As DialogResult
        Dim _Riga As DataRow

        _Risp = MsgBox("Sicuro di voler eliminare il dato ", MsgBoxStyle.OkCancel, "ATTENZIONE")
        ' Only Cancel stops here; any other answer goes on to delete.
        If _Risp = DialogResult.Cancel Then Exit Sub

        'estrae il codice della riga corrente
        _Codice = Me.BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
        Dim _Posizionedaeliminare As Integer
        Try
            _Posizionedaeliminare = Me.BdvAnagrafe.BindingSource.Position
            ' Removing through the binding source marks the underlying DataRow as Deleted, and
            ' Update then sends that deletion to the database.
            BdvAnagrafe.BindingSource.RemoveAt(_Posizionedaeliminare)
            BdvAnagrafe.BindingSource.EndEdit()
            GrdDipende.EndEdit()
            CnPensDip.Open()
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            ' This runs only if Update succeeded; otherwise the row stays marked Deleted in the
            ' table.
            DsArcPensDip.Tables("Anagrafe").AcceptChanges()
            DsArcPensDip.AcceptChanges()
        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")
        Finally
            CnPensDip.Close()
        End Try
        ' controllo
        _Riga = DsArcPensDip.Tables("Anagrafe").Rows.Find(_Codice)
        If _Riga Is Nothing Then
            MsgBar("Cancellazione effettuata", 0)
        End If
        'come in un processo iterativo rilegge ricominciando dal primo
        '--------------------------------------------------------
        DsArcPensDip.Tables("ServiziRuolo").Clear()
        Try
            CnPensDip.Open()
            DaServiziRuolo.Fill(DsArcPensDip, "ServiziRuolo")
            CnPensDip.Close()
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio anagrafe", "")
        End Try
        ' With no rows left, the delete button is disabled.
        If DvAnagrafe.Count = 0 Then CmdElimina.Enabled = False
        GrdDipende.Focus()
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click

        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' The navigator's delete button has already removed the current row, so this handler only
    ''' saves that change and accepts it.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            CnPensDip.Open()
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            DsArcPensDip.Tables("Anagrafe").AcceptChanges()
            DsArcPensDip.AcceptChanges()
        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")
        Finally
            CnPensDip.Close()
        End Try
    End Sub

    Private Sub CmdEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEsporta.Click
        Dim _Codice, _Cognome, _Nome As String
        Try
            _Codice = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
            _Cognome = BdvAnagrafe.BindingSource.Current("Cognome")
            _Nome = BdvAnagrafe.BindingSource.Current("Nome")

            If MsgBox("Esporto i dati di " & _Cognome & " " & _Nome & "?", MsgBoxStyle.OkCancel, "Attenzione") = MsgBoxResult.Ok Then
                BackupArchivi(_Codice, "XLS")
            Else
                MsgBox("Azione Annullata ", MsgBoxStyle.OkOnly, "Attenzione")
                Exit Sub
            End If
        Catch ex As Exception
            MostraErrore(ex, "Esporta Dato", "")
        End Try
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Try
            Dim cd As String
            cd = Me.ToolStripTextBox1.Text
            Me.DvAnagrafe.RowFilter = ""
            ' For example, typing O'B gives Cognome Like 'O''B%', and empty text gives Like '%',
            ' which matches every row. This replaces the Load filter, so the NESSUNO and CoBak
            ' rows become visible once the user types.
            Me.DvAnagrafe.RowFilter = "Cognome Like '" & cd.Replace("'", "''") & "%'"
        Catch ex As Exception
            MostraErrore(ex, "Filtra per cognome", "")
            ' After an error the view shows all rows.
            Me.DvAnagrafe.RowFilter = ""
        End Try
    End Sub
    ''' <summary>
    ''' This goes through the chosen employee's service rows and renames the salary class of each
    ''' row that starts on or after DataFine95 and still holds 'NN', using Nomeclasse95 with the
    ''' row's start date and class year. The code is passed ByRef but is only read.
    ''' </summary>
    Private Sub AggiornaNomeClasseServiziRuolo(ByRef _Codice As String)
        Try
            Dim DvServiziRuolo As New DataView(DsArcPensDip.ServiziRuolo)
            ' Only rows whose code matches it exactly are kept.
            DvServiziRuolo.RowFilter = "codicelavoratore = '" & _Codice.Replace("'", "''") & "'"
            For Each rigav As DataRowView In DvServiziRuolo
                Try
                    Dim _DataInizio As Date
                    Dim _Annoclasse As Integer
                    Dim _NomeClasse As String
                    _DataInizio = rigav.Item("DataInizio")
                    _Annoclasse = rigav.Item("AnnoClasseStipendio")
                    _NomeClasse = rigav.Item("NomeClasseStipendio")
                    ' The comparison is against the four-character text 'NN', quotes included.
                    If _DataInizio >= DataFine95 And _NomeClasse = "'NN'" Then
                        rigav.Item("NomeClasseStipendio") = Nomeclasse95(_DataInizio, _Annoclasse)
                    End If
                Catch ex As Exception
                    ' A row whose fields fail to convert is reported with its code, and the loop
                    ' moves on to the next row.
                    MostraErrore(ex, "Aggiorna Motivazione ", rigav.Item("CodiceLavoratore"))
                End Try
            Next
        Catch
        End Try
    End Sub

End Class
