' Part of the main MDI form that handles printing and data output. It draws a one-page career
' report by filling fixed arrays of print items (header, body, notes) and drawing each item whose
' Nome is non-empty. It writes a DataTable to a stream as delimited text. It opens a print preview
' for the pension and severance report, and it refreshes three status bar panels with pension
' dates. The career page handler needs StampaInizioReport, StampaCorpoCarriera and StampaNotaBene
' to fill their arrays before its drawing loops run.
Imports System.Data.SqlClient
Imports System.Windows.Forms.CheckState
Imports System.Math
Imports System.Data.OleDb
Imports System.IO


Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

#Region " Settaggio Stampe"




    ''' <summary>
    ''' PrintPage handler. It never sets e.HasMorePages, so the document ends after this single
    ''' page.
    ''' </summary>
    Private Sub BakStampaCarriera_StampaPagina(ByVal sender As Object, _
                               ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim ColInizio As Integer = FoglioStampa.MargineSinistro()
        Dim ImpX1 As Integer = FoglioStampa.MargineSinistro() + FoglioStampa.BaseAreaStampa
        Dim Y As Integer
        Dim ImpY10 As Integer = FoglioStampa.MargineSuperiore()
        Dim ImpY11 As Integer = FoglioStampa.MargineInferiore()

        Dim K, KRighe, KCol As Integer

        StampaCarriera.DefaultPageSettings = DocumentoCampione.DefaultPageSettings


        'Definizione delle variabili di stampa
        'Inizializzazione delle variabili di stampa
        Dim Stp(35) As TipoDatiStampa

        ' The body loops read only columns 1 to Colonne, so any cells the body filler writes at
        ' column 0 are never drawn.
        Dim Colonne As Integer = DsCarriera.Tables("DatiCarriera").Columns.Count

        ' The body array has five more rows than the table and is indexed (row, column), as
        ' StampaCorpoCarriera fills it. Loops start at 1, so index 0 is never printed.
        Dim Righe As Integer = DsCarriera.Tables("DatiCarriera").Rows.Count + 5
        Dim StpCorpo(Righe, Colonne) As TipoDatiStampa

        Dim KTr, KRg As Integer

        Dim StpCN(7) As TipoDatiStampa
        Dim KBn As Integer = 0

        'Definizione delle colonne di stampa
        Dim StpCol(20) As TipoDatiStampa

        Dim GrdStampa As System.Windows.Forms.DataGridView = FrmResoconti.GrdCarriera

        DatiColonneGriglia(StpCol, GrdStampa, 0, False)


        StampaInizioReport(Stp, "Dati carrriera", "Forniti", e)
        ' KTr is passed still at 0. StpCorpo is filled here, so it must come before the body loop
        ' below.
        Call New ClsStampaCorpoReporter().StampaCorpoCarriera(StpCorpo, GrdStampa, KTr, e)

        StampaNotaBene(StpCN)

        'Stampo i dati testata
        For K = 1 To 35
            Dim DatoSTampa As TipoDatiStampa = Stp(K)
            If DatoSTampa.Nome > "" Then StampaTestoCor(DatoSTampa, e)
        Next

        'Stampo l'area del corpo
        For KRighe = 1 To Righe
            For KCol = 1 To Colonne
                Dim DatoSTampa As TipoDatiStampa = StpCorpo(KRighe, KCol)
                If DatoSTampa.Nome > "" Then StampaTestoCor(DatoSTampa, e)
            Next
        Next


        'Stampa Note
        For KBn = 1 To 7
            Dim DatoSTampa As TipoDatiStampa = StpCN(KBn)
            If DatoSTampa.Nome > "" Then StampaTestoCor(DatoSTampa, e)
        Next

    End Sub

    ''' <summary>
    ''' Writes a header line of table name, column count and row count. For a table T with 2 columns
    ''' and 3 rows, that line is "T;Colonne2;Righe3". Next comes a line of column names joined by
    ''' ";". Then comes one line per row, with values joined by "###". It returns False after
    ''' reporting the error through MostraErrore, and any lines already written stay in the writer.
    ''' </summary>
    Private Function EldazaSalvaTabella(ByVal TabDati As DataTable, ByVal wrf As StreamWriter) As Boolean
        Dim Riga As String
        Dim Col As DataColumn
        Dim Rg, cl As Integer
        Try

            'Salvo l'intestazione della tabella

            Riga = TabDati.TableName & ";"
            Riga = Riga & "Colonne" & TabDati.Columns.Count.ToString & ";"
            Riga = Riga & "Righe" & TabDati.Rows.Count.ToString
            wrf.WriteLine(Riga)

            Riga = ""
            For Each Col In TabDati.Columns
                Riga = Riga & Col.ColumnName & ";"
            Next
            If Riga.EndsWith(";") Then Riga = Riga.TrimEnd(";")
            wrf.WriteLine(Riga)
            For Rg = 0 To TabDati.Rows.Count - 1
                Riga = ""
                For cl = 0 To TabDati.Columns.Count - 1
                    Riga = Riga & TabDati.Rows(Rg)(cl) & "###"
                Next
                ' TrimEnd("#") removes every trailing '#' character, not just the last "###"
                ' separator.
                If Riga.EndsWith("###") Then Riga = Riga.TrimEnd("#")
                wrf.WriteLine(Riga)
            Next
        Catch ex As Exception
            MostraErrore(ex, "Salva Tabella", "")
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Stops with a message when DsPensione holds no pension rows. Otherwise it copies the printer
    ''' and page settings from DocumentoCampione and names the document after the person. It then
    ''' shows a modal preview that calls StampaPensioneBuonuscita_StampaPagina for each page.
    ''' </summary>
    Private Sub EldazaMnuStampaPensioneEBuonuscita_Click(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim printpreview1 As ClsPrintPreviewDialogSelectPrinter

        If DsPensione.Pensione.Rows.Count = 0 Then
            MsgBox("Errore: Dati non presenti in memoria", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        printpreview1 = New ClsPrintPreviewDialogSelectPrinter()
        With StampaPensioneBuonuscita
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Pensione e Buonuscita "
        End With
        ' AddHandler runs on every click, so the same handler is attached again each time the menu
        ' item is used.
        AddHandler StampaPensioneBuonuscita.PrintPage, AddressOf StampaPensioneBuonuscita_StampaPagina
        printpreview1.Document = StampaPensioneBuonuscita


        Call printpreview1.ShowDialog()

    End Sub

    ''' <summary>
    ''' For each of the three panels, it shows the letter prefix plus the short date only when that
    ''' date is later than DataErrata, and otherwise just the prefix. It has no declared return
    ''' type, so it returns True as an Object.
    ''' </summary>
    Friend Function EldazaAggiornaDateBarraStato()


        If CAV_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
            BarraStato.Panels("BpDataPensioneVecchiaia").Text = "V - " & Trim(CAV_DatePensionamento.DataPensioneVecchiaia.ToShortDateString)
        Else
            BarraStato.Panels("BpDataPensioneVecchiaia").Text = "V - "
        End If

        If CAV_DatePensionamento.DataPensioneAnticipata > DataErrata Then
            BarraStato.Panels("BpDataPensioneAnticipata").Text = "A - " & Trim(CAV_DatePensionamento.DataPensioneAnticipata.ToShortDateString)
        Else
            BarraStato.Panels("BpDataPensioneAnticipata").Text = "A - "
        End If


        If CAV_DatePensionamento.DataPensioneQuota100 > DataErrata Then
            BarraStato.Panels("BpDataPensioneQuota100").Text = "Q - " & Trim(CAV_DatePensionamento.DataPensioneQuota100.ToShortDateString)
        Else
            BarraStato.Panels("BpDataPensioneQuota100").Text = "Q - "
        End If


        Return True

    End Function
#End Region

End Class
