''' <summary>
''' Print preview with one more button: it opens the printer choice on the Document's
''' PrinterSettings and, on OK, prints the Document there.
''' </summary>
Public Class ClsPrintPreviewDialogSelectPrinter
    Inherits PrintPreviewDialog

    Private BarraStampante As New ToolStrip
    Private WithEvents CmdStampante As New ToolStripButton("Scegli Stampante e Stampa")

    Public Sub New()
        BarraStampante.Items.Add(CmdStampante)
        Me.Controls.Add(BarraStampante)
        ' The preview fills what the two bars leave free.
        Me.PrintPreviewControl.Dock = DockStyle.Fill
        Me.PrintPreviewControl.BringToFront()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Mono lays a landscape page out on a page image of the upright paper: each landscape page
        ' is given the paper turned, so it is laid out, previewed and printed landscape.
        RemoveHandler Me.Document.QueryPageSettings, AddressOf PaginaOrizzontale
        AddHandler Me.Document.QueryPageSettings, AddressOf PaginaOrizzontale
        ' Mono's preview sends the pages to its own controller only when the Document's controller
        ' is not the one an earlier preview left on it: each preview starts from a plain one.
        Me.Document.PrintController = New System.Drawing.Printing.StandardPrintController
        MyBase.OnLoad(e)
    End Sub

    Private Shared Sub PaginaOrizzontale(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs)
        If e.PageSettings.Landscape Then
            e.PageSettings.PaperSize = New System.Drawing.Printing.PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
            e.PageSettings.Landscape = False
        End If
    End Sub

    Private Sub CmdStampante_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdStampante.Click
        Dim DialogoStampante As New PrintDialog
        DialogoStampante.Document = Me.Document
        If DialogoStampante.ShowDialog() = DialogResult.OK Then
            ' Mono's printer output drops text drawn inside a clipping box, as every report draws
            ' it: the pages are drawn as for the preview and printed as pictures.
            Dim Anteprima As New System.Drawing.Printing.PreviewPrintController
            Me.Document.PrintController = Anteprima
            Me.Document.Print()
            Pagine = Anteprima.GetPreviewPageInfo()
            NumeroPagina = 0
            Dim Stampa As New System.Drawing.Printing.PrintDocument
            Stampa.PrinterSettings = Me.Document.PrinterSettings
            Stampa.DefaultPageSettings = Me.Document.DefaultPageSettings.Clone()
            PaginaOrizzontale(Stampa, New System.Drawing.Printing.QueryPageSettingsEventArgs(Stampa.DefaultPageSettings))
            Stampa.PrintController = New System.Drawing.Printing.StandardPrintController
            AddHandler Stampa.PrintPage, AddressOf StampaPagina
            Stampa.Print()
        End If
    End Sub

    Private Pagine() As System.Drawing.Printing.PreviewPageInfo
    Private NumeroPagina As Integer

    Private Sub StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.DrawImage(Pagine(NumeroPagina).Image, e.PageBounds)
        NumeroPagina += 1
        e.HasMorePages = NumeroPagina < Pagine.Length
    End Sub
End Class
