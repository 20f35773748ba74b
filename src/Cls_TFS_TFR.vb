''' <summary>
''' Computes an employee's severance in two parts and stores the results in shared DataSets. The
''' first part is the TFS (buonuscita), taken from one month's pay at a reference date. The second
''' is the TFR, built from monthly quotas summed per calendar year, with interest charged on the
''' amount carried from year to year. CalcolaTFS fills the private result fields and sets
''' FlagCalcolaBuonuscita to 2, and AggiornaTabellaTFS and AggiornaTabellaTFS_TFR copy those fields
''' into rows, so CalcolaTFS must run first or the rows get zeros. CalcolaIlTFR appends rows to
''' StipendiMensiliTFR and CalcoloTFR and leaves totals that AggiornaTabellaTFR reads.
''' CalcoloIrpefTFRBuonuscita then reads the first DsResoconti.TFS row and writes the tax and net
''' amounts back into it.
''' </summary>
Public Class Cls_TFS_TFR
  '***** classe che effettua il calcolo del TFS e del TFR
  '    - inoltre copia i record relativi ai dati trovati
  '      nella Data Tabel Calcolo(buonuscita)
  '
  '--------------------------------------------------------------------------
  Friend C_DateTFS_TFR As New ClsDateTFS_TFR
  Friend TabellaStipendi As New DataTable

  Const _DatoErrore As String = "TFS_TFR"
  ''' <summary>
  ''' Only the error handler of CalcolaTFS assigns this. Nothing here resets it, so the text from an
  ''' earlier failure stays until a later failure overwrites it.
  ''' </summary>
  Friend Messaggio As String = ""
  ''' <summary>
  ''' Serves as the "no date" sentinel. Fields initialise in declaration order, so the private date
  ''' fields declared below already receive this value rather than an empty date.
  ''' </summary>
  Friend DataErrata As Date = DataErrataP
  Friend CodiceDipende As String = "Nessuno"


  Friend TipoRuolo As String = "Docente a tempo indeterminato"   ' default
  Friend CalcoloTFS_TFREffettuato As Boolean = False
  Friend FlagUsaEmolumenti As Boolean = False
  Private FlagInquadramenti As Integer = 0

  Private Anni As Integer
  Private Mesi As Integer
  Private Giorni As Integer

  Private _CKRuolo As Boolean = False
  Private _DataCessazioneLavoro As Date = DataErrata
  Private _DataImmissioneInruoloGiuridica As Date = DataErrata
  Private _DataInizioTFR_Fornita As Date = DataErrata
  Private _DataInizioTFR_Calcolata As Date = DataErrata
  Private _DataCalcoloTFR_TFR As Date = DataErrata
  Private _TipoCalcoloTFS_TFR As String = "A"

  Const DataInizioTFR_Legge As Date = #01/01/2001#


  ''' <summary>
  ''' Reference date of the salary used for the TFS. CalcolaTFS sets it, and AggiornaTabellaTFS
  ''' writes it into the DataTFS column.
  ''' </summary>
  Private DataTFS As Date = DataErrata


  '-- Tfs
  Private AnniBuonuscita As Integer
  ''' <summary>
  ''' These TFS results persist between calls and stay zero until CalcolaTFS reaches its end. The
  ''' two table-update methods copy them out without recomputing.
  ''' </summary>
  Private AnniPreruoloRiscattati As Integer
  Private AnniRuolo As Integer
  Private MesiConvenzionali As Integer
  Private ImpBuonuscitaAnniRuolo As Decimal
  Private ImpStipendioBase As Decimal
  Private ImpStipendioUtile As Decimal
  Private ImpStipendioRiferimento As Decimal
  Private ImpIISBuonuscita As Decimal
  Private ImpIISNettoBuonuscita As Decimal
  Private ImpBuonuscitaLorda As Decimal
  Private ImpTotaleLordo As Decimal
  Private ImpTotaleNettoPerBuonuscita As Decimal
  Private ImpMesiConvenzionali As Decimal
  Private ImpPerEsenzione As Decimal
  Private ImpEsente As Decimal
  Private ImpPerRiduzione As Decimal
  Private ImpRiduzione As Decimal
  Private ImpTotaleRiduzione As Decimal
  Private ImpStipRifermento As Decimal
  Private ImponibileIrpef As Decimal
  Private PercIrpefBuon As Single
  Private ImpIpefBuon As Decimal
  Private ImpNettoBuon As Decimal
  Private ImpTotaleBuon As Decimal

  '-- Tfr
  Private ImpTFSLordo_2011
  ''' <summary>
  ''' CalcolaIlTFR zeroes these TFR totals at its start and sets them at its end. AggiornaTabellaTFR
  ''' writes them to the caller's table.
  ''' </summary>
  Private ImpQuotaAnnoTotale As Decimal
  Private ImpQuotaInteresseTotale As Decimal
  Private ImpTFRLordo As Decimal
  Private PercSuQuotaAnno As Single
  Private ImpTFRNetto As Decimal
  Private ImpTotaleNetto_TFR_TFS As Decimal

  Private Sub CalcolaDataTFS_TFR()
    If _TipoCalcoloTFS_TFR = "A" Then

    End If
  End Sub
  Friend Function CalcolaTFS_TFR() As Boolean

    Return True
  End Function
  ''' <summary>
  ''' Returns False when data is missing, when no usable month is found, or when an error occurs.
  ''' Exit Function also returns False, the Boolean default. Returns True with the flag at 1 for a
  ''' TFR-only case. On full success the flag is 2, and the annual amounts derived from one month's
  ''' Totale and Contingenza are stored in the fields.
  ''' </summary>
  Friend Function CalcolaTFS() As Boolean
    Dim TipoCalcolo As String
    Dim RDatatfr As Date
    Dim AnniBuon As Integer
    Dim AnniRuolo As Integer
    Dim RicercaData As String
    Dim RicercaDataConta As String
    Dim ImpTfs As Decimal
    Dim ImpStipBase As Decimal
    Dim ImpContingBase As Decimal
    Dim ImpStipendioUtile As Decimal
    Dim ImpIISAnnoIntero As Decimal
    Dim ImpIISBase As Decimal
    Dim ImpNettoBuonuscitaAnnuo As Decimal
    Dim TotaleCompensi As Decimal
    Dim TotaleStipendi As Integer
    Dim AppoTxT As String
    Dim Apporigdati As String
    Dim AppoStipIntero As Decimal
    Dim ImpBuonusciaAnniRuolo As Decimal = 0
    Dim MesiRiscatto As Integer
    Dim ImpStipendialeAnnoInteroMeno As Decimal
    Dim ImpIISAnnoInteroMeno As Decimal
    Dim ImponibileStipExtra As Decimal
    Dim ContaAnni As Integer
    Dim Imponibilestipendialemeno As Decimal

    Dim Riga As DataRow
    Dim RigaCarriera As DataRow

    Dim V_DatiR() As DataRow

    ' The handler at Errore keeps the error text in Messaggio and returns False.
    On Error GoTo Errore

    ' This string code comes from DatiAnagrafe.C_DateTFS_TFR. It is a different value from
    ' DatiAnagrafe.TipoCalcoloTFS_TFR, which is tested as a number further down.
    Dim VtipoRuolo As String = DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFS_TFR
    Dim VDatiM() As DataRow

    ' Cleared first so that any failure path leaves the flag below 2. AggiornaTabellaTFS then
    ' writes only the employee code.
    FlagCalcolaBuonuscita = 0

    ' controllo corretto dei dati
    If DsCalcoli.DatiCalcolati.Rows.Count <= 0 Then
      MsgBar("Nessuna carriera. Impossibile calcolare la buonuscita", 0)
      Return False
    End If

    If DsCalcoli.Date_Calcolate.Rows.Count <= 0 Then
      MsgBar("Nessuna Data TFR/TFR calcolata. Impossibile calcolare la buonuscita", 0)
      Return False
    End If

    ' Set before any early return, so AggiornaTabellaTFR still has a date when no TFS is computed.
    _DataCalcoloTFR_TFR = DatiAnagrafe.DataCessazioneLavoro

    ' Flag 1 with True marks a TFR-only case. AggiornaTabellaTFS then writes just the code row,
    ' because 1 is below 2.
    If VtipoRuolo = "A" And DatiAnagrafe.DataImmissioneGiuridica >= DateSerial(2001, 1, 1) Then
      '- non esiste buonuscita
      ' devo liquidare il TFR
      MsgBar("La data di immissione in ruolo è successiva al 2000, calcolo solo TFR", 0)
      FlagCalcolaBuonuscita = 1
      Return True
    End If

    ' For calculation types 0 and 1 this is overwritten just below. For any other type the
    ' function exits, and this value is what remains in DataTFS.
    DataTFS = DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS

    '---- ricerco i dati
    RigaCarriera = DsCalcoli.DatiCalcolati.Rows(0)
    ' If either table has no rows, Rows(0) raises an error, and the handler turns it into a False
    ' return.
    Riga = DsCarriera.DatiCarriera.Rows(0)


    ' Whole years from the first computed row. Fewer than one year returns False with the flag
    ' still 0.
    AnniBuon = DsCalcoli.DatiCalcolati.Rows(0)("AnnidiBuonuscita")

    If AnniBuon < 1 Then Return False


    Imponibilestipendialemeno = 0

    '---- ricerca di minestre da prendere in considerazione
    RDatatfr = DataErrata
    If IsDate(DatiAnagrafe.DataImmissioneGiuridica) Then
      RDatatfr = DatiAnagrafe.DataImmissioneGiuridica
    Else
      RDatatfr = DsCalcoli.DatiCalcolati.Rows(0)("Datacorrente")
    End If


    ' Type 0 takes the cessation date and type 1 takes the TFR start date. Any other value leaves
    ' through Exit Function with a False result.
    If DatiAnagrafe.TipoCalcoloTFS_TFR = 0 Then    ' tempo indeterminaro , no in prova
      DataTFS = DatiAnagrafe.DataCessazioneLavoro
    ElseIf DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then    ' 1- tempo determminato per sostituzione.
      DataTFS = DatiAnagrafe.DataInizioTFR
    Else
      Exit Function
    End If

    ' DataTable.Select reads date literals in invariant month/day/year form. For example, 30 June
    ' 2005 gives "DataCorrente = #06/30/2005#" whatever the machine's culture.
    RicercaData = "DataCorrente = #" & DataTFS.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

    ' solo qeullo che ha lo stipendio intero
    V_DatiR = DsCalcoli.RiepilogoImportiStipendi.Select(RicercaData)


    RicercaDataConta = "Anno = " & DataTFS.Year & " and mese =" & DataTFS.Month & ""
    ' A missing month row ends the function with False. For dates up to DataFine95 a summary row
    ' is also needed, because that branch reads V_DatiR(0) below.
    VDatiM = DsCalcoli.ImportiStipendiMensili.Select(RicercaDataConta)

    ' la data non la trova
    If VDatiM.Length = 0 Or (V_DatiR.Length = 0 And DataTFS <= DataFine95) Then Exit Function


    '     prende quella del calcolo però se dice lo trova lo stipendio intero
    'registrato anche prima, se non avesse il riepilogo         
    ImpIISAnnoIntero = 0

    ' Before 1 July 2003 the annual IIS is twelve times the month's Contingenza, so 500 becomes
    ' 6000. From that date it stays 0, and Totale is used whole.
    If DataTFS < DateSerial(2003, 7, 1) Then
      ImpIISAnnoIntero = VDatiM(0)("Contingenza") * 12
    End If


    ImpStipendialeAnnoInteroMeno = 0
    ' After DataFine95 the monthly Totale is used, otherwise the summary Totale. From the
    ' difference the code derives both the gross annual pay (with IIS) and the base annual pay
    ' (without IIS).
    If DataTFS > DataFine95 Then 'faccio cosi perche anche se l'ho cancellata ci sara sempre
      ImpStipendialeAnnoInteroMeno = VDatiM(0)("Totale") - ImpIISAnnoIntero
    Else
      ImpStipendialeAnnoInteroMeno = V_DatiR(0)("Totale") - ImpIISAnnoIntero
    End If

    ' stipendio prima delle ultime mesilita
    ImpStipendioUtile = (ImpStipendialeAnnoInteroMeno + ImpIISAnnoIntero) * 12

    ' stipendio dopo aver tolto le ultime mensilita
    ImpStipBase = ImpStipendialeAnnoInteroMeno * 12


    ' ContaAnni holds months from VbCarriera, not years, which is why the lines below divide it by
    ' 12.
    AnniBuonuscita = AnniBuon
    ContaAnni = VbCarriera.MesiPreruoloBuon

    ' The / operator yields a Double and the Integer target rounds it with banker's rounding. With
    ' 30 years and 30 months the result is 30 - 2.5 = 27.5, which becomes 28.
    AnniRuolo = AnniBuon - (ContaAnni / 12)

    'INPS 2009
    ImpNettoBuonuscitaAnnuo = ((ImpStipBase * 0.8) + (ImpIISAnnoIntero * 0.6 * 0.8)) * 13 / 12


    ' Using the annual net above, a base of 24000 and IIS of 6000 give (19200 + 2880) × 13 / 12 =
    ' 23920. Over 30 years this line gives 23920 × 30 / 12 = 59800.
    ImpIISAnnoInteroMeno = ImpNettoBuonuscitaAnnuo * AnniBuon / 12

    ' Same scaling restricted to role years: 23920 × 28 / 12 ≈ 55813.33.
    ImpBuonusciaAnniRuolo = ImpNettoBuonuscitaAnnuo * AnniRuolo / 12


    ' Integer division drops the remainder, so 30 months count as 2 redeemed years.
    AnniPreruoloRiscattati = ContaAnni \ 12

    ImpStipendioBase = ImpStipBase
    ' Me. is required because a local of the same name hides the field. The field receives the
    ' annual net amount, not the gross computed from Totale.
    Me.ImpStipendioUtile = ImpNettoBuonuscitaAnnuo
    ImpBuonuscitaAnniRuolo = ImpBuonusciaAnniRuolo

    ImpIISBuonuscita = ImpIISAnnoIntero
    ' Net IIS applies the same factors as the annual net, so 6000 × 0.6 × 0.8 × 13 / 12 = 3120.
    ImpIISNettoBuonuscita = ImpIISAnnoIntero * 0.6 * 0.8 * 13 / 12

    ' ImpIISBase keeps its default of zero, so the gross buonuscita equals the years-scaled
    ' amount: 59800 in the example.
    Imponibilestipendialemeno = ImpIISAnnoInteroMeno - ImpIISBase
    ImpBuonuscitaLorda = Imponibilestipendialemeno

    ImpTotaleLordo = ImpNettoBuonuscitaAnnuo

    ImpTotaleNettoPerBuonuscita = ImpNettoBuonuscitaAnnuo

    ImpBuonuscitaLorda = Imponibilestipendialemeno

    ' Value 2 lets AggiornaTabellaTFS write the full row of results.
    FlagCalcolaBuonuscita = 2


    Return True

' The text joins number, source and description with a carriage return. No message bar is shown,
' so callers must read Messaggio after a False result.
Errore:
    Select Case Err.Number
      Case Else
        TipoCalcolo = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        Messaggio = TipoCalcolo
        Return False
    End Select

  End Function

  ''' <summary>
  ''' Turns every row of ImportiStipendiMensili into a monthly TFR row. Then, for each calendar year
  ''' from start to end, it sums the months in range and adds interest on the amount carried
  ''' forward. Each year's figures go into a CalcoloTFR row, whose total becomes the next year's
  ''' carried amount. Neither table is cleared here, and the final totals cover every CalcoloTFR
  ''' row, including any present before the call.
  ''' </summary>
  Friend Function CalcolaIlTFR() As Boolean
    '---------------------------------------
    '  crea un resoconto della liquidazione del TFR
    '  che prevede i seguenti campi
    '--------------------------- --------------------
    'CODICEDIPENDE
    'ANNO                        year
    'COMPENSIANNO                money
    'TFRBASE                     money
    'TFRNETTO                    money
    'TFRPRECEDENTE               money
    'INTERESSE                   money

    Dim DataInizio As Date = DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR
    Dim DataFine As Date = DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFR
    Dim datafineore As Date
    Dim DataFinePicco As Date
    Dim DataImmissione As Date = DatiAnagrafe.DataImmissioneGiuridica


    Dim AnnoDiInizio As Integer
    Dim annodifine As Integer
    Dim Anno0 As Integer
    Dim AnniRiscatto As Integer

    Dim ImpTfrBase As Decimal
    Dim ImpTfrNetto As Decimal
    Dim imptfrsuruolodopo2011 As Decimal
    Dim ImpTfrNettoPerAggiungere As Decimal
    Dim ImpTfrNettoGia_2011 As Decimal
    Dim ImpTfsPrecedente As Decimal
    Dim ImpPartenza As Decimal
    Dim ImpPrecedente As Decimal
    Dim ImpDaLiquidare As Decimal

    Dim GGuardia As Integer
    Dim Anno As Integer
    Dim mese As Integer
    Dim varValore As Integer
    Dim MesiGuardia As Integer
    Dim MeseNow As Integer
    Dim clausola, clausolavaloreprec As String
    Dim ImpContingenzaUtile As Decimal

    Dim TipoCalcoloTFS_TFR As Integer = DatiAnagrafe.TipoCalcoloTFS_TFR
    Dim CodiceDipende As String = DatiAnagrafe.CodiceDipende

    Dim TassoInteresseTFR As Single
    Dim RagTfrNetto As Decimal = 0
    Dim ImpQuotaAnno As Decimal
    Dim ImpQuotaInteresse As Decimal
    Dim RagTFR As Decimal
    Dim TfrRivalsa As Decimal
    Dim Stipendio As Decimal
    Dim Contingenza As Decimal
    Dim Aggiuntivi As Decimal

    Dim AppoTfr As Decimal
    Dim QuotaPiccoliComuni As Decimal
    Dim TfrBase As Decimal
    Dim ImpNettoBuon As Decimal
    Dim RigaTFSTFR As DataRow
    Dim DataTFR As Date
    Dim Riga As Object

    Dim DataInizioAnno As Date
    Dim DataFineAnno As Date
    Dim RiferimentoApp As String
    Dim ImpStipendio As Decimal
    Dim ImpIIS As Decimal

    Dim QuotaInteresse As Decimal
    Dim CompenssiTotaliAnno As Decimal
    Dim TfrPrecedente As Decimal
    Dim TfrSomma As Decimal
    Dim AppoRigacalcoloTFR As DataRow
    Dim AppoStipendio As Decimal
    Dim AppoIIS As Decimal
    Dim AppoImpInteresse As Decimal

    ' controllo del tipo di date x poter fare il calcolo TFS - TFR


    ' A run that computes no TFR leaves no totals of the last run.
    ImpQuotaAnnoTotale = 0 : ImpQuotaInteresseTotale = 0 : ImpTFRLordo = 0
    ' A missing start or end date is not an error. It returns True with the totals just zeroed, so
    ' the TFR columns get zeros.
    If DataInizio = DataErrata Or DataFine = DataErrata Then Return True
    If TipoCalcoloTFS_TFR = 0 And DataInizio = DataErrata Then Return True

    If DsCalcoli.ImportiStipendiMensili.Rows.Count = 0 Then
      MsgBar("ERRORE:  mancano stipendi mensili calcolo TFR non effettuato", 0)
      Return False
    End If


    ' CompareTo also compares the time of day, so only identical date-times are rejected here.
    If DataInizio.CompareTo(DataFine) = 0 Then
      MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
      Return False
    End If

    ' A TFR start earlier than the legal entry into role is rejected as inconsistent.
    If DataInizio.CompareTo(DataImmissione) < 0 Then
      MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
      Return False
    End If


    If DataInizio.Year < 1970 Then
      MsgBar("ERRORE:  Date inizo calcolo:" & DataInizio.Year.ToString & "  sembra errata, TFR non effettuato", 0)
      Return False
    End If

    ' Pr il calcolo norma diversa sul tfr
    Dim aliqTfrStipendio As Integer = 100
    ' At 100 both rates cancel the /10000 down to a plain percentage. A month with Stipendio 1500,
    ' Aggiuntivi 500 and Contingenza 500 gives 2000 × 7.41 / 100 = 148.2 plus 500 × 7.41 / 100 =
    ' 37.05, so TfrBase is 185.25.
    AliquotaStipendioTFR = 100
    AliquotaIISTFR = 100

    ' All monthly rows are converted, whatever their date. The per-year filter below picks the
    ' months inside the TFR period.
    For Each Riga In DsCalcoli.ImportiStipendiMensili.Rows
      Stipendio = Riga("Stipendio")
      Contingenza = Riga("Contingenza")
      Aggiuntivi = Riga("Aggiuntivi")
      ImpStipendio = Stipendio + Aggiuntivi + Contingenza
      ImpIIS = Stipendio + Aggiuntivi
      TfrBase = ((ImpIIS * AliquotaStipendioTFR) * (7.41) / 10000)
      ' CSng moves the Contingenza part through Single arithmetic before it returns to Decimal, so
      ' it can differ slightly in the last digits.
      AppoIIS = (CSng(Contingenza) * AliquotaIISTFR * (7.41)) / 10000
      TfrBase = TfrBase + AppoIIS

      ImpTfrNetto = TfrBase
      TfrRivalsa = 0
      ' TfrRivalsa is always 0 here, so StipendioNetto equals the total pay. In the example, 0.5%
      ' of 2500 is 12.5, leaving TfrNetto 185.25 - 12.5 = 172.75.
      ImpContingenzaUtile = ImpStipendio - TfrRivalsa

      '-- Trascinamento x la legge 335
      RagTfrNetto = (ImpContingenzaUtile * 0.5) / 100
      ImpDaLiquidare = TfrBase - RagTfrNetto

      ' Each converted month becomes a new row. The yearly Compute calls below sum the
      ' StipendioNetto and TfrNetto columns of these rows.
      Dim RigaCalcolo As DataRow = DsCalcoli.StipendiMensiliTFR.NewRow()
      RigaCalcolo("Anno") = Riga("Anno")
      RigaCalcolo("Mese") = Riga("Mese")
      RigaCalcolo("Stipendio") = ImpIIS
      RigaCalcolo("Contingenza") = Contingenza
      RigaCalcolo("Totale") = ImpStipendio
      RigaCalcolo("ContingeDetratta") = TfrRivalsa
      RigaCalcolo("StipendioNetto") = ImpContingenzaUtile
      RigaCalcolo("TfrBase") = TfrBase
      RigaCalcolo("AliquotaIIS") = AliquotaIISTFR
      RigaCalcolo("AliquotaStipendio") = AliquotaStipendioTFR
      RigaCalcolo("Rivalsa") = RagTfrNetto
      RigaCalcolo("TfrNetto") = ImpDaLiquidare
      DsCalcoli.StipendiMensiliTFR.Rows.Add(RigaCalcolo)
    Next

    '--- trova nelle retribuzioni fisse 
    ImpTfsPrecedente = 0
    ' An absent TFS row or a DBNull value raises an exception. Catching it leaves the previous TFS
    ' at 0.
    Try
      ImpTfsPrecedente = DsResoconti.TFS.Rows(0)("BuonuscitaLorda")
    Catch ex As Exception

    End Try
    ImpPartenza = 0
    ' Type 1 starts the carried amount from the TFS gross. Type 0 and any other type start from
    ' zero.
    If TipoCalcoloTFS_TFR = 0 Then
      ImpPartenza = 0
    ElseIf TipoCalcoloTFS_TFR = 1 Then
      ImpPartenza = ImpTfsPrecedente
    End If
    ImpPrecedente = ImpPartenza

    ' sommatoria dei tfr degli stipendi x anno
    For annodifine = DataInizio.Year To DataFine.Year

      ' The first and last years are clipped to the TFR dates, but whole months are counted. From
      ' 15 Mar 2001 to 30 Jun 2003 the filters are "mese >= 3" for 2001, the whole of 2002, and
      ' "Mese <= 6" for 2003.
      DataInizioAnno = DateSerial(annodifine, 1, 1)
      DataFineAnno = DateSerial(annodifine, 12, 31)
      RiferimentoApp = "Anno = " & annodifine & ""
      If annodifine = DataInizio.Year Then
        ' primo anno
        DataInizioAnno = DataInizio
        RiferimentoApp = "Anno = " & annodifine & " and mese >= " & DataInizioAnno.Month & ""
        If annodifine = DataFine.Year Then
          DataFineAnno = DataFine
          RiferimentoApp = RiferimentoApp & " and Mese <= " & DataFineAnno.Month & ""
        End If
      ElseIf annodifine = DataFine.Year Then
        ' ultimo anno
        DataFineAnno = DataFine
        RiferimentoApp = "Anno = " & annodifine & "  and Mese <= " & DataFineAnno.Month & ""

      ElseIf annodifine > DataFine.Year Then
        Exit For
      End If

      ' The rate is requested for the clipped span of the year, so the first and last years pass
      ' partial dates.
      TassoInteresseTFR = VBLeggeArchivi.TassoInteresse(DataInizioAnno, DataFineAnno)

      ' compensi totali per l'anno indicato
      Dim SommaAnno As Object = DsCalcoli.StipendiMensiliTFR.Compute("Sum(StipendioNetto)", RiferimentoApp)
      ' Compute returns DBNull when no month matches the filter, and this is mapped to zero.
      CompenssiTotaliAnno = If(IsDBNull(SommaAnno), 0D, CDec(SommaAnno))

      ' Tfr Lordo per l'anno li indicato
      SommaAnno = DsCalcoli.StipendiMensiliTFR.Compute("Sum(TFRNetto)", RiferimentoApp)
      ImpQuotaAnno = If(IsDBNull(SommaAnno), 0D, CDec(SommaAnno))
      ' With 1000 carried and a rate of 2.5, the interest is 25 and TfrSomma is the year's quota +
      ' 25 + 1000. TfrPrecedente repeats the same calculation and is what the Interesse column
      ' stores.
      QuotaInteresse = CSng(ImpPrecedente) * TassoInteresseTFR / 100
      TfrSomma = ImpQuotaAnno + QuotaInteresse + ImpPrecedente
      TfrPrecedente = CSng(ImpPrecedente) * TassoInteresseTFR / 100

      ' crea di tfr e interesse da sommare al prossimo anno
      AppoRigacalcoloTFR = DsResoconti.CalcoloTFR.NewRow
      AppoRigacalcoloTFR("CodiceDipende") = CodiceDipende
      AppoRigacalcoloTFR("Anno") = annodifine
      AppoRigacalcoloTFR("CompensiAnno") = CompenssiTotaliAnno
      AppoRigacalcoloTFR("TfrPrecedente") = ImpPrecedente
      AppoRigacalcoloTFR("Tasso") = TassoInteresseTFR
      AppoRigacalcoloTFR("Interesse") = TfrPrecedente
      AppoRigacalcoloTFR("QuotaAnno") = ImpQuotaAnno
      AppoRigacalcoloTFR("TFRAnno") = QuotaInteresse + ImpQuotaAnno
      AppoRigacalcoloTFR("TfrSomma") = TfrSomma
      DsResoconti.CalcoloTFR.Rows.Add(AppoRigacalcoloTFR)

      ' crea di tfr e interesse da sommare al prossimo anno
      ImpPrecedente = TfrSomma
    Next

    ImpQuotaAnnoTotale = DsResoconti.CalcoloTFR.Compute("Sum(QuotaAnno)", "")
    ImpQuotaInteresseTotale = DsResoconti.CalcoloTFR.Compute("Sum(Interesse)", "")
    ' The gross covers quotas plus interest only. The starting amount taken from the TFS is not
    ' added to it.
    ImpTFRLordo = ImpQuotaAnnoTotale + ImpQuotaInteresseTotale
    Return True


  End Function


  ''' <summary>
  ''' Always clears the table and adds exactly one row with the employee code. The computed TFS
  ''' columns are filled only when CalcolaTFS ended with the flag at 2. Exceptions are shown through
  ''' MostraErrore, and the result is True in every case.
  ''' </summary>
  Friend Function AggiornaTabellaTFS(ByRef TabellaDatiTFS As DataTable) As Boolean
    Dim RigaTFS As DataRow

    Try
      TabellaDatiTFS.Clear()
      RigaTFS = TabellaDatiTFS.NewRow
      RigaTFS("CodiceDipende") = DatiAnagrafe.CodiceDipende
      If FlagCalcolaBuonuscita < 2 Then
        TabellaDatiTFS.Rows.Add(RigaTFS)
        Return True
      End If

      With RigaTFS
        .Item("DataTFS") = DataTFS
        .Item("AnniBuonuscita") = AnniBuonuscita
        .Item("AnniRuolo") = AnniRuolo
        .Item("AnniPreruoloRiscattati") = AnniPreruoloRiscattati

        .Item("Stipendiobase") = ImpStipendioBase
        .Item("StipendioUtile") = ImpStipendioUtile
        .Item("BuonuscitaAnniRuolo") = ImpBuonuscitaAnniRuolo
        .Item("IISBuonuscita") = ImpIISBuonuscita
        .Item("IISNettoBuonuscita") = ImpIISNettoBuonuscita

        .Item("totalelordo") = ImpTotaleLordo
        .Item("TotaleNettoPerBuonuscita") = ImpTotaleNettoPerBuonuscita
        .Item("BuonuscitaLorda") = ImpBuonuscitaLorda
      End With
      ' Dropping the flag to 1 means a second call without a new CalcolaTFS writes only the code
      ' row.
      FlagCalcolaBuonuscita = 1
      TabellaDatiTFS.Rows.Add(RigaTFS)
    Catch ex As Exception
      MostraErrore(ex, "Aggiorna tabella TFS", "")
    End Try
    Return True
  End Function

  ''' <summary>
  ''' Unlike the TFS version, this does not clear the table, so each call adds one more row. It
  ''' returns False only when an exception occurs.
  ''' </summary>
  Friend Function AggiornaTabellaTFR(ByRef TabellaDatiTFR As DataTable) As Boolean
    Dim RigaTFR As DataRow
    Dim AppoData As Date

    Try
      RigaTFR = TabellaDatiTFR.NewRow
      RigaTFR("CodiceDipende") = DatiAnagrafe.CodiceDipende
      ' DateValue keeps only the date part, so a time stored with the entry date does not affect
      ' the comparison.
      AppoData = DateValue(DatiAnagrafe.DataImmissioneGiuridica)
      '- dopo ha dati inferiori al 2000
      If AppoData < DataFine2000 And FlagTipoCalcoloTFR = 0 Then
        MsgBar("La data di immissione in ruolo è precedente il 2000, calcolo solo TFS", 0)
        RigaTFR("DataTFR") = _DataCalcoloTFR_TFR
        TabellaDatiTFR.Rows.Add(RigaTFR)
        Return True
      End If

      With RigaTFR
        .Item("DataTFR") = _DataCalcoloTFR_TFR
        .Item("QuotaInteresseTotale") = ImpQuotaInteresseTotale
        .Item("QuotaAnnoTotale") = ImpQuotaAnnoTotale
        .Item("ImportoTfrLordo") = ImpTFRLordo
      End With
      FlagCalcolaBuonuscita = 1
      TabellaDatiTFR.Rows.Add(RigaTFR)
      Return True
    Catch ex As Exception
      MostraErrore(ex, "Aggiorna Tabella TFR", "")
      Return False
    End Try
  End Function

  ''' <summary>
  ''' The table ends empty unless either result table has rows, in which case it holds a single row
  ''' with just the employee code.
  ''' </summary>
  Friend Sub AggiornaTabellaTFRTFS(ByRef TabellaDatiTFRTFS As DataTable)
    Dim RigaTFRTFS As DataRow
    TabellaDatiTFRTFS.Clear()
    If DsResoconti.TFS.Rows.Count > 0 Or DsResoconti.TFR.Rows.Count > 0 Then
      RigaTFRTFS = TabellaDatiTFRTFS.NewRow
      RigaTFRTFS("codiceDipende") = DatiAnagrafe.CodiceDipende
      TabellaDatiTFRTFS.Rows.Add(RigaTFRTFS)
    End If

  End Sub

  ''' <summary>
  ''' Needs rows in DsCalcoli.DatiCalcolati and DsResoconti.TFS and a career row with
  ''' CODICEMotivazione 27, whose date is used as DataPensione. There is no error handler, so a
  ''' missing first row raises an error to the caller. The TFS part runs only when BuonuscitaLorda
  ''' is set, the TFR part only when QuotaAnnoTotale is set, and their nets are added.
  ''' </summary>
  Friend Function CalcoloIrpefTFRBuonuscita() As Boolean
    '-----------------------------------------------------------------------
    '- calcola l'irpef sul tfr
    '- calcola l'irpef sulla la buonuscita
    '- se non ha fatto il calcolo della buonuscita imposta a 0 l'irpef
    Dim ImponibileIrpefTFR As Decimal
    Dim PercIrpefTFR As Single
    Dim PercIrpefBuon As Single
    Dim ImportoIrpefTfr As Decimal
    Dim ImponibileIrpefBuon As Decimal
    Dim PirpedBuonusc, ImportoIrpefBuon As Decimal
    Dim NettoBuonuscita, NettoTFR As Decimal
    Dim RigaTFSTFR As DataRow
    Dim RigaTFR As DataRow
    Dim RigaTFS As DataRow
    Dim DataCessazione As Date
    Dim DataPensione As Date
    Dim RicercaCarriera As String
    Dim PosRec As Integer
    Dim NoInquadramento As Boolean
    Dim ImportoBuonusciaAnniRuolo As Decimal
    Dim IncidenzaInquadra As Single
    Dim tfslordo As Decimal
    Dim ImpRaggruppoEsente As Decimal
    Dim DifferenzaStipendio As Decimal

    Dim MesiRiduzione As Integer
    Dim MesiEsenzione As Integer
    Dim ImportoEsente As Decimal
    Dim ImportoRiduzione As Decimal
    Dim ImpMesiConvenzionali As Decimal
    Dim stipendiobase As Decimal
    Dim ImportoStipendioRif As Decimal
    Dim ImportoIrpefRaggruppo As Decimal



    RigaTFR = DsCalcoli.DatiCalcolati.Rows(0)
    RigaTFS = DsResoconti.TFS.Rows(0)

    ' calcola irpef sulla buonuscita
    RicercaCarriera = "CODICEMotivazione = 27"
    ' Find searches the sort column, so the sort must be set first. It stays on the shared
    ' DefaultView after return. A missing code 27 gives -1 and a False result.
    DsCarriera.DatiCarriera.DefaultView.Sort = "CODICEMotivazione"
    PosRec = DsCarriera.DatiCarriera.DefaultView.Find("27")
    If PosRec < 0 Then Return False
    DataPensione = DsCarriera.DatiCarriera.DefaultView(PosRec)("DataCorrente")
    DataCessazione = DatiAnagrafe.DataCessazioneLavoro

    ' calcolo solo se la buonuscita è presente
    If Not IsDBNull(RigaTFS("BuonuscitaLorda")) Then
      Dim AnniBuonuscita As Integer
      Dim ImpBuonuscita As Decimal
      Dim AnniBuon As Integer
      Dim MesiConvenzionali As Integer
      Dim MesiPreruolo As Integer
      Dim ImponibileIrpefDopo As Decimal

      ' Despite its name, AnniBuon holds months here: 30 years become 360. MesiRiduzione and
      ' MesiEsenzione are both 360 minus the pre-role months.
      AnniBuon = RigaTFS("AnniBuonuscita") * 12
      AnniBuonuscita = RigaTFS("AnniBuonuscita")
      If AnniBuon < 1 Then Return False
      MesiConvenzionali = DatiAnagrafe.MesiConvenzionaliBuon
      RigaTFS("MesiConvenzionali") = MesiConvenzionali
      MesiPreruolo = VbCarriera.MesiPreruoloBuon
      MesiRiduzione = AnniBuon - MesiPreruolo
      MesiEsenzione = AnniBuon - MesiPreruolo
      ' nuovo calcolo
      ImpBuonuscita = RigaTFS("BuonuscitaLorda")
      ' controllo e converto la buonuscita in euro
      If ImpBuonuscita > 1000000 Then CambiaLireEuro(ImpBuonuscita, DataPensione)


      ' The gross is spread evenly per month, so 59800 / 360 × 330 ≈ 54816.67. Both amounts come
      ' out equal because both month counts are equal.
      ImportoRiduzione = (ImpBuonuscita / AnniBuon) * MesiEsenzione
      ImportoEsente = (ImpBuonuscita / AnniBuon) * MesiRiduzione


      RigaTFS("ImportoPerRiduzione") = ImportoRiduzione
      RigaTFS("ImportoPerEsenzione") = ImportoEsente


      ' ImpRaggruppoEsente is only assigned in the TFR block further down, so here it is still
      ' zero. 54816.67 × 26.04 / 100 ≈ 14274.26.
      ImportoIrpefRaggruppo = ((ImportoRiduzione - ImpRaggruppoEsente) * 26.04) / 100
      RigaTFS("importoriduzione") = ImportoIrpefRaggruppo

      '- calcolo per l'esente raggruppato per riduzione
      If DataPensione > DateSerial(1998, 1, 1) Then
        ' Both branches multiply a count of months, because AnniBuon is already in months. With 30
        ' years and no conventional months: 360 × 309.874… / 12 ≈ 9296.22.
        ImpMesiConvenzionali = ((AnniBuonuscita * 12) - MesiConvenzionali) * 309.8741394536919 / 12
      Else
        ImpMesiConvenzionali = (AnniBuon - MesiConvenzionali) * 258.2284495447432 / 12
      End If

      ' Unlike the gross, which is converted only above 1000000, this amount goes through
      ' CambiaLireEuro with no size check.
      CambiaLireEuro(ImpMesiConvenzionali, DataPensione)
      DifferenzaStipendio = ImpBuonuscita - ImportoIrpefRaggruppo - ImpRaggruppoEsente

      ' AnniBuonuscita cannot be zero here, because fewer than one month returned False above.
      ' (59800 - 14274.26) × 12 / 30 ≈ 18210.30.
      ImportoStipendioRif = (DifferenzaStipendio * 12) / AnniBuonuscita
      RigaTFS("StipendioRiferimento") = ImportoStipendioRif

      ' Prende per il calcolo solo gli anni e il primo stipendio utile
      stipendiobase = ImportoStipendioRif
      ImponibileIrpefDopo = VbCalcoliTasse.CalcoloIrpef(stipendiobase, PercIrpefTFR, DataPensione)
      ' The tax-to-base ratio is truncated to two decimals as a percentage. A ratio of 0.23456
      ' becomes Int(2345.6) / 100 = 23.45.
      PercIrpefBuon = CSng(ImponibileIrpefDopo / stipendiobase)
      PercIrpefBuon = Int(PercIrpefBuon * 10000) / 100

      ' The exempt amount and the reduction amount are removed before the rate is applied. A
      ' negative tax is raised to zero on the next lines.
      ImponibileIrpefBuon = ImpBuonuscita - ImpMesiConvenzionali - ImportoIrpefRaggruppo - ImpRaggruppoEsente
      ImponibileIrpefDopo = (ImponibileIrpefBuon * PercIrpefBuon / 100)
      If ImponibileIrpefDopo < 0 Then ImponibileIrpefDopo = 0
      ' This local holds the net, gross minus tax. It is what goes into ImportoNettoBuon and into
      ' the final total, while ImponibileIrpefDopo holds the tax.
      ImportoIrpefBuon = ImpBuonuscita - ImponibileIrpefDopo - ImpRaggruppoEsente


      RigaTFS("Importoesente") = ImpMesiConvenzionali

      RigaTFS("ImponibileIrpef") = ImponibileIrpefBuon
      RigaTFS("PERCirpefbuon") = PercIrpefBuon
      RigaTFS("ImportoIrpefBuon") = ImponibileIrpefDopo
      RigaTFS("ImportoEsente") = ImpMesiConvenzionali

      RigaTFS("Importoriduzione") = ImportoIrpefRaggruppo
      RigaTFS("ImportoNettoBuon") = ImportoIrpefBuon
    End If

    If Not IsDBNull(RigaTFS("QuotaAnnoTotale")) Then
      Dim QuotaAnnoTotale As Decimal
      Dim QuotaInteresseTotale As Decimal
      Dim limiteIrpef As Decimal
      QuotaAnnoTotale = RigaTFS("QuotaAnnoTotale")
      QuotaInteresseTotale = RigaTFS("QuotaInteresseTotale")
      ' With quotas 10000, interest 500 and rate 23.45, the interest tax is 55, the quota tax
      ' 2345, and the net 10000 + 500 - 2345 - 55 = 8100. The rate applied is PercIrpefBuon from
      ' the TFS block.
      ImpRaggruppoEsente = (QuotaInteresseTotale * 11) / 100
      ImponibileIrpefTFR = QuotaAnnoTotale
      PercIrpefTFR = VbCalcoliTasse.PercMaxsuIrpef(QuotaAnnoTotale, DataPensione, PercIrpefBuon)
      ImportoIrpefTfr = (ImponibileIrpefTFR * PercIrpefBuon) / 100
      NettoTFR = QuotaAnnoTotale + QuotaInteresseTotale - ImportoIrpefTfr - ImpRaggruppoEsente
      RigaTFS("PercSuQuotaAnno") = Format(PercIrpefBuon, "")
      RigaTFS("IrpefSuQuotaAnno") = ImportoIrpefTfr
      RigaTFS("IrpefSuQuotaInteresse") = ImpRaggruppoEsente
      RigaTFS("ImportoTFRNetto") = NettoTFR

    End If
    ' A block that was skipped contributes zero, because its local keeps its default value.
    RigaTFS("ImportoTotaleNetto") = ImportoIrpefBuon + NettoTFR

    FlagCalcolaBuonuscita = 1
    Return True

  End Function

  ''' <summary>
  ''' Writes the stored TFS fields into the first row of DsResoconti.TFS. It writes DataPensione,
  ''' not DataTFS or AnniBuonuscita, so those columns keep whatever Rows(0) already held.
  ''' </summary>
  Friend Function AggiornaTabellaTFS_TFR() As Object

    Dim Riga As DataRow
    Dim Appo As String
    On Error GoTo Errore
    ' The new row is only a candidate. When the table already has a row it is never added, and the
    ' existing first row is overwritten instead.
    Riga = DsResoconti.TFS.NewRow


    ' The values go into Rows(0). The new row is added only when the table was empty before the
    ' call.
    If DsResoconti.TFS.Rows.Count = 0 Then DsResoconti.TFS.Rows.Add(Riga)

    With DsResoconti.TFS.Rows(0)
      .Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
      .Item("DataPensione") = DatiAnagrafe.DataPensione
      .Item("AnniRuolo") = AnniRuolo
      .Item("AnniPreruoloRiscattati") = AnniPreruoloRiscattati

      .Item("Stipendiobase") = ImpStipendioBase
      .Item("StipendioUtile") = ImpStipendioUtile
      .Item("BuonuscitaAnniRuolo") = ImpBuonuscitaAnniRuolo
      .Item("IISBuonuscita") = ImpIISBuonuscita
      .Item("IISNettoBuonuscita") = ImpIISNettoBuonuscita
      .Item("BuonuscitaLorda") = ImpBuonuscitaLorda

      .Item("totalelordo") = ImpTotaleLordo
      .Item("TotaleNettoPerBuonuscita") = ImpTotaleNettoPerBuonuscita

    End With

    Return True

Errore:
    ' Resume Next continues with the statement after the one that failed. A failing column
    ' assignment is therefore skipped, and the remaining columns are still written before True is
    ' returned.
    ShowError()
    Resume Next
    Select Case Err.Number
      Case Else
        ShowError()
        Appo = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        Resume Next
    End Select

  End Function
End Class
