Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Brings the program to the state Sub Main leaves it in before MdiFrmBase.ShowDialog (without the
''' modal splash and warning), on a fresh copy of the archives for this test run.
''' </summary>
Friend Module Programma
    Private Avviato As Boolean = False

    Friend ReadOnly Property CartellaTest As String
        Get
            Return IO.Path.GetDirectoryName(New Uri(GetType(Programma).Assembly.CodeBase).LocalPath)
        End Get
    End Property

    ''' <summary>Copies the built archives into Cartella and returns it.</summary>
    Friend Function CopiaArchivi(ByVal Cartella As String) As String
        IO.Directory.CreateDirectory(Cartella)
        For Each Archivio In IO.Directory.GetFiles(IO.Path.Combine(CartellaTest, "Archivi"))
            IO.File.Copy(Archivio, IO.Path.Combine(Cartella, IO.Path.GetFileName(Archivio)), True)
        Next
        Return Cartella
    End Function

    ''' <summary>Calls a start-up step of the program's module by name, private ones too.</summary>
    Friend Sub Passo(ByVal Nome As String)
        Dim Metodo = GetType(VbAvvioPensione).GetMethod(Nome, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Try
            Metodo.Invoke(Nothing, Nothing)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>The load steps of Sub Main, in its order.</summary>
    Friend Sub CaricaArchivi()
        Separatore_Decimale()
        Passo("CaricaDatiNelDataSet")
        Passo("CaricaDataSetRiscatto")
        CreaTabellePerDati()
        CaricaDatiImportoMassimoPensionabile()
        CaricaDatiTabelle()
        CAV_IndiciIstat.TabellaIndiciIstat = DsStipendi.Tables("IndiciIstat")
        Passo("CaricaDipendeIniziale")
    End Sub

    ''' <summary>
    ''' Once per run, as a first start does: the built archives copied into StartupPath\Archivi, no
    ''' PensSET.dat, the archive search of Sub Main, then its load steps.
    ''' </summary>
    Friend Sub Avvia()
        If Avviato Then Return
        Avviato = True
        ' The first block of Sub Main, as it stands.
        AltriAnni = AltriAnniDopoIndice
        DataSca = DateSerial(2022, 3, 1)
        RegSezione = "ProgrammiEvdaDorNET"
        RegApplicazione = "Pensioni2021"
        RegApplicazioneSicurezza = "Pensioni2021\Sicurezza"
        ProPro.Registrazione = True
        ProPro.NomeProgramma = "ProgrammaPensione"
        ProPro.GiorniTotali = 30
        ProPro.GiorniUtilizzo = 29
        AliquotaPensioneContributiva = 33
        CopiaArchivi(IO.Path.Combine(Application.StartupPath, "Archivi"))
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "PensSET.dat"))
        Assert.True(SettaggioInizialePosizioneArchivi())
        Assert.True(AggiornaStringaConnessioneDatabase())
        CaricaArchivi()
    End Sub

    ''' <summary>Runs Azione while a timer calls Passo every 50 ms, as a user working the windows Azione opens.</summary>
    Friend Sub ConOrologio(ByVal Passo As Action, ByVal Azione As Action)
        Dim Orologio As New Timer With {.Interval = 50}
        AddHandler Orologio.Tick, Sub() Passo()
        Orologio.Start()
        Try
            Azione()
        Finally
            Orologio.Dispose()
        End Try
    End Sub

    ''' <summary>Runs Azione, answers every MsgBox it opens with Risposta, returns their texts.</summary>
    Friend Function Rispondi(ByVal Risposta As DialogResult, ByVal Azione As Action) As String
        Dim Testi As String = ""
        Dim Visti As New List(Of Form)
        ConOrologio(Sub()
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Finestra.GetType().Name = "MessageBoxForm" AndAlso Not Visti.Contains(Finestra) Then
                        Visti.Add(Finestra)
                        Testi &= CStr(Finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Finestra)) & vbLf
                        Finestra.DialogResult = Risposta
                    End If
                Next
            End Sub, Azione)
        Return Testi
    End Function
End Module
