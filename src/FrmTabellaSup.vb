' Shows a read-only summary of computed pension values. On load, each label's Text is bound to a
' column of the DatiCalcolati table in the shared dataset VbAvvioPensione.DsCalcoli, and
' explanatory tooltips are then attached. Because the bindings follow the table's current row, the
' labels show whichever row the form's binding context points at, and they refresh when that row
' changes. The dataset must already hold the table when the form loads.
Imports System.Windows.Forms

Public Class FrmTabellaSup

    Private Sub FrmTabellaSup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A binding that fails skips every binding after it. The error is only reported through
        ' MostraErrore and the tooltip setup below still runs, so the form opens with some labels
        ' left unbound.
        Try

            ' Columns are named by string, so a name missing from DatiCalcolati makes Add throw
            ' and lands in the catch below.
            EtiClasse.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "ClasseOggi")
            EtiAnniRuolo.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "AnniDiRuolo")
            EtiAnniBuon.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "Annidibuonuscita")
            EtiAnniPensione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "AnniPensione")

            EtiAnniPensioneFineAnno.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "AnniPensioneFineAnno")
            EtiMesiPensioneFineAnno.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "MesiPensioneFineAnno")

            EtiAnniPensione92.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "AnniPensione92")
            EtiMesiPensione92.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "MesiPensione92")
            EtiMesida92.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "Mesida92")
            EtiMesiPartTime.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "MesiPartTime")
            EtiAnniPartTime.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "AnniPartTime")
            EtiAnniPensione95.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "AnniPensione95")
            EtiMesiPensione95.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "MesiPensione95")
            EtiEtaAnniPensione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "EtaAnniFineAnno")
            EtiEtaMesiPensione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "EtaMesiFineAnno")

            EtiTipoPensione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "TipoCalcoloPensione")
            ' These two date bindings are the only ones here with formatting enabled. The binding
            ' formats the value, and turns a database null into its null text, before putting it
            ' in the label.
            EtiDataContributivo.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataInizioContributivo", True)

            EtiDataCessazioneAttività.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataCessazione", True)

        Catch ex As Exception
            ' Nothing is rethrown, so Load always goes on to the tooltip calls.
            MostraErrore(ex, "Carica Tabella Dati Sup", "")
        End Try


        ' The tooltip calls sit outside the Try, so an exception here is not handled by the catch
        ' above.
        TTTabellaSup.SetToolTip(EtiAnniBuon, "Anni Utili alla buonuscita")
        ' This label gets a tooltip but no binding in this method, and the same holds for
        ' EtiFlagPartTime and EtiFlagOrfanoDiGuerra.
        TTTabellaSup.SetToolTip(EtiMesiConvenzionaliBuon, "Mesi convenzionali buonuscita")

        TTTabellaSup.SetToolTip(EtiEtaAnniPensione, "Anni utili alla pensione alla data di pensionamento")
        TTTabellaSup.SetToolTip(EtiAnniPartTime, "Anni da detrarre per il part time ")
        TTTabellaSup.SetToolTip(EtiMesiPartTime, "Mesi da detrarre per il part time ")

        TTTabellaSup.SetToolTip(EtiAnniPensione92, "Anni utili alla pensione posseduti nel 1992")
        TTTabellaSup.SetToolTip(EtiMesiPensione92, "Mesi utili alla pensione posseduti nel 1992")
        TTTabellaSup.SetToolTip(EtiAnniPensione95, "Anni utili alla pensione posseduti alla fine del 1995")
        TTTabellaSup.SetToolTip(EtiMesiPensione95, "Mesi utili alla pensione posseduti alla fine del 1995")

        TTTabellaSup.SetToolTip(EtiAnniPensione, "Anni utili alla pensione, (Calcolati con riferimento  a fine anno)")
        TTTabellaSup.SetToolTip(EtiEtaMesiPensione, "")
        TTTabellaSup.SetToolTip(EtiAnniPensioneFineAnno, "Anni utili alla pensione, (Calcolati con riferimento  a fine anno)")
        TTTabellaSup.SetToolTip(EtiMesiPensioneFineAnno, " Mesi utili alla pensione  (Calcolati con riferimento a fine anno)")
        ' SetToolTip replaces any earlier text for the same control, so EtiAnniPensione ends up
        ' with this text, not the end-of-year one set above.
        TTTabellaSup.SetToolTip(EtiAnniPensione, "Anni utili alla pensione, (Calcolati alla data della domanda)")

        ' For the same reason, the texts set here and on the next line replace the ones given
        ' earlier to EtiEtaAnniPensione and EtiEtaMesiPensione.
        TTTabellaSup.SetToolTip(EtiEtaAnniPensione, "Età ANNI al momento della pensione, (Calcolata a fine anno)")
        TTTabellaSup.SetToolTip(EtiEtaMesiPensione, "Età MESI al momento della pensione, (Calcolata a fine anno)")

        TTTabellaSup.SetToolTip(EtiMesida92, "Numero di mesi su cui calcolare gli importi medi")

        ' The label shows the raw one-letter code stored in TipoCalcoloPensione, and this tooltip
        ' is the only place on the form that explains the codes.
        TTTabellaSup.SetToolTip(EtiTipoPensione, "Tipo calcolo pensione: R retributivo, M: Misto, C: Contributivo, T tutto contributivo")
        TTTabellaSup.SetToolTip(EtiDataContributivo, "Data di scelta calcolo pensione con il metodo contributivo")

        TTTabellaSup.SetToolTip(EtiFlagPartTime, "Si  part time  No  part time")
        TTTabellaSup.SetToolTip(EtiFlagOrfanoDiGuerra, "Orfani di guerra ")

        TTTabellaSup.SetToolTip(EtiDataCessazioneAttività, "Data cessazione Attività -- Data licenziamento")

    End Sub

End Class
