Imports System.Reflection
Imports Pensioni_2021
Imports Xunit

''' <summary>
''' The print bodies of role services, projections, pre-role useful data and grids, laid out into
''' the cells their PrintPage handlers draw.
''' </summary>
Partial Public Class StampaTests
    ''' <summary>The role services of DOC1985 (24-hour role) as Utili Stipendio prints them, the first made part-time.</summary>
    Private Shared Function ServiziRuoloDaStampare() As DataTable
        Avvia()
        CalcolaTests.LeggeDocente1985()
        Dim Vista As New DataView(DsArcPensDip.Tables("ServiziRuolo")) With {.RowFilter = "CodiceLavoratore = 'DOC1985'"}
        Dim Tabella = Vista.ToTable()
        With Tabella.Rows(0)
            .Item("NomeClasseStipendio") = "C0" : .Item("PosizioneStipendio") = 5
            .Item("OrarioSvolto") = 12 : .Item("OreAggiuntive") = 3
        End With
        Return Tabella
    End Function

    ''' <summary>
    ''' Stampa of Utili Stipendio: each figure of a part-time service stands under its own title
    ''' (titles are on row 1 to 10, the first service on row 12).
    ''' </summary>
    <Fact>
    Public Sub DatiRuolo_OgniValoreSottoIlSuoTitolo()
        Dim Tabella = ServiziRuoloDaStampare()
        Dim Celle(11, Tabella.Rows.Count + 21) As TipoDatiStampa
        Assert.True(StampaCorpoDatiRuolo(Celle, Tabella, 0, Nothing))
        Dim Sotto = Function(Titolo As String) Celle(Enumerable.Range(1, 10).FirstOrDefault(Function(C) Celle(C, C).Testo = Titolo), 12).Testo
        Assert.Equal({"C0", "5", "12", "3", "24"}, {"Classe", "Scatto", "Ore Fatte", "Ore Agg.", "Ore Mansione"}.Select(Sotto))
    End Sub

    ''' <summary>A projection row with an empty class name is laid out whole: every cell is drawn on its row.</summary>
    <Fact>
    Public Sub DatiPrevisioni_CampoVuotoStampato()
        Dim Tabella = ServiziRuoloDaStampare()
        Tabella.Rows(0)("NomeClasseStipendio") = DBNull.Value
        Dim Celle(11, Tabella.Rows.Count + 21) As TipoDatiStampa
        Assert.True(StampaCorpoDatiPrevisioni(Celle, Tabella, 0, Nothing))
        Assert.All(Enumerable.Range(1, 10), Sub(C) Assert.True(Celle(C, 12).Nome > "" AndAlso Celle(C, 12).PosiY = Celle(1, 12).PosiY, "column " & C))
    End Sub

    ''' <summary>Pre-role useful data: the "Rg. Str" column shows the row's structural reasons flag.</summary>
    <Fact>
    Public Sub DatiUtiliPreruolo_RagioniStrutturaliNellaSuaColonna()
        Avvia()
        Dim Tabella = DsCarriera.Tables("DatiUtiliPreruolo")
        Dim Riga = Tabella.NewRow()
        Riga("CodiceDipende") = "PRE0001" : Riga("CodiceAnno") = 1
        Riga("PossessoTitolo") = True : Riga("ValidoCarriera") = False : Riga("RagioniStrutturali") = True
        Tabella.Rows.Add(Riga)
        Try
            Dim Celle(6, 8) As TipoDatiStampa
            Dim Argomenti = New Object() {Celle, New DataView(Tabella) With {.RowFilter = "CodiceDipende = 'PRE0001'"}.ToTable(), 0, 0, 10000, Nothing}
            Dim Metodo = GetType(ClsStampaCorpoReporter).GetMethod("StampaCorpoDatiUtiliPreruolo_StampaPagina", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.True(CBool(Metodo.Invoke(New ClsStampaCorpoReporter, Argomenti)))
            Assert.Equal("Rg. Str", Celle(5, 5).Testo)
            Assert.Equal("SI", Celle(5, 8).Testo)
        Finally
            Tabella.Rows.Remove(Riga)
        End Try
    End Sub

    ''' <summary>
    ''' A grid longer than the print template: the second page goes on from the row after the
    ''' first page's last, and IndiceCor returns each page's last row.
    ''' </summary>
    <Fact>
    Public Sub GrigliaBak_LaPaginaSeguenteProsegue()
        Avvia()
        Dim Carriera = DsCarriera.Tables("DatiCarriera")
        Riempi(Carriera, 10, 0)
        Try
            Dim Griglia = Finestre.FrmResoconti.GrdCarriera
            Dim Prima(5, Griglia.Columns.Count) As TipoDatiStampa
            Dim Seconda(5, Griglia.Columns.Count) As TipoDatiStampa
            Dim Indice = 0
            Assert.True(BakStampaCorpoDatiGriglia(Prima, Griglia, Indice, Nothing))
            Assert.Equal(3, Indice)
            Indice += 1
            Assert.True(BakStampaCorpoDatiGriglia(Seconda, Griglia, Indice, Nothing))
            Assert.Equal(7, Indice)
            Assert.Equal(Griglia.Rows(4).Cells(1).FormattedValue.ToString, Seconda(2, 1).Testo)
        Finally
            Carriera.Clear()
        End Try
    End Sub
End Class
