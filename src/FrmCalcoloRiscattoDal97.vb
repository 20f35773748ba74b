''' <summary>
''' Collects the inputs for a redemption calculation, keeps them in one ClsCalcoloRiscatto instance,
''' and shows its results in labels. On load it copies the birth date and the legal hiring date from
''' VbAvvioPensione.DatiAnagrafe into that instance and runs a first calculation. A change typed
''' into one of the six input boxes is parsed into the matching property, but only while that box
''' has focus. Ricalcola then runs CalcolaRiscatto with the key "Domanda97StudioDopo96", and
''' AggiornaEtichetteFormCor redraws the result labels. Text that fails to parse makes the
''' calculator's error value stand in for the field, and the presentation date switches the salary
''' mask between lire and euro through CkLire.
''' </summary>
Public Class FrmCalcoloRiscattoDal97

    ''' <summary>
    ''' Shared by every handler: its properties hold the typed inputs, and after CalcolaRiscatto
    ''' they also hold the results that the labels read.
    ''' </summary>
    Dim C_RiscattoUniversita As New ClsCalcoloRiscatto

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        ' Once disposed, this form instance can't be shown again; a new one must be created.
        Me.Dispose()
    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Ricalcola()
    End Sub


    Private Sub FrmRiscattoUniversità_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If parsing DataImmissioneGiuridicaP throws, the labels stay unset and ShowError runs,
        ' but Ricalcola below still runs with whatever the calculator holds.
        Try
            C_RiscattoUniversita.DataNascita = VbAvvioPensione.DatiAnagrafe.DataNascita
            C_RiscattoUniversita.DataImmissioneGiuridica = Date.Parse(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP)

            EtiDataNascita.Text = C_RiscattoUniversita.DataNascita.ToShortDateString
            EtiSesso.Text = VbAvvioPensione.DatiAnagrafe.Sesso
        Catch ex As Exception
            ShowError()
        End Try
        Ricalcola()
    End Sub

    ''' <summary>
    ''' Enter moves focus forward in tab order and Ctrl+Enter moves it back. SuppressKeyPress keeps
    ''' the Enter out of the box. The name checks match none of the six controls wired here, so for
    ''' them focus always moves.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNumeroRate.KeyDown, TxtGiorniRiscattoRichiesti.KeyDown, TxtAnniRiscattoRichiesti.KeyDown, TxtMesiRiscattoRichiesti.KeyDown, MTxtStipLordoDataDomanda.KeyDown, MtxtDataPresentazioneDomanda.KeyDown
        ' Late-bound member access on Object; this relies on Option Strict being off.
        Dim A As String = sender.name
        Select Case e.KeyValue
            'Tasto Enter
            Case 13
                If Not e.Control Then
                    e.SuppressKeyPress = True
                    If A = "CmbAnnoStipendio" Then

                    Else
                        ' The last True wraps, so Enter on the last control goes back to the
                        ' first.
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True
                    If A = "TxtCognome" Then

                    Else
                        SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub

    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNumeroRate.Leave, TxtGiorniRiscattoRichiesti.Leave, TxtAnniRiscattoRichiesti.Leave, TxtMesiRiscattoRichiesti.Leave, MTxtStipLordoDataDomanda.Leave, MtxtDataPresentazioneDomanda.Leave
        ' Blue marks a box that has lost focus, and green (below) marks the box being edited.
        sender.backcolor = Color.Blue
    End Sub

    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNumeroRate.Enter, TxtGiorniRiscattoRichiesti.Enter, TxtAnniRiscattoRichiesti.Enter, TxtMesiRiscattoRichiesti.Enter, MTxtStipLordoDataDomanda.Enter, MtxtDataPresentazioneDomanda.Enter
        sender.backcolor = Color.Green
    End Sub
    Private Sub MTxtCambiaData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataPresentazioneDomanda.TextChanged, TxtNumeroRate.TextChanged, MTxtStipLordoDataDomanda.TextChanged, TxtAnniRiscattoRichiesti.TextChanged, TxtMesiRiscattoRichiesti.TextChanged, TxtGiorniRiscattoRichiesti.TextChanged
        ' Text set from code to an unfocused box does not trigger parsing or recalculation. This
        ' covers the sample-data button and the text restore in CkLire_CheckedChanged.
        If sender.focused = False Then Exit Sub
        Dim indiceSost As Integer = 0
        Dim Campo As String = sender.name
        Try
            Select Case sender.name
                Case "MtxtDataPresentazioneDomanda"
                    ' Date.Parse follows the current culture. An incomplete masked date throws
                    ' FormatException, which is handled below.
                    C_RiscattoUniversita.DataPresentazioneDomanda = Date.Parse(sender.text)
                    ' From 1/1/2002 the salary is entered with the euro mask. From 1970 to 2001
                    ' the lire mask is used. Setting CkLire.Checked swaps the mask through
                    ' CkLire_CheckedChanged.
                    If C_RiscattoUniversita.DataPresentazioneDomanda >= DataInizio2002 Then
                        CkLire.Checked = False
                    ElseIf C_RiscattoUniversita.DataPresentazioneDomanda > #1/1/1970# Then
                        CkLire.Checked = True
                    Else
                        ' For dates up to 1/1/1970 the mask is removed, so the salary box takes
                        ' free text.
                        MTxtStipLordoDataDomanda.Mask = ""
                    End If
                Case "TxtNumeroRate"
                    ' Empty text throws FormatException. A value over 32767 throws
                    ' OverflowException, which reaches the last Catch and leaves the old value in
                    ' place.
                    C_RiscattoUniversita.NumeroRate = Short.Parse(sender.text)
                Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                    ' Mono gives the displayed text (prompts, literals) while typing: the figure comes from the mask,
                    ' with its decimal separator and without the spaces.
                    C_RiscattoUniversita.StipLordoDataDomanda = Single.Parse(CType(sender, MaskedTextBox).MaskedTextProvider.ToString(False, True).Replace(" ", ""))
                Case "TxtAnniRiscattoRichiesti"
                    C_RiscattoUniversita.AnniRiscattoRichiesti = Short.Parse(sender.text)
                Case "TxtMesiRiscattoRichiesti"
                    C_RiscattoUniversita.MesiRiscattoRichiesti = Short.Parse(sender.text)
                Case "TxtGiorniRiscattoRichiesti"
                    C_RiscattoUniversita.GiorniRiscattoRichiesti = Short.Parse(sender.text)
            End Select
            ' Runs only when the parse succeeded, so a rejected entry never recalculates here.
            Ricalcola()
        Catch Ex As FormatException
            ' Shows a short message on the main MDI form and puts the calculator's error value in
            ' the field. Full error details appear only for text longer than 10 characters.
            EtiMsg("Il dato inseriro è errato, Valori non aggiornati", 0, My.Forms.MdiFrmBase)
            AssegnaValoreErratoCasellaTesto_Punto(sender, C_RiscattoUniversita)
            If sender.text.Length > 10 Then
                MostraErrore(Ex, "Inserimento Dati", "")
            End If
        Catch errVincolo As System.Data.ConstraintException
            MostraErrore(errVincolo, "Calcola Riscatto", "")
        Catch errCast As System.InvalidCastException
            If sender.text.Length > 10 Then
                ShowError()
            End If
        Catch ex As Exception
            MostraErrore(ex, "Calcola Riscatto", "")
        End Try
    End Sub

    ''' <summary>
    ''' Puts DataErrata in the date field and ValoreErrato in a numeric field. The first two cases
    ''' write through the late-bound ClasseCorrente, and the rest write to the form's own instance.
    ''' The only caller passes that same instance, so every case reaches the same object.
    ''' </summary>
    Friend Sub AssegnaValoreErratoCasellaTesto_Punto(ByVal sender As Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)
        Select Case sender.name
            Case "MtxtDataPresentazioneDomanda"
                ClasseCorrente.DataPresentazioneDomanda = C_RiscattoUniversita.DataErrata
            Case "TxtNumeroRate"
                ClasseCorrente.NumeroRate = C_RiscattoUniversita.ValoreErrato
            Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                C_RiscattoUniversita.StipLordoDataDomanda = C_RiscattoUniversita.ValoreErrato
            Case "TxtAnniRiscattoRichiesti"
                C_RiscattoUniversita.AnniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case "TxtMesiRiscattoRichiesti"
                C_RiscattoUniversita.MesiRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case "TxtGiorniRiscattoRichiesti"
                C_RiscattoUniversita.GiorniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case Else
                ' Reached only when a control wired to the handlers has no case here; the box
                ' names it.
                MsgBox("Manca controllo " & sender.name, MsgBoxStyle.OkOnly, "Attenzione : Assegna Valore errato")
        End Select

    End Sub

    Private Sub Ricalcola()
        Try
            ' Clears the DatoErrore table before the calculation and again afterwards, even after
            ' an exception, so error rows never carry over to the next run.
            VbAvvioPensione.DsCalcoli.DatoErrore.Clear()
            ' The Boolean result is stored back in the calculator. When it is False, the
            ' calculator's DatoErrore text is shown with code 0; otherwise the message is cleared
            ' with -1. The labels are refreshed either way.
            C_RiscattoUniversita.CalcoloEffettuato = C_RiscattoUniversita.CalcolaRiscatto("Domanda97StudioDopo96")
            If Not C_RiscattoUniversita.CalcoloEffettuato Then
                EtiMsg(C_RiscattoUniversita.DatoErrore, 0, My.Forms.MdiFrmBase)
            Else
                EtiMsg("", -1, My.Forms.MdiFrmBase)
            End If
            AggiornaEtichetteFormCor()
        Catch ex As Exception
            MostraErrore(ex, "Ricalcola Trasformazione", "")
        End Try
        VbAvvioPensione.DsCalcoli.DatoErrore.Clear()
    End Sub

    Private Sub AggiornaEtichetteFormCor()
        Dim indEtaRiscFondoMontani As Integer
        Try
            EtiDataPresentazioneDomanda.Text = C_RiscattoUniversita.DataPresentazioneDomanda.ToShortDateString
            AggiornaEtichetta(C_RiscattoUniversita.EtaAnni, EtiEtaAnni, 0)
            AggiornaEtichetta(C_RiscattoUniversita.EtaMesi, EtiEtaMesi, 0)
            AggiornaEtichetta(C_RiscattoUniversita.EtaGiorni, EtiEtaGiorni, 0)
            AggiornaEtichetta(C_RiscattoUniversita.EtaAnniArrotondati, EtiAnniArrotondati, 0)
            AggiornaEtichetta(C_RiscattoUniversita.AnniRiscattoRichiesti, EtiAnniRiscattoRichiesti, 0)
            AggiornaEtichetta(C_RiscattoUniversita.MesiRiscattoRichiesti, EtiMesiRiscattoRichiesti, 0)
            AggiornaEtichetta(C_RiscattoUniversita.GiorniRiscattoRichiesti, EtiGiorniRiscattoRichiesti, 0)
            AggiornaEtichetta(C_RiscattoUniversita.AnniRichiestiArrotondati, EtiAnniRichiestiArrotondati, 0)
            AggiornaEtichetta(C_RiscattoUniversita.MesiRichiestiArrotondati, EtiMesiRichiestiArrotondati, 0)
            AggiornaEtichetta(C_RiscattoUniversita.AliquotaContributiva, EtiAliquotaContributiva, 0)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleMesi, EtiTotaleMesi, 0)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleMesi, EtiTotaleMesi1, 0)
            ' Money labels get 2 as the third argument for dates from DataInizio2002 onward and 0
            ' before it, matching the euro/lire mask switch. For example, 01/09/2005 gives 2 and
            ' 1998 gives 0.
            indEtaRiscFondoMontani = 0
            If C_RiscattoUniversita.DataPresentazioneDomanda >= DataInizio2002 Then
                indEtaRiscFondoMontani = 2
            Else
                indEtaRiscFondoMontani = 0
            End If
            AggiornaEtichetta(C_RiscattoUniversita.StipLordoDataDomanda, EtiStipLordoDataDomanda, indEtaRiscFondoMontani)
            AggiornaEtichetta(C_RiscattoUniversita.StipTotaleLordoDataDomanda, EtiStipTotaleLordoDataDomanda, indEtaRiscFondoMontani)
            AggiornaEtichetta(C_RiscattoUniversita.ImportoTredicesima, EtiImportoTredicesima, indEtaRiscFondoMontani)
            AggiornaEtichetta(C_RiscattoUniversita.QuotaPensioneCorrispondente, EtiQuotaPensioneCorrispondente, indEtaRiscFondoMontani)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscatto, EtiTotaleContributiRiscatto, indEtaRiscFondoMontani)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscattoArrotondato, EtiTotaleContributiRiscattoArrotondato, indEtaRiscFondoMontani)
            AggiornaEtichetta(C_RiscattoUniversita.ImportoRata, EtiImportoRata, indEtaRiscFondoMontani)
            ' These copies read labels that were just filled, so they must stay after the
            ' AggiornaEtichetta calls. If any earlier call throws, the rest are skipped and the
            ' error is reported as a partial update.
            EtiAliquotaContributiva1.Text = EtiAliquotaContributiva.Text & "%"
            EtiStipTotaleLordoDataDomanda1.Text = EtiStipTotaleLordoDataDomanda.Text
            EtiQuotaPensioneCorrispondente1.Text = EtiQuotaPensioneCorrispondente.Text
        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try
    End Sub

    Private Sub CkLire_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkLire.CheckedChanged
        ' Mono's Mask setter drops the text and the TextMaskFormat: both are put back below.
        Dim Testo As String = MTxtStipLordoDataDomanda.Text
        ' The euro mask takes up to six integer digits, three of them required, plus two decimals.
        ' The lire mask takes up to nine digits with three required and no decimals.
        If CkLire.Checked = False Then
            MTxtStipLordoDataDomanda.Mask = "999 000.00"
        Else
            MTxtStipLordoDataDomanda.Mask = "999 999 000"
        End If
        MTxtStipLordoDataDomanda.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
        ' This raises TextChanged, but the salary box is not focused at that point, so
        ' MTxtCambiaData exits without reparsing.
        MTxtStipLordoDataDomanda.Text = Testo
    End Sub

    ''' <summary>
    ''' Fills in sample inputs. The button holds focus, so the TextChanged handlers exit early and
    ''' each property has to be set directly.
    ''' </summary>
    Private Sub CmdDatiProva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiProva.Click


        MtxtDataPresentazioneDomanda.Text = "01/09/2005"
        MTxtStipLordoDataDomanda.Text = "     30000"
        TxtAnniRiscattoRichiesti.Text = "5"
        TxtNumeroRate.Text = "120"

        C_RiscattoUniversita.DataPresentazioneDomanda = Date.Parse(MtxtDataPresentazioneDomanda.Text)
        ' Selects the euro mask for the 2005 date. CheckedChanged fires only if the box was
        ' checked before.
        CkLire.Checked = False
        C_RiscattoUniversita.NumeroRate = Short.Parse(TxtNumeroRate.Text)
        C_RiscattoUniversita.StipLordoDataDomanda = Single.Parse(MTxtStipLordoDataDomanda.Text)
        C_RiscattoUniversita.AnniRiscattoRichiesti = Short.Parse(TxtAnniRiscattoRichiesti.Text)

        ' One recalculation after all sample values are in place.
        Ricalcola()

    End Sub
End Class
