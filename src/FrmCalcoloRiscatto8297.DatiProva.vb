' Shows the results held in C_RiscattoUniversita on the form's labels, keeps the salary input mask
' in step with the lire check box, and loads a fixed test case. CmdDatiProva_Click fills the input
' boxes and turns on CkLire, which fires CkLire_CheckedChanged to switch the mask. It then copies
' the parsed inputs into C_RiscattoUniversita and calls Ricalcola.
' EldazaAggiornaEtichetteFrmRiscattoUniversita reads the values back out of the same object into
' the labels.
Option Strict Off
Option Explicit On
Partial Public Class FrmCalcoloRiscatto8297
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Always returns True, even after an error. Any exception is shown through MostraErrore, and
    ''' the labels updated before the failing call keep their new values.
    ''' </summary>
    Private Function EldazaAggiornaEtichetteFrmRiscattoUniversita() As Boolean
        Dim Decimali As Integer

        Try

            'ETICHETTE di SOMMA 

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaAnni, Me.EtiEtaAnni, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaMesi, Me.EtiEtaMesi, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaGiorni, Me.EtiEtaGiorni, 0)


            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaAnniArrotondati, Me.EtiAnniArrotondati, 0)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliPosseduti, EtiAnniTotaliPosseduti, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliPosseduti, EtiMesiTotaliPosseduti, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.GiorniTotaliPosseduti, EtiGiorniTotaliPosseduti, 0)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliArrotondati, EtiAnniTotaliArrotondati, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliArrotondati, EtiMesiTotaliArrotondati, 0)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniRiscattoRichiesti, EtiAnniRiscattoRichiesti, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiRiscattoRichiesti, EtiMesiRiscattoRichiesti, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.GiorniRiscattoRichiesti, EtiGiorniRiscattoRichiesti, 0)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniRichiestiArrotondati, EtiAnniRichiestiArrotondati, 0)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiRichiestiArrotondati, EtiMesiRichiestiArrotondati, 0)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.PercentualeRiserva, Me.EtiCoefficienteRiservaMatematica, 4)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.PercentualePensione, Me.EtiAliquotaPensione, 4)

            ' Amounts use two decimal places for requests dated on or after DataInizio2002 and
            ' none for earlier ones. The same Decimali count is passed to each of the six money
            ' labels below.
            If C_RiscattoUniversita.DataPresentazioneDomanda >= DataInizio2002 Then
                Decimali = 2
            Else
                Decimali = 0
            End If
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.StipLordoDataDomanda, EtiStipLordoDataDomanda, Decimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.StipTotaleLordoDataDomanda, Me.EtiStipTotaleLordoDataDomanda, Decimali)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.ImportoTredicesima, EtiImportoTredicesima, Decimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.QuotaPensioneCorrispondente, EtiQuotaPensioneCorrispondente, Decimali)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscatto, EtiTotaleContributiRiscatto, Decimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscattoArrotondato, EtiTotaleContributiRiscattoArrotondato, Decimali)

            ' The second set of labels copies text that has already been formatted, so these lines
            ' must run after the AggiornaEtichetta calls. Only the rate label gets a percent sign.
            Me.EtiAliquotaPensione1.Text = Me.EtiAliquotaPensione.Text + "%"
            Me.EtiStipTotaleLordoDataDomanda1.Text = Me.EtiStipTotaleLordoDataDomanda.Text
            Me.EtiCoefficienteRiservaMatematica1.Text = Me.EtiCoefficienteRiservaMatematica.Text

            Me.EtiQuotaPensioneCorrispondente1.Text = Me.EtiQuotaPensioneCorrispondente.Text

        Catch ex As Exception
            ' The exception is handled here and does not reach the caller.
            VBGenerali.MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

        Return True
    End Function


    Private Sub CkLire_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CkLire.CheckedChanged

        ' Mono's Mask setter drops the text and the TextMaskFormat: both are put back below.
        Dim Testo As String = Me.MTxtStipLordoDataDomanda.Text
        ' Unchecked gives an amount with two decimals. Checked gives a whole lire amount with up
        ' to nine digit positions.
        If Not Me.CkLire.Checked Then
            Me.MTxtStipLordoDataDomanda.Mask = "999 000.00"
        Else
            Me.MTxtStipLordoDataDomanda.Mask = "999 999 000"
        End If
        Me.MTxtStipLordoDataDomanda.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
        Me.MTxtStipLordoDataDomanda.Text = Testo

    End Sub

    Private Sub CmdDatiProva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDatiProva.Click


        Me.MtxtDataPresentazioneDomanda.Text = "14/09/1989"
        ' CkLire is set here, before the text, so this text is fitted to the lire mask.
        Me.CkLire.Checked = True
        ' The string has nine characters, one for each digit position of the lire mask. The
        ' leading space leaves the first optional digit empty.
        Me.MTxtStipLordoDataDomanda.Text = " 15807192"
        Me.TxtAnniRiscattoRichiesti.Text = "4"
        Me.TxtAnniTotaliPosseduti.Text = "12"
        Me.TxtMesiTotaliPosseduti.Text = "3"
        Me.TxtGiorniTotaliPosseduti.Text = "15"
        Me.TxtNumeroRate.Text = "48"


        ' Date.Parse is given a day-first culture, so this string reads as 14 September whatever
        ' the current culture.
        Me.C_RiscattoUniversita.DataPresentazioneDomanda = Date.Parse(Me.MtxtDataPresentazioneDomanda.Text, New System.Globalization.CultureInfo("it-IT"))

        ' CkLire is already True at this point, so CheckedChanged does not fire again and the mask
        ' stays as it is.
        Me.CkLire.Checked = True


        Me.C_RiscattoUniversita.NumeroRate = Short.Parse(Me.TxtNumeroRate.Text)

        ' The mask format excludes literals, so Text holds only the digits, here "15807192". That
        ' value goes through Single before it becomes Decimal.
        Me.C_RiscattoUniversita.StipLordoDataDomanda = CDec(Single.Parse(Me.MTxtStipLordoDataDomanda.Text))

        Me.C_RiscattoUniversita.AnniRiscattoRichiesti = Short.Parse(Me.TxtAnniRiscattoRichiesti.Text)

        ' The three service-length values are passed as raw text, while the count fields above are
        ' parsed to Short first.
        Me.C_RiscattoUniversita.TxAnniTotaliPosseduti = (Me.TxtAnniTotaliPosseduti.Text)
        Me.C_RiscattoUniversita.TxMesiTotaliPosseduti = (Me.TxtMesiTotaliPosseduti.Text)
        Me.C_RiscattoUniversita.TxGiorniTotaliPosseduti = Me.TxtGiorniTotaliPosseduti.Text

        ' Ricalcola runs only after every input has been stored on C_RiscattoUniversita.
        Call Ricalcola()

    End Sub
End Class
