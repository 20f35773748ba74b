' Declares a Windows Forms form whose fields hold labels, two radio buttons and a text box, plus a
' ClsCalcoloRiscatto instance created with each form. Construction runs InitializeComponent, and
' Dispose releases the components container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCalcoloRiscatto8297
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EtiStipTotaleLordoDataDomanda As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents EtiQuotaPensioneCorrispondente As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents EtiSesso As System.Windows.Forms.Label
    Friend WithEvents CkEuro As System.Windows.Forms.RadioButton
    Friend WithEvents CkLire As System.Windows.Forms.RadioButton
    Friend WithEvents EtiImportoRata As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtNumeroRate As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label

    ''' <summary>
    ''' This field initializer runs once per form instance, after the base Form constructor and
    ''' before the constructor body, so the object already exists when InitializeComponent is
    ''' called.
    ''' </summary>
    Dim C_RiscattoUniversita As New ClsCalcoloRiscatto

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on an explicit Dispose call and only if it
            ' was created; when disposing is False, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this is in Finally, the base form is always disposed, even if disposing the
            ' components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
