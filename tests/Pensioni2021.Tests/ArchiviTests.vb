Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Xunit

''' <summary>The Archivi menu's tables, through the program's own forms.</summary>
Public Class ArchiviTests

    ''' <summary>
    ''' Modifica Stipendi when the salary archive's file is gone from its folder: the failed date
    ''' query is shown and the form opens with no date, instead of converting an empty date.
    ''' </summary>
    <Fact>
    Public Sub ModificaStipendiSenzaArchivioMostraLErrore()
        Programma.Avvia()
        Dim Stringa = CnStipendi.ConnectionString
        CnStipendi.ConnectionString = Stringa.Replace(CnStipendi.DataSource, IO.Path.Combine(CartellaTest, "Assente.mdb"))
        Dim Modifica As New FrmModificaStipendi
        Try
            Assert.Contains("Errore in lettura date", Programma.Rispondi(DialogResult.OK, AddressOf Modifica.Show))
            Assert.Equal("", Modifica.DbcDate.Text)
        Finally
            CnStipendi.ConnectionString = Stringa
            Modifica.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Tabelle Stipendi opens on Stipendi at 1/1/1980: one grid row per seniority year, every level
    ''' of that year in its own column.
    ''' </summary>
    <Fact>
    Public Sub TabelleStipendiUnaRigaPerAnnoDellaDataScelta()
        Programma.Avvia()
        Dim Archivi As New FrmArchiviStipendi
        Archivi.Show()
        Try
            Dim Griglia = CType(Archivi.GrdImporti.DataSource, DataTable).Rows.Cast(Of DataRow)()
            Assert.Equal({0, 3, 8, 14, 20, 28, 35, 40}, Griglia.Select(Function(r) CInt(r("Anno"))).ToArray())
            Assert.Equal({4760000D, 5894000D}, {CDec(Griglia(0)("20")), CDec(Griglia(1)("30"))})
        Finally
            Archivi.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Modifica Stipendi's Elimina deletes the row chosen in the grid; once every row of the date is
    ''' gone, Elimina does nothing.
    ''' </summary>
    <Fact>
    Public Sub ModificaStipendiEliminaLaRigaScelta()
        Programma.Avvia()
        Dim Modifica As New FrmModificaStipendi
        Modifica.Show()
        Dim Griglia = Modifica.GrdVariaImporti
        Dim Vista = CType(Griglia.DataSource, DataView)
        Try
            Dim Scelta = Vista(2).Row
            Griglia.CurrentCell = Griglia.Rows(2).Cells("Importo")
            Modifica.CmdElimina.PerformClick()
            Assert.Equal(DataRowState.Deleted, Scelta.RowState)
            Assert.Equal(DataRowState.Unchanged, Vista(0).Row.RowState)
            For i = 1 To 63
                Griglia.CurrentCell = Griglia.Rows(0).Cells("Importo")
                Modifica.CmdElimina.PerformClick()
            Next
            Assert.Equal(0, Vista.Count)
            Modifica.CmdElimina.PerformClick()
        Finally
            DsStipendi.Tables("Stipendi").RejectChanges()
            Modifica.Close()
        End Try
    End Sub

    ''' <summary>Percentuali Contributivo: a row deleted in the table and saved is gone from the archive, with no error.</summary>
    <Fact>
    Public Sub PercentualiContributivoSalvaCancellaLaRiga()
        Programma.Avvia()
        Dim Quadro As New FrmPercentualiContributivo
        Quadro.Show()
        Dim Tabella = DsStipendi.Tables("PercentualePensioneContributivo")
        Dim Riga = Tabella.Rows(Tabella.Rows.Count - 1)
        Dim Valori = Riga.ItemArray
        Riga.Delete()
        Try
            Assert.Equal("", Programma.Rispondi(DialogResult.OK, AddressOf Quadro.CmdSalva.PerformClick))
            Dim Ricarica As New DataSet
            DaPercentualePensioneContributivo.Fill(Ricarica, "PercentualePensioneContributivo")
            Assert.Null(Ricarica.Tables(0).Rows.Find(New Object() {Valori(0), Valori(1)}))
        Finally
            If Tabella.Rows.Find(New Object() {Valori(0), Valori(1)}) Is Nothing Then Tabella.Rows.Add(Valori)
            Programma.Rispondi(DialogResult.OK, AddressOf Quadro.CmdSalva.PerformClick)
            Quadro.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Ripristina Archivi: a restored employee retiring in January gets December of the year before
    ''' as salary date, and a service with no role gets its class name.
    ''' </summary>
    <Fact>
    Public Sub RipristinaCompletaDataStipendioENomeClasse()
        Programma.Avvia()
        Dim Copia As New DataSet
        Dim Anagrafe = Copia.Tables.Add("Anagrafe")
        Anagrafe.Columns.Add("CodiceLavoratore") : Anagrafe.Columns.Add("DataPensione", GetType(Date))
        Anagrafe.Rows.Add("RIPR001", #1/1/2027#)
        Dim Servizi = Copia.Tables.Add("ServiziRuolo")
        Servizi.Columns.Add("CodiceLavoratore") : Servizi.Columns.Add("DataInizio", GetType(Date))
        Servizi.Columns.Add("AnnoClasseStipendio", GetType(Short)) : Servizi.Columns.Add("CodiceMansione", GetType(Short))
        Servizi.Columns.Add("NomeClasseStipendio")
        Servizi.Rows.Add("RIPR001", #1/1/1996#, 9, DBNull.Value, DBNull.Value)
        Dim Quadro As New FrmArchiviSalva With {.DsRipristina = Copia}
        Quadro.Show()
        Try
            Rispondi(DialogResult.OK, Sub() Quadro.CmdRipristina.PerformClick())
            Dim Riga = DsArcPensDip.Tables("Anagrafe").Rows.Find("RIPR001")
            Assert.Equal({"2026", "12"}, {Riga("AnnoCalcoloStipendio"), Riga("MeseCalcoloStipendio")})
            Assert.False(DsArcPensDip.Tables("ServiziRuolo").Select("CodiceLavoratore = 'RIPR001'")(0).IsNull("NomeClasseStipendio"))
        Finally
            DsArcPensDip.RejectChanges()
            Quadro.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Tabelle Stipendi opens on the first table (Stipendi) and shows its amounts for the first
    ''' start date; Modifica's form opens on the same table and its dates.
    ''' </summary>
    <Fact>
    Public Sub TabelleStipendiEModificaApronoSullaPrimaTabella()
        Programma.Avvia()
        Dim Archivi As New FrmArchiviStipendi
        Archivi.Show()
        Assert.True(Archivi.GrdImporti.Rows.Count > 0)
        Assert.Equal(4760000D, CDec(CType(Archivi.GrdImporti.DataSource, DataTable).Rows(0)("20")))
        Archivi.Close()

        Dim Modifica As New FrmModificaStipendi
        Modifica.Show()
        Assert.Equal(#1/1/1980#, CDate(Modifica.DbcDate.SelectedValue))
        Assert.Equal("LIRE", Modifica.EtiTipoImporto.Text)
        Modifica.Close()
    End Sub

    ''' <summary>Pensione Superstiti: a percentage changed and saved is read back by a new form.</summary>
    <Fact>
    Public Sub SuperstitiSalvaScriveNellArchivio()
        Programma.Avvia()
        ImpostaPercentualeSuperstiti(61)
        Try
            Dim Rilettura As New FrmTabelleReversibilità
            Rilettura.Show()
            Dim Tabella = CType(Rilettura.GrdMisuraPensioneSuperstiti.DataSource, DataTable)
            Assert.Equal(61.0F, CSng(Tabella.Rows(0)("Percentuale")))
            Rilettura.Close()
        Finally
            ImpostaPercentualeSuperstiti(60)
        End Try
    End Sub

    Private Sub ImpostaPercentualeSuperstiti(ByVal Valore As Single)
        Dim Quadro As New FrmTabelleReversibilità
        Quadro.Show()
        Quadro.TabControl1.SelectedTab = Quadro.Tab01
        CType(Quadro.GrdMisuraPensioneSuperstiti.DataSource, DataTable).Rows(0)("Percentuale") = Valore
        Quadro.CmdSalva.PerformClick()
        Quadro.Close()
    End Sub

    ''' <summary>Percentuali Contributivo: a changed percentage saved is in the archive after a reload.</summary>
    <Fact>
    Public Sub PercentualiContributivoSalvaScriveNellArchivio()
        Programma.Avvia()
        Dim Quadro As New FrmPercentualiContributivo
        Quadro.Show()
        Dim Riga = DsStipendi.Tables("PercentualePensioneContributivo").Rows(0)
        Dim Originale As Single = Riga("0")
        Riga("0") = 4.8F
        Quadro.CmdSalva.PerformClick()
        Try
            Dim Ricarica As New DataSet
            DaPercentualePensioneContributivo.Fill(Ricarica, "PercentualePensioneContributivo")
            Dim Chiave() As Object = {Riga("DataInizio"), Riga("Eta")}
            Assert.Equal(4.8F, CSng(Ricarica.Tables(0).Rows.Find(Chiave)("0")))
        Finally
            Riga("0") = Originale
            Quadro.CmdSalva.PerformClick()
            Quadro.Close()
        End Try
    End Sub

    ''' <summary>Indici PIL: a changed index saved is in the archive after a reload.</summary>
    <Fact>
    Public Sub IndiciPILSalvaScriveNellArchivio()
        Programma.Avvia()
        Dim Quadro As New FrmArchiviPIL
        Quadro.Show()
        Dim Riga = DsStipendi.Tables("IndicePIL").Rows(0)
        Dim Originale As Single = Riga("IndicePIL")
        Riga("IndicePIL") = 1.056F
        Quadro.CmdSalva.PerformClick()
        Try
            ' The program's own OleDb adapter type (the test project also sees the framework's).
            Dim Da As Object = Activator.CreateInstance(DaPercentualePensioneContributivo.GetType(), "SELECT * FROM IndicePIL", CnStipendi)
            Da.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Dim Ricarica As New DataSet
            Da.Fill(Ricarica, "IndicePIL")
            Assert.Equal(1.056F, CSng(Ricarica.Tables(0).Rows.Find(Riga("Anno"))("IndicePIL")))
        Finally
            Riga("IndicePIL") = Originale
            Quadro.CmdSalva.PerformClick()
            Quadro.Close()
        End Try
    End Sub

    ''' <summary>Modifica Stipendi: the grid shows the first table's rows; an amount changed and saved is in Stipendi.mdb and in Tabelle Stipendi.</summary>
    <Fact>
    Public Sub ModificaStipendiSalvaLImporto()
        Programma.Avvia()
        Dim Modifica As New FrmModificaStipendi
        Modifica.Show()
        Dim Cella = Modifica.GrdVariaImporti.Rows(0).Cells("Importo")
        Assert.Equal(4760000D, CDec(Cella.Value))
        Cella.Value = 4800000D
        Modifica.CmdSalva.PerformClick()
        Try
            Dim Da As Object = Activator.CreateInstance(DaPercentualePensioneContributivo.GetType(), "SELECT Importo FROM Stipendi WHERE Anno = 0 AND Livello = 20 AND DataInizio = '1980-01-01 00:00:00'", CnStipendi)
            Dim Ricarica As New DataSet
            Da.Fill(Ricarica, "Stipendi")
            Assert.Equal(4800000D, CDec(Ricarica.Tables(0).Rows(0)("Importo")))
            Dim Archivi As New FrmArchiviStipendi
            Archivi.Show()
            Assert.Equal(4800000D, CDec(CType(Archivi.GrdImporti.DataSource, DataTable).Rows(0)("20")))
            Archivi.Close()
        Finally
            Modifica.GrdVariaImporti.Rows(0).Cells("Importo").Value = 4760000D
            Modifica.CmdSalva.PerformClick()
            Modifica.Close()
        End Try
    End Sub

    ''' <summary>Ripristina Archivi: the file dialog lists a backup written with the export's ".XLS" spelling.</summary>
    <Fact>
    Public Sub RipristinaElencaIlFileXLS()
        Programma.Avvia()
        Dim Copia = IO.Path.Combine(Application.StartupPath, "RIPRISTINO.XLS")
        IO.File.WriteAllText(Copia, "")
        Dim Elencati As New List(Of String)
        Try
            ConOrologio(Sub()
                    For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                        Dim Elenco = Finestra.Controls.OfType(Of ListView)().FirstOrDefault()
                        If Elenco IsNot Nothing Then Elencati.AddRange(Elenco.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                        If Finestra IsNot Pensioni_2021.My.MyProject.Forms.MdiFrmBase Then Finestra.DialogResult = DialogResult.Cancel
                    Next
                End Sub, AddressOf Pensioni_2021.My.MyProject.Forms.MdiFrmBase.MnuRipristinaArchivi.PerformClick)
        Finally
            IO.File.Delete(Copia)
        End Try
        Assert.Contains("RIPRISTINO.XLS", Elencati)
    End Sub

    ''' <summary>Utili Stipendio, opened and closed, then File > Leggi of another employee: it opens on that employee's periods and code.</summary>
    <Fact>
    Public Sub UtiliStipendioDopoLeggiMostraIlDipendenteLetto()
        Programma.Avvia()
        CalcolaTests.Inserisci("LEGGI01", #4/20/1960#, "F", 5, #9/1/1985#, #9/1/2025#, {New Object() {#9/1/1985#, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        CalcolaTests.Inserisci("LEGGI02", #11/11/1961#, "M", 5, #9/1/1993#, #9/1/2026#, {New Object() {#9/1/1993#, 101, 0, 24}})
        Dim Visti As String = "", Messaggi As String = ""
        For Each Codice In {"LEGGI01", "LEGGI02"}
            Dim Scegli As New FrmScegliDipende
            Scegli.Show()
            Scegli.BdvAnagrafe.BindingSource.Position = Scegli.BdvAnagrafe.BindingSource.Find("CodiceLavoratore", Codice)
            Messaggi &= Rispondi(DialogResult.OK, Sub() Scegli.CmdScegli.PerformClick())
            Messaggi &= Rispondi(DialogResult.OK, Sub() ConOrologio(Sub()
                    For Each Ruolo In Application.OpenForms.OfType(Of FrmServiziRuolo).Where(Function(f) f.Visible).ToList()
                        Visti &= Ruolo.DvServiziRuolo.Count & " " & Ruolo.EtiCodiceDipende.Text & vbLf
                        Ruolo.DialogResult = DialogResult.Cancel
                    Next
                End Sub, AddressOf Pensioni_2021.My.MyProject.Forms.MdiFrmBase.MnuUtiliStipendio.PerformClick))
        Next
        Assert.Equal("2 LEGGI01" & vbLf & "1 LEGGI02" & vbLf, Visti)
        Assert.Equal("", Messaggi)
    End Sub
End Class
