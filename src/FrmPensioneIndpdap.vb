''' <summary>
''' Shows a read-only summary of a pension calculation and can print an image of itself. On load it
''' reads the first row of the Pensione table and the first row of the Daticalcolati table, then
''' copies their fields, formatted, into labels. Printing copies the form's screen area into a
''' bitmap, and the PrintPage handler draws that bitmap centred on a single landscape page. Setting
''' the date label during load also fires the handler that shows or hides Eti12_13.
''' </summary>
Public Class FrmPensioneIndpdap
  ''' <summary>
  ''' Closes the form, then releases its resources.
  ''' </summary>
  Private Sub CmdChiudi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdChiudi.Click
    Me.Close()
    Me.Dispose()
  End Sub

  Private Sub FrmPensioneIndpdap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' If either table name is absent, Tables returns Nothing and the check below raises error 91,
    ' which goes to L0.
    On Error GoTo L0
    '
    If DsPensione.Tables("Pensione").Rows.Count = 0 Or DsCalcoli.Tables("Daticalcolati").Rows.Count = 0 Then
      ' Only row 0 of each table is read below, so both tables need at least one row.
      MsgBox("Mancano i dati di calcolo della pensione", MsgBoxStyle.Critical, "Attenzione")
      Exit Sub
    End If
    AggiornaFormatoStampa(DatiAnagrafe.DataPensione)
    Dim rowA As DataRow
    Dim rowC As DataRow
    Dim RetribMesCess As Decimal
    '
    rowC = DsPensione.Tables("Pensione").Rows(0)
    rowA = DsCalcoli.Tables("Daticalcolati").Rows(0) 'non è un errore
    '
    ' pensione
    EtiTipoCalcoloPensione.Text = rowC("TipoCalcolo")
    EtiTipoPensione.Text = rowC("TipoPensione")
    EtiPensioneFinaleAnno.Text = Format(rowC("ImpPensioneNetta"), "N2")
    ' Setting this text raises EtiDataPensione_TextChanged, so Eti12_13 follows the flag's value
    ' at this moment.
    EtiDataPensione.Text = Format(rowC("DataPensione"), "dd/MM/yyyy")
    EtiDataInizioContributivo.Text = Format(rowC("DataInizioContributivo"), "dd/MM/yyyy")
    EtiDataCessazione.Text = Format(rowC("DataCessazione"), "dd/MM/yyyy")
    'Calcoli
    'Trattamento Provvisorio
    EtiAnniPensioneCessazione.Text = rowA("AnniPensioneCessazione").ToString
    EtiMesiPensioneCessazione.Text = rowA("MesiPensioneCessazione").ToString
    ' N3 gives three decimals, so 0.4567 shows as 0.457.
    EtiPercentualeCesazione.Text = Format(rowA("PercPensTotRetFin"), "N3")
    EtiAnniPensione92.Text = rowA("AnniPensione92").ToString
    EtiMesiPensione92.Text = rowA("MesiPensione92").ToString
    EtiPercentuale92.Text = Format(rowA("PercPensRet92"), "N3")
    EtiAnniPensioneFineRet.Text = rowA("AnniPensioneFineRetributivo").ToString
    EtiMesiPensioneFineRet.Text = rowA("MesiPensioneFineRetributivo").ToString
    EtiDataFineRetributivo.Text = Format(rowA("DataFineRetributivo"), "dd/MM/yyyy")
    EtiPercentualeFineRetributivo.Text = Format(rowA("PercPensFineRetributivo"), "N3")
    EtiAnniEtaDataPensione.Text = rowA("EtaAnniPensione").ToString
    EtiMesiEtaDataPensione.Text = rowA("EtaMesiPensione").ToString
    EtiPercentualeContributivo.Text = Format(rowA("PercContrib"), "N3")
    EtiDiffPercPensRet2011_92.Text = Format(rowA("DiffPercPensFinRet_92"), "N3")
    EtiDiffPercPensTotRetFin_2011.Text = Format(rowA("DiffPercPensTotRetFin_2011"), "N3")
    '
    EtiMontanteContributivoFigurativoInabilita.Text = Format(rowC("ImpMOntanteContributivoInabilita"), DatoFormat)
    ' Decimal keeps all significant digits before formatting.
    RetribMesCess = rowC("StipendioFinaleQuotaA")
    EtiRetribuzionePensionabileCessazione.Text = Format(RetribMesCess, DatoFormat)
    EtiRetribuzioneMedia.Text = Format(rowC("StipendioMedioQuotaB"), DatoFormat)
    EtiMontanteContributivo.Text = Format(rowC("ImpMontantecontributivo"), DatoFormat)
    EtiPensioneQuotaA.Text = Format(rowC("ImpPensQuotaA"), DatoFormat)
    EtiPensioneQuotaB.Text = Format(rowC("ImpPensQuotaB"), DatoFormat)
    EtiPensioneQuotaB1.Text = Format(rowC("ImpPensQuotaB1"), DatoFormat)
    EtiPensioneQuotaC.Text = Format(rowC("ImpPensContributivo"), DatoFormat)

    ' Shows quota A plus quota B; for example 800 and 200 give 1000, formatted with DatoFormat.
    EtiImportoPrimaSomma.Text = Format(rowC("ImpPensQuotaA") + rowC("ImpPensQuotaB"), DatoFormat)
    ' Shows twelve times the stored gross total, so 1500 gives 18000.
    EtiImportoFinale.Text = Format(rowC("ImpPensioneTotaleLorda") * 12, DatoFormat)
'
If rowC("ImpPensQuotaB1") < rowC("ImpPensContributivo") Then
   
End If
'
    EtiPensioneFinaleAnno.DataBindings.Add("Text", DsPensione.Tables("Pensione"), "ImpPensioneNetta", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
    '
    Exit Sub
L0:
    ' Error 91 is the null object reference error: ShowError is called and no more labels are
    ' filled. Any other error resumes at the next statement, so the failing label keeps its old
    ' text and loading goes on.
    Select Case Err.Number
        Case 91
            ShowError()
            Exit Sub
        Case Else
            Resume Next
    End Select
  End Sub

'##################  stampa 2
  '
#Region " Printing Code (non modificare) "
  Private WithEvents mPrintDocument As New System.Drawing.Printing.PrintDocument
  Private mPrintBitMap As Bitmap
  Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
    ' Frees the bitmap from the previous print before a new one is created.
    If mPrintBitMap IsNot Nothing Then mPrintBitMap.Dispose()
    mPrintBitMap = New Bitmap(Me.Width, Me.Width)

    'Get The Picture of The Form
    ' New BitMap The Screen
    Using Grafica As Graphics = Graphics.FromImage(mPrintBitMap)
      ' Copies the pixels on screen at the form's location and size, so the form must be visible
      ' and uncovered for the image to match it.
      Grafica.CopyFromScreen(Location, Point.Empty, Size)
    End Using

    ' Assigning a new document to the WithEvents field hooks the PrintPage handler to it.
    mPrintDocument = New System.Drawing.Printing.PrintDocument()
    'passare in landscape
    mPrintDocument.DefaultPageSettings.Landscape = True
    ' Print raises PrintPage, which draws mPrintBitMap, so the bitmap must exist before this call.
    mPrintDocument.Print()
  End Sub

  Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mPrintDocument.PrintPage
    ' Centres the bitmap within the margins: with margin X 100, width 900 and a bitmap 700 wide,
    ' left is 100 + 200 \ 2 = 200. A bitmap wider than the margins gives a smaller value, and the
    ' image starts left of the margin.
    Dim mLeftPosition As Integer = e.MarginBounds.X + (e.MarginBounds.Width - mPrintBitMap.Width) \ 2
    Dim mTopPosition As Integer = e.MarginBounds.Y + (e.MarginBounds.Height - mPrintBitMap.Height) \ 2
    e.Graphics.DrawImage(mPrintBitMap, mLeftPosition, mTopPosition)
    ' The capture always prints on one page.
    e.HasMorePages = False
  End Sub

#End Region
  '-----------------------

  Private Sub EtiDataPensione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtiDataPensione.TextChanged
    ' The flag is read only when the date text changes, so a later change to the flag alone does
    ' not update the label.
    If FlagContributivo12_13 = True Then
      Eti12_13.Visible = True
    Else
      Eti12_13.Visible = False
    End If
  End Sub
End Class
