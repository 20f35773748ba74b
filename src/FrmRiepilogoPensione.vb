' Defines the designer half of a Windows Forms window built around one tab control. Each page
' pairs a DataGridView, whose columns are declared as named fields, with labels for summary
' values, and most pages have print buttons that share a single PrintDocument. The constructor
' must run InitializeComponent before any of these control fields hold objects. Three integer
' fields, each starting at zero, keep per-instance state for the other parts of this partial
' class. Dispose releases the components container first and then always hands off to the base
' form.
Imports System.Data.DataSet
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataGridView

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRiepilogoPensione
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so a method in any part of this partial class can
    ''' attach to its events with a Handles clause. If one of these fields is assigned a new
    ''' control, those handlers move to the new control.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    ''' <summary>
    ''' The tab control hosts the pages declared below. Each page is a separate container, so a grid
    ''' or label belongs to one page and is hidden whenever another page is selected.
    ''' </summary>
    Friend WithEvents TabPensione As System.Windows.Forms.TabControl
    Friend WithEvents TbStipendioMedio As System.Windows.Forms.TabPage
    Friend WithEvents TbMontanteContributivo As System.Windows.Forms.TabPage
    Friend WithEvents TbMontanteContriButivoFigurativo95 As System.Windows.Forms.TabPage
    Friend WithEvents TbMedioFigurativoInabilita As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grids are plain DataGridView controls. Their contents and the values shown in the
    ''' neighbouring labels come from code outside the designer declarations.
    ''' </summary>
    Friend WithEvents GrdStipendioMedio As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GrdMontanteContriButivoFigurativo95 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The Eti-prefixed labels are distinct fields from the numbered Label fields, so code can
    ''' write to them by name without looking up controls on a page.
    ''' </summary>
    Friend WithEvents EtiMesiTotali As System.Windows.Forms.Label
    Friend WithEvents EtiStipendioMedio As System.Windows.Forms.Label
    Friend WithEvents EtiMedioMensile As System.Windows.Forms.Label
    Friend WithEvents EtiComplessivoTecnico As System.Windows.Forms.Label
    Friend WithEvents GrdMedioFigurativoInabilita As System.Windows.Forms.DataGridView
    Friend WithEvents EtiMOntanteContributivoFigurativo As System.Windows.Forms.Label
    Friend WithEvents EtiAliquotaMedia As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniServizio92 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorni9395 As System.Windows.Forms.Label
    Friend WithEvents EtiContribuzioneFigurativamedia As System.Windows.Forms.Label
    ''' <summary>
    ''' Columns are kept as fields so code can address a column object directly, for example through
    ''' its Index or Name when reading a row's Cells, instead of relying on a hard-coded position.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MontanteContrRivalutato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AliquotaContribuzione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MontanteContrAnnoCorrente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MontanteCompRivalutato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtiMontanteContributiviFigurativo95 As System.Windows.Forms.Label
    Friend WithEvents GrdMontanteContributivo As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' One PrintDocument serves every print button. Calling Print raises PrintPage once per page,
    ''' and pages keep coming while the handler sets HasMorePages to True, so any state that spans
    ''' pages has to live outside the handler.
    ''' </summary>
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The print buttons come in pairs for some pages, with a second variant carrying the _tabella
    ''' suffix. They all rely on the same StampaTabella document declared above.
    ''' </summary>
    Friend WithEvents CmdStampaMedia As System.Windows.Forms.Button
    Friend WithEvents CmdStampaFigurativo As System.Windows.Forms.Button
    Friend WithEvents CmdStampaMontanteContributivo As System.Windows.Forms.Button
    Friend WithEvents TxtEtaRiferimento As System.Windows.Forms.Label
    Friend WithEvents TxtMontanteContributivoInabilita As System.Windows.Forms.Label
    Friend WithEvents TxtImpMedInabContributivo As System.Windows.Forms.Label
    Friend WithEvents TxtEtaPensione As System.Windows.Forms.Label
    Friend WithEvents TxtMesifigurativi As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Imp18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpRetrAnnoCorrenteCon18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' CmdCalcola is a separate button from the print and close buttons, so whatever it triggers
    ''' runs only when the user clicks it.
    ''' </summary>
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    ''' <summary>
    ''' This page groups its controls inside GroupBox1, unlike the grid pages, which place a
    ''' DataGridView and labels directly on the page.
    ''' </summary>
    Friend WithEvents TbPensione As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpMed18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleCon18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contingenza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PuntoPerAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoefRivalutazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioRivalutato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUmeroMesi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioTecnico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Totale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndiceIstatAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' This page has its own grid plus three Eti labels, laid out the same way as the earlier grid
    ''' pages.
    ''' </summary>
    Friend WithEvents TbContributivoFigurativoInabilita As System.Windows.Forms.TabPage
    Friend WithEvents GrdMontanteContributivoFigurativoInabilita As System.Windows.Forms.DataGridView
    Friend WithEvents EtiGiorniRiferimentoTotali As System.Windows.Forms.Label
    Friend WithEvents EtiContribuzioneTeoricaTotale As System.Windows.Forms.Label
    Friend WithEvents EtiContribuzioneTeoricaFigurativaMedia As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdStampaMedia_tabella As System.Windows.Forms.Button
    Friend WithEvents CmdStampaMontanteContributivo_tabella As System.Windows.Forms.Button
    ''' <summary>
    ''' This page carries only a grid and a print button, with no summary labels among its declared
    ''' controls.
    ''' </summary>
    Friend WithEvents TbMontanteContributivoPreruolo As System.Windows.Forms.TabPage
    Friend WithEvents CmdStampaMontanteContributivoPreruolo_tabella As System.Windows.Forms.Button
    Friend WithEvents GrdMontanteContributivoPreruolo As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The IndiciIstat page holds a single grid and its column fields. No labels or buttons are
    ''' declared for it.
    ''' </summary>
    Friend WithEvents IndiciIstat As System.Windows.Forms.TabPage
    Friend WithEvents GrdIndiciIstat As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' This is form-level state that starts at 0 for each new instance. A value set here persists
    ''' across events until code in this class changes it.
    ''' </summary>
    Private FlagStampaTabella As Integer = 0
    ''' <summary>
    ''' Being a field rather than a local, this counter keeps its value between separate event calls
    ''' on the same form instance.
    ''' </summary>
    Private NumeroPagina As Integer = 0
    ''' <summary>
    ''' Like the two fields above, this starts at 0 and lives as long as the form instance.
    ''' </summary>
    Private IndiceTabella As Integer = 0

    ''' <summary>
    ''' InitializeComponent must be the first step, because every control field above stays Nothing
    ''' until it runs. Any code placed before it that touches a control would throw a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees that the base form is disposed even if releasing the
        ' components container throws.
        Try
            ' components can be Nothing when the designer created no container-owned components.
            ' AndAlso short-circuits, so the null check happens only during an explicit dispose
            ' and never in finalizer-driven cleanup.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose releases the window handle and the child controls, so it must
            ' run after this form's own components have been handled.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
