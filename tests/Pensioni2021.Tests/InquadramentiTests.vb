Imports Pensioni_2021
Imports Xunit

''' <summary>
''' Menu Inquadramenti: career reconstruction, 1996 placement, change of role, DSGA
''' timing and reconstruction, initial career data; the forms are shown modeless and clicked.
''' </summary>
Public Class InquadramentiTests

    ''' <summary>An employee as the anagrafe form leaves it: school sector, hire dates, role.</summary>
    Friend Shared Sub Dipendente(ByVal Assunto As Date, ByVal Mansione As Integer)
        Programma.Avvia()
        VbAvvioPensione.FlagSettoreLavoro = "Scuola"
        With VbAvvioPensione.DatiAnagrafe
            .CodiceDipende = "J12"
            .Cognome = "PROVA"
            .Nome = "INQUADRAMENTI"
            .Sesso = "F"
            .DataNascitaP = DateSerial(1960, 3, 15).ToShortDateString
            .DataImmissioneGiuridicaP = Assunto.ToShortDateString
            .DataImmissioneEconomicaP = Assunto.ToShortDateString
            .CodiceMansioneImmissione = Mansione
            .C_Carriera.DataConfermaInRuoloInserita = ""
        End With
    End Sub

    Private Shared Function Riga(ByVal Tabella As DataTable, ByVal Motivazione As Integer, ByVal Data As Date) As DataRow
        Return Tabella.Select("CodiceMotivazione = " & Motivazione & " AND DataCorrente = #" & Data.ToString("M/d/yyyy") & "#").Single()
    End Function

    ''' <summary>
    ''' Ricostruzione Carriera's Inserisci over a stored career whose first row another workstation
    ''' has already removed: the deletion fails, and the save stops without writing the new rows.
    ''' </summary>
    <Fact>
    Public Sub RicostruzioneCarrieraInserisciSiFermaSeLaCancellazioneFallisce()
        Dipendente(DateSerial(1985, 9, 1), 2)
        VbAvvioPensione.DatiAnagrafe.CodiceDipende = "RUOLO30"
        Dim Filtro = "CodiceLavoratore = 'RUOLO30'"
        Dim Altra As New DataSet
        Using F As New FrmImmissioneRuolo
            Try
                ' The employee is stored first, in the program's tables and in the archive.
                CalcolaTests.Inserisci("RUOLO30", DateSerial(1960, 3, 15), "F", 2, DateSerial(1985, 9, 1), DateSerial(2025, 9, 1), New Object()() {})
                VbAvvioPensione.DaAnagrafe.Fill(Altra, "Anagrafe")
                Altra.Tables("Anagrafe").ImportRow(VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find("RUOLO30"))
                Altra.Tables("Anagrafe").Rows.Find("RUOLO30").SetAdded()
                VbAvvioPensione.DaAnagrafe.Update(Altra, "Anagrafe")
                Programma.Rispondi(DialogResult.OK, AddressOf F.Show)
                Programma.Rispondi(DialogResult.Yes, AddressOf F.CmdInserisci.PerformClick)
                VbAvvioPensione.DaServiziRuolo.Fill(Altra, "ServiziRuolo")
                Dim Salvate = Altra.Tables("ServiziRuolo").Select(Filtro, "DataInizio")
                Salvate(0).Delete()
                VbAvvioPensione.DaServiziRuolo.Update(Altra, "ServiziRuolo")
                Programma.Rispondi(DialogResult.Yes, AddressOf F.CmdInserisci.PerformClick)
                Altra.Clear()
                VbAvvioPensione.DaServiziRuolo.Fill(Altra, "ServiziRuolo")
                Assert.Equal(Salvate.Length - 1, Altra.Tables("ServiziRuolo").Select(Filtro).Length)
                ' Inserisci again: the new rows fail to go out too, and stay pending rather than shown as saved.
                Programma.Rispondi(DialogResult.OK, AddressOf F.CmdInserisci.PerformClick)
                Assert.Equal(New DataRowState() {DataRowState.Added}, VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(Filtro).Select(Function(R) R.RowState).Distinct().ToArray())
            Finally
                ' The employee leaves the archive and the program's tables.
                Altra.Clear()
                VbAvvioPensione.DaServiziRuolo.Fill(Altra, "ServiziRuolo")
                VbAvvioPensione.DaAnagrafe.Fill(Altra, "Anagrafe")
                For Each Tabella As String In {"ServiziRuolo", "Anagrafe"}
                    For Each R In Altra.Tables(Tabella).Select(Filtro) : R.Delete() : Next
                    For Each R In VbAvvioPensione.DsArcPensDip.Tables(Tabella).Select(Filtro, "", DataViewRowState.CurrentRows Or DataViewRowState.Deleted)
                        If R.RowState <> DataRowState.Deleted Then R.Delete()
                        If R.RowState <> DataRowState.Detached Then R.AcceptChanges()
                    Next
                Next
                VbAvvioPensione.DaServiziRuolo.Update(Altra, "ServiziRuolo")
                VbAvvioPensione.DaAnagrafe.Update(Altra, "Anagrafe")
            End Try
        End Using
    End Sub

    ''' <summary>2 years 3 months 20 days of pre-role: the 20 days count as one month, 840 days, that is 2 years 4 months.</summary>
    <Fact>
    Public Sub PreruoloRestoOltre15GiorniContaUnMese()
        Dipendente(DateSerial(1999, 9, 1), 3)
        With VbAvvioPensione.DatiAnagrafe.C_Carriera
            Try
                .AnniPreruolo(False) = 2
                .MesiPreruolo(False) = 3
                .GiorniPreruolo(False) = 20
                Assert.Equal({840, 2, 4, 0}, {.GiorniTotaliPreruolo, .AnniPreRuoloGiur, .MesiPreRuoloGiur, .GiorniPreRuoloGiur})
            Finally
                .AnniPreruolo(False) = 0
                .MesiPreruolo(False) = 0
                .GiorniPreruolo(False) = 0
            End Try
        End With
    End Sub

    ''' <summary>A code 3 employee hired 1/9/1999 with 6 years of pre-role recovers them on 1/9/2011, after the move to code 12: 18 years, class 15-20, code 12, in the career and in the rebuild from 2000.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraRecuperoDopoIlCodice12()
        Dipendente(DateSerial(1999, 9, 1), 3)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        With VbAvvioPensione.DatiAnagrafe.C_Carriera
            .TabellaCarriera = Carriera
            .AnniPreruolo = 6
            Try
                .CalcolaCarrieraDSGA_2000(7 * 360, 0)
                Dim Recupero = Riga(Carriera, 107, DateSerial(2011, 9, 1))
                Assert.Equal({"15-20", "18", "12"}, {CStr(Recupero("NomeClasseStip")), CStr(Recupero("AnniGiuridici")), CStr(Recupero("MansioneStipendio"))})
                .CalcolaCarriera()
                Recupero = Riga(Carriera, 107, DateSerial(2011, 9, 1))
                Assert.Equal({"15-20", "18", "12"}, {CStr(Recupero("NomeClasseStip")), CStr(Recupero("AnniGiuridici")), CStr(Recupero("MansioneStipendio"))})
            Finally
                .AnniPreruolo = 0
            End Try
        End With
    End Sub

    ''' <summary>8 years 4 months of legal service, under the 18-year minimum of code 3, move the recovery date 100 months on from the legal date.</summary>
    <Fact>
    Public Sub DataRecuperoAnzianitaSottoIlMinimo()
        Programma.Avvia()
        Assert.Equal(DateSerial(1999, 1, 1), VbInquadramenti.FDataRecuperoAnzianita(DateSerial(1990, 9, 1), 3, 3000))
    End Sub

    ''' <summary>
    ''' The change-of-role class on the form's input (assistant to secondary teacher, 10 years at
    ''' 1/9/2007) gives the form's timing: class 3 to 9 (2160 days), 1483 days in it, that is 4
    ''' years 1 month 13 days, role years 7, next change 1/8/2009.
    ''' </summary>
    <Fact>
    Public Sub CambioMansioneClasse_TemporizzazioneComeIlQuadro()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Dim C As New ClsInquadroCambioMansione
        C.DataCalcolo = DateSerial(2007, 9, 1)
        C.MansioneVecchia = 2
        C.MansioneNuova = 8
        C.AnniGiuridici = 10
        Assert.True(C.CalcoloEffettuato)
        Assert.Equal({2160, 1483, 1, 13, 7}, {C.GiorniTotaliClasse(), C.GiorniPassati(), C.MesiNellaClasse(), C.GiorniNellaClasse(), C.AnniruoloMansioneSuccessiva()})
        Assert.Equal(DateSerial(2009, 8, 1), C.DataProssimoCambio())
    End Sub

    ''' <summary>2013 left out once: confirmed before, in and after 2013, or hired in 2013; class 9-14 on the given date and 15-20 six years later.</summary>
    <Theory>
    <InlineData(2010, 9, 2011, 9, 2020, 9)>
    <InlineData(2010, 9, 2013, 5, 2020, 9)>
    <InlineData(2012, 9, 2014, 9, 2022, 9)>
    <InlineData(2013, 9, 2014, 1, 2023, 1)>
    Public Sub RicostruzioneCarrieraSenzaIl2013(ByVal AnnoAssunto As Integer, ByVal MeseAssunto As Integer, ByVal AnnoConferma As Integer, ByVal MeseConferma As Integer, ByVal AnnoClasse9 As Integer, ByVal MeseClasse9 As Integer)
        Dipendente(DateSerial(AnnoAssunto, MeseAssunto, 1), 2)
        VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita = DateSerial(AnnoConferma, MeseConferma, 1).ToShortDateString
        VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiMilitare = 0
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Assert.Equal("9-14", Riga(Carriera, 137, DateSerial(AnnoClasse9, MeseClasse9, 1))("NomeClasseStip"))
        Assert.Equal("15-20", Riga(Carriera, 137, DateSerial(AnnoClasse9 + 6, MeseClasse9, 1))("NomeClasseStip"))
    End Sub

    ''' <summary>An employee read from the archive with 6 months of military service; Ricostruzione Carriera shows them in its Servizio Militare boxes.</summary>
    <Fact>
    Public Sub RicostruzioneCarriera_MostraIlServizioMilitareLetto()
        Programma.Avvia()
        CalcolaTests.Inserisci("MIL1990", #5/1/1965#, "M", 5, #9/1/1990#, #9/1/2030#, {New Object() {#9/1/1990#, 101, 0, 24}})
        VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find("MIL1990")("MesiMilitare") = 6
        VBLeggeArchivi.LeggeDipende("MIL1990")
        Using F As New FrmImmissioneRuolo
            Programma.Rispondi(DialogResult.OK, AddressOf F.Show)
            Assert.Equal({"0", "6", "0"}, {F.TxtAnniMilitare.Text, F.TxtMesiMilitare.Text, F.TxtGiorniMIlitare.Text})
        End Using
    End Sub

    ''' <summary>The class dates: hired 1/9/1985, confirmed 1/1/1986, class 9 from 1996, 15 from 2001; at 31/12/1995 the rows hold 10 years 4 months.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraDateDiClasse()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Riga(Carriera, 101, DateSerial(1985, 9, 1))
        Riga(Carriera, 104, DateSerial(1986, 1, 1))
        Assert.Equal("9-14", Riga(Carriera, 110, DateSerial(1996, 1, 1))("NomeClasseStip"))
        Assert.Equal("15-20", Riga(Carriera, 137, DateSerial(2001, 1, 1))("NomeClasseStip"))
        Dim Fine95 = Riga(Carriera, 109, DateSerial(1995, 12, 31))
        Assert.Equal({10, 4}, {CInt(Fine95("AnniGiuridici")), CInt(Fine95("MesiGiuridici"))})
        Assert.Equal(10, Carriera.Rows.Count)
    End Sub

    ''' <summary>Hired 1/9/1995 and confirmed 1/11/1995: still in the first year at the end of 1995, so no 1996 placement; the career goes on in the classes.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraConfermaNel1995()
        Dipendente(DateSerial(1995, 9, 1), 1)
        VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita = DateSerial(1995, 11, 1).ToShortDateString
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarriera()
        Riga(Carriera, 104, DateSerial(1995, 11, 1))
        Assert.Equal("0-2", Riga(Carriera, 137, DateSerial(1996, 1, 1))("NomeClasseStip"))
        Assert.Equal("3-8", Riga(Carriera, 137, DateSerial(1999, 1, 1))("NomeClasseStip"))
        Assert.Empty(Carriera.Select("CodiceMotivazione = 110"))
    End Sub

    ''' <summary>12 years 6 months at 31/12/1995 place an administrative assistant at the 1996 salary, next class 15 on 1/1/1998.</summary>
    <Fact>
    Public Sub Inquadramento96Calcola()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Using Frm As New FrmInquadramento96
            Frm.Show()
            Frm.TxtAnniGiuridici.Text = "12"
            Frm.TxtMesiGiuridici.Text = "6"
            Frm.CmdCalcola.PerformClick()
            Dim R = VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Rows(0)
            Assert.Equal(17473000D, R("StipTot95"))
            Assert.Equal(18757000D, R("Stip96"))
            Assert.Equal(15, R("ClasseSuccessiva"))
            Assert.Equal(DateSerial(1998, 1, 1), R("DataProssimoCambio"))
        End Using
    End Sub

    ''' <summary>The form's Load fills both roles and its 29 years 8 months; Calcola runs the timing.</summary>
    <Fact>
    Public Sub CambioMansioneCaricaECalcola()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Using Frm As New FrmInquadramentoCambioMansione
            Frm.Show()
            Assert.Equal(CShort(2), Frm.CmbMansionePrecedente.SelectedValue)
            Assert.Equal(CShort(8), Frm.CmbMansioneSuccessiva.SelectedValue)
            Frm.CmdCalcola.PerformClick()
            Assert.Equal("21", Frm.EtiClasseAssegnata.Text)
        End Using
    End Sub

    ''' <summary>The DSGA timing: 14 years at 1/9/2000 give class 9 and 28,650,333 assigned.</summary>
    <Fact>
    Public Sub TemporizzazioneDSGA2000()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Using Frm As New FrmDSGATemporizzazione_2000
            Frm.Show()
            Frm.TxtAnniGiuridici.Text = "14"
            Frm.CmdCalcola.PerformClick()
            Dim R = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0)
            Assert.Equal(9, R("ClasseAssegnata"))
            Assert.Equal(28650333D, Math.Round(CDec(R("StipTotAssegn"))))
        End Using
    End Sub

    ''' <summary>The DSGA reconstruction from 1/9/2000 with 14 years starts in class 9-14 and moves to 15-20.</summary>
    <Fact>
    Public Sub RicostruzioneCarrieraDSGA()
        Dipendente(DateSerial(1985, 9, 1), 2)
        Dim Carriera = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo")
        Carriera.Clear()
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaCarriera = Carriera
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaCarrieraDSGA_2000(14 * 12 * 30, 0)
        Assert.Equal("9-14", Riga(Carriera, 115, DateSerial(2000, 9, 1))("NomeClasseStip"))
        Assert.Equal("15-20", Carriera.Select("NomeClasseStip = '15-20'").Single()("NomeClasseStip"))
    End Sub

    ''' <summary>Inserisci hands the typed years and months back in DatiInserimento.</summary>
    <Fact>
    Public Sub DatiInizialiInserisci()
        Programma.Avvia()
        VBStrutture.DatiInserimento.DataRiferimento = #12/31/1995#
        Using Frm As New FrmDatiInizialiInput
            Frm.Show()
            Frm.TxtAnniGiuridici.Text = "12"
            Frm.TxtMesiGiuridici.Text = "6"
            Frm.TxtAnniEconomici.Text = "1"
            Frm.CmdInserisci.PerformClick()
        End Using
        Assert.Equal(12, VBStrutture.DatiInserimento.AnniGiur)
        Assert.Equal(6, VBStrutture.DatiInserimento.MesiGiur)
        Assert.Equal(1, VBStrutture.DatiInserimento.AnniEcon)
    End Sub

    ''' <summary>With no placement row from before (a session without Ricostruzione Carriera): Calcola shows its row in the labels, the monthly ones at the annual figure / 12.</summary>
    <Fact>
    Public Sub Inquadramento96EtichetteSenzaRicostruzione()
        Dipendente(DateSerial(1986, 9, 1), 2)
        VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Clear()
        Using Frm As New FrmInquadramento96
            Frm.Show()
            Frm.TxtAnniGiuridici.Text = "14"
            Frm.TxtMesiGiuridici.Text = "4"
            Frm.CmdCalcola.PerformClick()
            Assert.Equal(DateSerial(1997, 1, 1), CDate(Frm.Etiprossimocambio.Text))
            Assert.Equal(19088000D.ToString("N0"), Frm.EtistipTot95.Text)
            Assert.Equal({(331000D / 12).ToString("N0"), "0", "0"}, {Frm.EtiAdpersonaMensile.Text, Frm.EtiRateo96Mensile.Text, Frm.EtiRateo97Mensile.Text})
        End Using
    End Sub

    ''' <summary>With 18 years 6 months and 1 economic year: the band search ends, band 15-21 of the new role; Inserisci writes its two rows to the archive.</summary>
    <Fact>
    Public Sub TemporizzazioneDSGA2000ConAnnoEconomico()
        Dipendente(DateSerial(1985, 9, 1), 2)
        VbAvvioPensione.DatiAnagrafe.CodiceDipende = "J12DSGA"
        Using Frm As New FrmDSGATemporizzazione_2000
            Frm.Show()
            Frm.TxtAnniGiuridici.Text = "18"
            Frm.TxtMesiGiuridici.Text = "6"
            Frm.TxtAnniEconomici.Text = "1"
            ' An error box ends the click with a failure: in the endless search it comes back each time.
            Dim Orologio As New Timer With {.Interval = 50}
            AddHandler Orologio.Tick,
                Sub()
                    For Each Finestra In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        Finestra.DialogResult = DialogResult.OK
                        Orologio.Stop()
                        Throw New InvalidOperationException("error box")
                    Next
                End Sub
            Orologio.Start()
            Try
                Frm.CmdCalcola.PerformClick()
            Finally
                Orologio.Dispose()
            End Try
            Dim R = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0)
            Assert.Equal({15, 21}, {CInt(R("ClasseDirInf")), CInt(R("ClasseDirSup"))})
            Assert.Equal(30253667D, Math.Round(CDec(R("StipTotAssegn"))))
            Programma.Rispondi(DialogResult.Yes, Sub() Frm.CmdInserisci.PerformClick())
            Dim Cmd = VbAvvioPensione.CnPensDip.CreateCommand()
            Cmd.CommandText = "SELECT DataInizio, AnnoClasseStipendio, ImportoAdPersonam FROM ServiziRuolo WHERE CodiceLavoratore = ? ORDER BY DataInizio"
            Dim Codice = Cmd.CreateParameter()
            Codice.Value = "J12DSGA"
            Cmd.Parameters.Add(Codice)
            Dim Righe As New List(Of String)
            VbAvvioPensione.CnPensDip.Open()
            Using Lettore = Cmd.ExecuteReader()
                While Lettore.Read()
                    Righe.Add(CDate(Lettore(0)).ToString("yyyy-MM-dd") & " " & Lettore(1) & " " & Lettore(2))
                End While
            End Using
            VbAvvioPensione.CnPensDip.Close()
            Assert.Equal({"2000-09-01 15 106555", "2003-03-01 21 0"}, Righe)
        End Using
    End Sub
End Class
