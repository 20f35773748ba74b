Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

Public Class EmolumentiCalcolaTests
    ''' <summary>
    ''' With pay items entered (January 1996 and January 2011) and the side panel's
    ''' Emolumenti on, Calcola builds the monthly salaries from the pay items and goes on to the pension.
    ''' </summary>
    <Fact>
    Public Sub CalcolaConEmolumenti()
        Programma.Avvia()
        CalcolaTests.Inserisci("EMO1985", #5/1/1960#, "F", 5, #9/1/1985#, #9/1/2025#,
                  {New Object() {#9/1/1985#, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        Dim Tab = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali")
        If Tab.Select("CodiceLavoratore = 'EMO1985'").Length = 0 Then
            ' The contributory part runs from 1996, so the pay items start there (in lire before 2002).
            For Each V In {New Object() {1996, 2904000, 968000}, New Object() {2011, 1900, 500}}
                Dim R = Tab.NewRow()
                R("CodiceLavoratore") = "EMO1985" : R("Anno") = V(0) : R("NumeroMese") = 1
                R("Stipendio") = V(1) : R("IIS") = V(2) : R("CompensiAccessori") = 0
                Tab.Rows.Add(R)
            Next
            Tab.AcceptChanges()
        End If
        Assert.True(VBLeggeArchivi.LeggeDipende("EMO1985"))
        Dim Base = Pensioni_2021.My.MyProject.Forms.MdiFrmBase
        Base.CkEmolumenti.Checked = False
        Base.CkEmolumenti.Checked = True
        Base.CalcolaStipPensTFR()
        Base.CkEmolumenti.Checked = False
        ' The 1996 item fills the months up to the next one (lire into euro); the 2011 item fills its
        ' own month, and those after it repeat it.
        Dim Mesi = VbAvvioPensione.DsCalcoli.Tables("ImportiStipendiMensili")
        Assert.Equal(1500.0, CDbl(Mesi.Select("Anno = 2005 And Mese = 5")(0)!Stipendio), 2)
        Assert.Equal(1900.0, CDbl(Mesi.Select("Anno = 2011 And Mese = 1")(0)!Stipendio), 2)
        Assert.Equal(1900.0, CDbl(Mesi.Select("Anno = 2012 And Mese = 5")(0)!Stipendio), 2)
        Dim P = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0)
        ' Each contributory year from 1996 to 2025 has its balance row.
        Assert.Equal(30, VbAvvioPensione.DsPensione.Tables("MontanteContributivo").Rows.Count)
        Assert.True(P!ImpPensContributivo > 0 And P!ImpPensioneNetta > 0)
    End Sub

    Private Shared ReadOnly Property Forme As Pensioni_2021.My.MyProject.MyForms
        Get
            Return Pensioni_2021.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs Azione, answers OK to every MsgBox it opens and returns their texts; Date_ go in turn into FrmSceltaData when it shows.</summary>
    Private Shared Function Messaggi(ByVal Azione As Action, ParamArray Date_() As String) As String
        Dim Testi As String = ""
        Dim Visti As New List(Of Form)
        Dim Dato As Integer = 0
        ConOrologio(Sub()
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Finestra.GetType().Name = "MessageBoxForm" AndAlso Not Visti.Contains(Finestra) Then
                        Visti.Add(Finestra)
                        Testi &= CStr(Finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Finestra)) & vbLf
                        Finestra.DialogResult = DialogResult.OK
                    ElseIf Finestra Is Forme.FrmSceltaData AndAlso Finestra.Visible AndAlso Dato < Date_.Length AndAlso Visti.Count = Dato Then
                        Forme.FrmSceltaData.MtxtDataTFR.Text = Date_(Dato)
                        Dato += 1
                        Forme.FrmSceltaData.BeginInvoke(New MethodInvoker(AddressOf Forme.FrmSceltaData.CmdConferma.PerformClick))
                    End If
                Next
            End Sub, Azione)
        Return Testi
    End Function

    ''' <summary>
    ''' A worker hired in September 2011 with a single pay item (September 2011): Calcola with
    ''' the side panel's Emolumenti on builds the months from it without an error box and reaches the pension.
    ''' </summary>
    <Fact>
    Public Sub CalcolaConUnSoloEmolumento()
        Programma.Avvia()
        CalcolaTests.Inserisci("EMO2011", #5/1/1975#, "F", 5, #9/1/2011#, #9/1/2042#, {New Object() {#9/1/2011#, 101, 0, 24}})
        Dim Tab = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali")
        If Tab.Select("CodiceLavoratore = 'EMO2011'").Length = 0 Then
            Dim R = Tab.NewRow()
            R("CodiceLavoratore") = "EMO2011" : R("Anno") = 2011 : R("NumeroMese") = 9
            R("Stipendio") = 1900 : R("IIS") = 500 : R("CompensiAccessori") = 0
            Tab.Rows.Add(R)
            Tab.AcceptChanges()
        End If
        Assert.True(VBLeggeArchivi.LeggeDipende("EMO2011"))
        Dim Base = Forme.MdiFrmBase
        Base.CkEmolumenti.Checked = False
        Base.CkEmolumenti.Checked = True
        Dim Testi = Messaggi(AddressOf Base.CalcolaStipPensTFR)
        Base.CkEmolumenti.Checked = False
        Assert.Equal("", Testi)
        Dim Mesi = VbAvvioPensione.DsCalcoli.Tables("ImportiStipendiMensili")
        Assert.Equal(1900.0, CDbl(Mesi.Select("Anno = 2011 And Mese = 9")(0)!Stipendio), 2)
        Assert.Equal(1900.0, CDbl(Mesi.Select("Anno = 2030 And Mese = 5")(0)!Stipendio), 2)
        Assert.True(VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0)!ImpPensioneNetta > 0)
    End Sub

    ''' <summary>
    ''' With the TFS TFR tab shown before Calcola, its labels show the net TFS, its tax and
    ''' the totals of that Calcola, and again after a second one.
    ''' </summary>
    <Fact>
    Public Sub TabTFSTFRDopoDueCalcoli()
        Programma.Avvia()
        Dim Base = Forme.MdiFrmBase
        Dim F = Forme.FrmResoconti
        If Not Base.Visible Then Base.Show()
        Base.MnuBuonuscita.PerformClick()
        Application.DoEvents()
        CalcolaTests.LeggeDocente1985()
        For Volta = 1 To 2
            Base.CalcolaStipPensTFR()
            Dim T = VbAvvioPensione.DsResoconti.Tables("TFS").Rows(0)
            Assert.Equal(CDbl(T!ImportoNettoBuon).ToString("N2"), F.EtiBuonNetto.Text)
            Assert.Equal(CDbl(T!ImportoIrpefBuon).ToString("N2"), F.EtiBuonIrpef.Text)
            Assert.Equal(CDbl(T!ImportoNettoBuon).ToString("N2"), F.EtiTFRTFSFinale.Text)
            Assert.Equal(#8/31/2025#, CDate(F.EtiDataTFS_TFR.Text))
        Next
    End Sub

    ''' <summary>
    ''' Tipo Pensione, TFR from January 2012: Calcola accrues the TFR from 2012 and the TFS TFR
    ''' tab shows it; the TFS counts the years up to then. Back to Automatico there is no
    ''' TFR part again and the TFS counts the whole career.
    ''' </summary>
    <Fact>
    Public Sub TipoPensioneTFRDal2012()
        Programma.Avvia()
        If Not Forme.MdiFrmBase.Visible Then Forme.MdiFrmBase.Show()
        CalcolaTests.LeggeDocente1985()
        Dim F = Forme.FrmTipoPensione
        F.Show()
        Application.DoEvents()
        F.CmbAnnoTFR.Text = "2012"
        F.CmbMeseTFR.SelectedIndex = 0
        F.OpzTFRTFS_01.Focus()
        F.OpzTFRTFS_01.PerformClick()
        Forme.MdiFrmBase.CalcolaStipPensTFR()
        Assert.Equal(2012, CInt(VbAvvioPensione.DsResoconti.Tables("CalcoloTFR").Rows(0)!Anno))
        Assert.Equal(CDbl(VbAvvioPensione.DsResoconti.Tables("TFR").Rows(0)!ImportoTFRNetto).ToString("N2"), Forme.FrmResoconti.EtiTfrNetto.Text)
        Assert.True(CDbl(Forme.FrmResoconti.EtiTfrNetto.Text) > 0)
        Assert.Equal(#1/1/2012#, CDate(VbAvvioPensione.DsResoconti.Tables("TFS").Rows(0)!DataTFS))
        Assert.Equal(26, CInt(VbAvvioPensione.DsResoconti.Tables("TFS").Rows(0)!AnniBuonuscita))
        F.OpzTFRTFS_00.Focus()
        F.OpzTFRTFS_00.PerformClick()
        F.Close()
        Forme.MdiFrmBase.CalcolaStipPensTFR()
        Assert.Equal(0, VbAvvioPensione.DsResoconti.Tables("CalcoloTFR").Rows.Count)
        Assert.Equal(40, CInt(VbAvvioPensione.DsResoconti.Tables("TFS").Rows(0)!AnniBuonuscita))
    End Sub

    ''' <summary>
    ''' Tipo Buonuscita, TFR: FrmSceltaData refuses 31/02/2012 and takes 01/01/2012, and
    ''' Calcola then accrues the TFR from 2012; Automatico drops it again.
    ''' </summary>
    <Fact>
    Public Sub TipoBuonuscitaTFRDal2012()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        Dim Base = Forme.MdiFrmBase
        Assert.Equal("La data di inizio TFR non è esatta" & vbLf, Messaggi(AddressOf Base.MnuDataTFS_TFR.PerformClick, "31/02/2012", "01/01/2012"))
        Base.CalcolaStipPensTFR()
        Assert.Equal(2012, CInt(VbAvvioPensione.DsResoconti.Tables("CalcoloTFR").Rows(0)!Anno))
        Assert.True(CDbl(VbAvvioPensione.DsResoconti.Tables("TFR").Rows(0)!QuotaAnnoTotale) > 0)
        Base.MnuAutomaticoTFS_TFR.PerformClick()
        Base.CalcolaStipPensTFR()
        Assert.Equal(0, VbAvvioPensione.DsResoconti.Tables("CalcoloTFR").Rows.Count)
    End Sub

    ''' <summary>A Collaboratore scolastico (born 15/6/1975, hired 1/9/2001, retiring 1/9/2044), TFR only, put in and read.</summary>
    Private Shared Sub LeggeAta2001()
        CalcolaTests.Inserisci("ATA2001", #6/15/1975#, "M", 1, #9/1/2001#, #9/1/2044#, {New Object() {#9/1/2001#, 101, 0, 36}})
        VBLeggeArchivi.LeggeDipende("ATA2001")
    End Sub

    ''' <summary>After the teacher, for a worker with TFR only the TFS TFR tab's Data Calcolo is his own cessation date.</summary>
    <Fact>
    Public Sub DataCalcoloSoloTFR()
        Programma.Avvia()
        CalcolaTests.LeggeDocente1985()
        Forme.MdiFrmBase.CalcolaStipPensTFR()
        LeggeAta2001()
        Forme.MdiFrmBase.CalcolaStipPensTFR()
        Assert.Equal(#8/31/2044#, CDate(VbAvvioPensione.DsResoconti.Tables("TFR").Rows(0)!DataTFR))
    End Sub

    ''' <summary>Calcola with Automatico (TFR), then Tipo Buonuscita, Tutto TFS and Calcola: no TFR is left over.</summary>
    <Fact>
    Public Sub TuttoTFSDopoTFR()
        Programma.Avvia()
        LeggeAta2001()
        Dim Base = Forme.MdiFrmBase
        Base.CalcolaStipPensTFR()
        Assert.True(CDbl(VbAvvioPensione.DsResoconti.Tables("TFR").Rows(0)!ImportoTfrLordo) > 0)
        Base.MnuTuttoTFS.PerformClick()
        Base.CalcolaStipPensTFR()
        Base.MnuAutomaticoTFS_TFR.PerformClick()
        Assert.Equal(0.0, CDbl(VbAvvioPensione.DsResoconti.Tables("TFR").Rows(0)!ImportoTfrLordo))
    End Sub
End Class
