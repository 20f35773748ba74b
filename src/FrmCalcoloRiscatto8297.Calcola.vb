' Drives a form that works out a redemption cost from birth data, the application date, the salary
' and the requested period, all held in the shared C_RiscattoUniversita object. On load it copies
' personal data into that object and runs a first calculation. Each text edit the user makes in a
' focused box is parsed into the matching property and followed by Ricalcola, which calls
' CalcolaRiscatto("82_97"), posts its outcome to the status message and refreshes every result
' label through AggiornaEtichetteFormCor. Input that fails to parse is replaced in the object by
' its error marker through AssegnaValoreErratoCasellaTesto_Punto.
Partial Public Class FrmCalcoloRiscatto8297
    Inherits System.Windows.Forms.Form

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click

        ' Uses the values already stored in C_RiscattoUniversita and does not re-read the text
        ' boxes, so text that failed to parse is not picked up here.
        Ricalcola()

    End Sub

    Private Sub FrmRiscattoUniversità_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' Runs before the dates are copied and before the first Ricalcola.
            VBCalcoli.CalcolaRiepilogoStipendi()

            'assegni valori a partire da dati reperiti / calcolati
            C_RiscattoUniversita.DataNascita = VbAvvioPensione.DatiAnagrafe.DataNascita
            ' Date.Parse reads a string field, so a malformed date throws and the Catch shows the
            ' error, leaving the object's earlier values in place.
            C_RiscattoUniversita.DataImmissioneGiuridica = Date.Parse(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP)

            EtiDataNascita.Text = C_RiscattoUniversita.DataNascita.ToShortDateString
            EtiSesso.Text = VbAvvioPensione.DatiAnagrafe.Sesso

        Catch ex As Exception
            ShowError()
        End Try

        ' Placed outside the Try so the labels are filled even when loading the personal data
        ' failed.
        Ricalcola()

    End Sub


    Private Sub Tasto_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAnniRiscattoRichiesti.KeyDown, TxtMesiRiscattoRichiesti.KeyDown, TxtGiorniRiscattoRichiesti.KeyDown, MTxtStipLordoDataDomanda.KeyDown, MtxtDataPresentazioneDomanda.KeyDown, TxtNumeroRate.KeyDown


        Dim Appoggio As String
        Dim TastoEnter As Integer

        Appoggio = sender.name
        ' A KeyValue of 13 is the Enter key.
        TastoEnter = e.KeyValue


        ' Enter moves focus forward through the tab order and Ctrl+Enter moves it back, while
        ' SuppressKeyPress keeps the key from reaching the box itself.
        If TastoEnter = 13 Then '13
            If e.Control = False Then
                e.SuppressKeyPress = True
                If Appoggio = "CmbAnnoStipendio" Then
                Else
                    ' Arguments are forward, tab stops only, nested controls, and wrap around at
                    ' the end.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Else
                e.SuppressKeyPress = True
                If Appoggio = "TxtCognome" Then
                Else
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If
            End If
        End If


    End Sub
    Private Sub Controllo_Lascia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAnniRiscattoRichiesti.Leave, TxtMesiRiscattoRichiesti.Leave, TxtGiorniRiscattoRichiesti.Leave, MTxtStipLordoDataDomanda.Leave, MtxtDataPresentazioneDomanda.Leave, TxtNumeroRate.Leave
        ' Leave and Enter together colour the box that holds focus green and every box that has
        ' had focus blue.
        sender.backcolor() = Color.Blue
    End Sub

    Private Sub Controllo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAnniRiscattoRichiesti.Enter, TxtMesiRiscattoRichiesti.Enter, TxtGiorniRiscattoRichiesti.Enter, MTxtStipLordoDataDomanda.Enter, MtxtDataPresentazioneDomanda.Enter, TxtNumeroRate.Enter
        sender.backcolor() = Color.Green
    End Sub

    Private Sub MTxtCambiaData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTxtStipLordoDataDomanda.TextChanged, TxtMesiTotaliPosseduti.TextChanged, TxtGiorniTotaliPosseduti.TextChanged, _
                                                                                                  TxtAnniTotaliPosseduti.TextChanged, TxtMesiRiscattoRichiesti.TextChanged, TxtGiorniRiscattoRichiesti.TextChanged, TxtAnniRiscattoRichiesti.TextChanged, MtxtDataPresentazioneDomanda.TextChanged, _
                                                                                                  TxtNumeroRate.TextChanged

        ' Text set from code while another control has focus does not trigger parsing or a
        ' recalculation.
        If sender.focused = False Then Exit Sub

        Dim DatoErrato As Integer = 0


        Dim Appoggio As String = sender.name

        Try

            ' Dispatches on the control name, so a renamed control silently stops updating its
            ' property.
            Select Case sender.name

                Case "MtxtDataPresentazioneDomanda"
                    ' Parsing follows the current culture, and a date the mask leaves incomplete
                    ' throws FormatException, handled below.
                    C_RiscattoUniversita.DataPresentazioneDomanda = System.DateTime.Parse(sender.text)
                    ' Application dates from 1/1/2002 uncheck Lire, and dates from 2/1/1970 to
                    ' 31/12/2001 check it. Dates up to and including 1/1/1970 leave CkLire
                    ' unchanged and clear the salary mask instead. If that alters the salary text,
                    ' the focus check above stops the handler.
                    If C_RiscattoUniversita.DataPresentazioneDomanda >= DataInizio2002 Then
                        CkLire.Checked = False
                    ElseIf C_RiscattoUniversita.DataPresentazioneDomanda > #1/1/1970# Then
                        CkLire.Checked = True
                    Else
                        MTxtStipLordoDataDomanda.Mask = ""
                    End If
                Case "TxtNumeroRate"
                    ' Int16 accepts -32768 to 32767, so "40000" throws OverflowException, which
                    ' reaches the general Catch rather than the FormatException one, and the
                    ' property keeps its previous value.
                    C_RiscattoUniversita.NumeroRate = System.Int16.Parse(sender.text)
                Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                    ' Single keeps about 7 significant digits, so a salary such as 12345678.9 is
                    ' not held exactly. An out-of-range value throws OverflowException, like the
                    ' Int16 cases.
                    ' Mono gives the displayed text (prompts, literals) while typing: the figure comes from the mask,
                    ' with its decimal separator and without the spaces.
                    C_RiscattoUniversita.StipLordoDataDomanda = System.Single.Parse(CType(sender, MaskedTextBox).MaskedTextProvider.ToString(False, True).Replace(" ", ""))
                Case "TxtAnniRiscattoRichiesti"
                    C_RiscattoUniversita.AnniRiscattoRichiesti = System.Int16.Parse(sender.text)
                Case "TxtMesiRiscattoRichiesti"
                    C_RiscattoUniversita.MesiRiscattoRichiesti = System.Int16.Parse(sender.text)
                Case "TxtGiorniRiscattoRichiesti"
                    C_RiscattoUniversita.GiorniRiscattoRichiesti = System.Int16.Parse(sender.text)

                Case "TxtAnniTotaliPosseduti"
                    ' The three totals are assigned as raw text with no parsing here, so they
                    ' cannot raise FormatException in this handler.
                    C_RiscattoUniversita.TxAnniTotaliPosseduti = sender.text
                Case "TxtMesiTotaliPosseduti"
                    C_RiscattoUniversita.TxMesiTotaliPosseduti = sender.text
                Case "TxtGiorniTotaliPosseduti"
                    C_RiscattoUniversita.TxGiorniTotaliPosseduti = sender.text
            End Select


            ' Reached only when the assignment succeeded, so any exception above skips the
            ' recalculation and the labels keep their old values.
            Ricalcola()

        Catch ex As FormatException
            ' Swaps the stored value for the object's error marker, so the next calculation sees a
            ' flagged input instead of the last valid one.
            VBGenerali.EtiMsg("Il dato inseriro è errato, Valori non aggiornati", 0, MdiFrmBase)

            AssegnaValoreErratoCasellaTesto_Punto(sender, C_RiscattoUniversita)

            ' The full error dialog appears only for text over 10 characters, so short partial
            ' input while typing only changes the status message.
            If sender.text.Length > 10 Then
                VBGenerali.MostraErrore(ex, "Inserimento Dati")
            End If

            Exit Sub

        Catch ex As ConstraintException
            ' Ricalcola handles its own exceptions, so this and the next Catch can only come from
            ' the assignment step above.
            VBGenerali.MostraErrore(ex, "Calcola Riscatto")
            Exit Sub

        Catch ex As InvalidCastException

            If sender.text.Length > 10 Then
                ShowError()
            End If
            Exit Sub
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Calcola Riscatto")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the object's error marker into the property behind the named control: DataErrata for
    ''' the application date and ValoreErrato for every numeric field. It does not recalculate.
    ''' </summary>
    Friend Sub AssegnaValoreErratoCasellaTesto_Punto(ByVal sender As Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)

        Dim Appoggio As Object
        Appoggio = sender.name

        Select Case Appoggio

            Case "MtxtDataPresentazioneDomanda"

                C_RiscattoUniversita.DataPresentazioneDomanda = C_RiscattoUniversita.DataErrata

            Case "TxtNumeroRate"
                C_RiscattoUniversita.NumeroRate = C_RiscattoUniversita.ValoreErrato
            Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                C_RiscattoUniversita.StipLordoDataDomanda = C_RiscattoUniversita.ValoreErrato
            Case "TxtAnniRiscattoRichiesti"
                C_RiscattoUniversita.AnniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case "TxtMesiRiscattoRichiesti"
                C_RiscattoUniversita.MesiRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case "TxtGiorniRiscattoRichiesti"
                C_RiscattoUniversita.GiorniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato

            Case Else
                ' Names with no case here, among them the three TotaliPosseduti boxes, raise a
                ' warning that names the control.
                MsgBox("Manca controllo " & sender.name, , "Attenzione : Assegna Valore errato")
        End Select


    End Sub
    ''' <summary>
    ''' Recalculates the whole redemption and refreshes the form; DatoErrore is emptied before and
    ''' after so no message from one run is left over for the next.
    ''' </summary>
    Private Sub Ricalcola()

        Try

            VbAvvioPensione.DsCalcoli.DatoErrore.Clear()

            ' 'assegni valore, + ricalcoli tutto 
            C_RiscattoUniversita.CalcoloEffettuato = C_RiscattoUniversita.CalcolaRiscatto("82_97")


            ' A failed calculation sends the object's DatoErrore text to the status message with
            ' code 0, and a successful one clears it with -1.
            If Not C_RiscattoUniversita.CalcoloEffettuato Then
                VBGenerali.EtiMsg(C_RiscattoUniversita.DatoErrore, 0, MdiFrmBase)
            Else
                VBGenerali.EtiMsg("", -1, MdiFrmBase)
            End If

            ' Labels are refreshed whether or not the calculation succeeded.
            AggiornaEtichetteFormCor()


        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Ricalcola Trasformazione")
        Finally

        End Try


        ' Outside the Try so the table is emptied even after an exception.
        VbAvvioPensione.DsCalcoli.DatoErrore.Clear()

    End Sub

    ''' <summary>
    ''' Copies calculated fields into their labels through AggiornaEtichetta, with four decimals for
    ''' the two percentages and zero or two decimals for amounts, chosen by the application date.
    ''' </summary>
    Private Sub AggiornaEtichetteFormCor()

        Dim NumeroDecimali As Integer

        Try

            EtiDataPresentazioneDomanda.Text = C_RiscattoUniversita.DataPresentazioneDomanda.ToShortDateString
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaAnni, EtiEtaAnni)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaMesi, EtiEtaMesi)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaGiorni, EtiEtaGiorni)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.EtaAnniArrotondati, EtiAnniArrotondati)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliPosseduti, EtiAnniTotaliPosseduti)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliPosseduti, EtiMesiTotaliPosseduti)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.GiorniTotaliPosseduti, EtiGiorniTotaliPosseduti)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliArrotondati, EtiAnniTotaliArrotondati)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliArrotondati, EtiMesiTotaliArrotondati)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniRiscattoRichiesti, EtiAnniRiscattoRichiesti)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiRiscattoRichiesti, EtiMesiRiscattoRichiesti)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.GiorniRiscattoRichiesti, EtiGiorniRiscattoRichiesti)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.AnniRichiestiArrotondati, EtiAnniRichiestiArrotondati)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.MesiRichiestiArrotondati, EtiMesiRichiestiArrotondati)


            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.PercentualeRiserva, EtiCoefficienteRiservaMatematica, 4)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.PercentualePensione, EtiAliquotaPensione, 4)


            NumeroDecimali = 0
            ' Amounts show 2 decimals from 1/1/2002, the same cut-off as CkLire.
            If C_RiscattoUniversita.DataPresentazioneDomanda >= DataInizio2002 Then
                NumeroDecimali = 2
            Else
                NumeroDecimali = 0
            End If

            ' An application date of 15/03/2001 shows these amounts with 0 decimals, while one of
            ' 10/01/2002 shows them with 2.
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.StipLordoDataDomanda, EtiStipLordoDataDomanda, NumeroDecimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.StipTotaleLordoDataDomanda, EtiStipTotaleLordoDataDomanda, NumeroDecimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.ImportoTredicesima, EtiImportoTredicesima, NumeroDecimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.QuotaPensioneCorrispondente, EtiQuotaPensioneCorrispondente, NumeroDecimali)

            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscatto, EtiTotaleContributiRiscatto, NumeroDecimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscattoArrotondato, EtiTotaleContributiRiscattoArrotondato, NumeroDecimali)
            VBGenerali.AggiornaEtichetta(C_RiscattoUniversita.ImportoRata, EtiImportoRata, NumeroDecimali)

            ' The duplicate labels copy text that is already formatted, so they must follow the
            ' AggiornaEtichetta calls above. Only the rate copy gets a % suffix.
            EtiAliquotaPensione1.Text = EtiAliquotaPensione.Text + "%"
            EtiStipTotaleLordoDataDomanda1.Text = EtiStipTotaleLordoDataDomanda.Text
            EtiCoefficienteRiservaMatematica1.Text = EtiCoefficienteRiservaMatematica.Text
            EtiQuotaPensioneCorrispondente1.Text = EtiQuotaPensioneCorrispondente.Text

        Catch ex As Exception
            ' An exception stops at the failing label, so the labels after it keep the text from
            ' the previous refresh.
            VBGenerali.MostraErrore(ex, "Etichette parzialmente aggiornate")
        End Try


    End Sub


End Class
