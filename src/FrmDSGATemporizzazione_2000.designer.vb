<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDSGATemporizzazione_2000
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdDatiInizialiCarriera As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniFunzione As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniEconomici As System.Windows.Forms.TextBox
    Friend WithEvents TxtGiorniGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EtiDataCalcolo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtMesiFunzione As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniFunzione As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiEconomici As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniEconomici As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtMesiGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents EtiStipGodRespAmm2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents EtiDifStipRes As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EtiMesiClasse As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents EtiRateoMatStipRes As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiMaturati As System.Windows.Forms.Label
    Friend WithEvents EtiDiffStipIn7001 As System.Windows.Forms.Label
    Friend WithEvents EtiStipInquadroIniziale As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents EtiStipClasseSuccRes2 As System.Windows.Forms.Label
    Friend WithEvents EtiStipInRespAmm01 As System.Windows.Forms.Label
    Friend WithEvents EtiStipGodRespAmm1 As System.Windows.Forms.Label
    Friend WithEvents EtiStipMatRes01 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents EtiMatStipRes01 As System.Windows.Forms.Label
    Friend WithEvents EtiStipTotAssegn As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents EtiStipInRespAmm1 As System.Windows.Forms.Label
    Friend WithEvents EtiStipMatRes As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents EtiStipInquadroIniziale01 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents EtiGiorniTot As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiTot As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniTot As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniTemp1 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniTemp1 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiTemp1 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents EtiClasseDirInf1 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents EtiDataCambioClasse As System.Windows.Forms.Label
    Friend WithEvents EtiClasseAssegnata As System.Windows.Forms.Label
    Friend WithEvents EtiAdPesona As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniDellaClasse1i As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniMaturati As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents EtiDiffStipTemporizza As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents EtiDifStipDir As System.Windows.Forms.Label
    Friend WithEvents EtiClasseDirInf As System.Windows.Forms.Label
    Friend WithEvents EtiStipInfDir As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniDellaClasse As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents EtiStipSupDir As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniDellaClasse1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents EtiDiffStipIn70 As System.Windows.Forms.Label
    Friend WithEvents EtiStipInRespAmm As System.Windows.Forms.Label
    Friend WithEvents EtiStipClasseSuccRes As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents EtiDiffStipIn As System.Windows.Forms.Label
    Friend WithEvents EtiStipInDirettAmm As System.Windows.Forms.Label
    Friend WithEvents EtiStipGodRespAmm As System.Windows.Forms.Label
    Friend WithEvents EtiMesiTemp As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniTemp As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EtiClasseDirSup As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EtiDiffStipTemporizza1 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniTemp As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents EtiDifStipDir1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
