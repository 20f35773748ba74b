''' <summary>
''' Declares the value types and the two shared module-level instances behind the pension and
''' severance calculations, plus registration records. Periods are counted with a 30-day month and a
''' 360-day year: service lengths become day totals through the Giorni functions, while
''' TipoMesiValidiPensione stores month totals at fixed cut-off points and splits each one into
''' whole years and leftover months. The remaining structures are plain field containers for
''' computed results, yearly contribution rows, salary rows and registration data, with no behaviour
''' of their own.
''' </summary>
Module VBStrutture

    ''' <summary>
    ''' Entered data split into juridical and economic months and years; the functions below use
    ''' only those counts, not DataRiferimento or the Tot fields.
    ''' </summary>
    Friend Structure TipoDatiInserimento
        Dim DataRiferimento As Date
        Dim MesiTot As Integer
        Dim AnniTot As Integer
        Dim MesiGiur As Integer
        Dim AnniGiur As Integer
        Dim MesiEcon As Integer
        Dim AnniEcon As Integer
        ''' <summary>
        ''' Example: MesiGiur 5 and AnniGiur 2 give 5×30 + 2×360 = 870 days.
        ''' </summary>
        Friend Function GiorniTotGiuridici() As Integer
            Return (MesiGiur * 30) + (AnniGiur * 360)

        End Function
        Friend Function GiorniTotEconomici() As Integer
            Return (MesiEcon * 30) + (AnniEcon * 360)
        End Function
        Friend Function GiorniTotali() As Integer
            ' Both parts are counted with the same 30/360 rule, so the sum stays in the same
            ' units.
            Return GiorniTotEconomici() + GiorniTotGiuridici()
        End Function
    End Structure

    ''' <summary>
    ''' One service period with flags saying which totals it counts toward.
    ''' </summary>
    Friend Structure TipoTabellaDatiPensione
        Dim TipoServizi As String
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        Dim ValidoPensione As Boolean
        Dim ValidoBuonuscita As Boolean
        ''' <summary>
        ''' Example: 3 years, 4 months, 10 days give 1080 + 120 + 10 = 1210 when ValidoPensione is
        ''' True, and 0 otherwise.
        ''' </summary>
        Friend Function GiorniTotaliPensione() As Integer
            If ValidoPensione Then
                Return (Anni * 360) + (Mesi * 30) + Giorni
            Else
                Return 0
            End If
        End Function
        ''' <summary>
        ''' Same formula under a separate flag, so one row can count for severance but not for
        ''' pension, or the other way round.
        ''' </summary>
        Friend Function GiorniTotaliBuonuscita() As Integer
            If ValidoBuonuscita Then
                Return (Anni * 360) + (Mesi * 30) + Giorni
            Else
                Return 0
            End If
        End Function
    End Structure

    ''' <summary>
    ''' Each field is a total in months; the function pairs turn one total into whole years (integer
    ''' division) and leftover months (Mod).
    ''' </summary>
    Friend Structure TipoMesiValidiPensione
        ''' <summary>
        ''' Mesida92 and MesiTotalizzazione have no years/months pair below.
        ''' </summary>
        Dim Mesida92, MesiTotFine92, MesiTotFine95, MesiTotFine94, MesiTotFine97, MesiTotFine2011, MesiTotDataPens, MesiTotDataCessazione, MesiTotFineAnnoPens, MesiTotInizioRuolo, MesiTotalizzazione As Integer
        Friend Function AnniFine92() As Integer
            ' Example: 125 months give 125 \ 12 = 10 years and 125 Mod 12 = 5 months.
            Return MesiTotFine92 \ 12

        End Function
        Friend Function MesiFine92() As Integer
            Return MesiTotFine92 Mod 12

        End Function
        Friend Function AnniFine95() As Integer
            Return MesiTotFine95 \ 12

        End Function
        Friend Function MesiFine95() As Integer
            Return MesiTotFine95 Mod 12

        End Function
        Friend Function AnniFine94() As Integer
            Return MesiTotFine94 \ 12

        End Function
        Friend Function MesiFine94() As Integer
            Return MesiTotFine94 Mod 12

        End Function
        Friend Function AnniFine97() As Integer
            Return MesiTotFine97 \ 12

        End Function
        Friend Function MesiFine97() As Integer
            Return MesiTotFine97 Mod 12

        End Function
        Friend Function AnniFine2011() As Integer
            Return MesiTotFine2011 \ 12

        End Function
        Friend Function MesiFine2011() As Integer
            Return MesiTotFine2011 Mod 12

        End Function
        Friend Function AnniDataCessazione() As Integer
            ' With a negative total both parts keep the sign, because \ truncates toward zero: -14
            ' gives -1 year and -2 months.
            Return MesiTotDataCessazione \ 12
        End Function
        Friend Function MesiDataCessazione() As Integer
            Return MesiTotDataCessazione Mod 12
        End Function
        Friend Function AnniDataPens() As Integer
            Return MesiTotDataPens \ 12

        End Function
        Friend Function MesiDataPens() As Integer
            Return MesiTotDataPens Mod 12
        End Function
        Friend Function AnniFineAnnoPens() As Integer
            Return MesiTotFineAnnoPens \ 12

        End Function
        Friend Function MesiFineAnnoPens() As Integer
            Return MesiTotFineAnnoPens Mod 12
        End Function
        Friend Function AnniInizioRuolo() As Integer
            Return MesiTotInizioRuolo \ 12
        End Function
        Friend Function MesiInizioRuolo() As Integer
            Return MesiTotInizioRuolo Mod 12
        End Function

    End Structure

    ''' <summary>
    ''' Holds computed results; the years/months pairs are separate fields set by callers, not
    ''' derived from each other.
    ''' </summary>
    Friend Structure EldazaTipoDatiCalcolati
        Dim DataPensione As Date
        Dim DataCessazione As Date
        Dim ClasseOggi As Integer
        Dim AnniDiRuolo As Integer
        Dim AnniBuonuscita As Integer
        Dim MesidiRuolo As Integer
        Dim AnniPensioneFineAnno As Integer
        Dim MesiPensioneFineAnno As Integer
        Dim AnniPensioneCessazione As Integer
        Dim MesiPensioneCessazione As Integer
        Dim AnniPensione92 As Integer
        Dim MesiPensione92 As Integer
        Dim Mesida92 As Integer
        Dim MesiUtiliRateo96 As Integer
        Dim AnniPensione95 As Integer
        Dim MesiPensione95 As Integer
        Dim AnniPensione94 As Integer
        Dim MesiPensione94 As Integer
        Dim TipoPensione As String
        Dim TipoCalcoloPensione As String
        Dim DataContributivo As Date
        Dim MesiPreruolo As Integer
        Dim AnniPartTime As Integer
        Dim MesiPartTime As Integer
        Dim DataInizioTFR As Date
        Dim EtaAnnifineAnno As Integer
        Dim EtaMesifineAnno As Integer
        Dim EtaAnniPensione As Integer
    End Structure

    ''' <summary>
    ''' One row per year of the contribution total; Indice is a Byte, so it only holds 0 to 255.
    ''' </summary>
    Friend Structure EldazaTipoMontantePensione
        Dim Indice As Byte
        Dim Anno As Integer
        Dim MontanteAnniPrecedenti As Decimal
        Dim PIL As Single
        Dim MontanteContRivalutato As Decimal
        Dim ImpRetrAnnoCorrente As Decimal
        Dim AliquotaContributiva As Single
        Dim MontanteContrAnnoCorrente As Decimal
        Dim MontanteCompRivalutato As Decimal
        Dim Varia1 As Long
    End Structure

    Friend Structure TipoDatiRegistrazione
        Dim Data As Date
        Dim Programma As String
        Dim Versione As String
        Dim Utente As String
        Dim Chiaveregistrazione As String
        Dim CodiceProtezione As String
        Dim Localita As String
    End Structure

    ''' <summary>
    ''' Module-level and shared across the program; copying them into a local gives a separate value
    ''' that doesn't write back.
    ''' </summary>
    Friend DatiRegistrazione As TipoDatiRegistrazione
    Friend DatiInserimento As TipoDatiInserimento

    ''' <summary>
    ''' One salary row per year; NumeroMesi is a Byte, limited to 0 to 255.
    ''' </summary>
    Friend Structure TipoImportiPensione
        Dim Anno As Integer
        Dim StipendioAnno As Decimal
        Dim PuntoPerAnni As Single
        Dim IndiceIstatIniziale As Single
        Dim IndiceIstatAnno As Single
        Dim StipendioRivalutato As Decimal
        Dim NumeroMesi As Byte
        Dim StipendioTecnico As Decimal
        Dim StipendioTeorico As Decimal
        Dim Varia1 As Long
    End Structure

    ''' <summary>
    ''' Same layout as EldazaTipoMontantePensione, with a day count and a combined total added.
    ''' </summary>
    Friend Structure TipoMontantePensioneFigurativo
        Dim Indice As Byte
        Dim Anno As Integer
        Dim MontanteAnniPrecedenti As Decimal
        Dim PIL As Single
        Dim MontanteContRivalutato As Decimal
        Dim ImpRetrAnnoCorrente As Decimal
        Dim NumeroGiorni As Integer
        Dim AliquotaContributiva As Single
        Dim MontanteContrAnnoCorrente As Decimal
        Dim MontanteCompRivalutato As Decimal
        Dim MontanteComplessivo As Decimal
        Dim Varia1 As Long
    End Structure

    ' il programma e lo scheletro della registrazione 

    Friend Structure TipoProPro
        Dim Dimostrativo As Boolean 'se vero va in posizione dimostrativo 
        Dim ChiaveProtezione As String 'Chiave che viene generata dal programma di protezione 
        Dim ChiaveHD As String 'Chiave che viene generata dal programma di protezione 
        Dim ChiaveWHD As String 'Chiave che viene generata dal programma di protezione 
        Dim PP As String 'stringa del criptaggio del programma 
        Dim Utente As String 'stringa dell'utente e tipo di utente 
        Dim Codice As String 'chiave di protezione assegnato all'utente 
        Dim NomeProgramma As String 'Nome del programma da protegere 
        Dim SezioneProgramma As String 'es: demo, correttiva 
        Dim Versione As String 'ultima versione protetta 
        Dim Registrazione As Boolean 'verita se il programma è stato registrato 
        Dim DataInizio As Date 'data di protezione del programas 
        Dim DiSeriale As Long 'seriale del disco rigido 
        ''' <summary>
        ''' Unlike the Date fields, these counts are Strings and need converting before any
        ''' arithmetic.
        ''' </summary>
        Dim GiorniTotali As String 'numero di giorni di utilizzazione 
        Dim GiorniUtilizzo As String 'numero di giorni trascorso   
        Dim DataUltima As Date 'ultima data di utilizzazione 
        Dim DataScadenza As Date 'data di scadenza per uso dimostrativo 
        Dim Localita As String 'identifica il paese dell'uso  
        Dim Varia As String 'riservato per sfruttamenti futuri 
        Dim RegDataIn As String 'data  della prima registrazione 
        Dim RegNomeProg As String 'nome in cui deve essere 
        Dim RegSEriale As String 'seriale del programma 
        Dim RegNonServe As String
        Dim RegSezioneApp As String 'nome da leggere per identificare la sezione 
        Dim RegVersioneProg As String 'Versione del programma 
        Dim Comando As String 'comando di protezione  
        Dim Informa As String
    End Structure
End Module
