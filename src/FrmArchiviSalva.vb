' Restores employee records from the DsRipristina dataset into the shared DsArcPensDip dataset and
' then writes them to the database through the OleDb adapters. On load, the Anagrafe table of
' DsRipristina is shown in a grid that can be filtered by surname. The restore button copies every
' employee and the choose button copies only the one on the current grid row; for each copied
' employee, the rows of every other table that has CodiceLavoratore follow. After copying, missing
' pension and salary year/month fields and missing role-service class names are filled in. Saving
' happens through the save button or on closing, Anagrafe first and then the service tables, on
' one connection.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Public Class FrmArchiviSalva
    Private FlagSalvato As Boolean = True
    ''' <summary>
    ''' Must be assigned before the form is shown, because Load reads its Anagrafe table and the
    ''' restore loop walks all of its tables.
    ''' </summary>
    Friend DsRipristina As DataSet ' Contiene la struttura e i dati letti
    Private SchemaTabellaEsterna As DataTable = New DataTable
    ''' <summary>
    ''' View over the source Anagrafe table; its RowFilter is rewritten by the surname box, so the
    ''' filter narrows both the grid and the row the choose button picks.
    ''' </summary>
    Private DvAnagrafe As DataView = New DataView
    Private DaAnagrafeCorrente As New OleDbDataAdapter
    Private AnagrafeBindingSource As BindingSource = New BindingSource()


    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        ' Close raises FormClosed first, so the unsaved-changes prompt runs before Dispose.
        Me.Dispose()
    End Sub
    Private Sub FrmArchiviSalva_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' HasChanges is cleared only by the AcceptChanges after a fully successful save, so
            ' the prompt appears while restored rows are still pending.
            If DsArcPensDip.HasChanges Then
                Dim Risposta As MsgBoxResult = MsgBox("I dati sono cambiati. Li salvo?", MsgBoxStyle.YesNo, "Attenzione")
                If Risposta = MsgBoxResult.Yes Then
                    SalvaDati()
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Chiusura Quadro", "")
        End Try
    End Sub
    ''' <summary>
    ''' Anagrafe is written first; if it fails, no other table is tried, and if one service table
    ''' fails, the ones after it are skipped. Exit Sub still runs Finally, so the connection is
    ''' closed either way, but AcceptChanges is not reached.
    ''' </summary>
    Private Sub SalvaDati()
        Try
            CnPensDip.Open()
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            Try
                DaDatiPeriodiPensione.Update(DsArcPensDip, "DatiPeriodiPensione")
                DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
                DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreRuolo")
                DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio Servizi", "")
                Exit Sub
            End Try
        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio Anagrafe", "")
            Exit Sub
        Finally
            CnPensDip.Close()
        End Try
        ' Reached only when every Update call succeeded.
        DsArcPensDip.AcceptChanges()
    End Sub
    Private Sub FrmArchiviSalva_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DvAnagrafe.Table = DsRipristina.Tables("Anagrafe")
        ' New rows cannot be added from the navigator; the grid serves only to pick source rows.
        BdvAnagrafe.AddNewItem.Visible = False
        AnagrafeBindingSource.DataSource = DvAnagrafe
        BdvAnagrafe.BindingSource = AnagrafeBindingSource
        ' Columns come from the designer, since automatic generation is turned off.
        GrdAnagrafe.AutoGenerateColumns = False
        GrdAnagrafe.DataSource = AnagrafeBindingSource
    End Sub

    ''' <summary>
    ''' Shared handler; the sender name selects the mode. Choose builds a filter on the current
    ''' row's CodiceLavoratore with quotes doubled. Restore leaves Filtro empty, so Select returns
    ''' every row. Each mode disables the other button until a successful save re-enables both.
    ''' </summary>
    Private Sub CmdRipristina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdScegli.Click, CmdRipristina.Click
        Dim Filtro As String = ""
        If sender.name = "CmdScegli" Then
            VbAvvioPensione.CodiceDipende = AnagrafeBindingSource.Current("CodiceLavoratore")
            Filtro = "Codicelavoratore = '" & VbAvvioPensione.CodiceDipende.Replace("'", "''") & "'"
            CmdRipristina.Enabled = False
        Else
            CmdScegli.Enabled = False
        End If
        ' One step per processed Anagrafe row plus two for the fix-up passes, starting from 1: 10
        ' source rows give a maximum of 14 and a value of at most 13.
        MdiFrmBase.ProgressCalcola.Maximum = DsRipristina.Tables("Anagrafe").Rows.Count + 4
        MdiFrmBase.ProgressCalcola.Minimum = 1
        MdiFrmBase.ProgressCalcola.Value = 1
        MsgBar("Ripristino Anagrafe", 0)
        Dim Provenienza As String = ""
        Dim Rs As DataTable
        Dim RigheDipendente As Integer = 0
        Dim CodDip As String
        FlagSalvato = False
        Try
            Dim ARigheAnagrafe As DataRow() = DsRipristina.Tables("Anagrafe").Select(Filtro) ' con condizione
            For Each RowAnagrafe As DataRow In ARigheAnagrafe
                MdiFrmBase.ProgressCalcola.Value += 1
                CodDip = RowAnagrafe("CodiceLavoratore")
                ' When ControllaMemorizzazioneCodice returns True, the code is only reported on
                ' the status bar and none of its rows are copied.
                If ControllaMemorizzazioneCodice(CodDip) = False Then
                    ' Child tables are copied only when the Anagrafe row was added;
                    ' RigheDipendente counts those employees for the final message.
                    If RipristinaRigaTabella(RowAnagrafe, "Anagrafe") = True Then
                        RigheDipendente += 1
                        For Each Rs In DsRipristina.Tables               ' ciclo su  tabelle presenti nell'archivio di ripristino
                            Dim TestoE2 As String = Rs.TableName ' denominazione archivio
                            Try
                                Provenienza = TestoE2
                                If TestoE2 <> "Anagrafe" Then
                                    Dim DvRipristina As DataView = New DataView()
                                    DvRipristina.Table = Rs   ' popola dataview
                                    Try
                                        ' Tables without a CodiceLavoratore column are skipped
                                        ' entirely.
                                        If VbSceltaArchivi.VericaPresenzaColonna("CodiceLavoratore", DvRipristina.Table) Then
                                            DvRipristina.RowFilter = "CodiceLavoratore = '" + CodDip.Replace("'", "''") + "'" ' Prende tutte le righe del codice corrente
                                            MsgBar(" Ripristino " + UCase(TestoE2) + "     " + CodDip, 0)
                                            ' ToTable yields a separate table holding only this
                                            ' employee's rows; a False result means copying
                                            ' stopped at the first failing row, and the rows
                                            ' before it stay added.
                                            If RipristinaTabella(DvRipristina.ToTable, TestoE2) = False Then
                                                MsgBar("Attenzione  " + UCase(TestoE2) + " Ripristino  " + UCase(CodDip) + " non effettuato", 0)
                                            End If
                                        End If
                                    Catch ex As Exception
                                        MostraErrore(ex, "Ripristina " & TestoE2, "")
                                    End Try
                                End If
                            Catch ex As Exception
                                MostraErrore(ex, "Ripristina " & TestoE2, "")
                            End Try
                        Next
                    Else
                        MsgBox("Errore: Ripristino  non effettuato  ", MsgBoxStyle.Critical, "Attenzione")
                    End If
                Else
                    MsgBar("Codice Presente in memoria  " + CodDip, 0)
                End If
            Next
            MsgBox("         Ripristinati N: " & RigheDipendente.ToString & "  dati             ", MsgBoxStyle.Information, "Salvataggio Dati")
            Provenienza = ""
        Catch ex As Exception
            ' Provenienza names the table being processed when the error escaped; leaving here
            ' skips both fix-up passes and leaves the save and console buttons unchanged.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale " + Provenienza + "   ")
            Exit Sub
        End Try
        '--------------------------  Controlla dati presenti
        MdiFrmBase.ProgressCalcola.Value += 1
        Try
            ' Runs over every Anagrafe row in DsArcPensDip, not only the restored ones. Salary
            ' year and month come from DataCalcoloStipendio, or else from the month before
            ' DataPensione, so a January pension date gives December of the previous year. The
            ' salary month is set only when the salary year is null, and an error on a row skips
            ' just that row.
            For Each RowAnagrafe As DataRow In DsArcPensDip.Anagrafe
                Try
                    If RowAnagrafe.IsNull("DataPensione") = False Then
                        Dim DataPensione As Date = CDate(RowAnagrafe("DataPensione"))
                        If RowAnagrafe.IsNull("AnnoPensione") Then
                            RowAnagrafe("AnnoPensione") = DataPensione.Year.ToString
                        End If
                        If RowAnagrafe.IsNull("MesePensione") Then
                            RowAnagrafe("MesePensione") = DataPensione.Month.ToString
                        End If
                        If RowAnagrafe.IsNull("AnnoCalcoloStipendio") Then
                            If RowAnagrafe.IsNull("DataCalcoloStipendio") = False Then
                                Dim DataCalcolo As Date = RowAnagrafe("DataCalcoloStipendio")
                                RowAnagrafe("AnnoCalcoloStipendio") = DataCalcolo.Year.ToString
                                RowAnagrafe("MeseCalcoloStipendio") = DataCalcolo.Month.ToString
                            Else
                                RowAnagrafe("AnnoCalcoloStipendio") = DataPensione.AddMonths(-1).Year.ToString
                                RowAnagrafe("MeseCalcoloStipendio") = DataPensione.AddMonths(-1).Month.ToString
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        End Try
        MdiFrmBase.ProgressCalcola.Value += 1
        Try
            ' Rows whose DataInizio is after DataFine95 get a name from Nomeclasse95 and
            ' AnnoClasseStipendio; the others get ND. A row whose values fail conversion, such as
            ' a null date, is left unchanged.
            For Each RowServiziRuolo As DataRow In DsArcPensDip.ServiziRuolo.Select("NomeClasseStipendio is null")
                Try
                    Dim AnnoStipendio As String = RowServiziRuolo("AnnoClasseStipendio")
                    Dim DataServizio As Date = CDate(RowServiziRuolo("DataInizio"))
                    Dim CodiceMansione As Object = RowServiziRuolo("CodiceMansione")
                    If DataServizio > DataFine95 Then
                        RowServiziRuolo("NOmeClasseStipendio") = Nomeclasse95(DataServizio, AnnoStipendio)
                    Else
                        RowServiziRuolo("NOmeClasseStipendio") = "ND"
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        End Try
        '-----------------------------------------------
        Me.CmdConsole.Enabled = True
        Me.CmdSalva.Enabled = True
        MdiFrmBase.ProgressCalcola.Value = 1
        Me.TSNomeTabellaRipristinata.Text = ""
        MsgBar("", 0)
    End Sub
    ''' <summary>
    ''' Copies the rows in order and returns False at the first row RipristinaRigaTabella rejects.
    ''' An exception on a single row is shown and the loop continues.
    ''' </summary>
    Private Function RipristinaTabella(ByVal DataTab As DataTable, ByVal NomeTabella As String) As Boolean
        Try
            ' ciclo su rows tabella vera e propria
            For Each NuovaRiga As DataRow In DataTab.Rows ' Ciclo su righe del Dataview
                Try
                    If RipristinaRigaTabella(NuovaRiga, NomeTabella) = False Then
                        Return False
                    End If
                Catch ex As Exception
                    Console.Write(ex)
                    MostraErrore(ex, "Attenzione: Ripristina Riga ", "")
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale: Ripristina Riga ")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Builds a new row in the DsArcPensDip table of the same name and copies values by column
    ''' name, mapping ClasseStipendio to AnnoClasseStipendio. A column the target lacks throws
    ''' inside the inner Try and is only logged, so the row is still added with that field left at
    ''' its default.
    ''' </summary>
    Private Function RipristinaRigaTabella(ByVal RigaTab As DataRow, ByVal NomeTabella As String) As Boolean

        Try
            Dim NumeroColonne As Integer = RigaTab.Table.Columns.Count - 1
            Try
                ' If DsArcPensDip has no such table, NewRow fails; the general handler below then
                ' returns False with console output only.
                Dim NuovaRiga As DataRow = DsArcPensDip.Tables(NomeTabella).NewRow
                ' Se non esiste la tabella non  dà errore
                For contacolonne As Integer = 0 To NumeroColonne
                    Dim Nomecol As String = RigaTab.Table.Columns(contacolonne).ColumnName.ToString
                    Try
                        If Nomecol = "ClasseStipendio" Then
                            Nomecol = "AnnoClasseStipendio"
                        End If
                        NuovaRiga.Item(Nomecol) = RigaTab.Item(contacolonne)

                    Catch ex As Exception
                        Console.WriteLine(ex)
                    End Try
                Next
                ' Adding can raise ConstraintException, for example on a duplicate key, which is
                ' reported with the row's CodiceLavoratore.
                DsArcPensDip.Tables(NomeTabella).Rows.Add(NuovaRiga)
            Catch ex As ConstraintException
                MsgBox("Salvataggio di  " & RigaTab("CodiceLavoratore") & "  " & ex.Message, MsgBoxStyle.Critical, "Errore nel salvataggio")
                Return False
            Catch ex As Exception
                Console.WriteLine(ex)
                Return False
            End Try
        Catch ex As Exception
            MsgBox("Ripristina riga " & NomeTabella & "  " & ex.Message, MsgBoxStyle.Critical, "Errore Generale  ")
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Same write order and failure handling as SalvaDati, but both restore buttons are re-enabled
    ''' only after every table saved, and FlagSalvato is set afterwards.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        CmdSalva.Enabled = False

        Dim Risposta As Integer = MsgBox("Salvo i dati ", MsgBoxStyle.YesNo, "Attenzione")
        If Risposta = vbYes Then
        Else
            Exit Sub
        End If
        Try
            CnPensDip.Open()
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            Try
                DaDatiPeriodiPensione.Update(DsArcPensDip, "DatiPeriodiPensione")
                DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
                DaServiziPreRuolo.Update(DsArcPensDip, "ServiziPreRuolo")
                DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio Servizi", "")
                Exit Sub
            End Try
            CmdScegli.Enabled = True
            CmdRipristina.Enabled = True
        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio Anagrafe", "")
            Exit Sub
        Finally
            CnPensDip.Close()
        End Try
        DsArcPensDip.AcceptChanges()
        FlagSalvato = True

    End Sub

    ''' <summary>
    ''' AllocConsole gives the process a console window, so the Console.Write output from restore
    ''' errors becomes visible. The button is disabled because a process can own only one console.
    ''' </summary>
    Private Sub CmdConsole_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdConsole.Click
        CmdConsole.Enabled = False
        AllocConsole()
    End Sub
    <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function AllocConsole() As Boolean
    End Function

    Private Sub ToolStripFiltroDipende_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFiltroDipende.TextChanged
        Dim FiltroName As String = sender.text
        DvAnagrafe.RowFilter = ""
        ' Matches surnames starting with the typed text, with quotes doubled; empty text gives a
        ' bare percent pattern that matches every non-null surname.
        DvAnagrafe.RowFilter = "Cognome Like '" + Replace(FiltroName, "'", "''") + "%'"
    End Sub
End Class
