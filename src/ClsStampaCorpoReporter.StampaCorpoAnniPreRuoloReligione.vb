' Three private functions of the reporter class fill a grid of print cells that the caller
' supplies, DatiStampa, indexed by column and then by row. Each writes a header row and then one
' row for each DataRow of a table, setting the text, font, pens, width, alignment and X/Y position
' of every cell. Nothing is drawn here, and e is never read. All three share one layout recipe:
' they convert column widths with TrasformainCentPollici, sum them, centre the table in
' BaseAreaStampa and build each column's X from the X and width of the column before it. The first
' two start from YIN, stop once PosiY passes YFIN and count the rows they consume in IndiceCor.
' The third starts at a fixed offset and fills every row. Each returns False only when an
' exception escapes its row loop, after passing it to MostraErrore.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Drawing.Printing

Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Fills an eight-column table with the header in row 1 of DatiStampa and data from row 2.
    ''' IndiceCor is reset to 0 and counts every DataRow read, so when the loop ends it equals the
    ''' number of data rows written. An empty table gives a header only and returns True. YIN is
    ''' only read, although it is passed ByRef.
    ''' </summary>
    Private Function StampaCorpoAnniPreRuoloReligione(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, _
                                    ByVal DatiPreRuolo As DataTable, _
                                    ByRef IndiceCor As Integer, _
                                    ByRef YIN As Integer, ByVal YFIN As Integer, e As PrintPageEventArgs) As Boolean

        'Metodo richiamato per i periodi di servizio riconosciuti    25/09/2018

        Dim Altezza = Altezza8

        Dim DatiLoc(,) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaDisponibile As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim LarghezzaTotColonne As Integer
        Dim NomeDb(), NomeRep() As String
        Dim NumCol As Integer
        Dim X(), Larghezze(), IndRiga, IndCol, X0, Y0, PosiY, InizioRiga, I, RapportoAltezzaRiga As Integer
        Dim XFin, YFinFoglio As Integer
        Dim AreaStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim TipoCol() As VbStampaFunzioni.TipoDatiStampa
        XFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        YFinFoglio = VbStampaFunzioni.FoglioStampa.PosiYFin
        X0 = AreaStampa.X


        Dim X5 As Integer = X0 + TrasformainCentPollici(15) 'da cooperativa
        Dim X1 As Integer = X0 + TrasformainCentPollici(105) 'a cooperativa
        Dim X2 As Integer = X0 + TrasformainCentPollici(135) 'a 6 mesi chiusura
        Dim X3 As Integer = X0 + TrasformainCentPollici(145) 'a 6 mesi apertura
        Dim X4 As Integer = X0 + TrasformainCentPollici(155) 'da 6 mesi

        ' ReDim with an upper bound of NumCol gives NumCol + 1 slots, and only slots 1 to NumCol
        ' are used, so columns are 1-based and slot 0 stays empty in every array.
        NumCol = 8

        ReDim NomeDb(NumCol), NomeRep(NumCol), TipoCol(NumCol), X(NumCol), Larghezze(NumCol)

        'Imposto per il report

        NomeRep(1) = "Anno Scolastico"
        NomeRep(2) = "Data Inizio"
        NomeRep(3) = "Data Fine"
        NomeRep(4) = "Giorni"
        NomeRep(5) = "Ore Fatte"
        NomeRep(6) = "Pos Tit"
        NomeRep(7) = "Rg. Str"
        NomeRep(8) = "Mansione"

        'imposto per il Db

        NomeDb(1) = "C_AnnoScolastico"
        NomeDb(2) = "DataInizio"
        NomeDb(3) = "DataFine"
        NomeDb(4) = "Giorni"
        NomeDb(5) = "OrarioSvolto"
        NomeDb(6) = "PossessoTitolo"
        NomeDb(7) = "Ragionistrutturali"
        NomeDb(8) = "C_Mansione"

        'definizione larghezze 1) A.S.

        Larghezze(1) = TrasformainCentPollici(35)
        Larghezze(2) = TrasformainCentPollici(20)
        Larghezze(3) = TrasformainCentPollici(20)
        Larghezze(4) = TrasformainCentPollici(10)
        Larghezze(5) = TrasformainCentPollici(10)
        Larghezze(6) = TrasformainCentPollici(10)
        Larghezze(7) = TrasformainCentPollici(10)
        Larghezze(8) = TrasformainCentPollici(45)


        LarghezzaTotColonne = 0
        For I = 1 To NumCol
            LarghezzaTotColonne += Larghezze(I)
        Next

        ' The leftover space is split evenly on both sides. For example, 700 available and 600
        ' used gives X(1) = 50. The Double result is rounded back to Integer. The offset is
        ' measured from 0, not added to X0, and a table wider than the area is pinned at 0.
        X(1) = (LarghezzaDisponibile - LarghezzaTotColonne) / 2

        If X(1) < 0 Then X(1) = 0
        ' The upper bound 8 is written as a literal. It matches NumCol only while there are eight
        ' columns.
        For IndCol = 2 To 8
            X(IndCol) = X(IndCol - 1) + Larghezze(IndCol - 1)
        Next

        InizioRiga = 1
        ' The header starts one row height below YIN.
        PosiY = YIN + Altezza

        ' Header cells get a height ratio of 2, and the advance after the header uses the same
        ' ratio. With Altezza 12 and YIN 100, the header sits at 112 and the first data row at 112
        ' + 24 = 136.
        RapportoAltezzaRiga = 2
        For IndCol = 1 To NumCol
            DatiStampa(IndCol, InizioRiga).Nome = "Nome"
            DatiStampa(IndCol, InizioRiga).Testo = NomeRep(IndCol)
            DatiStampa(IndCol, InizioRiga).Font = Font8
            DatiStampa(IndCol, InizioRiga).Coloretesto = Brushes.Black
            DatiStampa(IndCol, InizioRiga).PennaRettangolo = PennaCor
            DatiStampa(IndCol, InizioRiga).PennaTesto = PennaCor
            DatiStampa(IndCol, InizioRiga).ColoreRettangolo = Brushes.Black
            DatiStampa(IndCol, InizioRiga).ColoraRettangolo = False
            DatiStampa(IndCol, InizioRiga).DisegnaRettangolo = True
            DatiStampa(IndCol, InizioRiga).RapportoAltezzaRiga = RapportoAltezzaRiga
            DatiStampa(IndCol, InizioRiga).Larghezza = Larghezze(IndCol)
            DatiStampa(IndCol, InizioRiga).LarghezzaF = Larghezze(IndCol)
            DatiStampa(IndCol, InizioRiga).AllineamentoF = StringAlignment.Center

            DatiStampa(IndCol, InizioRiga).PosiX = X(IndCol)
            DatiStampa(IndCol, InizioRiga).PosiY = PosiY
        Next
        PosiY = PosiY + Altezza * RapportoAltezzaRiga
        InizioRiga += 1


        IndiceCor = 0
        Try
            ' Each Case sets the alignment before the shared assignments read it, so no value
            ' carries over from one column to the next.
            Dim Allineamento As StringAlignment = StringAlignment.Center
            For Each myRiga As DataRow In DatiPreRuolo.Rows
                Dim ImportoAnnuo As Double
                Dim AnnoScol As String

                IndiceCor += 1

                For IndCol = 1 To NumCol
                    ' Any exception in a cell is dropped silently. None of that cell's fields are
                    ' written, so it keeps whatever DatiStampa already held, and the row still
                    ' advances. Rows past the upper bound of DatiStampa are lost the same way.
                    Try

                        Select Case IndCol

                            Case 1
                                ' The Object is converted to String implicitly. A DBNull here
                                ' cannot convert, so it throws, and the cell is left as it was.
                                ' Columns 4, 5 and 8 behave the same way.
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                Allineamento = StringAlignment.Center

                            Case 2
                                ' Both date columns print DBNull as an empty string. Any other
                                ' value is formatted with ToShortDateString, which uses the
                                ' current culture.
                                If IsDBNull(myRiga(NomeDb(IndCol))) Then
                                    DatiStampa(IndCol, InizioRiga).Testo = ""
                                Else
                                    Dim Data1 As Date = myRiga(NomeDb(IndCol))
                                    DatiStampa(IndCol, InizioRiga).Testo = Data1.ToShortDateString
                                End If
                                Allineamento = StringAlignment.Center

                            Case 3

                                If IsDBNull(myRiga(NomeDb(IndCol))) Then
                                    DatiStampa(IndCol, InizioRiga).Testo = ""
                                Else
                                    Dim Data1 As Date = myRiga(NomeDb(IndCol))
                                    DatiStampa(IndCol, InizioRiga).Testo = Data1.ToShortDateString
                                End If

                                Allineamento = StringAlignment.Center

                            Case 4
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                Allineamento = StringAlignment.Center
                            Case 5
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                Allineamento = StringAlignment.Center
                            Case 6
                                ' Read by literal name rather than through NomeDb. The value is
                                ' tested as a Boolean, and DBNull prints as "N".
                                If Not IsDBNull(myRiga("PossessoTitolo")) AndAlso myRiga("PossessoTitolo") Then
                                    DatiStampa(IndCol, InizioRiga).Testo = "SI"
                                Else
                                    DatiStampa(IndCol, InizioRiga).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center

                            Case 7
                                ' This reads the literal name "RagioniStrutturali" with the same
                                ' rule as column 6: only a true value prints "SI", and anything
                                ' else, DBNull included, prints "N".
                                If Not IsDBNull(myRiga("RagioniStrutturali")) AndAlso myRiga("RagioniStrutturali") Then
                                    DatiStampa(IndCol, InizioRiga).Testo = "SI"
                                Else
                                    DatiStampa(IndCol, InizioRiga).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                            Case 8
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                ' Only Mansione is aligned to the left; every other data cell is
                                ' centred.
                                Allineamento = StringAlignment.Near
                        End Select

                        ' Data cells take the header caption as their Nome, while header cells all
                        ' use "Nome".
                        DatiStampa(IndCol, InizioRiga).Nome = NomeRep(IndCol)
                        DatiStampa(IndCol, InizioRiga).Font = Font8
                        DatiStampa(IndCol, InizioRiga).Coloretesto = Brushes.Black
                        DatiStampa(IndCol, InizioRiga).PennaRettangolo = PennaCor
                        DatiStampa(IndCol, InizioRiga).PennaTesto = PennaCor
                        DatiStampa(IndCol, InizioRiga).ColoreRettangolo = Brushes.Black
                        DatiStampa(IndCol, InizioRiga).ColoraRettangolo = False
                        DatiStampa(IndCol, InizioRiga).DisegnaRettangolo = True
                        ' Data rows are one row height tall, half the height of the header.
                        DatiStampa(IndCol, InizioRiga).RapportoAltezzaRiga = 1
                        DatiStampa(IndCol, InizioRiga).Larghezza = Larghezze(IndCol)
                        DatiStampa(IndCol, InizioRiga).LarghezzaF = Larghezze(IndCol)
                        DatiStampa(IndCol, InizioRiga).AllineamentoF = Allineamento
                        DatiStampa(IndCol, InizioRiga).PosiX = X(IndCol)
                        DatiStampa(IndCol, InizioRiga).PosiY = PosiY

                    Catch ex As Exception

                    End Try
                Next
                ' The row index and Y advance even when every cell of the row failed, so a bad row
                ' leaves a gap instead of being overwritten by the next one.
                InizioRiga += 1
                PosiY += Altezza

                ' The test comes after the row is written, so the first data row is always filled.
                ' A later row is written whenever its top is at or above YFIN. With YFIN 400 and
                ' Altezza 12, a row at 400 is still written, PosiY becomes 412 and the loop stops.
                If PosiY > YFIN Then
                    Exit For
                End If

            Next
        Catch ex As Exception
            ' Cell errors never reach this point. It only catches failures outside the cells, such
            ' as DatiPreRuolo being Nothing, and reports them before returning False.
            MostraErrore(ex, "", "")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Six-column variant of the method above, with no date columns. It uses the same centring,
    ''' header placement, per-cell swallowing of errors, YFIN cut-off, IndiceCor counting and return
    ''' rule.
    ''' </summary>
    Private Function StampaCorpoAnniPreRuoloReligioneTotale(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, _
                            ByVal DatiPreRuolo As DataTable, _
                            ByRef IndiceCor As Integer, _
                            ByRef YIN As Integer, ByVal YFIN As Integer, e As PrintPageEventArgs) As Boolean

        'Metodo richiamato al passaggio tra Cooperative e Ruolo     25/09/2018

        Dim Altezza = Altezza8

        Dim DatiLoc(,) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaDisponibile As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim LarghezzaTotColonne As Integer
        Dim NomeDb(), NomeRep() As String
        Dim NumCol As Integer
        Dim X(), Larghezze(), IndRiga, IndCol, X0, Y0, PosiY, InizioRiga, I, RapportoAltezzaRiga As Integer
        Dim XFin, YFinFoglio As Integer
        Dim AreaStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim TipoCol() As VbStampaFunzioni.TipoDatiStampa
        XFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        YFinFoglio = VbStampaFunzioni.FoglioStampa.PosiYFin
        X0 = AreaStampa.X


        Dim X5 As Integer = X0 + TrasformainCentPollici(15) 'da cooperativa
        Dim X1 As Integer = X0 + TrasformainCentPollici(105) 'a cooperativa
        Dim X2 As Integer = X0 + TrasformainCentPollici(135) 'a 6 mesi chiusura
        Dim X3 As Integer = X0 + TrasformainCentPollici(145) 'a 6 mesi apertura
        Dim X4 As Integer = X0 + TrasformainCentPollici(155) 'da 6 mesi

        ' This method uses six columns, so the arrays have upper bound 6 and slot 0 is again
        ' unused.
        NumCol = 6

        ReDim NomeDb(NumCol), NomeRep(NumCol), TipoCol(NumCol), X(NumCol), Larghezze(NumCol)

        'Imposto per il report

        NomeRep(1) = "Anno Scolastico"
        NomeRep(2) = "Giorni"
        NomeRep(3) = "Ore Fatte"
        NomeRep(4) = "Pos Tit"
        NomeRep(5) = "Rg. Str"
        NomeRep(6) = "Mansione"

        'imposto per il Db

        NomeDb(1) = "C_AnnoScolastico"
        NomeDb(2) = "Giorni"
        NomeDb(3) = "OrarioSvolto"
        NomeDb(4) = "PossessoTitolo"
        NomeDb(5) = "Ragionistrutturali"
        NomeDb(6) = "C_Mansione"

        'definizione larghezze 1) A.S.  2) giorni 3) ore 4) pos tit 5) rg. str 6) mansione
        Larghezze(1) = TrasformainCentPollici(25)
        Larghezze(2) = TrasformainCentPollici(15)
        Larghezze(3) = TrasformainCentPollici(15)
        Larghezze(4) = TrasformainCentPollici(10)
        Larghezze(5) = TrasformainCentPollici(10)
        Larghezze(6) = TrasformainCentPollici(45)


        LarghezzaTotColonne = 0
        For I = 1 To NumCol
            LarghezzaTotColonne += Larghezze(I)
        Next

        ' The centring is the same as in the eight-column method: the offset is measured from 0
        ' and clamped to 0 when it is negative.
        X(1) = (LarghezzaDisponibile - LarghezzaTotColonne) / 2

        If X(1) < 0 Then X(1) = 0
        For IndCol = 2 To NumCol
            X(IndCol) = X(IndCol - 1) + Larghezze(IndCol - 1)
        Next

        InizioRiga = 1
        ' The header starts one row height below YIN and is two rows tall, so data begins at YIN +
        ' 3 × Altezza.
        PosiY = YIN + Altezza

        RapportoAltezzaRiga = 2
        For IndCol = 1 To NumCol
            DatiStampa(IndCol, InizioRiga).Nome = "Nome"
            DatiStampa(IndCol, InizioRiga).Testo = NomeRep(IndCol)
            DatiStampa(IndCol, InizioRiga).Font = Font8
            DatiStampa(IndCol, InizioRiga).Coloretesto = Brushes.Black
            DatiStampa(IndCol, InizioRiga).PennaRettangolo = PennaCor
            DatiStampa(IndCol, InizioRiga).PennaTesto = PennaCor
            DatiStampa(IndCol, InizioRiga).ColoreRettangolo = Brushes.Black
            DatiStampa(IndCol, InizioRiga).ColoraRettangolo = False
            DatiStampa(IndCol, InizioRiga).DisegnaRettangolo = True
            DatiStampa(IndCol, InizioRiga).RapportoAltezzaRiga = RapportoAltezzaRiga
            DatiStampa(IndCol, InizioRiga).Larghezza = Larghezze(IndCol)
            DatiStampa(IndCol, InizioRiga).LarghezzaF = Larghezze(IndCol)
            DatiStampa(IndCol, InizioRiga).AllineamentoF = StringAlignment.Center

            DatiStampa(IndCol, InizioRiga).PosiX = X(IndCol)
            DatiStampa(IndCol, InizioRiga).PosiY = PosiY
        Next
        PosiY = PosiY + Altezza * RapportoAltezzaRiga
        InizioRiga += 1


        IndiceCor = 0
        Try
            Dim Allineamento As StringAlignment = StringAlignment.Center
            For Each myRiga As DataRow In DatiPreRuolo.Rows
                Dim ImportoAnnuo As Double
                Dim AnnoScol As String

                IndiceCor += 1

                For IndCol = 1 To NumCol

                    Try

                        Select Case IndCol


                            Case 1
                                ' Columns 1, 2, 3 and 6 assign the raw value. A DBNull in any of
                                ' them throws, and the empty Catch below leaves that cell
                                ' untouched.
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                Allineamento = StringAlignment.Center

                            Case 2
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                Allineamento = StringAlignment.Center
                            Case 3
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                Allineamento = StringAlignment.Center
                            Case 4
                                ' NomeDb(4) is "PossessoTitolo". The value is tested as a Boolean,
                                ' and DBNull prints as "N".
                                If Not IsDBNull(myRiga(NomeDb(IndCol))) AndAlso myRiga(NomeDb(IndCol)) Then
                                    DatiStampa(IndCol, InizioRiga).Testo = "SI"
                                Else
                                    DatiStampa(IndCol, InizioRiga).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center

                            Case 5
                                ' NomeDb(5) is "Ragionistrutturali", with the same Boolean test.
                                ' Only a true value prints "SI".
                                If Not IsDBNull(myRiga(NomeDb(IndCol))) AndAlso myRiga(NomeDb(IndCol)) Then
                                    DatiStampa(IndCol, InizioRiga).Testo = "SI"
                                Else
                                    DatiStampa(IndCol, InizioRiga).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center

                            Case 6
                                DatiStampa(IndCol, InizioRiga).Testo = myRiga(NomeDb(IndCol))
                                ' Mansione is the only column aligned to the left here.
                                Allineamento = StringAlignment.Near

                        End Select

                        DatiStampa(IndCol, InizioRiga).Nome = NomeRep(IndCol)
                        DatiStampa(IndCol, InizioRiga).Font = Font8
                        DatiStampa(IndCol, InizioRiga).Coloretesto = Brushes.Black
                        DatiStampa(IndCol, InizioRiga).PennaRettangolo = PennaCor
                        DatiStampa(IndCol, InizioRiga).PennaTesto = PennaCor
                        DatiStampa(IndCol, InizioRiga).ColoreRettangolo = Brushes.Black
                        DatiStampa(IndCol, InizioRiga).ColoraRettangolo = False
                        DatiStampa(IndCol, InizioRiga).DisegnaRettangolo = True
                        ' As in the eight-column method, data rows are one row height tall and the
                        ' header is two.
                        DatiStampa(IndCol, InizioRiga).RapportoAltezzaRiga = 1
                        DatiStampa(IndCol, InizioRiga).Larghezza = Larghezze(IndCol)
                        DatiStampa(IndCol, InizioRiga).LarghezzaF = Larghezze(IndCol)
                        DatiStampa(IndCol, InizioRiga).AllineamentoF = Allineamento
                        DatiStampa(IndCol, InizioRiga).PosiX = X(IndCol)
                        DatiStampa(IndCol, InizioRiga).PosiY = PosiY

                    Catch ex As Exception

                    End Try
                Next
                InizioRiga += 1
                PosiY += Altezza

                ' The first data row is always written, and later rows are written while their top
                ' is at or above YFIN. The rows left over are not read, and IndiceCor holds how
                ' many were consumed.
                If PosiY > YFIN Then
                    Exit For
                End If

            Next
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Fills a ten-column career table. It differs from the two methods above in several ways. It
    ''' makes its own fonts and pen, and takes the row height from Font9. The header sits at a fixed
    ''' offset below the top of the print area, and YIN is ignored. There is no YFIN limit, and
    ''' IndiceCor is never changed. Each failing cell is reported through MostraErrore rather than
    ''' skipped silently.
    ''' </summary>
    Private Function StampaCorpoCarrieraRuoloReligione_StampaPagina(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, _
                                    ByVal DatiCarriera As DataTable, _
                                    ByRef IndiceCor As Integer, _
                                    ByRef YIN As Integer, ByVal YFIN As Integer, e As PrintPageEventArgs) As Boolean

        Dim Altezza As Integer
        Dim DatiLoc(,) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaDisponibile As Integer

        Dim LarghezzaTotColonne As Integer
        Dim NomeDb(), NomeRep() As String

        Dim NumCol As Integer

        Dim X(), Larghezze(), IndRiga, IndCol, X0, Y0, PosiY, InizioRiga, I, RapportoAltezzaRiga As Integer

        Dim XFin, YFinFoglio As Integer
        Dim TipoCol() As VbStampaFunzioni.TipoDatiStampa

        ' The fonts and pen are created on every call. Cells keep references to Font9 and
        ' PennaCor1 after the method returns.
        Dim Font9 As New Font("Arial", 9, FontStyle.Regular)
        Dim Font9i As New Font("Arial", 9, FontStyle.Italic)
        Dim PennaCor1 = New Pen(Color.Black, 0.05)

        ' Font.Height gives the font's line spacing, and that becomes the height of every data
        ' row.
        Altezza = Font9.Height

        LarghezzaDisponibile = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim AreaStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)

        XFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        YFinFoglio = VbStampaFunzioni.FoglioStampa.PosiYFin

        X0 = AreaStampa.X


        'imposto per report

        NumCol = 10

        ReDim NomeDb(NumCol), NomeRep(NumCol), TipoCol(NumCol), X(NumCol), Larghezze(NumCol)

        NomeRep(1) = "Mot."
        NomeRep(2) = "Data"
        NomeRep(3) = "Motivazione"
        NomeRep(4) = "Classe Retrib."
        NomeRep(5) = "Scatto Stip."
        NomeRep(6) = "Mansione"
        NomeRep(7) = "Anni Giur."
        NomeRep(8) = "Mesi Giur."
        NomeRep(9) = "Anni Econ."
        NomeRep(10) = "Mesi Econ."


        'definizione larghezze
        Larghezze(1) = TrasformainCentPollici(9)
        Larghezze(2) = TrasformainCentPollici(20)
        Larghezze(3) = TrasformainCentPollici(48)
        Larghezze(4) = TrasformainCentPollici(12)
        Larghezze(5) = TrasformainCentPollici(12)
        Larghezze(6) = TrasformainCentPollici(42)
        Larghezze(7) = TrasformainCentPollici(10)
        Larghezze(8) = TrasformainCentPollici(10)
        Larghezze(9) = TrasformainCentPollici(10)
        Larghezze(10) = TrasformainCentPollici(10)


        LarghezzaTotColonne = 0
        For I = 1 To NumCol
            LarghezzaTotColonne += Larghezze(I)
        Next

        X(1) = (LarghezzaDisponibile - LarghezzaTotColonne) / 2

        ' Unlike the two methods above, the first column is kept at X0 or further right, not at 0.
        If X(1) < X0 Then X(1) = X0
        For IndCol = 2 To 10
            X(IndCol) = X(IndCol - 1) + Larghezze(IndCol - 1)
        Next

        InizioRiga = 1
        ' The header is placed 60 converted units below the top of the print area, whatever YIN
        ' the caller passes.
        PosiY = AreaStampa.Y + TrasformainCentPollici(60)

        For IndCol = 1 To NumCol
            DatiStampa(IndCol, InizioRiga).Nome = "NOme"
            DatiStampa(IndCol, InizioRiga).Testo = NomeRep(IndCol)
            DatiStampa(IndCol, InizioRiga).Font = Font9
            DatiStampa(IndCol, InizioRiga).Coloretesto = Brushes.Black
            DatiStampa(IndCol, InizioRiga).PennaRettangolo = PennaCor1
            DatiStampa(IndCol, InizioRiga).PennaTesto = PennaCor1
            DatiStampa(IndCol, InizioRiga).ColoreRettangolo = Brushes.Black
            DatiStampa(IndCol, InizioRiga).ColoraRettangolo = False
            DatiStampa(IndCol, InizioRiga).DisegnaRettangolo = True
            ' The header cells ask for 2.1 row heights, but the advance below moves 2.2.
            DatiStampa(IndCol, InizioRiga).RapportoAltezzaRiga = 2.1
            DatiStampa(IndCol, InizioRiga).Larghezza = Larghezze(IndCol)
            DatiStampa(IndCol, InizioRiga).LarghezzaF = Larghezze(IndCol)
            DatiStampa(IndCol, InizioRiga).AllineamentoF = StringAlignment.Center
            DatiStampa(IndCol, InizioRiga).PosiX = X(IndCol)
            DatiStampa(IndCol, InizioRiga).PosiY = PosiY
        Next
        ' Altezza * 2.2 is a Double, and the sum is rounded back to Integer. With Altezza 14 the
        ' advance is 30.8, so PosiY grows by about 31.
        PosiY = PosiY + Altezza * 2.2
        InizioRiga += 1


        Try
            For Each MyRiga As DataRow In DatiCarriera.Rows

                Try

                    For IndCol = 1 To NumCol
                        ' The alignment resets to Center for every column. Only columns 3 and 6
                        ' switch to Near.
                        Dim Allineamento As StringAlignment
                        Allineamento = StringAlignment.Center

                        Try

                            Select Case IndCol
                                Case 1
                                    ' Columns 1 and 2 use ToString, so a DBNull prints as an empty
                                    ' string, and a value is printed in its type's default form.
                                    ' This column gets no short-date formatting, unlike the date
                                    ' columns in the other methods. The other columns assign the
                                    ' raw value, so a DBNull throws.
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("CodiceMotivazione").ToString
                                Case 2
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("DataCorrente").ToString
                                Case 3
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("C_Motivazione")
                                    Allineamento = StringAlignment.Near
                                Case 4
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("NomeClasseStip")
                                Case 5
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("ScattoStip")
                                Case 6
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("C_MansioneStipendio")
                                    Allineamento = StringAlignment.Near
                                Case 7
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("AnniGiuridici")
                                Case 8
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("MesiGiuridici")
                                Case 9
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("AnniEconomici")
                                Case 10
                                    DatiStampa(IndCol, InizioRiga).Testo = MyRiga("MesiEconomici")

                            End Select

                            DatiStampa(IndCol, InizioRiga).Nome = NomeRep(IndCol)
                            DatiStampa(IndCol, InizioRiga).Font = Font9
                            DatiStampa(IndCol, InizioRiga).Coloretesto = Brushes.Black
                            DatiStampa(IndCol, InizioRiga).PennaRettangolo = PennaCor1
                            DatiStampa(IndCol, InizioRiga).PennaTesto = PennaCor1
                            DatiStampa(IndCol, InizioRiga).ColoreRettangolo = Brushes.Black
                            DatiStampa(IndCol, InizioRiga).ColoraRettangolo = False
                            DatiStampa(IndCol, InizioRiga).DisegnaRettangolo = True
                            DatiStampa(IndCol, InizioRiga).RapportoAltezzaRiga = 1
                            DatiStampa(IndCol, InizioRiga).Larghezza = Larghezze(IndCol)
                            DatiStampa(IndCol, InizioRiga).LarghezzaF = Larghezze(IndCol)
                            DatiStampa(IndCol, InizioRiga).AllineamentoF = Allineamento
                            DatiStampa(IndCol, InizioRiga).PosiX = X(IndCol)
                            DatiStampa(IndCol, InizioRiga).PosiY = PosiY
                        Catch ex As Exception
                            ' Each failing cell is reported with its column and row index, and
                            ' then the loop continues with the next column. That cell keeps
                            ' whatever it held before.
                            MostraErrore(ex, "Colonne" & IndCol & " Riga " & InizioRiga, "")
                        End Try

                    Next
                    ' Nothing checks YFIN, so every row of DatiCarriera is laid out, even past the
                    ' bottom of the page. Rows beyond the bounds of DatiStampa fail cell by cell
                    ' and are reported through the catch above.
                    InizioRiga += 1
                    PosiY = PosiY + Altezza
                Catch ex As Exception
                    ' This catches errors raised outside the cell Try in a row, labels them
                    ' "Righe" and moves on to the next DataRow.
                    MostraErrore(ex, "Righe", "")
                End Try
            Next
        Catch ex As Exception
            ' Failures in the row enumeration itself, such as DatiCarriera being Nothing, are
            ' labelled "Esterno" and make the method return False.
            MostraErrore(ex, "Esterno", "")
            Return False
        End Try
        Return True
    End Function


End Class
