''' <summary>
''' Form where the user picks how the pension is calculated (chosen from the data, or contributory
''' only), whether severance is computed automatically or split between TFS and TFR from a given
''' month, and the survivor pension share. Load fills the year and month combos and reads the
''' beneficiary table. Activate copies the current DatiAnagrafe values into the controls. The click
''' handlers then write the user's choices back to DatiAnagrafe and to labels on FrmTabellaSup. Most
''' handlers return at once unless their control has focus, so selections made from code during Load
''' or Activate do not overwrite the stored data.
''' </summary>
Public Class FrmTipoPensione

    ''' <summary>
    ''' Captured once when the form is created; Load uses it to select the current year in the year
    ''' combo.
    ''' </summary>
    Private AnnoOggi As Integer = Now.Year
    ''' <summary>
    ''' Both views wrap the same DatiMesi table but keep their own filter and current position, so
    ''' the month combo bound to one does not move with the other.
    ''' </summary>
    Private DvMesiTFSTFR As New DataView
    Private DvMesiPensione As New DataView

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Form_Load() Handles Me.Load
        CreaDataSet()

        Try
            Dim I As Integer = 0
            ' Steps the index until the text equals the current year. Years start at 2008, so 2025
            ' is reached at index 17. If the year is not in the list, the index runs past the
            ' items, and the exception is caught below.
            Do While CmbAnnoTFR.Text <> AnnoOggi.ToString
                CmbAnnoTFR.SelectedIndex = I
                I = I + 1
            Loop
            CmbMeseTFR.SelectedIndex = 0

        Catch VbErr As Exception
            Call MostraErrore(VbErr, "Tipo Pensione", "")
        End Try


    End Sub

    Private Sub CreaDataSet()
        DvMesiTFSTFR.Table = DsArcPensDip.Tables("DatiMesi")
        DvMesiPensione.Table = DsArcPensDip.Tables("DatiMesi")

        ' LIKE without wildcards matches only rows whose TipoCalcolo is exactly 'M'.
        DvMesiPensione.RowFilter = "TipoCalcolo like 'M'"
        DvMesiTFSTFR.RowFilter = "TipoCalcolo like 'M'"

        Dim I As Integer

        I = 2008
        ' A zero AltriAnni becomes 25, so in 2025 the list runs from 2008 to 2050 (43 entries).
        ' The Do...Loop While adds 2008 even if that is beyond the limit.
        If AltriAnni = 0 Then AltriAnni = 25
        Dim AnnoCorrente As Short = CShort(Today.Year)
        Do
            CmbAnnoTFR.Items.Add(I.ToString.Trim)
            I = I + 1
        Loop While I <= AnnoCorrente + AltriAnni

        ' Display and value members are set before DataSource, so the binding uses them as soon as
        ' it is made.
        CmbMeseTFR.DisplayMember = "NomeMese"
        CmbMeseTFR.ValueMember = "NumeroMese"
        CmbMeseTFR.DataSource = DvMesiTFSTFR

        Dim CmMisuraReversibilita As OleDb.OleDbCommand
        Dim DaMisuraReversibilita As OleDb.OleDbDataAdapter
        Dim dsMisuraReversibilita As New DataSet

        Dim VbSql As String = "SELECT * FROM MisuraPensioneSuperstiti"

        CmMisuraReversibilita = New OleDb.OleDbCommand(VbSql, CnIrpef)
        DaMisuraReversibilita = New OleDb.OleDbDataAdapter(CmMisuraReversibilita)
        ' If the query fails, the error is reported and the beneficiaries combo has no rows to
        ' show.
        Try
            ' The Finally block closes the connection whether or not Fill succeeds.
            CnIrpef.Open()
            DaMisuraReversibilita.Fill(dsMisuraReversibilita, "MisuraPensioneSuperstiti")
        Catch ex As Exception
            Call MostraErrore(ex, "Tipo Pensione", "")
        Finally
            CnIrpef.Close()
        End Try

        ' If Fill failed, the named table does not exist and the combo is bound to nothing.
        CmbMisuraReversibilita.DisplayMember = "Beneficiari"
        CmbMisuraReversibilita.ValueMember = "Percentuale"
        CmbMisuraReversibilita.DataSource = dsMisuraReversibilita.Tables("MisuraPensioneSuperstiti")

    End Sub

    Private Sub Form_Unload(ByVal Cancel As Integer)
        Call AggiornaCarriera()
        Call MsgBar("", 1)
    End Sub

    Private Sub Form_Activate() Handles Me.Activated

        ' Starts as a placeholder date and is replaced only by a stored TFR start date.
        Dim VlDataErrata As Date = DateSerial(1900, 1, 1)
        Dim IpTipoTFS As Integer
        If DatiAnagrafe.OpzioneTuttoContributivo = True Then
            OpzTipoCalcolo_01.Checked = True
        Else
            OpzTipoCalcolo_00.Checked = True
        End If

        CKReversibilita.Checked = DatiAnagrafe.FlagPensioneReversibilita

        IpTipoTFS = DatiAnagrafe.TipoCalcoloTFS_TFR
        ' The stored TFR date is shown only in split mode and only when it parses as a date.
        If IpTipoTFS = 1 And IsDate(DatiAnagrafe.DataInizioTFR) Then
            OpzTFRTFS_01.Checked = True
            VlDataErrata = DatiAnagrafe.DataInizioTFR
            ' Dates on or before 1 January 1990 leave the combos at their Load defaults. Otherwise
            ' March 2012 selects index 2 and year text "2012".
            If VlDataErrata > DateSerial(1990, 1, 1) Then
                CmbMeseTFR.SelectedIndex = VlDataErrata.Month - 1
                CmbAnnoTFR.Text = VlDataErrata.Year.ToString
            End If
        Else
            OpzTFRTFS_00.Checked = True
            CmbMeseTFR.Enabled = False
            CmbAnnoTFR.Enabled = False
        End If
    End Sub

    Private Sub CmbPensione_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbAnnoPensione.SelectedIndexChanged, CmbMesePensione.SelectedIndexChanged
        ' Late-bound property access. Selection changes made from code leave the control
        ' unfocused, so they are ignored here.
        If sender.focused = False Then Exit Sub
        Dim VlData As Date
        ' Year text "2015" with month index 5 gives 1 June 2015.
        VlData = DateSerial(Val(Trim(CmbAnnoPensione.Text)), CmbMesePensione.SelectedIndex + 1, 1)
        DatiAnagrafe.DataInizioContributivo = VlData

    End Sub

    Private Sub CmbTFR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbAnnoTFR.SelectedIndexChanged, CmbMeseTFR.SelectedIndexChanged
        If sender.focused = False Then Exit Sub
        Dim VlData As Date
        ' The same date goes to three places: the stored TFR start, the supplied TFR date and the
        ' label on FrmTabellaSup.
        VlData = DateSerial(Val(Trim(CmbAnnoTFR.Text)), CmbMeseTFR.SelectedIndex + 1, 1)
        DatiAnagrafe.DataInizioTFR = VlData
        DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita = VlData
        FrmTabellaSup.EtiDataCessazioneAttività.Text = VlData.ToShortDateString

    End Sub

    Private Sub OpzTFRTFS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpzTFRTFS_00.Click, OpzTFRTFS_01.Click
        If sender.focused = False Then Exit Sub
        If OpzTFRTFS_00.Checked Then
            CmbMeseTFR.Enabled = False
            CmbAnnoTFR.Enabled = False
            Me.Text = "Il calcolo è automatico"
            ' Automatic mode is stored as 0 / "A" and split mode as 1 / "DataTFR". These pairs
            ' must stay consistent.
            DatiAnagrafe.TipoCalcoloTFS_TFR = 0
            DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR = "A"
            DatiAnagrafe.DataInizioTFR = DataErrata
            FlagTipoCalcoloTFR = 0
            FrmTabellaSup.EtiDataCessazioneAttività.Text = ""
        ElseIf OpzTFRTFS_01.Checked Then
            CmbMeseTFR.Enabled = True
            CmbAnnoTFR.Enabled = True
            Me.Text = "Il calcolo è parte TFS e parte TFR"
            FlagTipoCalcoloTFR = 1
            Dim VlData As Date
            ' Uses whatever the combos show now, so switching to split mode stores a date
            ' immediately, even before the user changes the combos.
            VlData = DateSerial(Val(Trim(CmbAnnoTFR.Text)), CmbMeseTFR.SelectedIndex + 1, 1)
            DatiAnagrafe.TipoCalcoloTFS_TFR = 1
            DatiAnagrafe.DataInizioTFR = VlData
            DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita = VlData
            DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR = "DataTFR"
            FrmTabellaSup.EtiDataCessazioneAttività.Text = VlData.ToShortDateString
        End If

    End Sub

    Private Sub OpzTipoCalcolo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpzTipoCalcolo_00.Click, OpzTipoCalcolo_01.Click
        If sender.focused = False Then Exit Sub
        If OpzTipoCalcolo_00.Checked Then
            Me.Text = "Il tipo calcolo della pensione è ricavato dai dati "
            DatiAnagrafe.OpzioneTuttoContributivo = False
            ' The stored date is converted implicitly to label text.
            FrmTabellaSup.EtiDataContributivo.Text = DatiAnagrafe.DataInizioContributivo
            FrmTabellaSup.EtiEtaMesiPensione.Text = ""
        ElseIf OpzTipoCalcolo_01.Checked Then
            Me.Text = "Il tipo calcolo della pensione è tutto contributivo"
            DatiAnagrafe.OpzioneTuttoContributivo = True
            FrmTabellaSup.EtiEtaMesiPensione.Text = "T"
        End If
    End Sub

    Private Sub OpzTipoCalcolo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpzTipoCalcolo_00.GotFocus, OpzTipoCalcolo_01.GotFocus
        Dim VbOpzione As String
        Dim VbVoci() As String
        Dim VbVoce As Integer
        VbOpzione = sender.name.ToString
        VbVoci = VbOpzione.Split("_")
        ' The option index comes from the name suffix after "_": "OpzTipoCalcolo_01" gives 1.
        VbVoce = Val(VbVoci(1))
        If VbVoce = 0 Then
            Me.Text = "Il programma sceglie il tipo di calcolo delle pensione se contributivo o retributivo"
        ElseIf VbVoce = 1 Then
            Me.Text = "Il calcolo della pensione è solo contributivo"
        End If
    End Sub

    Private Sub CKReversibilita_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKReversibilita.CheckedChanged
        ' There is no focus guard here, so setting Checked in Activate also runs this and copies
        ' the combo's current values. Unchecking only clears the flag and leaves the stored
        ' beneficiaries and percentage as they were.
        If sender.Checked = True Then
            CmbMisuraReversibilita.Enabled = True
            MtxtImportoRedditoBeneficiariReversibilita.Enabled = True
            DatiAnagrafe.BeneficiariReversibilita = CmbMisuraReversibilita.Text
            DatiAnagrafe.PercentualeReversibilita = CmbMisuraReversibilita.SelectedValue

        Else
            CmbMisuraReversibilita.Enabled = False
            MtxtImportoRedditoBeneficiariReversibilita.Enabled = False
        End If
        DatiAnagrafe.FlagPensioneReversibilita = CKReversibilita.Checked

    End Sub

    Private Sub CmbMisuraReversibilita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMisuraReversibilita.SelectedIndexChanged
        ' Also runs when the data source is bound or changed from code, whether or not the
        ' checkbox is ticked. SelectedValue comes from the Percentuale column.
        DatiAnagrafe.BeneficiariReversibilita = CmbMisuraReversibilita.Text
        DatiAnagrafe.PercentualeReversibilita = CmbMisuraReversibilita.SelectedValue

    End Sub

End Class
