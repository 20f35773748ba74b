' Fills a caller-supplied array of VbStampaFunzioni.TipoDatiStampa entries with the layout of a
' one-page report built from this form's labels and text boxes; nothing is drawn here, only the
' descriptors are set. A first loop gives every entry from index 1 upward the same font, black
' brush, shared pen, box flag, widths and right alignment, with its own index as text. The method
' then overwrites entries 1 through 62 in order, each with a name, text, position, widths and
' alignment. Text is either a fixed caption or the current Text of a form control, so the form's
' values must already be filled when this runs. Rows advance by a running YIn measured in
' multiples of the regular font's height, and columns are offsets from FoglioStampa's left edge
' through VBGenerali.TrasformainCentPollici.
Imports System.Drawing.Printing
Partial Public Class FrmInquadramento96
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Entries are changed in place, and the caller sees them because an array is a reference type.
    ''' Riga reaches 62, so DatiStampa needs at least 63 elements; a shorter array throws
    ''' IndexOutOfRangeException partway through, after the earlier entries have already been
    ''' changed. Index 0 is never touched.
    ''' </summary>
    Friend Sub RptInquadro96(DatiStampa() As VbStampaFunzioni.TipoDatiStampa)
        Dim Riga As Integer
        Dim Allineamento As StringAlignment
        Dim Separazione As Integer
        Dim Fond As New Font("Arial", 9, FontStyle.Regular)
        Dim FondG As New Font("Arial", 9, FontStyle.Bold)
        Dim FondC As New Font("Arial", 9, FontStyle.Italic)
        Dim Colonna As Integer
        Dim BaseConn As Integer
        ' This one Pen instance is stored in both PennaRettangolo and PennaTesto of every entry,
        ' so changing its properties through one entry changes it for all of them.
        Dim Penna As New Pen(Color.Black, 0.05)
        Dim Bordo As Boolean
        ' Font.Height is the regular font's line spacing, and every vertical step below is a
        ' multiple of it. Row spacing therefore follows the font, while column offsets all go
        ' through TrasformainCentPollici.
        Separazione = Fond.Height
        ' BaseConn becomes the Larghezza of the three "Linea" entries, so those rules span
        ' FoglioStampa.BaseAreaStampa rather than a fixed column width.
        BaseConn = FoglioStampa.BaseAreaStampa
        ' Only PosIn.Y is read below, to seed the first row's YIn.
        Dim PosIn As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim AscCel1 As Integer
        Dim AscCel2 As Integer
        Dim AscCel3 As Integer
        Dim AscCel4 As Integer
        Dim AscCel5 As Integer

        Dim XFIn As Integer
        Dim YFIn As Integer
        Dim XIn As Integer
        Dim XCel1 As Integer
        Dim XCel2 As Integer
        Dim XCel3 As Integer
        Dim XCel4 As Integer
        Dim XCel5 As Integer

        Dim YIn As Integer


        XFIn = FoglioStampa.PosiXFIn
        YFIn = FoglioStampa.PosiYFin
        XIn = FoglioStampa.PosiXIn
        ' XCel1 is the anchor that every caption and value offset below is added to. Only the
        ' three "Linea" entries start at XIn instead.
        XCel1 = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(5)
        XCel2 = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(25)
        XCel3 = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(70)
        XCel4 = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(100)
        XCel5 = FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(120)
        ' The defaults start at 1 because index 0 is left to the caller, and Count - 1 is the last
        ' index. Testo gets the index as text, which entries 1 to 62 overwrite. Any entry past 62
        ' keeps its number, a drawn box and the regular font. Font and pen are shared objects, not
        ' per-entry copies.
        For Index = 1 To DatiStampa.Count - 1
            DatiStampa(Index).Font = Fond
            DatiStampa(Index).Coloretesto = Brushes.Black
            DatiStampa(Index).PennaRettangolo = Penna
            DatiStampa(Index).PennaTesto = Penna
            DatiStampa(Index).ColoreRettangolo = Brushes.Black
            DatiStampa(Index).ColoraRettangolo = False
            DatiStampa(Index).DisegnaRettangolo = True
            DatiStampa(Index).RapportoAltezzaRiga = 1
            DatiStampa(Index).Larghezza = VBGenerali.TrasformainCentPollici(10)
            DatiStampa(Index).LarghezzaF = VBGenerali.TrasformainCentPollici(9)
            DatiStampa(Index).AllineamentoF = StringAlignment.Far
            DatiStampa(Index).Testo = Index.ToString
        Next
        ' The first row sits below the top margin by TrasformainCentPollici(20) plus a further 155
        ' added without conversion.
        YIn = PosIn.Y + VBGenerali.TrasformainCentPollici(20) + 155
        Riga = 1
        ' Bold heading with no box. Allineamento is set to Center inside this block, but this
        ' entry's own AllineamentoF is never assigned, so it keeps the Far value from the defaults
        ' loop. The Center value only reaches the next three entries.
        With DatiStampa(Riga)
            .Nome = "EtiAnzianita"
            .Testo = "Anzianità posseduta al 31.12.1995"
            .Font = FondG
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(55)
            .Larghezza = VBGenerali.TrasformainCentPollici(55)
            .DisegnaRettangolo = False
            Allineamento = StringAlignment.Center
        End With
        Riga += 1
        With DatiStampa(Riga)
            ' The "Anni" and "Mesi" headers sit at offsets 60 and 70, each 10 wide, so they abut.
            ' Every years and months value below reuses these two offsets.
            .Nome = "EtiAnni"
            .Testo = "Anni"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiMesi"
            .Testo = "Mesi"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(70)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        ' 1.2 * Separazione is a Double, and assigning it to the Integer YIn needs Option Strict
        ' Off and rounds to the nearest integer. For example, YIn 300 with Separazione 14 gives
        ' 316.8, which is stored as 317.
        YIn = YIn + 1.2 * Separazione
        Riga += 1
        ' This caption is given Allineamento, which is still Center at this point, while the later
        ' row captions set Near explicitly.
        With DatiStampa(Riga)
            .Nome = "EtiAnniGiuridici"
            .Testo = "Utile ai fini giuridici ed economici"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = Allineamento
        End With
        ' From here Allineamento is Far, and every later use of it right-aligns. The reassignments
        ' further down set the same Far value again.
        Allineamento = StringAlignment.Far
        Riga += 1
        ' Value cells use a LarghezzaF of 8 inside a Larghezza of 10, so the right-aligned text
        ' stops short of the cell's right edge. The text box content is printed exactly as typed,
        ' with no parsing or formatting.
        With DatiStampa(Riga)
            .Nome = "AnniGiuridici"
            .Testo = TxtAnniGiuridici.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "MesiGiuridici"
            .Testo = TxtMesiGiuridici.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(70)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Allineamento = StringAlignment.Far
        YIn = YIn + Separazione
        Riga += 1
        ' Each row caption is Near-aligned at XCel1 and 60 wide, which ends exactly where the
        ' offset-60 value column begins.
        With DatiStampa(Riga)
            .Nome = "EtiAnniEconomici"
            .Testo = "Utile ai soli fini economici"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "AnniEconomici"
            .Testo = TxtAnniEconomici.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "MesiEconomici"
            .Testo = TxtMesiEconomici.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(70)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Allineamento = StringAlignment.Far
        YIn = YIn + Separazione
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiComplessiva"
            .Testo = "Complessiva"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        ' The totals row reads from labels rather than text boxes, so it shows whatever the form
        ' last wrote into them.
        With DatiStampa(Riga)
            .Nome = "EtiAnniComplessiva"
            .Testo = EtiAnniComplessivi.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "MesiComplessivi"
            .Testo = EtiMesiComplessivi.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(70)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        ' A double gap separates the seniority block from the pay-position row.
        YIn = YIn + Separazione * 2
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiPosizioneStip"
            .Testo = "Posizione Stipendiale"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        ' The text of Eticlasse96 is printed here under Nome "classe95", and the same label fills
        ' entry 51 again later.
        With DatiStampa(Riga)
            .Nome = "classe95"
            .Testo = Eticlasse96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Posiz95"
            .Testo = EtiPosiz95.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(70)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(8)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Riga += 1
        YIn = YIn + Separazione * 2
        ' Separator entry with empty text, starting at XIn and as wide as BaseConn. Its
        ' RapportoAltezzaRiga is -1, while every other entry keeps the 1 from the defaults loop.
        ' DisegnaRettangolo stays True from that loop.
        With DatiStampa(Riga)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = XIn
            .PosiY = YIn
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = BaseConn
        End With
        Riga += 1

        YIn = YIn + Separazione * 2
        ' FondG is set per entry, so only the headings that assign it are bold; every other entry
        ' keeps the shared regular font.
        With DatiStampa(Riga)
            .Nome = "EtiCalcolo"
            .Testo = "Calcolo"
            .Font = FondG
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = VBGenerali.TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With
        YIn = YIn + Separazione * 1
        Riga += 1
        ' The calculation table has five header columns at XCel1 plus 30, 60, 90, 120 and 150,
        ' each 30 wide and centred. Values below reuse the same offsets so they fall under their
        ' headers. For example, offset 120 ("Totale") also holds EtistipTot95, stipTot96,
        ' Adpersona, EtiRateo96 and EtiRateo97.
        With DatiStampa(Riga)
            .Nome = "EtiStipendio"
            .Testo = "Stipendio"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(30)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiIndFunzione"
            .Testo = "Ind. Funzione"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiAumento95"
            .Testo = "Aumento 95"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(90)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiTotale"
            .Testo = "Totale"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiMensile"
            .Testo = "Mensile"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(150)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        YIn = YIn + Separazione
        Riga += 1
        ' Each table row puts a 30-wide Near caption at XCel1 ahead of the offset-30 column. Its
        ' values are right-aligned within 25 of their 30 width.
        With DatiStampa(Riga)
            .Nome = "EtiFine95"
            .Testo = "Fine 95"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiStip95"
            .Testo = EtiStip95.Text
            ' The Fine 95 row fills the four columns from offset 30 to 120 and leaves the Mensile
            ' column at 150 empty.
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(30)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Funz95"
            .Testo = EtiFunz95.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiAumeni95"
            .Testo = EtiAumeni95.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(90)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtistipTot95"
            .Testo = EtistipTot95.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        YIn = YIn + Separazione
        ' The Inizio 96 row fills only the Stipendio and Totale columns, so offsets 60 and 90 stay
        ' blank on this line.
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiInizio96"
            .Testo = "Inizio 96"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Stip96"
            .Testo = EtiStip96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(30)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "stipTot96"
            .Testo = EtistipTot96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        YIn = YIn + Separazione
        Riga += 1
        ' The Ad Personam row fills only the Totale and Mensile columns, at offsets 120 and 150.
        With DatiStampa(Riga)
            .Nome = "Adpersonam"
            .Testo = "Ad Personam"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Adpersona"
            .Testo = EtiAdpersona.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "AdpersonaMensile"
            .Testo = EtiAdpersonaMensile.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(150)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        YIn = YIn + Separazione * 2
        Riga += 1
        ' The rateo rows split the 60-to-120 span differently from the table header: a 12-wide
        ' month count at 60, a 36-wide formula at 72 and a 12-wide total at 108. Since 60+12=72,
        ' 72+36=108 and 108+12=120, these cells abut the Totale column without overlapping.
        With DatiStampa(Riga)
            .Nome = "RateoLuglio96"
            .Testo = "Rateo Luglio 96"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiIncremento96"
            .Testo = EtiIncremento96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(30)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiMesiMaturati96"
            .Testo = EtiMesiMaturati96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiCalcolo96"
            ' This formula text is a fixed caption, not computed here; the values around it come
            ' from form labels.
            .Testo = "2*0,75 / 18"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(72)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(36)
            .Larghezza = VBGenerali.TrasformainCentPollici(36)
            .AllineamentoF = StringAlignment.Center
        End With

        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiMesiComplessivi96"
            .Testo = EtiMesiComplessivi96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(108)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiRateo96"
            .Testo = EtiRateo96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Rateo96Mensile"
            .Testo = EtiRateo96Mensile.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(150)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        YIn = YIn + Separazione
        Riga += 1
        ' The January row repeats the July layout cell for cell, changing only the source labels
        ' and the fixed formula caption.
        With DatiStampa(Riga)
            .Nome = "Rateogennaio1997"
            .Testo = "Rateo Gennaio 97"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiIncremento97"
            .Testo = EtiIncremento97.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(30)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiMesiMaturati97"
            .Testo = EtiMesiMaturati97.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(60)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiCalcolo97"
            .Testo = "2*0,75 / 12"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(72)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(36)
            .Larghezza = VBGenerali.TrasformainCentPollici(36)
            .AllineamentoF = StringAlignment.Center
        End With

        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiMesiComplessivi97"
            .Testo = EtiMesiComplessivi97.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(108)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "EtiRateo97"
            .Testo = EtiRateo97.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Rateo97Mensile"
            .Testo = EtiRateo97Mensile.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(150)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        ' Second separator, built like the first, closing the calculation table.
        Riga += 1
        YIn = YIn + Separazione * 2
        With DatiStampa(Riga)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = XIn
            .PosiY = YIn
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = BaseConn
        End With
        Riga += 1


        YIn = YIn + Separazione * 2
        ' The class section uses two caption/value pairs per line: a caption 50 wide at offset 0
        ' or 120, with its value starting at 50 or 170. Since 0+50=50 and 120+50=170, each value
        ' begins exactly where its caption's box ends.
        With DatiStampa(Riga)
            .Nome = "AssegnazioneClasse"
            .Testo = "Assegnazione classe inizio 96"
            .Font = FondG
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With
        Riga += 1
        YIn = YIn + Separazione * 2
        With DatiStampa(Riga)
            ' The bold section heading above has no box, and this row sits two line heights below
            ' it.
            .Nome = "ClasseAssegnata"
            .Testo = "Classe assegnata inizio 96"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Eticlasse96"
            .Testo = Eticlasse96.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(50)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "AnniMaturati"
            .Testo = "Anni maturati nella calsse"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            ' The class-duration values use LarghezzaF 9 in a 10-wide box, right-aligned in the
            ' right-hand pair column.
            .Nome = "anninellaclasse"
            .Testo = Etianninellaclasse.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(170)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(9)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Far
        End With
        YIn = YIn + Separazione
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "AnniMancanti"
            .Testo = "Anni mancanti per cambio classe"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Etiannimancanti"
            .Testo = Etiannimancanti.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(170)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(9)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Far
        End With

        Riga += 1
        YIn = YIn + Separazione
        ' Nome "ClasseSuccessiva" is given to both this caption and its value, as "Linea" is given
        ' to three separators. Names are therefore not unique, and an entry is identified by its
        ' position in the array.
        With DatiStampa(Riga)
            .Nome = "ClasseSuccessiva"
            .Testo = "Classe successiva"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "ClasseSuccessiva"
            .Testo = EtiClasseSuccessiva.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(50)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(10)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "OreAggiornamento"
            .Testo = "Ore aggiornamento da fare"
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(120)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(50)
            .Larghezza = VBGenerali.TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        With DatiStampa(Riga)
            .Nome = "Etioreaggiornamento"
            .Testo = Etioreaggiornamento.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(170)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(9)
            .Larghezza = VBGenerali.TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Far
        End With
        Riga += 1
        ' Separazione * 1.5 is rounded to the Integer YIn as at the 1.2 step. For example,
        ' Separazione 15 gives 22.5, which rounds to 22 because halves round to even.
        YIn = YIn + Separazione * 1.5
        With DatiStampa(Riga)
            .Nome = "DataCambio"
            .Testo = "Data Cambio"
            .PosiX = XCel1
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(40)
            .Larghezza = VBGenerali.TrasformainCentPollici(40)
            .AllineamentoF = StringAlignment.Near
        End With
        Riga += 1
        ' This value is centred in a 30-wide box that starts where the 40-wide "Data Cambio"
        ' caption ends.
        With DatiStampa(Riga)
            .Nome = "prossimocambio"
            .Testo = Etiprossimocambio.Text
            .PosiX = XCel1 + VBGenerali.TrasformainCentPollici(40)
            .PosiY = YIn
            .LarghezzaF = VBGenerali.TrasformainCentPollici(30)
            .Larghezza = VBGenerali.TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        Riga += 1
        YIn = YIn + Separazione * 2
        ' Final separator, built like the other two. DisegnaRettangolo is set True here, the same
        ' value the defaults loop gave it.
        With DatiStampa(Riga)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = XIn
            .PosiY = YIn
            .RapportoAltezzaRiga = -1
            .LarghezzaF = VBGenerali.TrasformainCentPollici(60)
            .Larghezza = BaseConn
            .DisegnaRettangolo = True
        End With

    End Sub
End Class
