' Manages the main window's archive menus and option controls. It can wipe the employee archives
' from both the in-memory DataSet DsArcPensDip and the OleDb database behind CnPensDip, export
' backups and calculated data, and load a spreadsheet's sheets into a DataSet that FrmArchiviSalva
' restores from. Restored rows reach DsArcPensDip through RipristinaTabella, which passes each row
' to RipristinaRigaTabella, where columns are matched by name. Check boxes and buttons write
' option flags into the shared VbAvvioPensione.DatiAnagrafe and describe the choice in
' EtiSpiega96. The two validation functions check that same shared record, report the first bad
' field and return False.
Imports System.Data.OleDb
Imports System.IO
Imports System.Xml
Partial Public Class MdiFrmBase
	Inherits System.Windows.Forms.Form

	Private Sub MnuAzzeraArchivi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAzzeraArchivi.Click
		Dim Risp As String
		Dim ss As String
		' Wiping is refused outright unless the program is registered.
		If Not VbAvvioPensione.ProPro.Registrazione = True Then
			MsgBox("Funzione non attivata, necessario registrarsi", MsgBoxStyle.Critical, "Attenzione")
			Exit Sub
		End If
		' Only "S" or "s" goes on; the default "N", any other text, or Cancel (which returns an
		' empty string) leaves everything untouched. A second OK/Cancel confirmation follows.
		Risp = InputBox("Azzero gli archivi?", "Attenzione", "N")
		If Risp.ToUpper <> "S" Then
			Exit Sub
		End If
		If Risp.ToUpper = "S" Then
			ss = "Azzero gli archivi dipendente" & vbCr
			ss = ss & "Si azzerano anche gli archivi connessi" & vbCr
			ss = ss & "Impossibile annullare" & vbCr
			ss = ss & "Procedo?"
			If MsgBox(ss, MsgBoxStyle.OkCancel, "Attenzione") <> MsgBoxResult.Ok Then
				Exit Sub
			End If
		End If
		Try
			' Anagrafe is cleared last, after the other tables, so if relations from it are
			' enforced no child rows are left behind. A failure here is only reported, and the
			' database deletes below still run.
			VbAvvioPensione.DsArcPensDip.CompensiAggiuntivi.Clear()
			VbAvvioPensione.DsArcPensDip.CompensiMensiliTotali.Clear()
			VbAvvioPensione.DsArcPensDip.ServiziPreruolo.Clear()
			VbAvvioPensione.DsArcPensDip.DatiPeriodiPensione.Clear()
			VbAvvioPensione.DsArcPensDip.ServiziRuolo.Clear()
			VbAvvioPensione.DsArcPensDip.Anagrafe.Clear()
		Catch ex As Exception
			VBGenerali.MostraErrore(ex, "Cancello Dataset", "")
		End Try
		Try

			' The connection is closed before each command and reopened for it, so every DELETE
			' starts with the connection in a known state.
			If VbAvvioPensione.CnPensDip.State = ConnectionState.Open Then
				VbAvvioPensione.CnPensDip.Close()
			End If
			Dim strSql As String
			Dim SDecAgg As OleDbCommand
			Dim SRiscTFR As OleDbCommand
			Dim SDecAnag As OleDbCommand
			Dim SDecIII As OleDbCommand
			' Access-style DELETE syntax. The four deletes run one by one with no transaction, so
			' an error stops the rest while earlier deletes stay done.
			strSql = "DELETE * From Anagrafe"
			SDecIII = New OleDbCommand(strSql, VbAvvioPensione.CnPensDip)
			SDecIII.CommandType = CommandType.Text
			VbAvvioPensione.CnPensDip.Open()
			SDecIII.ExecuteNonQuery()

			If VbAvvioPensione.CnPensDip.State = ConnectionState.Open Then
				VbAvvioPensione.CnPensDip.Close()
			End If
			strSql = "DELETE * From ServiziPreruolo"
			SRiscTFR = New OleDbCommand(strSql, VbAvvioPensione.CnPensDip)
			SRiscTFR.CommandType = CommandType.Text
			VbAvvioPensione.CnPensDip.Open()
			SRiscTFR.ExecuteNonQuery()
			If VbAvvioPensione.CnPensDip.State = ConnectionState.Open Then
				VbAvvioPensione.CnPensDip.Close()
			End If
			strSql = "DELETE * From ServiziRuolo"
			SDecAnag = New OleDbCommand(strSql, VbAvvioPensione.CnPensDip)
			SDecAnag.CommandType = CommandType.Text
			VbAvvioPensione.CnPensDip.Open()
			SDecAnag.ExecuteNonQuery()
			If VbAvvioPensione.CnPensDip.State = ConnectionState.Open Then
				VbAvvioPensione.CnPensDip.Close()
			End If
			strSql = "DELETE * From DatiPeriodiPensione"
			SDecAgg = New OleDbCommand(strSql, VbAvvioPensione.CnPensDip)
			SDecAgg.CommandType = CommandType.Text
			VbAvvioPensione.CnPensDip.Open()
			SDecAgg.ExecuteNonQuery()

			If VbAvvioPensione.CnPensDip.State = ConnectionState.Open Then
				VbAvvioPensione.CnPensDip.Close()
			End If
			' Exit Sub inside the Try still runs the Finally block, so the connection is closed on
			' every path.
			Exit Sub
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
		Finally
			VbAvvioPensione.CnPensDip.Close()
		End Try
		Exit Sub
	End Sub

	Private Sub MnuSalvaCopia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuEsporta_In_XLS.Click, MnuEsporta_In_XML.Click
		' The sender is read late-bound by name. Any item other than the XML one, here the XLS
		' one, asks for an XLS backup.
		If sender.name = "MnuEsporta_In_XML" Then
			VBLeggeArchivi.BackupArchivi("", "XML")
		Else
			VBLeggeArchivi.BackupArchivi("", "XLS")
		End If


	End Sub

	Private Sub MnuRipristinaArchivi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRipristinaArchivi.Click
		Dim DirOrigine, ss As String
		Dim NumTab As Integer
		Dim NomeTabella As String
		Dim ArrTab As Integer
		Dim Estens As String = "*.xls"
		Dim appo, DirSup As String
		Dim MaskFile As String = ""
		Dim MaskStr As String = "(*.xls)|*.xls;*.XLS"
		Dim NomeArchivio As String
		Dim NoStringa As String
		Dim percorso As String

		DirSup = Windows.Forms.Application.StartupPath
		Dim FileApertura As New OpenFileDialog
		Try
			With FileApertura
				.Title = "Fornire la posizione del file " & Estens
				.Filter = MaskStr
				.InitialDirectory = DirSup
				.FileName = Estens
				.Multiselect = False
				.ShowReadOnly = True
				.DefaultExt = MaskStr
				' Cancelling or returning an empty name ends the restore before any connection is
				' made.
				If .ShowDialog() <> Windows.Forms.DialogResult.OK OrElse .FileName = "" Then
					Exit Sub
				End If
			End With

		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Critical, "Ricerca Archivi")
			Exit Sub
		End Try
		percorso = FileApertura.FileName

		' Dir returns only the file name, and its last three characters pick the connection type;
		' for example "Archivio.xls" gives "xls".
		NomeArchivio = Dir(FileApertura.FileName)
		NoStringa = Microsoft.VisualBasic.Strings.Right(NomeArchivio, 3)
		appo = ""
		Dim MyConXls As New OleDb.OleDbConnection()
		Dim dtb As DataTable
		Dim dv As DataView
		Dim indic As Integer
		Dim dva As DataViewRowState
		dv = New DataView()
		Try
			VbSceltaArchivi.ImpostaStringaPerConnessione(NoStringa, percorso, appo, "")
			' The connection string is read from appo after ImpostaStringaPerConnessione has run.
			MyConXls.ConnectionString = appo
			MyConXls.Open()
			dtb = MyConXls.GetSchema("Tables")
			dv.Table = dtb
			' Only real tables and links are kept. The comparison is case-insensitive by default,
			' so TABLE rows from the schema match too.
			dv.RowFilter = "Table_Type = 'Table' or Table_Type = 'LINK' "
			MyConXls.Close()
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
			MyConXls.Close()
			Exit Sub
		End Try
		' Sorting by Table_Name is what makes Find work; Find returns -1 when the key is missing,
		' so a file without an Anagrafe sheet is rejected.
		dv.Sort = "Table_Name"
		indic = dv.Find("Anagrafe$")
		If indic < 0 Then
			MsgBox("Errore, manca la tabella anagrafe", MsgBoxStyle.Critical, "Attenzione")
			Exit Sub
		End If

		Dim DsRipristina As New DataSet

		Try
			MyConXls.Open()
			For Each dr As DataRowView In dv
				NomeTabella = dr("Table_Name")
				' Worksheet names end in "$", so named ranges are skipped. Each sheet fills a
				' DataTable named without the "$", so "Anagrafe$" becomes "Anagrafe", which
				' matches the archive table names.
				If NomeTabella.EndsWith("$") Then
					Dim CmdConXls As New OleDb.OleDbDataAdapter("Select * From [" & NomeTabella & "]", MyConXls)
					NomeTabella = NomeTabella.TrimEnd("$"c)
					CmdConXls.Fill(DsRipristina, NomeTabella)
				End If
			Next
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
			Exit Sub
		Finally
			MyConXls.Close()
		End Try
		' The loaded DataSet is handed to FrmArchiviSalva, which is shown modally to carry out the
		' restore.
		FrmArchiviSalva.DsRipristina = DsRipristina
		FrmArchiviSalva.ShowDialog()

	End Sub
	''' <summary>
	''' Copies every row of DataTab into the DsArcPensDip table named NomeTabella. The first row
	''' that RipristinaRigaTabella rejects stops the copy and returns False, with earlier rows
	''' already added. An exception from a single row is shown and the loop goes on.
	''' </summary>
	Private Function RipristinaTabella(ByVal DataTab As DataTable, ByVal NomeTabella As String) As Boolean
		Dim DataRow As DataRow
		Dim i, NumCol As Integer
		Dim NomeCol, Valore, strSql As String
		Dim cmdInserisci As OleDbCommand
		Try
			For Each DataRow In DataTab.Rows
				Try
					If RipristinaRigaTabella(DataRow, NomeTabella) = False Then
						Return False
					End If
				Catch ex As Exception
					Console.Write(ex)
					VBGenerali.MostraErrore(ex, "Attenzione", "")
				End Try
			Next
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
			Return False
		End Try
		Return True
	End Function
	''' <summary>
	''' Builds a new row for the target table and copies each source value into the column of the
	''' same name. A column that is missing or cannot take the value is written to the console and
	''' skipped. An unknown table name or a failed Rows.Add, for example a duplicate key, returns
	''' False.
	''' </summary>
	Private Function RipristinaRigaTabella(ByVal RigaTab As DataRow, ByVal NomeTabella As String) As Boolean
		Dim DataRow, RigApp As DataRow
		Dim i, NumCol, j As Integer
		Dim NomeCol, Valore, strSql As String
		Try
			NumCol = RigaTab.Table.Columns.Count - 1
			Try
				RigApp = VbAvvioPensione.DsArcPensDip.Tables(NomeTabella).NewRow
				For j = 0 To NumCol
					NomeCol = RigaTab.Table.Columns(j).ColumnName.ToString
					Try
						RigApp.Item(NomeCol) = RigaTab.Item(j)
					Catch ex As Exception
						Console.Write(ex)


					End Try
				Next
				VbAvvioPensione.DsArcPensDip.Tables(NomeTabella).Rows.Add(RigApp)
			Catch ex As Exception
				Console.Write(ex)
				Return False
			End Try
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
			Return False
		End Try
		Return True
	End Function

	''' <summary>
	''' The checks run in a fixed order, and only the first failure is shown. True is returned only
	''' when every check passes.
	''' </summary>
	Public Function ControllaSePossibileMemorizza(Optional ByRef FlagControlli As Integer = 0) As Boolean


		' Birth date must be a valid date after 1 Jan 1900 (DataErrata, the unset value). The later dates are rejected
		' only when they are valid dates on or before 1 Jan 1950.
		If (Not (IsDate(VbAvvioPensione.DatiAnagrafe.DataNascita)) Or VbAvvioPensione.DatiAnagrafe.DataNascita <= DateSerial(1900, 1, 1)) Then
			MsgBox("Dati incompleti: data di nascita necessaria, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
			Return False
		ElseIf VbAvvioPensione.DatiAnagrafe.Sesso = "" Then
			MsgBox("Dati incompleti: manca il sesso, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
			Return False
		ElseIf IsDate(VbAvvioPensione.DatiAnagrafe.DataPensione) And VbAvvioPensione.DatiAnagrafe.DataPensione <= DateSerial(1950, 1, 1) Then
			MsgBox("Dati incompleti: la data di pensionamento sembra errata, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
			Return False

		ElseIf IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) And VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica <= DateSerial(1950, 1, 1) Then
			MsgBox("Dati incompleti: la data immissione giuridica sembra errata, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
			Return False

		ElseIf IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) And VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica <= DateSerial(1950, 1, 1) Then
			MsgBox("Dati incompleti: la data immissione ecnonomica sembra errata, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
			Return False

		ElseIf VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = "" Then
			MsgBox("Dati incompleti: definire il tipo di pensione, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
			Return False

		End If

		Return True


	End Function
	Private Sub CKTuttoContributivo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKTuttoContributivo.CheckedChanged
		' Acts only while the box has focus, so a change made by code rather than by the user
		' leaves the flags and labels alone.
		If Not sender.focused = False Then
			If sender.Checked = False Then
				EtiSpiega96.Text = ""

				CKTuttoContributivo.Text = "Tutto Contrib. N"
				VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = False
				' Unticking puts back the stored start date of the contributory period and clears
				' the "C" marker that ticking writes into FrmTabellaSup.
				FrmTabellaSup.EtiDataContributivo.Text = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
				FrmTabellaSup.EtiEtaMesiPensione.Text = ""

				CKTuttoContributivo.BackColor = CmdRicostruzioneCarriera.BackColor
			ElseIf sender.Checked = True Then
				EtiSpiega96.Text = "Il tipo calcolo della pensione è tutto contributivo, necessari gli stipendi prima del 1995: dal 1992 al 1995"
				CKTuttoContributivo.Text = "Tutto Contrib. S"
				VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True
				FrmTabellaSup.EtiEtaMesiPensione.Text = "C"
				FrmTabellaSup.EtiDataContributivo.Text = ""

				CKTuttoContributivo.BackColor = Color.LightGreen
			End If
		End If
	End Sub
	Private Sub CKQuota96_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKQuota96.CheckedChanged
		' There is no focus guard here, so changes made by code also update the flag and rebuild
		' the career through AggiornaCarriera.
		If CKQuota96.Checked = True Then


			VbAvvioPensione.FlagQuota96 = True
			EtiSpiega96.Text = "Nei calcoli si tiene conto di quota 96 A FINE AGOSTO 2012"

		Else
			VbAvvioPensione.FlagQuota96 = False
			EtiSpiega96.Text = "Nei calcoli NON si tiene conto di quota 96"
		End If
		VbCarriera.AggiornaCarriera()
		VBGenerali.MsgBar("", 1)

	End Sub

	Private Sub MnuStampante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuStampante.Click
		StampaDialogoBase.ShowDialog()
	End Sub
	Private Sub CkEmolumenti_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkEmolumenti.CheckedChanged
		' While the box is ticked, the two commands that work from salaries and pension data are
		' disabled.
		If CkEmolumenti.Checked Then
			VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True
			EtiSpiega96.Text = "Nei calcoli si utilizzano gli emolumenti presenti"
			CmdUtiliPensione.Enabled = False
			CmdUtiliStipendi.Enabled = False
		Else
			VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = False
			EtiSpiega96.Text = ""
			CmdUtiliPensione.Enabled = True
			CmdUtiliStipendi.Enabled = True
		End If
	End Sub
	Private Sub Ck18_100_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ck18_100.CheckedChanged
		' Same focus guard as the all-contributory box: only user changes set Flag18_Contributivo.
		If sender.focused = False Then
			Exit Sub
		End If
		If sender.Checked = False Then

			EtiSpiega96.Text = "Non Considera il 18% nel contributivo "

			VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo = False
		ElseIf sender.Checked = True Then
			EtiSpiega96.Text = "Considera il 18% nel contributivo "

			VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo = True
		End If
	End Sub

	Private Sub CmdAPE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAPE.Click
		' A birth date is accepted only if it lies strictly between 1 Jan 1930 and today; a valid
		' date jumps past the error message.
		If VbAvvioPensione.DatiAnagrafe.DataNascita > DateSerial(1930, 1, 1) And VbAvvioPensione.DatiAnagrafe.DataNascita < Date.Today Then
			GoTo OkEtaPensionabile
		End If
		MsgBox("La Data di Nascita  sembra errata", MsgBoxStyle.Critical, "Attenzione")
		Exit Sub
OkEtaPensionabile:

	End Sub
	Private Sub MnuEsportaDatiCalcolati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuEsportaDatiCalcolati.Click, MnuEsportaCalcoli.Click
		Dim nomefile As String
		Dim adesso As Date
		Dim Cartella As String
		' The date goes through its short string form and back to a Date, which keeps only the
		' day. ToOADate of a midnight value is a whole day count, so the file name has no
		' extension, and a second export on the same day overwrites the first.
		adesso = Date.Today.ToShortDateString
		nomefile = "DatiCalcolati_" & adesso.ToOADate.ToString
		Cartella = VbAvvioPensione.CartellaArchivi
		If VBGenerali.TrovaCartellaPerArchivi(Cartella, "") = False Then
			MsgBox("Salvataggio NON effettuato")
			Exit Sub
		End If

		Try
			Dim NomeOpzAnag As String
			Dim NomeOpzDec As String
			Dim nome As String


			' The menu item's name decides what is written: DatiCalcolati writes only that table,
			' and Calcoli writes the whole DsCalcoli DataSet.
			If sender.name = "MnuEsportaDatiCalcolati" Then

				NomeOpzDec = Cartella & "\DatiCalcolati_" & adesso.ToOADate.ToString
				VbAvvioPensione.DsCalcoli.DatiCalcolati.WriteXml(NomeOpzDec)
			ElseIf sender.name = "MnuEsportaCalcoli" Then

				nome = Cartella & "\Calcoli_" & adesso.ToOADate.ToString
				VbAvvioPensione.DsCalcoli.WriteXml(nome)

			End If
		Catch ex As Exception
			VBGenerali.MostraErrore(ex, "Salva in XML", "")
		End Try
	End Sub
	Private Sub MnuEsportaTabellePensione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuEsportaTabellePensione.Click
		Dim nomefile As String
		Dim adesso As Date
		Dim Cartella As String
		adesso = Date.Today.ToShortDateString
		nomefile = "TabellePensione_" & adesso.ToOADate.ToString
		Cartella = VbAvvioPensione.CartellaArchivi
		' If no archive folder can be found, nothing is written.
		If VBGenerali.TrovaCartellaPerArchivi(Cartella, "") = False Then
			MsgBox("Salvataggio NON effettuato")
			Exit Sub
		End If

		Try
			Dim NomeExp As String

			NomeExp = Cartella & "\TabellePensione_" & adesso.ToOADate.ToString
			VbAvvioPensione.DsPensione.WriteXml(NomeExp)

		Catch ex As Exception
			VBGenerali.MostraErrore(ex, "Salva in XML", "")
		End Try
	End Sub
	Private Sub CmdEmolStipendi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEmolStipendi.Click


		' The tag cycles "1" to "2" to "3" and back to "1"; any other tag, such as an empty one,
		' goes to "1". For example, "2" becomes "3", showing "Solo Emolumenti" and greying out the
		' salaries command.
		If sender.tag = "1" Then
			sender.tag = "2"
			sender.text = "Emolumenti e Stipendi"
			CmdUtiliStipendi.Enabled = True
			CmdUtiliStipendi.BackColor = CmdUtiliPensione.BackColor
			CmdEmolumenti.Enabled = True
			CmdEmolumenti.BackColor = CmdUtiliPensione.BackColor
		ElseIf sender.tag = "2" Then
			sender.tag = "3"
			sender.text = "Solo Emolumenti"
			CmdUtiliStipendi.Enabled = False
			CmdUtiliStipendi.BackColor = Color.LightGray
			CmdEmolumenti.Enabled = True
			CmdEmolumenti.BackColor = CmdUtiliPensione.BackColor
		Else
			sender.tag = "1"
			sender.text = "Solo Stipendi"
			CmdEmolumenti.Enabled = False
			CmdEmolumenti.BackColor = Color.LightGray
			CmdUtiliStipendi.Enabled = True
			CmdUtiliStipendi.BackColor = CmdUtiliPensione.BackColor
		End If

	End Sub
	Private Sub CmdAltrePensioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' The sender's name picks which panel is shown; any sender other than CmdAltrePensioni
		' shows the school panel.
		If sender.name = "CmdAltrePensioni" Then
			TlpAltraAmministrazione.Visible = True
			TlpScuola.Visible = False
		Else
			TlpAltraAmministrazione.Visible = False
			TlpScuola.Visible = True
		End If
	End Sub
	Private Function ControllaValiditaValori() As Boolean
		If VbAvvioPensione.DatiAnagrafe.Cognome = "" Then
			MsgBox("Necessario Fornire il Cognome", MsgBoxStyle.Critical, "Attenzione")
			Return False
		ElseIf VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica <= DateSerial(1950, 1, 1) Then
			MsgBox("La data di Immissione Giuridica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
			Return False
		ElseIf VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica <= DateSerial(1950, 1, 1) Then
			MsgBox("La data di Immissione economica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
			Return False
		End If
		' An empty employee code is filled with "NESSUNO", so a True result also changes the
		' shared record.
		If VbAvvioPensione.DatiAnagrafe.CodiceDipende = "" Then VbAvvioPensione.DatiAnagrafe.CodiceDipende = "NESSUNO"
		Return True
	End Function


End Class
