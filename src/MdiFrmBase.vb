' Designer-side partial of a Windows Forms form: it declares the form's menu items, separators,
' status bar panels, buttons, combo boxes, a label and a table layout panel as WithEvents fields,
' and overrides Dispose to release the designer's component container before the base form cleans
' up.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form
#Region " Codice generato da Progettazione Windows Form "

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Owned components are released only on an explicit Dispose call (disposing True), not
            ' when called from finalization.
            If disposing Then
                ' The container stays Nothing when no designer component needed one, so it is
                ' checked first.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, any handler using a Handles clause on these fields is rewired automatically
    ''' whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents MnuPercentualiRiscattoLaurea As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents MnuDatePensioneVecchiaia As ToolStripMenuItem
    Friend WithEvents BpDataPensioneAnticipata As StatusBarPanel
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents CmdTabelle As Button
    Friend WithEvents BpDataPensioneQuota100 As StatusBarPanel
    Friend WithEvents MnuCodiciMotivazioni As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents MnuCmbSettore As ToolStripComboBox
    Friend WithEvents ImportiMassimiPensionabiliToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MnuImportoRiscattoContributivo As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents CmbDatoErrore As ComboBox
    Friend WithEvents EtiMessaggio As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents CmdSettoreScuola As Button
    Friend WithEvents CmdAltroSettore As Button
    Friend WithEvents MnuDGSATemporizzazione As ToolStripMenuItem
    Friend WithEvents MnuDGSARicostruzioneCarriera As ToolStripMenuItem
    Friend WithEvents MnuCancellaDatiNessuno As ToolStripMenuItem
    Friend WithEvents MnuTipoBuonuscita As ToolStripMenuItem
    Friend WithEvents MnuAutomaticoTFS_TFR As ToolStripMenuItem
    Friend WithEvents MnuTuttoTFS As ToolStripMenuItem
    Friend WithEvents MnuDataTFS_TFR As ToolStripMenuItem
#End Region

End Class
