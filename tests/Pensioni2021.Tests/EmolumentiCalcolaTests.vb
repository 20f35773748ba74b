Imports Pensioni_2021
Imports Xunit

Public Class EmolumentiCalcolaTests
    ''' <summary>
    ''' Job 22: with pay items entered (January 1996 and January 2011) and the side panel's
    ''' Emolumenti on, Calcola builds the monthly salaries from the pay items and goes on to the pension.
    ''' </summary>
    <Fact>
    Public Sub CalcolaConEmolumenti()
        Programma.Avvia()
        CalcolaTests.Inserisci("EMO1985", #5/1/1960#, "F", 5, #9/1/1985#, #9/1/2025#,
                  {New Object() {#9/1/1985#, 101, 0, 24}, New Object() {#1/1/1996#, 110, 9, 24}})
        Dim Tab = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali")
        If Tab.Select("CodiceLavoratore = 'EMO1985'").Length = 0 Then
            ' The contributory part runs from 1996, so the pay items start there (in lire before 2002).
            For Each V In {New Object() {1996, 2904000, 968000}, New Object() {2011, 1900, 500}}
                Dim R = Tab.NewRow()
                R("CodiceLavoratore") = "EMO1985" : R("Anno") = V(0) : R("NumeroMese") = 1
                R("Stipendio") = V(1) : R("IIS") = V(2) : R("CompensiAccessori") = 0
                Tab.Rows.Add(R)
            Next
            Tab.AcceptChanges()
        End If
        Assert.True(VBLeggeArchivi.LeggeDipende("EMO1985"))
        Dim Base = Pensioni_2021.My.MyProject.Forms.MdiFrmBase
        Base.CkEmolumenti.Checked = False
        Base.CkEmolumenti.Checked = True
        Base.CalcolaStipPensTFR()
        Base.CkEmolumenti.Checked = False
        ' The 1996 item fills the months up to the next one (lire into euro); those after 2011 repeat the latest.
        Dim Mesi = VbAvvioPensione.DsCalcoli.Tables("ImportiStipendiMensili")
        Assert.Equal(1500.0, CDbl(Mesi.Select("Anno = 2005 And Mese = 5")(0)!Stipendio), 2)
        Assert.Equal(1900.0, CDbl(Mesi.Select("Anno = 2012 And Mese = 5")(0)!Stipendio), 2)
        Dim P = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0)
        ' Each contributory year from 1996 to 2025 has its balance row.
        Assert.Equal(30, VbAvvioPensione.DsPensione.Tables("MontanteContributivo").Rows.Count)
        Assert.True(P!ImpPensContributivo > 0 And P!ImpPensioneNetta > 0)
    End Sub
End Class
