' Builds a one-row statistics table for the current pension subject from values already computed
' elsewhere: retirement dates, ages, service periods, protection-cutoff percentages and severance
' periods. Each call empties the table and refills it, so those shared calculation objects must be
' filled before the row is built. A recalculation routine resets the age and period labels and
' checks the shared calculator's completion flag. If no calculation was made, it shows the
' calculator's error message; otherwise it clears the message and refreshes the labels. Printing
' draws the whole form into a bitmap and prints it centred on one landscape page through the
' PrintPage handler.
Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding True or False. False means the
    ''' row was not added.
    ''' </summary>
    Private Function AggiornaTabellaPerDatiUtili()
        ' DATI PER STATISTICHE
        Try
            ' Emptying first leaves at most one row after the call. If clearing throws, the error
            ' is shown and the method still goes on to add a row.
            TbDatiUtiliPensione.Clear()
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace, "")
        End Try

        Dim r As DataRow

        Try

            ' NewRow only takes the table's schema. The row joins the table at Rows.Add below, so
            ' any failing assignment leaves the table empty and returns False.
            r = TbDatiUtiliPensione.NewRow
            With r
                .Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
                ' Dates at or before the cutoff are not written, so that column keeps the row's
                ' default value. The anticipated and quota 100 dates use a fixed 1950 cutoff
                ' instead.
                If C_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
                    ' Non devo visualizzare se il soggetto ha già una pensione
                    .Item("DataPensioneVecchiaia") = C_DatePensionamento.DataPensioneVecchiaia
                End If
                If C_DatePensionamento.DataPensioneAnticipata > #1/1/1950# Then
                    ' Non devo visualizzare se il soggetto ha già una pensione
                    .Item("DataPensioneAnticipata") = C_DatePensionamento.DataPensioneAnticipata
                End If
                If C_DatePensionamento.DataPensioneQuota100 > #1/1/1950# Then
                    ' Non devo visualizzare se il soggetto ha già una pensione
                    .Item("DataPensioneQ100") = C_DatePensionamento.DataPensioneQuota100
                End If
                .Item("DataPensione") = DatiAnagrafe.DataPensione
                .Item("TipoPensione") = DatiAnagrafe.NomeTipoPensione

                .Item("TipoCalcoloPensione") = DatiAnagrafe.TipoCalcoloPensione


                ' Ages are stored twice: at the end of the year and at the pension date, each
                ' split into years and months.
                .Item("EtaAnniFineAnnoPensione") = CAV_Eta.AnniFineAnno
                .Item("EtaMesiFineAnnoPensione") = CAV_Eta.MesiFineAnno
                .Item("EtaAnniDataPensione") = CAV_Eta.Anni
                .Item("EtaMesiDataPensione") = CAV_Eta.Mesi


                'ORFANI DI GUERRA
                .Item("CKOrfanodiGuerra") = DatiAnagrafe.OrfanoGuerra

                .Item("AnniRuoloPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniRuoloPensione
                .Item("MesiRuoloPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiRuoloPensione
                .Item("GiorniRuoloPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniRuoloPensione

                .Item("AnniTotaliPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
                .Item("MesiTotaliPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensione_Datapensione
                .Item("GiorniTotaliPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniPensione_DataPensione

                .Item("AnniTotaliPensioneConCumulo") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensioneConCumulo_Datapensione
                .Item("MesiTotaliPensioneConCumulo") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensioneConCumulo_Datapensione
                .Item("GiorniTotaliPensioneConCumulo") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniPensioneConCumulo_DataPensione

                ' CALCOLO DIRETTO SULLE DUE DATE
                .Item("PensioneAnniFineAnno") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneAnniFineAnno
                .Item("PensioneMesiFineAnno") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneMesiFineAnno


                ' PART TIME (Ai fini TFS solo per i 6 anni prima del pensionamento)
                ' non inserisco la percentuale perchè si potrebbe anche modificare
                .Item("PartTimeCK") = DatiAnagrafe.CkPartTimeP
                ' Negative part-time counts leave their columns unset, while zero is written. For
                ' example, years of 0 and months of -1 store only the years.
                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni >= 0 Then .Item("PartTimeAnni") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni
                If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi >= 0 Then .Item("PartTimeMesi") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi

                ' Protezione
                .Item("Fine92Anni") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Anni
                .Item("Fine92Mesi") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Mesi
                .Item("Fine92Perc") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc

                .Item("Fine95Anni") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni
                .Item("Fine95Mesi") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Mesi
                .Item("Fine95Perc") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Perc

                .Item("Fine97Anni") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Anni
                .Item("Fine97mesi") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Mesi
                .Item("Fine97Perc") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Perc

                .Item("Fine2011Anni") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni
                .Item("Fine2011Mesi") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Mesi
                .Item("Fine2011Perc") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Perc

                ' Inserisco i dati di percentuale
                .Item("DataPensioneAnni") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnni
                .Item("DataPensioneMesi") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneMesi
                .Item("DataPensionePerc") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensionePerc

                'REPERIMENTO PERCENTUALE CONTRIBUTIVA
                .Item("PercentualeContributivo") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo

                'PER GLI SPECIALISTI
                .Item("TipoCalcoloPensione") = DatiAnagrafe.NomeTipoCalcoloPensione

                .Item("AnniUtiliBuonuscita") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniUtiliBuonuscita
                'BUONUSCITA
                .Item("AnniTotaliBuonuscita") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniTotaliBuonuscita
                .Item("MesiTotaliBuonuscita") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiTotaliBuonuscita
                .Item("GiorniTotaliBuonuscita") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniTotaliBuonuscita


            End With
            ' Only reached when every assignment above succeeded.
            TbDatiUtiliPensione.Rows.Add(r)

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna riga Dati utili" & ex.StackTrace, "")
            AggiornaTabellaPerDatiUtili = False
            Exit Function
        End Try
        AggiornaTabellaPerDatiUtili = True
    End Function
    Private Sub AzzeraEtichette()

        EtiEtaMesiPensionamento.Text = ""
        EtiEtaAnniPensionamento.Text = ""
        EtiEtaAnniFineAnno.Text = ""
        EtiEtaMesiFineAnno.Text = ""
        EtiAnni92.Text = ""
        EtiAnni95.Text = ""
        EtiAnni97.Text = ""
        EtiAnniBuon.Text = ""
        EtiAnniPartTime.Text = ""
        EtiAnniDataCess.Text = ""

    End Sub

    ''' <summary>
    ''' Declared WithEvents so the PrintPage handler is attached whenever a new PrintDocument is
    ''' assigned.
    ''' </summary>
    Private WithEvents mPrintDocument As Printing.PrintDocument
    ' Creo il bitmap del form principale

    Private Sub CmdStampaQuadro_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles CmdStampaQuadro.Click
        'Calcolo le dimensioni del form
        If mPrintBitMap IsNot Nothing Then mPrintBitMap.Dispose()
        ' The previous bitmap and document are disposed before new ones are made, so repeated
        ' clicks do not keep old GDI resources.
        If mPrintDocument IsNot Nothing Then mPrintDocument.Dispose()
        ' Uses the full outer size of the form, borders included, so the capture covers the whole
        ' window.
        mPrintBitMap = New Bitmap(Me.Width, Me.Height)
        ' disegno il form dentro mybitmap
        Me.DrawToBitmap(mPrintBitMap, New Rectangle(0, 0, Me.Width, Me.Height))
        ' dopo tutto questo lavoro posso inizializzare la printdocument
        mPrintDocument = New Printing.PrintDocument
        ' e stamparla cosi:
        mPrintDocument.DefaultPageSettings.Landscape = True
        ' Print sends to the default printer with no dialog and raises PrintPage for each page.
        mPrintDocument.Print()
    End Sub

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mPrintDocument.PrintPage
        ' Calcolo la posizione del bitmap all'interno della pagina
        Dim lleft As Integer = e.MarginBounds.X + (e.MarginBounds.Width - mPrintBitMap.Width) \ 2
        Dim ltop As Integer = e.MarginBounds.Y + (e.MarginBounds.Height - mPrintBitMap.Height) \ 2
        ' Disegno nella pagina di stampa 
        e.Graphics.DrawImage(mPrintBitMap, lleft, ltop)
        ' The form image always fits on a single page.
        e.HasMorePages = False
    End Sub

    Private Function AggiornaEtichetteFormCor() As Boolean

        ' Il try è necessario nella ricostruzione da commissionata perchè in quel caso la Tbcontratti non è compeltamente sviluppata
        Try

        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

        ' The result is True even after an error has been shown.
        Return True


    End Function

    Private Sub AggiornaCaselleTesto(Optional ByVal AggiornaPunto1 As Boolean = True)
        Try

        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try


        Try

        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

    End Sub

    Private Function Ricalcola_Psicro() As Boolean

        Try


            Try
                ' RIAzzero le etichette della pensione attuale
                AzzeraEtichette()


                ' The shared calculator must have run before this call. Its flag decides between
                ' showing the error and refreshing the labels.
                If Not C_CalcoliDatiUtili.CalcoloEffettuato Then
                    ' Shows the calculator's error text with code 0. The success branch passes an
                    ' empty text with -1 to remove it.
                    EtiMsg(C_CalcoliDatiUtili.DatoErrore, 0, MdiFrmBase)
                    Ricalcola_Psicro = False
                    ' Exit Function inside Try...Finally still runs the Finally block. It skips
                    ' the DatoErrore clearing below, so the error data stays on every failure
                    ' path.
                    Exit Function

                Else
                    ' Elimino un eventuale MSg di errore per far comparire il risultato
                    EtiMsg("", -1, MdiFrmBase)

                    ' AGGIORNO LE VISUALIZZAZIONI PER MOSTRARE I DATI EFFETTIVAMENTE CALCOLATI
                    AggiornaEtichetteFormCor()


                End If

            Catch ex As Exception
                MostraErrore(ex, "Ricalcola Trasformazione", "")
                Ricalcola_Psicro = False
                Exit Function
            End Try


        Finally

        End Try
        ' Reached only when the calculation succeeded and the labels were refreshed without
        ' throwing.
        DsCalcoli.DatoErrore.Clear()

        Ricalcola_Psicro = True
    End Function

End Class
