Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

''' <summary>
''' Data input forms of menu Tipo (jobs 14-22), run through the program's own forms on an employee
''' entered as FrmAnagrafe enters it. Dates are written in the machine's culture (M/d/yyyy).
''' </summary>
Public Class DatiInputTests
    Private ReadOnly Forms As Pensioni_2021.My.MyProject.MyForms = Pensioni_2021.My.MyProject.Forms

    Private Sub Dipendente()
        Programma.Avvia()
        DatiAnagrafe.Cognome = "ROSSI"
        DatiAnagrafe.Nome = "MARIO"
        DatiAnagrafe.DataNascitaP = DateSerial(1962, 3, 15).ToShortDateString
        DatiAnagrafe.CodiceMansioneImmissione = 1
        DatiAnagrafe.DataImmissioneGiuridicaP = DateSerial(1990, 9, 1).ToShortDateString
        DatiAnagrafe.DataImmissioneEconomicaP = DateSerial(1990, 9, 1).ToShortDateString
    End Sub

    Private Sub CancellaServiziRuolo()
        For Each R As DataRow In DsArcPensDip.Tables("ServiziRuolo").Select()
            R.Delete()
        Next
        CnPensDip.Open()
        DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
        CnPensDip.Close()
    End Sub

    ''' <summary>The employee's periods deleted and a fresh Utili Stipendio, as the next opening builds it.</summary>
    Private Function UtiliStipendioSenzaPeriodi() As FrmServiziRuolo
        CancellaServiziRuolo()
        Forms.FrmServiziRuolo = Nothing
        Return Forms.FrmServiziRuolo
    End Function

    ''' <summary>Runs Azione, answering with Risposta every modal window it opens; returns their type names.</summary>
    Private Shared Function Chiudi(ByVal Risposta As DialogResult, ByVal Azione As Action) As String
        Dim Nomi As String = ""
        ConOrologio(Sub()
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Finestra.Modal AndAlso Finestra.DialogResult = DialogResult.None Then
                        Nomi &= Finestra.GetType().Name & " "
                        Finestra.DialogResult = Risposta
                    End If
                Next
            End Sub, Azione)
        Return Nomi
    End Function

    ''' <summary>Text set in Servizi Utili's years input box starts no calculator (a Calc.exe put first on PATH notes each start).</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_TestoAnniSenzaCalcolatrice()
        Dipendente()
        Dim Cartella = IO.Path.Combine(IO.Path.GetTempPath(), "CalcProva" & Process.GetCurrentProcess().Id)
        Dim Avvii = IO.Path.Combine(Cartella, "avvii.txt")
        IO.Directory.CreateDirectory(Cartella)
        IO.File.Delete(Avvii)
        IO.File.WriteAllText(IO.Path.Combine(Cartella, "Calc.exe"), "#!/bin/sh" & vbLf & "echo x >> '" & Avvii & "'" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(Cartella, "Calc.exe")).WaitForExit()
        Dim Percorso = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Cartella & ":" & Percorso)
        Dim f = Forms.FrmServiziUtiliPensione
        Try
            f.Show()
            Application.DoEvents()
            f.MtxtAnni_In.Text = "1"
            f.MtxtAnni_In.Text = "12"
            Threading.Thread.Sleep(1000)
        Finally
            Environment.SetEnvironmentVariable("PATH", Percorso)
            f.Close()
        End Try
        Dim Avviata = IO.File.Exists(Avvii)
        IO.Directory.Delete(Cartella, True)
        Assert.False(Avviata)
    End Sub

    ''' <summary>Gradoni's Calcola from the top position 40 in 1995 stays there.</summary>
    <Fact>
    Public Sub CalcolaDateGradoni_PosizioneMassima1995()
        Dipendente()
        Dim g = Forms.FrmCalcolaDateGradoni
        g.CmbTipoMansione.SelectedValue = CShort(2)
        g.MDataCorrente.Text = "06/01/1995"
        g.EtiPosizioneStipendio.Text = "40"
        g.Show()
        Application.DoEvents()
        g.CmdCalcola.PerformClick()
        Assert.Equal({DateSerial(1995, 6, 1).ToShortDateString, "40"}, {g.EtiDataTrovata.Text, g.EtiPosizioneTrovata.Text})
        g.Close()
    End Sub

    ''' <summary>A stored row shows its pay position again, so a row change keeps it.</summary>
    <Fact>
    Public Sub ServiziRuolo_PosizioneRestaAlCambioRiga()
        Dipendente()
        Dim f = Forms.FrmServiziRuolo
        f.Show()
        Application.DoEvents()
        If f.CmdNuovo.Enabled Then f.CmdNuovo.PerformClick()
        f.MtxtDataIniziale.Text = DateSerial(1996, 3, 1).ToShortDateString
        f.CmbAnnoClasseStipendio.SelectedValue = 9
        f.CmdSalva.PerformClick()
        Dim Bmb = f.BindingContext(f.DvServiziRuolo)
        Dim Posizione = Bmb.Position
        f.CmdNuovo.PerformClick()
        f.MtxtDataIniziale.Text = DateSerial(2005, 3, 1).ToShortDateString
        f.CmbAnnoClasseStipendio.SelectedValue = 15
        f.CmdSalva.PerformClick()
        Bmb.Position = Posizione
        Application.DoEvents()
        Assert.Equal(9, f.CmbAnnoClasseStipendio.SelectedValue)
        Dim Riga = DsArcPensDip.Tables("ServiziRuolo").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, DateSerial(1996, 3, 1)})
        Assert.Equal(CShort(9), Riga("AnnoClasseStipendio"))
        f.Close()
        CancellaServiziRuolo()
    End Sub

    ''' <summary>A new period starts on the employee's role and position 0, and Salva stores both as shown.</summary>
    <Fact>
    Public Sub ServiziRuolo_SalvaPeriodoConLaMansione()
        Dipendente()
        Assert.True(SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0))
        Dim f = UtiliStipendioSenzaPeriodi()
        f.Show()
        Application.DoEvents()
        Assert.Equal(CShort(1), f.DbcMansione.SelectedValue)
        ' Typed in the focused box, the date filters the position list; the position is left as shown.
        f.MtxtDataIniziale.Focus()
        Application.DoEvents()
        f.MtxtDataIniziale.Text = DateSerial(1990, 9, 1).ToShortDateString
        Assert.Equal(0, f.CmbAnnoClasseStipendio.SelectedValue)
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("ServiziRuolo").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, DateSerial(1990, 9, 1)})
        Assert.Equal(CShort(1), Riga("CodiceMansione"))
        Assert.Equal(CShort(0), Riga("AnnoClasseStipendio"))
        Assert.Equal(DataRowState.Unchanged, Riga.RowState)
        f.Close()
        CancellaServiziRuolo()
    End Sub

    ''' <summary>With no periods the cursor sits in the empty date box; a click on Salva (which first takes the focus) asks for the date.</summary>
    <Fact>
    Public Sub ServiziRuolo_DataVuotaChiedeLaData()
        Dipendente()
        Dim f = UtiliStipendioSenzaPeriodi()
        f.Show()
        Application.DoEvents()
        Assert.True(f.MtxtDataIniziale.Focused)
        Assert.True(f.CmdSalva.Focus())
        Assert.Equal("E' necessario fornire la data iniziale del periodo" & vbLf, Rispondi(DialogResult.OK, Sub() f.CmdSalva.PerformClick()))
        f.CmdChiudi.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Utili Stipendio from the Tipo menu, a period saved, Nuovo and Chiudi: opened again, Nuovo and Elimina are enabled.</summary>
    <Fact>
    Public Sub ServiziRuolo_ChiudiDopoNuovoRiapreConNuovo()
        Dipendente()
        Dim f = UtiliStipendioSenzaPeriodi()
        Dim Abilitati As New List(Of Boolean)
        Dim Cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' In the machine's M/d/yyyy culture the saved date comes back garbled in the day-first box and holds
        ' the focus; the start command's Italian culture shows it as typed.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            ConOrologio(Sub()
                    If Not f.Visible Then Return
                    If Abilitati.Count = 0 Then
                        f.MtxtDataIniziale.Text = "01/09/1990"
                        f.CmdSalva.PerformClick()
                        f.CmdNuovo.PerformClick()
                    End If
                    Abilitati.Add(f.CmdNuovo.Enabled And f.CmdElimina.Enabled)
                    f.CmdChiudi.PerformClick()
                End Sub, Sub()
                    Forms.MdiFrmBase.MnuUtiliStipendio.PerformClick()
                    Forms.MdiFrmBase.MnuUtiliStipendio.PerformClick()
                End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Cultura
        End Try
        Assert.Equal({False, True}, Abilitati)
        Forms.FrmServiziRuolo = Nothing
        CancellaServiziRuolo()
    End Sub

    ''' <summary>Gradoni's Calcola gives the next step from a date and position, and Inserisci stores it for the saved employee.</summary>
    <Fact>
    Public Sub CalcolaDateGradoni_CalcolaEInserisci()
        Dipendente()
        Assert.True(SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0))
        CancellaServiziRuolo()
        Dim g = Forms.FrmCalcolaDateGradoni
        g.CmbTipoMansione.SelectedValue = CShort(2)
        g.MDataCorrente.Text = "01/01/2000"
        g.EtiPosizioneStipendio.Text = "3"
        g.Show()
        Application.DoEvents()
        g.CmdCalcola.PerformClick()
        ' Assistente amministrativo in position 3 on 1/1/2000 reaches position 9 on 1/1/2006.
        Assert.Equal(DateSerial(2006, 1, 1).ToShortDateString, g.EtiDataTrovata.Text)
        Assert.Equal("9", g.EtiPosizioneTrovata.Text)
        g.CmdInserisci.PerformClick()
        Dim Riga = DsArcPensDip.Tables("ServiziRuolo").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, DateSerial(2006, 1, 1)})
        Assert.Equal(CShort(9), Riga("AnnoClasseStipendio"))
        Assert.Equal(DataRowState.Unchanged, Riga.RowState)
        g.Close()
        CancellaServiziRuolo()
    End Sub

    ''' <summary>A period typed in a row adds to the totals (30-day months) and Salva writes it.</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_SommaPeriodoESalva()
        Dipendente()
        Dim f = Forms.FrmServiziUtiliPensione
        f.Show()
        Application.DoEvents()
        Dim Prima = New Integer() {CInt(f.EtiAnniTotPens.Text), CInt(f.EtiMesiTotPens.Text), CInt(f.EtiGiorniTotPens.Text)}
        f.CkInserisci.Checked = True
        f.TxtAnni(9).Text = "1" : f.TxtMesi(9).Text = "2" : f.TxtGiorni(9).Text = "15"
        f.CkInserisci.Checked = False
        f.CmDAggiorna.PerformClick()
        Dim GiorniPrima = Prima(0) * 360 + Prima(1) * 30 + Prima(2)
        Dim GiorniDopo = CInt(f.EtiAnniTotPens.Text) * 360 + CInt(f.EtiMesiTotPens.Text) * 30 + CInt(f.EtiGiorniTotPens.Text)
        Assert.Equal(GiorniPrima + 360 + 60 + 15, GiorniDopo)
        Assert.InRange(CInt(f.EtiGiorniTotPens.Text), 0, 29)
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("DatiPeriodiPensione").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, 9})
        Assert.Equal("1|2|15", Riga("Anni").ToString & "|" & Riga("Mesi").ToString & "|" & Riga("Giorni").ToString)
        f.Close()
    End Sub

    ''' <summary>The war-orphan box, now joined, sets the employee's flag on a user click.</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_OrfanoDiGuerra()
        Dipendente()
        DatiAnagrafe.OrfanoGuerra = False
        Dim f = Forms.FrmServiziUtiliPensione
        f.Show()
        Application.DoEvents()
        f.CkOrfanoDiGuerra.Focus()
        Application.DoEvents()
        f.CkOrfanoDiGuerra.Checked = True
        Assert.True(DatiAnagrafe.OrfanoGuerra)
        f.Close()
    End Sub

    ''' <summary>The cell level with Militare's ticked Bu box is Militare's, saved as valid for severance; Azzera clears it.</summary>
    <Fact>
    Public Sub ServiziUtiliPensione_MilitareEAzzera()
        Dipendente()
        Dim f = Forms.FrmServiziUtiliPensione
        f.Show()
        Application.DoEvents()
        Dim Prima = f.EtiAnniBuon.Text
        Dim Livello = f.CkBuo_09.Top + f.CkBuo_09.Height \ 2
        Dim Cella = f.TxtAnni.First(Function(T) T IsNot Nothing AndAlso T.Top <= Livello AndAlso T.Bottom > Livello)
        Assert.True(f.CkBuo_09.Checked)
        f.CkInserisci.Checked = True
        Cella.Text = "2"
        f.CkInserisci.Checked = False
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("DatiPeriodiPensione").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, 9})
        Assert.True(CBool(Riga("ValidoBuonuscita")))
        f.CmDAggiorna.PerformClick()
        Assert.Equal(CInt(Prima) + 2, CInt(f.EtiAnniBuon.Text))
        Assert.Equal("", Chiudi(DialogResult.OK, Sub() f.CmdAzzera.PerformClick()))
        Assert.Equal("", f.TxtAnni(9).Text)
        Assert.Equal(Prima, f.EtiAnniBuon.Text)
        f.Close()
    End Sub

    ''' <summary>A new pre-role period takes the selected role and Salva stores it.</summary>
    <Fact>
    Public Sub ServiziPreruolo_SalvaEInserisci()
        Dipendente()
        Dim f = Forms.FrmServiziPreruolo
        f.Show()
        Application.DoEvents()
        If f.CmdNuovo.Enabled Then f.CmdNuovo.PerformClick()
        Dim Mansione = f.DbcMansione.SelectedValue
        Assert.NotNull(Mansione)
        f.MtxtDataIniziale.Text = DateSerial(1985, 9, 1).ToShortDateString
        f.MtxtDataFinale.Focus()
        f.MtxtDataFinale.Text = DateSerial(1987, 6, 30).ToShortDateString
        f.DbcTipoPreruolo.SelectedValue = "SERR"
        f.MOrarioSvolto.Text = "36"
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("ServiziPreruolo").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, DateSerial(1985, 9, 1)})
        Assert.Equal(Mansione, Riga("CodiceMansione"))
        Assert.Equal("SERR", Riga("CodiceTipoPreruolo"))
        Assert.Equal("1 10 0", Riga("Anni") & " " & Riga("Mesi") & " " & Riga("Giorni"))
        Assert.Equal(DataRowState.Unchanged, Riga.RowState)
        f.Close()
    End Sub

    ''' <summary>A click on a period enables Elimina, which removes the period from the archive.</summary>
    <Fact>
    Public Sub ServiziPreruolo_EliminaRigaScelta()
        Dipendente()
        Dim Chiave = New Object() {DatiAnagrafe.CodiceDipende, DateSerial(1983, 9, 1)}
        DsArcPensDip.Tables("ServiziPreruolo").Rows.Add(DatiAnagrafe.CodiceDipende, DateSerial(1983, 9, 1), DateSerial(1984, 6, 30), 1, 36, "SERR", "N", 0, 10, 0)
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        Dim f = Forms.FrmServiziPreruolo
        f.Show()
        Application.DoEvents()
        Dim Griglia = CType(f.Controls.Find("GrdServiziPreruolo", True)(0), DataGridView)
        Dim Indice = CType(Griglia.DataSource, DataView).Find(Chiave)
        Griglia.CurrentCell = Griglia.Rows(Indice).Cells(1)
        Dim Clic = New DataGridViewCellMouseEventArgs(1, Indice, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Griglia, New Object() {Clic})
        Assert.True(f.CmdElimina.Enabled)
        Chiudi(DialogResult.Yes, Sub() f.CmdElimina.PerformClick())
        DsArcPensDip.Tables("ServiziPreruolo").Clear()
        DaServiziPreRuolo.Fill(DsArcPensDip, "ServiziPreruolo")
        Assert.Null(DsArcPensDip.Tables("ServiziPreruolo").Rows.Find(Chiave))
        f.Close()
    End Sub

    ''' <summary>With the new period's dates empty, a click on Salva (which first takes the focus) says the date is wrong and Annulla works.</summary>
    <Fact>
    Public Sub ServiziPreruolo_DataVuotaSalvaEAnnulla()
        Dipendente()
        Dim f = Forms.FrmServiziPreruolo
        f.Show()
        Application.DoEvents()
        If f.CmdNuovo.Enabled Then f.CmdNuovo.PerformClick()
        Assert.True(f.CmdSalva.Focus())
        Assert.Equal("Impossibile memorizzare la data iniziale non è esatta" & vbLf, Rispondi(DialogResult.OK, Sub() f.CmdSalva.PerformClick()))
        Assert.True(f.CmdAnnulla.Focus())
        f.CmdAnnulla.PerformClick()
        Assert.True(f.CmdNuovo.Enabled)
        f.Close()
    End Sub

    ''' <summary>Preruolo from the Tipo menu, Nuovo, the window closed without Chiudi: opened again, it loads and Nuovo is enabled.</summary>
    <Fact>
    Public Sub ServiziPreruolo_ChiusoSenzaChiudiRiapreConNuovo()
        Dipendente()
        SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0)
        DsArcPensDip.Tables("ServiziPreruolo").Rows.Add(DatiAnagrafe.CodiceDipende, DateSerial(1981, 9, 1), DateSerial(1982, 6, 30), 1, 36, "SERR", "N", 0, 10, 0)
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        Forms.FrmServiziPreruolo = Nothing
        Dim f = Forms.FrmServiziPreruolo
        Dim Abilitati As New List(Of Boolean)
        ConOrologio(Sub()
                If Not f.Visible Then Return
                Abilitati.Add(f.CmdNuovo.Enabled)
                f.CmdNuovo.PerformClick()
                f.Close()
            End Sub, Sub()
                Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
                Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
            End Sub)
        Assert.Equal({True, True}, Abilitati)
        Forms.FrmServiziPreruolo = Nothing
    End Sub

    ''' <summary>Preruolo shown for an employee with a period, then another employee with none read: opened again, every total reads 0.</summary>
    <Fact>
    Public Sub ServiziPreruolo_TotaliAZeroPerAltroDipendente()
        Dipendente()
        SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0)
        Dim Codice = DatiAnagrafe.CodiceDipende
        Dim Riga = DsArcPensDip.Tables("ServiziPreruolo").Rows.Add(Codice, DateSerial(1979, 9, 1), DateSerial(1980, 6, 30), 1, 18, "SERT", "N", 0, 10, 0)
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        CalcolaTests.Inserisci("PRE0", #5/1/1965#, "M", 1, #9/1/1990#, #9/1/2030#, {})
        Forms.FrmServiziPreruolo = Nothing
        Dim f = Forms.FrmServiziPreruolo
        Dim Totali As New List(Of String)
        Dim Cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' The stored date shows in the day-first box as the start command's Italian culture writes it, so Chiudi closes.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            ConOrologio(Sub()
                    If Not f.Visible Then Return
                    Totali.Add(String.Join(" ", From N In {"EtiAnni", "EtiMesi", "EtiGiorni"}, I In Enumerable.Range(1, 6) Select f.Controls.Find(N & I, True)(0).Text) & " " & f.EtiMesiConvenzionali.Text)
                    f.CmdChiudi.PerformClick()
                End Sub, Sub()
                    Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
                    VBLeggeArchivi.LeggeDipende("PRE0")
                    Forms.MdiFrmBase.MnuServiziPreruolo.PerformClick()
                End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Cultura
        End Try
        VBLeggeArchivi.LeggeDipende(Codice)
        Riga.Delete()
        DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreruolo")
        Forms.FrmServiziPreruolo = Nothing
        Dim Zeri = String.Join(" ", Enumerable.Repeat("0", 19))
        Assert.NotEqual(Zeri, Totali(0))
        Assert.Equal({Totali(0), Zeri}, Totali)
    End Sub

    ''' <summary>A pay month added with the navigator takes the worker's defaults, Salva stores it and Ricalcola totals its year.</summary>
    <Fact>
    Public Sub Emolumenti_SalvaERicalcola()
        Dipendente()
        DatiAnagrafe.MesePensione(False) = "9"
        DatiAnagrafe.AnnoPensione(False) = "2027"
        Dim f = Forms.FrmEmolumenti
        f.Show()
        Application.DoEvents()
        f.BindingNavigatorAddNewItem.PerformClick()
        Dim Vista = CType(CType(CType(f.Controls.Find("GrdCompensiMensili", True)(0), DataGridView).DataSource, BindingSource).List, DataView)
        Dim Nuova = Vista(Vista.Count - 1)
        Assert.Equal(DatiAnagrafe.CodiceDipende, Nuova("CodiceLavoratore"))
        Nuova("Anno") = 2010 : Nuova("Stipendio") = 1500D
        f.CmdSalva.PerformClick()
        Dim Riga = DsArcPensDip.Tables("CompensiMensiliTotali").Rows.Find(New Object() {DatiAnagrafe.CodiceDipende, 2010, 1})
        Assert.Equal(DataRowState.Unchanged, Riga.RowState)
        f.CmdRicalcola.PerformClick()
        Dim Totali = CType(CType(f.Controls.Find("GrdCompensiAnnuali", True)(0), DataGridView).DataSource, DataTable).Select("Anno = 2010")
        Assert.Single(Totali)
        f.Close()
    End Sub

    ''' <summary>Two months picked in the month combo of one year are stored as two rows; Stampa opens the preview with the grid focused.</summary>
    <Fact>
    Public Sub Emolumenti_DueMesiEStampa()
        Dipendente()
        Dim f = Forms.FrmEmolumenti
        f.Show()
        Application.DoEvents()
        Dim Griglia = CType(f.Controls.Find("GrdCompensiMensili", True)(0), DataGridView)
        For Mese = 2 To 3
            f.BindingNavigatorAddNewItem.PerformClick()
            Dim Riga = Griglia.Rows(Griglia.Rows.Count - 1)
            CType(Riga.DataBoundItem, DataRowView)("Anno") = 2012
            Griglia.CurrentCell = Riga.Cells("NomeMese")
            Griglia.BeginEdit(True)
            Dim Combo = CType(Griglia.EditingControl, ComboBox)
            Combo.SelectedValue = CShort(Mese)
            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Combo, New Object() {EventArgs.Empty})
            Chiudi(DialogResult.OK, Sub() f.CmdSalva.PerformClick())
        Next
        Assert.Equal(2, DsArcPensDip.Tables("CompensiMensiliTotali").Select("Anno = 2012 AND NumeroMese IN (2, 3)").Length)
        Griglia.Focus()
        Assert.Contains("ClsPrintPreviewDialogSelectPrinter", Chiudi(DialogResult.Cancel, Sub() f.CmdStampa.PerformClick()))
        For Each R As DataRow In DsArcPensDip.Tables("CompensiMensiliTotali").Select("Anno = 2012")
            R.Delete()
        Next
        DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
        f.Close()
    End Sub

    ''' <summary>Dati Prova of the pre-July-1997 buy-back reads its lire salary (the mask swap keeps it) and computes the sum.</summary>
    <Fact>
    Public Sub Riscatto8297_DatiProva()
        Dipendente()
        DatiAnagrafe.Sesso = "M"
        Dim Cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' The sample date 14/09/1989 is day-first, as the start command's Italian culture reads it.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            Dim F = Forms.FrmCalcoloRiscatto8297
            F.Show()
            F.CmdDatiProva.PerformClick()
            ' 15807192 lire + 1/12 = 17124460 at 8% (4 years) = 1369956, times 7.98 = 10932250; 48 instalments.
            Assert.Equal("8,0000", F.EtiAliquotaPensione.Text)
            Assert.Equal(10932250D, CDec(F.EtiTotaleContributiRiscatto.Text))
            Assert.Equal(227755D, CDec(F.EtiImportoRata.Text))
            F.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Cultura
        End Try
    End Sub

    ''' <summary>The survivor share comes from Irpef.MisuraPensioneSuperstiti and is stored when checked.</summary>
    <Fact>
    Public Sub TipoPensione_QuotaSuperstiti()
        Dipendente()
        Dim f = Forms.FrmTipoPensione
        f.Show()
        Application.DoEvents()
        Assert.True(f.CmbMisuraReversibilita.Items.Count > 1)
        f.CmbMisuraReversibilita.SelectedIndex = 1
        f.CKReversibilita.Checked = True
        Assert.True(DatiAnagrafe.FlagPensioneReversibilita)
        Assert.Equal(f.CmbMisuraReversibilita.Text, DatiAnagrafe.BeneficiariReversibilita)
        Assert.Equal(CSng(f.CmbMisuraReversibilita.SelectedValue), CSng(DatiAnagrafe.PercentualeReversibilita))
        f.Close()
    End Sub

    ''' <summary>A Docente scuola media opens Temporizzazione with no box for the values Load sets; a typed change recalculates.</summary>
    <Fact>
    Public Sub CambioMansione_AperturaSenzaMessaggi()
        Dipendente()
        DatiAnagrafe.CodiceMansioneImmissione = 7
        Using Frm As New FrmInquadramentoCambioMansione
            Assert.Equal("", Rispondi(DialogResult.OK, Sub() Frm.Show()))
            Frm.TxtAnniGiuridici.Focus()
            Assert.Equal("il cambio da media a secondaria non prevede temporizzazione" & vbLf, Rispondi(DialogResult.OK, Sub() Frm.TxtAnniGiuridici.Text = "30"))
        End Using
    End Sub

    ''' <summary>Tipo Buonuscita items toggle each other and set the severance type.</summary>
    <Fact>
    Public Sub TipoBuonuscita_TuttoTFSEAutomatico()
        Dipendente()
        Dim m = Forms.MdiFrmBase
        m.MnuTuttoTFS.PerformClick()
        Assert.Equal("TuttoTFS", DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR)
        Assert.False(m.MnuAutomaticoTFS_TFR.Checked)
        m.MnuAutomaticoTFS_TFR.PerformClick()
        Assert.Equal("A", DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR)
        Assert.False(m.MnuTuttoTFS.Checked)
    End Sub
End Class
