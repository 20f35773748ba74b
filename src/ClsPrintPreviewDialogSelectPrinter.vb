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

    Private Sub CmdStampante_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdStampante.Click
        Dim DialogoStampante As New PrintDialog
        DialogoStampante.Document = Me.Document
        If DialogoStampante.ShowDialog() = DialogResult.OK Then
            ' The preview leaves its own controller on the Document; printing needs the standard one.
            Me.Document.PrintController = New System.Drawing.Printing.StandardPrintController
            Me.Document.Print()
        End If
    End Sub
End Class
