' Moves employee pension records between the shared VbAvvioPensione datasets and the working
' objects they hold, mainly DatiAnagrafe. Loading finds an Anagrafe row by its seven-character
' code and rebuilds the working objects. It then copies the fields and period rows in and asks the
' period calculator to recalculate. Saving picks or asks for a code, copies the working fields
' back through CaricaDati and pushes the tables through the shared data adapters, opening and
' closing CnPensDip around each push. The code "NESSUNO" is handled as a placeholder record, and
' other routines read rate and index tables, fill requirement tables and export backups.
Option Strict Off
Option Explicit On
Imports System.IO
Module VBLeggeArchivi
    ''' <summary>
    ''' Looks the code up with Rows.Find, which searches the primary key of the in-memory Anagrafe
    ''' table, not the database. A match returns True. No match runs the empty branch and falls off
    ''' the end, so the function returns the Boolean default False. DefinisciCodiceSalvataggio and
    ''' CreaNuovoCodice read False as "this code is free".
    ''' </summary>
    Friend Function ControllaMemorizzazioneCodice(ByVal Codice As String) As Boolean


        If VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(Codice) Is Nothing Then

        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' Proposes a free seven-character code from the current DatiAnagrafe name: two letters
    ''' followed by today's OLE Automation day number, upper-cased and cut to seven characters. On
    ''' success it returns True with the code in _CodiceTrovato. When no two letters can be taken,
    ''' _CodiceTrovato is emptied and False is returned. When every letter variant is taken, False
    ''' is returned and _CodiceTrovato is left as passed. Only in-memory rows are checked, through
    ''' ControllaMemorizzazioneCodice.
    ''' </summary>
    Friend Function DefinisciCodiceSalvataggio(ByRef _CodiceTrovato As String,
                                                      ByVal _CodicePresente As String) As Boolean

        Dim ConCognome As String
        Dim ConNome As String
        Dim CodiceApplicazione As String
        Dim Anno As String
        Dim DataCorrente As DateTime
        Dim PrimeDueLettere As String

        Dim elta As Integer
        Dim ee As Exception
        Dim IndiceChr As Short

        ' EliminaApostrofoDaNome takes its argument ByRef. The extra parentheses pass copies, so
        ' DatiAnagrafe.Cognome and Nome keep their text, and the cleaned text (no spaces,
        ' apostrophes or dots) is used below.
        ConCognome = EliminaApostrofoDaNome((VbAvvioPensione.DatiAnagrafe.Cognome))
        ConNome = EliminaApostrofoDaNome((VbAvvioPensione.DatiAnagrafe.Nome))

        ' The joined length is zero only when surname and name are both empty.
        ' EliminaApostrofoDaNome also returns "" when its argument is Nothing, because Replace
        ' then throws and is caught. So a missing surname ends here or in the next test.
        If (ConCognome & ConNome).Length <= 0 Then
            _CodiceTrovato = ""
            Return False
        End If

        ' An empty surname cannot give a code, so the function returns False before First is
        ' called outside the Try.
        If ConCognome.Length = 0 Then
            _CodiceTrovato = ""
            Return False
        End If
        ' First on a String yields a Char; assigning it to this String gives a one-character
        ' string holding the surname's first letter.
        PrimeDueLettere = ConCognome.First
        Try
            ' With an empty name, First throws InvalidOperationException. The empty Catch keeps
            ' the single letter, and the loop below completes it from the surname. Example:
            ' surname "Rossi" with name "Mario" gives "RM"; surname "Rossi" with no name gives
            ' "R", then "RO".
            PrimeDueLettere = PrimeDueLettere & ConNome.First

        Catch ee
        End Try

        elta = 0
        ' The loop pads a one-letter result from the surname. elta starts at 0 and is raised
        ' before use, so the surname character at index 1 is appended. A surname of two characters
        ' or fewer cannot be padded: "Li" with no name returns False rather than repeating a
        ' letter.
        Do While PrimeDueLettere.Length <> 2
            If PrimeDueLettere.Length > 2 Then
                PrimeDueLettere = PrimeDueLettere.Substring(1)
            ElseIf PrimeDueLettere.Length < 2 Then
                If ConCognome.Length > 2 Then
                    elta = elta + 1
                    PrimeDueLettere = PrimeDueLettere & ConCognome.Substring(elta, 1)
                Else
                    _CodiceTrovato = ""
                    Return False
                End If
            End If

        Loop

        ' DataCurrente keeps today's date for the variant loop below, and Anno holds the same day
        ' as an OLE Automation serial. A date without time is a whole-number Double, so ToString
        ' yields digits only, five of them for present-day dates. Two letters plus five digits
        ' give exactly the seven characters that SalvaDipende and CreaNuovoCodice demand.
        DataCorrente = Today
        Anno = Today.ToOADate.ToString
        ' UCase turns lower-case name letters into capitals so they match stored codes, and
        ' Substring(0, 7) keeps the first seven characters. Example: letters "Rm" with serial
        ' digits "ddddd" give "RMddddd".
        CodiceApplicazione = UCase(PrimeDueLettere & Anno).Substring(0, 7)
        ' A free code is returned at once. A taken one falls through to the variant search, which
        ' keeps the first letter and the day digits.
        If ControllaMemorizzazioneCodice(CodiceApplicazione) = False Then

            _CodiceTrovato = CodiceApplicazione
            Return True
        Else

        End If


        Dim LettIniziale As String
        Dim LettFinale As String
        ' LettIniziale stays fixed for every variant; LettFinale is replaced on each pass of the
        ' loop below.
        LettIniziale = PrimeDueLettere.Substring(0, 1)
        LettFinale = PrimeDueLettere.Substring(1, 1)

        ' 65 and 90 are the character codes of "A" and "Z". The first pass rechecks the code
        ' already found to be taken. Each later pass replaces the second letter with the character
        ' of IndiceChr, from "A" to "Z". After "Z" has been tried the search stops and returns False.
        IndiceChr = 64
        Do
            If ControllaMemorizzazioneCodice(CodiceApplicazione) = False Then
                _CodiceTrovato = CodiceApplicazione
                Return True
            End If

            If IndiceChr < 90 Then
                IndiceChr = IndiceChr + 1
            ElseIf IndiceChr >= 90 Then
                Exit Do
            End If
            LettFinale = Chr(IndiceChr)
            ' Each variant is rebuilt from DataCorrente, so all candidates keep the same layout.
            ' For "RM" plus digits they run "RA…", "RB…" up to "RZ…", at most 27 lookups counting
            ' the first recheck.
            CodiceApplicazione = UCase(LettIniziale & LettFinale & DataCorrente.ToOADate.ToString).Substring(0, 7)
        Loop
        ' Reached only when all 26 letter variants of today's code are taken. CreaNuovoCodice then
        ' offers an empty default, because it passed an empty string and nothing was assigned.
        Return False
    End Function
    ''' <summary>
    ''' Strips spaces, apostrophes and dots, writes the result back into the ByRef argument and also
    ''' returns it. Example: "A'B C.D" becomes "ABCD". A Nothing argument makes Replace throw; the
    ''' error is shown through MostraErrore and "" is returned.
    ''' </summary>
    Private Function EliminaApostrofoDaNome(ByRef _DatoCorrente As String) As String

        Dim _DatoOriginale As String
        _DatoOriginale = _DatoCorrente

        Try
            _DatoCorrente = _DatoCorrente.Replace(" ", "")
            _DatoCorrente = _DatoCorrente.Replace("'", "")
            _DatoCorrente = _DatoCorrente.Replace(".", "")

        Catch ex As Exception
            MostraErrore(ex, "Elimina Apostrofo", "")
            Return ""
        End Try

        Return _DatoCorrente

    End Function

    ''' <summary>
    ''' Resets the application to a blank record. It clears the computed and pension datasets and
    ''' removes any "NESSUNO" placeholder through CancellaDipende, which also deletes that Anagrafe
    ''' row in the database. It then replaces each working object with a new instance and refreshes
    ''' the forms and menus. If any step throws, the function returns False after MostraErrore, and
    ''' the steps already done stay done.
    ''' </summary>
    Friend Function CreaNuovoDipende() As Boolean

        Try
            ' mnuNuovo is checked while the reset runs and unchecked near the end, so an exception
            ' in between leaves it checked.
            MdiFrmBase.mnuNuovo.Checked = True

            VbAvvioPensione.DsCalcoli.Clear()
            VbAvvioPensione.DsPensione.Clear()

            CancellaDipende("NESSUNO")


            ' The old objects are set to Nothing before the new ones are made. Nothing below can
            ' then reach the previous record's objects through VbAvvioPensione.
            VbAvvioPensione.DatiAnagrafe = Nothing
            VbAvvioPensione.DatiPensione = Nothing


            VbAvvioPensione.CAV_Eta = Nothing
            VbAvvioPensione.CAV_TabellaDatiUtili = Nothing
            VbAvvioPensione.CAV_DatePensionamento = Nothing


            VbAvvioPensione.CAV_Eta = New VbClassiPensione.ClsEta
            VbAvvioPensione.CAV_TabellaDatiUtili = New CslTabellaDatiUtiliPensione
            VbAvvioPensione.CAV_DatePensionamento = New ClsDatePensionamento

            VbAvvioPensione.DatiAnagrafe = New ClsAnagrafe
            VbAvvioPensione.DatiPensione = New ClsPensione

            ' The data-utili table is attached before DatiIniziali runs, the same order
            ' LeggeDipende uses, where the link is made before any field is filled.
            VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.TabellaDatiUtili = VbAvvioPensione.DsCalcoli.DatiUtiliPensione


            VbAvvioPensione.DatiAnagrafe.DatiIniziali()

            FrmAnagrafe.AggiornaControlli()
            FrmServiziUtiliPensione.Dispose()
            FrmServiziRuolo.Dispose()

            ' Panel 2 of the status bar shows the current code; SalvaDipende sets it the same way
            ' after saving under a new code.
            MdiFrmBase.BarraStato.Panels(2).Text = VbAvvioPensione.DatiAnagrafe.CodiceDipende

            ScrivePensSET()
            MdiFrmBase.mnuNuovo.Checked = False
            MdiFrmBase.MnuSalvaConNome.Enabled = False
            MdiFrmBase.CKTuttoContributivo.Checked = False
            Dim MessaggioBase As String = ""
            Dim MsgLivello As Short = 0
            ' MsgBar receives an empty message at level 0, the same call SalvaDipende makes once
            ' its first push succeeds.
            MsgBar(MessaggioBase, MsgLivello)
            FrmAnagrafe.TxtCognome.Focus()

            Return True
        Catch ex As Exception
            MostraErrore(ex, "Crea Nuovo ", "")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Asks the user for a seven-character code, offering the code proposed by
    ''' DefinisciCodiceSalvataggio, or an empty box when none was found. The return type is not
    ''' declared, so it returns an Object holding True or False. NuovoCodice is set only on True.
    ''' FlagSovrascrivere tells whether the code already exists in Anagrafe and the user agreed to
    ''' overwrite it.
    ''' </summary>
    Friend Function CreaNuovoCodice(ByRef NuovoCodice As String, ByRef FlagSovrascrivere As Boolean)

        FlagSovrascrivere = False
        Dim MsgIstruz As String
        Dim MsgTitolo As String
        Dim CodiceDati As String = ""
        Dim PromptPrecedente As String = ""
        Dim CodiceCorrente As String
        MsgIstruz = "Immettere il codice,  deve essere di 7 caratteri"
        MsgTitolo = "Immissione codice"

        Call DefinisciCodiceSalvataggio(PromptPrecedente, CodiceDati)

        Do
            ' InputBox returns "" both for Cancel and for an empty entry, so either one ends the
            ' dialog with False. UCase makes the comparisons with stored codes and with "NESSUNO"
            ' independent of case.
            CodiceCorrente = UCase(InputBox(MsgIstruz, MsgTitolo, PromptPrecedente))


            If CodiceCorrente = "" Then
                Return False
            End If
            Dim stile As MsgBoxStyle
            Dim Msg As String
            Dim livello As Short

            ' The placeholder code is refused by blanking it. The blank then fails the length test
            ' below, so a "too short" message follows and the next prompt starts empty.
            If CodiceCorrente = "NESSUNO" Then
                Msg = "Valore non consentito"
                livello = 0
                MsgBar(Msg, livello)
                CodiceCorrente = ""

            End If
            ' With exactly seven characters, a free code ends the loop and a taken one leads to
            ' the overwrite question.
            If Len(CodiceCorrente) = 7 Then
                If ControllaMemorizzazioneCodice(CodiceCorrente) = False Then
                    Exit Do
                End If

                MsgIstruz = "  Codice in memoria  " & vbCr & vbCr & "  Sovrascrivere ?   "
                MsgTitolo = "Attenzione"

                stile = MsgBox(MsgIstruz, MsgBoxStyle.YesNo, MsgTitolo)

                ' stile holds the MsgBox result. MsgBoxStyle.YesNo is 4 and AbortRetryIgnore is 2,
                ' so their Or is 6, the value of MsgBoxResult.Yes. Yes sets FlagSovrascrivere and
                ' leaves the loop; No prompts again with the same code as the default.
                If stile = (MsgBoxStyle.YesNo Or MsgBoxStyle.AbortRetryIgnore) Then
                    FlagSovrascrivere = True
                    Exit Do
                End If
            ElseIf Len(CodiceCorrente) > 7 Then
                Msg = "ERRORE: Codice troppo lungo"
                livello = 0
                MsgBar(Msg, livello)
                ' A long entry is cut to its first seven characters and offered back as the
                ' default. It is accepted only when the user confirms it on the next pass.
                ' Example: "RM123456" comes back as "RM12345".
                CodiceCorrente = CodiceCorrente.Substring(0, 7)
            ElseIf Len(CodiceCorrente) < 7 Then
                Msg = "ERRORE: Codice troppo corto"
                livello = 0
                MsgBar(Msg, livello)
            End If
            PromptPrecedente = CodiceCorrente
        Loop

        ' The loop ends only through Exit Do with a seven-character code, so this test holds on
        ' every way out of the loop.
        If CodiceCorrente > "" And Len(CodiceCorrente) = 7 Then
            NuovoCodice = CodiceCorrente
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Loads the record with the given code from the in-memory Anagrafe table into a new
    ''' ClsAnagrafe, then loads its period rows and service descriptions and recalculates. The code
    ''' is matched against the table's primary key; the database is not read here. The function
    ''' returns False with a message when the code is empty, the table has no rows or the code is
    ''' absent, and True otherwise.
    ''' </summary>
    Friend Function LeggeDipende(ByVal CodiceDipende As String) As Boolean

        ' With On Error Resume Next, any statement that throws is skipped and the rest still runs.
        ' The function can therefore return True with some fields left at their ClsAnagrafe
        ' defaults.
        On Error Resume Next
        If CodiceDipende = "" Then
            MsgBox("Errore: Impossibile caricare i dati, codice non fornito", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If
        Dim RigaAnagrafe As DataRow
        Dim Errore As Boolean
        Dim QueryServiziRuolo As String
        Dim RigheServizi() As DataRow
        Dim RigaCorrente As DataRow
        Dim DatoRicercato As String
        Dim LimiteCiclo1 As Integer
        Dim IndiceRuolo As Integer
        Dim LimiteCiclo As Short
        Dim IndiceServizi As Integer

        If VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Count = 0 Then
            DatoRicercato = "Errore: Impossibile caricare i dati, nessun dato in memoria 00"
            LimiteCiclo = 0
            MsgBar(DatoRicercato, LimiteCiclo)
            Return False
        End If
        RigaAnagrafe = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(CodiceDipende)
        If RigaAnagrafe Is Nothing Then
            DatoRicercato = "Errore: Impossibile caricare i dati, codice non presente  01"
            LimiteCiclo = 0
            MsgBar(DatoRicercato, LimiteCiclo)
            Return False

        End If

        ' The working objects are discarded and rebuilt, and the computed and career tables are
        ' emptied. Nothing of the previously loaded record carries into this one.
        VbAvvioPensione.DatiAnagrafe = Nothing

        VbAvvioPensione.CAV_Eta = Nothing
        VbAvvioPensione.CAV_TabellaDatiUtili = Nothing
        VbAvvioPensione.CAV_DatePensionamento = Nothing


        VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Clear()
        VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Clear()

        VbAvvioPensione.CAV_Eta = New VbClassiPensione.ClsEta
        VbAvvioPensione.CAV_TabellaDatiUtili = New CslTabellaDatiUtiliPensione
        VbAvvioPensione.CAV_DatePensionamento = New ClsDatePensionamento

        VbAvvioPensione.DatiAnagrafe = New ClsAnagrafe
        ' The lookup tables are attached before any field is set. CalcolaInquadramentoIniziale is
        ' called only after the career dates and the pre-role and military periods have been
        ' copied.
        VbAvvioPensione.DatiAnagrafe.C_Carriera.TabellaMansione = VbAvvioPensione.DsArcPensDip.TabMansione
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.TabellaDatiUtili = VbAvvioPensione.DsCalcoli.DatiUtiliPensione
        ' These text columns go through ToString, so a null column gives "" instead of an error.
        ' Unlike most fields below, the next few columns are assigned without an IsNull check.
        VbAvvioPensione.DatiAnagrafe.CodiceDipende = RigaAnagrafe.Item("CodiceLavoratore").ToString
        VbAvvioPensione.DatiAnagrafe.Cognome = RigaAnagrafe.Item("Cognome").ToString
        VbAvvioPensione.DatiAnagrafe.Nome = RigaAnagrafe.Item("Nome").ToString
        VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = RigaAnagrafe.Item("CodicePensione").ToString
        VbAvvioPensione.DatiAnagrafe.DatoConiuge = RigaAnagrafe.Item("codice_Coniuge")
        VbAvvioPensione.DatiAnagrafe.NumeroAltriFam = RigaAnagrafe.Item("Altrifamiliari")
        VbAvvioPensione.DatiAnagrafe.NumeroFigliMag3 = RigaAnagrafe.Item("figlimaggiori3anni")
        VbAvvioPensione.DatiAnagrafe.NumeroFigliMin3 = RigaAnagrafe.Item("figliminori3anni")
        VbAvvioPensione.DatiAnagrafe.Sesso = RigaAnagrafe.Item("Sesso")
        VbAvvioPensione.DatiAnagrafe.DataNascitaP() = RigaAnagrafe.Item("Datanascita")

        ' Optional columns are copied only when not null. An absent value leaves whatever the new
        ' ClsAnagrafe gave the property.
        If RigaAnagrafe.IsNull("DataImmissioneGiuridica") = False Then VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP = RigaAnagrafe.Item("DataImmissioneGiuridica")
        If RigaAnagrafe.IsNull("DataImmissioneEconomica") = False Then VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomicaP = RigaAnagrafe.Item("DataImmissioneEconomica")
        If RigaAnagrafe.IsNull("DataRicostruzioneCarriera") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita = RigaAnagrafe.Item("DataRicostruzioneCarriera")
        If RigaAnagrafe.IsNull("GiorniPreruolo") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniPreruolo = RigaAnagrafe.Item("GiorniPreruolo").ToString
        If RigaAnagrafe.IsNull("MesiPreruolo") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiPreruolo = RigaAnagrafe.Item("MesiPreruolo").ToString

        If RigaAnagrafe.IsNull("AnniPreruolo") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniPreruolo = RigaAnagrafe.Item("AnniPreruolo").ToString

        If RigaAnagrafe.IsNull("GiorniMilitare") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniMilitare = RigaAnagrafe.Item("GiorniMilitare").ToString
        If RigaAnagrafe.IsNull("MesiMilitare") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiMilitare = RigaAnagrafe.Item("MesiMilitare").ToString

        If RigaAnagrafe.IsNull("AnniMilitare") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniMilitare = RigaAnagrafe.Item("AnniMilitare").ToString

        If RigaAnagrafe.IsNull("CodiceMansioneImmissione") = False Then VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = CType(RigaAnagrafe.Item("CodiceMansioneImmissione").ToString, Short)
        ' CodicePensione was already set above through ToString, which gives "" for a null column.
        ' This second copy writes only when the column holds a value.
        If RigaAnagrafe.IsNull("CodicePensione") = False Then VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = RigaAnagrafe.Item("CodicePensione").ToString

        If RigaAnagrafe.IsNull("DataInizioContributivo") = False Then

            If IsDate(RigaAnagrafe.Item("DataInizioContributivo")) Then VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = RigaAnagrafe.Item("DataInizioContributivo")
        End If
        ' And does not short-circuit, so both tests run. IsDate of DBNull is False, so a null
        ' value still skips the assignment.
        If RigaAnagrafe.IsNull("DataInizioTfr") = False And IsDate(RigaAnagrafe.Item("DataInizioTFR")) Then
            VbAvvioPensione.DatiAnagrafe.DataInizioTFR = RigaAnagrafe.Item("DataInizioTfr")
        End If

        If RigaAnagrafe.IsNull("CKOrfanoDiGuerra") = False Then VbAvvioPensione.DatiAnagrafe.OrfanoGuerra = RigaAnagrafe.Item("CKOrfanoDiGuerra")


        If RigaAnagrafe.IsNull("Mesiconvenzionali") = False Then VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon = RigaAnagrafe.Item("Mesiconvenzionali")

        If RigaAnagrafe.IsNull("MeseCalcoloStipendio") = False Then VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = RigaAnagrafe.Item("MeseCalcoloStipendio").ToString

        If RigaAnagrafe.IsNull("AnnoCalcoloStipendio") = False Then
            ' Years of 1980 or earlier are ignored and the property keeps its default. Option
            ' Strict Off lets the column value be compared with the number directly.
            If RigaAnagrafe.Item("AnnoCalcoloStipendio") > 1980 Then VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = RigaAnagrafe.Item("AnnoCalcoloStipendio")
        End If


        If RigaAnagrafe.IsNull("MesePensione") = False Then VbAvvioPensione.DatiAnagrafe.MesePensione() = RigaAnagrafe.Item("MesePensione").ToString


        If RigaAnagrafe.IsNull("AnnoPensione") = False Then
            If RigaAnagrafe.Item("AnnoPensione") > 1980 Then VbAvvioPensione.DatiAnagrafe.AnnoPensione() = RigaAnagrafe.Item("AnnoPensione")
        End If


        ' Month and year of the stored cessation date are passed in as the supplied cessation. If
        ' the resulting pension date is the day after cessation, or the supplied date is refused
        ' (DataErrata), the date is not treated as supplied.
        If RigaAnagrafe.IsNull("DataCessazione") = False And IsDate(RigaAnagrafe.Item("DataCessazione")) Then

            ' Under Option Strict Off, .month and .year are bound at run time on the Date inside
            ' the column, giving the cessation month and year as text.
            VbAvvioPensione.DatiAnagrafe.MeseCessazioneFornito() = RigaAnagrafe.Item("DataCessazione").month.ToString
            VbAvvioPensione.DatiAnagrafe.AnnoCessazioneFornito() = RigaAnagrafe.Item("DataCessazione").year.ToString
            VbAvvioPensione.DatiAnagrafe.FlagDataCessazioneFornita() = True

            If VbAvvioPensione.DatiAnagrafe.DataPensione = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro.AddDays(1) Or VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro <= VbAvvioPensione.DatiAnagrafe.DataErrata Then
                VbAvvioPensione.DatiAnagrafe.FlagDataCessazioneFornita() = False
            End If
        End If
        ' Runs after all career fields are set and before the period rows are read.
        VbAvvioPensione.DatiAnagrafe.C_Carriera.CalcolaInquadramentoIniziale()

        ' The whole code is compared, quotes doubled. DataTable comparisons ignore case unless
        ' the table's CaseSensitive is set.
        QueryServiziRuolo = "Codicelavoratore = '" & CodiceDipende.Replace("'", "''") & "'"
        ' Select returns the matching rows as an array. An empty array skips the loop and leaves
        ' the period arrays at their defaults.
        RigheServizi = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(QueryServiziRuolo)


        For Each RigaCorrente In RigheServizi

            ' CodiceDato indexes the Anni, Mesi and Giorni arrays. Validity is read for index 0
            ' and for 2 and above, never for 1. SalvaDatiUtiliPensione only writes indices 2 to
            ' 15.
            IndiceRuolo = CType(RigaCorrente.Item("CodiceDato"), Short)
            If RigaCorrente.IsNull("anni") = False Then VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(IndiceRuolo) = RigaCorrente.Item("anni")

            If RigaCorrente.IsNull("mesi") = False Then VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(IndiceRuolo) = RigaCorrente.Item("mesi")

            If RigaCorrente.IsNull("giorni") = False Then VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(IndiceRuolo) = RigaCorrente.Item("Giorni")
            If IndiceRuolo > 1 Or IndiceRuolo = 0 Then
                VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoPensione(IndiceRuolo) = RigaCorrente.Item("validopensione")
                VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoBuonuscita(IndiceRuolo) = RigaCorrente.Item("validobuonuscita")
            End If
        Next RigaCorrente

        ' Rows.Count - 3 leaves the last two rows of TipoDatiUtiliPensione out. With 18 rows, only
        ' rows 0 to 15 set a TipoServizi.
        For IndiceServizi = 0 To VbAvvioPensione.DsArcPensDip.Tables("TipoDatiUtiliPensione").Rows.Count - 3

            ' The row's CodiceDatiUtili, not its position, picks the TipoServizi slot, so the
            ' order of the table's rows does not matter.
            LimiteCiclo1 = CType(VbAvvioPensione.DsArcPensDip.Tables("TipoDatiUtiliPensione").Rows(IndiceServizi).Item("CodiceDatiUtili"), Short)
            VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.TipoServizi(LimiteCiclo1) = VbAvvioPensione.DsArcPensDip.Tables("TipoDatiUtiliPensione").Rows(IndiceServizi).Item("DescrizioneDatiUtili")

        Next IndiceServizi

        ' Both recalculations run only after every period and description is in place: the table
        ' in C_TabellaDatiUtili first, then the in-object totals.
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.Ricalcola()
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()
        Return True

L0:

        ShowError()
        Return False

    End Function
    ''' <summary>
    ''' Writes the working record to Anagrafe under CodiceDaSalvare and pushes it to the database.
    ''' When CodiceDaSovrascrivere differs and is not empty, the rows stored under that code are
    ''' copied under the new code and all five tables are pushed; for "NESSUNO" they are deleted
    ''' instead. A FlagSalvaConNome other than 0 forces a new Anagrafe row. The function returns
    ''' False with a message when validation, copying or a push fails.
    ''' </summary>
    Friend Function SalvaDipende(ByVal CodiceDaSalvare As String, ByVal CodiceDaSovrascrivere As String, Optional ByVal FlagSalvaConNome As Integer = 0) As Boolean
        Dim RigaCorrente, RigaDestinazione As DataRow
        Dim Errore As Boolean
        Dim CodiceSostituto As String
        Dim DatoLavoratore As Boolean
        Dim _DataAdded As Date


        _DataAdded = Date.Now.ToShortDateString
        ' The code must be non-empty and exactly seven characters. Each failure shows a message
        ' box and returns False before anything changes.
        If CodiceDaSalvare = "" Then

            MsgBox("Impossibile salvare: manca il codice di salvataggio", MsgBoxStyle.Exclamation, "Errore in salvataggio")
            Return False
        ElseIf Len(CodiceDaSalvare) <> 7 Then

            MsgBox("Impossibile salvare: il codice ha lunghezza errata, deve essere composto da 7 casatteri", MsgBoxStyle.Exclamation, "Errore in salvataggio")
            Return False
        End If

        Dim MessaggioBase As String
        Dim MsgLivello As Short
        ' A surname is required, except when the code being saved is the "NESSUNO" placeholder
        ' itself.
        If VbAvvioPensione.DatiAnagrafe.Cognome = "" And CodiceDaSalvare <> "NESSUNO" Then

            MsgBox("E' necessario fornire il Cognome", MsgBoxStyle.Critical, "Attenzione")
            MessaggioBase = "Dato non memorizzato"
            MsgLivello = 0
            MsgBar(MessaggioBase, MsgLivello)

            Return False
        End If

        MessaggioBase = "Salvataggio dati"
        MsgLivello = 0
        MsgBar(MessaggioBase, MsgLivello)



        CodiceSostituto = CodiceDaSalvare

        ' For the placeholder, the lookup uses "NESSUNO" instead of the new code, so the
        ' placeholder row is reused. CaricaDati then renames it, because it replaces a
        ' CodiceLavoratore equal to "NESSUNO" with CodiceDaSalvare. Example: saving "RM12345" over
        ' "NESSUNO" turns the placeholder row into RM12345.
        If CodiceDaSovrascrivere = "NESSUNO" Then CodiceSostituto = CodiceDaSovrascrivere

        Dim RigaTrovata As DataRow
        Try
            RigaTrovata = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(CodiceSostituto)
            If RigaTrovata IsNot Nothing And FlagSalvaConNome = 0 Then

                If CaricaDati(RigaTrovata, CodiceDaSalvare) = False Then
                    Return False
                End If
            Else

                ' The new row first receives the upper-cased key; for the placeholder that is
                ' "NESSUNO", which CaricaDati immediately replaces. CaricaDati runs before
                ' Rows.Add, so a failed copy leaves the table untouched. If a row with the key
                ' already exists, Rows.Add throws a constraint exception, which the Catch reports
                ' before returning False.
                RigaCorrente = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").NewRow()


                RigaCorrente("CodiceLavoratore") = UCase(CodiceSostituto)
                If CaricaDati(RigaCorrente, CodiceDaSalvare) = False Then
                    Return False
                End If
                VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Add(RigaCorrente)

            End If
        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")

            Return False

        End Try

        Try
            ' Finally closes the connection whatever happens, so each push leaves CnPensDip
            ' closed.
            If VbAvvioPensione.CnPensDip.State = ConnectionState.Closed Then VbAvvioPensione.CnPensDip.Open()
            VbAvvioPensione.DaAnagrafe.Update(VbAvvioPensione.DsArcPensDip, "Anagrafe")

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio" & ex.StackTrace, "")

            Return False

        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try
        MessaggioBase = ""
        MsgLivello = 0
        MsgBar(MessaggioBase, MsgLivello)

        ' When the code is unchanged or no source code is given, the Anagrafe push is the whole
        ' save. AcceptChanges then marks every pending row in all tables of DsArcPensDip as
        ' unchanged, including rows of tables this call did not send.
        If CodiceDaSovrascrivere = CodiceDaSalvare Or CodiceDaSovrascrivere = "" Then
            VbAvvioPensione.DsArcPensDip.AcceptChanges()
            Return True
        End If

        Dim Flag As Boolean
        Dim RichiestaQuery As String
        Dim RigheTrovate() As DataRow

        CodiceSostituto = CodiceDaSovrascrivere


        RichiestaQuery = "CodiceLavoratore = '" & CodiceSostituto.Replace("'", "''") & "'"
        ' For the placeholder, the source rows are removed in memory by CancellaDipende. That
        ' routine sends only Anagrafe to the database and then accepts all changes.
        If CodiceSostituto = "NESSUNO" Then

            CancellaDipende("NESSUNO")
            VbAvvioPensione.DsArcPensDip.AcceptChanges()
        Else
            RigheTrovate = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(RichiestaQuery)
            ' Each source row is duplicated through CaricaRiga and re-keyed to the new code. The
            ' source rows stay in place, so the source record keeps its own copy.
            For Each RigaCorrente In RigheTrovate

                RigaDestinazione = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow
                Flag = CaricaRiga(VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo"), RigaCorrente, RigaDestinazione)
                RigaDestinazione("CodiceLavoratore") = CodiceDaSalvare
                VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(RigaDestinazione)
            Next
            RigheTrovate = VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo").Select(RichiestaQuery)
            For Each RigaCorrente In RigheTrovate

                RigaDestinazione = VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo").NewRow
                Flag = CaricaRiga(VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo"), RigaCorrente, RigaDestinazione)
                RigaDestinazione("CodiceLavoratore") = CodiceDaSalvare
                VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo").Rows.Add(RigaDestinazione)
            Next
            RigheTrovate = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(RichiestaQuery)
            For Each RigaCorrente In RigheTrovate

                RigaDestinazione = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").NewRow
                Flag = CaricaRiga(VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione"), RigaCorrente, RigaDestinazione)
                RigaDestinazione("CodiceLavoratore") = CodiceDaSalvare
                VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Rows.Add(RigaDestinazione)
            Next

            RigheTrovate = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").Select(RichiestaQuery)
            For Each RigaCorrente In RigheTrovate

                RigaDestinazione = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").NewRow
                Flag = CaricaRiga(VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali"), RigaCorrente, RigaDestinazione)
                RigaDestinazione("CodiceLavoratore") = CodiceDaSalvare
                VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").Rows.Add(RigaDestinazione)
            Next


            Try

                VbAvvioPensione.CnPensDip.Open()
                ' The five tables are pushed in order, Anagrafe first. A failure stops at the
                ' failing table: earlier tables are already stored, and the function returns False
                ' without AcceptChanges.
                VbAvvioPensione.DaAnagrafe.Update(VbAvvioPensione.DsArcPensDip, "Anagrafe")
                VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                VbAvvioPensione.DaServiziPreRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziPreRuolo")
                VbAvvioPensione.DaDatiPeriodiPensione.Update(VbAvvioPensione.DsArcPensDip, "DatiPeriodiPensione")
                VbAvvioPensione.DaCompensiMensiliTotali.Update(VbAvvioPensione.DsArcPensDip, "CompensiMensiliTotali")

            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio", "")

                Return False

            Finally
                VbAvvioPensione.CnPensDip.Close()
            End Try
        End If

        ' The working record takes the new code only after the copies are stored, and the status
        ' bar is updated to match.
        VbAvvioPensione.DatiAnagrafe.CodiceDipende() = CodiceDaSalvare
        MdiFrmBase.BarraStato.Panels(2).Text = VbAvvioPensione.DatiAnagrafe.CodiceDipende

        VbAvvioPensione.DsArcPensDip.AcceptChanges()
        Return True

    End Function
    ''' <summary>
    ''' Copies each column value of Rigacor into RigaNuova by position; both rows belong to Tabella,
    ''' so the positions match. A column that refuses its value is skipped silently, and the result
    ''' is always True.
    ''' </summary>
    Private Function CaricaRiga(ByVal Tabella As DataTable, ByVal Rigacor As DataRow, ByRef RigaNuova As DataRow) As Boolean

        Dim Colonne As Integer
        Dim IndCol As Integer

        Colonne = Tabella.Columns.Count
        For IndCol = 0 To Colonne - 1
            Try
                RigaNuova(IndCol) = Rigacor(IndCol)
            Catch ex As Exception
            End Try
        Next IndCol
        Return True

    End Function

    ''' <summary>
    ''' Appends generated rows to three DsArchivi tables: early-pension requirements per year,
    ''' old-age requirements per year and archive settings. Each requirement row carries a running
    ''' month total, so rows must be built in year order. New rows are added to whatever the tables
    ''' already hold, and the function returns True when it finishes.
    ''' </summary>
    Friend Function CaricaTabellePensione(ByVal DataPensione As Date) As Boolean

        Dim NuovoRequisito As DataRow

        Dim CodiciAnni() As Integer = {2012,
                                       2013, 2014, 2015, 2016, 2017, 2018, 2019,
                                       2020, 2021, 2022, 2023, 2024, 2025, 2026, 2027, 2028, 2029,
                                       2030, 2031, 2032, 2033, 2034, 2035, 2036, 2037, 2038, 2039, 2040}
        Dim AnniOpz() As Integer = {42, 42, 42, 42, 42, 42, 42, 42, 42,
                               43, 43, 43, 43, 43, 43, 43, 43,
                               44, 44, 44, 44, 44, 44, 44, 44, 44, 44, 44, 44}


        Dim MesiOpzione() As Integer = {1,
                                        5, 6, 6, 10, 10, 10, 10, 10,
                                        1, 1, 4, 4, 7, 7, 10, 10,
                                        0, 0, 2, 2, 4, 4, 6, 6,
                                        8, 8, 8, 8 _
                                        }
        Dim AnniOpzDonna() As Integer = {41, 41, 41, 41, 41, 41, 41, 41, 41,
                               42, 42, 42, 42, 42, 42, 42, 42,
                               43, 43, 43, 43, 43, 43, 43, 43, 43, 43, 43, 43}
        Dim AnniRiferimento() As Integer = {2012,
                                       2013, 2014, 2015, 2016, 2017, 2018, 2019,
                                       2020, 2021, 2022, 2023, 2024, 2025, 2026, 2027, 2028, 2029,
                                       2030, 2031, 2032, 2033, 2034, 2035, 2036, 2037, 2038, 2039, 2040}
        ' Monthly increase per year, matched by index with CodiciAnni: entry 0 belongs to 2012.
        Dim MesiAumento() As Integer = {0, 4, 1, 0, 4, 0, 0, 0, 0,
                                        3, 0, 3, 0, 3, 0, 3, 0,
                                        2, 0, 2, 0, 2, 0, 2, 0,
                                        0, 0, 0, 0}

        Dim MesiBase As Integer
        Dim MesiTotali As Integer
        Dim MesiDonnaTotali As Integer
        Dim NumRecord As Integer
        Dim AnniDonnaPub As Integer
        Dim AnniUomo As Integer

        AnniUomo = 42
        MesiBase = 1
        'Uomini
        MesiTotali = AnniUomo * 12 + MesiBase

        ' Worked through: 2012 adds 0, giving 505 months, 42 y 1 m (women 493, 41 y 1 m). 2013
        ' adds 4 for 509, 42 y 5 m. 2014 adds 1 for 510, 42 y 6 m. 2016 adds 4 for 514, 42 y 10 m.
        ' The \ 12 division gives the years and Mod 12 the months; CodiciAnni, AnniRiferimento and
        ' MesiAumento each hold 29 entries.
        For NumRecord = 0 To CodiciAnni.Count - 1
            MesiTotali = MesiTotali + MesiAumento(NumRecord)
            MesiDonnaTotali = MesiTotali - 12
            NuovoRequisito = VbAvvioPensione.DsArchivi.RequisitiPensioneAnticipata.NewRow
            With NuovoRequisito

                .Item("Anno") = CodiciAnni(NumRecord)
                .Item("Anno_A") = AnniRiferimento(NumRecord)
                .Item("Aumento") = MesiAumento(NumRecord)
                .Item("MesiUomoTotale_A") = MesiTotali
                .Item("AnniUomo_A") = MesiTotali \ 12
                .Item("MesiUomo_A") = MesiTotali Mod 12

                .Item("MesiDonnaTotale_A") = MesiDonnaTotali
                .Item("AnniDonna_A") = MesiDonnaTotali \ 12
                .Item("MesiDonna_A") = MesiDonnaTotali Mod 12

            End With
            VbAvvioPensione.DsArchivi.RequisitiPensioneAnticipata.Rows.Add(NuovoRequisito)

        Next NumRecord


        'SecondoRequisito

        Dim CodiciOpzo() As Integer = {2012, 2013, 2014, 2015, 2016,
                                       2017, 2018, 2019,
                                       2020, 2021, 2022, 2023, 2024,
                                       2025, 2026, 2027, 2028, 2029, 2030, 2031}

        Dim MesiAumento1() As Integer = {0, 3, 0, 0, 4,
                                        0, 0, 5,
                                         0, 0, 0, 3, 0, 3, 0, 3, 0, 0,
                                         2, 0, 2}
        Dim AnniDonnaPrivata As Integer
        ' The old-age requirement starts at 66 years, 792 months, and grows by MesiAumento1 at the
        ' same index as CodiciOpzo. Example: 2013 adds 3 for 795, 66 y 3 m; 2016 adds 4 for 799,
        ' 66 y 7 m; 2019 adds 5 for 804, 67 y 0 m. The loop covers the 20 years in CodiciOpzo.
        MesiTotali = 66 * 12
        For NumRecord = 0 To CodiciOpzo.Count - 1
            MesiTotali = MesiTotali + MesiAumento1(NumRecord)
            MesiDonnaTotali = MesiTotali - 12
            NuovoRequisito = VbAvvioPensione.DsArchivi.RequisitiPensioneVecchiaia.NewRow
            With NuovoRequisito
                .Item("Anno") = CodiciOpzo(NumRecord)
                .Item("Aumento") = MesiAumento1(NumRecord)

                .Item("AnniUomo") = MesiTotali \ 12
                .Item("MesiUomo") = MesiTotali Mod 12
                ' The public-sector women's columns receive the same years and months as the men's
                ' columns.
                .Item("AnniDonnaPub") = MesiTotali \ 12
                .Item("MesiDonnaPub") = MesiTotali Mod 12

            End With
            VbAvvioPensione.DsArchivi.RequisitiPensioneVecchiaia.Rows.Add(NuovoRequisito)
        Next NumRecord

        'Inserisce i settaggi degli archivi

        Dim CodiciSettaggio() As String = {"Stipendi", "Irpef", "ArcPensDip", "Regione", "Archivi"}
        Dim CodiciStringa() As String = {"DataBaseStipendi", "DataBaseIrpef", "DatabaseArcPensDip", "CodiceRegione", "CartellaArchivi"}
        Dim DbAssociato As String
        Dim CodiceDati As String

        ' Five settings rows are added. Only Stipendi, Irpef and ArcPensDip match a Case, so
        ' Regione and Archivi are stored with an empty Dati string.
        For NumRecord = 0 To CodiciSettaggio.Count - 1
            DbAssociato = ""
            Select Case CodiciSettaggio(NumRecord).ToString
                Case "Stipendi"
                    DbAssociato = VbAvvioPensione.DatabaseStipendi
                Case "Irpef"
                    DbAssociato = VbAvvioPensione.DatabaseIrpef
                Case "ArcPensDip"
                    DbAssociato = VbAvvioPensione.DatabaseArcPensDip

            End Select
            NuovoRequisito = VbAvvioPensione.DsArchivi.Settaggio.NewRow
            With NuovoRequisito
                .Item("Nome") = CodiciSettaggio(NumRecord)
                .Item("Nomistringhe") = CodiciStringa(NumRecord)
                .Item("Tipo") = "Stringa"
                .Item("Dati") = DbAssociato
            End With
            VbAvvioPensione.DsArchivi.Settaggio.Rows.Add(NuovoRequisito)
        Next NumRecord
        Return True

    End Function
    ''' <summary>
    ''' Copies the working record from DatiAnagrafe into an Anagrafe row, new or existing. The key
    ''' is written only when the row has none or holds "NESSUNO", so an existing record keeps its
    ''' code. Most fields are written only when they hold a usable value, and skipped fields keep
    ''' the row's previous value. DataCessazione and the three start dates are set to DBNull
    ''' instead. On any error it returns False after MostraErrore, and the row may be partly
    ''' written.
    ''' </summary>
    Friend Function CaricaDati(ByVal NuovaRiga As DataRow, ByRef CodiceDaSalvare As String) As Boolean
        Dim ee As Exception

        Try
            If NuovaRiga.IsNull("CodiceLavoratore") Then
                NuovaRiga("CodiceLavoratore") = CodiceDaSalvare

            ElseIf NuovaRiga("CodiceLavoratore") = "NESSUNO" Then
                NuovaRiga("CodiceLavoratore") = CodiceDaSalvare
            End If
            ' MeseCalcolo and AnnoCalcolo are written here, and MeseCalcoloStipendio and
            ' AnnoCalcoloStipendio below. LeggeDipende reads the *Stipendio pair, while
            ' EldazaLeggeDipende reads MeseCalcolo and AnnoCalcolo.
            NuovaRiga("MeseCalcolo") = VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio
            NuovaRiga("AnnoCalcolo") = VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio
            NuovaRiga("Cognome") = VbAvvioPensione.DatiAnagrafe.Cognome
            If VbAvvioPensione.DatiAnagrafe.Nome() > "" Then NuovaRiga("Nome") = VbAvvioPensione.DatiAnagrafe.Nome()
            If VbAvvioPensione.DatiAnagrafe.CodiceComuneNasc > "" Then NuovaRiga("Codicecomunenasc") = VbAvvioPensione.DatiAnagrafe.CodiceComuneNasc
            If IsDate(VbAvvioPensione.DatiAnagrafe.DataNascita) = True And VbAvvioPensione.DatiAnagrafe.DataNascita() > DateSerial(1900, 1, 1) Then NuovaRiga("DataNascita") = VbAvvioPensione.DatiAnagrafe.DataNascita()
            If VbAvvioPensione.DatiAnagrafe.Sesso > "" Then NuovaRiga("Sesso") = VbAvvioPensione.DatiAnagrafe.Sesso


            ' A count of zero is still written, so zero can replace a stored count; only negative
            ' counts are skipped.
            If VbAvvioPensione.DatiAnagrafe.DatoConiuge >= 0 Then NuovaRiga("codice_Coniuge") = VbAvvioPensione.DatiAnagrafe.DatoConiuge
            If VbAvvioPensione.DatiAnagrafe.NumeroAltriFam >= 0 Then NuovaRiga("Altrifamiliari") = VbAvvioPensione.DatiAnagrafe.NumeroAltriFam
            If VbAvvioPensione.DatiAnagrafe.NumeroFigliMag3 >= 0 Then NuovaRiga("figlimaggiori3anni") = VbAvvioPensione.DatiAnagrafe.NumeroFigliMag3
            If VbAvvioPensione.DatiAnagrafe.NumeroFigliMin3 >= 0 Then NuovaRiga("figliminori3anni") = VbAvvioPensione.DatiAnagrafe.NumeroFigliMin3

            ' Codes and months must be positive, and years after 1900, to be written. A zero
            ' leaves the stored column unchanged rather than clearing it.
            If VbAvvioPensione.DatiAnagrafe.CodiceTipoCessazione > 0.0 Then NuovaRiga("CodiceCessazione") = VbAvvioPensione.DatiAnagrafe.CodiceTipoCessazione

            If VbAvvioPensione.DatiAnagrafe.MesePensione() > 0.0 Then NuovaRiga("MesePensione") = VbAvvioPensione.DatiAnagrafe.MesePensione()

            If VbAvvioPensione.DatiAnagrafe.AnnoPensione() > 1900.0 Then NuovaRiga("AnnoPensione") = VbAvvioPensione.DatiAnagrafe.AnnoPensione()


            If VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio > 0.0 Then NuovaRiga("MeseCalcoloStipendio") = VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio
            If VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio > 0.0 Then NuovaRiga("AnnoCalcoloStipendio") = VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio


            ' The cessation date is stored only when it is after DataErrata, before the pension
            ' date and not the day just before it. Example: a pension date on the 1st with
            ' cessation on the previous month's last day gives DBNull. LeggeDipende treats that
            ' same pair as a date not supplied.
            If VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro > VbAvvioPensione.DatiAnagrafe.DataErrata And
                VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro.AddDays(1) <> VbAvvioPensione.DatiAnagrafe.DataPensione And
                VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro < VbAvvioPensione.DatiAnagrafe.DataPensione Then
                NuovaRiga("DataCessazione") = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
            Else
                NuovaRiga("DataCessazione") = DBNull.Value
            End If


            If VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon > 0 Then NuovaRiga("Mesiconvenzionali") = VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon
            ' The orphan flag, and OpzioneTuttoContributivo below, are written whatever their
            ' values.
            NuovaRiga("CKOrfanoDiGuerra") = VbAvvioPensione.DatiAnagrafe.OrfanoGuerra


            If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) Then NuovaRiga("DataImmissioneGiuridica") = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
            If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) Then NuovaRiga("DataImmissioneEconomica") = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
            If VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione > 0 Then NuovaRiga("CodiceMansioneImmissione") = VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione
            If VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione > "" Then NuovaRiga("CodicePensione") = VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione

            NuovaRiga("OpzioneTuttoContributivo") = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo

            ' These three dates are cleared to DBNull when not after DataErrata, unlike the
            ' skipped fields above, which keep their old value.
            If VbAvvioPensione.DatiAnagrafe.DataInizioContributivo > DataErrata Then NuovaRiga("DataInizioContributivo") = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo Else NuovaRiga("DataInizioContributivo") = DBNull.Value
            If VbAvvioPensione.DatiAnagrafe.DataInizioTFR > DataErrata Then NuovaRiga("DataInizioTfr") = VbAvvioPensione.DatiAnagrafe.DataInizioTFR Else NuovaRiga("DataInizioTfr") = DBNull.Value
            If VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermainruolo > DataErrata Then NuovaRiga("DataRicostruzioneCarriera") = VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermainruolo Else NuovaRiga("DataRicostruzioneCarriera") = DBNull.Value
            If VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniPreruolo > 0 Then NuovaRiga("GiorniPreruolo") = VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniPreruolo
            If VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiPreruolo > 0 Then NuovaRiga("MesiPreruolo") = VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiPreruolo
            If VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniPreruolo > 0 Then NuovaRiga("AnniPreruolo") = VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniPreruolo

            If VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniMilitare > 0 Then NuovaRiga("GiorniMilitare") = VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniMilitare
            If VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiMilitare > 0 Then NuovaRiga("MesiMilitare") = VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiMilitare
            If VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniMilitare > 0 Then NuovaRiga("AnniMilitare") = VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniMilitare

            If VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione.ToString > "" Then NuovaRiga("TipoCalcoloPensione") = VbAvvioPensione.DatiAnagrafe.TipoCalcoloPensione


            ' DataCalcolo has its own Try, so a failure here is reported but does not fail the
            ' whole copy.
            Try
                NuovaRiga("DataCalcolo") = Date.Today
            Catch ex As Exception
                MostraErrore(ex, "DataCalcolo", "CaricaDati")

            End Try


        Catch ex As Exception
            MostraErrore(ex, "Carica dati in riga ", "CaricaDati")
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Aggiorna i dati utili tramite i dati in memoria
    ''' </summary>
    ''' <param name="DatiUtili">Tabella in memoria che contine i valori del codice dipendente </param>
    ''' <param name="CodiceDipende">codice dipendente</param>
    ''' <remarks></remarks>
    Friend Sub LeggeDatiUtiliPensione(ByRef DatiUtili() As VBStrutture.TipoTabellaDatiPensione, ByVal CodiceDipende As String)

        ' Repeats the period part of LeggeDipende on the existing DatiAnagrafe without creating a
        ' new one. Only indices that have a row are overwritten, so other slots keep their earlier
        ' values. Any runtime error jumps to L0, which shows ShowError and resumes at the next
        ' statement, so one bad row does not stop the rest.
        On Error GoTo L0
        If CodiceDipende = "" Then
            MsgBox("Errore: Impossibile caricare i dati, codice non fornito", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Dim QueryServiziRuolo As String
        Dim RigheServizi() As DataRow
        Dim RigaCorrente As DataRow
        Dim DatoRicercato As String
        Dim LimiteCiclo1 As Integer
        Dim IndiceRuolo As Integer
        Dim LimiteCiclo As Short
        Dim IndiceServizi As Integer


        QueryServiziRuolo = "Codicelavoratore = '" & CodiceDipende.Replace("'", "''") & "'"
        RigheServizi = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(QueryServiziRuolo)


        For Each RigaCorrente In RigheServizi

            IndiceRuolo = CType(RigaCorrente.Item("CodiceDato"), Short)
            If RigaCorrente.IsNull("anni") = False Then VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(IndiceRuolo) = RigaCorrente.Item("anni")

            If RigaCorrente.IsNull("mesi") = False Then VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(IndiceRuolo) = RigaCorrente.Item("mesi")

            If RigaCorrente.IsNull("giorni") = False Then VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(IndiceRuolo) = RigaCorrente.Item("Giorni")
            If IndiceRuolo > 1 Or IndiceRuolo = 0 Then
                VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoPensione(IndiceRuolo) = RigaCorrente.Item("validopensione")
                VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoBuonuscita(IndiceRuolo) = RigaCorrente.Item("validobuonuscita")
            End If
        Next RigaCorrente

        For IndiceServizi = 0 To VbAvvioPensione.DsArcPensDip.Tables("TipoDatiUtiliPensione").Rows.Count - 3

            LimiteCiclo1 = CType(VbAvvioPensione.DsArcPensDip.Tables("TipoDatiUtiliPensione").Rows(IndiceServizi).Item("CodiceDatiUtili"), Short)
            VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.TipoServizi(LimiteCiclo1) = VbAvvioPensione.DsArcPensDip.Tables("TipoDatiUtiliPensione").Rows(IndiceServizi).Item("DescrizioneDatiUtili")

        Next IndiceServizi

        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.Ricalcola()
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()
        Exit Sub
L0:
        Select Case Err.Number
            Case Else
                ShowError()
                Resume Next
        End Select
    End Sub
    ''' <summary>
    ''' Replaces the stored period rows of the current record, using DatiAnagrafe.CodiceDipende
    ''' whatever the caller passed. It first deletes every DatiPeriodiPensione row of that code and
    ''' pushes the deletions. It then adds one row for each index from 2 to 15 with non-zero years,
    ''' months or days, and pushes again. Errors are reported through MostraErrore and do not stop
    ''' the second phase.
    ''' </summary>
    Friend Sub SalvaDatiUtiliPensione(ByVal CodiceDipende As String)
        Dim RigaNuova As DataRow
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        Dim Presente As Integer
        Dim IndiceRuolo As Integer
        Dim QueryServiziRuolo As String
        Dim DatoRicercato As String
        Dim RigheServizi() As DataRow
        Dim RigaCorrente As DataRow
        CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende


        If CodiceDipende = "" Then
            DatoRicercato = "Nessun codice scelto impossibile memorizzare"
            Dim MsgLivello As Short = 0
            MsgBar(DatoRicercato, MsgLivello)
            Exit Sub
        End If


        QueryServiziRuolo = "Codicelavoratore = '" & CodiceDipende.Replace("'", "''") & "'"
        RigheServizi = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(QueryServiziRuolo)
        If RigheServizi.Length > 0 Then
            For Each RigaCorrente In RigheServizi
                RigaCorrente.Delete()

            Next
        End If


        Try
            VbAvvioPensione.CnPensDip.Open()
            VbAvvioPensione.DaDatiPeriodiPensione.Update(VbAvvioPensione.DsArcPensDip, "DatiPeriodiPensione")
            ' AcceptChanges runs only after a successful Update, so rows that were not stored
            ' stay pending and a later save resends them.
            VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try

        ' Example: index 5 with 0 years, 3 months and 0 days gets a row holding 0, 3, 0. An index
        ' with all three at zero gets no row, so a later load leaves its slots at the new object's
        ' defaults.
        For IndiceRuolo = 2 To 15
            Presente = 0
            Anni = 0
            Mesi = 0
            Giorni = 0

            If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(IndiceRuolo, True) <> 0 Then Anni = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(IndiceRuolo, True) : Presente = 1

            If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(IndiceRuolo, True) <> 0 Then Mesi = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(IndiceRuolo, True) : Presente = 1
            If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(IndiceRuolo, True) <> 0 Then Giorni = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(IndiceRuolo, True) : Presente = 1
            If Presente > 0 Then
                RigaNuova = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").NewRow

                RigaNuova("codicelavoratore") = CodiceDipende
                RigaNuova("codicedato") = IndiceRuolo
                RigaNuova("anni") = Anni
                RigaNuova("mesi") = Mesi
                RigaNuova("giorni") = Giorni
                RigaNuova("validopensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoPensione(IndiceRuolo, True)
                RigaNuova("validobuonuscita") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.ValidoBuonuscita(IndiceRuolo, True)

                VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Rows.Add(RigaNuova)
            End If

        Next IndiceRuolo

        Try
            VbAvvioPensione.CnPensDip.Open()
            VbAvvioPensione.DaDatiPeriodiPensione.Update(VbAvvioPensione.DsArcPensDip, "DatiPeriodiPensione")
            VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")

        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Acts only on the placeholder code "NESSUNO", in any letter case; any other code returns at
    ''' once. When the placeholder row exists and Flag is 1, the user chooses between deleting it
    ''' and loading it. Unless loading was chosen, the record named in CodiceDipendeSalvatoInUscita
    ''' is loaded afterwards, provided that code is set and is not the placeholder.
    ''' </summary>
    Friend Sub CancellaArchiviAnagrafe(ByVal Codice As String, ByRef Flag As Integer)
        If Codice.ToUpper <> "NESSUNO" Then Exit Sub
        Dim RigaTrovata As DataRow
        Dim Risposta As String

        RigaTrovata = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(Codice)
        If RigaTrovata Is Nothing Then Exit Sub

        If Flag = 1 Then
            Risposta = MsgBox("Trovati dati di Backup, li cancello", MsgBoxStyle.YesNo, "Attenzione")

            ' Any answer other than Yes loads the placeholder record and ends the routine.
            If Risposta <> vbYes Then
                LeggeDipende(Codice)
                Exit Sub
            End If

            CancellaDipende(Codice)
            VbAvvioPensione.DsArcPensDip.AcceptChanges()
        End If

        If VbAvvioPensione.CodiceDipendeSalvatoInUscita > "" And VbAvvioPensione.CodiceDipendeSalvatoInUscita <> "NESSUNO" Then LeggeDipende(VbAvvioPensione.CodiceDipendeSalvatoInUscita)
    End Sub
    ''' <summary>
    ''' Deletes in memory each DatiPeriodiPensione, ServiziRuolo and Anagrafe row of the code, which
    ''' is upper-cased with its apostrophes doubled. Errors in the first two deletions are ignored.
    ''' Only the Anagrafe table is sent to the database. Returns True when no Anagrafe row matched
    ''' (nothing is sent), when the push succeeds and after a concurrency message; returns False
    ''' after any other push error.
    ''' </summary>
    Friend Function CancellaDipende(ByVal Codice As String) As Boolean

        Dim TestoConfronto As String = "CodiceLavoratore = '" & Codice.ToUpper.Replace("'", "''") & "'"
        Dim RigheTrovate() As DataRow
        Dim RigaTrovata As DataRow

        Try
            RigheTrovate = VbAvvioPensione.DsArcPensDip.DatiPeriodiPensione.Select(TestoConfronto)
            If RigheTrovate.Length > 0 Then

                For Each RigaTrovata In RigheTrovate
                    RigaTrovata.Delete()
                Next
            End If
        Catch ex As Exception

        End Try

        Try
            RigheTrovate = VbAvvioPensione.DsArcPensDip.ServiziRuolo.Select(TestoConfronto)
            If RigheTrovate.Length > 0 Then

                For Each RigaTrovata In RigheTrovate
                    RigaTrovata.Delete()
                Next
            End If
        Catch ex As Exception

        End Try
        RigheTrovate = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Select(TestoConfronto)
        If RigheTrovate.Length > 0 Then

            For Each RigaTrovata In RigheTrovate
                RigaTrovata.Delete()
            Next
            Try
                VbAvvioPensione.CnPensDip.Open()
                VbAvvioPensione.DaAnagrafe.Update(VbAvvioPensione.DsArcPensDip, "Anagrafe")
                ' AcceptChanges applies to the whole dataset. The period and service deletions
                ' above therefore lose their pending state here as well, although only Anagrafe
                ' was sent.
                VbAvvioPensione.DsArcPensDip.AcceptChanges()
                Return True
            Catch dbcEx As DBConcurrencyException
                Dim msg As String = "Concurrency violation" & vbCrLf
                ' Row(0) is the first column of the row that failed; after the message the
                ' function goes on and returns True.
                msg &= dbcEx.Row(0)
                MessageBox.Show(msg)
            Catch ex As Exception

                MostraErrore(ex, "Errore in cancella", "")
                Return False


            Finally
                VbAvvioPensione.CnPensDip.Close()
            End Try

        End If
L0:
        Return True

    End Function

    ''' <summary>
    ''' Returns the value for a year and month from IndiciIstat, multiplied by that row's
    ''' CoeffRaccordo. The year is found by primary key, and the month number is used as a column
    ''' position. When the year row is missing, or its cell is null or not positive, the value comes
    ''' from the last row whose cell in that column is not null.
    ''' </summary>
    Friend Function IndiceIstat(ByRef Anno As Integer, ByRef Mese As Integer, Optional ByRef Stato As Integer = 0) As Single


        Dim LimiteServizi As Integer
        Dim IndiceServizi As Integer
        Dim ApprendistaFinoAl As DataRow
        Dim RisultatoServizio As Single

        LimiteServizi = VbAvvioPensione.DsStipendi.Tables("IndiciIstat").Rows.Count
        ApprendistaFinoAl = VbAvvioPensione.DsStipendi.Tables("IndiciIstat").Rows.Find(Anno)

        Dim IndiceIstatFinoAl As Single
        Dim CoeffRaccordoIndiceIstat As Single
        IndiceIstatFinoAl = 1.0F
        CoeffRaccordoIndiceIstat = 1.0F
        Dim IndiceMese As Integer

        IndiceMese = Mese
        ' Example: Mese 3 reads column position 3; Mese 0 reads position 13.
        If IndiceMese = 0 Then IndiceMese = 13

        If IsNothing(ApprendistaFinoAl) = False Then
            If IsDBNull(ApprendistaFinoAl(IndiceMese)) = False Then
                IndiceIstatFinoAl = ApprendistaFinoAl(IndiceMese)
                CoeffRaccordoIndiceIstat = ApprendistaFinoAl("CoeffRaccordo")
                If IndiceIstatFinoAl > 0 Then
                    Return IndiceIstatFinoAl * CoeffRaccordoIndiceIstat
                End If
            End If
        End If


        ' The scan starts at the last row in table order and walks backwards to the first non-null
        ' cell. Example: month 12 for a year past the table's end takes the latest row whose
        ' position-12 cell holds a value.
        IndiceServizi = LimiteServizi - 1
        Do While IsDBNull(VbAvvioPensione.DsStipendi.Tables("IndiciIstat").Rows(IndiceServizi).Item(IndiceMese)) = True
            IndiceServizi = IndiceServizi - 1
        Loop

        IndiceIstatFinoAl = VbAvvioPensione.DsStipendi.Tables("IndiciIstat").Rows(IndiceServizi).Item(IndiceMese)
        CoeffRaccordoIndiceIstat = VbAvvioPensione.DsStipendi.Tables("IndiciIstat").Rows(IndiceServizi).Item("CoeffRaccordo")


        Return IndiceIstatFinoAl * CoeffRaccordoIndiceIstat
    End Function
    ''' <summary>
    ''' Reads the whole IndicePIL table from the salary database into a temporary DataSet on every
    ''' call. AddWithKey brings the key, so Find can search by Anno. Returns the year's IndicePIL
    ''' value, 1.0 when the year is absent, and 0 when the read fails, because
    ''' CoeffRaccordoIndiceIstat still holds its Single default then.
    ''' </summary>
    Friend Function PILIndice(ByRef Anno As Integer) As Single

        Dim IndiceAnno As Integer


        Const NomeTabella1 = "IndicePil"

        IndiceAnno = Anno - 1
        Dim CoeffRaccordoIndiceIstat As Single
        Dim CmdSelect1 As OleDb.OleDbCommand
        Dim DTAdapter As OleDb.OleDbDataAdapter
        Dim TabTemp As New DataSet

        Dim CommandoSQL As String = "SELECT * FROM IndicePIL  ORDER by  Anno"

        CmdSelect1 = New OleDb.OleDbCommand(CommandoSQL, VbAvvioPensione.CnStipendi)
        DTAdapter = New OleDb.OleDbDataAdapter(CmdSelect1)
        DTAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try

            VbAvvioPensione.CnStipendi.Open()
            DTAdapter.Fill(TabTemp, "IndicePIL")
        Catch ex As Exception
            Return CoeffRaccordoIndiceIstat
        Finally
            VbAvvioPensione.CnStipendi.Close()
        End Try
        Dim IndiceRigaIndiciPil As DataRow
        IndiceRigaIndiciPil = TabTemp.Tables(NomeTabella1).Rows.Find(Anno)
        If IsNothing(IndiceRigaIndiciPil) = False Then

            CoeffRaccordoIndiceIstat = IndiceRigaIndiciPil.Item("IndicePIL")
        Else
            CoeffRaccordoIndiceIstat = 1.0F
        End If
        Return CoeffRaccordoIndiceIstat

    End Function
    ''' <summary>
    ''' Reads AliquotaContributiva ordered by Anno and returns the value in the column named by Tipo
    ''' for the year. Years outside the table are clamped to the first or last year present.
    ''' Example: with rows for 1990 to 2020, 1985 reads 1990 and 2030 reads 2020. A failed read, or
    ''' an in-range year without its own row, returns 0.
    ''' </summary>
    Friend Function AliquotaContribuzione(ByVal Anno As Integer, ByVal Tipo As String) As Single

        Dim InizioServizi As Integer
        Dim FineServizi As Integer
        Dim ApprendistaFinoAl As DataRow
        Dim RisultatoServizio As Single
        Dim CmdSelect As OleDb.OleDbCommand
        Dim DTAdapter As OleDb.OleDbDataAdapter
        Dim TabTemp As New DataSet

        Dim CommandoSQL As String
        CommandoSQL = "SELECT * From AliquotaContributiva  ORDER BY Anno"

        CmdSelect = New OleDb.OleDbCommand(CommandoSQL, VbAvvioPensione.CnStipendi)
        DTAdapter = New OleDb.OleDbDataAdapter(CmdSelect)
        DTAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try

            VbAvvioPensione.CnStipendi.Open()
            DTAdapter.Fill(TabTemp, "AliquotaContributiva")
        Catch ex As Exception
            Return 0.0F
        Finally
            VbAvvioPensione.CnStipendi.Close()
        End Try
        ' The first and last rows give the range only because the query sorts by Anno.
        InizioServizi = TabTemp.Tables("AliquotaContributiva").Rows(0).Item("Anno")
        FineServizi = TabTemp.Tables("AliquotaContributiva").Rows(TabTemp.Tables("AliquotaContributiva").Rows.Count - 1).Item("Anno")

        If Anno < InizioServizi Then
            Anno = InizioServizi
        ElseIf Anno > FineServizi Then
            Anno = FineServizi

        End If
        Dim IndiceTabella As DataRow
        IndiceTabella = TabTemp.Tables("AliquotaContributiva").Rows.Find(Anno)
        If IsNothing(IndiceTabella) = False Then

            ' Under Option Strict Off the cell is converted to Single on return. A Tipo that names
            ' no column throws ArgumentException.
            AliquotaContribuzione = IndiceTabella(Tipo)
        Else
            AliquotaContribuzione = 0.0F
        End If
    End Function
    ''' <summary>
    ''' Looks up a percentage in PercentualiPrivilegiata, keyed by whole years of service, with the
    ''' remaining months choosing the column. Months of 12 or more are carried into years first, and
    ''' service above 40 years is capped at 40 years 0 months. Negative years, a failed read or a
    ''' missing year return 0.
    ''' </summary>
    Public Function ImpPercentualePrivilegiata(ByVal Anni As Integer, ByVal Mesi As Integer, ByVal Stato As Integer) As Single

        Dim CmdSelect As OleDb.OleDbCommand
        Dim DTAdapter As OleDb.OleDbDataAdapter
        Dim TabTemp As DataSet

        Dim CommandoSQL As String
        Dim IndiceAnno As Integer

        If Anni < 0 Then
            Stato = -1
            Return 0.0F
        End If
        ' Example: 20 years 14 months becomes 21 years 2 months and reads column position 3 of the
        ' 21-year row. 39 years 30 months becomes 41 years 6 months and is capped to 40 years 0
        ' months, column position 1.
        Anni = Anni + (Mesi \ 12)
        Mesi = Mesi Mod 12
        If Anni > 40 Then Anni = 40 : Mesi = 0


        TabTemp = New DataSet
        Dim IndicePrivilegiata As DataRow

        CommandoSQL = "select * from PercentualiPrivilegiata order by anni"

        CmdSelect = New OleDb.OleDbCommand(CommandoSQL, VbAvvioPensione.CnStipendi)
        DTAdapter = New OleDb.OleDbDataAdapter(CmdSelect)
        DTAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try

            VbAvvioPensione.CnStipendi.Open()
            DTAdapter.Fill(TabTemp, "PercentualiPrivilegiata")
        Catch ex As Exception
            Return 0.0F
        Finally
            VbAvvioPensione.CnStipendi.Close()
        End Try

        IndicePrivilegiata = TabTemp.Tables("PercentualiPrivilegiata").Rows.Find(Anni)
        If IsNothing(IndicePrivilegiata) = True Then
            Return 0.0F
        End If

        ' Column position Mesi + 1 is read, so months 0 to 11 map to positions 1 to 12.
        ImpPercentualePrivilegiata = IndicePrivilegiata(Mesi + 1)


    End Function
    ''' <summary>
    ''' Passes an OleDbRowUpdated event to PrintEventArgs. That routine shows the command text,
    ''' statement type, affected row count and status on the message bar in two messages.
    ''' </summary>
    Private Sub OnRigaUpdated(ByVal sender As Object, ByVal e As OleDb.OleDbRowUpdatedEventArgs)
        PrintEventArgs(e)
    End Sub
    ''' <summary>
    ''' Writes an OleDbRowUpdating event's command text, statement type and status to the console.
    ''' </summary>
    Private Sub PrintEventArgsDopo(ByVal args As OleDb.OleDbRowUpdatingEventArgs)
        Console.WriteLine("OnRowUpdating")
        Console.WriteLine("  event args: ( command=" & args.Command.CommandText & " commandType=" & CStr(args.StatementType) & " status=" & CStr(args.Status) & ")")
    End Sub

    Private Sub PrintEventArgs(ByVal args As OleDb.OleDbRowUpdatedEventArgs)
        Dim MessaggioBase As String
        Dim MsgLivello As Short
        MessaggioBase = "OnRowUpdated"
        MsgLivello = 0
        MsgBar(MessaggioBase, MsgLivello)
        MessaggioBase = "  event args: ( command=" & args.Command.CommandText & " commandType=" & CStr(args.StatementType) & " recordsAffected=" & CStr(args.RecordsAffected) & " status=" & CStr(args.Status) & ")"
        MsgLivello = 0
        MsgBar(MessaggioBase, MsgLivello)
    End Sub
    ''' <summary>
    ''' Acts only when DsArcPensDip has added or modified rows and errors at the same time. It
    ''' returns True on every path, including after a reported error.
    ''' </summary>
    Friend Function ControllaValoriCambiatiTabella() As Boolean
        Dim dsChanges As DataSet

        Try
            If VbAvvioPensione.DsArcPensDip.HasChanges(DataRowState.Added Or DataRowState.Modified) = True And VbAvvioPensione.DsArcPensDip.HasErrors = True Then

                ' Get the DataSet changes.
                dsChanges = VbAvvioPensione.DsArcPensDip.GetChanges(DataRowState.Added Or DataRowState.Modified)
                For Each Table As DataTable In dsChanges.Tables
                    If Table.HasErrors Then
                        For Each Row As DataRow In Table.Rows
                            If CType(Row("Item", DataRowVersion.Current), Integer) > 100 Then
                                Row.RejectChanges()
                                Row.ClearErrors()
                            End If
                        Next
                    End If
                Next

                dsChanges.Tables("Items").Columns.Add(New DataColumn("newColumn"))
                VbAvvioPensione.DsArcPensDip.Merge(dsChanges, False, MissingSchemaAction.Add)
                Return True
            End If
        Catch ex As Exception
            MostraErrore(ex, "Controlla Valori Cambiati", "")
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Reloads QueServiziRuolo from the queserviziruolo query of the ArcPensDip database. The old
    ''' rows are cleared first. If the table does not exist yet, Tables returns Nothing and Clear
    ''' throws NullReferenceException, so only a message is shown. Fill then creates the table with
    ''' its key through AddWithKey. Returns False when the read fails.
    ''' </summary>
    Friend Function EldazaAggiornaQueryServiziRuolo() As Boolean

        Try
            VbAvvioPensione.DsArcPensDip.Tables("QueServiziRuolo").Clear()
        Catch ex As NullReferenceException
            Dim MessaggioBase As String
            Dim MsgLivello As Short
            MessaggioBase = "Query Servizi ruolo non trovata"
            MsgLivello = 0
            MsgBar(MessaggioBase, MsgLivello)
        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")
        End Try

        Try

            Dim CommandoSql As String = "SELECT * FROM queserviziruolo"
            Dim DaComando As New OleDb.OleDbCommand(CommandoSql, VbAvvioPensione.CnPensDip)


            ' The shared adapter's SelectCommand is replaced, so later fills through
            ' DaQueServiziRuolo use this command too.
            VbAvvioPensione.DaQueServiziRuolo.SelectCommand = DaComando
            VbAvvioPensione.DaQueServiziRuolo.MissingSchemaAction = MissingSchemaAction.AddWithKey

            VbAvvioPensione.CnPensDip.Open()

            VbAvvioPensione.DaQueServiziRuolo.Fill(VbAvvioPensione.DsArcPensDip, "QueServiziRuolo")

            VbAvvioPensione.CnPensDip.Close()

        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
            Return False
        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Exports a backup to a folder the user picks. TipoFile "XML" writes the whole in-memory
    ''' DsArcPensDip. Any other value copies five tables from the ArcPensDip database into sheets of
    ''' an Excel workbook, limited to one code when Codice is given. Cancelling the folder dialog
    ''' ends with a message and writes nothing.
    ''' </summary>
    Friend Sub BackupArchivi(ByVal Codice As String, Optional ByVal TipoFile As String = "XLS")


        Dim FileBackup As String
        Dim DataCorrente As DateTime
        Dim FlagScelto As Boolean
        Dim CmdXLS As OleDb.OleDbCommand
        Dim CmdXLS1 As OleDb.OleDbCommand
        Dim CmdXLS2 As OleDb.OleDbCommand
        Dim CmdXLS3 As OleDb.OleDbCommand
        Dim CmdXLS4 As OleDb.OleDbCommand
        Dim DestinConString As String
        Dim DestinTable As String
        Dim StringaConnessione As String
        Dim SqlcreaBackupAnagrafe As String
        Dim SqlcreaBackupRuolo As String
        Dim SqlcreaBackupPreRuolo As String
        Dim SqlcreaBackupPeriod As String
        Dim SqlcreaBackupCompen As String
        Dim DsXLS As New DataSet
        Dim ConXLS As New OleDb.OleDbConnection
        Dim NomeFile As String

        DataCorrente = Date.Today.ToShortDateString

        ' The name is "Dipende_" or the given code plus "_", followed by today's day serial.
        ' Example: Codice "RM12345" gives "RM12345_" and the serial digits.
        FileBackup = "Dipende_" & DataCorrente.ToOADate.ToString
        If Codice <> "" Then
            FileBackup = Codice & "_" & DataCorrente.ToOADate.ToString
        End If


        DestinTable = "Anagrafe"
        StringaConnessione = VbAvvioPensione.CartellaArchivi
        Dim Selez2 As String = ""
        ' The code is quoted with its apostrophes doubled. LIKE without wildcard characters
        ' compares the whole value.
        If Codice <> "" Then Selez2 = " where CodiceLavoratore like '" & Codice.Replace("'", "''") & "'"
        Dim SqlcreaBackupCompensiMensiliTotali As String

        Dim CartellaArchivi As String


        Dim FolderBrowserDialog1 As New FolderBrowserDialog
        FolderBrowserDialog1.Description = "Scegliere la cartella di memorizzazione, file: " & FileBackup

        FolderBrowserDialog1.SelectedPath = VbAvvioPensione.CartellaArchivi

        If FolderBrowserDialog1.ShowDialog <> DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If
        CartellaArchivi = FolderBrowserDialog1.SelectedPath

        If TipoFile = "XML" Then
            Try
                NomeFile = CartellaArchivi & "\" & FileBackup
                ' The XML file gets no extension. It holds the in-memory data, including changes
                ' not yet pushed to the database.
                VbAvvioPensione.DsArcPensDip.WriteXml(NomeFile)
            Catch ex As Exception
                MostraErrore(ex, "Salva in XML", "")
            End Try
        Else
            DsXLS = New DataSet
            ConXLS = New OleDb.OleDbConnection
            NomeFile = CartellaArchivi & "\" & FileBackup & ".XLS"
            If File.Exists(NomeFile) Then
                Dim Risultato As MsgBoxResult
                Risultato = MsgBox("File presente, lo cancello?", MsgBoxStyle.YesNoCancel, "Attenzione")
                ' No stops the backup. Cancel keeps the old file and appends "0" to the name the
                ' export commands use, so "X_ddddd.XLS" becomes "X_ddddd0.XLS". Yes deletes the
                ' old file.
                If Risultato = vbNo Then
                    MsgBox("Salvataggio NON effettuato")
                    Exit Sub

                ElseIf Risultato = vbCancel Then
                    FileBackup = FileBackup & "0"
                Else
                    File.Delete(NomeFile)
                End If
            End If

            ' The connection points at the ArcPensDip database itself, so the XLS copy holds what
            ' is stored on disk, not unsaved in-memory edits.
            ConXLS.ConnectionString = VbAvvioPensione.StringaConPensDip

            DestinTable = "Anagrafe"
            ' SELECT … INTO with a bracketed "Excel 8.0;Database=…" target is the Jet syntax for
            ' writing to an external workbook. Each table becomes a sheet named after DestinTable.
            DestinConString = "[Excel 8.0;Database=" & CartellaArchivi & "\" & FileBackup & ".XLS" & "].[" & DestinTable & "] "
            SqlcreaBackupAnagrafe = "select *  into " & DestinConString & " from Anagrafe" & Selez2
            CmdXLS = New OleDb.OleDbCommand(SqlcreaBackupAnagrafe, ConXLS)


            DestinTable = "ServiziRuolo"
            DestinConString = "[Excel 8.0;Database=" & CartellaArchivi & "\" & FileBackup & ".XLS" & "].[" & DestinTable & "] "
            SqlcreaBackupRuolo = "Select *  into " & DestinConString & " from ServiziRuolo" & Selez2
            CmdXLS1 = New OleDb.OleDbCommand(SqlcreaBackupRuolo, ConXLS)


            DestinTable = "ServiziPreRuolo"
            DestinConString = "[Excel 8.0;Database=" & CartellaArchivi & "\" & FileBackup & ".XLS" & "].[" & DestinTable & "] "
            SqlcreaBackupPreRuolo = "Select * into " & DestinConString & " from ServiziPreRuolo" & Selez2
            CmdXLS2 = New OleDb.OleDbCommand(SqlcreaBackupPreRuolo, ConXLS)


            DestinTable = "DatiPeriodiPensione"
            DestinConString = "[Excel 8.0;Database=" & CartellaArchivi & "\" & FileBackup & ".XLS" & "].[" & DestinTable & "] "
            SqlcreaBackupPeriod = "Select *  into " & DestinConString & " from DatiPeriodiPensione" & Selez2
            CmdXLS3 = New OleDb.OleDbCommand(SqlcreaBackupPeriod, ConXLS)


            DestinTable = "CompensiMensiliTotali"
            DestinConString = "[Excel 8.0;Database=" & CartellaArchivi & "\" & FileBackup & ".XLS" & "].[" & DestinTable & "] "
            SqlcreaBackupCompensiMensiliTotali = "Select *  into " & DestinConString & " from CompensiMensiliTotali" & Selez2
            CmdXLS4 = New OleDb.OleDbCommand(SqlcreaBackupCompensiMensiliTotali, ConXLS)


            Try
                ConXLS.Open()
                ' Each table is exported in its own Try, so a failing table shows its message and
                ' the others still run. The closing message reports success either way.
                Try
                    CmdXLS.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Anagrafe ")

                End Try
                Try
                    CmdXLS1.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Ruolo ")

                End Try
                Try
                    CmdXLS2.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva PreRuolo ")

                End Try

                Try
                    CmdXLS3.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Dati Utili Pensione ")

                End Try
                Try
                    CmdXLS4.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Compensi Mensili Totali ")

                End Try

                ConXLS.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")

            Finally
                If ConXLS.State = ConnectionState.Open Then ConXLS.Close()
            End Try
            MsgBox("Salvataggio effettuato")

        End If
    End Sub

    Friend Sub LeggeBackupArchivi(ByVal Codice As String)


    End Sub
    ''' <summary>
    ''' Builds a rate in percent for the period from DataIn to DataFine. It is 1.5 for each year of
    ''' elapsed months, plus 75% of the percentage rise in the IndiceIstat value from December of
    ''' the year before DataFine to December of DataFine's year. A result of zero or less returns
    ''' 1.0.
    ''' </summary>
    Public Function TassoInteresse(ByVal DataIn As Date, ByVal DataFine As Date) As Single

        Dim AnniCorrenti As Integer
        Dim AnniPrecedenti As Integer
        Dim MesiCorrenti As Integer
        Dim MesiPrecedenti As Integer
        Dim IndiceIniziale As Single
        Dim IndiceFinale As Single
        Dim DifferenzaMesi As Integer
        Dim TassoI As Single
        AnniCorrenti = DataFine.Year
        AnniPrecedenti = AnniCorrenti - 1
        MesiPrecedenti = 12
        MesiCorrenti = 0
        ' IndiceIstat takes its arguments ByRef, and MesiCorrenti or MesiPrecedenti is passed as
        ' its Stato argument. If December of DataFine's year is not stored, IndiceIstat's backward
        ' scan may return the same December as the start value, making the index rise 0.
        IndiceIniziale = IndiceIstat(AnniPrecedenti, MesiPrecedenti, MesiCorrenti)

        MesiCorrenti = 12
        MesiPrecedenti = 0

        IndiceFinale = IndiceIstat(AnniCorrenti, MesiCorrenti, MesiPrecedenti)
        ' Counting from the day before DataIn makes a period that starts on the 1st include its
        ' own month. DataIn on the 1st of a month with DataFine anywhere in the twelfth month
        ' counted from it gives 12.
        DifferenzaMesi = DateDiff(DateInterval.Month, DataIn.AddDays(-1), DataFine)

        ' Example: 24 months with indices 100 then 102 give 1.5 × 24 / 12 = 3, plus 0.75 × 2 =
        ' 1.5, a rate of 4.5.
        TassoI = 1.5 * DifferenzaMesi / 12
        TassoI = TassoI + 0.75 * (IndiceFinale / IndiceIniziale * 100 - 100)


        If TassoI <= 0.0F Or IsDBNull(TassoI) Then
            Return 1.0F
        Else
            Return TassoI

        End If

    End Function

    ''' <summary>
    ''' Loads a record into a new ClsAnagrafe like LeggeDipende, but from a different set of
    ''' Anagrafe columns: residence, tax code, cessation code, MeseCalcolo and AnnoCalcolo, and
    ''' DataPensione. It leaves CAV_Eta, CAV_TabellaDatiUtili, CAV_DatePensionamento and the career
    ''' lookup table as they are. It reads no period rows and runs no recalculation.
    ''' </summary>
    Friend Function EldazaLeggeDipende(ByVal CodiceDipende As String) As Boolean

        ' Any error jumps to L0, which shows ShowError and resumes after the failing statement, so
        ' loading continues and True is returned.
        On Error GoTo L0
        If CodiceDipende = "" Then
            MsgBox("Errore: Impossibile caricare i dati, codice non fornito", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If
        Dim RigaAnagrafe As DataRow
        Dim Msg As String
        Dim Livello As Short


        If VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Count = 0 Then
            Msg = "Errore: Impossibile caricare i dati, nessun dato in memoria 00"
            Livello = 0
            MsgBar(Msg, Livello)
            Return False
        End If
        RigaAnagrafe = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(CodiceDipende)

        If RigaAnagrafe Is Nothing Then
            Msg = "Errore: Impossibile caricare i dati, codice non presente  01"
            Livello = 0
            MsgBar(Msg, Livello)
            Return False

        End If

        VbAvvioPensione.DatiAnagrafe = Nothing


        VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Clear()
        VbAvvioPensione.DsCarriera.Tables("DatiCarriera").Clear()


        VbAvvioPensione.DatiAnagrafe = New ClsAnagrafe

        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.TabellaDatiUtili = VbAvvioPensione.DsCalcoli.DatiUtiliPensione
        VbAvvioPensione.DatiAnagrafe.CodiceDipende = RigaAnagrafe.Item("CodiceLavoratore").ToString
        If RigaAnagrafe.IsNull("Cognome") = False Then
            VbAvvioPensione.DatiAnagrafe.Cognome = RigaAnagrafe.Item("Cognome").ToString
        End If
        If RigaAnagrafe.IsNull("Nome") = False Then
            VbAvvioPensione.DatiAnagrafe.Nome() = RigaAnagrafe.Item("Nome").ToString
        End If

        VbAvvioPensione.DatiAnagrafe.CodiceComuneNasc() = RigaAnagrafe.Item("Codicecomunenasc").ToString

        VbAvvioPensione.DatiAnagrafe.DataNascitaP() = RigaAnagrafe.Item("DataNascita")

        VbAvvioPensione.DatiAnagrafe.Sesso() = RigaAnagrafe.Item("Sesso").ToString

        If RigaAnagrafe.IsNull("Domicilio") = False Then
            VbAvvioPensione.DatiAnagrafe.Domicilio = RigaAnagrafe.Item("Domicilio").ToString
        End If
        If RigaAnagrafe.IsNull("Codicecomuneres") = False Then
            VbAvvioPensione.DatiAnagrafe.CodiceComuneRes = RigaAnagrafe.Item("Codicecomuneres").ToString
        End If
        If RigaAnagrafe.IsNull("codice_Coniuge") = False Then
            VbAvvioPensione.DatiAnagrafe.DatoConiuge() = RigaAnagrafe.Item("codice_Coniuge")
        End If
        If RigaAnagrafe.IsNull("Altrifamiliari") = False Then
            VbAvvioPensione.DatiAnagrafe.NumeroAltriFam = RigaAnagrafe.Item("Altrifamiliari")
        End If
        If RigaAnagrafe.IsNull("FigliMaggiori3anni") = False Then
            VbAvvioPensione.DatiAnagrafe.NumeroFigliMag3 = RigaAnagrafe.Item("figlimaggiori3anni")
        End If
        If RigaAnagrafe.IsNull("figliminori3anni") = False Then
            VbAvvioPensione.DatiAnagrafe.NumeroFigliMin3 = RigaAnagrafe.Item("figliminori3anni")
        End If

        If RigaAnagrafe.IsNull("CodiceFiscale") = False Then
            VbAvvioPensione.DatiAnagrafe.CodiceFiscale() = RigaAnagrafe.Item("CodiceFiscale").ToString
        End If


        If RigaAnagrafe.IsNull("CodiceCessazione") = False Then
            VbAvvioPensione.DatiAnagrafe.CodiceTipoCessazione() = RigaAnagrafe.Item("CodiceCessazione").ToString
        End If

        If RigaAnagrafe.IsNull("DataImmissioneGiuridica") = False Then VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP = RigaAnagrafe.Item("DataImmissioneGiuridica")

        If RigaAnagrafe.IsNull("DataImmissioneEconomica") = False Then VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomicaP = RigaAnagrafe.Item("DataImmissioneEconomica")

        If RigaAnagrafe.IsNull("DataRicostruzioneCarriera") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita = RigaAnagrafe.Item("DataRicostruzioneCarriera")

        If RigaAnagrafe.IsNull("GiorniPreruolo") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.GiorniPreruolo = RigaAnagrafe.Item("GiorniPreruolo").ToString
        If RigaAnagrafe.IsNull("MesiPreruolo") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.MesiPreruolo = RigaAnagrafe.Item("MesiPreruolo").ToString

        If RigaAnagrafe.IsNull("AnniPreruolo") = False Then VbAvvioPensione.DatiAnagrafe.C_Carriera.AnniPreruolo = RigaAnagrafe.Item("AnniPreruolo").ToString

        If RigaAnagrafe.IsNull("CodiceMansioneImmissione") = False Then VbAvvioPensione.DatiAnagrafe.CodiceMansioneImmissione = CType(RigaAnagrafe.Item("CodiceMansioneImmissione").ToString, Short)

        If RigaAnagrafe.IsNull("CodicePensione") = False Then VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = RigaAnagrafe.Item("CodicePensione").ToString


        If RigaAnagrafe.IsNull("DataInizioContributivo") = False And IsDate(RigaAnagrafe.Item("DataInizioContributivo")) = True Then
            VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = RigaAnagrafe.Item("DataInizioContributivo")
        End If
        If RigaAnagrafe.IsNull("DataInizioTfr") = False And IsDate(RigaAnagrafe.Item("DataInizioTFR")) = True Then
            VbAvvioPensione.DatiAnagrafe.DataInizioTFR = RigaAnagrafe.Item("DataInizioTfr")
        End If


        If RigaAnagrafe.IsNull("CKOrfanoDiGuerra") = False Then VbAvvioPensione.DatiAnagrafe.OrfanoGuerra = RigaAnagrafe.Item("CKOrfanoDiGuerra")


        If RigaAnagrafe.IsNull("Mesiconvenzionali") = False Then VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon = RigaAnagrafe.Item("Mesiconvenzionali")

        If RigaAnagrafe.IsNull("MeseCalcolo") = False Then VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = RigaAnagrafe.Item("MeseCalcolo").ToString

        If RigaAnagrafe.IsNull("AnnoCalcolo") = False And RigaAnagrafe.Item("AnnoCalcolo") > 1980 Then VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = RigaAnagrafe.Item("AnnoCalcolo")

        ' The pension month and year come from the stored DataPensione and are bound at run time
        ' under Option Strict Off.
        If RigaAnagrafe.IsNull("DataPensione") = False And IsDate(RigaAnagrafe.Item("DataPensione")) = True Then
            VbAvvioPensione.DatiAnagrafe.MesePensione() = RigaAnagrafe.Item("DataPensione").month.ToString
            VbAvvioPensione.DatiAnagrafe.AnnoPensione() = RigaAnagrafe.Item("DataPensione").year.ToString
        End If
        If RigaAnagrafe.IsNull("DataCessazione") = False And IsDate(RigaAnagrafe.Item("DataCessazione")) = True Then

        End If
        If IsDate(VbAvvioPensione.DatiAnagrafe.DataInizioContributivo) = True And VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True Then
        End If

        Return True

L0:
        ShowError()
        Resume Next

    End Function
    Private Function CaricaCampiTabella(ByVal Connessione As String, ByVal Tabella As String) As Boolean

        Dim StringaXls As String = ""
        Dim StringaFox As String = ""
        Dim consqlserver As String = ""
        Dim DsTabellaSorgente As New DataSet
        Dim DsEsterno As New DataSet
        Dim IndiceTab1 As Short
        Dim Descrizione As String
        Dim Indicecolonna As Short
        Dim SchemaTabelle As New DataTable
        Dim SchemaCampi As New DataTable
        Dim IndiceEsterno As Integer


        VbSceltaArchivi.TrovaSchemaTabella(Connessione, Tabella, SchemaCampi)


        Try
            ' Tables returns Nothing for a name the DataSet lacks, so Reset throws
            ' NullReferenceException, which is caught and ignored; other exceptions show a
            ' message.
            Try
                DsTabellaSorgente.Tables("TabellaEsterna").Reset()
            Catch ex As NullReferenceException

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore 001 ")
            End Try

            Try
                DsEsterno.Tables("TabellaEsterna").Reset()
            Catch ex As NullReferenceException

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore 001 ")
            End Try

            DsEsterno.Tables("Esterna").Clear()
            Dim LimiteCampi As Short
            For Indicecolonna = 0 To CType(DsTabellaSorgente.Tables("TabellaEsterna").Columns.Count - 1, Short)
                Descrizione = DsTabellaSorgente.Tables("TabellaEsterna").Columns(Indicecolonna).ColumnName.ToString
                IndiceEsterno = DsEsterno.Tables("Esterna").Rows.Count
                DsEsterno.Tables("Esterna").Rows.Add()
                DsEsterno.Tables("Esterna").Rows(Indicecolonna).Item(0) = Indicecolonna
                DsEsterno.Tables("Esterna").Rows(Indicecolonna).Item(1) = Descrizione
            Next Indicecolonna
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
            Return False
        End Try
        Return True

    End Function


End Module
