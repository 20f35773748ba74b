' Designer-side partial of a Windows Forms form: Dispose releases the designer component container
' before the base form, and the class declares a label, a checkbox and private fields for names, a
' column and row index, and a bitmap.
Imports Pensioni_2021.ClsPrintPageSetup

Imports System.Data.OleDb
Imports System.Drawing.Printing.PrintDocument

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose call, not from the finalizer,
            ' and only if the designer created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form is disposed even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CkOrfanoDiGuerra As System.Windows.Forms.CheckBox

    Private NomeControllo As String
    Private NomeCorrente As String

    Private ColonnaCorrente As Integer
    Private RigaCorrente As Integer

    Private mPrintBitMap As Bitmap

End Class
