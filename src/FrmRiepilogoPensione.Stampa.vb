' Loads the pension summary form by binding the calculation dataset's tables to grids, filling the
' summary labels and removing every tab whose source table is empty. Printing goes through one
' shared PrintDocument, StampaTabella. Each print button sets FlagStampaTabella to choose a grid,
' copies the printer and page settings from DocumentoCampione, forces landscape with fixed
' margins, and opens a preview dialog. The PrintPage handler then draws that grid from the row
' held in IndiceTabella, stores the last row drawn and asks for more pages until the grid is used
' up. On the last page it sets IndiceTabella and NumeroPagina back to zero, which the next print
' relies on.
Imports System.Math
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class FrmRiepilogoPensione
    Inherits System.Windows.Forms.Form

    Private Sub FrmRiepilogoPensione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' TbPensione is always removed, so that tab never appears on this form.
        TabPensione.TabPages.Remove(TbPensione)

        Try
            GrdIndiciIstat.AutoGenerateColumns = False
            GrdIndiciIstat.DataSource = DsPensione.IndiciIstat

            Dim Dv As New DataView(DsPensione.Tables("ImportiStipendiMedi"))

            ' Rows whose TipoCalcoloMedia is 'I' are left out here; those rows feed the inability
            ' average grid further down.
            Dv.RowFilter = "TipoCalcoloMedia not like 'I'" ' prendo solo la Media

            GrdStipendioMedio.AutoGenerateColumns = False
            GrdStipendioMedio.DataSource = Dv

            GrdMontanteContributivo.AutoGenerateColumns = False
            GrdMontanteContributivo.DataSource = DsPensione.MontanteContributivo

            Dim Righe() As DataRow
            Dim ImportoTeoricoComplessivo As Decimal
            Dim ImportoMedio As Decimal


            ' Only the first row with Tipocalcolo 'N' is read. If there is none, the four labels
            ' keep the text they had before.
            Righe = DsPensione.StipendioMedio.Select("Tipocalcolo like 'N' ")


            If Righe.Length <> 0 Then
                ' These implicit conversions from Object throw on a DBNull value. The Catch then
                ' takes over, and none of the tabs below get bound.
                ImportoTeoricoComplessivo = Righe(0)("ImportoComplessivoTecnico")
                ImportoMedio = Righe(0)("ImportoMedio")
                EtiMesiTotali.Text = Righe(0)("MesiComplessivi").ToString
                EtiStipendioMedio.Text = ImportoMedio.ToString(DatoFormat)
                EtiComplessivoTecnico.Text = ImportoTeoricoComplessivo.ToString(DatoFormat)
                ' The average is divided by 12 for the monthly label, so 24,000 is shown as 2,000.
                EtiMedioMensile.Text = (ImportoMedio / 12).ToString(DatoFormat)
            End If


            ' Removing empty tabs means the user sees only the sections that have data.
            If DsPensione.MontanteContriButivoFigurativo95.Rows.Count = 0 Then
                TabPensione.TabPages.Remove(TbMontanteContriButivoFigurativo95)
            Else
                GrdMontanteContriButivoFigurativo95.AutoGenerateColumns = False
                GrdMontanteContriButivoFigurativo95.DataSource = DsPensione.Tables("MontanteContriButivoFigurativo95")

                EtiMOntanteContributivoFigurativo.Text = DatiPensione.MontanteContributiviFigurativo95.ToString(DatoFormat)
                EtiAliquotaMedia.Text = DatiPensione.AliquotaMediaFinale
                EtiContribuzioneFigurativamedia.Text = DatiPensione.ContribuzioneMediaFigurativa95.ToString(DatoFormat)
                EtiGiorni9395.Text = DatiPensione.Giornifigurativi9395
                EtiGiorniServizio92.Text = DatiPensione.GiorniServizioFine92.ToString
                EtiMontanteContributiviFigurativo95.Text = DatiPensione.MontanteContributiviFigurativo95

            End If
            ' inserimento MONTANTI PRE RUOLO, secondo modello ministero
            If DsPensione.MontanteContributivoPreruolo.Rows.Count = 0 Then
                TabPensione.TabPages.Remove(TbMontanteContributivoPreruolo)
            Else
                GrdMontanteContributivoPreruolo.AutoGenerateColumns = False
                GrdMontanteContributivoPreruolo.DataSource = DsPensione.MontanteContributivoPreruolo
            End If

            'INSERIMENTO TABELLE FIGURATIVO INABILITA
            If DsPensione.MontanteContributivoFigurativoInabilita.Rows.Count = 0 Then
                ' Both inability tabs depend only on the inability montante table, even though the
                ' average grid below reads ImportiStipendiMedi.
                TabPensione.TabPages.Remove(TbMedioFigurativoInabilita)
                TabPensione.TabPages.Remove(TbContributivoFigurativoInabilita)
            Else
                'media
                Dim DvInabilita As New DataView(DsPensione.Tables("ImportiStipendiMedi"))

                DvInabilita.RowFilter = "TipoCalcoloMedia like 'I'" ' prendo solo la Media inabilita

                GrdMedioFigurativoInabilita.AutoGenerateColumns = False
                GrdMedioFigurativoInabilita.DataSource = DvInabilita

                'montante
                GrdMontanteContributivoFigurativoInabilita.AutoGenerateColumns = False
                GrdMontanteContributivoFigurativoInabilita.DataSource = DsPensione.MontanteContributivoFigurativoInabilita
            End If


        Catch ex As Exception
            ' Any error stops the remaining bindings, but the form still opens.
            MostraErrore(ex, "", "")
        End Try

    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This has no Handles clause. It sets DefaultPageSettings without Clone, so the landscape and
    ''' margin changes below go to the same PageSettings object that DocumentoCampione returns.
    ''' </summary>
    Private Sub CmdStampa_Click(sender As Object, e As EventArgs)

        Dim Indice As Integer = 0

        FlagStampaTabella = 0

        Dim PageSetupDialog1 As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With
        PageSetupDialog1.Document = StampaTabella
        PageSetupDialog1.ShowDialog()

    End Sub

    Private Sub StampaTabella_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage

        Dim Tf As Drawing.Font
        Dim IndiceStampa As Integer
        Dim TotaleRighe As Integer = 0

        ' Stampo la prima tabella
        Dim StampaTabellaDati As New StampaDataGridView(GrdMontanteContributivo)
        ' This late-bound check matches only a document name equal to "Stipendio Medio". The
        ' buttons build names that start with the surname, so for flags 0 to 2 the branches below
        ' decide the grid.
        If sender.documentname = "Stipendio Medio" Then
            StampaTabellaDati = New StampaDataGridView(GrdStipendioMedio)
        End If

        ' The flag picks the grid, its row count and the font used for the page number.
        If FlagStampaTabella = 0 Then

            TotaleRighe = GrdMontanteContributivo.Rows.Count
            Tf = GrdMontanteContributivo.DefaultCellStyle.Font
        ElseIf FlagStampaTabella = 1 Then

            StampaTabellaDati = New StampaDataGridView(GrdStipendioMedio)
            TotaleRighe = GrdStipendioMedio.Rows.Count
            Tf = GrdStipendioMedio.DefaultCellStyle.Font
        ElseIf FlagStampaTabella = 2 Then
            StampaTabellaDati = New StampaDataGridView(GrdMontanteContriButivoFigurativo95)
            TotaleRighe = GrdMontanteContriButivoFigurativo95.Rows.Count
            Tf = GrdMontanteContriButivoFigurativo95.DefaultCellStyle.Font
        End If

        IndiceStampa = 0

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        NumeroPagina += 1
        ' IndiceTabella carries the resume row from one page to the next, so it replaces the zero
        ' set just above.
        IndiceStampa = IndiceTabella


        ' RigaIniziale tells the drawer where to start, and after Draw, RigaFinale gives the last
        ' row it reached.
        StampaTabellaDati.RigaIniziale = IndiceStampa
        StampaTabellaDati.Draw(e)
        ' Salvo l'ultimo indice stampato
        IndiceTabella = StampaTabellaDati.RigaFinale
        ' The page number is drawn at a fixed point inside the 40-unit top margin set by the
        ' buttons.
        e.Graphics.DrawString("Pagina n." & NumeroPagina, Tf, Brushes.Black, 100, 20)
        ' With 50 rows the last index is 49. A page ending at row 30 gives 30 < 49, so more pages
        ' follow. Once row 49 is reached, 49 < 49 is false and printing stops.
        If IndiceTabella < TotaleRighe - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting the index and page count lets the next run start again from row 0 and
            ' page 1. The flag stays, so the real print after a preview prints the same grid.
            IndiceTabella = 0
            NumeroPagina = 0
        End If

    End Sub

    Private Sub CmdStampaMedia_tabella_Click(sender As Object, e As EventArgs) Handles CmdStampaMedia_tabella.Click
        Dim Indice As Integer = 0
        Dim PageSetupDialog1 As New ClsPrintPreviewDialogSelectPrinter

        FlagStampaTabella = 1

        With StampaTabella

            ' The document name combines surname, first name and the table title.
            .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " " & "Stipendio Medio"
            .PrinterSettings = DocumentoCampione.PrinterSettings
            ' Clone keeps the landscape and margin changes from altering DocumentoCampione's own
            ' page settings.
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()

            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With
        PageSetupDialog1.Document = StampaTabella
        ' The dialog receives StampaTabella, whose PrintPage handler draws the grid chosen by flag
        ' 1.
        PageSetupDialog1.ShowDialog()

        Exit Sub

    End Sub

    Private Sub CmdStampaMedia_Click(sender As Object, e As EventArgs)
        Dim TabellaStampa As New ClsStampa
        TabellaStampa.Anagrafe = DatiAnagrafe
        TabellaStampa.TabellaDati = DsCalcoli.RiepilogoImportiStipendi
        TabellaStampa.GrigliaDati = GrdStipendioMedio
        TabellaStampa.Nometabella = "StampaStipendioMedio"

    End Sub

    Private Sub CmdStampaFigurativo_Click(sender As Object, e As EventArgs) Handles CmdStampaFigurativo.Click
        Dim Indice As Integer = 0
        Dim PageSetupDialog1 As New ClsPrintPreviewDialogSelectPrinter


        ' Flag 2 selects the figurative 1995 montante grid. No DocumentName is set here, so the
        ' name from the previous print remains.
        FlagStampaTabella = 2
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        PageSetupDialog1.Document = StampaTabella
        PageSetupDialog1.ShowDialog()

        Exit Sub

    End Sub

    ''' <summary>
    ''' One handler serves two buttons and tells them apart by the control's Name, read through late
    ''' binding on sender.
    ''' </summary>
    Private Sub CmdStampaMontanteContributivo_Click(sender As Object, e As EventArgs) Handles CmdStampaMedia.Click, CmdStampaMontanteContributivo.Click
        Dim TabellaStampa As New ClsStampa
        TabellaStampa.Anagrafe = DatiAnagrafe

        Select Case sender.name
            Case "CmdStampaMedia"
                TabellaStampa.TabellaDati = DsCalcoli.RiepilogoImportiStipendi

                TabellaStampa.GrigliaDati = GrdStipendioMedio
                TabellaStampa.Nometabella = "StampaStipendioMedio"
            Case "CmdStampaMontanteContributivo"
                ' When the montante table is empty, the ClsStampa object gets only the personal
                ' data.
                If DsPensione.MontanteContributivo.Rows.Count > 0 Then

                    TabellaStampa.TabellaDati = DsPensione.MontanteContributivo
                    TabellaStampa.GrigliaDati = GrdMontanteContributivo
                    TabellaStampa.Nometabella = "MontanteContributivo"
                End If
        End Select

    End Sub

    Private Sub CmdStampaMontanteContributivo_tabella_Click(sender As Object, e As EventArgs) Handles CmdStampaMontanteContributivo_tabella.Click

        Dim Indice As Integer = 0
        Dim PageSetupDialog1 As New ClsPrintPreviewDialogSelectPrinter

        ' Flag 0 selects the contributory montante grid, the same grid the PrintPage handler
        ' creates by default.
        FlagStampaTabella = 0
        With StampaTabella

            ' The name ends with "Montante Contributivo", so the "Stipendio Medio" check in
            ' PrintPage cannot match it.
            .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " " & "Montante Contributivo"

            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings.Clone()

            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        PageSetupDialog1.Document = StampaTabella
        PageSetupDialog1.ShowDialog()

    End Sub

End Class
