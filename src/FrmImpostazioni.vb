' Shows where the three .mdb archives and the archives folder are set, and lets the user point
' each archive at a new file. On load, the paths held by VbAvvioPensione fill the labels, and the
' grid is bound to its Settaggio table. All four change buttons share one handler. It takes the
' expected file name from the button's name and asks VbSceltaArchivi.TrovaArchivi for a path. If
' the picked file's name matches and the user confirms, it updates the label and the stored path,
' then saves through ScrivePensSET.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Public Class FrmImpostazioni

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

    Private Sub CmdCambia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCambiaStipendi.Click, CmdCambiaIrpef.Click, CmdCambiaCartellaArchivi.Click, CmdCambiaDipende.Click
        ' variabDB holds the file name the picked archive must have. It stays empty for the folder
        ' button.
        Dim variab, variab1, variab2, nomearchivio, variabDB As String
        Dim filtro As String = "(*.mdb)|*.mdb"
        variab = ""
        variabDB = ""
        variab2 = ""
        nomearchivio = sender.name
        ' Option Strict Off allows the late-bound sender.name, so a single handler can tell the
        ' buttons apart by control name.
        Select Case sender.name
            Case "CmdCambiaStipendi"
                variabDB = "Stipendi.mdb"
            Case "CmdCambiaDipende"
                variabDB = "ArcPensDip.mdb"
            Case "CmdCambiaIrpef"
                variabDB = "Irpef.mdb"
            Case "CmdCambiaCartellaArchivi"
                variabDB = ""
        End Select
        VbSceltaArchivi.TrovaArchivi(variab, variabDB, filtro, variab2)

        ' Dir returns only the file name of an existing variab2. For example, picking
        ' C:\Dati\irpef.MDB for the Irpef button gives irpef.MDB, which equals Irpef.mdb after
        ' UCase and is accepted.
        variab1 = Dir(variab2)
        If variab2 = "" Or UCase(variab1) <> UCase(variabDB) Then
            MsgBox("Posizione archivio  sconosciuta", MsgBoxStyle.Critical, "Attenzione")
        Else
            Dim resp As MsgBoxResult = MsgBox("Salvo la nuova posizione dell'archivio?", MsgBoxStyle.OkCancel, "Attenzione")
            If resp = MsgBoxResult.Ok Then
                Select Case sender.name
                    Case "CmdCambiaStipendi"
                        EtiArchiviStipendi.Text = variab2
                        VbAvvioPensione.DatabaseStipendi = variab2
                    Case "CmdCambiaDipende"
                        EtiArchiviDipende.Text = variab2
                        VbAvvioPensione.DatabaseArcPensDip = variab2
                    Case "CmdCambiaIrpef"
                        EtiArchiviIrpef.Text = variab2
                        VbAvvioPensione.DatabaseIrpef = variab2
                    Case "CmdCambiaCartellaArchivi"
                        'cartella

                End Select

                ' The restart prompt appears only when ScrivePensSET returns True. Choosing OK
                ' runs End, which stops the whole program at once.
                If VbAvvioPensione.ScrivePensSET Then
                    resp = MsgBox("Salvataggio effettuato - E' necessario riavviarre il programma", MsgBoxStyle.OkCancel, VbAvvioPensione.RegApplicazione)
                    If resp = MsgBoxResult.Ok Then
                        End
                    End If
                End If


            End If
        End If
    End Sub

    Private Sub FrmImpostazioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EtiArchiviStipendi.Text = VbAvvioPensione.DatabaseStipendi
        EtiArchiviDipende.Text = VbAvvioPensione.DatabaseArcPensDip
        EtiArchiviIrpef.Text = VbAvvioPensione.DatabaseIrpef
        EtiCartellaArchivi.Text = VbAvvioPensione.CartellaArchivi
        GrdArchivi.DataSource = VbAvvioPensione.DsArchivi.Settaggio
    End Sub
End Class
