' Reconstructs a career from a fixed reference date of 1 September 2000 and shows the result in a
' grid bound to DsCarriera.CarrieraRuolo. On load the form clears the text boxes and the table and
' hands that table to DatiAnagrafe.C_Carriera. The initial-data button fills the text boxes from
' the shared DatiInserimento after a modal input dialog. Calculate converts those years and months
' into days for CalcolaCarrieraDSGA_2000. Print captures the form as a bitmap and prints it
' centred on one landscape page.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data

Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Public Class FrmDGSARicostruzioneCarriera
    Dim DataSett2000 As Date = DateSerial(2000, 9, 1).ToShortDateString 'Modifica 11/10/2019 a seguito verifica 

    Public Sub New()
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        Try
            ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
            InizializzaBinding()
            ' The label shows the same fixed reference date that the initial-data button writes
            ' into DatiInserimento.
            EtiDataCalcolo.Text = DateSerial(2000, 9, 1).ToShortDateString
            '*****************************************************************

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "General Error")
        End Try
    End Sub

#Region "Dataset e Binding"

    Public Sub InizializzaBinding()

        MsgBar("Binding Immissioni in ruolo", 0)

        '1) assegno il dataset al controllo dataGrid

        GrdDipende.AutoGenerateColumns = False
        ' With AutoGenerateColumns off, only the columns defined on the grid at design time are
        ' shown.
        GrdDipende.DataSource = DsCarriera.CarrieraRuolo


        MsgBar("", 0)

    End Sub

#End Region

    Private Sub CmdDatiInizialiCarriera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiInizialiCarriera.Click
        ' Sets the dialog's caller label before it opens, so the dialog can tell which form opened
        ' it.
        FrmDatiInizialiInput.EtiChiamante.Text = "2"

        'Modifica 11/10/2019 a seguito verifica
        DatiInserimento.DataRiferimento = DateSerial(2000, 9, 1)
        '*******************************************

        DatiInserimento.MesiTot = 0
        ' Clears the earlier totals so that old values are not copied back into the text boxes
        ' after the dialog closes.
        DatiInserimento.AnniTot = 0
        DatiInserimento.AnniGiur = 0
        DatiInserimento.MesiEcon = 0
        DatiInserimento.AnniEcon = 0

        ' The dialog is modal, so the lines below read DatiInserimento only after the user closes
        ' it.
        FrmDatiInizialiInput.ShowDialog()

        TxtAnniEconomici.Text = DatiInserimento.AnniEcon.ToString
        TxtAnniGiuridici.Text = DatiInserimento.AnniGiur.ToString

        TxtMesiEconomici.Text = DatiInserimento.MesiEcon.ToString
        TxtMesiGiuridici.Text = DatiInserimento.MesiGiur.ToString


    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmDGSARicostruzioneCarriera_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MsgBar("Carico Dati", 0)
        '1 verifica mansione tra anagrafe e Carriera 
        Try
            ' Compares the selected job role on the registry form with the first value of
            ' DatiAnagrafe. Any exception here is swallowed, so the warning is simply skipped.
            If Not FrmAnagrafe.CmbMansione.SelectedValue = DatiAnagrafe(0).ToString Then
                MsgBox("Attenzione la mansione della carriera è diversa da quella del quadro anagrafe", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Attenzione")
            End If
        Catch ex As Exception

        End Try
        'riempio la data grid
        DatiAnagrafe.C_Carriera.TabellaCarriera = DsCarriera.CarrieraRuolo
        ' The table was just handed to the career object, so clearing it below empties the grid
        ' before any new calculation.
        MsgBarra("Aggiorna Controlli Testo", 0, Me)
        TxtAnniEconomici.Text = ""
        TxtAnniGiuridici.Text = ""
        TxtGiorniGiuridici.Text = ""
        TxtMesiEconomici.Text = ""
        TxtMesiGiuridici.Text = ""
        TxtGiorniEconomici.Text = ""
        TxtGiorniGiuridici.Text = ""
        DsCarriera.CarrieraRuolo.Clear()


    End Sub
    '************* Calcolo de Inquadramento ***********************************
    Private Sub Ricalcola()
        Dim MesIniziale As Integer = Val(TxtMesiEconomici.Text) + Val(TxtMesiGiuridici.Text)
        Dim AnniIniziale As Integer = Val(TxtAnniEconomici.Text) + Val(TxtAnniGiuridici.Text)
        Dim GiorniInizialeRagg As Integer
        Dim GiorniInizialeEc As Integer
        Dim GiorniInizialeFun As Integer


        ' Despite its name, this value counts months. For example, 3 years 2 months economic plus
        ' 1 year 5 months legal gives 4*12+7 = 55.
        GiorniInizialeRagg = AnniIniziale * 12 + MesIniziale
        GiorniInizialeEc = Val(TxtAnniEconomici.Text) * 12 + Val(TxtMesiEconomici.Text)
        GiorniInizialeFun = Val(TxtAnniFunzione.Text) * 12 + Val(TxtMesiFunzione.Text)
        ' If no function years or months are entered, the function period falls back to the
        ' combined period.
        If GiorniInizialeFun <= 0 Then
            GiorniInizialeFun = GiorniInizialeRagg
        End If
        ' A combined total under one year stops the calculation before anything is computed.
        If GiorniInizialeRagg < 12 Then
            MsgBox("Dati inseriti troppo bassi", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Errore")
            Exit Sub
        End If
        Try
            MsgBarra("Calcola Inquadramento iniziale", 0, Me)

            ' Months become days on a 30-day month, so 55 months are passed as 1650 days.
            DatiAnagrafe.C_Carriera.CalcolaCarrieraDSGA_2000(GiorniInizialeRagg * 30, GiorniInizialeEc * 30)

            MsgBarra("Pronto", 0, Me)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Aggiorna Etchette")
        End Try

    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Ricalcola()
    End Sub

    Dim WithEvents mPrintDocument As New PrintDocument
    Dim mPrintBitMap As Bitmap

    Private Sub CmdStampaQuadro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaQuadro.Click
        ' Frees the previous capture before making a new bitmap the size of the form.
        If mPrintBitMap IsNot Nothing Then mPrintBitMap.Dispose()
        mPrintBitMap = New Bitmap(Me.Width, Me.Height)
        Dim vv1 As Rectangle
        vv1.Width = Me.Width
        vv1.Height = Me.Height
        Me.DrawToBitmap(mPrintBitMap, vv1)
        mPrintDocument = New PrintDocument
        mPrintDocument.DefaultPageSettings.Landscape = True
        ' Print raises PrintPage, which draws the bitmap captured above.
        mPrintDocument.Print()

    End Sub

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles mPrintDocument.PrintPage
        Dim x, y As Integer
        ' Centres the image inside the margins. For example, a margin width of 1000 and a bitmap
        ' width of 800 put x 100 past the left margin. A bitmap wider than the margins gives a
        ' negative offset.
        x = e.MarginBounds.X + (e.MarginBounds.Width - mPrintBitMap.Width) \ 2
        y = e.MarginBounds.Y + (e.MarginBounds.Height - mPrintBitMap.Height) \ 2

        e.Graphics.DrawImage(mPrintBitMap, x, y)
        ' The whole capture fits on one page, so printing stops after it.
        e.HasMorePages = False
    End Sub
End Class
