' Renders one printed page of a DataGridView onto the graphics of a PrintPageEventArgs,
' reproducing the column headers and each cell's colors, font and alignment. Draw drives each
' page: it takes the top-left margin corner as Origin, asks CalcolaRigheperPagina how many rows
' fit below the header, draws the header row and then those rows, and stores the last row index
' drawn in RigaFinale. CurrentOrigin is the drawing cursor shared by every drawing routine: it
' moves right by each cell's width and down by each row's height. RigaIniziale has to be set
' before each Draw call to choose the page's first row.
Imports System.Drawing.Printing

Public Class StampaDataGridView

    ''' <summary>
    ''' Top-left corner of the printable area, built from the left and top margins in Draw; at the
    ''' start of each row the cursor returns to this X.
    ''' </summary>
    Public _Origin As Point
    ''' <summary>
    ''' Where one drawing routine leaves this cursor is where the next one starts, so the order of
    ''' the routine calls matters.
    ''' </summary>
    Private _CurrentOrigin As Point
    Private _DataGridView As DataGridView
    Private _FormatoFoglio As PaperSize

    Private _MarginiStampa As Margins
    Private _DocumentoStampa As PrintDocument
    ''' <summary>
    ''' Index of the last row drawn by the latest Draw call, inclusive.
    ''' </summary>
    Private _RigaFinale As Int32
    ''' <summary>
    ''' Index of the first grid row to draw on the next page.
    ''' </summary>
    Private _RigaIniziale As Int32

    ''' <summary>
    ''' Filled from PageSettings.Bounds each time Draw runs.
    ''' </summary>
    Private AltezzaPagina As Int32
    Private LarghezzaPagina As Int32

    ''' <summary>
    ''' Both are overwritten by Draw with the page margins; CalcolaRigheperPagina reads OrigineY, so
    ''' Draw has to assign it before calling it.
    ''' </summary>
    Private OrigineX As Int32 = 10
    Private OrigineY As Int32 = 10

    Friend Property RigaIniziale() As Int32
        Get
            Return Me._RigaIniziale
        End Get
        Set(ByVal value As Int32)
            Me._RigaIniziale = value
        End Set
    End Property


    Friend Property RigaFinale() As Int32
        Get
            Return Me._RigaFinale
        End Get
        Set(ByVal value As Int32)
            Me._RigaFinale = value
        End Set
    End Property

    Friend Property MarginiStampa() As Margins
        Get
            Return Me._MarginiStampa
        End Get
        Set(ByVal value As Margins)
            Me._MarginiStampa = value
        End Set
    End Property


    Friend Property FormatoFoglio() As PaperSize
        Get
            Return Me._FormatoFoglio
        End Get
        Set(ByVal value As PaperSize)
            Me._FormatoFoglio = value
        End Set
    End Property

    Friend Property DataGridView() As DataGridView
        Get
            Return Me._DataGridView
        End Get
        Set(ByVal value As System.Windows.Forms.DataGridView)
            Me._DataGridView = value
        End Set
    End Property


    Public Property CurrentOrigin() As Point
        Get
            Return Me._CurrentOrigin
        End Get
        Set(ByVal value As Point)
            Me._CurrentOrigin = value
        End Set
    End Property


    Public Property Origin() As Point
        Get
            Return Me._Origin
        End Get
        Set(ByVal value As Point)
            Me._Origin = value
        End Set
    End Property


    ''' <summary>
    ''' Only a reference to the grid is kept, so rows, columns and styles are read at print time and
    ''' later edits to the grid appear on pages printed afterwards.
    ''' </summary>
    Sub New(ByVal dgv As DataGridView)
        DataGridView = dgv
    End Sub


    Sub Draw(ByVal gr As System.Drawing.Printing.PrintPageEventArgs)

        Dim NumeroRigheperPagina As Int32
        Dim RigaIniziale As Int32 = 0
        Dim ProssimaRigaDaStampare As Int32 = 0
        Dim RighefinaliPagina As Int32 = 0

        ' The local shares its name with the property, so the property value is read through Me.
        RigaIniziale = Me.RigaIniziale
        ProssimaRigaDaStampare = 0
        NumeroRigheperPagina = 0

        Dim NumeroRighe As Int32 = DataGridView.Rows.Count
        Dim RigaFinale As Int32 = RigaIniziale

        Dim PageSettingformat As PageSettings = gr.PageSettings

        AltezzaPagina = gr.PageSettings.Bounds.Height
        LarghezzaPagina = gr.PageSettings.Bounds.Width

        ' Set before CalcolaRigheperPagina runs, because that method starts its height count from
        ' OrigineY.
        OrigineX = gr.PageSettings.Margins.Left
        OrigineY = gr.PageSettings.Margins.Top

        Origin = New Point(OrigineX, OrigineY)

        CurrentOrigin = Origin

        Dim OrigineTemporanea As Int32 = 0
        Dim AltezzaPaginaTemporanea As Int32 = AltezzaPagina + OrigineY

        ' For example, if 39 rows fit starting at row 0, NumeroRigheperPagina becomes 38.
        Call CalcolaRigheperPagina(RigaIniziale, PageSettingformat, NumeroRigheperPagina)

        ' The headers must come first: they leave the cursor at the left margin just below the
        ' header row, which is where StampaPagina begins drawing.
        Call StampaIntestazioneColonne(gr)
        ' Continuing the example, StampaPagina draws rows 0 through 38 and returns 38 through
        ' RigaFinale.
        Call StampaPagina(gr, RigaIniziale, NumeroRigheperPagina, RigaFinale)

        ' Copied to the property so the caller can see which row ended this page.
        Me.RigaFinale = RigaFinale

    End Sub


    ''' <summary>
    ''' Draws one header cell per column, left to right from CurrentOrigin, using the grid's
    ''' ColumnHeadersDefaultCellStyle for the alignment, font and colors. Each cell is filled,
    ''' outlined in the grid color, and then given its header text on a single line, cut off with an
    ''' ellipsis if it is too long.
    ''' </summary>
    Sub StampaIntestazioneColonne(ByVal gr As PrintPageEventArgs)

        Dim sF As StringFormat = CreateStringFormat(DataGridView.ColumnHeadersDefaultCellStyle.Alignment)

        Dim F As Font = DataGridView.ColumnHeadersDefaultCellStyle.Font

        sF.Trimming = StringTrimming.EllipsisCharacter
        sF.FormatFlags = StringFormatFlags.NoWrap

        For Each DG As DataGridViewColumn In Me.DataGridView.Columns

            ' Each header cell is as wide as its column and as tall as its header cell.
            Dim R As Rectangle = New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, DG.Width, DG.HeaderCell.Size.Height)

            Using bgBrush As New SolidBrush(DataGridView.ColumnHeadersDefaultCellStyle.BackColor), gridPen As New Pen(Me.DataGridView.GridColor)
                gr.Graphics.FillRectangle(bgBrush, R)
                gr.Graphics.DrawRectangle(gridPen, R)
            End Using

            Dim txt As String = DG.HeaderText

            Using fgBrush As New SolidBrush(DataGridView.ColumnHeadersDefaultCellStyle.ForeColor)
                gr.Graphics.DrawString(txt, F, fgBrush, R, sF)
            End Using

            CurrentOrigin = New Point(CurrentOrigin.X + DG.Width, CurrentOrigin.Y)

        Next
        sF.Dispose()

        ' The cursor goes back to the left margin and down by ColumnHeadersHeight, the same height
        ' that CalcolaRigheperPagina counts before any rows.
        CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + DataGridView.ColumnHeadersHeight)


    End Sub


    ''' <summary>
    ''' Turns a grid content alignment into a new StringFormat. The vertical part (Top, Middle,
    ''' Bottom) becomes LineAlignment Near, Center or Far, and the horizontal part (Left, Center,
    ''' Right) becomes Alignment Near, Center or Far. For example, MiddleRight gives vertical Center
    ''' and horizontal Far. The caller owns the returned object and disposes it.
    ''' </summary>
    Private Function CreateStringFormat(ByVal alignment As DataGridViewContentAlignment) As StringFormat

        Dim sF As StringFormat = New StringFormat

        Select Case alignment
            Case DataGridViewContentAlignment.BottomCenter
                sF.LineAlignment = StringAlignment.Far
                sF.Alignment = StringAlignment.Center
            Case DataGridViewContentAlignment.BottomLeft
                sF.LineAlignment = StringAlignment.Far
                sF.Alignment = StringAlignment.Near
            Case DataGridViewContentAlignment.BottomRight
                sF.LineAlignment = StringAlignment.Far
                sF.Alignment = StringAlignment.Far
            Case DataGridViewContentAlignment.MiddleCenter
                sF.LineAlignment = StringAlignment.Center
                sF.Alignment = StringAlignment.Center
            Case DataGridViewContentAlignment.MiddleLeft
                sF.LineAlignment = StringAlignment.Center
                sF.Alignment = StringAlignment.Near
            Case DataGridViewContentAlignment.MiddleRight
                sF.LineAlignment = StringAlignment.Center
                sF.Alignment = StringAlignment.Far
            ' NotSet is drawn as top-left.
            Case DataGridViewContentAlignment.NotSet
                sF.LineAlignment = StringAlignment.Near
                sF.Alignment = StringAlignment.Near
            Case DataGridViewContentAlignment.TopCenter
                sF.LineAlignment = StringAlignment.Near
                sF.Alignment = StringAlignment.Center
            Case DataGridViewContentAlignment.TopLeft
                sF.LineAlignment = StringAlignment.Near
                sF.Alignment = StringAlignment.Near
            Case DataGridViewContentAlignment.TopRight
                sF.LineAlignment = StringAlignment.Near
                sF.Alignment = StringAlignment.Far
        End Select


        Return sF

    End Function


    ''' <summary>
    ''' Draws every row of the grid, with no page limit, starting at CurrentOrigin directly on a
    ''' Graphics. It follows the same style order as StampaPagina but does not dispose the brushes,
    ''' pens or StringFormats it creates.
    ''' </summary>
    Sub StampaCelle(ByVal gr As Graphics)

        Dim bgColor As Color

        For Each dgr As DataGridViewRow In DataGridView.Rows

            For Each DGC As DataGridViewColumn In DataGridView.Columns

                Dim cell As DataGridViewCell = dgr.Cells(DGC.Index)
                'draw cell with style
                Dim R As Rectangle = New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, cell.Size.Width, cell.Size.Height)

                ' Background order from lowest to highest: the alternating style for odd row
                ' indexes, the default style for even ones, then the column style, then the cell
                ' style. A color that isn't set is Color.Empty, whose ToArgb is 0, so it overrides
                ' nothing; for example, row 3 with no column or cell colors uses
                ' AlternatingRowsDefaultCellStyle.BackColor.
                bgColor = DataGridView.AlternatingRowsDefaultCellStyle.BackColor
                'set style based on grid/column/row
                If dgr.Index Mod 2 = 0 Then
                    bgColor = DataGridView.DefaultCellStyle.BackColor
                End If
                If DGC.DefaultCellStyle.BackColor.ToArgb() <> 0 Then
                    bgColor = DGC.DefaultCellStyle.BackColor
                End If
                If cell.Style.BackColor.ToArgb() <> 0 Then
                    bgColor = cell.Style.BackColor
                End If
                gr.FillRectangle(New SolidBrush(bgColor), R)
                gr.DrawRectangle(New Pen(Me.DataGridView.GridColor), R)

                'draw string
                Dim CellFont As Font = DataGridView.DefaultCellStyle.Font
                If Not DGC.DefaultCellStyle.Font Is Nothing Then
                    CellFont = DGC.DefaultCellStyle.Font
                End If
                If Not cell.Style.Font Is Nothing Then
                    CellFont = cell.Style.Font
                End If
                Dim fgColor As Color = DataGridView.DefaultCellStyle.ForeColor
                If DGC.DefaultCellStyle.ForeColor.ToArgb() <> 0 Then
                    fgColor = DGC.DefaultCellStyle.ForeColor
                End If
                If cell.Style.ForeColor.ToArgb() <> 0 Then
                    fgColor = cell.Style.ForeColor
                End If
                Dim sF As StringFormat = CreateStringFormat(DataGridView.DefaultCellStyle.Alignment)
                If DGC.DefaultCellStyle.Alignment <> DataGridViewContentAlignment.NotSet Then
                    sF = CreateStringFormat(DGC.DefaultCellStyle.Alignment)
                End If
                If cell.Style.Alignment <> DataGridViewContentAlignment.NotSet Then
                    sF = CreateStringFormat(cell.Style.Alignment)
                End If

                sF.Trimming = StringTrimming.EllipsisCharacter
                sF.FormatFlags = StringFormatFlags.NoWrap
                Dim txt As String = cell.FormattedValue.ToString()

                gr.DrawString(txt, CellFont, New SolidBrush(fgColor), R, sF)

                CurrentOrigin = New Point(CurrentOrigin.X + cell.Size.Width, CurrentOrigin.Y)

            Next

            CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + dgr.Height)

        Next

        ' The cursor is sent back to the margin corner after the last row.
        CurrentOrigin = Origin

    End Sub


    ''' <summary>
    ''' Sets Numerorighe to the index of the last row that fits, minus RigaIniziale. For example,
    ''' with a top margin of 100, page height 1100, ColumnHeadersHeight 41 and rows 22 high, the limit
    ''' is 1000. The count starts at 141, and adding the 40th row reaches 1021, so 39 rows fit and
    ''' Numerorighe is 38.
    ''' </summary>
    Private Sub CalcolaRigheperPagina(ByVal RigaIniziale As Int32, ByVal Formato As PageSettings, ByRef Numerorighe As Int32)

        Dim OrigineTemporanea As Int32 = 0
        Dim OrigineY As Int32
        Dim AltezzaPaginaTemporanea As Int32
        Dim AltezzaRiga As Int32
        Dim IntestazioneColonnaagginta As Boolean

        OrigineTemporanea = Formato.Margins.Top
        OrigineY = Me.OrigineY
        ' The limit is the page height minus the top margin; the bottom margin is not subtracted.
        AltezzaPaginaTemporanea = Formato.Bounds.Height - Me.OrigineY
        AltezzaRiga = 0
        IntestazioneColonnaagginta = False

        Dim r As Int32 = RigaIniziale

        ' The header row is counted first because StampaIntestazioneColonne draws it above the
        ' rows.
        OrigineY += DataGridView.ColumnHeadersHeight

        ' The scan tests every row through the last one; when it runs out without overflowing,
        ' r is brought back to Rows.Count - 1.
        While r < DataGridView.Rows.Count

            Dim DGR As DataGridViewRow = DataGridView.Rows(r)

            Dim AltezzaRigaTemporanea As Int32 = DGR.Height

            OrigineY += AltezzaRigaTemporanea

            ' The row that reaches the limit is left out, so r steps back to the last row that
            ' fit. If even the first row overflows, r becomes RigaIniziale - 1, Numerorighe
            ' becomes -1 and StampaPagina draws no rows.
            If OrigineY >= AltezzaPaginaTemporanea Then
                r = r - 1
                Exit While
            End If

            r = r + 1

        End While
        ' With an empty grid r becomes -1, so for RigaIniziale 0 Numerorighe is -1 and the drawing
        ' loop does not run.
        r = Math.Min(r, DataGridView.Rows.Count - 1)

        Numerorighe = r - RigaIniziale
    End Sub


    ''' <summary>
    ''' Draws rows RigaIniziale through RigaIniziale + NumeroRighe inclusive, cell by cell from the
    ''' cursor that the header left, and returns the last index through RigaFinale. The background,
    ''' font, text color and alignment each use the most specific style that is set: cell first,
    ''' then column, then grid.
    ''' </summary>
    Public Sub StampaPagina(ByVal gr As PrintPageEventArgs, ByVal RigaIniziale As Int32, ByVal NumeroRighe As Int32, ByRef RigaFinale As Int32)

        Dim AltezzaPaginaTemporanea As Int32 = gr.PageSettings.Bounds.Height
        Dim OrigineTemporanea As Int32 = CurrentOrigin.Y
        Dim AltezzaPaginaDaStampare As Int32 = AltezzaPaginaTemporanea
        RigaFinale = RigaIniziale + NumeroRighe

        For r As Int32 = RigaIniziale To RigaFinale

            Dim DGR As DataGridViewRow = DataGridView.Rows(r)
            Dim bgColor As Color


            For Each DGC As DataGridViewColumn In DataGridView.Columns


                Dim Cella As DataGridViewCell = DGR.Cells(DGC.Index)

                Dim R1 As Rectangle = New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, Cella.Size.Width, Cella.Size.Height)

                bgColor = DataGridView.AlternatingRowsDefaultCellStyle.BackColor
                If DGR.Index Mod 2 = 0 Then
                    bgColor = DataGridView.DefaultCellStyle.BackColor
                End If

                If DGC.DefaultCellStyle.BackColor.ToArgb() <> 0 Then
                    bgColor = DGC.DefaultCellStyle.BackColor
                End If
                If Cella.Style.BackColor.ToArgb() <> 0 Then
                    bgColor = Cella.Style.BackColor
                End If
                Using bgBrush As New SolidBrush(bgColor), gridPen As New Pen(Me.DataGridView.GridColor)
                    gr.Graphics.FillRectangle(bgBrush, R1)
                    gr.Graphics.DrawRectangle(gridPen, R1)
                End Using

                ' A font that is Nothing at the column or cell level leaves the value from the
                ' level below in place.
                Dim CellFont As Font = DataGridView.DefaultCellStyle.Font


                If Not DGC.DefaultCellStyle.Font Is Nothing Then
                    CellFont = DGC.DefaultCellStyle.Font
                End If

                If Not Cella.Style.Font Is Nothing Then
                    CellFont = Cella.Style.Font
                End If

                Dim ForeColor As Color = DataGridView.DefaultCellStyle.ForeColor

                If DGC.DefaultCellStyle.ForeColor.ToArgb() <> 0 Then
                    ForeColor = DGC.DefaultCellStyle.ForeColor
                End If

                If Cella.Style.ForeColor.ToArgb() <> 0 Then
                    ForeColor = Cella.Style.ForeColor
                End If

                ' Each StringFormat that is replaced is disposed first, so only the final one is
                ' left to dispose after drawing.
                Dim sF As StringFormat = CreateStringFormat(DataGridView.DefaultCellStyle.Alignment)

                If DGC.DefaultCellStyle.Alignment <> DataGridViewContentAlignment.NotSet Then
                    sF.Dispose()
                    sF = CreateStringFormat(DGC.DefaultCellStyle.Alignment)
                End If

                If Cella.Style.Alignment <> DataGridViewContentAlignment.NotSet Then
                    sF.Dispose()
                    sF = CreateStringFormat(Cella.Style.Alignment)
                End If

                sF.Trimming = StringTrimming.EllipsisCharacter
                sF.FormatFlags = StringFormatFlags.NoWrap
                ' FormattedValue is the text as the grid displays it, with the column's formatting
                ' applied.
                Dim txt As String = Cella.FormattedValue.ToString()

                Using fgBrush As New SolidBrush(ForeColor)
                    gr.Graphics.DrawString(txt, CellFont, fgBrush, R1, sF)
                End Using
                sF.Dispose()
                CurrentOrigin = New Point(CurrentOrigin.X + Cella.Size.Width, CurrentOrigin.Y)
            Next

            If RigaFinale >= DataGridView.Rows.Count Then
                Exit For
            End If


            ' The next row starts at the left margin, one row height lower.
            CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + DGR.Height)
        Next

        ' The cursor returns to the margin corner, ready for the next page.
        CurrentOrigin = Origin
    End Sub

End Class
