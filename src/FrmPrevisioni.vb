' Shows and prints a salary, pension and severance forecast for the person in DatiAnagrafe.
' Loading the form builds an empty DataTable and binds it to the grid. The calculate button clears
' that same table and passes it to CalcolaPrevisione, once with the all-contributory option off
' and, if the user had it on, a second time after two separator rows. The print button sends the
' table through a reused PrintDocument whose PrintPage handler fills header, body and note
' descriptors and then draws each one that has a name. TabellaPrev is the state shared by the
' grid, the calculation and the printing, so Load must run before either button is used.
Imports System.Data

Public Class FrmPrevisioni
    ''' <summary>
    ''' Created once in CreaTabella and never replaced, so the grid binding set at load keeps
    ''' showing whatever the calculation puts into it.
    ''' </summary>
    Dim TabellaPrev As DataTable
    ''' <summary>
    ''' Kept for the life of the form and reused on every print click, which is why its PrintPage
    ''' handler is detached before being attached again.
    ''' </summary>
    Dim StampaPrevisione As New Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Refreshed from DatiAnagrafe on each calculate click.
    ''' </summary>
    Dim EtaCor As Integer = 0
    Dim AnniPosseduti As Integer = 0

    Private Sub FrmPrevisioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreaTabella()
        ' Turning off auto-generation means the grid shows only the columns configured on the grid
        ' itself, not one column per table field.
        GrdDatiFuturi.AutoGenerateColumns = False
        GrdDatiFuturi.DataSource = TabellaPrev
        EtiSpiegazione.Text = "Attenzione gli importi sono indicativi." & vbCrLf &
    " Essi sono calcolati facendo riferimento alla situazione della data iniziale."


    End Sub

    ''' <summary>
    ''' Defines the eleven table columns in a fixed order. The year, age and month columns are
    ''' Int16, so they accept values only up to 32767. If anything throws, MostraErrore reports it
    ''' and the table keeps only the columns added before the failure.
    ''' </summary>
    Private Sub CreaTabella()
        Dim Colonna As DataColumn
        TabellaPrev = New DataTable
        Try
            ' CodiceDipende
            Colonna = New DataColumn("CodiceDipende")
            Colonna.DataType = System.Type.GetType("System.String")
            TabellaPrev.Columns.Add(Colonna)

            ' AnnoStipendio
            Colonna = New DataColumn("AnnoStipendio")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' Eta
            Colonna = New DataColumn("Eta")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' Mesi
            Colonna = New DataColumn("Mesi")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' ImpStipendio
            Colonna = New DataColumn("ImpStipendio")
            Colonna.DataType = System.Type.GetType("System.Decimal")
            TabellaPrev.Columns.Add(Colonna)

            ' AnnoPensione
            Colonna = New DataColumn("AnnoPensione")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' AnniPensione
            Colonna = New DataColumn("AnniPensione")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' MesiPensione
            Colonna = New DataColumn("MesiPensione")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' ImpPensione
            Colonna = New DataColumn("ImpPensione")
            ' Stored as String rather than Decimal, so a separator row can hold the text label set
            ' in Aggiungi_RigaVuota in the same column as the pension amounts.
            Colonna.DataType = System.Type.GetType("System.String")
            TabellaPrev.Columns.Add(Colonna)

            ' AnniBuonuscita
            Colonna = New DataColumn("AnniBuonuscita")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            ' ImpBuonuscita
            Colonna = New DataColumn("ImpBuonuscita")
            Colonna.DataType = System.Type.GetType("System.Decimal")
            TabellaPrev.Columns.Add(Colonna)


        Catch ex As Exception
            MostraErrore(ex, "Creazione tabella", "")
        End Try
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        ' Dispose after Close frees the form's resources right away, so the instance cannot be
        ' shown again.
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Saves the user's all-contributory choice, forces it off for the standard pass, and restores
    ''' it only for the optional second pass. The second pass uses the age parameters 65 and 42
    ''' instead of 70 and 45.
    ''' </summary>
    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click
        Try
            CmdStampa.Enabled = False

            EtaCor = DatiAnagrafe.C_Eta.AnniFineAnno
            AnniPosseduti = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
            Dim EtaPensioneDef As Integer
            Dim EtaPensioneDefFemmine As Integer
            Dim Indice As Integer
            Dim EtaPensioneDefTuttoContributivo As Boolean
            Dim AnnoPensione As Integer

            EtaPensioneDef = 70
            EtaPensioneDefFemmine = 45

            EtaPensioneDefTuttoContributivo = DatiAnagrafe.OpzioneTuttoContributivo

            ' Picks the last item of the retirement-year combo. With three items, Indice is 3 and
            ' item 2 is used. An empty combo makes Items(-1) throw, which the Catch reports.
            Indice = FrmAnagrafe.CmbAnnoPensione.Items.Count
            AnnoPensione = CInt(FrmAnagrafe.CmbAnnoPensione.Items(Indice - 1))
            ' Clear removes the rows but keeps the columns, so the grid binding and column layout
            ' survive a recalculation.
            TabellaPrev.Clear()
            ' Must be set before the first pass. If the option was False, it stays False after the
            ' click because the If below is skipped.
            DatiAnagrafe.OpzioneTuttoContributivo = False
            CalcolaPrevisione(TabellaPrev, AnnoPensione, EtaPensioneDef, EtaPensioneDefFemmine, False)
            If (EtaPensioneDefTuttoContributivo) Then
                DatiAnagrafe.OpzioneTuttoContributivo = True
                EtaPensioneDef = 65
                EtaPensioneDefFemmine = 42
                ' Separates the standard rows from the all-contributory rows in the same table.
                Aggiungi_RigaVuota()
                CalcolaPrevisione(TabellaPrev, AnnoPensione, EtaPensioneDef, EtaPensioneDefFemmine, True)
            End If




        Catch ex As Exception
            MostraErrore(ex, 0, "")
        End Try
    End Sub



    ''' <summary>
    ''' Adds two rows that carry only CodiceDipende. The second also gets the label text in
    ''' ImpPensione. AcceptChanges marks both rows as unchanged, so they do not appear as pending
    ''' additions.
    ''' </summary>
    Private Sub Aggiungi_RigaVuota()

        Dim NuovaRiga As DataRow

        NuovaRiga = TabellaPrev.NewRow
        NuovaRiga.Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
        TabellaPrev.Rows.Add(NuovaRiga)
        TabellaPrev.AcceptChanges()

        NuovaRiga = TabellaPrev.NewRow
        NuovaRiga.Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
        NuovaRiga.Item("ImpPensione") = "Tutto Contributivo"
        TabellaPrev.Rows.Add(NuovaRiga)
        TabellaPrev.AcceptChanges()

    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click

        ' sender is typed As Object, so focused is resolved by late binding at run time.
        If sender.focused = False Then Exit Sub


        If ProPro.Registrazione = False Then

        End If

        ' Stops before opening the preview when no calculation has filled the table.
        If TabellaPrev.Rows.Count <= 0 Then
            MsgBox("Errore: Nessun dato in memoria", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        Dim DialogoStampa As New ClsPrintPreviewDialogSelectPrinter
        With StampaPrevisione
            .PrinterSettings = DocumentoCampione.PrinterSettings
            ' The page settings are cloned, so forcing portrait here leaves DocumentoCampione's
            ' own settings untouched.
            .DefaultPageSettings = CType(DocumentoCampione.DefaultPageSettings.Clone(), Drawing.Printing.PageSettings)
            .DefaultPageSettings.Landscape = False
            .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     - Previsione Pensione"
        End With
        ' Attivo serve inserisce dei dati supplementari al print 
        RemoveHandler StampaPrevisione.PrintPage, AddressOf StampaPrevisione_StampaPagina
        ' Removing first ensures exactly one subscription. Without it, every extra click would add
        ' another handler, and each page would be drawn once per subscription.
        AddHandler StampaPrevisione.PrintPage, AddressOf StampaPrevisione_StampaPagina
        DialogoStampa.Document = StampaPrevisione
        DialogoStampa.ShowDialog()
        DialogoStampa.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds all descriptors from scratch on every page event. Row 0 of DatiTabella gets one
    ''' header and format descriptor per table field. StampaInizioReport, StampaCorpoDatiTabelle and
    ''' StampaNotaBene fill the three arrays, and the loops below draw them. HasMorePages is left at
    ''' its default False, so the whole report is one page.
    ''' </summary>
    Private Sub StampaPrevisione_StampaPagina(sender As Object, e As Drawing.Printing.PrintPageEventArgs)

        Dim Indice As Integer = 0
        Dim NumeroRecordTabella As Integer = TabellaPrev.Rows.Count

        Dim ColTabella As Integer
        Dim RigaTabella As Integer
        Dim Riga As Integer
        Dim DatiStampaTest As TipoDatiStampa
        Dim DatiTabella(,) As TipoDatiStampa
        Dim DatiStampa() As TipoDatiStampa

        Dim DatiNotaBene() As TipoDatiStampa

        'DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaPrevisione.PrinterSettings

        Dim NumeroColonneTabella As Integer
        Dim NumeroRigheTabella As Integer

        Dim RigaIniziale As Integer

        NumeroColonneTabella = 11

        ' Five spare rows on top of the data rows. VB arrays go from 0 to the given bound, so with
        ' 12 table rows DatiTabella has row indices 0 to 17.
        NumeroRigheTabella = TabellaPrev.Rows.Count + 5

        ' Bounds of 7 and 35 give slots 0 to 7 and 0 to 35. The drawing loops read from slot 1.
        ReDim DatiNotaBene(7)
        ReDim DatiTabella(NumeroRigheTabella, NumeroColonneTabella)

        ReDim DatiStampa(35)


        RigaIniziale = 0
        Dim Colonna As Integer
        Dim TestoColonna As String
        Dim LarghezzaC As Integer
        Dim FormatoC As String
        Dim Nome As String
        Dim AllineamentoTesto As Drawing.StringFormat
        'Serve per la gestione delle virgole
        For Colonna = 1 To NumeroColonneTabella
            Nome = ""
            LarghezzaC = 0
            TestoColonna = ""
            AllineamentoTesto = New Drawing.StringFormat
            FormatoC = "####"

            Select Case Colonna
                Case 1
                    Nome = "AnnoStipendio"
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Anno Stip."
                    AllineamentoTesto.Alignment = StringAlignment.Center

                Case 2
                    Nome = "Eta"
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Età Anni Data Pens."
                    AllineamentoTesto.Alignment = StringAlignment.Center
                    FormatoC = "##"

                Case 3
                    Nome = "Mesi"
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Età Mesi Data Pens."
                    AllineamentoTesto.Alignment = StringAlignment.Center

                Case 4
                    Nome = "ImpStipendio"
                    LarghezzaC = TrasformainCentPollici(25)
                    TestoColonna = "Stipendio"
                    AllineamentoTesto.Alignment = StringAlignment.Far
                    FormatoC = "#,####.#0"

                Case 5
                    Nome = "AnnoPensione"
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Anno Pens."
                    AllineamentoTesto.Alignment = StringAlignment.Center

                Case 6
                    Nome = "AnniPensione"
                    AllineamentoTesto.Alignment = StringAlignment.Center
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Anni Pens."


                Case 7
                    Nome = "MesiPensione"
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Mesi Pens."
                    AllineamentoTesto.Alignment = StringAlignment.Center

                Case 8
                    Nome = "ImpPensione"
                    LarghezzaC = TrasformainCentPollici(25)
                    TestoColonna = "Pensione"
                    AllineamentoTesto.Alignment = StringAlignment.Far
                    FormatoC = "#,####.#0"


                Case 9
                    Nome = "AnniBuonuscita"
                    LarghezzaC = TrasformainCentPollici(15)
                    TestoColonna = "Anni Buon."
                    AllineamentoTesto.Alignment = StringAlignment.Center

                Case 10
                    Nome = "ImpBuonuscita"
                    LarghezzaC = TrasformainCentPollici(25)
                    TestoColonna = "Buonuscita"
                    AllineamentoTesto.Alignment = StringAlignment.Far
                    FormatoC = "#,####.#0"
            End Select
            ' LarghezzaF receives the same width as Larghezza, and every header row is 15 units
            ' high after conversion.
            With DatiTabella(0, Colonna)
                .Nome = Nome
                .Testo = TestoColonna
                .Larghezza = LarghezzaC
                .LarghezzaF = LarghezzaC
                .Altezza = TrasformainCentPollici(15)
                .AllineamentoF = AllineamentoTesto.Alignment
                .FormatoStampa = FormatoC
            End With

        Next

        ' Any failure while filling the descriptors ends this page event before anything is drawn.
        Try
            StampaInizioReport(DatiStampa, "Previsioni", "", e)
            StampaCorpoDatiTabelle(DatiTabella, TabellaPrev, RigaIniziale, e)
            StampaNotaBene(DatiNotaBene)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try

        'Stampa Intestazione
        For Riga = 1 To 35
            DatiStampaTest = DatiStampa(Riga)
            ' In VB, a string compared with "" using > is True only when it is non-empty, so empty
            ' slots are skipped.
            If DatiStampaTest.Nome > "" Then
                StampaTestoCor(DatiStampaTest, e)
            End If
        Next

        'Stampa corpo
        For RigaTabella = 0 To NumeroRigheTabella
            For ColTabella = 0 To NumeroColonneTabella - 1
                DatiStampaTest = DatiTabella(RigaTabella, ColTabella)

                If DatiStampaTest.Nome > "" Then
                    StampaTestoCor(DatiStampaTest, e)
                End If

            Next ' ColTabella
        Next ' Rigatabella

        For Riga = 1 To 7
            DatiStampaTest = DatiNotaBene(Riga)
            If DatiStampaTest.Nome > "" Then
                StampaTestoCor(DatiStampaTest, e)
            End If
        Next


    End Sub

    ''' <summary>
    ''' StampaTabella must be a WithEvents field, because its PrintPage handler is wired with
    ''' Handles. Margins are in hundredths of an inch, and landscape is set on a cloned copy of the
    ''' shared page settings.
    ''' </summary>
    Private Sub CmdStampaTabella_Click(sender As Object, e As EventArgs) Handles CmdStampaTabella.Click

        Dim DialogoStampa As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = CType(DocumentoCampione.DefaultPageSettings.Clone(), Drawing.Printing.PageSettings)
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With
        DialogoStampa.Document = StampaTabella
        DialogoStampa.ShowDialog()
        DialogoStampa.Dispose()
    End Sub

    Private Sub StampaTabella_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage

    End Sub
End Class
