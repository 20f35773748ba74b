Imports Pensioni_2021
Imports Xunit

Partial Public Class CalcolaTests
    ''' <summary>Puts in, reads and calculates an employee as Calcola does, with the pension type and family the main window gives.</summary>
    Private Shared Function CalcolaConTipo(ByVal Codice As String, ByVal Nascita As Date, ByVal Immissione As Date, ByVal Pensione As Date,
                                           ByVal TipoPensione As String, ByVal Coniuge As Integer, ByVal FigliMin3 As Integer) As DataRow
        Programma.Avvia()
        Inserisci(Codice, Nascita, "M", 5, Immissione, Pensione,
                  {New Object() {Immissione, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(Codice)("CodicePensione") = TipoPensione
        VbAvvioPensione.DsArcPensDip.AcceptChanges()
        VBLeggeArchivi.LeggeDipende(Codice)
        VbAvvioPensione.DatiAnagrafe.DatoConiuge = Coniuge
        VbAvvioPensione.DatiAnagrafe.NumeroFigliMin3 = FigliMin3
        Assert.Equal("", Programma.Rispondi(DialogResult.OK, AddressOf Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR))
        Return Riga(VbAvvioPensione.DsPensione, "Pensione")
    End Function

    ''' <summary>
    ''' Retiring in 2000 (before the euro) on the retributive method: share A, from the final
    ''' salary, is on the same scale (lire) as share B, from the average salary.
    ''' </summary>
    <Fact>
    Public Sub PensionePrimaDelloEuro_QuoteAEBNellaStessaValuta()
        Dim P = CalcolaConTipo("LIR2000", #3/1/1938#, #9/1/1977#, #9/1/2000#, "Vec", 1, 0)
        Assert.Equal("R", CStr(Riga(VbAvvioPensione.DsCalcoli, "DatiCalcolati")!TipoCalcoloPensione))
        Assert.InRange(CDbl(P!StipendioFinaleQuotaA / P!StipendioMedioQuotaB), 0.5, 2.0)
    End Sub

    ''' <summary>A privileged pension (first category) is its base allowance: reduced and taxable amounts are not 0.</summary>
    <Fact>
    Public Sub PensionePrivilegiata_DalAssegnoBase()
        Dim P = CalcolaConTipo("PRI2025", #5/1/1960#, #9/1/1985#, #9/1/2025#, "Pr1", 1, 0)
        Assert.True(P!ImpPensioneTotaleRidotta > 0)
        Assert.True(P!ImpPensioneTotaleRidotta <= P!ImpBasePensionabile80)
        Assert.Equal(CDbl(P!ImpPensioneTotaleRidotta), CDbl(P!ImponibileIrpef), 2)
        Assert.True(P!ImpPensioneNetta > 0)
    End Sub

    ''' <summary>
    ''' The December salary takes in the thirteenth month's withholdings: its total is above the
    ''' withholdings it lists, which add the thirteenth month's salary share only.
    ''' </summary>
    <Fact>
    Public Sub StipendioDicembre_RitenuteConTredicesima()
        CalcolaConTipo("DIC2025", #5/1/1960#, #9/1/1985#, #1/1/2026#, "Vec", 1, 0)
        Dim S = Riga(VbAvvioPensione.DsCalcoli, "StipendioMese")
        Dim Elencate = CDbl(S!ImpRiduz01) + CDbl(S!ImpRiduz02) + CDbl(S!ImpRiduz03) + CDbl(S!ImpRiduz04)
        Assert.True(CDbl(S!TotaleRitenute) > Elencate)
    End Sub

    ''' <summary>
    ''' Retiring in 2006 (family deductions): with no spouse, the one child under three takes the
    ''' spouse's place, so the deduction is the one of a dependent spouse alone.
    ''' </summary>
    <Fact>
    Public Sub DeduzioneFamiliare2006_FiglioAlPostoDelConiuge()
        Dim Coniuge = CDbl(CalcolaConTipo("FAM2006", #3/1/1941#, #9/1/1977#, #9/1/2006#, "Vec", 0, 0)!DeduzFam)
        Assert.True(Coniuge > 0)
        Assert.Equal(Coniuge, CDbl(CalcolaConTipo("FAM2006", #3/1/1941#, #9/1/1977#, #9/1/2006#, "Vec", 2, 1)!DeduzFam), 2)
    End Sub

    ''' <summary>
    ''' Retiring in 2006 (no-tax area): the base deduction is the pensioners' one, 7500 times the
    ''' share of 26000 by which the taxable income stays under 33500.
    ''' </summary>
    <Fact>
    Public Sub DeduzioneBase2006_DaPensione()
        Dim P = CalcolaConTipo("FAM2006", #3/1/1941#, #9/1/1977#, #9/1/2006#, "Vec", 0, 0)
        Dim Quota = Math.Max(0, Math.Min(1, (33500 - CDbl(P!ImponibileIrpef) * 13) / 26000))
        Assert.InRange(CDbl(P!DeduzBase), Quota * 7500 - 4, Quota * 7500 + 4)
    End Sub
End Class
