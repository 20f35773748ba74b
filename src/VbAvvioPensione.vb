' Starts the pension program and holds its shared state: paths, connections, data adapters, typed
' datasets and flags that the forms and calculation classes read and write. Main blocks a second
' running copy and locates the three .mdb archives, either from PensSET.dat or by searching the
' program folder. It then builds and tests a connection string for each archive, fills the
' datasets and adds rows built from arrays in code before showing the main window. PensSET.dat is
' an eleven-line text file whose line order is shared by LeggePensSET and ScrivePensSET, so the
' two must change together. CambiaSettaggio repeats the locate, connect and load sequence after
' clearing the datasets, and EldazaLeggeSettaggio finds the same paths through the registry.
Option Strict Off
Option Explicit On
Module VbAvvioPensione
    ''' <summary>
    ''' Registry section and key passed to GetSetting and DeleteSetting; Main sets RegApplicazione
    ''' to the product name, which also names the single-instance mutex and captions the messages.
    ''' </summary>
    Friend RegSezione As String = ""
    Friend RegApplicazione As String = ""
    Friend RegApplicazioneSicurezza As String
    ''' <summary>
    ''' Archive folder and full paths of the three .mdb files, filled by LeggePensSET, by the file
    ''' search, by the registry or from connection DataSource values, and written back by
    ''' ScrivePensSET.
    ''' </summary>
    Friend CartellaArchivi As String = ""
    Friend DatabaseArcPensDip As String = ""
    Friend DatabaseIrpef As String = ""
    Friend DatabaseStipendi As String = ""

    ''' <summary>
    ''' Connection strings that AggiornaStringaConnessioneDatabase builds from the database paths;
    ''' each is then copied into the matching OleDbConnection.
    ''' </summary>
    Friend StringaConPensDip As String = ""
    Friend StringaConStipendi As String = ""
    Friend StringaConIrpef As String = ""
    Friend StringaConArchivi_Pensione As String = ""

    ''' <summary>
    ''' Datasets shared by the whole program. CambiaSettaggio clears DsPensione, DsStipendi,
    ''' DsArcPensDip, DsCalcoli and DsArchivi before reloading them, so DataRow references held
    ''' across a settings change point at removed rows.
    ''' </summary>
    Friend DsStipendi As New System.Data.DataSet
    Friend DsCalcoli As New DtsCalcoli
    Friend DsPensione As New DtsPensione
    Friend DsArcPensDip As New DtsArcDipPens
    Friend DsArchivi As New DtsArchivi
    Friend DsRiscatto As New DtSRiscatto
    Friend DsArchivi_Pensione As New DtsArchivi_Pensione
    Friend DsCarriera As New DtsCarriera
    Friend DsRiepilogoStipendi As New DtsRiepilogoStipendi
    Friend DsResoconti As New DtsResoconti
    Friend DatoFormat As String = ""
    Friend AltriAnni As Integer = 0
    ''' <summary>
    ''' "NESSUNO" is the code for no selected worker. Main disables Save As while DatiAnagrafe holds
    ''' it, and an Anagrafe row stored under this key is treated as backup data at start-up.
    ''' </summary>
    Friend CodiceDipende As String = "NESSUNO"
    Friend CodiceRegione As String = ""
    Friend NomeRegione As String = ""
    ''' <summary>
    ''' Worker code read from the eighth line of PensSET.dat. An empty value or "NESSUNO" means no
    ''' worker is reopened, and after SettaggioInizialePosizioneArchivi or EldazaLeggeSettaggio any
    ''' code shorter than seven characters is turned into "NESSUNO".
    ''' </summary>
    Friend CodiceDipendeSalvatoInUscita As String = ""
    Friend CodiceSettoreCalcolo As String = ""
    ''' <summary>
    ''' "S" makes ScrivePensSET store the current worker code, and any other value stores an empty
    ''' line; "N" also forces the saved code to "NESSUNO" when the settings are normalized.
    ''' </summary>
    Friend FlagSalvaAlluscita As String = "S"
    Friend FlagCalcolaPensione As Integer = 0
    Friend FlagCalcolaCarriera As Integer = 0
    Friend FlagCalcolaStipendio As Integer = 0
    Friend FlagCalcolaBuonuscita As Integer = 0
    Friend FlagInquadramenti As Integer = 0
    Friend FlagTipoCalcoloTFR As Integer = 0
    Friend FlagQuota96 As Boolean = False
    Friend FlagContributivo12_13 As Boolean = False
    Friend FlagSettoreLavoro As String = "Scuola"
    ''' <summary>
    ''' Persisted as lines five and six of PensSET.dat; a value of 0 is replaced by 100 whenever the
    ''' settings are normalized after a file search or a registry read.
    ''' </summary>
    Friend AliquotaStipendioTFR As Integer = 0
    Friend AliquotaIISTFR As Single = 0
    Friend AliquotaPensioneContributiva As Single = 33
    ''' <summary>
    ''' Connection strings start empty. ApreTutteLeConnessioni blanks the string of any connection
    ''' that fails to open, and an empty string is what makes Main and CambiaSettaggio rebuild all
    ''' three.
    ''' </summary>
    Friend CnPensDip As New System.Data.OleDb.OleDbConnection
    Friend CnIrpef As New System.Data.OleDb.OleDbConnection
    Friend CnStipendi As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' These adapters live at module level, so their commands remain usable after loading.
    ''' CaricaDatiNelDataSet gives them a SELECT and passes those for Anagrafe, DatiPeriodiPensione,
    ''' ServiziPreruolo, ServiziRuolo, CompensiMensiliTotali and PercentualePensioneContributivo to
    ''' CreaComandi.
    ''' </summary>
    Friend DaAnagrafe As New OleDb.OleDbDataAdapter
    Friend DaDatiPeriodiPensione As New OleDb.OleDbDataAdapter
    Friend DaStipendiMensili As New OleDb.OleDbDataAdapter
    Friend DaQueServiziRuolo As New OleDb.OleDbDataAdapter
    Friend DaServiziPreRuolo As New OleDb.OleDbDataAdapter
    Friend DaServiziRuolo As New OleDb.OleDbDataAdapter
    Friend DaCompensiMensiliTotali As New OleDb.OleDbDataAdapter
    Friend DaPercentualePensioneContributivo As New OleDb.OleDbDataAdapter
    Friend ProPro As New ClsRegistrazione
    Friend CAV_TFS_TFR As New Cls_TFS_TFR
    Friend CAV_Eta As New VbClassiPensione.ClsEta
    Friend CAV_TabellaDatiUtili As New CslTabellaDatiUtiliPensione
    Friend CAV_DatePensionamento As New ClsDatePensionamento
    Friend CAV_IndiciIstat As New ClsIndiciIstat
    Friend DatiPensione As New ClsPensione
    Friend DatiAnagrafe As New ClsAnagrafe
    ''' <summary>
    ''' Expiry date of this copy; Main sets it and warns when fewer than 30 days remain.
    ''' </summary>
    Friend DataSca As Date
    Friend Const AnnoIniziale As Integer = 2008
    ''' <summary>
    ''' Main copies this value into AltriAnni at start-up.
    ''' </summary>
    Friend Const AltriAnniDopoIndice As Integer = 25
    ''' <summary>
    ''' Not a constant, so it can change at run time. Settings normalization resets it to
    ''' DataInizio2001 when it holds a date before the last day of 1900, which includes an unset
    ''' Date.
    ''' </summary>
    Friend DataCambioDirettoreAmmin As Date = DataInizio2001
    ''' <summary>
    ''' VB date literals are always month/day/year, whatever the system locale.
    ''' </summary>
    Friend Const DataCambioLireEuro As Date = #12/31/2001#
    Friend Const DataFine92 As Date = #12/31/1992#
    Friend Const DataFine95 As Date = #12/31/1995#
    Friend Const DataInizio95 As Date = #1/1/1995#
    Friend Const DataInizio96 As Date = #1/1/1996#
    Friend Const DataLuglio96 As Date = #7/1/1996#
    Friend Const DataGennaio97 As Date = #1/1/1997#
    Friend Const DataFine2000 As Date = #12/31/2000#
    Friend Const DataInizio2001 As Date = #1/1/2001#
    Friend Const DataFine2001 As Date = #12/31/2001#
    Friend Const DataInizio2002 As Date = #1/1/2002#
    Friend Const DataLuglio2003 As Date = #7/1/2003#
    Friend Const DataFine2006 As Date = #12/31/2006#
    Friend Const DataInizio2007 As Date = #1/1/2007#
    Friend Const DataFine2010 As Date = #12/31/2010#
    Friend Const DataFine2011 As Date = #12/31/2011#
    Friend FlagProva As Boolean = False
    Friend FlagImportiInEuro As Integer
    Friend Sep As Integer
    Friend SepC As Integer

    Friend Const DataErrataP As Date = #1/1/1900#
    Friend Const ValoreErratoP As Integer = -2000
    ''' <summary>
    ''' The order of steps matters: settings come before connections, and connections come before
    ''' CaricaDatiNelDataSet. CaricaDatiNelDataSet must run before CaricaDatiTabelle, because the
    ''' later steps add rows to tables the earlier ones fill. Every exit path ends with End.
    ''' </summary>
    Sub Main()
        FlagProva = False
        ' Any failure while setting the application names or the registration object shows the
        ' error and ends the program at once.
        Try
            AltriAnni = AltriAnniDopoIndice
            DataSca = DateSerial(2022, 3, 1)
            RegSezione = "ProgrammiEvdaDorNET"
            RegApplicazione = My.Application.Info.ProductName.ToString
            RegApplicazioneSicurezza = My.Application.Info.ProductName.ToString & "\Sicurezza"
            ProPro.Registrazione = True
            ' Command() supplies the raw command-line text of this run.
            ProPro.Comando = Command()
            ProPro.NomeProgramma = "ProgrammaPensione"
            ProPro.GiorniTotali = 30
            ProPro.GiorniUtilizzo = 29
            ProPro.Versione = My.Application.Info.Version.Major
            ProPro.Segreto = "<SEGRETO_REGISTRAZIONE>"
        Catch ex As Exception

            MostraErrore(ex, "Errore in Avvio il programma viene terminato")
            End
        End Try

        '***** controlla presenza Programma in esecuzione non facendolo partire
        Static mut As New Threading.Mutex(True, RegApplicazione)
        ' The mutex is created already owned by this process, so WaitOne returns at once in the
        ' first instance. In a second instance another process owns it, the one-millisecond wait
        ' times out and that copy ends. The Static local keeps the mutex referenced while Main
        ' runs.
        If Not mut.WaitOne(1, False) Then
            MessageBox.Show("ATTENZIONE" & vbCrLf & _
                            "Il programma risulta già in esecuzione!" & vbCrLf & _
                            "Impossibile continuare", RegApplicazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        AliquotaPensioneContributiva = 33

        Try
            ' Errors from the start-up dialog are ignored, so the program goes on to the settings
            ' step.
            FrmAvvioPensione.ShowDialog()
        Catch ex As Exception

        End Try
        ' DateDiff gives whole days from today to DataSca; it turns negative once that date has
        ' passed, so the warning still appears after expiry.
        If DateDiff(DateInterval.Day, Today, DataSca) < 30 Then
            MsgBox("Mancano meno di 30 giorni alla scadenza del programma" & vbLf & "Scaricare la nuova versione", MsgBoxStyle.Critical, "Attenzione")
        End If

        ' When PensSET.dat is missing, its reader cannot be created and LeggePensSET returns
        ' False; this triggers the interactive search for the .mdb files.
        If Not LeggePensSET() Then
            If Not SettaggioInizialePosizioneArchivi() Then
                MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", MsgBoxStyle.Critical, "Attenzione ")
                End
            End If
        End If
        Try
            ' A new OleDbConnection has an empty ConnectionString, so this branch runs unless an
            ' earlier step has already set all three strings. The loop runs the file search again
            ' after each failed build until all three databases open.
            If CnIrpef.ConnectionString = "" Or CnStipendi.ConnectionString = "" Or CnPensDip.ConnectionString = "" Then
                Do While Not AggiornaStringaConnessioneDatabase()
                    If Not SettaggioInizialePosizioneArchivi() Then
                        MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", MsgBoxStyle.Critical, "Attenzione ")
                    End If
                Loop
            End If
        Catch ex As Exception
            ' A failure here ends the program, because the loading steps below cannot work without
            ' the connections.
            MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente")
            End
        End Try

        Try
            ' All loading steps share one Try, so the first step that throws skips every later
            ' one; the main window still opens.
            Separatore_Decimale()
            CaricaDatiNelDataSet()
            CaricaDataSetRiscatto()
            CreaTabellePerDati()
            CaricaDatiImportoMassimoPensionabile()
            CaricaDatiTabelle()
            ' IndiciIstat is filled from the IRPEF database by CaricaDatiNelDataSet, so this
            ' assignment must stay after that call.
            CAV_IndiciIstat.TabellaIndiciIstat = DsStipendi.Tables("IndiciIstat")
            CaricaDipendeIniziale()
        Catch ex As Exception
            MostraErrore(ex)
        End Try
        If DatiAnagrafe.CodiceDipende.ToUpper = "NESSUNO" Then
            MdiFrmBase.MnuSalvaConNome.Enabled = False
        Else
            MdiFrmBase.MnuSalvaConNome.Enabled = True
        End If
        If ImpostaDocumentoCampione() Then
        End If
        ' FlagProva is set to False at the top of Main; in that case GroupBox1 is hidden and the
        ' table and TFS print menus are disabled. Export is disabled in every case.
        If FlagProva = False Then
            MdiFrmBase.GroupBox1.Visible = False
            MdiFrmBase.MnuTabelle.Enabled = False
            MdiFrmBase.MNUStampaTFS.Enabled = False
        End If
        MdiFrmBase.MnuEsportaTabelle.Enabled = False
        ' ShowDialog blocks until the main window closes; End then terminates the process.
        MdiFrmBase.ShowDialog()
        End
    End Sub
    ''' <summary>
    ''' Finds Stipendi.mdb first, in the startup folder, then in its Archivi subfolder, then through
    ''' TrovaArchivi, and takes its folder as CartellaArchivi. Irpef.mdb and ArcPensDip.Mdb are
    ''' looked for first in that folder, then in the same two fixed places. A "Yes" to retry jumps
    ''' back to the label for that file, and "No" leaves the path unchanged and goes on. The method
    ''' then normalizes the settings, writes PensSET.dat and returns True at its end.
    ''' </summary>
    Friend Function SettaggioInizialePosizioneArchivi() As Boolean
        Dim DatabaseTemp As String
        Dim TipoFile As String
        Dim mr As MsgBoxResult

        TipoFile = "(*.mdb)|*.mdb"
        ' Used only when Stipendi.mdb is in neither fixed place. It keeps a trailing backslash,
        ' whereas the two found cases store the folder without one.
        CartellaArchivi = Application.StartupPath & "\"
TrovaStipendi:
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Stipendi.mdb") Then
            DatabaseStipendi = Application.StartupPath & "\Stipendi.mdb"
            CartellaArchivi = Application.StartupPath
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\Stipendi.mdb") Then
            DatabaseStipendi = Application.StartupPath & "\Archivi\Stipendi.mdb"
            CartellaArchivi = Application.StartupPath & "\Archivi"
        Else
            ' When TrovaArchivi returns False, the user chooses between retrying from the label
            ' and going on with DatabaseStipendi as it is.
            If Not TrovaArchivi(CartellaArchivi, "Stipendi.mdb", TipoFile, DatabaseStipendi) Then
                mr = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                If mr = MsgBoxResult.Yes Then
                    GoTo TrovaStipendi
                Else
                    MsgBox("Archivio Stipendi non Impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If
        ' DatabaseTemp keeps the folder chosen for Stipendi, so the other two files are looked for
        ' there first. For example, a Stipendi.mdb found under Archivi makes Archivi\Irpef.mdb the
        ' first candidate.
        DatabaseTemp = CartellaArchivi
TrovaIrpef:
        If My.Computer.FileSystem.FileExists(DatabaseTemp & "\Irpef.mdb") Then
            DatabaseIrpef = DatabaseTemp & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Irpef.mdb") Then
            DatabaseIrpef = Application.StartupPath & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\Irpef.mdb") Then
            DatabaseIrpef = Application.StartupPath & "\Archivi\Irpef.mdb"
        Else
            If Not TrovaArchivi(CartellaArchivi, "Irpef.mdb", TipoFile, DatabaseIrpef) Then
                mr = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                If mr = MsgBoxResult.Yes Then
                    GoTo TrovaIrpef
                Else
                    MsgBox("Archivio IRPEF non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If

TrovaArcpens:
        If My.Computer.FileSystem.FileExists(DatabaseTemp & "\ArcPensDip.Mdb") Then
            DatabaseArcPensDip = DatabaseTemp & "\ArcPensDip.Mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\ArcPensDip.Mdb") Then
            DatabaseArcPensDip = Application.StartupPath & "\ArcPensDip.Mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\ArcPensDip.Mdb") Then
            DatabaseArcPensDip = Application.StartupPath & "\Archivi\ArcPensDip.Mdb"
        Else
            If Not TrovaArchivi(CartellaArchivi, "ArcPensDip.Mdb", TipoFile, DatabaseArcPensDip) Then
                mr = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                If mr = MsgBoxResult.Yes Then
                    GoTo TrovaArcpens
                Else
                    MsgBox("Archivio ArcPensDip non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If
        ' A saved code of four characters, or any code when FlagSalvaAlluscita is "N", becomes
        ' "NESSUNO"; aliquots of 0 become 100.
        If FlagSalvaAlluscita = "N" Or CodiceDipendeSalvatoInUscita.Length < 7 Then CodiceDipendeSalvatoInUscita = "NESSUNO"
        If AliquotaStipendioTFR = 0 Then AliquotaStipendioTFR = 100
        If AliquotaIISTFR = 0 Then AliquotaIISTFR = 100

        If DataCambioDirettoreAmmin < #12/31/1900# Then DataCambioDirettoreAmmin = DataInizio2001
        ' The result of ScrivePensSET is ignored, so a failed write still ends with True. Without
        ' the file, the next start searches again.
        ScrivePensSET()
        Return True
    End Function

    ''' <summary>
    ''' Reads the eleven lines of PensSET.dat in the order ScrivePensSET writes them. A missing file
    ''' makes the reader constructor throw, the outer Try catches it and the result is False. An
    ''' error while reading or converting a line is shown by ShowError and the reader is closed, but
    ''' the result is still True; fields after the failing line keep their earlier values.
    ''' </summary>
    Private Function LeggePensSET() As Boolean
        Try
            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(Application.StartupPath & "\PensSET.dat")
            Try

                CartellaArchivi = reader.ReadLine()
                DatabaseArcPensDip = reader.ReadLine()
                DatabaseIrpef = reader.ReadLine()
                DatabaseStipendi = reader.ReadLine
                ' Option Strict Off lets these text lines convert implicitly to Integer and
                ' Single. Text that is not a number throws and stops the reading at this line.
                AliquotaStipendioTFR = reader.ReadLine
                AliquotaIISTFR = reader.ReadLine
                FlagSalvaAlluscita = reader.ReadLine()
                CodiceDipendeSalvatoInUscita = reader.ReadLine()
                CodiceRegione = reader.ReadLine
                NomeRegione = reader.ReadLine
                FlagSettoreLavoro = reader.ReadLine
            Catch ex As Exception
                ShowError()
            Finally
                reader.Close()
            End Try
            ' A missing last line reads as Nothing, which compares equal to "" in VB, so
            ' FlagSettoreLavoro falls back to "Scuola".
            If FlagSettoreLavoro = "" Then FlagSettoreLavoro = "Scuola"
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Rewrites PensSET.dat from the current module values. It returns False when the old file
    ''' cannot be removed or the new one cannot be written, and True otherwise.
    ''' </summary>
    Friend Function ScrivePensSET() As Boolean
        Dim CodiceDipendeInUscita As String
        Try
            ' This first delete ignores any error, including a missing file. The second delete
            ' runs only if the file still exists, and its failure ends the save with False.
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
        Catch ex As Exception
        End Try
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") Then
            Try
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
            Catch ex As Exception
                Return False
            End Try
        End If
        ' The code saved on line eight comes back as CodiceDipendeSalvatoInUscita at the next
        ' start. When FlagSalvaAlluscita is anything but "S" the line is empty, so no worker is
        ' reopened.
        CodiceDipendeInUscita = DatiAnagrafe.CodiceDipende
        If FlagSalvaAlluscita <> "S" Then CodiceDipendeInUscita = ""
        Try
            ' Append mode has no effect here, because the file was removed above and the write
            ' starts a new file.
            Using writer As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath & "\PensSET.dat", True)
                writer.WriteLine(CartellaArchivi)
                writer.WriteLine(DatabaseArcPensDip)
                writer.WriteLine(DatabaseIrpef)
                writer.WriteLine(DatabaseStipendi)
                ' AliquotaIISTFR is a Single written with the current culture's number format, and
                ' LeggePensSET reads it back through implicit conversion in the same culture.
                writer.WriteLine(AliquotaStipendioTFR)
                writer.WriteLine(AliquotaIISTFR)
                writer.WriteLine(FlagSalvaAlluscita)
                writer.WriteLine(CodiceDipendeInUscita)
                writer.WriteLine(CodiceRegione)
                writer.WriteLine(NomeRegione)
                writer.WriteLine(FlagSettoreLavoro)
                writer.Close()
            End Using
        Catch ex As Exception
            ' A partly written file is removed, so LeggePensSET never reads an incomplete list.
            ' The administrator hint appears only when the user is not in the built-in
            ' Administrators role.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") Then My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
            If Not My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Loads the three databases in turn (ArcPensDip, Stipendi, IRPEF). Each connection is opened
    ''' only if closed, the tables are filled and the connection is closed afterwards.
    ''' MissingSchemaAction.AddWithKey brings in primary keys, which the Rows.Find on Anagrafe in
    ''' CaricaDipendeIniziale relies on. A failing Fill shows an error and skips the rest of that
    ''' database's block, but the next database is still loaded.
    ''' </summary>
    Private Sub CaricaDatiNelDataSet()
        Dim strSQL As String = ""
        Dim DaIrpef As OleDb.OleDbDataAdapter
        Dim dacontingenzaPvecch As OleDb.OleDbDataAdapter
        Dim dscompensoaggiuntivo As OleDb.OleDbDataAdapter
        Dim dsdatestipendi As OleDb.OleDbDataAdapter
        Dim dsdatefunzione As OleDb.OleDbDataAdapter
        Dim dsdatevacaaumenti As OleDb.OleDbDataAdapter
        Dim dsdatecontingenza As OleDb.OleDbDataAdapter
        Dim dsdatecompensoaggiuntivo As OleDb.OleDbDataAdapter
        Dim dacontingenzaveccopvecch As OleDb.OleDbDataAdapter
        Dim dsdatepercentualepensionecontributiva As OleDb.OleDbDataAdapter
        Dim dafascestipendio As OleDb.OleDbDataAdapter
        Dim dsindicepil As OleDb.OleDbDataAdapter
        Dim dsAnniScolastici As OleDb.OleDbDataAdapter
        Dim dselemento As OleDb.OleDbDataAdapter
        Dim CoTabMansione As OleDb.OleDbCommand
        Dim DaTabMansione As OleDb.OleDbDataAdapter
        Dim CoTipoPensione As OleDb.OleDbCommand
        Dim DaTipoPensione As OleDb.OleDbDataAdapter
        Dim CoTipoDatiUtiliPensione As OleDb.OleDbCommand
        Dim DaDatiUtiliPensione As OleDb.OleDbDataAdapter
        Dim CoTabMotivazione As OleDb.OleDbCommand
        Dim DaTabMotivazione As OleDb.OleDbDataAdapter
        Dim CoTipoMesi As OleDb.OleDbCommand
        Dim DaTipoMesi As OleDb.OleDbDataAdapter
        Dim CoTipoPreruolo As OleDb.OleDbCommand
        Dim DaTipoPreruolo As OleDb.OleDbDataAdapter
        strSQL = "SELECT * FROM anagrafe"
        ' DaAnagrafe is module-level, so its SELECT and the commands from CreaComandi stay on it
        ' after this method; the local adapters below serve only this one fill.
        Dim CoAnagrafe As New System.Data.OleDb.OleDbCommand(strSQL, CnPensDip)
        DaAnagrafe.SelectCommand = CoAnagrafe
        DaAnagrafe.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaAnagrafe)

        strSQL = "SELECT * FROM TabMansione"
        CoTabMansione = New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaTabMansione = New OleDb.OleDbDataAdapter(CoTabMansione)
        DaTabMansione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "SELECT * FROM TipoPensione"
        CoTipoPensione = New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaTipoPensione = New OleDb.OleDbDataAdapter(CoTipoPensione)
        DaTipoPensione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "SELECT * FROM TipoDatiUtiliPensione"
        CoTipoDatiUtiliPensione = New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaDatiUtiliPensione = New OleDb.OleDbDataAdapter(CoTipoDatiUtiliPensione)

        strSQL = "SELECT * FROM TabMotivazione"
        CoTabMotivazione = New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaTabMotivazione = New OleDb.OleDbDataAdapter(CoTabMotivazione)
        DaTabMotivazione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "SELECT * FROM TipoMesi"
        CoTipoMesi = New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaTipoMesi = New OleDb.OleDbDataAdapter(CoTipoMesi)
        DaTipoMesi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "SELECT * FROM TipoPreruolo"
        CoTipoPreruolo = New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaTipoPreruolo = New OleDb.OleDbDataAdapter(CoTipoPreruolo)
        DaTipoPreruolo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "Select * FROM DatiPeriodiPensione"
        Dim CoDatiPeriodiPensione As New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaDatiPeriodiPensione.SelectCommand = CoDatiPeriodiPensione
        DaDatiPeriodiPensione.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaDatiPeriodiPensione)

        strSQL = "SELECT * FROM ServiziPreruolo"
        Dim CoServiziPreRuolo As New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaServiziPreRuolo.SelectCommand = CoServiziPreRuolo
        DaServiziPreRuolo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaServiziPreRuolo)


        strSQL = "SELECT * FROM ServiziRuolo"
        Dim CoServiziRuolo As New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaServiziRuolo.SelectCommand = CoServiziRuolo
        DaServiziRuolo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaServiziRuolo)

        strSQL = "SELECT * FROM CompensiMensiliTotali"
        Dim CoCompensiMensiliTotali As New OleDb.OleDbCommand(strSQL, CnPensDip)
        DaCompensiMensiliTotali.SelectCommand = CoCompensiMensiliTotali
        DaCompensiMensiliTotali.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaCompensiMensiliTotali)

        Try
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()
            DaAnagrafe.Fill(DsArcPensDip, "Anagrafe")
            DaTabMansione.Fill(DsArcPensDip, "TabMansione")
            DaTipoPensione.Fill(DsArcPensDip, "TipoPensione")
            ' Motivations stored in the archive go into the TabMotivazione_Archivio table of
            ' DsCarriera, which CaricaDatiTabellaMotivazione later merges with the list built in
            ' code.
            DaTabMotivazione.Fill(DsCarriera, "TabMotivazione_Archivio")
            DaDatiPeriodiPensione.Fill(DsArcPensDip, "DatiPeriodiPensione")
            DaTipoMesi.Fill(DsArcPensDip, "TipoMesi")
            DaDatiUtiliPensione.Fill(DsArcPensDip, "TipoDatiUtiliPensione")
            DaTipoPreruolo.Fill(DsArcPensDip, "TipoPreruolo")
            DaServiziPreRuolo.Fill(DsArcPensDip, "ServiziPreruolo")
            DaServiziRuolo.Fill(DsArcPensDip, "ServiziRuolo")
            DaCompensiMensiliTotali.Fill(DsArcPensDip, "CompensiMensiliTotali")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio anagrafe")
        Finally
            CnPensDip.Close()
        End Try

        ' The twelve columns named 0 to 11 hold one value per month. AggiornaTabellaContributiva
        ' adds rows to this same table by those column names, so the names must stay in step.
        strSQL = "SELECT DataInizio, Eta, [0], [1], [2], [3], [4], [5], [6], [7], [8], [9], [10], [11] FROM PercentualePensioneContributivo"

        Dim CoPercentualePensioneContributivo As New OleDb.OleDbCommand(strSQL, CnStipendi)
        DaPercentualePensioneContributivo.SelectCommand = CoPercentualePensioneContributivo
        DaPercentualePensioneContributivo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaPercentualePensioneContributivo)
        strSQL = "Select distinct * from PosizioniRetributive "
        Dim CoPosizioniRetributive As New OleDb.OleDbCommand(strSQL, CnStipendi)
        Dim DaPosizioniRetributive As New OleDb.OleDbDataAdapter(CoPosizioniRetributive)
        DaPosizioniRetributive.MissingSchemaAction = MissingSchemaAction.AddWithKey
        strSQL = "select distinct * from Stipendi "
        Dim CoStipendi As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dafascestipendio = New OleDb.OleDbDataAdapter(CoStipendi)
        dafascestipendio.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from funzione"
        Dim Cofunzione As New OleDb.OleDbCommand(strSQL, CnStipendi)
        Dim Dafunzione As New OleDb.OleDbDataAdapter(Cofunzione)
        Dafunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from vacaaumenti "
        Dim covacaaumenti As New OleDb.OleDbCommand(strSQL, CnStipendi)
        Dim dsvacaaumenti As New OleDb.OleDbDataAdapter(covacaaumenti)
        dsvacaaumenti.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from Contingenza"
        Dim Cocontingenza As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dacontingenzaveccopvecch = New OleDb.OleDbDataAdapter(Cocontingenza)
        dacontingenzaveccopvecch.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from CompensoAggiuntivo"
        Dim Cocompensoaggiuntivo As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dscompensoaggiuntivo = New OleDb.OleDbDataAdapter(Cocompensoaggiuntivo)
        dscompensoaggiuntivo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from QDateStipendi"
        Dim coqdatestipendi As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsdatestipendi = New OleDb.OleDbDataAdapter(coqdatestipendi)
        dsdatestipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from qdatefunzione "
        Dim coqdatefunzione As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsdatefunzione = New OleDb.OleDbDataAdapter(coqdatefunzione)
        dsdatefunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from qdatevacaaumenti "
        Dim coqdatevacaaumenti As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsdatevacaaumenti = New OleDb.OleDbDataAdapter(coqdatevacaaumenti)
        dsdatevacaaumenti.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from qdatecontingenza "
        Dim coqdatecontingenza As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsdatecontingenza = New OleDb.OleDbDataAdapter(coqdatecontingenza)
        dsdatecontingenza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from qdatecompensoaggiuntivo "
        Dim coqdatecompensoaggiuntivo As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsdatecompensoaggiuntivo = New OleDb.OleDbDataAdapter(coqdatecompensoaggiuntivo)
        dsdatecompensoaggiuntivo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from QDatePercentualePensioneContributivo"
        Dim coqdatepercentualepensionecontributiva As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsdatepercentualepensionecontributiva = New OleDb.OleDbDataAdapter(coqdatepercentualepensionecontributiva)
        dsdatepercentualepensionecontributiva.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "select distinct * from fascestipendio  "
        Dim cofascestipendio As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dacontingenzaPvecch = New OleDb.OleDbDataAdapter(cofascestipendio)
        dacontingenzaPvecch.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "Select distinct * from IndicePIL  "
        Dim CoIndicePil As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsindicepil = New OleDb.OleDbDataAdapter(CoIndicePil)

        strSQL = "Select distinct * from AnniScolastici  "
        Dim CoAnniScolastici As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dsAnniScolastici = New OleDb.OleDbDataAdapter(CoAnniScolastici)

        strSQL = "Select distinct * from ElementoPerequativo  "
        Dim Coelemento As New OleDb.OleDbCommand(strSQL, CnStipendi)
        dselemento = New OleDb.OleDbDataAdapter(Coelemento)
        Try
            If CnStipendi.State = ConnectionState.Closed Then CnStipendi.Open()
            DaPercentualePensioneContributivo.Fill(DsStipendi, "PercentualePensioneContributivo")
            DaPosizioniRetributive.Fill(DsStipendi, "PosizioniRetributive")
            dafascestipendio.Fill(DsStipendi, "Stipendi")
            Dafunzione.Fill(DsStipendi, "Funzione")
            dsvacaaumenti.Fill(DsStipendi, "VacaAumenti")
            dscompensoaggiuntivo.Fill(DsStipendi, "CompensoAggiuntivo")
            dacontingenzaveccopvecch.Fill(DsStipendi, "Contingenza")
            dsdatestipendi.Fill(DsStipendi, "QDateStipendi")
            dsdatevacaaumenti.Fill(DsStipendi, "QDateVacaAumenti")
            dsdatecompensoaggiuntivo.Fill(DsStipendi, "QDateCompensoAggiuntivo")
            dsdatecontingenza.Fill(DsStipendi, "QDateContingenza")
            dsdatepercentualepensionecontributiva.Fill(DsStipendi, "QDatePercentualePensioneContributivo")
            dsindicepil.Fill(DsStipendi, "IndicePIL")
            dsAnniScolastici.Fill(DsStipendi, "AnniScolastici")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio stipendi")
        End Try
        ' ElementoPerequativo has its own Try, so a failure on it gets its own message. This
        ' Finally also closes the Stipendi connection for the block above, which has no Finally of
        ' its own.
        Try
            dselemento.Fill(DsStipendi, "ElementoPerequativo")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio Elemento Perequativo")
        Finally
            CnStipendi.Close()
        End Try

        strSQL = "SELECT * FROM IndiciIstat"
        Dim CoIndiciIstat As New OleDb.OleDbCommand(strSQL, CnIrpef)
        DaIrpef = New OleDb.OleDbDataAdapter(CoIndiciIstat)
        DaIrpef.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Try
            If CnIrpef.State = ConnectionState.Closed Then CnIrpef.Open()
            DaIrpef.Fill(DsStipendi, "IndiciIstat")
        Catch ex As Exception
            MostraErrore(ex, "Carica Indici Istat")
        Finally
            CnIrpef.Close()
        End Try
        Dim Motivazione As String
        Dim Anno As Object
        Dim DataInizio As Date
        Dim drs() As DataRow
        Dim dr As DataRow
        Try
            ' Role service rows without a class name get one here. Start dates after DataFine95
            ' use Nomeclasse95 with the row's AnnoClasseStipendio value, and earlier ones get
            ' "ND". An exception on any row, such as a null AnnoClasseStipendio assigned to the
            ' String, stops the pass for the remaining rows. The rows changed here move from
            ' Unchanged to Modified.
            drs = DsArcPensDip.ServiziRuolo.Select("NomeClasseStipendio is null")
            For Each dr In drs
                Motivazione = dr("AnnoClasseStipendio")
                DataInizio = dr("DataInizio")
                Anno = dr("CodiceMansione")
                If DataInizio > DataFine95 Then
                    dr("NOmeClasseStipendio") = Nomeclasse95(DataInizio, Motivazione)
                Else
                    dr("NOmeClasseStipendio") = "ND"
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        End Try


    End Sub
    ''' <summary>
    ''' Fills DsRiscatto with two IRPEF tables, opening CnIrpef only if it is closed and closing it
    ''' afterwards. A failure shows an error and keeps whatever was filled before it.
    ''' </summary>
    Private Sub CaricaDataSetRiscatto()
        Dim strSQL As String = ""

        strSQL = "SELECT * FROM Percentuali_Riscatto_Laurea"
        Dim CoRiscatto As New OleDb.OleDbCommand(strSQL, CnIrpef)
        Dim DaRiscatto As New OleDb.OleDbDataAdapter(CoRiscatto)
        DaRiscatto.SelectCommand = CoRiscatto
        DaRiscatto.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "SELECT * FROM TipoNormativaRiscatto"
        Dim CoTipoNormativaRiscatto As New OleDb.OleDbCommand(strSQL, CnIrpef)
        Dim DaTipoNormativaRiscatto As New OleDb.OleDbDataAdapter(CoTipoNormativaRiscatto)
        DaTipoNormativaRiscatto.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Try
            If CnIrpef.State = ConnectionState.Closed Then CnIrpef.Open()
            DaRiscatto.Fill(DsRiscatto, "Percentuali_Riscatto_Laurea")
            DaTipoNormativaRiscatto.Fill(DsRiscatto, "TipoNormativaRiscatto")
        Catch ex As Exception
            MostraErrore(ex, "Carica Indici Istat")
        Finally
            CnIrpef.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds TabMotivazione from three parallel arrays in which element i of each array describes
    ''' the same motivation, so the arrays must keep equal lengths; for example, i = 9 gives code
    ''' 137, "Cambio Classe Stipendio", type "C". Each built row is then merged into
    ''' TabMotivazione_Archivio: a code not yet present is added, and an existing one has its name
    ''' and type overwritten. TabMotivazione_Archivio must already be filled by
    ''' CaricaDatiNelDataSet.
    ''' </summary>
    Public Sub CaricaDatiTabellaMotivazione()
        Dim CodiceM() As Integer = {100, 101, 102, 103, 104, 105, 107, 109, 110, 137, 138, 139, 140, 127, 152, 111, 300, 301, 302, 303}

        Dim NomeMotivazione() As String = {"Nessuna", "Immissione in ruolo", "Immissione in ruolo Giuridica", _
                          "Immissione in ruolo Economica", "Conferma in ruolo", "Data Calcolo Ricostruzione Carriera", _
                          "Data recupero anzianità economica", "Fine validità contratto 1995", "Inizio validità  contratto 1996", _
                          "Cambio Classe Stipendio", "Cambio classe Economico", "Rateo 96", "Rateo 97", "Mese ultimo Stipendio", "Data Inizio 92 per Figurativo Opzione Donna", "Fine anno 2011", _
                          "Altro Settore", "Pubblico", "Privato", "Autonomo"}

        ' The last four entries, codes 300 to 303, are the only ones with type "AS".
        Dim Tipo() As String = {"C", "C", "C", "C", "C", "C", "C", "C", "C", _
                                "C", "C", "C", "C", "C", "C", "C", "AS", "AS", "AS", "AS"}

        Dim i As Integer
        Dim DrNuova As DataRow
        For i = 0 To CodiceM.Count - 1
            DrNuova = DsCarriera.TabMotivazione.NewRow
            With DrNuova
                .Item("CodiceMotivazione") = CodiceM(i)
                .Item("NomeMotivazione") = NomeMotivazione(i)
                .Item("Tipo") = Tipo(i)
            End With
            DsCarriera.TabMotivazione.Rows.Add(DrNuova)
        Next
        Dim Riga As DataRow
        Dim CodiceMotivazione As Integer
        Dim StringaFiltro As String
        Dim DrArchivio As DataRow
        For Each Riga In DsCarriera.TabMotivazione.Rows
            CodiceMotivazione = Riga.Item("Codicemotivazione")
            ' The view is reset before each new filter, and once more after the loop, so later
            ' users of DefaultView see every row.
            StringaFiltro = "CodiceMOtivazione = '" & CodiceMotivazione & "'"

            DsCarriera.TabMotivazione_Archivio.DefaultView.RowFilter = Nothing
            DsCarriera.TabMotivazione_Archivio.DefaultView.RowFilter = StringaFiltro
            If DsCarriera.TabMotivazione_Archivio.DefaultView.Count <= 0 Then
                DrArchivio = DsCarriera.TabMotivazione_Archivio.NewRow

                With DrArchivio
                    .Item("CodiceMotivazione") = Riga.Item("CodiceMotivazione")
                    .Item("NomeMotivazione") = Riga.Item("NomeMotivazione")
                    .Item("Tipo") = Riga.Item("Tipo")
                End With
                DsCarriera.TabMotivazione_Archivio.Rows.Add(DrArchivio)
            Else
                With DsCarriera.TabMotivazione_Archivio.DefaultView.Item(0)
                    .Item("NomeMotivazione") = Riga.Item("NomeMotivazione")
                    .Item("Tipo") = Riga.Item("Tipo")
                End With
            End If

        Next
        DsCarriera.TabMotivazione_Archivio.DefaultView.RowFilter = Nothing
    End Sub
    ''' <summary>
    ''' Adds one row per year to three tables from parallel arrays, pairing CAnno(i), the amount at
    ''' index i and TipoV(i). The first six amounts are tagged "Li" and the rest "Eu", so TipoValuta
    ''' must be read before comparing amounts across years. The contributive table takes C95, while
    ''' QuotaA and QuotaB both take C92. Each call appends another full set of rows.
    ''' </summary>
    Public Sub CaricaDatiImportoMassimoPensionabile()
        Dim CAnno() As Integer = {1996, 1997, 1998, 1999, 2000, 2001, 2002, 2003, 2004, 2005, 2006, 2007, AnnoIniziale, 2009, 2010, 2011, 2012, 2013, 2014, 2015, 2016, 2017, 2018, 2019}

        Dim C92() As Decimal
        Dim C95() As Decimal = {132000000, 137148000, 139480000, 141991000, 144263000, 148014000, 78507, 80391, 82401, 84049, 85478, 87188, 88670, 91807, 92147, 93622, 96149, 99034, 100123, 100324, 100324, 100324, 101427, 101427}

        Dim TipoV() As String = {"Li", "Li", "Li", "Li", "Li", "Li", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu"}
        Dim i As Integer
        Dim Dr As DataRow
        For i = 0 To CAnno.Count - 1
            Dr = DsArchivi.ImportoMassimoPensionabileContributivo.NewRow
            With Dr
                .Item("Anno") = CAnno(i)
                .Item("ImportoBase") = C95(i)
                .Item("TipoValuta") = TipoV(i)
            End With
            DsArchivi.ImportoMassimoPensionabileContributivo.Rows.Add(Dr)
        Next

        CAnno = {1996, 1997, 1998, 1999, 2000, 2001, 2002, 2003, 2004, 2005, 2006, 2007, AnnoIniziale, 2009, 2010, 2011, 2012, 2013, 2014, 2015, 2016, 2017, 2018, 2019}
        ' The first two C92 values are 0, so those years get a zero base amount in both QuotaA and
        ' QuotaB.
        C92 = {0, 0, 64126000, 65280000, 66424000, 68048000, 36093, 36960, 37884, 38641, 39297, 40083, 40765, 42069, 42363, 43042, 44204, 45530, 46031, 46123, 46123, 46123, 46630, 46630}
        TipoV = {"Li", "Li", "Li", "Li", "Li", "Li", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu", "Eu"}
        For i = 0 To CAnno.Count - 1
            Dr = DsArchivi.ImportoMassimoPensionabileQuotaB.NewRow
            With Dr
                .Item("Anno") = CAnno(i)
                .Item("ImportoBase") = C92(i)
                .Item("TipoValuta") = TipoV(i)
            End With
            DsArchivi.ImportoMassimoPensionabileQuotaB.Rows.Add(Dr)
        Next
        For i = 0 To CAnno.Count - 1
            Dr = DsArchivi.ImportoMassimoPensionabileQuotaA.NewRow
            With Dr
                .Item("Anno") = CAnno(i)
                .Item("ImportoBase") = C92(i)
                .Item("TipoValuta") = TipoV(i)
            End With
            DsArchivi.ImportoMassimoPensionabileQuotaA.Rows.Add(Dr)
        Next
    End Sub
    ''' <summary>
    ''' Runs five loading steps, each in its own Try, so one failure is reported and the rest still
    ''' run. The motivation merge needs TabMotivazione_Archivio and the contributive step needs
    ''' PercentualePensioneContributivo, both filled earlier by CaricaDatiNelDataSet. The
    ''' ServiziRuolo remap works on rows from that same load.
    ''' </summary>
    Public Sub CaricaDatiTabelle()

        Try
            CaricaDatiMesi()
        Catch ex As Exception
            MostraErrore(ex, "Carica Tabella mesi _  Avvio")
        End Try
        Try
            CaricaDatiTabellaMotivazione()
        Catch ex As Exception
            MostraErrore(ex, "Carica Tabella Motivazione _  Avvio")
        End Try
        Try
            CaricaTabellePensione(DataFine2011)
        Catch ex As Exception
            MostraErrore(ex, "Carica Tabelle Pensioni _  Avvio")
        End Try

        Try
            AggiornaTabellaContributiva()
        Catch ex As Exception
            MostraErrore(ex, "Carica Tabella Contributiva _  Avvio")
        End Try
        Try
            AggiornaMotivazioneServiziRuolo()
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Tabella Motivazioni _  Avvio")
        End Try

    End Sub
    ''' <summary>
    ''' Defines three DataTable schemas with typed columns, each built in the local variable
    ''' tabella, which is reassigned for every table. Errors while defining the first schema are
    ''' swallowed; the other two report them through MostraErrore.
    ''' </summary>
    Friend Sub CreaTabellePerDati()
        Dim tabella As New DataTable("DatiStampa")
        Try
            Dim colonna As New DataColumn("Nome")
            colonna.DataType = Type.GetType("System.String")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("PosiX")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("PosiY")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            Dim colonnaa As New DataColumn("Altezza")
            colonnaa.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnaa)

            Dim colonnal As New DataColumn("Larghezza")
            colonnal.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnal)

            Dim colonnac As New DataColumn("FontCor")
            colonnac.DataType = Type.GetType("System.string")
            tabella.Columns.Add(colonnac)

            Dim colonnafa As New DataColumn("FontAltezza")
            colonnafa.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnafa)

            Dim colonnafl As New DataColumn("FontLarghezza")
            colonnafl.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnafl)
        Catch ex As Exception

        End Try

        tabella = New DataTable("TabellaStipendiMensile")
        Try
            Dim colonna As New DataColumn("Anno")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("Mese")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("CodiceMansione")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            Dim colonnaof As New DataColumn("OreFatte")
            colonnaof.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnaof)

            Dim colonnaod As New DataColumn("OreDaFare")
            colonnaod.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnaod)

            Dim colonnaro As New DataColumn("RapportoOre")
            colonnaro.DataType = Type.GetType("System.Single")
            tabella.Columns.Add(colonnaro)

            Dim colonnaoa As New DataColumn("OreAssenza")
            colonnaoa.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnaoa)

            Dim colonnagia As New DataColumn("GiorniAssenza")
            colonnagia.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonnagia)

            Dim colonnas As New DataColumn("Stipendio")
            colonnas.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonnas)

            Dim colonnac As New DataColumn("Contingenza")
            colonnac.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonnac)

            colonna = New DataColumn("Totale")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("Imponibile")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("ContingeDetratta")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("StipendioNetto")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("TfrBase")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("AliquotaIIS")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("AliquotaStipendio")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("TfrLordo")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("Rivalsa")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("TfrNetto")
            colonna.DataType = Type.GetType("System.Decimal")
            tabella.Columns.Add(colonna)

        Catch ex As Exception
            MostraErrore(ex, "Crea Classe")
        End Try

        tabella = New DataTable("TabellaAnniNecessariPensione")
        Try
            Dim colonna1 As New DataColumn("DataInizio")
            colonna1.DataType = Type.GetType("System.DateTime")
            tabella.Columns.Add(colonna1)

            colonna1 = New DataColumn("DataFine")
            colonna1.DataType = Type.GetType("System.DateTime")
            tabella.Columns.Add(colonna1)

            Dim colonna As New DataColumn("Anni")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("Mesi")
            colonna.DataType = Type.GetType("System.Int16")
            tabella.Columns.Add(colonna)

            colonna = New DataColumn("MesiTotali")
            colonna.DataType = Type.GetType("System.Int16")
            colonna.Expression = "Anni*12+Mesi"
        Catch ex As Exception
            MostraErrore(ex, "Crea Classe " & ex.StackTrace)

        End Try

    End Sub
    ''' <summary>
    ''' Converts a period to days on a 360-day year with 30-day months: 2 years, 3 months and 10
    ''' days give 2*360 + 3*30 + 10 = 820. When no part is positive, the result stays 0 and an error
    ''' goes to the status bar. One positive part is enough, so (0, 0, 5) gives 5, and negative
    ''' parts mixed with a positive one are summed as given.
    ''' </summary>
    Public Sub SommaGiorni(ByRef GiorniTotali As Integer, ByVal Anni As Integer, ByVal Mesi As Integer, ByVal Giorni As Integer, Optional ByVal Stato As Integer = 0)
        GiorniTotali = 0
        If Anni <= 0 And Mesi <= 0 And Giorni <= 0 Then
            MsgBar("Errore nel calcolo del periodo  GT", 0)
            Exit Sub
        End If

        GiorniTotali = Anni * 360 + Mesi * 30 + Giorni
        Stato = 1
    End Sub

    ''' <summary>
    ''' Adds the PercCont2019 table to DsArchivi with fifteen rows, one per age from 57 to 71, each
    ''' holding the PerSi aliquot and PerNo divisor at the same index. It then adds matching rows
    ''' with one value per month to PercentualePensioneContributivo in DsStipendi. Tables.Add throws
    ''' if PercCont2019 already exists, so the method can run only once per DsArchivi.
    ''' </summary>
    Friend Sub AggiornaTabellaContributiva()
        Dim drNuovo As DataRow
        Dim tabella As DataTable

        tabella = DsArchivi.Tables.Add("PercCont2019")

        '***** creazione struttura tabella
        With tabella
            .Columns.Add("DATA", Type.GetType("System.DateTime"))
            .Columns.Add("ETA", Type.GetType("System.Int16"))
            .Columns.Add("Percentuale", Type.GetType("System.Single"))
            .Columns.Add("Divisore", Type.GetType("System.Single"))
        End With

        Dim I As Integer
        Dim Anno() As Integer = {57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71} 'eta'

        Dim PerSi() As Single = _
                    {4.2, 4.304, 4.414, 4.532, 4.657, 4.79, 4.932, 5.083, 5.245, 5.419, 5.604, 5.804, 6.021, 6.257, 6.513} 'aliquota contributiva

        Dim PerNo() As Single = _
                    {23.812, 23.236, 22.654, 22.067, 21.475, 20.878, 20.276, 19.676, 19.064, 18.455, 17.844, 17.231, 16.609, 15.982, 15.253}

        '***** come dall' art.1 comma 21 della Legge 335 dell' 08/08/1995

        '***** carica eta', perc. contributiva ed eventuale divisore
        For I = 0 To Anno.Count - 1
            drNuovo = DsArchivi.Tables("PercCont2019").NewRow
            drNuovo.Item("Data") = #1/1/2019#
            drNuovo.Item("ETA") = Anno(I)
            drNuovo.Item("Percentuale") = PerSi(I)
            drNuovo.Item("Divisore") = PerNo(I)
            DsArchivi.Tables("PercCont2019").Rows.Add(drNuovo)
        Next


        Dim rata As Single
        Dim drStipendiOld As DataRow
        Dim emsg As Exception

        '***** carica i mesi per attribuire rateo e mese successivo alla tabella percentuali contributive
        For I = 0 To Anno.Count - 1
            Try
                Dim k As Integer = Anno.Count - 1
                ' Each age is interpolated toward the next age's aliquot, and the last age uses
                ' its own value, giving a monthly step of 0. For age 57 the step is (4.304 - 4.2)
                ' / 12 ≈ 0.00867, so month 6 gets 4.2 + 6 * 0.00867 = 4.252 after rounding to four
                ' decimals.
                If I < Anno.Count - 2 Then k = I + 1
                rata = (PerSi(k) - PerSi(I)) / 12
                drStipendiOld = DsStipendi.Tables("PercentualePensioneContributivo").NewRow
                drStipendiOld.Item("DataInizio") = #1/1/2019#
                drStipendiOld.Item("ETA") = Anno(I)

                Dim m As Integer
                For m = 0 To 11
                    drStipendiOld.Item(m.ToString) = Math.Round(PerSi(I) + m * rata, 4)
                Next
                DsStipendi.Tables("PercentualePensioneContributivo").Rows.Add(drStipendiOld)
            Catch ex As Exception
                emsg = ex
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Adds fourteen rows to DatiMesi. Months 1 to 12 are named by MonthName in the current
    ''' culture, with the first letter capitalized and TipoCalcolo "M"; 13 gets "T" and 14 gets "Q".
    ''' The DatiMesi table must already exist in the schema of DsArcPensDip.
    ''' </summary>
    Private Sub CaricaDatiMesi()
        Dim NumeroMese As Integer
        Dim NomeMese As String
        Dim DrNuova As DataRow
        For NumeroMese = 1 To 14
            DrNuova = DsArcPensDip.Tables("DatiMesi").NewRow
            With DrNuova
                .Item("NumeroMese") = NumeroMese

                If NumeroMese < 13 Then
                    NomeMese = MonthName(NumeroMese, False).ToString
                    .Item("NomeMese") = StrConv(NomeMese, vbProperCase)
                    .Item("TipoCalcolo") = "M"

                ElseIf NumeroMese = 13 Then
                    .Item("NomeMese") = "Tredicesima"
                    .Item("TipoCalcolo") = "T"

                ElseIf NumeroMese = 14 Then
                    .Item("NomeMese") = "Quattordicesima"
                    .Item("TipoCalcolo") = "Q"

                End If
            End With
            DsArcPensDip.Tables("DatiMesi").Rows.Add(DrNuova)
        Next
    End Sub

    ''' <summary>
    ''' Takes the three connection strings from My.Settings instead of building them. When all three
    ''' open, their DataSource values become the database paths, the connections are closed and
    ''' PensSET.dat is rewritten. If any connection fails the result is False, and
    ''' ApreTutteLeConnessioni has already blanked that connection's string.
    ''' </summary>
    Public Function ApplicaStringaConnessioneDatabase() As Boolean
        Try
            CnPensDip.ConnectionString = My.Settings.ArcPensDipConnectionString
            CnIrpef.ConnectionString = My.Settings.IRPEFConnectionString
            CnStipendi.ConnectionString = My.Settings.StipendiConnectionString
            If ApreTutteLeConnessioni() Then
                DatabaseArcPensDip = CnPensDip.DataSource
                DatabaseIrpef = CnIrpef.DataSource
                DatabaseStipendi = CnStipendi.DataSource
                ChiudeTutteLeConnessioni()

                ScrivePensSET()
                Return True
            End If
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna stringa connessione ArcPensDip")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' On Error Resume Next lets each Close run even when an earlier one throws.
    ''' </summary>
    Public Function ChiudeTutteLeConnessioni() As Boolean
        On Error Resume Next
        CnIrpef.Close()
        CnStipendi.Close()
        CnPensDip.Close()

    End Function
    ''' <summary>
    ''' Tries all three connections even after a failure, blanks the string of each one that fails,
    ''' and returns True only if all three opened. Connections that opened are left open for the
    ''' caller to close.
    ''' </summary>
    Public Function ApreTutteLeConnessioni() As Boolean
        Dim Utilizzabile As Boolean = True
        Try
            CnIrpef.Open()
        Catch ex As Exception
            CnIrpef.ConnectionString = ""
            Utilizzabile = False
        End Try
        Try
            CnStipendi.Open()
        Catch ex As Exception
            CnStipendi.ConnectionString = ""
            Utilizzabile = False
        End Try

        Try
            CnPensDip.Open()
        Catch ex As Exception
            CnPensDip.ConnectionString = ""
            Utilizzabile = False

        End Try
        Return Utilizzabile
    End Function
    ''' <summary>
    ''' For each database in turn (ArcPensDip, IRPEF, Stipendi), ImpostaStringaPerConnessione builds
    ''' a string from the path and that database's fixed string into the matching StringaCon field.
    ''' That string is assigned to the connection and proven by an open and a close. The first
    ''' failure shows an error and returns False, leaving later connections with their old strings;
    ''' Main and CambiaSettaggio then rerun the file search and call this again.
    ''' </summary>
    Public Function AggiornaStringaConnessioneDatabase() As Boolean
        Dim Str As String

        ChiudeTutteLeConnessioni()
        '***** database arcpensdip
        Str = "<PASSWORD_ARCPENSDIP>"
        ImpostaStringaPerConnessione("Mdb", DatabaseArcPensDip, StringaConPensDip, Str)
        CnPensDip.ConnectionString = StringaConPensDip

        Try
            CnPensDip.Open()
            CnPensDip.Close()
        Catch ex As OleDb.OleDbException
            MostraErrore(ex, "Apertura connessione  ArcPensDip")
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Apertura connessione  ArcPensDip")
            Return False
        End Try

        '***** database IRPEF
        Str = "<PASSWORD_IRPEF>"
        ImpostaStringaPerConnessione("Mdb", DatabaseIrpef, StringaConIrpef, Str)
        CnIrpef.ConnectionString = StringaConIrpef

        Try
            CnIrpef.Open()
            CnIrpef.Close()
        Catch ex As InvalidOperationException
            MostraErrore(ex, "Apertura connessione  IRPEF")
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Apertura connessione  IRPEF")
            Return False
        End Try

        '***** database stipendi
        Str = "<PASSWORD_STIPENDI>"
        ImpostaStringaPerConnessione("Mdb", DatabaseStipendi, StringaConStipendi, Str)
        CnStipendi.ConnectionString = StringaConStipendi

        Try
            CnStipendi.Open()
            CnStipendi.Close()
        Catch ex As InvalidOperationException
            MostraErrore(ex, "Apertura connessione  Stipendi")
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Apertura connessione  Stipendi")
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Reads CoefficienteRaccordo from IRPEF into a scratch dataset. For each coefficient row with
    ''' the fixed base year, it multiplies the Media of every year in the inclusive AnnoInizio to
    ''' AnnoFine range of the IndiciIstat table in DsStipendi by the coefficient. Each year adds a
    ''' row to DsCalcoli.IstatRivalutato and stores the coefficient in its IndiciIstat row; with
    ''' coefficient 1.5 and Media 100 the row gets 150, and a null Media counts as 0. The result is
    ''' False only when the tables cannot be loaded, errors in the loop are shown but still return
    ''' True, and each call appends new rows.
    ''' </summary>
    Friend Function RivalutaIstat() As Boolean
        Dim AnnoFine As Integer
        Dim AnnoInizio As Integer
        Dim AnnoBase As Integer
        Dim Stringa As String
        Dim coeffraccordo As Single
        Dim Drw As DataRow
        Dim drr As DataRow
        Dim Indice As Integer
        Dim KY As Integer
        Dim mediaistat As Single
        Dim mediaRivalutata As Single

        Dim dsAppoggio As New System.Data.DataSet
        Dim CoTabCoeffRaccordo As OleDb.OleDbCommand
        Dim CoIndiciIstat As OleDb.OleDbCommand
        Dim DaIndiciIstat As OleDb.OleDbDataAdapter
        Dim DaCoeffRaccordo As OleDb.OleDbDataAdapter
        Dim strSQL As String = "SELECT * FROM IndiciIstat"
        CoIndiciIstat = New OleDb.OleDbCommand(strSQL, CnIrpef)
        DaIndiciIstat = New OleDb.OleDbDataAdapter(CoIndiciIstat)
        DaIndiciIstat.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSQL = "SELECT  *  From  CoefficienteRaccordo"
        CoTabCoeffRaccordo = New OleDb.OleDbCommand(strSQL, CnIrpef)
        DaCoeffRaccordo = New OleDb.OleDbDataAdapter(CoTabCoeffRaccordo)

        Try
            CnIrpef.Open()
            DaIndiciIstat.Fill(dsAppoggio, "IndiciIstat")
            DaCoeffRaccordo.Fill(dsAppoggio, "CoefficienteRaccordo")
        Catch ex As Exception
            ' A failure here returns before any row is added or any coefficient is written.
            RivalutaIstat = False
            Exit Function
        Finally
            CnIrpef.Close()
        End Try

        AnnoBase = 1980

        AnnoInizio = AnnoBase
        Stringa = "AnnoBase = " & AnnoBase & ""
        Dim drs() As DataRow = dsAppoggio.Tables("CoefficienteRaccordo").Select(Stringa)

        Try
            For Indice = 0 To drs.Length - 1
                AnnoInizio = CInt(drs(Indice).Item("AnnoInizio"))
                AnnoFine = CInt(drs(Indice).Item("AnnoFine"))
                coeffraccordo = CSng(drs(Indice).Item("Coefficiente"))

                Stringa = "Anno >= " & AnnoInizio & " And Anno <=" & AnnoFine & ""
                Dim idrs() As DataRow = DsStipendi.Tables("IndiciIstat").Select(Stringa)
                For KY = 0 To idrs.Length - 1

                    drr = idrs(KY)


                    mediaistat = 0
                    Drw = DsCalcoli.IstatRivalutato.NewRow

                    If Not IsDBNull(drr.Item("Media")) Then mediaistat = CSng(drr.Item("Media"))

                    mediaRivalutata = coeffraccordo * mediaistat

                    Drw("Anno") = drr("Anno")
                    Drw("MediaIstat") = mediaistat
                    Drw("MediaRivalutata") = mediaRivalutata

                    DsCalcoli.IstatRivalutato.Rows.Add(Drw)
                    drr("CoeffRaccordo") = coeffraccordo

                Next

            Next
        Catch ex As Exception
            MostraErrore(ex)
        End Try

        RivalutaIstat = True
    End Function
    ''' <summary>
    ''' Expects day/month/year text split on "/", where part 0 is the day, part 1 the month and part
    ''' 2 the year. Fewer than three parts or a non-numeric part ends with "Dati Mancanti". Each
    ''' rejection writes a message to the status bar and returns False, and success clears it.
    ''' </summary>
    Friend Function ControllaData(ByRef DataCorrente As String, ByVal DataPrecedente As Date, ByVal DataSuccessiva As Date) As Boolean
        Dim mese As Integer = 0
        Dim giorno As Integer = 0
        Dim anno As Integer = 0
        Dim altro As Boolean
        Dim vcd As Date

        Try
            altro = Date.TryParse(DataCorrente, vcd)
        Catch ex As Exception
            MostraErrore(ex, "Controlla se quantità immessa è una data", "ControllaData")

        End Try
        Try
            Dim DC() As String
            DC = Split(DataCorrente, "/")
            mese = DC(1).ToString
            giorno = DC(0).ToString
            anno = DC(2).ToString

            ' A two-digit year such as 24 is refused here rather than expanded.
            If anno < 1000 Then
                MsgBar("Anno Mancante", 0)
                Return False
            End If
        Catch ex As Exception
            MsgBar("Dati Mancanti", 0)
            Return False
        End Try

        ' The range check against the two bound years comes first, so the 1900 and 2090 limits
        ' matter only when the bounds themselves lie outside them.
        If anno < DataPrecedente.Year Or anno > DataSuccessiva.Year Then
            MsgBar("L'anno sembra errato", 0)
            Return False
        ElseIf anno < 1900 Then
            MsgBar("L'anno sembra errato: Troppo Basso", 0)
            Return False
        ElseIf anno > 2090 Then
            MsgBar("L'anno sembra errato: Troppo Alto", 0)
            Return False
        Else
            If anno < DataPrecedente.Year Then
                anno = DataPrecedente.Year - 1
            ElseIf anno > DataSuccessiva.Year Then
                anno = DataSuccessiva.Year + 1
            End If
        End If
        ' DateSerial rolls over out-of-range values instead of failing, so day 31 of month 4
        ' becomes the first day of month 5 and is checked against the bounds as that date; both
        ' bounds are inclusive.
        If DateSerial(anno, mese, giorno) < DataPrecedente Or _
            DateSerial(anno, mese, giorno) > DataSuccessiva Then
            MsgBar("La data sembre errata", 0)
            Return False
        End If
        MsgBar("", 0)
        Return True
    End Function
    ''' <summary>
    ''' Copies the trimmed registration fields of ProPro, and the current time, into a local
    ''' TipoDatiRegistrazione value.
    ''' </summary>
    Public Sub CreaFileRegitrazione()
        Dim DatiRegistrazione As New TipoDatiRegistrazione

        DatiRegistrazione.Programma = ProPro.NomeProgramma.Trim
        DatiRegistrazione.Versione = ProPro.Versione.Trim
        DatiRegistrazione.Utente = ProPro.Utente.Trim
        DatiRegistrazione.Chiaveregistrazione = ProPro.ChiaveProtezione.Trim
        DatiRegistrazione.Localita = ProPro.Localita.Trim
        DatiRegistrazione.Data = Date.Now
    End Sub
    ''' <summary>
    ''' Makes the program locate the archives again. It removes the registry setting and deletes
    ''' PensSET.dat, so LeggePensSET fails and the file search runs. It then clears the datasets and
    ''' reloads them in the same order as Main. The main window stays minimized during the work and
    ''' is maximized again in Finally, and any error that escapes ends the program after asking for
    ''' a restart.
    ''' </summary>
    Friend Sub CambiaSettaggio()
        Try
            Try
                ' DeleteSetting throws when the key does not exist, which the empty Catch absorbs.
                DeleteSetting(RegSezione, RegApplicazione)
            Catch ex As Exception
            End Try

            If System.IO.File.Exists(Application.StartupPath & "\PensSET.dat") Then System.IO.File.Delete(Application.StartupPath & "\PensSET.dat")

            DsInquadramenti.Clear()
            DsPensione.Clear()
            DsStipendi.Clear()
            DsArcPensDip.Clear()
            DsCalcoli.Clear()
            DsArchivi.Clear()
            MdiFrmBase.WindowState = FormWindowState.Minimized
            If Not LeggePensSET() Then
                If Not SettaggioInizialePosizioneArchivi() Then
                    MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", MsgBoxStyle.Critical, "Attenzione ")
                    End
                End If
            End If
            Try
                ChiudeTutteLeConnessioni()
                ' Blanking the string of CnIrpef makes the rebuild loop below run every time.
                CnIrpef.ConnectionString = ""
                If CnIrpef.ConnectionString = "" Or CnStipendi.ConnectionString = "" Or CnPensDip.ConnectionString = "" Then
                    Do While Not AggiornaStringaConnessioneDatabase()
                        If Not SettaggioInizialePosizioneArchivi() Then
                            MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", MsgBoxStyle.Critical, "Attenzione ")
                        End If
                    Loop
                End If
            Catch ex As Exception
                MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente")
                End
            End Try

            CaricaDatiNelDataSet()
            CreaTabellePerDati()
            CaricaDatiMesi()
            CancellaArchiviAnagrafe("NESSUNO", 1)
            Try
                ' The file is deleted just before it is read, so ReadXml fails. The Catch then
                ' rebuilds the pension tables and writes the Settaggio table to
                ' Archivi_Settaggio.xml in the program folder; the deleted file is resolved
                ' against the current directory instead.
                System.IO.File.Delete("Archivi.xml")
                DsArchivi.ReadXml("Archivi.xml")
            Catch ex As Exception
                CaricaTabellePensione(DataFine2011)
                DsArchivi.Settaggio.WriteXml(Application.StartupPath & "\Archivi_Settaggio.xml")
            End Try
        Catch ex As Exception
            MostraErrore(ex, "Aggiorno settaggio")
            MsgBox("E' necessario riavviare il programma", MsgBoxStyle.Critical, "Errore nella operazione")
            End
        Finally
            MdiFrmBase.WindowState = FormWindowState.Maximized
        End Try
    End Sub
    ''' <summary>
    ''' Reads the folder, the three paths and other values from the registry under RegSezione and
    ''' RegApplicazione, then lets LeggePensSET overwrite them from PensSET.dat when that file
    ''' exists. After normalizing, AggiornaSettaggio is asked for the folder if it is empty, and for
    ''' any database whose stored path does not name the expected file. The Stipendi request repeats
    ''' until AggiornaSettaggio returns True or a valid path is present, while IRPEF and ArcPensDip
    ''' are asked once. The result is written to PensSET.dat and True is returned.
    ''' </summary>
    Public Function EldazaLeggeSettaggio() As Boolean
        Dim StringaErrore As String = ""
        Dim i As Integer = 0
        Dim NomeArchivio As String = ""
        Dim StringaDir As String = ""
        Dim Valore As String = ""
        Dim StringaCor As String = ""
        Dim StringaC As String = ""
        Dim CartellaC As String = ""

        Try
            If System.IO.File.Exists("Pensione.ini") Then

            End If
        Catch ex As Exception
        End Try

        Try
            CartellaArchivi = GetSetting(RegSezione, RegApplicazione, "CartellaArchivi", "")
            DatabaseArcPensDip = GetSetting(RegSezione, RegApplicazione, "DatabaseArcPensDip", "")
            DatabaseIrpef = GetSetting(RegSezione, RegApplicazione, "DataBaseIrpef", "")
            DatabaseStipendi = GetSetting(RegSezione, RegApplicazione, "DataBaseStipendi", "")

            Valore = GetSetting(RegSezione, RegApplicazione, "AliquotaStipendioTFR", "")
            FlagSalvaAlluscita = GetSetting(RegSezione, RegApplicazione, "FlagSalvaAlluscita", "")
            CodiceRegione = GetSetting(RegSezione, RegApplicazione, "CodiceRegione", "")
            NomeRegione = GetSetting(RegSezione, RegApplicazione, "NomeRegione", "")
            CodiceDipendeSalvatoInUscita = GetSetting(RegSezione, RegApplicazione, "CodiceDipende", "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Try
            LeggePensSET()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try


        If FlagSalvaAlluscita = "N" Or CodiceDipendeSalvatoInUscita.Length < 7 Then CodiceDipendeSalvatoInUscita = "NESSUNO"
        If ProPro.Registrazione = True Then
        End If

        If AliquotaStipendioTFR = 0 Then AliquotaStipendioTFR = 100
        If AliquotaIISTFR = 0 Then AliquotaIISTFR = 100
        If DataCambioDirettoreAmmin < #12/31/1900# Then DataCambioDirettoreAmmin = DataInizio2001
        If CartellaArchivi = "" Then
            NomeArchivio = ""
            StringaCor = "CartellaArchivi"
            AggiornaSettaggio(StringaC, NomeArchivio, CartellaArchivi, StringaCor)
        End If
        CartellaC = CartellaArchivi
        Do
            StringaC = DatabaseStipendi
            NomeArchivio = "Stipendi.mdb"
            StringaCor = "DataBaseStipendi"
            ' Dir returns the file name when the path exists and an empty string otherwise.
            ' Comparing it upper-cased with the expected name accepts a path ending in
            ' stipendi.MDB but rejects a missing file or a different name.
            StringaDir = UCase(Dir(StringaC))
            If StringaC = "" Or StringaDir <> NomeArchivio.ToUpper Then
                If AggiornaSettaggio(DatabaseStipendi, NomeArchivio, CartellaC, StringaCor) Then Exit Do
            Else
                Exit Do
            End If
        Loop

        StringaC = DatabaseIrpef
        NomeArchivio = "irpef.mdb"
        StringaCor = "DataBaseIrpef"
        StringaDir = UCase(Dir(StringaC))
        If StringaC = "" Or StringaDir <> NomeArchivio.ToUpper Then
            AggiornaSettaggio(DatabaseIrpef, NomeArchivio, CartellaC, StringaCor)
        End If

        StringaC = DatabaseArcPensDip
        NomeArchivio = "ArcPensDip.Mdb"
        StringaCor = "DatabaseArcPensDip"
        StringaDir = UCase(Dir(StringaC))
        If StringaC = "" Or StringaDir <> NomeArchivio.ToUpper Then
            AggiornaSettaggio(DatabaseArcPensDip, NomeArchivio, CartellaC, StringaCor)
        End If

        ScrivePensSET()
        Return True
    End Function
    ''' <summary>
    ''' Pensione.ini is looked for in the current directory, and a missing file returns False after
    ''' a message. An existing file is opened and closed only to prove it can be read, and an open
    ''' failure is reported but still returns True.
    ''' </summary>
    Public Function LeggeFileINI() As Boolean

        If Not System.IO.File.Exists("Pensione.ini") Then
            MessageBox.Show("Impossibile aprire il file INI", " ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, True)
            Return False
        End If

        Dim file As System.IO.StreamReader

        Try
            file = System.IO.File.OpenText("Pensione.ini")
            file.Close()
        Catch ex As Exception
            MostraErrore(ex, "Apre file INI")
            Return True
        End Try


        Return True

    End Function
    ''' <summary>
    ''' When PensLic.txt is absent, ScrivePenslic writes one from the current ProPro values and the
    ''' result is False. Otherwise the five ProPro fields are cleared and refilled from the first
    ''' five lines of the file, in the order shown.
    ''' </summary>
    Private Function LeggePensLic() As Boolean
        '***** verifica ESISTENZA file Penslic.TXT
        If Not System.IO.File.Exists("PensLic.txt") Then
            ScrivePenslic()
            Return False
        End If

        ProPro.NomeProgramma = ""
        ProPro.Versione = ""
        ProPro.Utente = ""
        ProPro.ChiaveProtezione = ""
        ProPro.Localita = ""

        '***** apre per lettura file PensLic.TXT
        Dim reader As System.IO.StreamReader = New System.IO.StreamReader("PensLic.txt")

        ProPro.NomeProgramma = reader.ReadLine()
        ProPro.Versione = reader.ReadLine()
        ProPro.Utente = reader.ReadLine()
        ProPro.ChiaveProtezione = reader.ReadLine()
        ProPro.Localita = reader.ReadLine()

        reader.Close()

        Return True
    End Function
    ''' <summary>
    ''' Replaces the file with seven lines: program name, version, trimmed user, trimmed key, the
    ''' literal text AliquotaStipendioTFR, trimmed location and today's short date. A Trim on a
    ''' field that is Nothing throws after the earlier lines are written.
    ''' </summary>
    Private Function ScrivePenslic() As Boolean
        ScrivePenslic = False
        If System.IO.File.Exists("PensLic.txt") Then
            System.IO.File.Delete("PensLic.txt")
        End If
        Using outputFile As New System.IO.StreamWriter("Penslic.txt", True)
            outputFile.WriteLine(ProPro.NomeProgramma)
            outputFile.WriteLine(ProPro.Versione)
            outputFile.WriteLine(ProPro.Utente.Trim)
            outputFile.WriteLine(ProPro.ChiaveProtezione.Trim)
            outputFile.WriteLine("AliquotaStipendioTFR")
            outputFile.WriteLine(ProPro.Localita.Trim)
            outputFile.WriteLine(Date.Now.ToShortDateString)
        End Using
        Return True
    End Function
    ''' <summary>
    ''' Maps motivation codes on role service rows onto the codes of the motivation table: null and
    ''' 0 become 100, 1 becomes 101 and 4 becomes 104. Any other value, including codes already at
    ''' 100 or above, is left as it is, so a second run changes nothing. A row that fails is
    ''' reported with its CodiceLavoratore, and the loop goes on.
    ''' </summary>
    Private Sub AggiornaMotivazioneServiziRuolo()
        Dim Drw As DataRow
        For Each Drw In DsArcPensDip.ServiziRuolo.Rows
            Try
                If Drw.IsNull("CodiceMotivazione") Then
                    Drw.Item("CodiceMotivazione") = 100
                ElseIf Drw.Item("CodiceMotivazione") = 1 Then '101 Immissione in ruolo
                    Drw.Item("CodiceMotivazione") = 101
                ElseIf Drw.Item("CodiceMotivazione") = 0 Then ' 100 nessuna
                    Drw.Item("CodiceMotivazione") = 100

                ElseIf Drw.Item("CodiceMotivazione") = 4 Then
                    Drw.Item("CodiceMotivazione") = 104
                End If
            Catch ex As Exception
                MostraErrore(ex, "Aggiorna Motivazione ", Drw.Item("CodiceLavoratore"))
            End Try
        Next

    End Sub
    ''' <summary>
    ''' After DatiAnagrafe.DatiIniziali resets the current worker, a saved code other than "NESSUNO"
    ''' is reopened with LeggeDipende. Otherwise an Anagrafe row keyed "NESSUNO" counts as leftover
    ''' backup data: No loads it, and Yes deletes it and accepts every pending change in
    ''' DsArcPensDip, including the class names and motivation codes set while loading.
    ''' </summary>
    Private Sub CaricaDipendeIniziale()
        Dim drDipende As DataRow
        Dim mr As String
        DatiAnagrafe.DatiIniziali()
        ' Under VB string comparison, > "" holds for any non-empty code, while Nothing compares as
        ' "" and fails it.
        If CodiceDipendeSalvatoInUscita > "" And CodiceDipendeSalvatoInUscita <> "NESSUNO" Then
            LeggeDipende(CodiceDipendeSalvatoInUscita)
        Else
            ' Rows.Find needs the primary key brought in by AddWithKey during
            ' CaricaDatiNelDataSet.
            drDipende = DsArcPensDip.Tables("Anagrafe").Rows.Find("NESSUNO")
            If drDipende Is Nothing Then
            Else
                mr = MsgBox("Trovati dati di Backup, li cancello", MsgBoxStyle.YesNo, "Attenzione")

                If mr = MsgBoxResult.Yes Then
                    CancellaDipende("NESSUNO")
                    DsArcPensDip.AcceptChanges()
                Else
                    LeggeDipende("NESSUNO")

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets default retirement data: month 9 of the current year, or of next year when today is
    ''' after August, with no cessation date given and work type 1. For example, run in month 10,
    ''' AnnoPensione becomes next year. The salary calculation month is the month before whatever
    ''' DatiAnagrafe.DataPensione returns after these settings; if that is month 9, the calculation
    ''' uses month 8 of the same year.
    ''' </summary>
    Friend Sub EldazaDatiIniziali_Anagrafe()
        Dim DataCalcoloStipendio As Date
        Dim DataPensione As Date
        Dim AnnoPensione As Integer

        AnnoPensione = Today.Year
        If Today.Month > 8 Then AnnoPensione = AnnoPensione + 1

        DatiAnagrafe.FlagDataCessazioneFornita = False
        DatiAnagrafe.TipoLavoro = 1
        DatiAnagrafe.AnnoPensione = AnnoPensione
        DatiAnagrafe.MesePensione = 9

        DataPensione = DatiAnagrafe.DataPensione
        DataCalcoloStipendio = DataPensione.AddMonths(-1)
        DatiAnagrafe.AnnoCalcoloStipendio = DataCalcoloStipendio.Year
        DatiAnagrafe.MeseCalcoloStipendio = CStr(DataCalcoloStipendio.Month)


        '***** cerca (per difetto) mese Dic o Ago se Tempo indetermi  o Determinato
        DatiAnagrafe.FlagFineRapporto = 8
    End Sub


End Module
