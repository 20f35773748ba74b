' Computes the yearly or monthly pay components and tax deductions for each role code (mansione)
' at a given calculation date. Most amount functions first map the role to a pay level through
' TabMansione (LivelloStipendio). They then filter an in-memory table of DsStipendi by level,
' class or year and start date, and take the latest row that started on or before the date. A few
' older allowances are instead fixed per role in the code and end at DataFine95. The two deduction
' functions reload their bracket tables from CnIrpef on every call, read family data from
' DatiAnagrafe, and return monthly amounts through ByRef parameters. Option Strict Off lets row
' values, which come back as Object, be assigned straight to Decimal, Single and String results.
Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Data.common

Module VBLeggeImporti


    ''' <summary>
    ''' Role codes that key TabMansione and drive every Select Case in the module. The numbering has
    ''' gaps at 15, 22 to 24 and 27 to 29, and some checks depend on the ordering: ImpContingenza
    ''' accepts only 0 to Inferm, Oremansione only 0 to DocRelELe, and DatiMansione warns above
    ''' SetPub.
    ''' </summary>
    Friend Const Ausil As Integer = 1
    Friend Const AssAm As Integer = 2
    Friend Const RespAm As Integer = 3
    Friend Const Mater As Integer = 4
    Friend Const Eleme As Integer = 5
    Friend Const Diplo As Integer = 6
    Friend Const Media As Integer = 7
    Friend Const Secon As Integer = 8
    Friend Const Conse As Integer = 9
    Friend Const Diret As Integer = 10
    Friend Const Presi As Integer = 11
    Friend Const DSGA As Integer = 12
    Friend Const DirigSco As Integer = 13
    Friend Const AltraAmm As Integer = 14
    Friend Const EnteLoc As Integer = 16
    Friend Const AssTe As Integer = 17
    Friend Const GuardaRob As Integer = 18
    Friend Const AiutCuoco As Integer = 19
    Friend Const Inferm As Integer = 20
    Friend Const Cuoc As Integer = 21
    Friend Const DocRelMed As Integer = 25
    Friend Const DocRelELe As Integer = 26
    ''' <summary>
    ''' SetPub, SetPri and SetAut (30 to 32) lie above the ranges accepted by ImpContingenza and
    ''' Oremansione, so those functions reject them. DatiMansione accepts SetPub but warns for the
    ''' other two.
    ''' </summary>
    Friend Const SetPub As Integer = 30
    Friend Const SetPri As Integer = 31
    Friend Const SetAut As Integer = 32

    ''' <summary>
    ''' Roles whose salary is given only as emoluments (code 14, as FrmServiziRuolo checks).
    ''' </summary>
    Friend Enum EnumMansione
        ''' <summary>
        ''' Takes the value 14 from AltraAmm, so a stored role code can be compared with it
        ''' directly.
        ''' </summary>
        BirnarioECappellano = AltraAmm
    End Enum

    '''''''''''''''''''
    '   ASSEGNI UNA TANTUM----------------------------
    Public Function ImpAumentiFunz(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal Conta As Byte) As Decimal
        ' Returns a fixed per-role amount times Conta, and only up to DataFine95. A later date, a
        ' Conta of 0, or a role not listed gives 0. Example: Media with Conta 2 gives 48000 * 2 =
        ' 96000. Conta is a Byte, so the multiplier is at most 255.
        Dim Aumento As Long
        If DataCalcolo > DataFine95 Then
            ImpAumentiFunz = 0
            Exit Function
        End If
        If Conta = 0 Then
            ImpAumentiFunz = 0
            Exit Function
        End If
        Select Case Mansione
            Case Ausil
                Aumento = 12000
            Case AssAm, AssTe
                Aumento = 24000
            Case RespAm
                Aumento = 36000
            Case Mater, Eleme
                Aumento = 36000
            Case Diplo
                Aumento = 36000
            Case Media
                Aumento = 48000
            Case Secon
                Aumento = 48000
            Case Conse
                Aumento = 60000
            Case Diret, Presi
                Aumento = 132000
            Case Else
                ImpAumentiFunz = 0
                Exit Function
        End Select
        ' Aumento is a Long, so the product is computed as a Long before the function converts it
        ' to Decimal.
        ImpAumentiFunz = Aumento * Conta
        Exit Function

    End Function
    ''' <summary>
    ''' Per-role amount times Conta, up to DataFine95. Roles missing from the Select Case leave ss
    ''' at 0, so they get 0 without a separate branch, and Conta 0 also gives 0. Unlike
    ''' ImpAumentiFunz, DirigSco has an amount here. Example: Secon with Conta 3 gives 384000 * 3 =
    ''' 1152000.
    ''' </summary>
    Public Function ImpAumentiStip(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal Conta As Byte, chiamante As Integer) As Decimal
        Dim ss As Long


        If DataCalcolo > DataFine95 Then
            ImpAumentiStip = 0
            Exit Function
        End If

        Select Case Mansione
            Case Ausil
                ss = 216000
            Case AssAm, AssTe
                ss = 264000
            Case RespAm
                ss = 324000
            Case Mater, Eleme
                ss = 324000
            Case Diplo
                ss = 324000
            Case Media
                ss = 324000
            Case Secon
                ss = 384000
            Case Conse
                ss = 528000
            Case Diret, Presi, DirigSco
                ss = 600000
        End Select

        ImpAumentiStip = ss * Conta
        Exit Function

    End Function


    '''''''''''''''''''''''''''''''''''''''''''''''
    '       Determina la posizione del file nella riga del tabellino dei diversi carriera
    '       tecnico in giunta organico in area amministrativa
    '
    ''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function PosizMansione(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Integer
        '''MOLTO OPINABILE 

        Select Case Mansione
            ' Maps roles to slots 1 to 9 of a per-role row. Roles that share an amount in
            ' ImpAumentiFunz and ImpAumentiStip share a slot here. Any code not listed gives -1,
            ' which callers must treat as not found.
            Case Ausil
                PosizMansione = 1
            Case AssAm, AssTe
                PosizMansione = 2
            Case RespAm
                PosizMansione = 3
            Case Mater, Eleme
                PosizMansione = 4
            Case Diplo
                PosizMansione = 5
            Case Media
                PosizMansione = 6
            Case Secon
                PosizMansione = 7
            Case Conse
                PosizMansione = 8
            Case Diret, Presi, DirigSco
                PosizMansione = 9
            Case DSGA
                ' DSGA gets the value of Diret, 10, which lies outside the 1 to 9 slots used by
                ' the other roles.
                PosizMansione = Diret
            Case Else
                PosizMansione = -1
        End Select
        Exit Function

    End Function
    ''' <summary>
    ''' DSGA from 31/12/2002 onward gets 647.79 before any other check. AltraAmm and DirigSco always
    ''' get 0. Every other role, including DSGA before that date, gets 240000 when the date falls in
    ''' the range below, and 0 otherwise.
    ''' </summary>
    Public Function ImportiFissi(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Decimal
        ' From 31/12/2002 this role gets the fixed amount, and the checks below are skipped.
        If Mansione = DSGA And DataCalcolo >= DateSerial(2002, 12, 31) Then
            Return 647.79
        End If

        Select Case Mansione


            Case AltraAmm, DirigSco
                Return 0

            Case Else
                ' questa RIGA Aumento assegno funzione correttamente
                Select Case DataCalcolo
                    ' Select Case with To includes both ends, so 19/9/1992 and DataFine95
                    ' themselves both qualify.
                    Case DateSerial(1992, 9, 19) To DataFine95
                        Return 240000
                End Select

                Return 0
        End Select

    End Function
    ''' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '
    '       CONTRATTO 2016-2017
    '       Compenso aggiuntivo
    '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public Function ImpCompAggiuntivo(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, ByVal annoRif As Integer) As Decimal
        ' NOVATA CONTRATTO 01/07/1999------------------------------
        On Error GoTo L2

        ' Zero before 1/7/1999 and for DirigSco. Otherwise returns the Importo of the
        ' CompensoAggiuntivo row for the role's level, with anno not above Classe, whose
        ' DataInizio is the latest not after DataCalcolo. No match gives 0. On error, ShowError is
        ' called and execution resumes at the next statement.
        If DataCalcolo < DateSerial(1999, 7, 1) Then

            Return 0
        End If
        If Mansione = DirigSco Then
            Return 0
        End If
        Dim dds As DataView
        Dim svs As Decimal
        Dim livello As Byte
        Dim SvsMem As Decimal
        Dim Filtro As String
        Dim Ordine As String

        livello = LivelloStipendio(Mansione)
        Dim rows() As DataRow
        Dim i As Integer

        ' anno <= Classe accepts any row whose class threshold has been reached, not only an exact
        ' match. A Classe with no row of its own therefore falls back to rows of lower classes.
        Filtro = "anno <= " & Classe & " and livello =" & livello & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Ordine = "DataInizio ASC"

        ' Rows are sorted ascending on DataInizio, so Last() is the row with the most recent start
        ' date among the matches.
        rows = (DsStipendi.Tables("CompensoAggiuntivo").Select(Filtro, Ordine))
        If rows.Length > 0 Then
            Return rows.Last()("Importo")
        Else
            Return 0
        End If

        dds = New DataView
        dds.Table = DsStipendi.Tables("CompensoAggiuntivo")
        dds.RowFilter = Filtro

        If dds.Count > 0 Then
            i = dds.Count
            SvsMem = CType(dds(i - 1)("Importo"), Decimal)
            svs = SvsMem
            Return svs
        Else
            svs = 0
            Return svs

        End If

L2:
        ShowError()
        Resume Next

    End Function
    ''' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '
    '       CONTRATTO 2019
    '       Elemento perequativo
    '       VALIDITA' : 2019-2021
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function ImpElementoPerequativo(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, ByVal annoRif As Integer) As Decimal
        ' NOVATA CONTRATTO 2018-2020------------------------------
        On Error GoTo L0

        ' Same lookup as ImpCompAggiuntivo, run on the ElementoPerequativo table. In force from
        ' 1/4/2018; earlier dates and DirigSco give 0.
        If DataCalcolo < DateSerial(2018, 4, 1) Then
            Return 0
        End If
        If Mansione = DirigSco Then
            Return 0
        End If
        Dim svs As Decimal
        Dim livello As Byte
        livello = LivelloStipendio(Mansione)
        Dim Filtro As String
        Dim Ordine As String
        Dim rows() As DataRow

        Filtro = "anno <= " & Classe & " and livello =" & livello & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Ordine = "DataInizio ASC"

        rows = (DsStipendi.Tables("ElementoPerequativo").Select(Filtro, Ordine))
        If rows.Length > 0 Then
            svs = (rows.Last()("Importo"))
            Return svs

        End If
        svs = 0

        Return svs
L0:
        ShowError()
        Resume Next

    End Function

    '   ''''''''''''''''''''''''''''''''      
    '   Vacanza contrattuale e Aumenti periodici
    '   ''''''''''''''''''''''''''''''''      
    Public Function VacanzAumento(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, ByRef TipoAumento As String) As Decimal
        ' Returns the yearly amount, the monthly Importo times 12, of the VacaAumenti row in force
        ' on DataCalcolo. TipoAumento returns a label for the row's kind. Example: a row with
        ' Importo 15 and TipoAumento "Va" gives 180 and "Vacanza Contr.".
        On Error GoTo L0
        Dim dataInizio As Date
        Dim Livello As Byte
        Dim PercentoAUcc As Decimal
        Dim TipoAum As String
        Dim Filtro As String
        Dim rows() As DataRow
        Livello = LivelloStipendio(Mansione)

        ' pare che sino al 1995 compreso 
        ' vengano passati gli scatti ma non i livelli retributivi 
        ' che rimangono fermi a quelli del 1995
        If DataCalcolo < DateSerial(1995, 9, 1) Then Classe = 0
        ' pare che dopo l'anno 2008 anche gli scatti sono sospesi
        If DataCalcolo >= DateSerial(2008, 7, 1) Then Classe = 0


        ' Classe has just been set to 0 before 1/9/1995 and from 1/7/2008, so in those periods
        ' only rows with anno 0 match. Unlike the other lookups, the row must also still be in
        ' force: datatermine has to be strictly after DataCalcolo.
        Filtro = "anno <= " & Classe & " and livello = " & Livello & " and datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and datatermine >#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        ' No sort order is given, so Last() takes the last matching row in the order Select
        ' returns them.
        rows = (DsStipendi.Tables("VacaAumenti").Select(Filtro))
        ' When nothing matches, TipoAumento is cleared and the result is 0.
        If rows.Length <= 0 Then
            MsgBar("Nessuna data trovata in compenso aggiuntivo", 0)
            VacanzAumento = 0
            TipoAumento = ""
            Exit Function
        End If
        dataInizio = rows.Last()("dataInizio")
        TipoAum = rows.Last()("TipoAumento")

        ' Importo is treated as a monthly value and made yearly here.
        PercentoAUcc = rows.Last()("Importo") * 12

        ' "AuNo" keeps the amount but with an empty label. Any unknown code returns 0, also with
        ' an empty label.
        Select Case TipoAum
            Case "Au"
                TipoAumento = "Aumento"
            Case "Va"
                TipoAumento = "Vacanza Contr."
            Case "AuNo"
                TipoAumento = ""
            Case Else
                TipoAumento = ""
                Return 0
        End Select

        VacanzAumento = PercentoAUcc
        Exit Function

L0:
        ShowError()
        Resume Next
    End Function
    ''''''''''''''''''''''''''''''''
    '   CONTINGENZA
    ''''''''''''''''''''''''''''''''
    Public Function ImpContingenza(ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date, Optional ByRef Stato As Integer = 0) As Decimal
        ' Only role codes 0 to Inferm are accepted; any other code sets Stato to -1. DirigSco from
        ' 1/1/2002 sets Stato to 1. On every other path Stato keeps whatever the caller passed.
        If CodiceMansione < 0 Or CodiceMansione > Inferm Then
            Stato = -1
            Return 0
        End If
        If CodiceMansione = DirigSco And DataCalcolo >= DateSerial(2002, 1, 1) Then
            Stato = 1
            Return 0
        End If

        Dim contMem As Integer
        Dim Livello As Integer
        Dim dds As DataView
        Dim Filtro As String

        Livello = LivelloStipendio(CodiceMansione)

        contMem = 0
        dds = New DataView(DsStipendi.Tables("Contingenza"))

        ' anno is always 0 here, so the class plays no part. An unknown role gives level -1 in the
        ' filter.
        Filtro = "anno = " & contMem & " and livello =" & Livello & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        dds.RowFilter = Filtro
        If dds.Count > 0 Then
            Dim i As Integer
            ' Sorting ascending and reading index Count - 1 picks the latest start date. The
            ' monthly Importo is then multiplied by 12, so 50 gives 600.
            dds.Sort = "DataInizio"
            i = dds.Count
            Return dds(i - 1)("Importo") * 12
        End If
        Return 0

    End Function
    ''' <summary>
    ''' The check Anno + 1 &lt;= 0 rejects an Anno of -1 or less; Anno 0 is allowed. DirigSco after
    ''' DataFine2001 also gets 0, with a message.
    ''' </summary>
    Public Function ImpStipendi(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date) As Decimal
        On Error GoTo L0
        Dim Stipendio As Decimal = 0
        Dim Livello As Integer
        Dim Filtro As String
        Dim Ordine As String
        Dim rows() As DataRow
        If Anno + 1 <= 0 Then
            MsgBar("Errore nella ricerca degli stipendi", 0)
            Return 0
        End If

        If CodiceMansione = DirigSco And DataCalcolo > DataFine2001 Then
            MsgBar("Stipendi dirigenti non presenti", 0)
            Return 0
        End If

        Livello = LivelloStipendio(CodiceMansione)


        ' anno must equal Anno exactly, unlike the <= Classe match in ImpCompAggiuntivo. The
        ' amount is returned as stored, without the times-12 step used by ImpContingenza.
        Filtro = "anno = " & Anno & " and livello =" & Livello & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Ordine = "DataInizio ASC"

        rows = (DsStipendi.Tables("Stipendi").Select(Filtro, Ordine))
        If rows.Length > 0 Then
            Stipendio = rows.Last()("Importo")
            Return Stipendio
        End If
        Stipendio = 0
        Return Stipendio
L0:
        ShowError()
        Resume Next

    End Function
    ''' <summary>
    ''' On every call, loads all of four deduction tables plus the distinct start dates of each. It
    ''' then picks from each table the bracket for DataCalcolo and ImportoCor, and writes monthly
    ''' amounts into DetLav, DetMoglie, DetFigli and DetFam. Returns False if loading fails or if
    ''' the work, spouse or children date list is empty. Otherwise returns True, even when no
    ''' bracket matched.
    ''' </summary>
    Friend Function ImpDetrazioni(ByVal DataCalcolo As Date, ByVal ImportoCor As Long, ByRef DetMoglie As Single, ByRef DetFigli As Single, ByRef DetFam As Single, ByRef DetLav As Single) As Boolean
        ' *  Funzione che calcola le detrazioni a cui il dipendente
        ' *  ha diritto in funzione della data e dell'importo riferiti al
        ' *  conguaglio. Esamina le varie tabelle e assegna i dati opportuni
        ' *  tale funzione era utilizzata fi 2007
        ' *  INPUT: DataCalcolo (solitamente 01/01 imposte)
        ' *                importo riferito al conguaglio
        ' *  OUTPUT:  Detrazione moglie
        ' *                detrazione figli
        ' *                Detrazione lavoro (pensione)

        Dim ImportoFin As Decimal
        Dim datacorrente As Decimal
        Dim NumeroFigli As Integer
        Dim DatoConiuge As Integer
        Dim Giorno As Integer
        Dim DsDetrazioni As DataSet
        Dim dbCOMMANDdETRAZIONIlAV00 As System.Data.OleDb.OleDbCommand
        Dim daDetrazioniLav00 As OleDb.OleDbDataAdapter
        Dim OleDbdATEEEeTRAZIONI As System.Data.OleDb.OleDbCommand
        Dim daDateDetrazioni As System.Data.OleDb.OleDbDataAdapter
        Dim dbCOMMANDdETRAZIONIMOGLIE As System.Data.OleDb.OleDbCommand
        Dim daDetrazioniMoglie As System.Data.OleDb.OleDbDataAdapter
        Dim dbCOMMANDdateMOGLIE As System.Data.OleDb.OleDbCommand
        Dim daDateDetrazioniMoglie As System.Data.OleDb.OleDbDataAdapter
        Dim dbCOMMANDdETRAZIONIFIGLI As OleDb.OleDbCommand
        Dim daDetrazioniFigli As System.Data.OleDb.OleDbDataAdapter
        Dim dbCOMMANDdateFIGLI As OleDb.OleDbCommand
        Dim daDateDetrazioniFigli As System.Data.OleDb.OleDbDataAdapter
        Dim dbCOMMANDdETRAZIONIfAMILIARI As OleDb.OleDbCommand
        Dim daDetrazioniAltriFam As System.Data.OleDb.OleDbDataAdapter
        Dim dbCOMMANDdatefAMILIARI As OleDb.OleDbCommand
        Dim daDateDetrazioniFami As System.Data.OleDb.OleDbDataAdapter
        Dim DetrazioneMoglie As Decimal
        Dim DetrazioneFigli As Decimal

        Dim StringaDati As String

        ImportoFin = ImportoCor
        ' datacorrente holds the amount, not a date. ImportoCor is a Long, so the text placed in
        ' the filter has no decimal separator.
        datacorrente = ImportoFin

        DsDetrazioni = New DataSet

        StringaDati = "SELECT  *  From DetrazioniLavoro  ORDER BY Datainizio,ImportoFinale"
        dbCOMMANDdETRAZIONIlAV00 = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetrazioniLav00 = New OleDb.OleDbDataAdapter(dbCOMMANDdETRAZIONIlAV00)

        StringaDati = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
        OleDbdATEEEeTRAZIONI = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDateDetrazioni = New System.Data.OleDb.OleDbDataAdapter(OleDbdATEEEeTRAZIONI)

        StringaDati = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio,ImportoFinale"
        dbCOMMANDdETRAZIONIMOGLIE = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetrazioniMoglie = New OleDb.OleDbDataAdapter(dbCOMMANDdETRAZIONIMOGLIE)

        StringaDati = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        dbCOMMANDdateMOGLIE = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDateDetrazioniMoglie = New System.Data.OleDb.OleDbDataAdapter(dbCOMMANDdateMOGLIE)

        StringaDati = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        dbCOMMANDdETRAZIONIFIGLI = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetrazioniFigli = New OleDb.OleDbDataAdapter(dbCOMMANDdETRAZIONIFIGLI)

        StringaDati = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        dbCOMMANDdateFIGLI = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDateDetrazioniFigli = New OleDb.OleDbDataAdapter(dbCOMMANDdateFIGLI)

        StringaDati = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        dbCOMMANDdETRAZIONIfAMILIARI = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetrazioniAltriFam = New OleDb.OleDbDataAdapter(dbCOMMANDdETRAZIONIfAMILIARI)

        StringaDati = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        dbCOMMANDdatefAMILIARI = New System.Data.OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDateDetrazioniFami = New OleDb.OleDbDataAdapter(dbCOMMANDdatefAMILIARI)

        Try
            ' The connection is opened explicitly around the fills and closed in Finally, whether
            ' they succeed or fail.
            CnIrpef.Open()
            daDetrazioniLav00.Fill(DsDetrazioni, "DetrazioniLav")
            daDateDetrazioni.Fill(DsDetrazioni, "DateDetrazioniLav")

            daDetrazioniMoglie.Fill(DsDetrazioni, "DetrazioniMoglie")
            daDateDetrazioniMoglie.Fill(DsDetrazioni, "DateDetrazioniMoglie")

            daDetrazioniFigli.Fill(DsDetrazioni, "DetrazioniFigli")
            daDateDetrazioniFigli.Fill(DsDetrazioni, "DateDetrazioniFigli")

            daDetrazioniAltriFam.Fill(DsDetrazioni, "DetrazioniAltriFam")
            daDateDetrazioniFami.Fill(DsDetrazioni, "DateDetrazioniAltriFam")


        Catch ex As Exception
            ImpDetrazioni = False
            Exit Function
        Finally
            CnIrpef.Close()
        End Try

        ' se non viene recuperato nessun file
        If DsDetrazioni.Tables("DateDetrazioniLav").Rows.Count = 0 _
        Or DsDetrazioni.Tables("DateDetrazioniMoglie").Rows.Count = 0 Then
            ImpDetrazioni = False
            Exit Function
        End If
        ' se non vengono tovati figli
        If DsDetrazioni.Tables("DateDetrazioniFigli").Rows.Count = 0 Then
            ImpDetrazioni = False
            Exit Function
        End If

        Giorno = DataCalcolo.Day
        Dim detabt As Single
        Dim AltriFam As Integer
        Dim rowdettAltriFami() As DataRow

        Dim DeterminazioneWhere As String
        ' A bracket matches when it started on or before DataCalcolo and ImportoIniziale <= amount
        ' < ImportoFinale. Example: an amount of 12000 matches a 10000 to 15000 bracket but not a
        ' 15000 to 20000 one.
        DeterminazioneWhere = "Datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and  ImportoFinale > " & datacorrente & _
                            " and  ImportoIniziale <= " & datacorrente & ""

        Dim rowLav() As DataRow
        Dim RowMoglie() As DataRow
        Dim rowDetrFigli() As DataRow

        ' Select Detrazioni Lavoro e Pensione
        rowLav = DsDetrazioni.Tables("DetrazioniLav").Select(DeterminazioneWhere)
        ' Select has no sort here, so Last() depends on the row order of the filled table, which
        ' the query sorts by Datainizio then ImportoFinale. The yearly amount is divided by 12.
        ' When nothing matches, DetLav keeps the caller's value.
        If rowLav.Length > 0 Then DetLav = rowLav.Last()("importodetrazione") / 12

        ' Select Detrazione Coniuge
        RowMoglie = DsDetrazioni.Tables("DetrazioniMoglie").Select(DeterminazioneWhere)
        If RowMoglie.Length > 0 Then DetrazioneMoglie = RowMoglie.Last()("detrazionemoglie")

        rowDetrFigli = DsDetrazioni.Tables("DetrazioniFigli").Select(DeterminazioneWhere)
        If rowDetrFigli.Length > 0 Then DetrazioneFigli = rowDetrFigli.Last()("detrazionefiglio")

        ' DetFam is written only when the other-family table has rows. It is NumeroAltriFam times
        ' the monthly amount, and detabt stays 0 when no bracket matched.
        If DsDetrazioni.Tables("DetrazioniAltriFam").Rows.Count > 0 Then
            rowdettAltriFami = DsDetrazioni.Tables("DetrazioniAltriFam").Select(DeterminazioneWhere)
            If rowdettAltriFami.Length > 0 Then detabt = rowdettAltriFami.Last()("importodetrazione") / 12
            AltriFam = DatiAnagrafe.NumeroAltriFam
            DetFam = AltriFam * detabt
        End If

        DatoConiuge = DatiAnagrafe.DatoConiuge
        NumeroFigli = DatiAnagrafe.NumeroFigliMag3
        ' DatoConiuge 0 gives the full spouse deduction. DatoConiuge 1 gives none and, from 2002,
        ' halves the children count with CInt, which rounds halves to even: 3 children become 2,
        ' and 5 also become 2.
        If DatoConiuge = 0 Then
            DetMoglie = DetrazioneMoglie / 12
        ElseIf DatoConiuge = 1 Then
            DetMoglie = 0
            If DataCalcolo >= DateSerial(2002, 1, 1) Then NumeroFigli = CInt(NumeroFigli / 2)
        ElseIf DatoConiuge = 2 Then
            DetMoglie = 0
            ' With DatoConiuge 2 the first child takes the spouse deduction, and before 2002 the
            ' remaining children count double. Example: with 3 children before 2002, DetFigli is
            ' the spouse amount / 12 plus 4 child amounts / 12; from 2002 it adds 2 child amounts
            ' instead.
            If NumeroFigli > 0 Then
                ' al primo figlio spetta la detrazione del coniuge
                DetFigli = DetrazioneMoglie / 12
                If DataCalcolo < DateSerial(2002, 1, 1) Then
                    NumeroFigli = (NumeroFigli - 1) * 2
                Else
                    NumeroFigli = NumeroFigli - 1
                End If
            End If
        End If
        ' += adds onto DetFigli. In the DatoConiuge 2 case with children it adds to the spouse
        ' share just set; otherwise it adds to the caller's value, so callers must pass 0 to get
        ' this call's amount alone. Other DatoConiuge values leave DetMoglie unchanged and count
        ' every child once.
        DetFigli += NumeroFigli * DetrazioneFigli / 12
        ImpDetrazioni = True

    End Function
    ''' <summary>
    ''' Same loading and bracket choice as ImpDetrazioni, with three differences. Amounts inside a
    ''' bracket are scaled by where ImportoCor falls in it. The spouse deduction has a floor and the
    ''' children deduction a multi-child scaling. TipoLavoro "Pensione" reads DetrazioniPensioni
    ''' instead of DetrazioniLavoro. Returns False only when loading fails, which is reported
    ''' through MostraErrore, or when both the work and spouse date lists are empty.
    ''' </summary>
    Friend Function ImpDetrazioni2007(ByVal DataCalcolo As Date, ByVal ImportoCor As Long, ByRef DetMoglie As Single, ByRef DetFigli As Single, ByRef DetFam As Single, ByRef DetLav As Single, Optional ByRef TipoLavoro As String = "") As Boolean
        ' * Funzione che calcola le detrazioni a cui il dipendente
        ' *  ha diritto in funzione della data e dell'importo riferiti
        ' *  al conguaglio. Esamina le varie tabelle e assegna
        ' *  i dati opportuni
        ' * INPUT: DataCalcolo (solitamente 01/01 imposte)
        ' *                importo riferito al conguaglio
        ' *                tipo di lavoro (lavoro o pensione)
        ' * OUTPUT:  Detrazione moglie
        ' *                detrazione figli
        ' *                detrazione altri familiari
        ' *                Detrazione lavoro (pensione)

        Dim ImportoFin As Decimal    ' Importo finale
        Dim datacorrente As Decimal
        Dim desunoLav As Single
        Dim desunoMoglie As Single
        Dim desuno As Single

        Dim DsDettrazioni As DataSet

        Dim DvDetLav As DataView
        Dim DvDetMoglie As DataView
        Dim DvDetFigli As DataView
        Dim DvDetAltri As DataView

        Dim NumeroFigli As Integer
        Dim DetrazioneMinimaMoglie As Decimal

        Dim DetrazioneMoglie As Single
        Dim DetrazioneFigli As Single

        Dim AltriFam As Integer

        Dim StringaOrder1 As String
        Dim Importo1 As Decimal
        Dim Importo2 As Decimal

        Dim DatoConiuge As Integer
        Dim FatCoefficiente As Single
        Dim cmd As OleDb.OleDbCommand
        Dim cmd1 As OleDb.OleDbCommand
        Dim cmd2 As OleDb.OleDbCommand
        Dim cmd3 As OleDb.OleDbCommand
        Dim cmd4 As OleDb.OleDbCommand
        Dim cmd5 As OleDb.OleDbCommand
        Dim daDetLav As OleDb.OleDbDataAdapter
        Dim daDatesLav As OleDb.OleDbDataAdapter
        Dim daDetMoglie As OleDb.OleDbDataAdapter
        Dim daDatesMoglie As OleDb.OleDbDataAdapter
        Dim daDetFigli As OleDb.OleDbDataAdapter
        Dim daDatesFigli As OleDb.OleDbDataAdapter
        Dim daDetAltri As OleDb.OleDbDataAdapter
        Dim daDatesAltrif As OleDb.OleDbDataAdapter

        ImportoFin = ImportoCor
        datacorrente = ImportoFin

        Dim StringaDati As String
        DatoConiuge = DatiAnagrafe.DatoConiuge

        NumeroFigli = DatiAnagrafe.NumeroFigliMag3
        ' AltriFam comes from NumeroFamiliari here, not from NumeroAltriFam as in ImpDetrazioni.
        AltriFam = DatiAnagrafe.NumeroFamiliari
        ' FatCoefficiente 1 grants the spouse deduction and 0 withholds it. DatoConiuge 2 with
        ' children also moves the first child into the spouse slot. DatoConiuge 2 without
        ' children, or any other value, leaves FatCoefficiente at its default of 0.
        If DatoConiuge = 0 Then
            FatCoefficiente = 1
        ElseIf DatoConiuge = 1 Then
            FatCoefficiente = 0
        ElseIf DatoConiuge = 2 And NumeroFigli > 0 Then
            ' al primo figlio spetta la detrazione del coniuge
            FatCoefficiente = 1
            NumeroFigli = NumeroFigli - 1
            If NumeroFigli < 0 Then NumeroFigli = 0
        End If

        DsDettrazioni = New DataSet
        daDetLav = New OleDb.OleDbDataAdapter
        daDatesLav = New OleDb.OleDbDataAdapter


        ' Any other TipoLavoro, including the default empty string, reads DetrazioniLavoro.
        If TipoLavoro = "Pensione" Then
            StringaDati = "SELECT  *  From DetrazioniPensioni  ORDER BY Datainizio, ImportoFinale"
            Dim cmdDet As OleDb.OleDbCommand = New OleDb.OleDbCommand(StringaDati, CnIrpef)
            daDetLav.SelectCommand = cmdDet

            StringaDati = "SELECT DISTINCT Datainizio From DetrazioniPensioni  ORDER BY Datainizio"
            Dim cmdDate As OleDb.OleDbCommand = New OleDb.OleDbCommand(StringaDati, CnIrpef)
            daDatesLav.SelectCommand = cmdDate
        Else
            StringaDati = "SELECT  *  From DetrazioniLavoro  ORDER BY Datainizio, ImportoFinale"
            Dim cmdDet As OleDb.OleDbCommand = New OleDb.OleDbCommand(StringaDati, CnIrpef)
            daDetLav.SelectCommand = cmdDet

            StringaDati = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
            Dim cmdDate As OleDb.OleDbCommand = New OleDb.OleDbCommand(StringaDati, CnIrpef)
            daDatesLav.SelectCommand = cmdDate
        End If

        StringaDati = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio, ImportoFinale"
        cmd2 = New OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetMoglie = New OleDb.OleDbDataAdapter(cmd2)

        StringaDati = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        cmd3 = New OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDatesMoglie = New OleDb.OleDbDataAdapter(cmd3)

        StringaDati = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        cmd4 = New OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetFigli = New OleDb.OleDbDataAdapter(cmd4)

        StringaDati = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        cmd5 = New OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDatesFigli = New OleDb.OleDbDataAdapter(cmd5)

        StringaDati = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        cmd = New OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDetAltri = New OleDb.OleDbDataAdapter(cmd)


        StringaDati = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        cmd1 = New OleDb.OleDbCommand(StringaDati, CnIrpef)
        daDatesAltrif = New OleDb.OleDbDataAdapter(cmd1)

        Try
            CnIrpef.Open()
            daDetLav.Fill(DsDettrazioni, "DetrazioniLav")
            daDatesLav.Fill(DsDettrazioni, "DateDetrazioniLav")

            daDetMoglie.Fill(DsDettrazioni, "DetrazioniMoglie")
            daDatesMoglie.Fill(DsDettrazioni, "DateDetrazioniMoglie")

            daDetFigli.Fill(DsDettrazioni, "DetrazioniFigli")
            daDatesFigli.Fill(DsDettrazioni, "DateDetrazioniFigli")

            daDetAltri.Fill(DsDettrazioni, "DetrazioniAltriF")
            daDatesAltrif.Fill(DsDettrazioni, "dateDetrazioniAltriF")

        Catch ex As Exception
            MostraErrore(ex, "Calcolo Detrazioni", "")
            ImpDetrazioni2007 = False
            Exit Function
        Finally
            CnIrpef.Close()
        End Try

        ' '''''''''''''''''''''''''''''''''''''''''''''''''

        DvDetLav = New DataView(DsDettrazioni.Tables("DetrazioniLav"))
        Dim DvDateLav As New DataView(DsDettrazioni.Tables("DateDetrazioniLav"))
        Dim NumelDateLav As Integer = DvDateLav.Count
        DvDetMoglie = New DataView(DsDettrazioni.Tables("DetrazioniMoglie"))
        Dim dvDatesMoglie As New DataView(DsDettrazioni.Tables("DateDetrazioniMoglie"))
        Dim NumelDateMoglie As Integer = dvDatesMoglie.Count

        DvDetFigli = New DataView(DsDettrazioni.Tables("DetrazioniFigli"))
        Dim DvDatesFigli As New DataView(DsDettrazioni.Tables("DateDetrazioniFigli"))
        Dim NumeldateFigli As Integer = DvDatesFigli.Count

        DvDetAltri = New DataView(DsDettrazioni.Tables("DetrazioniAltriF"))
        Dim dvDatesAltrif As New DataView(DsDettrazioni.Tables("dateDetrazioniAltriF"))
        Dim NumeldateAltrIF As Integer = dvDatesAltrif.Count
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '   determinazione dei filtri di selezione
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim DeterminazioneWhere As String = "Datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and  ImportoFinale > " & datacorrente & _
                            " and  ImportoIniziale <= " & datacorrente & ""

        StringaOrder1 = "DataInizio ASC"

        ' If only one of the two lists is empty, the function continues, and the children and
        ' other-family amounts are still computed.
        If NumelDateLav = 0 And NumelDateMoglie = 0 Then
            ImpDetrazioni2007 = False
            Exit Function
        End If

        DetrazioneMinimaMoglie = 0
        If NumelDateLav > 0 Then
            ' DETRAZIONE ANNUA LAVORO
            Dim rowdetlav() As DataRow

            ' Sorted ascending by DataInizio, so Last() is the most recent bracket among the
            ' matches.
            rowdetlav = DsDettrazioni.Tables("DetrazioniLav").Select(DeterminazioneWhere, StringaOrder1)

            If rowdetlav.Length > 0 Then
                DetLav = rowdetlav.Last()("importodetrazione")
                DetrazioneMinimaMoglie = rowdetlav.Last()("DetrazioneMinima")

                Importo1 = CDec(rowdetlav.Last()("ImportoFinale"))
                Importo2 = CDec(rowdetlav.Last()("importoiniziale"))
                ' The filter guarantees importoiniziale <= ImportoCor < ImportoFinale, so the
                ' divisor is positive and desunoLav lies in (0, 1]: 1 at the bracket's start, near
                ' 0 at its end. Example: bracket 10000 to 20000, amount 15000, importodetrazione
                ' 1200 and DetrazioneMinima 0 give (0 + 1200 * 0.5) / 12 = 50.
                desunoLav = (Importo1 - CDec(ImportoCor)) / (Importo1 - Importo2)
                ' The row's DetrazioneMinima is added unscaled on top of the scaled deduction.
                DetLav = (DetrazioneMinimaMoglie + DetLav * desunoLav) / 12

            End If
        End If
        ' Skipped when FatCoefficiente is 0; DetMoglie then keeps the caller's value.
        If NumelDateMoglie > 0 And FatCoefficiente > 0 Then
            ' Select Detrazione Coniuge
            Dim rowdetMoglie() As DataRow
            rowdetMoglie = DsDettrazioni.Tables("DetrazioniMoglie").Select(DeterminazioneWhere, StringaOrder1)

            If rowdetMoglie.Length > 0 Then
                DetrazioneMinimaMoglie = rowdetMoglie.Last()("DetrazioneMinima")


                Importo1 = rowdetMoglie.Last()("ImportoFinale")

                Importo2 = rowdetMoglie.Last()("importoiniziale")
                DetrazioneMoglie = rowdetMoglie.Last()("detrazionemoglie")
                desunoMoglie = (Importo1 - CDec(ImportoCor)) / (Importo1 - Importo2)

                DetrazioneMoglie = DetrazioneMoglie * desunoMoglie
                ' The scaled spouse amount never drops below the row's DetrazioneMinima. Example:
                ' detrazionemoglie 800 with fraction 0.25 gives 200; a minimum of 300 raises it to
                ' 300, so DetMoglie becomes 25.
                If DetrazioneMoglie < DetrazioneMinimaMoglie Then
                    DetrazioneMoglie = DetrazioneMinimaMoglie
                End If

                DetMoglie = FatCoefficiente * DetrazioneMoglie / 12

            End If
        End If
        '

        If NumeldateFigli > 0 And NumeroFigli > 0 Then
            ' ''''''''''''''''''''''''''''''''''''''''''''''
            ' DETRAZIONE FIGLI
            ' ''''''''''''''''''''''''''''''''''''''''''''''''

            Dim rowDetFigli() As DataRow

            rowDetFigli = DsDettrazioni.Tables("DetrazioniFigli").Select(DeterminazioneWhere, StringaOrder1)

            ' ''''''''''''''''''''''''''''''''''''
            ' L'ultimo record contiene il dato corretto per il return

            If rowDetFigli.Length > 0 Then
                DetrazioneFigli = rowDetFigli.Last()("detrazionefiglio")
                Importo1 = CDec(rowDetFigli.Last()("ImportoFinale"))

                Importo2 = CDec(rowDetFigli.Last()("importoiniziale"))

                desuno = 1
                ' With one child, desuno stays 1. With more, the bracket's upper bound is raised
                ' by 15000 per extra child, and the fraction, clamped to 0..1, falls as ImportoCor
                ' grows. Example: ImportoFinale 95000, 3 children and amount 50000 give (95000 +
                ' 30000 - 50000) / 125000 = 0.6.
                If NumeroFigli > 1 Then
                    desuno = CDec((Importo1 + 15000 * (NumeroFigli - 1) - ImportoCor) / (Importo1 + 15000 * (NumeroFigli - 1)))
                    If desuno > 1 Then
                        desuno = 1
                    ElseIf desuno < 0 Then
                        desuno = 0

                    End If
                End If
                ' NumeroFigli here already excludes any child moved into the spouse slot.
                DetFigli = NumeroFigli * DetrazioneFigli * desuno / 12
            End If

        End If
        ' Runs whenever the date list has rows, so with AltriFam 0 and a matching bracket DetFam
        ' becomes 0.
        If NumeldateAltrIF > 0 Then
            ' ''''''''''''''''''''''''''''''''''''''''''''''
            '    DETRAZIONE ALTRI FAMILIARI
            ' ''''''''''''''''''''''''''''''''''''''''''''''
            Dim rowdettAltri() As DataRow
            Dim detabt As Single


            rowdettAltri = DsDettrazioni.Tables("DetrazioniAltriF").Select(DeterminazioneWhere, StringaOrder1)

            ' ''''''''''''''''''''''''''''''''''''
            ' L'ultimo record contiene il dato corretto per il return

            If rowdettAltri.Length > 0 Then
                detabt = rowdettAltri.Last()("detrazionealtri")
                ' The yearly detrazionealtri is made monthly and multiplied by the number of other
                ' family members.
                DetFam = AltriFam * detabt / 12

            End If

        End If
        DsDettrazioni.Dispose()
        DvDetAltri.Dispose()
        DvDetAltri.Dispose()

        DvDateLav.Dispose()
        dvDatesAltrif.Dispose()

        DvDetMoglie.Dispose()
        DvDetFigli.Dispose()

        dvDatesMoglie.Dispose()
        DvDatesFigli.Dispose()

        DvDetAltri.Dispose()
        dvDatesAltrif.Dispose()

        ' Returns True even when no bracket matched; outputs with no match keep their incoming
        ' values.
        ImpDetrazioni2007 = True

    End Function
    ''' <summary>
    ''' Returns the Funzione row's Importo for the exact anno and the role's level with the latest
    ''' start date, only for dates from 1/1/1989 to DataFine95. Each Exit Function reached before an
    ''' assignment returns the Decimal default, 0.
    ''' </summary>
    Public Function ImpFunzione(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date) As Decimal
        ' assegno funzione
        ' Conglobato 1986 + 01/89-09/90	+ 01/90-08/91 + 01/91-08/92	
        On Error GoTo L0

        Dim Livello As Integer
        Dim Filtro As String
        Dim Ordine As String
        Dim rows() As DataRow
        If Anno + 1 <= 0 Then

            Exit Function
        End If

        If DataCalcolo > DataFine95 Then Exit Function
        If DataCalcolo < DateSerial(1989, 1, 1) Then Exit Function

        Livello = LivelloStipendio(CodiceMansione)

        Filtro = "anno = " & Anno & " and livello =" & Livello & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Ordine = "DataInizio ASC"

        rows = (DsStipendi.Tables("Funzione").Select(Filtro, Ordine))
        If rows.Length > 0 Then
            Return rows.Last()("Importo")
        End If
        Return 0
L0:
        ShowError()
        Resume Next

    End Function

    '''''''''''''''''''''''''''''''''''''''
    '   Ore della mansione
    '''''''''''''''''''''''''''''''''''''''
    Public Function Oremansione(ByVal CodiceMansione As Integer) As Integer
        ' Accepts codes 0 to DocRelELe and looks up TabMansione by primary key, which Rows.Find
        ' requires the table to have. Returns OreMansione; a code out of range or without a row
        ' gives 0 and a MsgBar message.
        Dim RowMans As DataRow
        If CodiceMansione < 0 Or CodiceMansione > DocRelELe Then
            MsgBar("Errore: Manca il codice della Mansione", 0)
            Oremansione = 0
            Exit Function
        End If
        RowMans = DsArcPensDip.Tables("TabMansione").Rows.Find(CodiceMansione)
        If Not RowMans Is Nothing Then
            Oremansione = RowMans("OreMansione")
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            Oremansione = 0

        End If
        Exit Function
    End Function
    ''' <summary>
    ''' Returns -1, with a message, when the code has no TabMansione row. ImpContingenza and
    ''' ImpStipendi then put level -1 into their filters.
    ''' </summary>
    Public Function LivelloStipendio(ByVal CodiceMansione As Integer) As Integer
        Dim RowMans As DataRow

        RowMans = DsArcPensDip.Tables("TabMansione").Rows.Find(CodiceMansione)
        If Not RowMans Is Nothing Then
            LivelloStipendio = RowMans("LivelloStipendio")
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            LivelloStipendio = -1
        End If

    End Function
    ''' ''''''''''''''''''''''''''''''''''''''''''
    '''     confronto nuova gestione 06/2019
    ''''''''''''''''''''''''''''''''''''''''''
    Public Sub DatiMansione(ByVal CodiceMansione As Integer, ByRef NomeMansione As String, Optional ByRef OrarioMansione As String = "", Optional ByRef TipoMansione As String = "")
        ' Fills name, hours and type for a role through ByRef parameters. A code out of range only
        ' produces a message: the lookup still runs, and a code that has a row is filled normally.
        ' When no row is found, the outputs keep the caller's values. OreMansione is converted to
        ' String for OrarioMansione, and a null TipoMansione becomes "".
        Dim RowMans As DataRow
        Try
            If CodiceMansione.ToString = "" Then
                MsgBar("Errore: Manca il codice della Mansione", 0)

                Exit Sub
            End If

            If CodiceMansione < 0 Or CodiceMansione > SetPub Then
                MsgBar("Errore: Codice Mansione errato", 0)
            End If
            RowMans = DsArcPensDip.Tables("TabMansione").Rows.Find(CodiceMansione)
            If Not RowMans Is Nothing Then
                NomeMansione = RowMans("NomeMansione")
                OrarioMansione = RowMans("OreMansione")
                If Not IsDBNull(RowMans("TipoMansione")) Then
                    TipoMansione = RowMans("TipoMansione")
                Else
                    TipoMansione = ""
                End If
            Else
                MsgBar("Errore nel codice della Mansione", 0)
            End If

        Catch ex As Exception
            MostraErrore(ex, CStr(0), "")
        End Try

        Exit Sub
    End Sub
    ''' <summary>
    ''' Reads NomeMotivazione from TabMotivazione_Archivio by primary key. Returns False only when
    ''' an exception is caught. An unknown code shows a message, leaves Nomemotivazione unchanged
    ''' and still returns True.
    ''' </summary>
    Public Function DatiMotivazione(ByVal CodiceMotivazione As Integer, ByRef Nomemotivazione As String) As Boolean
        Dim RowMotiv As DataRow
        Try
            If CodiceMotivazione.ToString = "" Then
                MsgBar("Errore: Manca il codice della Mansione", 0)
                DatiMotivazione = False
                Exit Function
            End If

            RowMotiv = VbAvvioPensione.DsCarriera.TabMotivazione_Archivio.Rows.Find(CodiceMotivazione)
            If Not RowMotiv Is Nothing Then
                Nomemotivazione = RowMotiv("NomeMotivazione")
            Else
                MsgBar("Errore nel codice della Mansione", 0)


            End If

        Catch ex As Exception
            MostraErrore(ex, "Trova Dati Motivazione", "")

            DatiMotivazione = False

            Exit Function
        End Try
        DatiMotivazione = True
        Exit Function

    End Function
    ''' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   ELEMENTO AD PERSONAM
    ''' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function ImpAdPersona(ByVal DataCalcolo As Date, Optional ByVal Stato As Integer = 0) As Decimal
        ' Always 0, whatever date and Stato are passed.
        Return 0
    End Function
    ''' <summary>
    ''' Returns the role name as text, or "" with a message when TabMansione has no row for the
    ''' code.
    ''' </summary>
    Public Function BakNomeMansione(ByVal Codice As Integer) As String
        Dim RowMans As DataRow

        RowMans = DsArcPensDip.Tables("TabMansione").Rows.Find(Codice)
        If Not RowMans Is Nothing Then
            Return RowMans("NomeMansione").ToString
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            BakNomeMansione = ""
        End If
        Exit Function
    End Function
End Module
