' Shows the table names of several shared DataSets held in VbAvvioPensione, one list per tab, and
' binds the table chosen in a list to that tab's grid. On load the lists are filled, then the
' first grid is bound to a fixed table. Saving pushes pending changes of the table chosen in the
' first list back through the shared connection CnPensDip. Exporting writes the table shown on the
' current tab to an XML file in a folder the user picks. On the second tab, every table of
' DsCalcoli is also copied into an Excel workbook.
Imports System.Data.OleDb
Imports System.IO
Public Class FrmTabelle
    ''' <summary>
    ''' Adding items selects nothing, so no list handler fires while the lists are filled, and the
    ''' binding that follows is the only one made at load.
    ''' </summary>
    Private Sub FrmTabelle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreaDataSet()
        InizializzaBinding()
    End Sub
    ''' <summary>
    ''' Each list holds its DataSet's table names in table order, so a list position equals the
    ''' table index. A DataSet with no tables leaves its list empty because the loop runs from 0 to
    ''' -1.
    ''' </summary>
    Private Sub CreaDataSet()
        Dim i1 As Integer = 0
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim l As Integer = 0
        Dim m As Integer = 0
        Dim n As Integer = 0
        Dim o As Integer = 0
        i1 = VbAvvioPensione.DsArcPensDip.Tables.Count
        For i = 0 To i1 - 1
            LstTabelleDataset.Items.Add(VbAvvioPensione.DsArcPensDip.Tables(i).TableName)
        Next
        i1 = VbAvvioPensione.DsCalcoli.Tables.Count
        For j = 0 To i1 - 1
            LstDsCalcoli.Items.Add(VbAvvioPensione.DsCalcoli.Tables(j).TableName)
        Next
        i1 = VbAvvioPensione.DsArchivi.Tables.Count
        For k = 0 To i1 - 1
            LstDsArchivi.Items.Add(VbAvvioPensione.DsArchivi.Tables(k).TableName)
        Next
        i1 = VbAvvioPensione.DsPensione.Tables.Count
        For l = 0 To i1 - 1
            LstDsPensione.Items.Add(VbAvvioPensione.DsPensione.Tables(l).TableName)
        Next
        i1 = VbAvvioPensione.DsStipendi.Tables.Count
        For m = 0 To i1 - 1
            LstDsStipendi.Items.Add(VbAvvioPensione.DsStipendi.Tables(m).TableName)
        Next
        i1 = VbAvvioPensione.DsCarriera.Tables.Count
        For n = 0 To i1 - 1
            LstDsCarriera.Items.Add(VbAvvioPensione.DsCarriera.Tables(n).TableName)
        Next
        i1 = VbAvvioPensione.DsRiepilogoStipendi.Tables.Count
        ' n is reused from the previous loop; For resets it to 0, so the counts do not mix.
        For n = 0 To i1 - 1
            LstRiepilogoStipendi.Items.Add(VbAvvioPensione.DsRiepilogoStipendi.Tables(n).TableName)
        Next
        i1 = VbAvvioPensione.DsResoconti.Tables.Count
        For o = 0 To i1 - 1
            LstResoconti.Items.Add(VbAvvioPensione.DsResoconti.Tables(o).TableName)
        Next

    End Sub
    Private Sub InizializzaBinding()
        ' Default content of the first grid before any selection; the lookup is by table name in
        ' DsStipendi, while the first list shows DsArcPensDip.
        GrdTabelle.DataSource = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo")

    End Sub
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Handles both Click and SelectedIndexChanged, so one selection can rebind the grid twice; the
    ''' Nothing check covers a click that leaves no item selected.
    ''' </summary>
    Private Sub LstTabelleDataset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstTabelleDataset.Click, LstTabelleDataset.SelectedIndexChanged
        Dim NomeTabella As String
        If LstTabelleDataset.SelectedItem Is Nothing Then Exit Sub
        NomeTabella = LstTabelleDataset.SelectedItem.ToString
        GrdTabelle.DataSource = VbAvvioPensione.DsArcPensDip.Tables(NomeTabella)
    End Sub
    ''' <summary>
    ''' The name is looked up in the same DataSet the list was filled from, so every listed name
    ''' resolves.
    ''' </summary>
    Private Sub LstDsCalcoli_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstDsCalcoli.SelectedIndexChanged
        Dim NomeTabella As String
        NomeTabella = LstDsCalcoli.SelectedItem.ToString
        GrdCalcoli.DataSource = VbAvvioPensione.DsCalcoli.Tables(NomeTabella)

    End Sub
    Private Sub LstDsArchivi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstDsArchivi.SelectedIndexChanged
        Dim NomeTabella As String
        ' sender is the list that raised the event, read late-bound, which relies on Option Strict
        ' being off.
        NomeTabella = sender.SelectedItem.ToString
        GrdArchivi.DataSource = VbAvvioPensione.DsArchivi.Tables(NomeTabella)

    End Sub
    Private Sub LstDsPensione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstDsPensione.SelectedIndexChanged
        Dim NomeTabella As String
        NomeTabella = sender.SelectedItem.ToString
        GrdPensione.DataSource = VbAvvioPensione.DsPensione.Tables(NomeTabella)

    End Sub
    Private Sub LstDsStipendi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstDsStipendi.SelectedIndexChanged
        Dim NomeTabella As String
        NomeTabella = sender.SelectedItem.ToString
        GrdStipendi.DataSource = VbAvvioPensione.DsStipendi.Tables(NomeTabella)

    End Sub
    Private Sub LstDsCarriera_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstDsCarriera.SelectedIndexChanged
        Dim NomeTabella As String
        NomeTabella = sender.SelectedItem.ToString
        GrdCarriera.DataSource = VbAvvioPensione.DsCarriera.Tables(NomeTabella)

    End Sub
    Private Sub LstResoconti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstResoconti.SelectedIndexChanged
        Dim NomeTabella As String
        NomeTabella = LstResoconti.SelectedItem.ToString
        GrdResoconti.DataSource = VbAvvioPensione.DsResoconti.Tables(NomeTabella)

    End Sub
    Private Sub CmdChiudi_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only tables of DsArcPensDip chosen in the first list can be saved, whatever tab is showing.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Dim NomeTabella As String
        Dim maxrighe As String
        Dim comando As OleDbCommand
        Dim comandosel As String

        ' Saving does nothing while the tab control is disabled.
        If TabCcontrol1.Enabled = False Then
            Exit Sub
        End If
        If LstTabelleDataset.SelectedItem Is Nothing Then Exit Sub
        NomeTabella = LstTabelleDataset.SelectedItem.ToString
        maxrighe = ""
        Dim TableAdapter As New System.Data.OleDb.OleDbDataAdapter()

        ' Square brackets let table names that contain spaces be used in the query.
        comandosel = "SELECT * FROM [" & NomeTabella & "]"
        comando = New OleDbCommand(comandosel, VbAvvioPensione.CnPensDip)
        TableAdapter.SelectCommand = comando
        TableAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey

        ' CreaComandi is given the adapter after its select command is set and before Update runs.
        VBGenerali.CreaComandi(TableAdapter)
        Try
            ' The connection is opened here and closed in Finally, so it is closed again whether
            ' Update succeeds or throws.
            VbAvvioPensione.CnPensDip.Open()
            TableAdapter.Update(VbAvvioPensione.DsArcPensDip, NomeTabella)
            ' Reached only if Update did not throw, so on an error the rows keep their pending
            ' changes and can be saved again.
            VbAvvioPensione.DsArcPensDip.Tables(NomeTabella).AcceptChanges()

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Errore in salvataggio", "")


        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Opens a folder picker starting at CartellaArchivi. Only on OK is the chosen path written
    ''' into Cartella and True returned; otherwise a message is shown and Cartella keeps its value.
    ''' </summary>
    Private Function TrovaCartellaPerArchivio(ByRef Cartella As String, ByVal Archivioest As String) As Boolean
        Dim fbd As New FolderBrowserDialog
        fbd.Description = "Scegliere la cartella di memorizzazione, file: " & Archivioest
        fbd.SelectedPath = VbAvvioPensione.CartellaArchivi
        If fbd.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Return False
        End If
        Cartella = fbd.SelectedPath
        Return True
    End Function
    ''' <summary>
    ''' Writes the table bound to the grid of the current tab as XML; tabs with an index above 4
    ''' write nothing.
    ''' </summary>
    Private Sub CmdEsportaArchivio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEsportaArchivio.Click
        Dim d1 As Date
        Dim Percorso As String
        Dim NomeTabella As String
        Dim NomeFileXml As String
        '-------------------------------
        d1 = Today
        ' Starting value only; the ByRef call replaces it with the chosen folder.
        Percorso = VbAvvioPensione.CartellaArchivi
        If TrovaCartellaPerArchivio(Percorso, "") = False Then
            Exit Sub
        End If
        Try
            If TabCcontrol1.SelectedIndex = 0 Then
                ' DataTable.ToString returns the table name, used for the file name; the table
                ' bound to the grid is written directly.
                NomeTabella = GrdTabelle.DataSource.ToString
                ' The file name is the table name, a space and today's date as an OLE Automation
                ' day number, with no extension; for a table "Aliquote" and a day number of 45000,
                ' it is "Aliquote 45000".
                NomeFileXml = Percorso & "\" & NomeTabella & " " & d1.ToOADate.ToString
                ' The True argument of DataTable.WriteXml writes the table together with its
                ' descendant tables through relations.
                CType(GrdTabelle.DataSource, DataTable).WriteXml(NomeFileXml, True)

            ElseIf TabCcontrol1.SelectedIndex = 1 Then
                ' The grid must already have been bound by a list selection. ToString of the data
                ' source gives the table name only when the source is a DataTable.
                NomeTabella = GrdCalcoli.DataSource.ToString
                NomeFileXml = Percorso & "\" & NomeTabella & " " & d1.ToOADate.ToString
                VbAvvioPensione.DsCalcoli.Tables(NomeTabella).WriteXml(NomeFileXml, True)
                ' This tab also backs up the whole DsCalcoli as a workbook, with a second folder
                ' dialog.
                BackupArchivi(VbAvvioPensione.DsCalcoli, "XLS")

            ElseIf TabCcontrol1.SelectedIndex = 2 Then
                NomeTabella = GrdArchivi.DataSource.ToString
                NomeFileXml = Percorso & "\" & NomeTabella & " " & d1.ToOADate.ToString
                VbAvvioPensione.DsArchivi.Tables(NomeTabella).WriteXml(NomeFileXml, True)

            ElseIf TabCcontrol1.SelectedIndex = 3 Then
                NomeTabella = GrdPensione.DataSource.ToString
                NomeFileXml = Percorso & "\" & NomeTabella & " " & d1.ToOADate.ToString
                VbAvvioPensione.DsPensione.Tables(NomeTabella).WriteXml(NomeFileXml, True)

            ElseIf TabCcontrol1.SelectedIndex = 4 Then
                NomeTabella = GrdStipendi.DataSource.ToString
                NomeFileXml = Percorso & "\" & NomeTabella & " " & d1.ToOADate.ToString
                VbAvvioPensione.DsStipendi.Tables(NomeTabella).WriteXml(NomeFileXml, True)
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva in XML", "")
        End Try

    End Sub

    ''' <summary>
    ''' Copies each table of Ds into a worksheet of one Excel workbook. The copy runs as one SELECT
    ''' INTO per table, so the rows come from the database tables with those names, not from the
    ''' rows held in memory.
    ''' </summary>
    Private Sub BackupArchivi(ByVal Ds As DataSet, Optional ByVal TipoFile As String = "XLS")
        Dim DestExls As String
        Dim Cartella As String
        Dim NomeArc As String
        NomeArc = Ds.DataSetName
        Dim OggiOra As Date = Today
        ' The workbook name is the DataSet name, an underscore and today's OLE Automation day
        ' number; for example, "DsCalcoli_45000".
        DestExls = NomeArc & "_" & OggiOra.ToOADate.ToString
        If NomeArc <> "" Then
            DestExls = NomeArc & "_" & OggiOra.ToOADate.ToString
        End If

        Cartella = VbAvvioPensione.CartellaArchivi


        Dim fbd1 As New FolderBrowserDialog

        fbd1.Description = "Scegliere la cartella di memorizzazione, file: " & DestExls
        fbd1.SelectedPath = VbAvvioPensione.CartellaArchivi
        If fbd1.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If
        Cartella = fbd1.SelectedPath
        Dim dest As String
        Try
            dest = Cartella & "\" & DestExls & ".XLS"
            If System.IO.File.Exists(dest) Then
                Dim scegli As MsgBoxResult
                ' Yes deletes the existing file and No cancels the save. Cancel appends "0" and
                ' writes a new file beside the old one, so "DsCalcoli_45000" becomes
                ' "DsCalcoli_450000".
                scegli = MsgBox("File presente, lo cancello?", MsgBoxStyle.YesNoCancel, "Attenzione")
                If scegli = MsgBoxResult.No Then
                    MsgBox("Salvataggio NON effettuato")
                    Exit Sub
                End If
                If scegli = MsgBoxResult.Cancel Then
                    DestExls = DestExls & "0"
                Else
                    System.IO.File.Delete(dest)
                End If
            End If
        Catch eccPath As Exception
            VBGenerali.MostraErrore(eccPath, "Trova archivi", "")
            Exit Sub
        End Try
        Dim Riuscito As Boolean = True
        ' A separate connection is built from StringaConPensDip, so the source tables are read
        ' from that database.
        Dim Cn1 As New OleDbConnection
        Cn1.ConnectionString = VbAvvioPensione.StringaConPensDip
        ' Opened before the Try, so a failed open leaves this method; when the call comes from
        ' CmdEsportaArchivio_Click, that handler's Try reports it.
        Cn1.Open()
        Try


            Dim dtTable As DataTable
            For Each dtTable In Ds.Tables
                Dim NomeTab As String = dtTable.ToString
                Dim DestEffettiva As String
                ' Gives a target of the form "[Excel 8.0;Database=folder\name.XLS].[table]", so
                ' each table becomes a sheet named after it in the same workbook.
                DestEffettiva = Cartella & "\" & DestExls & ".XLS].[" & NomeTab & "] "
                Dim Desttipo As String
                Dim Comandoadd As String
                Dim cmd As System.Data.OleDb.OleDbCommand
                Desttipo = "[Excel 8.0;Database=" & DestEffettiva
                Comandoadd = "select *  into " & Desttipo & " from [" & NomeTab & "]"
                cmd = New OleDbCommand(Comandoadd, Cn1)
                ' A failed table is reported and clears Riuscito, but the loop goes on with the
                ' remaining tables.
                Try
                    cmd.ExecuteNonQuery()

                Catch ecc As Exception
                    Riuscito = False
                    MsgBox(ecc.Message, MsgBoxStyle.Critical, "Salva Anagrafe ")
                End Try

            Next
            Cn1.Close()
        Catch ecco As Exception
            Riuscito = False
            MsgBox(ecco.Message, MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            ' Closes the connection if an error left it open.
            If Cn1.State = ConnectionState.Open Then Cn1.Close()

        End Try
        ' This message is shown only if every table was copied.
        If Riuscito Then MsgBox("Salvataggio effettuato")
    End Sub

    ''' <summary>
    ''' Binds the summary grid to the chosen table of DsRiepilogoStipendi, looked up by the name
    ''' shown in the list.
    ''' </summary>
    Private Sub LstRiepilogoStipendi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstRiepilogoStipendi.SelectedIndexChanged
        Dim NomeTabella As String
        NomeTabella = LstRiepilogoStipendi.SelectedItem.ToString
        GrdRiepilogoStipendi.DataSource = VbAvvioPensione.DsRiepilogoStipendi.Tables(NomeTabella)

    End Sub
End Class
