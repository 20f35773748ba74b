' Shared helpers for a Windows Forms application: number scaling, choosing an amount format around
' a cutoff date, status-bar and label messages, error message boxes, date arithmetic with 30-day
' months and 360-day years, OLE DB adapter wiring, and lookups in module-level DataSets. Most
' routines read or write module-level state declared outside this module (DataInizio2002,
' FlagImportiInEuro, DatoFormat, MdiFrmBase and the Ds* DataSets), so that state must be set up
' before they are called. Many routines catch their own errors and report them through
' MostraErrore, ShowError or MsgBar, so callers see failure only as a False result or zeroed
' outputs.
Imports System.Data.OleDb 'Vedere da aggiungere nelle References la OLE DB .net Framework Data Provider

Module VBGenerali

    ''' <summary>
    ''' Divides by 3.9, and TrasformainCentPollici below multiplies by 3.9, so the two undo each
    ''' other: 39 becomes 10 and 10 becomes 39, within Single rounding. The argument is ByRef but is
    ''' not changed.
    ''' </summary>
    Friend Function TrasformainMillimetri(ByRef Numero As Single) As Single
        TrasformainMillimetri = Numero / 3.9
    End Function
    Friend Function TrasformainCentPollici(ByRef Numero As Single) As Single
        TrasformainCentPollici = Numero * 3.9
    End Function

    ''' <summary>
    ''' Returns 0.0005164569 only when DataCor is strictly before DataInizio2002 and Valido is True,
    ''' and 1 in every other case. Passing Valido = False therefore always gives 1, whatever the
    ''' date.
    ''' </summary>
    Friend Function Flag_Euro(ByVal DataCor As Date, Optional ByVal TipoValita As String = "L", Optional ByVal Valido As Boolean = True) As Single
        If DataCor < DataInizio2002 And Valido Then
            Flag_Euro = 0.0005164569
        Else
            Flag_Euro = 1
        End If
    End Function
    ''' <summary>
    ''' Sets the shared DatoFormat pattern from FlagImportiInEuro. Modes 0 and 3 depend on the date:
    ''' a calculation date on or before DataInizio2002 gets the whole-number pattern and a later one
    ''' gets the two-decimal pattern. Mode 1 always gets whole numbers and mode 2 always gets
    ''' decimals. Any other mode leaves DatoFormat as it was. The cutoff day itself counts as
    ''' "before" here, while Flag_Euro uses a strict comparison.
    ''' </summary>
    Friend Sub AggiornaFormatoStampa(ByVal DataCalcoli As Date)
        Select Case FlagImportiInEuro
            Case 0, 3
                If DataInizio2002 >= DataCalcoli Then
                    DatoFormat = "###,###,###,###"
                Else
                    DatoFormat = "###,###,###.#0"
                End If
            Case 1
                DatoFormat = "###,###,###,###"
            Case 2
                DatoFormat = "###,###,###.#0"
        End Select
    End Sub

    Friend Sub ShowError()
        ' Restores the normal cursor before the modal message, so a wait cursor set by the failing
        ' operation is not left showing.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Dim Messaggio As String
        Messaggio = "Si è verificato il seguente errore:	" & vbCr & vbCr
        ' Reads the VB Err object, so the text describes only errors recorded there; the
        ' description is added only for a positive number, but the number is always shown.
        If Err.Number > 0 Then Messaggio = Messaggio & ErrorToString() & vbCr
        Messaggio = Messaggio & "Numero: " & Err.Number
        Beep()
        MsgBox(Messaggio)
    End Sub

    ''' <summary>
    ''' FormAttivo is late-bound and must expose BarraStato.Panels. An empty or Nothing message
    ''' shows "Pronto", because Len returns 0 for both.
    ''' </summary>
    Friend Sub MsgBarra(ByRef rsMsg As String, ByRef rPauseFlag As Short, ByVal FormAttivo As Object)
        'Mostra il messaggio rsMsg e aggiunge eventualmente
        'il testo ", attendere..." se rPauseFlag contiene True.

        If Len(rsMsg) = 0 Then
            FormAttivo.BarraStato.Panels(0).Text = "Pronto"
        Else
            ' A Short compared with True matches only -1, the numeric value of True, so a flag of
            ' 1 shows the message without the wait suffix.
            If rPauseFlag = True Then
                FormAttivo.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
            Else
                FormAttivo.BarraStato.Panels(0).Text = rsMsg
            End If
        End If

    End Sub

    ''' <summary>
    ''' Always writes to MdiFrmBase. Unlike MsgBarra and EtiMsg, the wait suffix is added only when
    ''' the flag is 1. rsMsg.Length is read directly, so a Nothing message raises a
    ''' NullReferenceException instead of showing "Pronto".
    ''' </summary>
    Friend Sub MsgBar(ByRef rsMsg As String, Optional ByRef rPauseFlag As Short = 0)
        'Show message rsMsg and add ", please wait..." if
        'rPauseFlag holds 1.

        If rsMsg.Length = 0 Then
            MdiFrmBase.BarraStato.Panels(0).text = "Pronto"
        Else
            If rPauseFlag = 1 Then
                MdiFrmBase.BarraStato.Panels(0).text = rsMsg & ", attendere..."
            Else
                MdiFrmBase.BarraStato.Panels(0).text = rsMsg
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes a Single to a label. Values at or below -200 blank the label, and an explicit
    ''' NumeroDecimali from 0 to 10 uses that many decimals with the "N" format. Otherwise the
    ''' number of decimals follows the magnitude. Returns True on success, or False after reporting
    ''' the error through MostraErrore.
    ''' </summary>
    Friend Function AggiornaEtichetta(ByVal Valore As Single, ByRef Nome As System.Windows.Forms.Label, Optional ByVal NumeroDecimali As Integer = -1000) As Boolean
        Try
            If Valore <= -200 Then
                Nome.Text = ""
            ElseIf NumeroDecimali >= 0 And NumeroDecimali <= 10 Then
                Dim Formato As String
                Formato = "N" & NumeroDecimali.ToString.Trim
                Nome.Text = Valore.ToString(Formato)
            Else
                ' Auto precision examples: 0.00005 gets N5, 0.0005 gets N4, 0.5 gets N3, 50 gets
                ' N2, 500 gets N1 and 5000 gets N0. The ranges share their endpoints and the first
                ' match wins, so exactly 1 gets N3 and exactly 100 gets N2.
                Dim ValoreAbs As Single
                ValoreAbs = Math.Abs(Valore)
                If ValoreAbs = 0 Then
                    Nome.Text = Valore.ToString("N0")
                ElseIf ValoreAbs >= 0 AndAlso ValoreAbs <= 0.0001 Then
                    Nome.Text = Valore.ToString("N5")
                ElseIf ValoreAbs >= 0.0001 AndAlso ValoreAbs <= 0.001 Then
                    Nome.Text = Valore.ToString("N4")
                ElseIf ValoreAbs >= 0.001 AndAlso ValoreAbs <= 1 Then
                    Nome.Text = Valore.ToString("N3")
                ElseIf ValoreAbs >= 1 AndAlso ValoreAbs <= 100 Then
                    Nome.Text = Valore.ToString("N2")
                ElseIf ValoreAbs >= 100 AndAlso ValoreAbs <= 999 Then
                    Nome.Text = Valore.ToString("N1")
                ElseIf ValoreAbs >= 999 AndAlso ValoreAbs <= 100000 Then
                    Nome.Text = Valore.ToString("N0")
                ElseIf Valore.ToString.Length > 5 Then
                    Nome.Text = "INF"
                End If
            End If

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta", "")
            Return (False)
        End Try
        Return (True)
    End Function
    ''' <summary>
    ''' Writes to MdiFrmBase.EtiMessaggio and uses colour to show the state: empty gives "Pronto" in
    ''' black on azure, a flag of -1 adds the wait suffix in blue on aqua, and any other flag shows
    ''' the message in yellow on red.
    ''' </summary>
    Friend Sub EtiMsg(ByRef rsMsg As String, ByRef rPauseFlag As Short, ByVal FormAttivo As Object)
        'Show message rsMsg and add ", please wait..." if
        'rPauseFlag holds True.

        If Len(rsMsg) = 0 Then
            MdiFrmBase.EtiMessaggio.text = "Pronto"
            MdiFrmBase.EtiMessaggio.BackColor = System.Drawing.Color.Azure
            MdiFrmBase.EtiMessaggio.ForeColor = System.Drawing.Color.Black
        Else
            If rPauseFlag = -1 Then
                MdiFrmBase.EtiMessaggio.text = rsMsg & ", attendere..."
                MdiFrmBase.EtiMessaggio.BackColor = System.Drawing.Color.Aqua
                MdiFrmBase.EtiMessaggio.ForeColor = System.Drawing.Color.Blue
            Else
                MdiFrmBase.EtiMessaggio.Text = rsMsg
                MdiFrmBase.EtiMessaggio.BackColor = System.Drawing.Color.Red
                MdiFrmBase.EtiMessaggio.ForeColor = System.Drawing.Color.Yellow
            End If
        End If


    End Sub

    Public Sub GestErrNelCodice(ByVal numErr As Integer, ByVal NomeFunzione As String)
        ' The numbers 2094 and 2501, and any number of zero or below, return without a message;
        ' any other number shows the function name and the number.
        If numErr = 2094 Then Exit Sub
        If numErr = 2501 Then Exit Sub
        If numErr > 0 Then
            Dim Messaggio As String
            Messaggio = "Errore verificatosi in: " & NomeFunzione & vbCr
            Messaggio = Messaggio & "Tipo Errore: " & numErr.ToString & vbCr
            Messaggio += " L'Applicazione può comportarsi non adeguatamente."
            MsgBox(Messaggio, MsgBoxStyle.OkOnly, "Errore in esecuzione")
        End If
    End Sub
    ''' <summary>
    ''' The box title comes from the module-level RegApplicazione. An empty Posizione is replaced by
    ''' "Errore Generico ", and NomeFunzione is added on its own last line.
    ''' </summary>
    Public Sub MostraErrore(ByVal ex As System.Exception, Optional ByVal Posizione As String = "", Optional ByVal NomeFunzione As String = "")
        Dim Messaggio As String
        If Posizione = "" Then
            Messaggio = "Errore Generico "
        Else
            Messaggio = Posizione
        End If
        System.Windows.Forms.MessageBox.Show(Messaggio & vbCrLf & " ERRORE: " & ex.Message & "  " & vbCrLf & NomeFunzione, RegApplicazione, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
    End Sub
    ''' <summary>
    ''' Splits the gap between two dates into years, months and days, counting a month as 30 days
    ''' for the day carry. The order of the arguments does not matter, because the earlier date is
    ''' always used as the start. It always returns True.
    ''' </summary>
    Friend Function CalcDiffDate(ByVal Data1 As Date, ByVal Data2 As Date, ByRef Anni As Integer, ByRef Mesi As Integer, ByRef Giorni As Integer, Optional ByVal CompresoGiorni As Boolean = False) As Boolean
        Anni = 0
        Mesi = 0
        Giorni = 0

        Dim DataI As Date = Data1
        Dim DataF As Date = Data2

        If Data2 < Data1 Then
            DataI = Data2
            DataF = Data1
        End If

        ' Counts both ends as included by moving the end one day later.
        If CompresoGiorni Then
            DataF = DataF.AddDays(1)
        End If

        Dim DiffMesi As Long
        ' Both dates are moved back by DataI.Day - 1 days, so DataI lands on the 1st and DateDiff
        ' "m" counts whole months. Example: from 15 Jan to 20 Mar, the shift of 14 gives 1 Jan and
        ' 6 Mar, which is 2 months.
        DiffMesi = DateDiff("m", DataI.AddDays(-DataI.Day + 1), DataF.AddDays(-DataI.Day + 1))
        Dim DataIntera As Date
        DataIntera = DataI.AddMonths(DiffMesi)
        Dim DiffGiorni As Long
        ' Counts the remaining days from DataIntera with the same shift. In the example DataIntera
        ' is 15 Mar; shifted, 1 Mar to 6 Mar gives 5 days, so the result is 0 years, 2 months and
        ' 5 days, or 6 days when CompresoGiorni is set.
        DiffGiorni = DateDiff("d", DataIntera.AddDays(-DataIntera.Day + 1), DataF.AddDays(-DataIntera.Day + 1))

        ' Each full 30 days of remainder is carried into the months before years are split off
        ' with \ 12, and the days keep only the remainder Mod 30.
        DiffMesi += DiffGiorni \ 30

        Anni = DiffMesi \ 12
        Mesi = DiffMesi Mod 12
        Giorni = DiffGiorni Mod 30

        Return (True)

    End Function
    ''' <summary>
    ''' Goes the other way from CalcDiffDate: it adds years, months and days to Data1 with 30-day
    ''' months, carrying days into months and months into years. Example: 10 Mar 2020 plus 0 years,
    ''' 1 month and 25 days gives 35 days, which is day 5 and one carried month, so month 3+1+1 = 5
    ''' and the result is 5 May 2020.
    ''' </summary>
    Friend Function CalcDataDaDiffGiorni(ByVal Data1 As Date, ByVal Anni As Integer, ByVal Mesi As Integer, ByVal Giorni As Integer, ByRef Data2 As Date, Optional ByVal CompresoGiorni As Boolean = False) As Boolean
        Dim DataI As Date = Data1

        Dim AnnoI As Integer
        AnnoI = DataI.Year
        Dim MeseI As Integer
        MeseI = DataI.Month
        Dim GiornoI As Integer
        GiornoI = DataI.Day

        Dim GiornoF As Integer
        GiornoF = (GiornoI + Giorni) Mod 30
        Dim TmpM As Integer
        TmpM = (GiornoI + Giorni) \ 30
        Dim MeseF As Integer
        MeseF = (MeseI + Mesi + TmpM) Mod 12
        Dim TmpA As Integer
        TmpA = (MeseI + Mesi + TmpM) \ 12
        Dim AnnoF As Integer
        AnnoF = AnnoI + Anni + TmpA

        ' DateSerial accepts a day or month of 0 and resolves it by stepping back into the
        ' previous month or year, so the Mod results are passed as they are. Always returns True.
        Data2 = DateSerial(AnnoF, MeseF, GiornoF)
        If CompresoGiorni Then
            Data2 = Data2.AddDays(1)
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Signed difference between two dates with the end day counted. The earlier date becomes
    ''' DataG1, and Seg is -1 when DataFine precedes DataInizio, so every output takes that sign.
    ''' Equal dates return one day at once. Errors jump to ErrorHandler.
    ''' </summary>
    Friend Sub BakDiffDate(ByVal DataInizio As Date, ByVal DataFine As Date, ByRef Anno As Integer, ByRef Mese As Integer, ByRef Giorno As Integer, Optional ByVal Stato As Integer = 0)
        'Determinare il numero di mesi tra due date

        ' Determine the number of months between two dates.

        On Error GoTo ErrorHandler
        Anno = 0
        Mese = 0
        Giorno = 0
        Dim NewAnno As Integer
        Dim Datatmp, DataNew, DataG1 As Date
        Dim Seg As Integer
        If DataFine < DataInizio Then
            DataG1 = DataFine
            DataNew = DataInizio
            Seg = -1
        ElseIf DataFine = DataInizio Then
            Giorno = 1
            Exit Sub
        Else
            DataG1 = DataInizio
            DataNew = DataFine
            Seg = 1
        End If
        ' Moving the later date one day on counts the end day, so 15 Jan to 14 Mar becomes 15 Jan
        ' to 15 Mar, which is exactly 2 months with 0 days.
        DataNew = DataNew.AddDays(1)
        Dim DNG, DIMC, AC, MC, GC As Integer
        DNG = DataG1.Day
        DIMC = DataG1.Month
        AC = DataG1.Year
        GC = DataNew.Day
        MC = DataNew.Month
        NewAnno = DataNew.Year

        ' Years below 1000 are rejected with a status message, and all outputs stay 0.
        If DNG = 0 Or DIMC = 0 Or AC < 1000 Or GC = 0 Or MC = 0 Or NewAnno < 1000 Then
            MsgBar("Errore nelle date", 0)
            Stato = -1
            Exit Sub
        End If

        ' Obtain the year difference.
        NewAnno = DateDiff(DateInterval.Year, DataG1, DataNew)
        ' Obtain total months difference.
        AC = DateDiff(DateInterval.Month, DataG1, DataNew)

        ' Compute Day Date for computation.
        Datatmp = DateSerial(DataG1.Year, DIMC + AC, DNG)
        ' Ensure lower bound of computation.
        Do While Datatmp > DataNew
            ' DateSerial rolls a month above 12 into later years and a day past the month's end
            ' into the next month, so the start moved by AC months can overshoot DataNew. Each
            ' step back removes one month from AC until the moved date is on or before DataNew.
            Datatmp = Datatmp.AddMonths(-1)
            AC -= 1
        Loop

        ' Test again whether actual months is absolute.
        If Datatmp = DataNew Then
            ' days difference is absolute.

            Anno = AC \ 12
            Mese = AC Mod 12
            Anno = Anno * Seg
            Mese = Mese * Seg
            Giorno = 0
            Stato = 0
        Else

            ' Leftover days after the whole months: for 15 Jan to 20 Mar, DataNew is 21 Mar and
            ' Datatmp is 15 Mar, giving 2 months and 6 days.
            Giorno = DateDiff(DateInterval.Day, Datatmp, DataNew)

            If AC >= 12 Then
                ' Year difference with (AC  \ 12) month difference.
                Anno += AC \ 12
                AC = AC Mod 12
            Else
                Anno = 0
            End If

            Anno = Anno * Seg
            Mese = AC * Seg
            Giorno *= Seg
            Stato = 0

        End If

        Exit Sub
' Reached only through On Error; it shows a status message and then ShowError, which reads the Err
' object filled by that error.
ErrorHandler:
        MsgBar("Calcola periodi tra due date", 1)
        ShowError()

    End Sub
    'Prende in input i giorni e restituisce gli anni e i mesi scolasticamente Riforma Gelmini
    Sub DividiGiorni(ByVal GiorniTotali As Integer, ByRef Anni As Integer, ByRef Mesi As Integer, ByRef Giorni As Integer, Optional ByVal Stato As Integer = 0)
        ' Uses school-style 360-day years and 30-day months. Example: 400 days gives 1 year, then
        ' 40 \ 30 = 1 month, then 400 - 390 = 10 days. A negative total leaves all three at 0 and
        ' shows a status message.
        Anni = 0
        Mesi = 0
        Giorni = 0
        If GiorniTotali < 0 Then
            MsgBar("Errore nel calcolo dei mesi Giornitotali = " & GiorniTotali.ToString, 0)
            Exit Sub
        Else
            Try
                Anni = GiorniTotali \ 360
                Mesi = (GiorniTotali Mod 360) \ 30
                Giorni = GiorniTotali - (Anni * 360 + Mesi * 30)
                Stato = 1
            Catch ex As Exception
                Anni = 0
                Mesi = 0
                Giorni = 0
                MsgBar("Errore nella divisione dei giorni", 0)
            End Try
        End If
    End Sub
    'Determina Anni e Mesi tenendo conto dell'anno scolastico
    Public Sub DividiMesi(ByVal MesiTotali As Integer, ByRef Anni As Integer, ByRef Mesi As Integer, Optional ByVal Stato As Integer = 0)
        'Dividere il numero di mesi calcolato in precedenza in Anni e mesi scolasticamente
        If MesiTotali <= 0 Then
            ' Zero also triggers the message. A negative total is reset to 0, so Anni and Mesi
            ' both come out 0. Example: 27 months gives 2 years and 3 months.
            MsgBar("Errore nel calcolo, mesi=0  DM", 0)
            MesiTotali = 0
        End If
        Try
            Anni = MesiTotali \ 12
            Mesi = MesiTotali Mod 12
            Stato = 1
        Catch ex As Exception
            Anni = 0
            Mesi = 0
            MsgBar("Errore nella divisione dei mesi DM", 0)
        End Try
    End Sub

    ''' <summary>
    ''' Tipo 0 does nothing. Tipo 1 shows Messaggio and ends the application when another process
    ''' has the same name. Tipo 2 brings the other instance's window to the front. Any exception
    ''' ends the application.
    ''' </summary>
    Public Sub LimitaAvvio(ByVal Tipo As Integer, ByVal Mio As Object, ByVal Messaggio As String)
        Dim Titolo As String

        Try

            If Tipo = 0 Then
                Exit Sub
            ElseIf Tipo = 1 Then
                ' The process array includes the current process, so an upper bound above 0 means
                ' at least two processes with this name are running.
                If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
                    MsgBox(Messaggio)
                    End
                    'Applicazione da terminare
                End If
                Exit Sub
            ElseIf Tipo = 2 Then
                If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
                    Titolo = ""
                    Titolo = Mio.Text
                    ' Renames this window to its own handle text before AppActivate, so the saved
                    ' title matches only the other instance's window. Mio is late-bound and must
                    ' expose Text and Handle.
                    Mio.text = Mio.handle.ToString
                    AppActivate(Titolo)
                    ' Applicazione da terminare
                End If
                Exit Sub
            End If
        Catch ex As Exception
            End
        End Try

    End Sub
    Friend Function CambiaLireEuro(ByVal Importo As Decimal, ByVal Data As Date) As Boolean
        Dim DataP As Date = Data
        Select Case FlagImportiInEuro
            Case 0
                Importo = Importo / 1936.27
            Case 1
                Exit Function
            Case 2
                Importo = Importo / 1936.27
            Case 3

        End Select
    End Function

    ''' <summary>
    ''' OleDbCommandBuilder builds the update, delete and insert statements from the adapter's
    ''' SelectCommand, so that command must be set and its table must return key columns. On failure
    ''' the error is shown, and any commands already assigned stay on the adapter.
    ''' </summary>
    Friend Sub CreaComandi(ByVal da As System.Data.OleDb.OleDbDataAdapter)
        'Create Insert, Update and Delete commands for adapter, da.
        Try
            Dim cmd As New OleDbCommandBuilder(da)
            da.UpdateCommand = cmd.GetUpdateCommand()
            da.DeleteCommand = cmd.GetDeleteCommand()
            da.InsertCommand = cmd.GetInsertCommand()
        Catch ex As System.Exception
            MostraErrore(ex, "Crea Comando Salvataggio")
        End Try
    End Sub
    ''' <summary>
    ''' With no errors the status bar shows "Nessun Errore"; otherwise each row error, such as those
    ''' stored by OnRowUpdated, is written to the console.
    ''' </summary>
    Friend Sub CheckForErrors(ByVal dS As System.Data.DataSet)
        If Not (dS.HasErrors) Then
            MsgBar("Nessun Errore", 0)
        Else
            PrintRowErrs(dS)
        End If
    End Sub

    Private Sub PrintRowErrs(ByVal dataSet As DataSet)
        Dim Table As DataTable
        Dim row As DataRow
        For Each Table In dataSet.Tables
            For Each row In Table.Rows
                If (row.HasErrors) Then
                    Console.WriteLine(row.RowError)
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Takes only the first character of the culture's decimal separator. For 46, the code of '.',
    ''' SepC becomes 44, the code of ','; for 44 it becomes 46. Any other separator leaves SepC
    ''' unchanged.
    ''' </summary>
    Friend Sub Separatore_Decimale()
        sep = Asc(System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
        If sep = 46 Then
            SepC = 44
        ElseIf sep = 44 Then
            SepC = 46
        End If
    End Sub

    ''' <summary>
    ''' RowUpdating handler: for deletes it appends a line to Deletes.log, a path relative to the
    ''' current working directory.
    ''' </summary>
    Friend Sub OnRowUpdating(ByVal sender As Object, ByVal args As OleDbRowUpdatingEventArgs)
        If (args.StatementType = StatementType.Delete) Then
            ' Open a log file and append a record for the deletion.
            Dim sw As System.IO.TextWriter = System.IO.File.AppendText("Deletes.log")
            Try
                ' The key is read from the Original version because a deleted row no longer has a
                ' Current version; the row must have a CustomerID column, and Finally closes the
                ' file even when the write fails.
                sw.WriteLine("{0}: Customer {1} Deleted.", Date.Now, args.Row("CustomerID", DataRowVersion.Original))
            Finally
                sw.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stores the adapter error on the row itself, so DataSet.HasErrors and CheckForErrors can find
    ''' it after the update.
    ''' </summary>
    Friend Sub OnRowUpdated(ByVal sender As Object, ByVal args As OleDbRowUpdatedEventArgs)
        If (args.Status = UpdateStatus.ErrorsOccurred) Then
            args.Row.RowError = args.Errors.Message
        End If
    End Sub


    ''' <summary>
    ''' The dialog starts at CartellaArchivi. Cancelling shows a message, returns False and leaves
    ''' Cartella unchanged.
    ''' </summary>
    Friend Function TrovaCartellaPerArchivi(ByRef Cartella As String, ByVal Archivioest As String) As Boolean

        Dim fldr As New FolderBrowserDialog
        fldr.Description = "Scegliere la cartella di memorizzazione, file: " & Archivioest
        fldr.SelectedPath = CartellaArchivi

        If fldr.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Return (False)
        End If
        Cartella = fldr.SelectedPath
        Return (True)

    End Function
    ''' <summary>
    ''' Rows.Find searches the primary key of TabMansione, so that table needs one. An unknown code
    ''' shows a status message and returns "".
    ''' </summary>
    Public Function TrovaNomeMansione(ByVal Codice As Integer) As String
        Dim drw As System.Data.DataRow
        drw = DsArcPensDip.Tables("TabMansione").Rows.Find(Codice)
        If Not drw Is Nothing Then
            TrovaNomeMansione = drw.Item("NomeMansione").ToString
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            Return ""
        End If
    End Function
    Public Function TrovaNomeMotivazione(ByVal Codice As Integer) As String
        Dim drw As System.Data.DataRow
        Dim MotivoVisualizzazione As String
        ' Code 100 returns "DatoFornito" without any table lookup.
        If Codice = 100 Then
            MotivoVisualizzazione = "DatoFornito"
        Else
            Try

                ' An unknown code makes Find return Nothing, so reading Item raises an error. The
                ' Catch reports it and the result is "".
                drw = DsArchivi.Tables("TabMotivazione").Rows.Find(Codice)
                MotivoVisualizzazione = drw.Item("NomeMotivazione").ToString
            Catch ex As Exception
                MostraErrore(ex, "Tabella Motivazione")
                MotivoVisualizzazione = ""
            End Try

        End If
        Return MotivoVisualizzazione
    End Function
    'Leggi parametri mansione
    Friend Function TrovaDatiMansione(ByVal CodiceMansione As Integer, Optional ByRef NomeMansione As String = "", Optional ByRef OrarioMansione As Integer = 0, Optional ByRef LivelloStipendio As Integer = 0) As Boolean
        ' All three outputs are read from the same view row. An unknown code returns False without
        ' assigning them, because the first read already fails.
        Try


            ' DataView.Find needs the view sorted on the searched column. This sort stays on the
            ' table's shared DefaultView after the call.
            DsArcPensDip.Tables("TabMansione").DefaultView.Sort = "codicemansione"
            Dim PosUnita As Integer
            ' Find returns -1 for a missing code, and Item(-1) then throws into the Catch.
            PosUnita = DsArcPensDip.Tables("TabMansione").DefaultView.Find(CodiceMansione)
            NomeMansione = DsArcPensDip.Tables("TabMansione").DefaultView.Item(PosUnita)("nomemansione")
            OrarioMansione = DsArcPensDip.Tables("TabMansione").DefaultView.Item(PosUnita)("oremansione")
            LivelloStipendio = DsArcPensDip.Tables("TabMansione").DefaultView.Item(PosUnita)("LivelloStipendio")
        Catch ex As Exception
            Return (False)
        End Try

        Return True

    End Function

    'Trova dati in Tabella anno scolastico per data

    Friend Function TrovaAnnoPerData(ByVal DataCor As Date, Optional ByRef Datainizio As Date = Nothing, Optional ByRef DataFine As Date = Nothing, Optional ByRef CodiceAnno As Integer = 0, Optional ByRef AnnoScolastico As String = "") As Boolean
        Dim selectionCriteria As String
        Dim matchedRows() As DataRow
        Try
            ' Dates are written in the invariant M/dd/yyyy form between # signs, which is how
            ' DataTable filter expressions read date literals, so the filter does not depend on
            ' the current culture. It matches school years whose range includes DataCor, ends
            ' included.
            selectionCriteria = " DataInizio <= #" & DataCor.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and DataFine >= #" & DataCor.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

            matchedRows = DsStipendi.Tables("AnniScolastici").Select(selectionCriteria)
            If matchedRows.Length > 0 Then
                CodiceAnno = matchedRows(0)("CodiceAnno")
                Datainizio = matchedRows(0)("Datainizio")
                DataFine = matchedRows(0)("DataFine")
                AnnoScolastico = matchedRows(0)("Annoscolastico")
                ' Only the first matching row is used. Its values are copied to the outputs even
                ' when CodiceAnno is 0, but the result is then False.
                If CodiceAnno <> 0 Then
                    Return True
                End If
            End If

        Catch ex As Exception
            MostraErrore(ex, "Trova dati anno scolastico ")
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Adds an error note to DsCalcoli.DatoErrore. A ConstraintException, such as a duplicate key,
    ''' returns False without a message; other errors are shown and also return False.
    ''' </summary>
    Friend Function AggiungiDatoErrore(ByVal Errore As String, ByVal Routine As String) As Boolean
        Try
            Dim nuovariga As System.Data.DataRow = DsCalcoli.DatoErrore.NewRow
            nuovariga.Item("Routine") = Routine
            nuovariga.Item("Errore") = Errore
            DsCalcoli.DatoErrore.Rows.Add(nuovariga)
        Catch ex As System.Data.ConstraintException
            Return (False)
        Catch ex As Exception
            MostraErrore(ex, "Memorizza Punto")
            Return (False)
        End Try
        Return (True)

    End Function

    ''' <summary>
    ''' Chooses the field to update from the late-bound control's name. A name not listed opens a
    ''' warning box.
    ''' </summary>
    Friend Sub AggiornaValore_CaselleTesto_Trasformazioni_Punto(ByVal sender As Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)
        Try
            Select Case (sender.name)
                Case "TxtEtichetta1"
                    ClasseCorrente.Punto1.Etichetta = sender.text
                Case "TxtTemperatura1"
                    ClasseCorrente.TemperaturaP1 = Single.Parse(sender.Text)
                Case Else
                    MsgBox("Manca controllo " & sender.name, MsgBoxStyle.OkCancel, "Attenzione")
            End Select
        Catch ex As System.FormatException
            ' Parse errors on texts of two characters or fewer are ignored, and cast errors on
            ' texts of one character or fewer likewise, so nothing is shown for them.
            If sender.text.Length > 2 Then
                MostraErrore(ex, "Inserimento Dati")
            End If
        Catch ex As Data.ConstraintException
            MostraErrore(ex, "Calcola Valori Punto")
        Catch ex As System.InvalidCastException
            If sender.text.Length > 1 Then
                ShowError()
            End If
        Catch ex As Exception
            MostraErrore(ex, "Calcola Valori Punto")
        End Try


    End Sub

    ''' <summary>
    ''' Overload with the label first: calling it with only a label uses Valore = -1000, which
    ''' blanks the label.
    ''' </summary>
    Friend Function AggiornaEtichetta(ByRef Nome As System.Windows.Forms.Label, Optional ByVal Valore As Single = -1000, Optional ByVal DataValore As Date = DataErrataP, Optional ByVal NumeroDecimali As Integer = -1000) As Boolean
        Try
            If Valore <= -200 Then
                Nome.Text = ""
            ElseIf NumeroDecimali >= 0 And NumeroDecimali < 10 Then
                Dim Formato As String
                Formato = "N" & NumeroDecimali.ToString.Trim
                Nome.Text = Valore.ToString(Formato)
            Else
                Dim ValoreAbs As Single
                ValoreAbs = Math.Abs(Valore)
                If ValoreAbs = 0 Then
                    Nome.Text = Valore.ToString("N0")
                ElseIf ValoreAbs >= 0 AndAlso ValoreAbs <= 0.0001 Then
                    Nome.Text = Valore.ToString("N5")
                ElseIf ValoreAbs >= 0.0001 AndAlso ValoreAbs <= 0.001 Then
                    Nome.Text = Valore.ToString("N4")
                ElseIf ValoreAbs >= 0.001 AndAlso ValoreAbs <= 1 Then
                    Nome.Text = Valore.ToString("N3")
                ElseIf ValoreAbs >= 1 AndAlso ValoreAbs <= 100 Then
                    Nome.Text = Valore.ToString("N2")
                ElseIf ValoreAbs >= 100 AndAlso ValoreAbs <= 999 Then
                    Nome.Text = Valore.ToString("N1")
                ElseIf ValoreAbs >= 999 AndAlso ValoreAbs <= 100000 Then
                    Nome.Text = Valore.ToString("N0")
                ElseIf Valore.ToString.Length > 5 Then
                    Nome.Text = "INF"
                End If
            End If

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta", "")
            Return (False)
        End Try
        Return (True)
    End Function

    ''' <summary>
    ''' Returns True when DataCorrente converts to a Date and the third "/"-separated part is a year
    ''' of at least 1000.
    ''' </summary>
    Friend Function EldazaControllaData(ByRef DataCorrente As String, Optional ByVal DataPrecedente As Date = DataErrataP, Optional ByVal DataSuccessiva As Date = DataErrataP) As Boolean
        Dim GiorCor, MeseCor, AnnoCor As Integer

        GiorCor = 0
        MeseCor = 0
        AnnoCor = 0
        Try
            Dim dataCorr As Date
            ' A string that cannot convert to Date throws and returns False through the Catch.
            dataCorr = DataCorrente
            Dim Myanno As String
            ' Fewer than three parts makes arrStr(2) throw, which also returns False.
            Dim arrStr() As String = Split(DataCorrente, "/", , Microsoft.VisualBasic.CompareMethod.Binary)
            Myanno = arrStr(2).ToString
            AnnoCor = Myanno

            ' Example: "5/3/24" converts to a date, but its year part is 24, so the status shows
            ' "Anno Mancante" and the result is False.
            If AnnoCor < 1000 Then
                MsgBar("Anno Mancante", 0)
                Return (False)
            End If
            Return (True)
        Catch ex As Exception
            Return (False)
        End Try

    End Function

End Module
