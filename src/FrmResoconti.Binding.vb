' Fills the report form by binding the Text property of its display controls to tables in the
' shared datasets held by VbAvvioPensione: pension results, the monthly salary breakdown, TFS and
' TFR severance figures, the career grid and the calculated dates. Each binding routine adds its
' bindings in order inside one Try, so the first failure (a missing table or column) leaves the
' remaining controls of that routine unbound and, except in BakInizializzaBinding, is reported
' through VBGenerali.MostraErrore. The TextChanged handlers copy the text of some bound controls
' into second controls, so those copies follow the bound value every time the binding refreshes
' it. Another handler derives the request and ex officio dates from
' DatiAnagrafe.DataPensioneVecchiaia whenever the bound old-age pension date changes. Each binding
' routine should run once per form instance, because ControlBindingsCollection.Add throws when a
' second binding targets a property that is already bound.
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds the pension result fields to the "Pensione" table of DsPensione, all through one table
    ''' reference, so every control shows the same current row of that table's CurrencyManager and
    ''' moves together with it.
    ''' </summary>
    Private Sub PensioneBinding()
        Try
            ' The short overload with formattingEnabled True uses no format string, so the value
            ' is shown through the default conversion of its type and culture.
            EtiTipoCalcolo.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "Tipocalcolo", True)
            EtiTipoPensione.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "TipoPensione", True)
            EtiDataPensione.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "DataPensione", True)
            ' "N2" gives two decimals with group separators in the current culture, e.g. 1234.5
            ' shows as "1.234,50" under Italian settings and "1,234.50" under English ones;
            ' OnValidation only affects writing back to the source.
            EtiStipQuotaA.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "StipendioFinaleQuotaAMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' Percentage columns use "N3", so a value of 2.35 shows as "2.350" and extra decimals
            ' are rounded to three places.
            EtiPercQuotaA.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "PercentualeQuotaA", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiPensQuotaA.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpPensQuotaAMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipMedQuotaB.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "StipendioMedioQuotaBMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPercQuotaB.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "PercentualeQuotaB", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiPensQuotaB.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpPensQuotaBMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPercIIS.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "PercentualeIIS", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiImpMontanteContributivo.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpMontanteContributivoMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPercContributivo.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "PercentualeContributivo", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiPensContributivo.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpPensContributivoMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPensioneTotaleLorda.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpPensioneTotaleLorda", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' This overload leaves formatting disabled, so the column value is converted to text
            ' without format or culture handling.
            EtiTipoDetrazione.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "TipoDetrazioni")
            EtiBaseDetrazioni.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpBaseDetrazioni", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPercDetrazioni.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "PercentualeDetrazioni", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiDetrazioni.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpDetrazioni", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiBaseOrfani336.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpBaseOrfani", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPercOrfani.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "PercentualeOrfani", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiAggiuntaOrfani.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpAggiuntaOrfani", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPensImponibileIrpef.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImponibileIrpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            'pensione
            EtiPensDetLavDip.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "DetLavDip", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPensDetConiuge.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "DetConiuge", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPensDetFigli.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "DetFigli", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPensDetAltriFam.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "DetAltriFam", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiPensIrpefRegionale.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "IrpefRegionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiIrpefSuPens.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "IrpefSuPens", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPensioneTotaleRidotta.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpPensioneTotaleRidotta", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            Etipensfinale.DataBindings.Add("Text", VbAvvioPensione.DsPensione.Tables("Pensione"), "ImpPensioneNetta", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

        Catch ex As Exception
            ' The stack trace is appended to the message text, so the error display shows where in
            ' the binding sequence the exception arose.
            VBGenerali.MostraErrore(ex, "Resoconto: Associazione Pensione " & ex.StackTrace, "")
        End Try
    End Sub
    ''' <summary>
    ''' Binds the monthly salary breakdown to the "StipendioMese" table of DsCalcoli, using the same
    ''' current-row rule as the pension bindings.
    ''' </summary>
    Private Sub StipendioBinding()
        Try
            EtiStipendioBase.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "StipendioBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiContingenzaBase.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ContingenzaBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiRetribuzioneProfessionale.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "RetribuzioneProfessionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAumentoContratto.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "AumentoContratto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiVacanzaContratto.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "VacanzaContratto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiOreAggiuntive.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "OreAggiuntive", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAdpersonam.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Adpersonam", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            ' Here the column names themselves begin with "Eti" (EtiImp03, EtiImp06), and the
            ' control Imp06 is bound to column Imp06, so control and column names must match the
            ' table schema exactly or Add throws and stops the routine here.
            EtiImp03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiImp03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImp06.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiImp06", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            Imp06.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Imp06", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipImpTredicesima.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpTredicesima", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiTotaleImpStipendio.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "TotaleImpStipendio", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            ' Four reduction slots (01 to 04) each bind a type, a "di" value, a "su" value and an
            ' amount; "N2" only changes values that are numeric, while string columns are
            ' displayed unchanged.
            EtiTipoRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTipoRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTipoRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTipoRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            ' Total deductions are read from the Totaleritenute column rather than computed from
            ' the four reduction amounts above.
            EtiTotRitStip.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Totaleritenute", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiStipImponibileIrpef.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImponibileIrpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            'stipendio
            EtiStipDetLavDip.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetLavDip", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetConiuge.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetConiuge", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetFigli.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetFigli", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetAltri.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetAltriFamiliari", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiStipIrpefRegionale.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "IrpefRegionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' The salary IRPEF column is named Irpef, unlike IrpefSuPens on the pension side, so
            ' the two blocks cannot share column names.
            EtiIrpefSuStip.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Irpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSipendioNetto.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "StipendioNetto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
        Catch ex As Exception
            ' Same reporting as the pension block, with its own prefix so the message tells which
            ' binding group failed.
            VBGenerali.MostraErrore(ex, "Resoconto: Associazione Stipendi " & ex.StackTrace, "")
        End Try
    End Sub
    ''' <summary>
    ''' Binds severance results through the typed table properties of DsResoconti (.TFS, .TFR,
    ''' .TFS_TFR) instead of looking tables up by name.
    ''' </summary>
    Private Sub TFS_TFRBinding()
        Try
            With VbAvvioPensione.DsResoconti
                'TFS
                EtiBuonStipendioBase.DataBindings.Add("Text", .TFS, "StipendioBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonStipUtile.DataBindings.Add("Text", .TFS, "StipendioUtile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                ' Year counts use "N0", so 12.6 would show as "13" and no decimals appear.
                EtiBuonAnniValidi.DataBindings.Add("Text", .TFS, "AnniBuonuscita", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
                EtiBuonAnniRuolo.DataBindings.Add("Text", .TFS, "AnniRuolo", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
                EtiBuonBuonuscitaAnniRuolo.DataBindings.Add("Text", .TFS, "BuonuscitaAnniRuolo", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonTFSLordo.DataBindings.Add("Text", .TFS, "BuonuscitaLorda", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonRiduzione.DataBindings.Add("Text", .TFS, "ImportoRiduzione", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonEsente.DataBindings.Add("Text", .TFS, "ImportoEsente", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonImponibileIrpef.DataBindings.Add("Text", .TFS, "ImponibileIrpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

                ' The average IRPEF rate on the TFS uses three decimals, like the other percentage
                ' fields.
                EtiBuonPercMed.DataBindings.Add("Text", .TFS, "PERCirpefbuon", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
                EtiBuonIrpef.DataBindings.Add("Text", .TFS, "ImportoIrpefBuon", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonNetto.DataBindings.Add("Text", .TFS, "ImportoNettoBuon", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                'TFR
                EtiTfrAccantonato.DataBindings.Add("Text", .TFR, "QuotaAnnoTotale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRInteressiAccantonati.DataBindings.Add("Text", .TFR, "QuotaInteresseTotale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRLordo.DataBindings.Add("Text", .TFR, "ImportoTFRlordo", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                ' PercSuQuotaAnno is shown with two decimals, not three like the percentages bound
                ' elsewhere.
                EtiTFRPercAccantonamento.DataBindings.Add("Text", .TFR, "PercSuQuotaAnno", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRIrpefSuAccantonamento.DataBindings.Add("Text", .TFR, "IrpefSuQuotaAnno", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRIrpefSuInteressi.DataBindings.Add("Text", .TFR, "IrpefSuQuotaInteresse", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTfrNetto.DataBindings.Add("Text", .TFR, "ImportoTFRNetto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                ' The combined date from C_DataTFR has no format string, so it shows with the
                ' default date conversion of the current culture.
                EtiDataTFS_TFR.DataBindings.Add("Text", .TFS_TFR, "C_DataTFR", True)
                EtiTFRTFSFinale.DataBindings.Add("Text", .TFS_TFR, "ImportoTotaleTFS_TFR_Netto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            End With

        Catch ex As Exception
            ' Unlike the pension and salary routines, the error is reported with an empty message.
            VBGenerali.MostraErrore(ex, "", "")
        End Try
    End Sub
    ''' <summary>
    ''' Binds the career grid directly to the "DatiCarriera" table of DsCarriera; the grid follows
    ''' the table as rows are added or removed.
    ''' </summary>
    Private Sub CarrieraBinding()
        Try
            ' Set before DataSource so the grid does not generate a column for every table column;
            ' only design-time columns whose DataPropertyName matches a column show data.
            GrdCarriera.AutoGenerateColumns = False
            GrdCarriera.DataSource = VbAvvioPensione.DsCarriera.Tables("DatiCarriera")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
        End Try

    End Sub

    ''' <summary>
    ''' Handles the text changes of five TFS controls and, depending on which raised the event,
    ''' copies their text to one or two other controls on the form; because bindings set Text, these
    ''' copies update whenever the bound data does.
    ''' </summary>
    Private Sub CambiaValore_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        EtiBuonTFSLordo.TextChanged, EtiBuonImponibileIrpef.TextChanged,
        EtiBuonStipUtile.TextChanged, EtiBuonRiduzione.TextChanged, EtiBuonBuonuscitaAnniRuolo.TextChanged
        Dim nomecampo As String
        ' The name is read late-bound from the Object sender, so this relies on Option Strict
        ' being off and throws at run time if a sender has no name member.
        nomecampo = sender.name
        Select Case nomecampo
            ' The gross TFS total is copied to two controls; if the assignment fails both are
            ' cleared, so they never show an old value.
            Case "EtiBuonTFSLordo"
                Try
                    EtiBuonTotale.Text = EtiBuonTFSLordo.Text
                    EtiBuonTotale1.Text = EtiBuonTFSLordo.Text
                Catch ex As Exception
                    EtiBuonTotale.Text = ""
                    EtiBuonTotale1.Text = ""
                End Try
            Case "EtiBuonTassato"
                Try
                    EtiBuonImponibileIrpef0.Text = EtiBuonImponibileIrpef.Text
                Catch ex As Exception
                    EtiBuonImponibileIrpef0.Text = ""
                End Try
            ' The TFS amount for tenured years also feeds the total used for the reduction.
            Case "EtiBuonBuonuscitaAnniRuolo"
                Try
                    EtiTotalePerRiduzione.Text = EtiBuonBuonuscitaAnniRuolo.Text
                Catch ex As Exception
                    EtiTotalePerRiduzione.Text = ""
                End Try
            Case "EtiBuonStipUtile"
                Try
                    EtiBuonStipUtile_01.Text = EtiBuonStipUtile.Text
                Catch ex As Exception
                    EtiBuonStipUtile_01.Text = ""
                End Try
            Case "EtiBuonRiduzione"
                Try
                    EtiBuonRiduzione0.Text = EtiBuonRiduzione.Text
                Catch ex As Exception
                    EtiBuonRiduzione0.Text = ""
                End Try
            Case "EtiBuonImponibileIrpef"
                Try
                    EtiBuonImponibileIrpef0.Text = EtiBuonImponibileIrpef.Text
                Catch ex As Exception
                    EtiBuonImponibileIrpef0.Text = ""
                End Try

        End Select
    End Sub

    ''' <summary>
    ''' Fires whenever the text of EtiDataPensioneVecchiaia changes, including when its binding in
    ''' BakInizializzaBinding loads a row, yet reads the date from DatiAnagrafe rather than from the
    ''' control's text.
    ''' </summary>
    Private Sub EtiDataPensioneVecchiaia_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiDataPensioneVecchiaia.TextChanged
        Dim d1 As DateTime
        Dim ann, mes As Integer

        ann = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.Year
        mes = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.Month
        ' Cutoff is 31 August at midnight of the pension year; a date on that day with a later
        ' time of day counts as after it.
        d1 = DateSerial(ann, 8, 31)
        ' Example: a date in October of year Y is after the cutoff, so the request date is 1
        ' September Y and the ex officio date 1 September Y+1; a date in March of Y gives 1
        ' September Y for both.
        If VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia > d1 Then
            ' The Date is converted implicitly to text, so it shows in the short date format of
            ' the current culture.
            EtiDataPensioneVecchiaiaDomanda.Text = DateSerial(ann, 9, 1)
            EtiDataPensioneVecchiaiaDufficio.Text = DateSerial(ann + 1, 9, 1)

        Else
            EtiDataPensioneVecchiaiaDomanda.Text = DateSerial(ann, 9, 1)
            EtiDataPensioneVecchiaiaDufficio.Text = DateSerial(ann, 9, 1)
        End If
    End Sub

    ''' <summary>
    ''' Binds the calculated pension dates and periods to the DatiCalcolati and DatiUtiliPensione
    ''' tables of DsCalcoli; the empty Catch means a failing binding silently leaves it and all
    ''' later controls in this routine unbound, with no message.
    ''' </summary>
    Private Sub BakInizializzaBinding()
        Try
            EtiDataPensioneAnticipata.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataPensioneAnticipata", True)
            ' This binding sets the control's text, which raises the TextChanged handler that
            ' fills the request and ex officio date controls.
            EtiDataPensioneVecchiaia.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataPensioneVecchiaia", True)
            EtiDataPensioneDufficio.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataPensionedufficio", True)
            EtiData65Anni.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataCompimento65Anni", True)
            EtiDataPensioneQuota100.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataPensioneQuota100", True)
            EtiDataCessazione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "DataCessazione", True)
            ' "Daticalcolati" differs from "DatiCalcolati" only in case; DataTableCollection finds
            ' a table by name case-insensitively as long as no two tables differ only by case.
            EtiDataPensione_D.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("Daticalcolati"), "DataPensione", True)
            EtiAnniPensione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("Daticalcolati"), "AnniPensione", True)
            EtiMesiPensione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati"), "MesiPensione", True)
            ' The totalization years and months come from DatiUtiliPensione, a different table
            ' from the dates above, so they follow that table's current row, not DatiCalcolati's.
            EtiAnniTotalizzazione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiUtiliPensione"), "AnniTotalizzazione", True)
            EtiMesiTotalizzazione.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("DatiUtiliPensione"), "MesiTotalizzazione", True)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the accumulated TFR interest into a second control; without a Try, an exception here
    ''' would reach the binding that changed the text.
    ''' </summary>
    Private Sub EtiTFRInteressiAccantonati_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiTFRInteressiAccantonati.TextChanged
        EtiTFRInteressiAccantonati_1.Text = EtiTFRInteressiAccantonati.Text
    End Sub

    ''' <summary>
    ''' Mirrors the gross TFR amount into a second control in the same way as the interest handler.
    ''' </summary>
    Private Sub EtiTFRLordo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiTFRLordo.TextChanged
        EtiTFRLordo_1.Text = EtiTFRLordo.Text
    End Sub

    'Funzioni di Aggiornamento 

    Private Function AggiornaEtichetteFormCor() As Boolean
        Try

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

        Return True
    End Function
    Private Sub AggiornaCaselleTesto(Optional ByVal AggiornaPunto1 As Boolean = True)

    End Sub

    ''' <summary>
    ''' Clears five date controls; for the ones that are bound this is only a display reset, because
    ''' the next time the binding pushes a value from its source row the text is replaced.
    ''' </summary>
    Private Sub AzzeraEtichette()
        'pensione normale
        EtiDataPensione.Text = ""
        EtiData65Anni.Text = ""
        EtiData35AnniOpzioneDonna.Text = ""
        EtiDataPensioneDufficio.Text = ""
        EtiDataPensione_D.Text = ""

    End Sub
    Private Sub AssegnaValoreErratoCasellaTesto(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
