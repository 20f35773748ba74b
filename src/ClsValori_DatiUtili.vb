''' <summary>
''' Holds one set of computed results as plain fields: year, month and percentage figures for a
''' series of reference points, age and total figures, and several dates that start at DataErrata.
''' AzzeraValoriCalcolati marks most figures as not computed before a new calculation.
''' </summary>
Public Class ClsValori_DatiUtili
   Friend TabellaDatiUtili As DataTable = New DataTable
   Private RigaDatiUtiliPensione As DataRow
   Friend PercentualeContributivo As Single = 0
   Friend MesiConvenzionaliBuon As Integer = 0
   Friend Spiega As String = ""
   ''' <summary>
   ''' Declared before the date fields below because their initializers read it; it marks a date as
   ''' not set.
   ''' </summary>
   Friend DataErrata As Date = DateSerial(1900, 1, 1)
   ''' <summary>
   ''' Sentinel -1000 for a figure not yet calculated.
   ''' </summary>
   Friend ValoreErrato As Integer = -1000
    Friend DataPensioneAnticipata_Fornero As Date = DataErrata
    Friend DataPensioneQuota100 As Date = DataErrata
    Friend DataPensioneAnticipata As Date = DataErrata
    Friend DataPensioneAnticipata_Q100 As Date = DataErrata
    Friend DataCompimento65Anni As Date = DataErrata

   Friend EtaAnniFineAnno As Integer
   Friend EtaMesiFineAnno As Integer

   Friend EtaAnniPensionamento As Integer
   Friend EtaMesiPensionamento As Integer

   Friend TotaleUtileAnni As Integer
   Friend TotaleUtileMesi As Integer

   Friend PartTimeAnni As Integer
   Friend PartTimeMesi As Integer

   Friend FinaleAnni As Integer
   Friend FinaleMesi As Integer

   Friend InizioRuoloAnni As Integer
   Friend InizioRuoloMesi As Integer
   Friend InizioRuoloPerc As Single

   Friend Fine92Anni As Integer
   Friend Fine92Mesi As Integer
   Friend Fine92Perc As Single

   Friend Fine94Anni As Integer
   Friend Fine94Mesi As Integer
   Friend Fine94Perc As Single

   Friend Fine95Anni As Integer
   Friend Fine95Mesi As Integer
   Friend Fine95Perc As Single

   Friend Fine97Anni As Integer
   Friend Fine97Mesi As Integer
   Friend Fine97Perc As Single

   Friend Fine2011Anni As Integer
   Friend Fine2011Mesi As Integer
   Friend Fine2011Perc As Single

   Friend DataCessazioneAnni As Integer
   Friend DataCessazioneMesi As Integer
   Friend DataCessazionePerc As Single

   Friend DataPensioneAnni As Integer
   Friend DataPensioneMesi As Integer
   Friend DataPensionePerc As Single

   Sub New()
   End Sub


   ''' <summary>
   ''' Sets figures to ValoreErrato, so each Perc field reads -1000 as well; the date fields,
   ''' TabellaDatiUtili and the DataCessazione and DataPensione figures keep their values.
   ''' </summary>
   Friend Sub AzzeraValoriCalcolati()
      PercentualeContributivo = 0
      MesiConvenzionaliBuon = 0
      Spiega = ""

      EtaAnniFineAnno = ValoreErrato
      EtaMesiFineAnno = ValoreErrato

      EtaAnniPensionamento = ValoreErrato
      EtaMesiPensionamento = ValoreErrato

      TotaleUtileAnni = ValoreErrato
      TotaleUtileMesi = ValoreErrato

      PartTimeAnni = ValoreErrato
      PartTimeMesi = ValoreErrato

      FinaleAnni = ValoreErrato
      FinaleMesi = ValoreErrato

      InizioRuoloAnni = ValoreErrato
      InizioRuoloMesi = ValoreErrato
      InizioRuoloPerc = ValoreErrato

      Fine92Anni = ValoreErrato
      Fine92Mesi = ValoreErrato
      Fine92Perc = ValoreErrato

      Fine94Anni = ValoreErrato
      Fine94Mesi = ValoreErrato
      Fine94Perc = ValoreErrato

      Fine95Anni = ValoreErrato
      Fine95Mesi = ValoreErrato
      Fine95Perc = ValoreErrato

      Fine97Anni = ValoreErrato
      Fine97Mesi = ValoreErrato
      Fine97Perc = ValoreErrato

      Fine2011Anni = ValoreErrato
      Fine2011Mesi = ValoreErrato
      Fine2011Perc = ValoreErrato

   End Sub


End Class
