Partial Module VbClassiPensione
    ''' <summary>
    ''' Summary values for one calculation, written as a row of the data table by
    ''' EldazaAggiornaRigaDatiUtiliPensione.
    ''' </summary>
    Public Class ClsValoriTabellaDatiUtili

        ''' <summary>
        ''' TabellaDatiUtili starts as a new table with no columns.
        ''' EldazaAggiornaRigaDatiUtiliPensione tests for zero columns to find out that it has not
        ''' yet switched to DsCalcoli.DatiUtiliPensione. From then on, this field and the dataset
        ''' share the same table object.
        ''' </summary>
        Friend TabellaDatiUtili As New System.Data.DataTable
        ''' <summary>
        ''' Holds only the row added by the latest call to EldazaAggiornaRigaDatiUtiliPensione. Each
        ''' call replaces it with the new row, so earlier rows can be reached only through
        ''' TabellaDatiUtili.
        ''' </summary>
        Dim RigaDatiUtiliPensione As System.Data.DataRow
        Friend TipoCalcoloPensione As String = ""
        Friend PercentualeContributivo As Single = 0
        Friend MesiConvenzionaliBuon As Integer = 0
        Friend Spiega As String = ""
        ''' <summary>
        ''' DataErrata is a marker date. It is the start value of DataCompimento65Anni and the value
        ''' AzzeraValoriCalcolati gives the date fields, so a 1900 date in the table means the date
        ''' was reset and not recalculated.
        ''' </summary>
        Friend DataErrata As Date = DateSerial(1900, 1, 1)
        ''' <summary>
        ''' ValoreErrato is the marker for the numeric fields. AzzeraValoriCalcolati also gives it
        ''' to the Single percentage fields, which then hold -1000.0.
        ''' </summary>
        Friend ValoreErrato As Integer = -1000

        ''' <summary>
        ''' These dates have no initializer. Until AzzeraValoriCalcolati runs, they hold the Date
        ''' default of 1 January 0001, not DataErrata.
        ''' </summary>
        Friend DataPensioneVecchiaia As Date
        Friend DataPensioneAnzianita As Date
        Friend DataPensioneAnticipata_Fornero As Date
        Friend DataPensioneQuota100 As Date
        Friend DataPensioneAnticipata As Date
        Friend DataPensioneAnticipata_Q100 As Date

        ''' <summary>
        ''' DataErrata is declared above, and instance initializers run in declaration order, so it
        ''' is already set here. AzzeraValoriCalcolati does not reset this field, so it keeps its
        ''' value between calculations.
        ''' </summary>
        Friend DataCompimento65Anni As Date = DataErrata
        ''' <summary>
        ''' Integer fields without an initializer start at 0. After AzzeraValoriCalcolati they hold
        ''' -1000, so a 0 in the table means the field was never reset, while -1000 means it was
        ''' reset but not recalculated.
        ''' </summary>
        Friend AnniRuoloPensione As Integer
        Friend MesiRuoloPensione As Integer
        Friend GiorniRuoloPensione As Integer
        Friend AnniTotaliPensione As Integer
        Friend MesiTotaliPensione As Integer
        Friend GiorniTotaliPensione As Integer
        Friend AnniTotalizzazione As Integer
        Friend MesiTotalizzazione As Integer
        Friend GiorniTotalizzazione As Integer
        Friend AnniTotaliBuonuscita As Integer
        Friend MesiTotaliBuonuscita As Integer
        Friend GiorniTotaliBuonuscita As Integer
        Friend AnniUtiliBuonuscita As Integer

        Friend EtaAnniFineAnno As Integer
        Friend EtaMesiFineAnno As Integer
        Friend EtaAnniPensionamento As Integer
        Friend EtaMesiPensionamento As Integer

        Friend TotaleUtileAnni As Integer
        Friend TotaleUtileMesi As Integer
        Friend PartTimeAnni As Integer
        Friend PartTimeMesi As Integer
        Friend FinaleAnni As Integer
        Friend FinaleMesi As Integer
        Friend InizioRuoloAnni As Integer
        Friend InizioRuoloMesi As Integer
        Friend InizioRuoloPerc As Single
        Friend Fine92Anni As Integer
        Friend Fine92Mesi As Integer
        Friend Fine92Perc As Single
        Friend Fine94Anni As Integer
        Friend Fine94Mesi As Integer
        Friend Fine94Perc As Single
        Friend Fine95Anni As Integer
        Friend Fine95Mesi As Integer
        Friend Fine95Perc As Single
        Friend Fine97Anni As Integer
        Friend Fine97Mesi As Integer
        Friend Fine97Perc As Single
        Friend Fine2011Anni As Integer
        Friend Fine2011Mesi As Integer
        Friend Fine2011Perc As Single
        Friend DataCessazioneAnni As Integer
        Friend DataCessazioneMesi As Integer
        Friend DataCessazionePerc As Single
        Friend DataPensioneAnni As Integer
        Friend DataPensioneMesi As Integer
        Friend DataPensionePerc As Single

        Friend MesiDa92 As Integer

        ''' <summary>
        ''' Puts the calculated fields back to DataErrata and ValoreErrato (-1000). A value that is
        ''' not recalculated then shows as 1900 or -1000 instead of the previous result.
        ''' </summary>
        Friend Sub AzzeraValoriCalcolati()
            ' These four fields go back to an empty string or 0 rather than to the markers. A 0 in
            ' PercentualeContributivo or MesiConvenzionaliBuon is therefore a possible real value,
            ' not a sign of a missing result.
            TipoCalcoloPensione = ""
            PercentualeContributivo = 0
            MesiConvenzionaliBuon = 0
            Spiega = ""
            DataPensioneVecchiaia = DataErrata
            DataPensioneAnzianita = DataErrata
            DataPensioneAnticipata = DataErrata
            DataPensioneQuota100 = DataErrata
            DataPensioneAnticipata_Fornero = DataErrata

            AnniRuoloPensione = ValoreErrato
            MesiRuoloPensione = ValoreErrato
            GiorniRuoloPensione = ValoreErrato
            AnniTotaliPensione = ValoreErrato
            MesiTotaliPensione = ValoreErrato
            GiorniTotaliPensione = ValoreErrato
            AnniTotalizzazione = ValoreErrato
            MesiTotalizzazione = ValoreErrato
            GiorniTotalizzazione = ValoreErrato
            AnniTotaliBuonuscita = ValoreErrato
            MesiTotaliBuonuscita = ValoreErrato
            GiorniTotaliBuonuscita = ValoreErrato
            AnniUtiliBuonuscita = ValoreErrato

            EtaAnniFineAnno = ValoreErrato
            EtaMesiFineAnno = ValoreErrato
            EtaAnniPensionamento = ValoreErrato
            EtaMesiPensionamento = ValoreErrato
            TotaleUtileAnni = ValoreErrato
            TotaleUtileMesi = ValoreErrato
            PartTimeAnni = ValoreErrato
            PartTimeMesi = ValoreErrato
            FinaleAnni = ValoreErrato
            FinaleMesi = ValoreErrato
            InizioRuoloAnni = ValoreErrato
            InizioRuoloMesi = ValoreErrato
            ' The Integer ValoreErrato widens to Single here, so each percentage field becomes
            ' -1000.0.
            InizioRuoloPerc = ValoreErrato
            Fine92Anni = ValoreErrato
            Fine92Mesi = ValoreErrato
            Fine92Perc = ValoreErrato
            Fine94Anni = ValoreErrato
            Fine94Mesi = ValoreErrato
            Fine94Perc = ValoreErrato
            Fine95Anni = ValoreErrato
            Fine95Mesi = ValoreErrato
            Fine95Perc = ValoreErrato
            Fine97Anni = ValoreErrato
            Fine97Mesi = ValoreErrato
            Fine97Perc = ValoreErrato
            Fine2011Anni = ValoreErrato
            Fine2011Mesi = ValoreErrato
            Fine2011Perc = ValoreErrato
            DataCessazioneAnni = ValoreErrato
            DataCessazioneMesi = ValoreErrato
            DataCessazionePerc = ValoreErrato
            DataPensioneAnni = ValoreErrato
            DataPensioneMesi = ValoreErrato
            DataPensionePerc = ValoreErrato

        End Sub


        ''' <summary>
        ''' Adds one row to the shared table and copies into it this object's calculated fields plus
        ''' several values read from DatiAnagrafe. It returns True if every column was written and
        ''' False after showing the error. The fields must be filled first; any field left after
        ''' AzzeraValoriCalcolati goes into the row as 1900 or -1000.
        ''' </summary>
        Friend Function EldazaAggiornaRigaDatiUtiliPensione() As Boolean
            Try


                Dim Chiave As String = "C0"
                ' The first call switches from the empty table created with the object to
                ' DsCalcoli.DatiUtiliPensione and clears it. Later calls find columns there and
                ' append without clearing, so each call adds one more row.
                If TabellaDatiUtili.Columns.Count = 0 Then
                    ' This assigns a reference, not a copy. Rows added through TabellaDatiUtili
                    ' are the same rows DsCalcoli.DatiUtiliPensione holds.
                    TabellaDatiUtili = DsCalcoli.DatiUtiliPensione

                    ' Clear acts on the shared table itself, so rows already present in
                    ' DsCalcoli.DatiUtiliPensione are removed as well.
                    TabellaDatiUtili.Clear()

                End If

                ' The row joins the table before any column is filled. If an assignment throws,
                ' the partly filled row stays in the table.
                RigaDatiUtiliPensione = TabellaDatiUtili.Rows.Add

                ' The dates, pension type, ages, part-time flag and code come from DatiAnagrafe,
                ' not from this object's fields of the same name.
                RigaDatiUtiliPensione.Item("DataPensioneVecchiaia") = DatiAnagrafe.DataPensioneVecchiaia
                ' These three dates come from this object, so they show DataErrata when
                ' AzzeraValoriCalcolati ran and they were not recalculated.
                RigaDatiUtiliPensione.Item("DataPensioneAnticipata") = DataPensioneAnticipata
                RigaDatiUtiliPensione.Item("DataPensioneQuota100") = DataPensioneQuota100
                RigaDatiUtiliPensione.Item("DataPensioneAnticipata_Fornero") = DataPensioneAnticipata_Fornero
                RigaDatiUtiliPensione.Item("DataPensione") = DatiAnagrafe.DataPensione

                ' The TipoPensione column takes DatiAnagrafe.NomeTipoPensione; this object has no
                ' field of its own for it.
                RigaDatiUtiliPensione.Item("TipoPensione") = DatiAnagrafe.NomeTipoPensione
                RigaDatiUtiliPensione.Item("TipoCalcoloPensione") = DatiAnagrafe.TipoCalcoloPensione


                RigaDatiUtiliPensione.Item("EtaAnniFineAnnoPensione") = DatiAnagrafe.EtaAnnifineAnnoPensione
                RigaDatiUtiliPensione.Item("EtaMesiFineAnnoPensione") = DatiAnagrafe.EtaMesifineAnnoPensione
                RigaDatiUtiliPensione.Item("EtaAnniDataPensione") = DatiAnagrafe.EtaAnniDataPensione
                RigaDatiUtiliPensione.Item("EtaMesiDataPensione") = DatiAnagrafe.EtaMesiDataPensione

                ' The column is named CKOrfanodiGuerra, but its value comes from
                ' DatiAnagrafe.OrfanoGuerra.
                RigaDatiUtiliPensione.Item("CKOrfanodiGuerra") = DatiAnagrafe.OrfanoGuerra

                ' This column takes DatiAnagrafe.MesiConvenzionaliBuon. This object's
                ' MesiConvenzionaliBuon field, which AzzeraValoriCalcolati sets to 0, is not
                ' written to the row.
                RigaDatiUtiliPensione.Item("MesiConvenzionaliBuon") = DatiAnagrafe.MesiConvenzionaliBuon

                ' The service spans come from this object. For example, if AzzeraValoriCalcolati
                ' ran and only the role years were recalculated, MesiRuoloPensione and
                ' GiorniRuoloPensione go into the row as -1000.
                RigaDatiUtiliPensione.Item("AnniRuoloPensione") = AnniRuoloPensione
                RigaDatiUtiliPensione.Item("MesiRuoloPensione") = MesiRuoloPensione
                RigaDatiUtiliPensione.Item("GiorniRuoloPensione") = GiorniRuoloPensione
                RigaDatiUtiliPensione.Item("AnniTotaliPensione") = AnniTotaliPensione
                RigaDatiUtiliPensione.Item("MesiTotaliPensione") = MesiTotaliPensione
                RigaDatiUtiliPensione.Item("GiorniTotaliPensione") = GiorniTotaliPensione

                RigaDatiUtiliPensione.Item("AnniTotalizzazione") = AnniTotalizzazione
                RigaDatiUtiliPensione.Item("MesiTotalizzazione") = MesiTotalizzazione
                RigaDatiUtiliPensione.Item("GiorniTotalizzazione") = GiorniTotalizzazione

                RigaDatiUtiliPensione.Item("PartTimeCK") = DatiAnagrafe.CkPartTimeP
                ' The part-time flag comes from DatiAnagrafe, but the part-time years and months
                ' come from this object. A change to either source must keep the two consistent.
                RigaDatiUtiliPensione.Item("PartTimeAnni") = PartTimeAnni
                RigaDatiUtiliPensione.Item("PartTimeMesi") = PartTimeMesi

                ' Only the Fine92, Fine95, Fine97, Fine2011 and DataPensione groups are copied.
                ' The InizioRuolo, Fine94 and DataCessazione groups stay in this object. Adding a
                ' group needs both a column in DsCalcoli.DatiUtiliPensione and lines here, because
                ' an unknown column name throws ArgumentException.
                RigaDatiUtiliPensione.Item("Fine92Anni") = Fine92Anni
                RigaDatiUtiliPensione.Item("Fine92Mesi") = Fine92Mesi
                RigaDatiUtiliPensione.Item("Fine92Perc") = Fine92Perc

                RigaDatiUtiliPensione.Item("Fine95Anni") = Fine95Anni
                RigaDatiUtiliPensione.Item("Fine95Mesi") = Fine95Mesi
                RigaDatiUtiliPensione.Item("Fine95Perc") = Fine95Perc

                RigaDatiUtiliPensione.Item("Fine97Anni") = Fine97Anni
                ' A column lookup by name falls back to a case-insensitive match when no exact
                ' match exists.
                RigaDatiUtiliPensione.Item("Fine97mesi") = Fine97Mesi
                RigaDatiUtiliPensione.Item("Fine97Perc") = Fine97Perc

                RigaDatiUtiliPensione.Item("Fine2011Anni") = Fine2011Anni
                RigaDatiUtiliPensione.Item("Fine2011Mesi") = Fine2011Mesi
                RigaDatiUtiliPensione.Item("Fine2011Perc") = Fine2011Perc

                RigaDatiUtiliPensione.Item("DataPensioneAnni") = DataPensioneAnni
                RigaDatiUtiliPensione.Item("DataPensioneMesi") = DataPensioneMesi
                RigaDatiUtiliPensione.Item("DataPensionePerc") = DataPensionePerc


                ' PercentualeContributivo is reset to 0 rather than to the marker, so a 0 here may
                ' mean either not calculated or a real zero.
                RigaDatiUtiliPensione.Item("PercentualeContributivo") = PercentualeContributivo
                ' This overwrites the TipoCalcoloPensione written from DatiAnagrafe above, so this
                ' object's value is the one kept.
                RigaDatiUtiliPensione.Item("TipoCalcoloPensione") = TipoCalcoloPensione
                ' The four severance values all come from this object. After a reset without
                ' recalculation, each shows -1000.
                RigaDatiUtiliPensione.Item("AnniUtiliBuonuscita") = AnniUtiliBuonuscita
                RigaDatiUtiliPensione.Item("AnniTotaliBuonuscita") = AnniTotaliBuonuscita


                RigaDatiUtiliPensione.Item("MesiTotaliBuonuscita") = MesiTotaliBuonuscita
                RigaDatiUtiliPensione.Item("GiorniTotaliBuonuscita") = GiorniTotaliBuonuscita

                ' CodiceDipende is read from DatiAnagrafe at the time of the call, so it reflects
                ' whichever record DatiAnagrafe holds then.
                RigaDatiUtiliPensione.Item("CodiceDipende") = DatiAnagrafe.CodiceDipende

                ' Spiega is the last column written. If an earlier assignment throws, Spiega and
                ' every column after the failing one keep whatever the new row held when it was
                ' added.
                RigaDatiUtiliPensione.Item("Spiega") = Spiega


            Catch ex As Exception
                ' Errors are shown with the stack trace and reported as False. Nothing is rolled
                ' back.
                Call MostraErrore(ex, "Aggiorna riga Dati utili" & ex.StackTrace)
                Return False
            End Try
            ' True is reached only when every column assignment above has succeeded.
            Return True
        End Function
    End Class
End Module
