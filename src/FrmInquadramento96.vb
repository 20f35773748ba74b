Imports System.Drawing.Printing

Partial Public Class FrmInquadramento96
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each form instance creates its own PrintDocument, so print settings are not shared between
    ''' open copies of this form.
    ''' </summary>
    Private StampaInquadramento96 As New PrintDocument

    ''' <summary>
    ''' The constructor's binding setup must stay after InitializeComponent, which creates the
    ''' controls.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
        Try

            InizializzaBinding()

        Catch ex As Exception

            ' Any exception from InizializzaBinding is shown here and swallowed, so the form still
            ' opens even if the binding setup failed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        End Try

    End Sub

    ''' <summary>
    ''' Load runs once per form instance, before it is first shown. It starts each instance with
    ''' empty service-period inputs and an empty grading table, so figures from an earlier
    ''' classification are not shown.
    ''' </summary>
    Private Sub FrmInquadramento96_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The years and months fields start as empty strings, not "0".
        TxtAnniEconomici.Text = ""
        TxtAnniGiuridici.Text = ""
        TxtMesiEconomici.Text = ""
        TxtMesiGiuridici.Text = ""
        ' The dataset must already contain a table named Inquadro96. The by-name lookup returns
        ' Nothing when there is none, and Load has no Try block, so the error would not be caught
        ' here.
        VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Clear()

    End Sub

End Class
