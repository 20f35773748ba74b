Imports Pensioni_2021
Imports Xunit

Partial Public Class CalcolaTests
    ''' <summary>DOC1960 (born 10 September 1960, hired 1990, retiring 1 September 2027) put in, read and calculated.</summary>
    Private Shared Sub CalcolaDocente1960()
        Programma.Avvia()
        Inserisci("DOC1960", #9/10/1960#, "M", 5, #9/1/1990#, #9/1/2027#,
                  {New Object() {#9/1/1990#, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        VBLeggeArchivi.LeggeDipende("DOC1960")
        Pensioni_2021.My.MyProject.Forms.MdiFrmBase.CalcolaStipPensTFR()
    End Sub

    ''' <summary>
    ''' Job 23: 66 years 11 months and 21 days at the pension date round to 67 years 0 months, so the
    ''' contributory coefficient is the 2023 table's one for 67 years, not 66 years 11 months.
    ''' </summary>
    <Fact>
    Public Sub CalcolaCoefficienteEtaArrotondataAdAnnoPieno()
        CalcolaDocente1960()
        Assert.Equal(5.723, CDbl(VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo), 3)
    End Sub

    ''' <summary>
    ''' Job 23: retiring in 2027 a man needs 531 months; the top retributive percentage is 80 plus 2
    ''' a year for the 51 months over 40 years.
    ''' </summary>
    <Fact>
    Public Sub CalcolaPercentualeMassimaRetributivo()
        CalcolaDocente1960()
        Assert.Equal(88.5, CDbl(VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo), 2)
    End Sub
End Class
