<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInquadramento96
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdDatiInizialiCarriera As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtMesiFunzione As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniFunzione As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiEconomici As System.Windows.Forms.TextBox
    Friend WithEvents EtiCodiceMotivazione As System.Windows.Forms.Label
    Friend WithEvents TxtAnniEconomici As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtMesiGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CmbTipoMansione As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniGiuridEcon As System.Windows.Forms.Label
    Friend WithEvents EtiAnniComplessivi As System.Windows.Forms.Label
    Friend WithEvents EtiAnniSoloEcon As System.Windows.Forms.Label
    Friend WithEvents EtiMesiGiuridEcon As System.Windows.Forms.Label
    Friend WithEvents EtiMesiComplessivi As System.Windows.Forms.Label
    Friend WithEvents EtiMesiSoloEcon As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiComplessivi97 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiComplessivi96 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiMaturati97 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiMaturati96 As System.Windows.Forms.Label
    Friend WithEvents EtiAdpersonaMensile As System.Windows.Forms.Label
    Friend WithEvents EtiRateo96Mensile As System.Windows.Forms.Label
    Friend WithEvents EtiRateo96 As System.Windows.Forms.Label
    Friend WithEvents EtiRateo97 As System.Windows.Forms.Label
    Friend WithEvents EtiAdpersona As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents EtiRateo97Mensile As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents EtistipTot95 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents EtiAumeni95 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents EtistipTot96 As System.Windows.Forms.Label
    Friend WithEvents EtiFunz95 As System.Windows.Forms.Label
    Friend WithEvents EtiIncremento96 As System.Windows.Forms.Label
    Friend WithEvents EtiIncremento97 As System.Windows.Forms.Label
    Friend WithEvents EtiStip96 As System.Windows.Forms.Label
    Friend WithEvents EtiStip95 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Etioreaggiornamento As System.Windows.Forms.Label
    Friend WithEvents Etiprossimocambio As System.Windows.Forms.Label
    Friend WithEvents EtiClasseSuccessiva As System.Windows.Forms.Label
    Friend WithEvents Etiannimancanti As System.Windows.Forms.Label
    Friend WithEvents Etianninellaclasse As System.Windows.Forms.Label
    Friend WithEvents Eticlasse96 As System.Windows.Forms.Label
    Friend WithEvents EtiPosiz95 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Etianni95 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button

End Class
