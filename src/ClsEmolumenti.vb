''' <summary>
''' Builds per-month and per-year pay tables for one worker from a shared table of monthly pay
''' entries. TabCompensiMensiliTotali, CodiceDipendeEmol and DataCessazioneLavoro are set from
''' outside. AggiornaTabelle then rebuilds the list of years, then the monthly rows, then the yearly
''' sums, and stops at the first step that returns False. Each source row's amounts are repeated for
''' every month up to the next row's start, or through the cessation month for the last row, with an
''' extra month-13 row after each December. DvEmolumentiMensili exposes the monthly table, narrowed
''' to one year through AnnoFiltro.
''' </summary>
Public Class ClsEmolumenti
    Friend DataErrata As Date = DateSerial(1900, 1, 1) ' questo valore serve come data impossibile 
    ''' <summary>
    ''' Short-date text of DataErrata, formatted with the current culture when the instance is
    ''' created.
    ''' </summary>
    Friend DataErrata_S As String = DataErrata.ToShortDateString
    ''' <summary>
    ''' Written only by AggiornaTabellaEmolumentiMensili when the worker has no source rows, and
    ''' read through DatoErrore; it keeps its last text across later runs.
    ''' </summary>
    Private _DatoErrore As String = ""
    Friend Messaggio As String = ""
    ''' <summary>
    ''' Last working date; the last source row fills months through this date's month. If it is
    ''' never set it keeps the Date default, so the last row's end falls in year 1 and that row
    ''' produces no monthly rows.
    ''' </summary>
    Friend DataCessazioneLavoro As Date
    ''' <summary>
    ''' Source rows read by CodiceLavoratore, Anno, numeroMese, stipendio, IIS, AltriCompensi01,
    ''' AltriCompensi02 and CompensiAccessori; the methods here only filter and read it, never
    ''' change it.
    ''' </summary>
    Friend TabCompensiMensiliTotali As New DataTable
    Friend TabAnniConEmolumentiForniti As New DataTable
    Friend TabEmolumentiSommaAnno As New DataTable
    Friend TabEmolumentiMensili As New DataTable
    ''' <summary>
    ''' View over TabEmolumentiMensili attached in New; its row filter follows AnnoFiltro.
    ''' </summary>
    Friend DvEmolumentiMensili As New DataView
    ''' <summary>
    ''' Worker code that selects source rows; an empty string makes each Aggiorna method clear its
    ''' table and return False.
    ''' </summary>
    Friend CodiceDipendeEmol As String = "NESSUNO"
    Private _AnnoFiltro As Integer = 0
    ''' <summary>
    ''' The Crea methods replace the table objects made by the field declarations, so the view is
    ''' attached only after them; attaching first would leave it on a discarded table.
    ''' </summary>
    Public Sub New()
        Try
            CreaTabellaEmolumentiMensili()
            CreaTabellaEmolumentiSommaAnno()
            CreaTabellaAnniConEmolumentiForniti()
            DvEmolumentiMensili.Table = TabEmolumentiMensili
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apre Classe ClsAltraAmministrazione", "New")
        End Try
    End Sub
    Friend Property AnnoFiltro As Integer
        Get
            Return Me._AnnoFiltro

        End Get
        Set(value As Integer)
            _AnnoFiltro = value
            Dim FiltroAnno As String = "Anno =" & _AnnoFiltro
            ' The filter is cleared first so that a year of 1900 or less, such as the default 0,
            ' shows every month; a year of 2001 gives the filter "Anno =2001".
            DvEmolumentiMensili.RowFilter = Nothing
            If _AnnoFiltro > 1900 Then
                DvEmolumentiMensili.RowFilter = FiltroAnno
            End If
        End Set
    End Property
    ''' <summary>
    ''' Returns the last message stored by the monthly step behind a fixed label; with no message
    ''' only the label comes back.
    ''' </summary>
    Friend ReadOnly Property DatoErrore As String
        Get
            Return "Altro Settore: " & _DatoErrore
        End Get
    End Property
    ''' <summary>
    ''' Runs the rebuilds in dependency order: the sums loop over the years table and total the
    ''' monthly table, so both must be current first. A False result stops the chain and leaves the
    ''' later tables holding their previous contents.
    ''' </summary>
    Friend Sub AggiornaTabelle()
        If AggiornaTabAnniConEmolumentiForniti() Then
            If AggiornaTabellaEmolumentiMensili() Then
                AggiornaEmolumentiSommaAnno()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Lists each year with at least one source row for the worker, one row per year. Returns False
    ''' for an empty code or when the select throws, and True otherwise, even when no year is found.
    ''' </summary>
    Friend Function AggiornaTabAnniConEmolumentiForniti() As Boolean
        TabAnniConEmolumentiForniti.Rows.Clear()
        Try
            If CodiceDipendeEmol = "" Then
                Return False
            End If
            Dim FiltroCodice As String
            ' Single quotes are doubled so a code containing one still forms a valid filter
            ' literal.
            FiltroCodice = "CodiceLavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "'"
            Dim R As DataRow
            For Each R1 As DataRow In TabCompensiMensiliTotali.Select(FiltroCodice)
                R = R1
                Try
                    Dim R0 As DataRow = TabAnniConEmolumentiForniti.NewRow
                    R0("CodiceDipende") = R("CodiceLavoratore")
                    R0("Anno") = R("Anno")
                    ' Anno is unique in this table, so a second source row for the same year
                    ' raises ConstraintException, which is ignored; months 3 and 7 of 2001 yield a
                    ' single 2001 row.
                    TabAnniConEmolumentiForniti.Rows.Add(R0)

                Catch ex As ConstraintException

                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiorna Anni con Emolumenti", "AggiornaTabAnniConEmolumentiForniti")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Expands the worker's source rows into one row per month. Each row's amounts fill months from
    ''' its own start up to, but not including, the next row's start. Returns False, with a message
    ''' in _DatoErrore, when the worker has no source rows.
    ''' </summary>
    Private Function AggiornaTabellaEmolumentiMensili() As Boolean
        TabEmolumentiMensili.Rows.Clear()
        If CodiceDipendeEmol = "" Then Return False
        Dim TabEmolumentiView As New DataView(TabCompensiMensiliTotali)
        TabEmolumentiView.RowFilter = "CodiceLavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "'"
        ' The sort is required because each row's end date is read from the row after it.
        TabEmolumentiView.Sort = "Anno ASC, NumeroMese ASC"

        If TabEmolumentiView.Count = 0 Then
            _DatoErrore = "Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi"
            Return False
        End If
        Dim I0 As Integer, I2 As Integer = 1, AnnoDecorrenza As Integer
        Dim Mese As Integer
        Dim D0 As Date
        Dim D2 As Date, D4 As Date
        Dim Giorno As Integer = 1
        D2 = DataErrata
        D4 = DataErrata
        AnnoDecorrenza = DataCessazioneLavoro.Year
        Dim MeseDecorrenza As Integer = DataCessazioneLavoro.Month
        Dim Aggiuntivi As Decimal, ImpStipendio As Decimal, IIS As Decimal
        Dim I As Integer = 0
        ' D0 starts at the first month of the first source row; after each row it moves to that
        ' row's end, which is the next row's start.
        I0 = CType(TabEmolumentiView(I)("Anno"), Integer)
        Mese = CType(TabEmolumentiView(I)("numeroMese"), Integer)
        D0 = DateSerial(I0, Mese, 1)
        Dim Anno As Integer
        Dim MeseInizio As Integer
        Do Until I >= TabEmolumentiView.Count
            Anno = AnnoDecorrenza
            ' For the last row the end is the month after cessation; DateSerial rolls month 13
            ' into January of the next year, so a December cessation still ends after December.
            MeseInizio = MeseDecorrenza + 1
            If I < TabEmolumentiView.Count - 1 Then
                Anno = CType(TabEmolumentiView(I + 1)("Anno"), Integer)
                MeseInizio = CType(TabEmolumentiView(I + 1)("numeroMese"), Integer)
            End If
            ' Example: rows for March 2000 and January 2001 with cessation in June 2001 give ends
            ' of 1 Jan 2001 and 1 Jul 2001. The first row then fills March to December 2000, and
            ' the second fills January to June 2001.
            Dim D3 As Date = DateSerial(Anno, MeseInizio, Giorno)
            Dim MeseCalcolo As Integer
            Dim AnnoCalcolo As Integer
            Dim E As Single
            Dim ER As DataRowView = TabEmolumentiView(I)
            ' Amounts are reset for each source row so nothing carries over from the previous one;
            ' a DBNull amount counts as zero.
            ImpStipendio = 0
            IIS = 0
            Aggiuntivi = 0
            Dim CompensiAccessori As Decimal = 0
            Dim AltriCompensi01 As Decimal = 0
            Dim AltriCompensi02 As Decimal = 0
            If Not IsDBNull(ER("stipendio")) Then ImpStipendio += ER("stipendio")
            If Not IsDBNull(ER("IIS")) Then IIS += ER("IIS")
            If Not IsDBNull(ER("AltriCompensi01")) Then AltriCompensi01 += ER("AltriCompensi01")
            If Not IsDBNull(ER("AltriCompensi02")) Then AltriCompensi02 = CDec(ER("AltriCompensi02"))
            If Not IsDBNull(ER("CompensiAccessori")) Then CompensiAccessori = CDec(ER("CompensiAccessori"))
            E = 1 / I2
            Dim DataRid As Date = D0
            MeseCalcolo = DataRid.Month
            AnnoCalcolo = DataRid.Year
            If DataRid < DataCambioLireEuro Then I2 = 1936

            ' Runs while the current month start is before the end date; if a row's end is not
            ' after its start, no months are written for it.
            Do Until DataRid >= D3
                Try
                    Dim R0 As DataRow = TabEmolumentiMensili.NewRow
                    With R0
                        .Item("CodiceDipende") = CodiceDipendeEmol
                        .Item("Anno") = AnnoCalcolo
                        .Item("NumeroMese") = MeseCalcolo
                        ' Each amount is converted to Single and multiplied by the factor
                        ' VBGenerali.Flag_Euro returns for that month's date.
                        .Item("Impstipendio") = CType(ImpStipendio, Single) * VBGenerali.Flag_Euro(DataRid, "L", True)
                        .Item("ImpIIS") = CType(IIS, Single) * VBGenerali.Flag_Euro(DataRid, "L", True)
                        .Item("ImpAltriCompensi01") = CType(AltriCompensi01, Single) * VBGenerali.Flag_Euro(DataRid, "L", True)
                        .Item("ImpAltriCompensi02") = CType(AltriCompensi02, Single) * VBGenerali.Flag_Euro(DataRid, "L", True)
                        .Item("ImpCompensiAccessori") = CType(CompensiAccessori, Single) * VBGenerali.Flag_Euro(DataRid, "L", True)
                    End With
                    TabEmolumentiMensili.Rows.Add(R0)
                    ' December writes two rows: month 12 becomes 13 without moving DataRid, so the
                    ' next pass writes a month-13 row for the same year, and only then does the
                    ' date move to January. Example: December 2000 gives 2000/12, 2000/13, then
                    ' 2001/1.
                    If MeseCalcolo < 12 Then
                        DataRid = DataRid.AddMonths(1)
                        MeseCalcolo = DataRid.Month
                        AnnoCalcolo = DataRid.Year
                    ElseIf MeseCalcolo = 12 Then
                        MeseCalcolo += 1
                    ElseIf MeseCalcolo >= 13 Then
                        DataRid = DataRid.AddMonths(1)
                        MeseCalcolo = DataRid.Month
                        AnnoCalcolo = DataRid.Year
                    End If
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "", "")
                End Try
            Loop

            ' The next source row starts exactly where this one ended, so months are neither
            ' skipped nor repeated between rows.
            D0 = D3
            I += 1
        Loop
        Return True
    End Function
    ''' <summary>
    ''' Builds one total row per year listed in TabAnniConEmolumentiForniti by summing that year's
    ''' monthly rows, month-13 rows included. Returns False only for an empty code.
    ''' </summary>
    Private Function AggiornaEmolumentiSommaAnno() As Boolean
        TabEmolumentiSommaAnno.Rows.Clear()
        If CodiceDipendeEmol = "" Then
            Return False
        End If
        For Each RAnnoEmolumenti As DataRow In TabAnniConEmolumentiForniti.Rows
            Try
                Dim Anno As Integer = RAnnoEmolumenti("Anno")
                ' Filters on year alone, because the monthly table holds only the current worker's
                ' rows after its rebuild.
                Dim Filtro As String = "anno = " & Anno & ""
                Dim FiltroSelect As String = "Codicelavoratore = '" & CodiceDipendeEmol.Replace("'", "''") & "' and anno = " & Anno & ""
                Dim ImpStipendio As Decimal = 0
                Dim ImpIIS As Decimal = 0
                Dim ImpCompensi01 As Decimal = 0
                Dim ImpCompensi02 As Decimal = 0
                Dim ImpCompensiAccessori As Decimal = 0
                ' Sum returns DBNull when no monthly row matches, for example a year whose months
                ' all fell outside the expansion; that year's totals then stay zero.
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpStipendio)", Filtro)) Then
                    ImpStipendio = TabEmolumentiMensili.Compute("Sum(impStipendio)", Filtro)
                End If
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpIIS)", Filtro)) Then
                    ImpIIS = TabEmolumentiMensili.Compute("Sum(ImpIIS)", Filtro)
                End If
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi01)", Filtro)) Then
                    ImpCompensi01 = TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi01)", Filtro)
                End If
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi02)", Filtro)) Then
                    ImpCompensi02 = TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi02)", Filtro)
                End If
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpCompensiAccessori)", Filtro)) Then
                    ImpCompensiAccessori = TabEmolumentiMensili.Compute("Sum(ImpCompensiAccessori)", Filtro)
                End If
                Dim R As DataRow = TabEmolumentiSommaAnno.NewRow
                With R
                    .Item("CodiceDipende") = CodiceDipendeEmol
                    .Item("Anno") = Anno
                    .Item("IMPStipendio") = ImpStipendio
                    .Item("IMPIIS") = ImpIIS
                    ' The two other-pay amounts are merged into this column while
                    ' ImpAltriCompensi02 keeps its default 0, so the ImpTotaleStipendio expression
                    ' counts each of them once.
                    .Item("ImpAltriCompensi01") = ImpCompensi01 + ImpCompensi02
                    .Item("ImpCompensiAccessori") = ImpCompensiAccessori
                End With
                TabEmolumentiSommaAnno.Rows.Add(R)
            Catch ex As Exception
                ' An error on one year is reported and the loop goes on with the next year.
                VBGenerali.MostraErrore(ex, ex.StackTrace, "AggiornaEmolumentiPerAnno")
            End Try
        Next
        Return True
    End Function
    ''' <summary>
    ''' Defines the yearly totals table; Anno is unique, matching the one-row-per-year list it is
    ''' built from.
    ''' </summary>
    Private Sub CreaTabellaEmolumentiSommaAnno()
        TabEmolumentiSommaAnno = New DataTable("TabEmolumentiPerAnno")
        Try
            With TabEmolumentiSommaAnno
                Dim ColCodiceDipende As New DataColumn("CodiceDipende")
                ColCodiceDipende.DataType = Type.GetType("System.String")
                .Columns.Add(ColCodiceDipende)
                Dim ColAnno As New DataColumn("Anno")
                ColAnno.DataType = Type.GetType("System.Int16")
                ColAnno.Unique = True
                .Columns.Add(ColAnno)
                Dim ColCodiceValuta As New DataColumn("CodiceValuta")
                ColCodiceValuta.DataType = Type.GetType("System.Int16")
                .Columns.Add(ColCodiceValuta)
                Dim ColImpStipendio As New DataColumn("ImpStipendio")
                ColImpStipendio.DataType = Type.GetType("System.Decimal")
                ' Zero defaults let the total expression add columns that were never set, since a
                ' DBNull operand would make the total DBNull.
                ColImpStipendio.DefaultValue = 0
                .Columns.Add(ColImpStipendio)

                Dim ColIMPIIS As New DataColumn("ImpIIS")
                ColIMPIIS.DataType = Type.GetType("System.Decimal")
                ColIMPIIS.DefaultValue = 0
                .Columns.Add(ColIMPIIS)

                Dim ColImpAltriCompensi01 As New DataColumn("ImpAltriCompensi01")
                ColImpAltriCompensi01.DataType = Type.GetType("System.Decimal")
                ColImpAltriCompensi01.DefaultValue = 0
                .Columns.Add(ColImpAltriCompensi01)
                Dim ColImpAltriCompensi02 As New DataColumn("ImpAltriCompensi02")
                ColImpAltriCompensi02.DataType = Type.GetType("System.Decimal")
                ColImpAltriCompensi02.DefaultValue = 0
                .Columns.Add(ColImpAltriCompensi02)
                Dim ColImpCompensiAccessori As New DataColumn("ImpCompensiAccessori")
                ColImpCompensiAccessori.DataType = Type.GetType("System.Decimal")
                ColImpCompensiAccessori.DefaultValue = 0
                .Columns.Add(ColImpCompensiAccessori)

                Dim ColImpTotaleStipendio As New DataColumn("ImpTotaleStipendio")
                ColImpTotaleStipendio.DataType = Type.GetType("System.Decimal")
                ' ImpTotaleStipendio is computed by the table from the amount columns and cannot
                ' be written directly.
                ColImpTotaleStipendio.Expression = " ImpStipendio + ImpIIS + ImpAltriCompensi01 + ImpAltriCompensi02 + ImpCompensiAccessori "

                .Columns.Add(ColImpTotaleStipendio)

                ' Nothing in this class writes this column, so it stays DBNull unless other code
                ' sets it.
                Dim ColImpMassimoPensionabile As New DataColumn("ImpMassimoPensionabile")
                ColImpMassimoPensionabile.DataType = Type.GetType("System.Decimal")

                .Columns.Add(ColImpMassimoPensionabile)

                Dim ColDataImmissioneEconomica As New DataColumn("DataImmissioneEconomica")
                ColDataImmissioneEconomica.DataType = Type.GetType("System.DateTime")
                .Columns.Add(ColDataImmissioneEconomica)
            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Emolumenti Per anno" & ex.StackTrace, "")
        End Try
    End Sub
    ''' <summary>
    ''' Defines the monthly table. There is no key on year and month, so a year holds both a
    ''' month-12 and a month-13 row without conflict.
    ''' </summary>
    Private Sub CreaTabellaEmolumentiMensili()
        TabEmolumentiMensili = New DataTable("TabEmolumentiMensili")
        Try
            With TabEmolumentiMensili
                Dim ColCodiceDipende As New DataColumn("CodiceDipende")
                ColCodiceDipende.DataType = Type.GetType("System.String")
                .Columns.Add(ColCodiceDipende)
                Dim ColAnno As New DataColumn("Anno")
                ColAnno.DataType = Type.GetType("System.Int16")
                .Columns.Add(ColAnno)
                Dim ColNumeroMese As New DataColumn("NumeroMese")
                ColNumeroMese.DataType = Type.GetType("System.Int16")
                .Columns.Add(ColNumeroMese)

                Dim ColCodiceValuta As New DataColumn("CodiceValuta")
                ColCodiceValuta.DataType = Type.GetType("System.Int16")
                .Columns.Add(ColCodiceValuta)

                Dim ColImpStipendio As New DataColumn("ImpStipendio")
                ColImpStipendio.DataType = Type.GetType("System.Decimal")
                ColImpStipendio.DefaultValue = 0
                .Columns.Add(ColImpStipendio)

                Dim ColIMPIIS As New DataColumn("ImpIIS")
                ColIMPIIS.DataType = Type.GetType("System.Decimal")
                ColIMPIIS.DefaultValue = 0
                .Columns.Add(ColIMPIIS)

                Dim ColImpAltriCompensi01 As New DataColumn("ImpAltriCompensi01")
                ColImpAltriCompensi01.DataType = Type.GetType("System.Decimal")
                ColImpAltriCompensi01.DefaultValue = 0
                .Columns.Add(ColImpAltriCompensi01)

                Dim ColImpAltriCompensi02 As New DataColumn("ImpAltriCompensi02")
                ColImpAltriCompensi02.DataType = Type.GetType("System.Decimal")
                ColImpAltriCompensi02.DefaultValue = 0
                .Columns.Add(ColImpAltriCompensi02)

                ' The una tantum columns are not written by this class and stay at 0; they are not
                ' part of the total expression.
                Dim ColImpAltriCompensiUnaTantum As New DataColumn("ImpAltriCompensiUnaTantum")
                ColImpAltriCompensiUnaTantum.DataType = Type.GetType("System.Decimal")
                ColImpAltriCompensiUnaTantum.DefaultValue = 0
                .Columns.Add(ColImpAltriCompensiUnaTantum)

                Dim ColImpCompensiAccessori As New DataColumn("ImpCompensiAccessori")
                ColImpCompensiAccessori.DataType = Type.GetType("System.Decimal")
                ColImpCompensiAccessori.DefaultValue = 0
                .Columns.Add(ColImpCompensiAccessori)

                Dim ColImpCompensiAccessoriUnaTantum As New DataColumn("ImpCompensiAccessoriUnaTantum")
                ColImpCompensiAccessoriUnaTantum.DataType = Type.GetType("System.Decimal")
                ColImpCompensiAccessoriUnaTantum.DefaultValue = 0
                .Columns.Add(ColImpCompensiAccessoriUnaTantum)



                Dim ColImpTotaleStipendio As New DataColumn("ImpTotaleStipendio")
                ColImpTotaleStipendio.DataType = Type.GetType("System.Decimal")
                ColImpTotaleStipendio.Expression = " ImpStipendio + ImpIIS + ImpAltriCompensi01 + ImpAltriCompensi02 + ImpCompensiAccessori "

                .Columns.Add(ColImpTotaleStipendio)

                Dim ColImpMassimoPensionabile As New DataColumn("ImpMassimoPensionabile")
                ColImpMassimoPensionabile.DataType = Type.GetType("System.Decimal")

                .Columns.Add(ColImpMassimoPensionabile)
            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Emolumenti Mensili", "")
        End Try
    End Sub
    ''' <summary>
    ''' Defines the years table; Anno is unique, which is what drops repeated years in
    ''' AggiornaTabAnniConEmolumentiForniti.
    ''' </summary>
    Private Sub CreaTabellaAnniConEmolumentiForniti()
        TabAnniConEmolumentiForniti = New DataTable("TabAnniConEmolumentiForniti")
        Try
            With TabAnniConEmolumentiForniti
                Dim ColCodiceDipende As New DataColumn("CodiceDipende")
                ColCodiceDipende.DataType = Type.GetType("System.String")
                .Columns.Add(ColCodiceDipende)
                Dim ColAnno As New DataColumn("Anno")
                ColAnno.DataType = Type.GetType("System.Int16")
                ColAnno.Unique = True
                .Columns.Add(ColAnno)
                Dim Pk(1) As DataColumn
                Pk(0) = .Columns("Anno")
                .PrimaryKey = Pk
            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Anni Emolumenti" & ex.StackTrace, "")
        End Try
    End Sub
    ''' <summary>
    ''' Writes monthly rows into VbAvvioPensione.DsCalcoli.ImportiStipendiMensili for
    ''' VbAvvioPensione.CodiceDipende, reading CompensiMensiliTotali from
    ''' VbAvvioPensione.DsArcPensDip rather than this class's tables. Stipendio, AltriCompensi01 and
    ''' AltriCompensi02 are added into stipendio and stipendioBase, IIS goes to Contingenza and
    ''' CompensiAccessori to Aggiuntivi. Each is multiplied by E, the reciprocal of I2.
    ''' </summary>
    Private Function BakCalcolaStipendiMensiliDaEmolumenti() As Boolean
        ' Every error jumps to the handler at the end, which resumes at the statement after the
        ' failing one, so the function carries on past errors instead of stopping.
        On Error GoTo errore
        Dim DvEmolumentiMensiliTotali As New DataView(VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali"))
        Dim DvMesi As New DataView(VbAvvioPensione.DsArcPensDip.Tables("DatiMesi"))
        DvEmolumentiMensiliTotali.RowFilter = "Codicelavoratore = '" & VbAvvioPensione.CodiceDipende.Replace("'", "''") & "'"
        DvEmolumentiMensiliTotali.Sort = "Codicelavoratore, Anno, numeroMese ASC"
        If DvEmolumentiMensiliTotali.Count = 0 Then
            VBGenerali.MsgBar("Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi", 0)
            Return False
        End If
        Dim I0 As Integer, I2 As Integer, AnnoD As Integer
        Dim NumeroMese As Integer, Anno As Integer

        Dim I As Integer
        I = 0
        I = DvEmolumentiMensiliTotali.Count - 1
        I0 = CType(DvEmolumentiMensiliTotali(I)("Anno"), Integer)
        I2 = CType(DvEmolumentiMensiliTotali(I)("NumeroMese"), Integer)
        Dim D As Date = DateSerial(I0, I2, 1)
        Dim Mese As Integer = CType(DvEmolumentiMensiliTotali(I)("NumeroMese"), Integer)
        Anno = CType(DvEmolumentiMensiliTotali(I)("Anno"), Integer)
        Dim D0 As Date = DateSerial(Anno, 1, 1)

        Dim D2 As Date
        Dim D6 As Date
        Dim Giorno As Integer
        Dim MeseCalcolo As Integer
        Dim AnnoCalcolo As Integer
        Dim E As Single
        Dim ImpStipendioBase As Decimal, ImpStipendio As Decimal, ImpContingenza As Decimal, ImpAggiuntivi As Decimal
        Dim ImpVTR As Decimal, ImpAltriCompensi As Decimal
        Do
            Dim D4 As Date = D0
            Dim D3 As Date = D0
            Giorno = 1

            ' For row 0 the months restart at January of the next row's year. Later rows take the
            ' next row's year and month for both D4 and D0, and the last row sets D0 to D3.
            If I = 0 Then
                MeseCalcolo = 1
                I2 = 1
                AnnoCalcolo = CType(DvEmolumentiMensiliTotali(I + 1)("Anno"), Integer)

                D4 = DateSerial(AnnoCalcolo, MeseCalcolo, Giorno)
                D0 = DateSerial(AnnoCalcolo, I2, Giorno)
            Else
                If I < DvEmolumentiMensiliTotali.Count - 1 Then
                    I2 = CType(DvEmolumentiMensiliTotali(I + 1)("NumeroMese"), Integer)
                    AnnoCalcolo = CType(DvEmolumentiMensiliTotali(I + 1)("Anno"), Integer)
                    D4 = DateSerial(AnnoCalcolo, I2, Giorno)
                    D0 = DateSerial(AnnoCalcolo, I2, Giorno)
                Else
                    D0 = D3
                End If
            End If
            Do
                Dim STBase As Decimal = 0
                Dim ST As Decimal = 0
                Dim Agg As Decimal = 0
                Dim Cont As Decimal = 0
                Dim VTR As Decimal = 0
                Dim ACAltroImpiego As Decimal = 0
                Dim ACPrivato As Decimal = 0
                Dim ACPubblico As Decimal = 0
                If D3 < DataCambioLireEuro Then
                    I2 = 1936
                End If
                Dim R As DataRow = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow
                Dim RX As DataRowView = DvEmolumentiMensiliTotali.Item(I)

                R("CodiceDipende") = VbAvvioPensione.CodiceDipende
                R("Anno") = AnnoCalcolo
                R("Mese") = MeseCalcolo

                E = 1 / I2
                If Not IsDBNull(RX("stipendio")) Then
                    ST += RX("stipendio")
                End If
                If Not IsDBNull(RX("AltriCompensi01")) Then
                    ST += RX("AltriCompensi01")
                End If
                If Not IsDBNull(RX("AltriCompensi02")) Then
                    ST += RX("AltriCompensi02")
                End If
                If Not IsDBNull(RX("IIS")) Then
                    Cont += RX("IIS")
                End If
                R("stipendioBase") = CSng(ST) * E
                R("stipendio") = CSng(ST) * E
                R("Contingenza") = CSng(Cont) * E
                If Not IsDBNull(RX("CompensiAccessori")) Then
                    Agg += RX("CompensiAccessori")
                End If

                ' A month-13 row gets no Aggiuntivi once D4 is after DataFine95; otherwise the
                ' scaled accessory amount is stored.
                If MeseCalcolo = 13 And D4 > DataFine95 Then
                    R("Aggiuntivi") = 0
                Else
                    R("Aggiuntivi") = CSng(Agg) * E
                End If
                VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(R)
                I2 += 1
                If I2 >= 13 Then
                    D3 = DateSerial(AnnoCalcolo, 12, 1)
                ElseIf MeseCalcolo > 13 Then
                    MeseCalcolo = 1
                    AnnoCalcolo += 1
                    D3 = DateSerial(AnnoCalcolo, I2, 1)
                Else
                    D3 = DateSerial(AnnoCalcolo, I2, 1)
                End If
            Loop Until D3 >= D0
            ' The outer loop stops early once D0 reaches the pension date in
            ' VbAvvioPensione.DatiAnagrafe, and the function then returns True without adding the
            ' tail.
            If D0 >= VbAvvioPensione.DatiAnagrafe.DataPensione Then Exit Do
            I += 1
        Loop Until I >= DvEmolumentiMensiliTotali.Count

        If D0 >= VbAvvioPensione.DatiAnagrafe.DataPensione Then Return True
        Dim ST0 As Decimal = 0
        Dim ST2 As Decimal = 0
        Dim Agg2 As Decimal = 0
        Dim Cont2 As Decimal = 0
        Dim VTR2 As Decimal = 0
        Dim ACAltroImpiego2 As Decimal = 0
        Dim ACPrivato2 As Decimal = 0
        Dim ACPubblico2 As Decimal = 0
        Dim D5 As Date
        Dim R2 As DataRow
        ' The tail reuses the amounts of the row before I, with E fixed at 1, and adds rows until
        ' D6 passes the pension date.
        Dim RX0 As DataRowView = DvEmolumentiMensiliTotali.Item(I - 1)
        I2 = MeseCalcolo + 1
        AnnoCalcolo = Anno
        MeseCalcolo = I2
        If Not IsDBNull(RX0("stipendio")) Then
            ST0 += RX0("stipendio")
        End If
        If Not IsDBNull(RX0("AltriCompensi01")) Then
            ST0 += RX0("AltriCompensi01")
        End If
        If Not IsDBNull(RX0("AltriCompensi02")) Then
            ST0 += RX0("AltriCompensi02")
        End If
        If Not IsDBNull(RX0("IIS")) Then
            Cont2 += RX0("IIS")
        End If

        If Not IsDBNull(RX0("CompensiAccessori")) Then
            Agg2 += RX0("CompensiAccessori")
        End If
        Do
            R2 = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow

            R2("CodiceDipende") = VbAvvioPensione.CodiceDipende
            R2("Anno") = AnnoCalcolo
            R2("Mese") = MeseCalcolo
            E = 1
            R2("StipendioBase") = CSng(ST0) * E
            R2("stipendio") = CSng(ST0) * E
            R2("Contingenza") = CSng(Cont2) * E
            ' In the tail, month 13 always gets zero Aggiuntivi, without the DataFine95 test used
            ' above.
            If MeseCalcolo = 13 Then
                R2("Aggiuntivi") = 0
            Else
                R2("Aggiuntivi") = CSng(Agg2) * E
            End If
            VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(R2)
            MeseCalcolo += 1
            If MeseCalcolo = 13 Then
                D6 = DateSerial(AnnoCalcolo, 12, 1)
            ElseIf MeseCalcolo > 13 Then
                MeseCalcolo = 1
                AnnoCalcolo += 1
                D6 = DateSerial(AnnoCalcolo, I2, 1)
            Else
                D6 = DateSerial(AnnoCalcolo, I2, 1)
            End If
        Loop Until D6 > VbAvvioPensione.DatiAnagrafe.DataPensione
        Return True
errore:
        ' Error number 1 resumes silently; any other error is shown first and then also resumes at
        ' the next statement.
        Select Case Err.Number
            Case 1
                Resume Next
        End Select
        VBGenerali.ShowError()
        Resume Next
    End Function
End Class
