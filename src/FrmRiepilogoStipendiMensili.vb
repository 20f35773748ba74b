' Shows the monthly salary rows in a grid and lets the user switch the source table, filter by
' year, show extra columns and print. BdsStipendiMensili links the data to the grid and the
' navigator. The role box swaps its DataSource, and the year box sets its Filter. Printing starts
' in CmdStampa_Click, which sets up StampaTabella and opens a preview. The preview then calls
' StampaTabella_PrintPage once per page. Static counters in that handler carry the next row and
' page number from one call to the next and are reset after the last page.
Imports System.Drawing.Printing
''' <summary>
''' form per la verifica del contenuto della tabella dei dati stipendi mensili
''' </summary>
Public Class FrmRiepilogoStipendiMensili

    ''' <summary>
    ''' Riferimento a un oggetto PrintDocument
    ''' </summary>
    Private StampaTabella As New PrintDocument

    ''' <summary>
    ''' Oggetto BindingSource
    ''' </summary>
    ''' <remarks>E' il contenitore dei dati e effettua il collegamento 
    ''' tra il database, le finestre del programma e il datagridview</remarks>
    Dim BdsStipendiMensili As New BindingSource

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmRiepilogoStipendiMensili_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The navigator and the grid share one BindingSource, so moving through the navigator and
        ' the grid keeps them on the same row and filter.
        BdsStipendiMensili.DataSource = DsCalcoli.ImportiStipendiMensili
        BdvStipendiMensili.BindingSource = BdsStipendiMensili
        'datagridview
        GrdStipendiMensili.AutoGenerateColumns = False
        ' With AutoGenerateColumns off, the grid shows only its designed columns, filled from the
        ' source by their DataPropertyName.
        GrdStipendiMensili.DataSource = BdsStipendiMensili

        ' Selecting the first entry sets the role box's text, so the source table is chosen by the
        ' role handler from the start.
        ToolStripFiltraTipoRuolo.SelectedIndex = 0

    End Sub

    ''' <summary>
    '''  Prepara la stampa della tabella dei dati
    ''' </summary>
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim AnteprimaStampa As New ClsPrintPreviewDialogSelectPrinter

        With StampaTabella
            ' The printer and page settings are taken from DocumentoCampione, so this print uses
            ' the same printer and margins as other prints, with portrait forced next.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = False
            .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Stampa stipendi mensili"
        End With

        ' StampaTabella lives as long as the form, so each click would add one more handler.
        ' Removing it first keeps exactly one, otherwise every page would be drawn once per
        ' earlier click.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage

        AnteprimaStampa.Document = StampaTabella
        AnteprimaStampa.ShowDialog()
    End Sub

    ''' <summary>
    ''' Draws one page of the salary table. The caller keeps calling while HasMorePages is True, and
    ''' RigaAttuale and PaginaAttuale are Static so they survive between those calls. For example,
    ''' if a page ends on row 43, RigaAttuale becomes 44 and the next call starts there. Both
    ''' counters return to 0 after the last page, so a new print starts from the first row.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Const MaxRighe As Integer = 44
        Static RigaAttuale As Integer
        Static PaginaAttuale As Integer

        Dim RigaStampata As Integer = 0, TotRighe As Integer

        Dim FontIntestazione As Font

        Dim Carri() As TipoDatiStampa
        Dim NotaB() As TipoDatiStampa
        Dim MatriceD(,) As TipoDatiStampa

        Dim Colonne As Integer

        Dim xx As Integer, X2 As Integer
        Dim nomeCorrebe As String
        Dim StringaDefault As String
        Dim AllineamentoD As StringFormat

        Dim Larg As Integer

        '----------------------------------------
        'Preparazione delle intestazioni
        '----------------------------------------

        TotRighe = DsCalcoli.ImportiStipendiMensili.Rows.Count

        'imposto il tipo carattere da utilizzare nella stampa
        FontIntestazione = GrdStipendiMensili.DefaultCellStyle.Font

        ' The page being drawn takes the printer chosen for StampaTabella.
        With e.PageSettings

            .PrinterSettings = StampaTabella.PrinterSettings

        End With

        ReDim Carri(35)
        ReDim NotaB(7)

        'preparazione intestazioni
        Colonne = 9
        ' Row 0 of MatriceD holds the column headings and rows 1 to MaxRighe hold the body cells.
        ' Columns run from 0 to Colonne.
        ReDim MatriceD(MaxRighe, Colonne)

        RigaStampata = RigaAttuale
        ' The loop runs to Colonne inclusive: indexes 0 to 8 get a name, index 9 stays empty.
        For xx = 0 To Colonne
            nomeCorrebe = ""
            Larg = 0
            StringaDefault = ""
            AllineamentoD = New StringFormat
            ' Each case gives one printed column its field name, its heading and a width from
            ' TrasformainCentPollici. Index 9 matches no case, so its Nome stays empty and it is
            ' skipped when drawing.
            Select Case xx
                Case 0
                    nomeCorrebe = "CodiceDipende"
                    Larg = TrasformainCentPollici(15)
                    StringaDefault = "Codice"
                Case 1
                    nomeCorrebe = "Anno"
                    Larg = TrasformainCentPollici(15)
                    StringaDefault = "anno"
                Case 2
                    nomeCorrebe = "mese"
                    Larg = TrasformainCentPollici(15)
                    StringaDefault = "mese"
                Case 3
                    nomeCorrebe = "stipendio"
                    Larg = TrasformainCentPollici(20)
                    StringaDefault = "stipendio"
                Case 4
                    nomeCorrebe = "contingenza"
                    Larg = TrasformainCentPollici(20)
                    StringaDefault = "I.I.S."
                Case 5
                    nomeCorrebe = "totale"
                    Larg = TrasformainCentPollici(20)
                    StringaDefault = "Totale"
                Case 6
                    nomeCorrebe = "aggiuntivi"
                    Larg = TrasformainCentPollici(20)
                    StringaDefault = "Compensi Aggiuntivi"
                Case 7
                    nomeCorrebe = "18stipendio"
                    Larg = TrasformainCentPollici(20)
                    StringaDefault = "18 %"
                Case 8
                    nomeCorrebe = "maggiore"
                    Larg = TrasformainCentPollici(20)
                    StringaDefault = "Maggiore"
            End Select

            With MatriceD(0, xx)
                .Nome = nomeCorrebe
                .Testo = StringaDefault
                .Larghezza = Larg
                .LarghezzaF = Larg
                .Altezza = TrasformainCentPollici(10)
                .AllineamentoF = AllineamentoD.Alignment = StringAlignment.Center
            End With

        Next

        '----------------------------------------------
        'Stampa

        'stampa l'intestazione della pensione
        Try
            ' If any of the three preparation calls throws, the error is shown and the method
            ' returns before HasMorePages is set, so printing stops after this page.
            StampaInizioReport(Carri, "Dati carrriera", "", e)
            ' After this call RigaStampata holds the last row of this page; the next page starts
            ' on the row after it.
            StampaCorpoDatiTabelle(MatriceD, DsCalcoli.ImportiStipendiMensili, RigaStampata, e)
            StampaNotaBene(NotaB)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try
        '------------------------------------------------
        'Stampa sulla carta

        RigaAttuale = RigaStampata + 1
        ' From here RigaStampata becomes the first body row of the grid drawn on this page.
        ' RigaAttuale already remembers where the next page begins.
        RigaStampata = 1
        PaginaAttuale += 1


        ' Carri index 0 is never drawn. Only entries whose Nome is not empty are printed.
        For xx = 1 To 35
            With Carri(xx)
                If .Nome > "" Then
                    StampaTestoCor(Carri(xx), e)
                End If
            End With
        Next

        'La riga 0 contiene l'intestazione dei campi
        For X2 = 1 To Colonne - 1
            With MatriceD(0, X2)
                If .Nome > "" Then
                    StampaTestoCor(MatriceD(0, X2), e)
                End If
            End With
        Next

        ' This prints at most 44 body rows (1 to MaxRighe) per page, all above the footer.
        For RigaStampata = RigaStampata To MaxRighe
            For X2 = 1 To Colonne - 1
                With MatriceD(RigaStampata, X2)
                    If .Nome > "" Then
                        StampaTestoCor(MatriceD(RigaStampata, X2), e)
                    End If
                End With
            Next
        Next

        ' The NotaB entries 1 to 6 with a name are drawn after the table.
        For xx = 1 To 6
            With NotaB(xx)
                If .Nome > "" Then
                    StampaTestoCor(NotaB(xx), e)
                End If
            End With
        Next

        ' More pages are requested while rows are left to print.
        e.Graphics.DrawString("Pagina n." & PaginaAttuale, FontIntestazione, Brushes.Black, 100, 20)
        ' Example: with 100 rows in the table and RigaAttuale at 44, another page follows. Once
        ' RigaAttuale reaches 100, printing ends and both counters are cleared.
        If RigaAttuale < TotRighe Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            RigaAttuale = 0
            PaginaAttuale = 0
        End If

    End Sub

    ''' <summary>
    ''' A second page routine that draws the live grid through StampaDG instead of the dataset
    ''' table. Its own Static counters carry the page number and the last drawn row from one page to
    ''' the next.
    ''' </summary>
    Private Sub EldazaStampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Static PaginaAttuale As Integer
        Static RigaFineStampa As Integer

        Dim StampaDG As New StampaDataGridView(Me.GrdStipendiMensili)

        Dim RigaPartenzaStampa As Integer 'Dichiara la variabile per indicare
        'in quale punto del foglio posizionare il DataGridView
        Dim TotaleRighe As Integer 'controlla se si è arrivati all'ultima riga
        'importo i valori nelle variabili private
        RigaPartenzaStampa = 0 'Questa è la variabile principale per la formattazione del report
        TotaleRighe = Me.GrdStipendiMensili.Rows.Count

        'imposto il tipo carattere da utilizzare nella stampa
        Dim FontIntestazione As Font = GrdStipendiMensili.DefaultCellStyle.Font

        'Definizione delle intestazioni sul foglio
        Dim Colonne As Integer
        Colonne = GrdStipendiMensili.ColumnCount
        ' The heading cells take the grid's column names, header texts and header widths. PosiX
        ' adds up the widths, so with widths 80 and 100 the columns start at 0 and 80, and the
        ' next one at 180.
        Dim nomeColonne(Colonne) As TipoDatiStampa 'Dichiara la variabile come tipo DatoStampa
        Dim PosizioneFoglio As Integer = 0
        For xx As Integer = 0 To Colonne - 1
            With nomeColonne(xx)
                .Nome = GrdStipendiMensili.Columns(xx).Name
                .Testo = GrdStipendiMensili.Columns(xx).HeaderText
                .RapportoAltezzaRiga = 1.0F
                .Larghezza = GrdStipendiMensili.Columns(xx).HeaderCell.Size.Width
                .LarghezzaF = GrdStipendiMensili.Columns(xx).HeaderCell.Size.Width
                .AllineamentoF = StringAlignment.Center 'allinea al centro le colonne
                .DisegnaRettangolo = True
                .PosiX = PosizioneFoglio
                PosizioneFoglio = PosizioneFoglio + GrdStipendiMensili.Columns(xx).HeaderCell.Size.Width
            End With
        Next

        With e.PageSettings
            .PrinterSettings = StampaTabella.PrinterSettings
        End With
        '----------------------------------------------
        'Stampa

        PaginaAttuale = PaginaAttuale + 1
        ' Each page starts from the row where the previous page's drawing ended, as reported by
        ' RigaFinale.
        RigaPartenzaStampa = RigaFineStampa ' Variabile che posiziona il DG
        StampaDG.RigaIniziale = RigaPartenzaStampa
        StampaDG.Draw(e)
        RigaFineStampa = StampaDG.RigaFinale
        e.Graphics.DrawString("Pagina n." & PaginaAttuale, FontIntestazione, Brushes.Black, 100, 20)
        ' Example: with 30 grid rows the last index is 29, so pages continue until RigaFinale
        ' reaches 29. Then the counters are reset for the next print.
        If RigaFineStampa < TotaleRighe - 1 Then 'diminuisci di 1 le righe se non hai usato la riga delle intestazioni nel DataGridView
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            RigaFineStampa = 0
            PaginaAttuale = 0
        End If

    End Sub

    ''' <summary>
    ''' Shows or hides the same eight columns together. Each name must exist in the grid's columns,
    ''' because a missing name gives no column and setting Visible then throws.
    ''' </summary>
    Private Sub CkStipendi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkStipendi.CheckedChanged
        If CkStipendi.Checked Then
            GrdStipendiMensili.Columns("StipendioEffettivo").Visible = True
            GrdStipendiMensili.Columns("ContingenzaEffettiva").Visible = True
            GrdStipendiMensili.Columns("CompensiAggiuntiviEffettivi").Visible = True
            GrdStipendiMensili.Columns("TotaleEffettivo").Visible = True
            GrdStipendiMensili.Columns("DiciottoPerCentoEffettivo").Visible = True
            GrdStipendiMensili.Columns("MaggioreEffettivo").Visible = True
            GrdStipendiMensili.Columns("StipendioBase").Visible = True
            GrdStipendiMensili.Columns("OreFatte").Visible = True
        Else
            GrdStipendiMensili.Columns("StipendioBase").Visible = False
            GrdStipendiMensili.Columns("StipendioEffettivo").Visible = False
            GrdStipendiMensili.Columns("ContingenzaEffettiva").Visible = False
            GrdStipendiMensili.Columns("CompensiAggiuntiviEffettivi").Visible = False
            GrdStipendiMensili.Columns("TotaleEffettivo").Visible = False
            GrdStipendiMensili.Columns("DiciottoPerCentoEffettivo").Visible = False
            GrdStipendiMensili.Columns("MaggioreEffettivo").Visible = False
            GrdStipendiMensili.Columns("OreFatte").Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Picking "Preruolo" binds the pre-role table from DsRiepilogoStipendi. Any other text binds
    ''' the main ImportiStipendiMensili table. The comparison is exact and case-sensitive.
    ''' </summary>
    Private Sub ToolStripFiltaStipendi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripFiltraTipoRuolo.TextChanged
        Try
            Dim Filtro As String = sender.text
            If Filtro = "Preruolo" Then
                BdsStipendiMensili.DataSource = DsRiepilogoStipendi.ImpStipMensPreruolo
            Else
                BdsStipendiMensili.DataSource = DsCalcoli.ImportiStipendiMensili
            End If
            ' Under Mono the grid keeps the previous table's column positions; binding again maps the columns by name.
            GrdStipendiMensili.DataSource = Nothing
            GrdStipendiMensili.DataSource = BdsStipendiMensili

        Catch ex As Exception
            ' If rebinding fails, the filter is dropped.
            BdsStipendiMensili.RemoveFilter()

        End Try

    End Sub

    ''' <summary>
    ''' Filters the rows by year typed in the box. Text such as "2005" gives the filter "Anno
    ''' =2005". A number of 1990 or less removes the filter.
    ''' </summary>
    Private Sub ToolStripFiltraDateStipendi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripFiltraDateStipendi.TextChanged
        Try
            ' The text is converted late-bound. Empty or non-numeric text throws here and ends in
            ' the Catch, which removes the filter.
            Dim filtro As Integer = sender.text

            If filtro > 1990 Then
                Dim x As String = "Anno =" & filtro
                BdsStipendiMensili.Filter = x

            Else
                BdsStipendiMensili.RemoveFilter()

            End If
        Catch ex As Exception
            BdsStipendiMensili.RemoveFilter()

        End Try
    End Sub

End Class
