' Loads three pension lookup tables from the shared OleDb connection CnIrpef into one DataSet,
' shows each in its own grid, and saves the table on the selected tab. On load, CreaDataset fills
' the DataSet and each grid is bound to its table by name. CmdSalva picks the grid from the tab
' name, reads the table name back from that grid's data source, and pushes the table's changes
' through a new adapter. Both steps open CnIrpef around the database work and close it afterwards.
Imports System.Data.OleDb

Public Class FrmTabelleReversibilità

    Dim DvTabella As New DataView
    Dim DvRiduzionePensioneSuperstiti As New DataView
    Dim DvMisuraPensioneSuperstiti As New DataView
    Dim DvPensioneMinima As New DataView
    ''' <summary>
    ''' Shared by load and save: grid edits stay in these DataTables until CmdSalva writes them
    ''' back.
    ''' </summary>
    Dim DS As New DataSet()


    Private Sub Frmtabelle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CreaDataset()
        ' Grids bind straight to the DataTables, so editing a grid changes the rows in DS.
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("MisuraPensioneSuperstiti")
        GrdRiduzionePensioneSuperstiti.DataSource = DS.Tables("RiduzionePensioneSuperstiti")
        GrdPensioneMinima.DataSource = DS.Tables("PensioneMinima")

    End Sub

    Private Sub CreaDataset()
        Dim sql As String = "Select * from  RiduzionePensioneSuperstiti "
        Dim cmd As OleDbCommand = New OleDbCommand(sql, CnIrpef)
        Dim adapterRPS As OleDbDataAdapter = New OleDbDataAdapter
        adapterRPS.SelectCommand = cmd

        sql = "SELECT * FROM MisuraPensioneSuperstiti"
        Dim cmd1 As OleDbCommand = New OleDbCommand(sql, CnIrpef)
        Dim adapter1 As OleDbDataAdapter = New OleDbDataAdapter(cmd1)
        ' AddWithKey also imports primary key information, so rows in this table can be identified
        ' when they are saved.
        adapter1.MissingSchemaAction = MissingSchemaAction.AddWithKey

        sql = "SELECT * FROM PensioneMinima"
        Dim cmd2 As OleDbCommand = New OleDbCommand(sql, CnIrpef)
        Dim adapterPM As OleDbDataAdapter = New OleDbDataAdapter(cmd2)
        adapterPM.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Try
            ' Opening once keeps one connection across the three fills; the Finally block closes
            ' it even if a Fill fails, and tables already filled stay in DS.
            CnIrpef.Open()
            adapterRPS.Fill(DS, "RiduzionePensioneSuperstiti")
            adapter1.Fill(DS, "MisuraPensioneSuperstiti")
            adapterPM.Fill(DS, "PensioneMinima")
        Catch Ex As Exception
            MostraErrore(Ex, "Errore in caricamento", "")
        Finally
            CnIrpef.Close()
        End Try
    End Sub

    Private Sub CmdRiduzionePensioneSuperstiti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("RiduzionePensioneSuperstiti")
        GrdMisuraPensioneSuperstiti.Tag = "11"
    End Sub

    Private Sub CmdPensioneMInima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("PensioneMInima")
        GrdMisuraPensioneSuperstiti.Tag = "12"
    End Sub

    Private Sub CmdMansioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("Mansioni")
        GrdMisuraPensioneSuperstiti.Tag = "13"
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdCaricheSindacato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GrdMisuraPensioneSuperstiti.Tag = "14"
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click

        Dim qta, dati As String
        dati = ""
        ' The tab name chooses the grid, e.g. "Tab02" maps to GrdRiduzionePensioneSuperstiti; any
        ' other tab exits without saving.
        qta = TabControl1.SelectedTab.Name.ToString

        Select Case qta
            Case "Tab01"
                ' DataTable.ToString returns the TableName when no display expression is set, so
                ' dati becomes e.g. "MisuraPensioneSuperstiti", used both in the SQL and as the
                ' DataSet key.
                dati = GrdMisuraPensioneSuperstiti.DataSource.ToString
            Case "Tab02"
                dati = GrdRiduzionePensioneSuperstiti.DataSource.ToString
            Case "Tab03"
                dati = GrdPensioneMinima.DataSource.ToString
            Case Else
                Exit Sub
        End Select

        Dim SQL As String = ""
        Dim adapterRPNS As New OleDbDataAdapter

        SQL = "SELECT * FROM " & dati & ""
        Dim cmdRN As OleDbCommand = New OleDbCommand(SQL, CnIrpef)
        adapterRPNS.SelectCommand = cmdRN
        adapterRPNS.MissingSchemaAction = MissingSchemaAction.AddWithKey

        ' Update uses the adapter's insert, update and delete commands for changed rows, so
        ' CreaComandi receives the adapter before Update runs.
        CreaComandi(adapterRPNS)

        Try
            CnIrpef.Open()

            adapterRPNS.Update(DS, dati)
            ' Marks every row as unchanged so a repeated save does not resend the same edits.
            DS.Tables(dati).AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            CnIrpef.Close()
        End Try
    End Sub
End Class
