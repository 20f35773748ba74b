''' <summary>
''' Shows, for each birth year from 1950 to 1987 and each month, the date that ClsDatePensionamento
''' computes for someone born on the first of that month, in a grid with one row per year. On load
''' the form builds a DataTable with a year column and twelve month columns, binds it to
''' GrdDateNascita through columns it builds by hand, and then fills it. The table field is the
''' state these steps share, so they must run in that order. Clicking any status-bar panel swaps the
''' "Sesso" panel text between M and F and refills the table, because that panel text is what the
''' calculation is given as the sex.
''' </summary>
Public Class FrmDatePensionamento
    ''' <summary>
    ''' Bound to the grid. It holds Anno at index 0 and Gennaio to Dicembre at indexes 1 to 12, so
    ''' each month column's index equals its month number.
    ''' </summary>
    Private TbTipoDatePensioneVecchiaia As DataTable
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmDatePensionamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The table must exist before CreaDataGidView assigns it as the grid's DataSource;
        ' otherwise the grid would be bound to Nothing and the rows loaded afterwards would never
        ' show.
        CreaTabellaDatePensionamento()
        CreaDataGidView()

        CaricadatiInTabella()
    End Sub
    ''' <summary>
    ''' Builds a new table on each call, replacing any earlier one, in the column order that the
    ''' loader's month indexes rely on.
    ''' </summary>
    Private Sub CreaTabellaDatePensionamento()
        TbTipoDatePensioneVecchiaia = New DataTable("DatePensioneVecchiaia")
        Dim colonna As DataColumn

        Try
            colonna = New DataColumn("Anno")
            ' Int16 is wide enough for the years 1950 to 1987 that the loader writes; the Integer
            ' year assigned to this column is converted by the DataColumn.
            colonna.DataType = Type.GetType("System.Int16")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)


            colonna = New DataColumn("Gennaio")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            colonna = New DataColumn("Febbraio")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            colonna = New DataColumn("Marzo")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            colonna = New DataColumn("Aprile")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            colonna = New DataColumn("Maggio")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)


            colonna = New DataColumn("Giugno")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            colonna = New DataColumn("Luglio")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            colonna = New DataColumn("Agosto")
            colonna.DataType = Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(colonna)

            ' These four calls do the same as the explicit DataColumn steps above, in one call
            ' each. They must stay after Agosto so the months keep indexes 9 to 12.
            TbTipoDatePensioneVecchiaia.Columns.Add("Settembre", Type.GetType("System.DateTime"))
            TbTipoDatePensioneVecchiaia.Columns.Add("Ottobre", Type.GetType("System.DateTime"))
            TbTipoDatePensioneVecchiaia.Columns.Add("Novembre", Type.GetType("System.DateTime"))
            TbTipoDatePensioneVecchiaia.Columns.Add("Dicembre", Type.GetType("System.DateTime"))

        Catch ex As Exception
            ' A failure is reported, and the table keeps only the columns added before the error.
            MostraErrore(ex, "CreaTabella DateNascita", "")
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Builds the grid columns by hand so that each column can have its own width, short date
    ''' format and centred alignment.
    ''' </summary>
    Private Sub CreaDataGidView()
        Dim ddAnno As DataGridViewTextBoxColumn


        Dim stileCella As Font
        stileCella = New Font("Arial", 9, FontStyle.Regular)
        Try
            ' Turned off before binding so the grid does not create its own columns from the
            ' table; each column added below is matched to a table column by DataPropertyName.
            GrdDateNascita.AutoGenerateColumns = False
            GrdDateNascita.Columns.Clear()
            GrdDateNascita.DataSource = TbTipoDatePensioneVecchiaia
            GrdDateNascita.DefaultCellStyle.Font = stileCella

            ddAnno = New DataGridViewTextBoxColumn
            ddAnno.DataPropertyName = "Anno"
            ddAnno.HeaderText = "Anno"
            ddAnno.Name = "Anno"
            ddAnno.Width = 50
            ddAnno.Visible = True
            ddAnno.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddAnno)

            Dim ddMese As DataGridViewTextBoxColumn
            Dim cNome As String
            cNome = "Gennaio"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ' The "d" format shows the stored DateTime as a short date in the current culture.
            ' Cells that were left as DBNull show blank.
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Febbraio"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Marzo"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Aprile"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Maggio"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Giugno"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Luglio"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Agosto"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Settembre"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Ottobre"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Novembre"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

            cNome = "Dicembre"
            ddMese = New DataGridViewTextBoxColumn
            ddMese.DataPropertyName = cNome
            ddMese.HeaderText = cNome
            ddMese.Name = cNome
            ddMese.Width = 90
            ddMese.Visible = True
            ddMese.DefaultCellStyle.Format = "d"
            ddMese.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            GrdDateNascita.Columns.Add(ddMese)

        Catch ex As Exception
            MostraErrore(ex, "CreaDataGridView DateNascita", "")
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Fills one row per birth year. A single ClsDatePensionamento is reused: its inputs are set
    ''' once, and only its birth date changes from cell to cell.
    ''' </summary>
    Private Sub CaricadatiInTabella()

        Dim AnnoDa As Integer, AnnoA As Integer, Anno As Integer, Mese As Integer
        Dim [cDate] As DateTime
        Dim NuovaRiga As DataRow

        Dim Calcolo As ClsDatePensionamento

        Calcolo = New ClsDatePensionamento
        Calcolo.C_RequisitiPensioneVecchiaia = VbAvvioPensione.DsArchivi.RequisitiPensioneVecchiaia
        Calcolo.DataImmissioneEconomica(False) = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica

        AnnoDa = 1950
        ' 1950 plus 37 gives 1987, and the For loop includes both ends, so 38 rows are added.
        AnnoA = AnnoDa + 37

        ' Read on every load, so after the status-bar toggle the new panel text is the value used.
        Calcolo.Sesso = BarraStato.Panels("Sesso").Text


        ' Cleared first because the status-bar click calls this method again; without it, each
        ' reload would append another 38 rows.
        TbTipoDatePensioneVecchiaia.Clear()

        For Anno = AnnoDa To AnnoA
            Try
                'Aggiungo Righe di caratteristiche
                NuovaRiga = TbTipoDatePensioneVecchiaia.NewRow

                NuovaRiga.Item("Anno") = Anno
                For Mese = 1 To 12
                    ' The birth date is the first of the month. For example, Anno 1960 and Mese 3
                    ' give 1 March 1960, and that result goes into column 3, Marzo.
                    [cDate] = DateSerial(Anno, Mese, 1)

                    Calcolo.C_Eta.DataNascita = [cDate]
                    Calcolo.RicalcolaDatePensione()
                    ' Only a date later than DataErrata is stored; otherwise the cell stays DBNull
                    ' and shows empty.
                    If Calcolo.DataPensioneVecchiaia > Calcolo.DataErrata Then
                        Dim dDate As DateTime
                        dDate = Calcolo.DataPensioneVecchiaia
                        NuovaRiga.Item(Mese) = dDate
                    End If
                Next Mese
                ' The row is added only after all twelve months succeed. If any call throws, that
                ' year's row is dropped, the error is shown, and the loop moves on to the next
                ' year.
                TbTipoDatePensioneVecchiaia.Rows.Add(NuovaRiga)

            Catch ex As Exception
                MostraErrore(ex, "Attenzione", "")
            Finally
            End Try
        Next Anno


    End Sub

    ''' <summary>
    ''' Runs for a click on any panel, not only Sesso. Any text other than "M", including empty
    ''' text, becomes "M".
    ''' </summary>
    Private Sub BarraStato_PanelClick(sender As Object, e As StatusBarPanelClickEventArgs) Handles BarraStato.PanelClick

        If BarraStato.Panels("Sesso").Text = "M" Then
            BarraStato.Panels("Sesso").Text = "F"
        Else
            BarraStato.Panels("Sesso").Text = "M"

        End If
        ' Recomputes the whole grid using the new sex.
        CaricadatiInTabella()
    End Sub
End Class
