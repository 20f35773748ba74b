Imports System.Reflection
Imports Pensioni_2021
Imports Pensioni_2021.VbAvvioPensione
Imports Pensioni_2021.VBLeggeArchivi
Imports Xunit

''' <summary>
''' The employee file: FrmAnagrafe data, Regione, Nuovo, Leggi (FrmScegliDipende), Salva and its
''' checks, Cancella Dati "Nessuno", through the program's own classes, forms and archives.
''' </summary>
Public Class AnagrafeTests
    Private Shared ReadOnly Property Base As MdiFrmBase
        Get
            Return Pensioni_2021.My.MyProject.Forms.MdiFrmBase
        End Get
    End Property

    ''' <summary>Rows of an archive table under a code, read from the archive file itself.</summary>
    Private Shared Function RigheInArchivio(ByVal Tabella As String, ByVal Codice As String) As Integer
        Dim Cmd As Common.DbCommand = CnPensDip.CreateCommand()
        Cmd.CommandText = "SELECT COUNT(*) FROM " & Tabella & " WHERE CodiceLavoratore = ?"
        Dim Parametro = Cmd.CreateParameter()
        Parametro.Value = Codice
        Cmd.Parameters.Add(Parametro)
        CnPensDip.Open()
        Try
            Return CInt(Cmd.ExecuteScalar())
        Finally
            CnPensDip.Close()
        End Try
    End Function

    ''' <summary>A new employee typed in (as NESSUNO), set as FrmAnagrafe's handlers set it.</summary>
    Private Shared Sub Digita(ByVal Cognome As String, ByVal Sesso As String, ByVal Nascita As Date, ByVal Mansione As Integer, ByVal Immissione As Date)
        Assert.True(CreaNuovoDipende())
        DatiAnagrafe.Cognome = Cognome
        DatiAnagrafe.Nome = "PROVA"
        DatiAnagrafe.Sesso = Sesso
        DatiAnagrafe.DataNascitaP(True) = Nascita.ToShortDateString
        DatiAnagrafe.CodiceMansioneImmissione(True) = Mansione
        DatiAnagrafe.DataImmissioneGiuridicaP = Immissione.ToShortDateString
        DatiAnagrafe.DataImmissioneEconomicaP = Immissione.ToShortDateString
    End Sub

    ''' <summary>The old-age date found from birth and sex is kept in the employee's data.</summary>
    <Fact>
    Public Sub PensioneVecchiaiaTrovataRestaNeiDati()
        Programma.Avvia()
        Digita("NOVEVECCHI", "M", #6/15/1946#, 1, #9/1/1970#)
        Assert.True(DatiAnagrafe.EldazaTrovaDataPensioneVecchiaia())
        ' 780 months from 15 June 1946 fall within 2011.
        Assert.Equal(#6/15/2011#, DatiAnagrafe.DataPensioneVecchiaiaCalcolata)
    End Sub

    ''' <summary>Emolumenti opens without an error for an employee whose code holds a quote.</summary>
    <Fact>
    Public Sub EmolumentiCodiceConApostrofo()
        Programma.Avvia()
        Digita("NOVEAPEMO", "M", #4/4/1960#, 1, #9/1/1988#)
        Assert.True(SalvaDipende("J9E'API", "NESSUNO", 0))
        Dim f = Pensioni_2021.My.MyProject.Forms.FrmEmolumenti
        Assert.Equal("", Rispondi(DialogResult.OK, Sub() f.Show()))
        f.Close()
        CancellaDipende("J9E'API")
    End Sub

    ''' <summary>With no salary date, a January pension takes December of the year before.</summary>
    <Fact>
    Public Sub PensioneGennaioDaStipendioDicembrePrima()
        Programma.Avvia()
        Digita("NOVEBLU", "F", #3/15/1962#, 1, #9/1/1990#)
        DatiAnagrafe.AnnoPensione(True) = "2027"
        DatiAnagrafe.MesePensione(True) = "1"
        DatiAnagrafe.AnnoCalcoloStipendio = "1900"
        Pensioni_2021.My.MyProject.Forms.FrmAnagrafe.AggiornaControlli()
        Assert.Equal("12", DatiAnagrafe.MeseCalcoloStipendio)
        Assert.Equal("2026", DatiAnagrafe.AnnoCalcoloStipendio)
    End Sub

    ''' <summary>Finding the save code leaves the typed surname and name as they are.</summary>
    <Fact>
    Public Sub CodiceDiSalvataggioLasciaIlCognome()
        Programma.Avvia()
        Digita("D'AMICO NOVE", "M", #4/4/1960#, 1, #9/1/1988#)
        Dim Codice As String = ""
        Assert.True(DefinisciCodiceSalvataggio(Codice, ""))
        Assert.Equal("D'AMICO NOVE", DatiAnagrafe.Cognome)
    End Sub

    ''' <summary>A supplied cessation date, saved, is supplied again when the employee is read back.</summary>
    <Fact>
    Public Sub CessazioneFornitaTornaConLeggi()
        Programma.Avvia()
        Digita("NOVECESSA", "M", #4/4/1960#, 1, #9/1/1988#)
        Dim Prima As Date = DatiAnagrafe.DataPensione.AddYears(-1)
        DatiAnagrafe.AnnoCessazioneFornito(True) = CStr(Prima.Year)
        DatiAnagrafe.MeseCessazioneFornito(True) = CStr(Prima.Month)
        DatiAnagrafe.FlagDataCessazioneFornita(True) = True
        Assert.True(SalvaDipende("J9CESSA", "NESSUNO", 0))
        Assert.True(LeggeDipende("J9CESSA"))
        Assert.Equal(DateSerial(Prima.Year, Prima.Month + 1, 1).AddDays(-1), DatiAnagrafe.DataCessazioneLavoro)
    End Sub

    ''' <summary>Elimina removes an employee whose code holds a quote.</summary>
    <Fact>
    Public Sub CancellaCodiceConApostrofo()
        Programma.Avvia()
        Digita("NOVEAPICE", "M", #4/4/1960#, 1, #9/1/1988#)
        Assert.True(SalvaDipende("J9D'API", "NESSUNO", 0))
        Assert.True(CancellaDipende("J9D'API"))
        Assert.Equal(0, RigheInArchivio("Anagrafe", "J9D'API"))
    End Sub

    ''' <summary>Typed personal data bring the pension dates into the status bar.</summary>
    <Fact>
    Public Sub DatiDigitatiMostranoDatePensioneInBarra()
        Programma.Avvia()
        Digita("NOVEVERDI", "F", #3/15/1962#, 1, #9/1/1990#)
        AggiornaCarriera()
        Base.AggiornaBarraStato()
        ' Born 15 March 1962: 2030 is the first year past its requirement, 815 months (67 years 11 months).
        Assert.Equal("V - " & #2/15/2030#.ToShortDateString, Base.BarraStato.Panels.Item("BpDataPensioneVecchiaia").Text)
    End Sub

    ''' <summary>FrmScegliRegione lists Irpef.Regioni; Scegli and Azzera write PensSET.dat.</summary>
    <Fact>
    Public Sub RegioneScegliEAzzeraScrivonoPensSET()
        Programma.Avvia()
        Dim PensSET = IO.Path.Combine(Application.StartupPath, "PensSET.dat")
        Dim Frm = Pensioni_2021.My.MyProject.Forms.FrmScegliRegione
        Frm.Show()
        Try
            Assert.True(Frm.LstRegione.Items.Count > 0)
            Frm.LstRegione.SelectedIndex = Frm.LstRegione.FindStringExact("Lazio")
            Frm.CmdScegli.PerformClick()
            Assert.Equal({"12", "Lazio"}, IO.File.ReadAllLines(PensSET).Skip(8).Take(2).ToArray())
            Assert.Equal("Lazio", Pensioni_2021.My.MyProject.Forms.FrmAnagrafe.EtiNomeRegione.Text)
            Frm.CmdAzzera.PerformClick()
            Assert.Equal({"", ""}, IO.File.ReadAllLines(PensSET).Skip(8).Take(2).ToArray())
        Finally
            Frm.Close()
        End Try
    End Sub

    ''' <summary>Nuovo empties the employee and deletes the stored NESSUNO data.</summary>
    <Fact>
    Public Sub NuovoAzzeraDipendeECancellaNessuno()
        Programma.Avvia()
        Digita("NOVENERI", "M", #1/10/1960#, 8, #9/1/1985#)
        Assert.True(SalvaDipende("NESSUNO", "", 0))
        Assert.Equal(1, RigheInArchivio("Anagrafe", "NESSUNO"))
        Base.mnuNuovo.PerformClick()
        Assert.Equal("NESSUNO", DatiAnagrafe.CodiceDipende)
        Assert.Equal("", DatiAnagrafe.Cognome.Trim)
        Assert.Equal(0, RigheInArchivio("Anagrafe", "NESSUNO"))
    End Sub

    ''' <summary>
    ''' Two employees typed and saved under their codes; FrmScegliDipende lists
    ''' them, the filter box narrows the list, Scegli loads the chosen one.
    ''' </summary>
    <Fact>
    Public Sub SalvaPoiLeggeDaScegliDipende()
        Programma.Avvia()
        Digita("NOVEROSSI", "F", #3/15/1962#, 1, #9/1/1990#)
        Assert.True(SalvaDipende("J9ROSSI", "NESSUNO", 0))
        Digita("NOVEBIANCHI", "M", #7/20/1965#, 8, #9/1/1995#)
        Assert.True(SalvaDipende("J9BIANC", "NESSUNO", 0))
        Assert.Equal(1, RigheInArchivio("Anagrafe", "J9ROSSI"))
        Assert.Equal(1, RigheInArchivio("Anagrafe", "J9BIANC"))
        Assert.Equal(0, RigheInArchivio("Anagrafe", "NESSUNO"))

        ' Sub Main names the registry section that Scegli writes the chosen code to.
        RegSezione = "ProgrammiEvdaDorNET"
        RegApplicazione = Pensioni_2021.My.MyProject.Application.Info.ProductName
        Dim Anagrafe = Pensioni_2021.My.MyProject.Forms.FrmAnagrafe
        Anagrafe.CmbMansione.SelectedValue = CShort(8)
        Dim Frm As New FrmScegliDipende
        Frm.Show()
        Try
            Frm.ToolStripTextBox1.Text = "NOVER"
            Assert.Equal(1, Frm.GrdDipende.Rows.Count)
            Assert.Equal("", Rispondi(DialogResult.OK, Sub() Frm.CmdScegli.PerformClick()))
        Finally
            Frm.Dispose()
        End Try
        Assert.Equal("J9ROSSI", DatiAnagrafe.CodiceDipende)
        Assert.Equal("NOVEROSSI", DatiAnagrafe.Cognome)
        Assert.Equal("F", DatiAnagrafe.Sesso)
        Assert.Equal(#3/15/1962#, DatiAnagrafe.DataNascita)
        Assert.Equal(1, DatiAnagrafe.CodiceMansioneImmissione)
        Assert.Equal(#9/1/1990#, DatiAnagrafe.DataImmissioneGiuridica)
        Assert.Equal("J9ROSSI", Base.BarraStato.Panels(2).Text)
        Assert.Equal(1, CInt(Anagrafe.CmbMansione.SelectedValue))
    End Sub

    ''' <summary>Elimina, confirmed, removes the chosen employee from the archive.</summary>
    <Fact>
    Public Sub EliminaCancellaDipendeDallArchivio()
        Programma.Avvia()
        Digita("NOVEGIALLI", "M", #2/2/1961#, 8, #9/1/1988#)
        Assert.True(SalvaDipende("J9GIALL", "NESSUNO", 0))
        Dim Frm As New FrmScegliDipende
        Frm.Show()
        Try
            Frm.ToolStripTextBox1.Text = "NOVEG"
            Assert.Equal(1, Frm.GrdDipende.Rows.Count)
            Assert.Equal("Sicuro di voler eliminare il dato " & vbLf, Rispondi(DialogResult.OK, Sub() Frm.CmdElimina.PerformClick()))
        Finally
            Frm.Dispose()
        End Try
        Assert.Equal(0, RigheInArchivio("Anagrafe", "J9GIALL"))
    End Sub

    ''' <summary>
    ''' The employee typed in as NESSUNO keeps its periods and pay items under the code it
    ''' is saved with, in the archive.
    ''' </summary>
    <Fact>
    Public Sub NessunoSalvatoTienePeriodiEEmolumenti()
        Programma.Avvia()
        Digita("NOVEBRUNI", "F", #5/5/1963#, 1, #9/1/1991#)
        Assert.True(SalvaDipende("NESSUNO", "", 0))
        DsArcPensDip.Tables("DatiPeriodiPensione").Rows.Add("NESSUNO", 2, 3, 4, 5, True, True)
        Dim Mese = DsArcPensDip.Tables("CompensiMensiliTotali").NewRow()
        Mese("CodiceLavoratore") = "NESSUNO" : Mese("Anno") = 2020 : Mese("NumeroMese") = 1 : Mese("Stipendio") = 1500D
        DsArcPensDip.Tables("CompensiMensiliTotali").Rows.Add(Mese)
        CnPensDip.Open()
        Try
            DaDatiPeriodiPensione.Update(DsArcPensDip, "DatiPeriodiPensione")
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
        Finally
            CnPensDip.Close()
        End Try
        DsArcPensDip.AcceptChanges()

        Assert.True(SalvaDipende("J9BRUNI", "NESSUNO", 0))
        Assert.Equal(1, RigheInArchivio("DatiPeriodiPensione", "J9BRUNI"))
        Assert.Equal(1, RigheInArchivio("CompensiMensiliTotali", "J9BRUNI"))
        Assert.Equal(0, RigheInArchivio("Anagrafe", "NESSUNO"))
        Assert.Equal(1, DsArcPensDip.Tables("DatiPeriodiPensione").Select("CodiceLavoratore = 'J9BRUNI'").Length)
    End Sub

    ''' <summary>
    ''' The save checks: a missing birth date, a missing pension type and a code that is not
    ''' 7 characters long are refused with their messages; complete data pass.
    ''' </summary>
    <Fact>
    Public Sub ControlliSalvataggioRifiutanoDatiMancanti()
        Programma.Avvia()
        Assert.True(CreaNuovoDipende())
        DatiAnagrafe.Cognome = "NOVEVIOLA"
        Dim Esito As Boolean
        Dim Testo = Rispondi(DialogResult.OK, Sub() Esito = Base.ControllaSePossibileMemorizza())
        Assert.False(Esito)
        Assert.Contains("data di nascita necessaria", Testo)

        Digita("NOVEVIOLA", "F", #4/4/1964#, 1, #9/1/1992#)
        DatiAnagrafe.CodiceTipoPensione = ""
        Testo = Rispondi(DialogResult.OK, Sub() Esito = Base.ControllaSePossibileMemorizza())
        Assert.False(Esito)
        Assert.Contains("definire il tipo di pensione", Testo)

        DatiAnagrafe.CodiceTipoPensione = "Ant"
        Testo = Rispondi(DialogResult.OK, Sub() Esito = Base.ControllaSePossibileMemorizza())
        Assert.True(Esito)
        Assert.Equal("", Testo)

        Testo = Rispondi(DialogResult.OK, Sub() Esito = SalvaDipende("J9VIO", "NESSUNO", 0))
        Assert.False(Esito)
        Assert.Contains("lunghezza errata", Testo)
        Assert.Equal(0, RigheInArchivio("Anagrafe", "J9VIO"))
    End Sub

    ''' <summary>
    ''' Salva quando Chiude turns the save-at-exit flag off and on and writes it to PensSET.dat,
    ''' with the employee code the next start shows only while it is on.
    ''' </summary>
    <Fact>
    Public Sub SalvaQuandoChiudeScriveFlagInPensSET()
        Programma.Avvia()
        Dim PensSET = IO.Path.Combine(Application.StartupPath, "PensSET.dat")
        Base.mnuSalvaInChiusura.Checked = True
        FlagSalvaAlluscita = "S"
        Base.mnuSalvaInChiusura.PerformClick()
        Assert.False(Base.mnuSalvaInChiusura.Checked)
        Assert.Equal({"N", ""}, IO.File.ReadAllLines(PensSET).Skip(6).Take(2).ToArray())
        Base.mnuSalvaInChiusura.PerformClick()
        Assert.True(Base.mnuSalvaInChiusura.Checked)
        Assert.Equal({"S", DatiAnagrafe.CodiceDipende}, IO.File.ReadAllLines(PensSET).Skip(6).Take(2).ToArray())
    End Sub

    ''' <summary>Cancella Dati "Nessuno", confirmed, deletes the stored NESSUNO data.</summary>
    <Fact>
    Public Sub CancellaDatiNessunoConfermato()
        Programma.Avvia()
        Digita("NOVEROSA", "F", #6/6/1966#, 1, #9/1/1996#)
        Assert.True(SalvaDipende("NESSUNO", "", 0))
        Assert.Equal(1, RigheInArchivio("Anagrafe", "NESSUNO"))
        Rispondi(DialogResult.Yes, Sub() Base.MnuCancellaDatiNessuno.PerformClick())
        Assert.Equal(0, RigheInArchivio("Anagrafe", "NESSUNO"))
    End Sub
End Class
