' Renders a DataGridView onto printed pages, one page for each Draw call made with a PrintPage
' event's arguments. Draw takes the page margins as the origin and asks CalcolaRigheperPagina how
' many rows from RigaIniziale fit below the header row. It then draws the column headers and those
' rows, and stores the index of the last row drawn in RigaFinale. Headers and cells share one
' moving pen position, CurrentOrigin. StampaIntestazioneColonne leaves it just below the header
' row, which is where StampaPagina starts, so the header must be drawn first. Each cell's back
' color, font, fore color and alignment are taken from the grid, then the column, then the cell,
' and the later level wins when it is set.
Option Explicit On
Option Infer Off

Imports System.Data.OleDb
Imports System.Linq
Imports System.Drawing.Printing
Imports System.Drawing

Public Class ClsStampaDataGridView

    Public _Origin As Point
    ''' <summary>
    ''' Pen position for the next cell. Each cell moves it right by the cell width, and each row end
    ''' moves it back to Origin.X and down by the row height. The page and cell loops set it back to
    ''' Origin when they finish.
    ''' </summary>
    Private _CurrentOrigin As Point
    Private _DataGridView As DataGridView
    Private _FormatoFoglio As PaperSize
    Private _MarginiStampa As Margins
    Private _DocumentoStampa As PrintDocument

    ''' <summary>
    ''' Index of the last row drawn by the latest Draw call. That row was drawn, so the count is
    ''' inclusive.
    ''' </summary>
    Private _RigaFinale As Integer
    ''' <summary>
    ''' Index of the first row the next Draw call prints.
    ''' </summary>
    Private _RigaIniziale As Integer
    Private AltezzaPagina As Integer
    Private LarghezzaPagina As Integer
    ''' <summary>
    ''' Drawing origin. The constructor sets it to 10,10, and each Draw replaces it with the page
    ''' margins before CalcolaRigheperPagina reads OrigineY.
    ''' </summary>
    Private OrigineX As Integer
    Private OrigineY As Integer

    ''' <summary>
    ''' Draw reads this value but nothing in this class advances it, so the next page's first row
    ''' has to be set here before the next Draw call.
    ''' </summary>
    Friend Property RigaIniziale() As Integer
        Get
            Return _RigaIniziale
        End Get
        Set(ByVal Value As Integer)
            _RigaIniziale = Value
        End Set
    End Property

    Friend Property RigaFinale() As Integer
        Get
            Return _RigaFinale
        End Get
        Set(ByVal Value As Integer)
            _RigaFinale = Value
        End Set
    End Property

    Friend Property MarginiStampa() As Margins
        Get
            Return _MarginiStampa
        End Get
        Set(ByVal Value As Margins)
            _MarginiStampa = Value
        End Set
    End Property

    Friend Property FormatoFoglio() As PaperSize
        Get
            Return _FormatoFoglio
        End Get
        Set(ByVal Value As PaperSize)
            _FormatoFoglio = Value
        End Set
    End Property

    Friend Property DataGridView() As DataGridView
        Get
            Return _DataGridView
        End Get
        Set(ByVal msg As DataGridView)
            _DataGridView = msg
        End Set
    End Property

    Public Property CurrentOrigin() As Point
        Get
            Return _CurrentOrigin
        End Get
        Set(ByVal msg As Point)
            _CurrentOrigin = msg
        End Set
    End Property

    Public Property Origin() As Point
        Get
            Return _Origin
        End Get
        Set(ByVal msg As Point)
            _Origin = msg
        End Set
    End Property

    ''' <summary>
    ''' Keeps the grid to print. The 10,10 origin set here lasts only until Draw replaces it with
    ''' the page margins.
    ''' </summary>
    Public Sub New(ByVal dgv As DataGridView)

        OrigineX = 10
        OrigineY = 10

        DataGridView = dgv

    End Sub

    ''' <summary>
    ''' The grid's visible columns in the order the grid shows them, the columns every print loop
    ''' walks.
    ''' </summary>
    Private Function ColonneVisibili() As IEnumerable(Of DataGridViewColumn)
        Return DataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c As DataGridViewColumn) c.Visible).OrderBy(Function(c As DataGridViewColumn) c.DisplayIndex)
    End Function

    '--------------------------------------------------------------------------------------------

    Public Sub Draw(ByVal gr As PrintPageEventArgs)

        Dim riga As Integer
        Dim i, l, h, b, j As Integer
        Dim Formato As PageSettings

        riga = RigaIniziale
        j = 0
        h = 0

        Dim numerorighe As Integer = DataGridView.Rows.Count
        ' b starts at the first row. StampaPagina sets it, by reference, to the last row index,
        ' and Draw then stores that index in RigaFinale.
        b = riga
        Formato = gr.PageSettings

        AltezzaPagina = gr.PageSettings.Bounds.Height
        LarghezzaPagina = gr.PageSettings.Bounds.Width
        OrigineX = gr.PageSettings.Margins.Left
        OrigineY = gr.PageSettings.Margins.Top

        With Me
            ' Origin is the top-left corner of the printable area, offset from the page edge by
            ' the left and top margins. Every printed row starts again at its X.
            .Origin = New Point(OrigineX, OrigineY)
            .CurrentOrigin = .Origin
            i = 0

            'Calculus of the number of rows to print per page
            l = AltezzaPagina + OrigineY
            ' h comes back as the index of the last row that fits minus the first row, so this
            ' page covers rows riga through riga + h inclusive. When even the first row does not
            ' fit, h is -1 and no rows are drawn.
            CalcolaRigheperPagina(riga, Formato, h)

            'Print the column headers
            StampaIntestazioneColonne(gr)

            'Print the page
            StampaPagina(gr, riga, h, b)

            'Save the last row printed
            RigaFinale = b

        End With
    End Sub

    '--------------------------------------------------------------------------------------------

    Public Sub StampaIntestazioneColonne(ByVal gr As PrintPageEventArgs)

        ' CreateStringFormat returns a new StringFormat on each call, so setting trimming and
        ' wrapping here changes no other format.
        Dim sf As StringFormat = CreateStringFormat(DataGridView.ColumnHeadersDefaultCellStyle.Alignment)
        Dim fnt As Font = DataGridView.ColumnHeadersDefaultCellStyle.Font

        sf.Trimming = StringTrimming.EllipsisCharacter
        sf.FormatFlags = StringFormatFlags.NoWrap

        ' Header cells are placed side by side from CurrentOrigin, each using its own header cell
        ' width. The header text is taken from the grid-level header style only.
        For Each column As DataGridViewColumn In ColonneVisibili()

            Dim r As Rectangle = New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, column.HeaderCell.Size.Width, column.HeaderCell.Size.Height)

            Using br As New SolidBrush(DataGridView.ColumnHeadersDefaultCellStyle.BackColor)
                gr.Graphics.FillRectangle(br, r)
            End Using

            Using pn As New Pen(DataGridView.GridColor)
                gr.Graphics.DrawRectangle(pn, r)
            End Using

            Dim s As String = column.HeaderText
            Using br As New SolidBrush(DataGridView.ColumnHeadersDefaultCellStyle.ForeColor)
                gr.Graphics.DrawString(s, fnt, br, r, sf)
            End Using

            CurrentOrigin = New Point(CurrentOrigin.X + column.HeaderCell.Size.Width, CurrentOrigin.Y)

        Next
        ' Moves the pen back to the left edge and down by the header height. StampaPagina starts
        ' the first data row there, and CalcolaRigheperPagina counts its heights from the same
        ' offset.
        CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + DataGridView.ColumnHeadersHeight)

    End Sub

    '--------------------------------------------------------------------------------------------

    Private Function CreateStringFormat(ByVal alignment As DataGridViewContentAlignment) As StringFormat

        ' The vertical part of the alignment (Top, Middle, Bottom) goes to LineAlignment as Near,
        ' Center or Far, and the horizontal part (Left, Center, Right) goes to Alignment the same
        ' way. NotSet gives top-left. For example, MiddleRight gives Center and Far.
        Dim sf As StringFormat = New StringFormat

        Select Case alignment

            Case DataGridViewContentAlignment.BottomCenter

                sf.LineAlignment = StringAlignment.Far
                sf.Alignment = StringAlignment.Center

            Case DataGridViewContentAlignment.BottomLeft

                sf.LineAlignment = StringAlignment.Far
                sf.Alignment = StringAlignment.Near

            Case DataGridViewContentAlignment.BottomRight

                sf.LineAlignment = StringAlignment.Far
                sf.Alignment = StringAlignment.Far

            Case DataGridViewContentAlignment.MiddleCenter

                sf.LineAlignment = StringAlignment.Center
                sf.Alignment = StringAlignment.Center

            Case DataGridViewContentAlignment.MiddleLeft

                sf.LineAlignment = StringAlignment.Center
                sf.Alignment = StringAlignment.Near

            Case DataGridViewContentAlignment.MiddleRight

                sf.LineAlignment = StringAlignment.Center
                sf.Alignment = StringAlignment.Far

            Case DataGridViewContentAlignment.NotSet

                sf.LineAlignment = StringAlignment.Near
                sf.Alignment = StringAlignment.Near

            Case DataGridViewContentAlignment.TopCenter

                sf.LineAlignment = StringAlignment.Near
                sf.Alignment = StringAlignment.Center

            Case DataGridViewContentAlignment.TopLeft

                sf.LineAlignment = StringAlignment.Near
                sf.Alignment = StringAlignment.Near

            Case DataGridViewContentAlignment.TopRight

                sf.LineAlignment = StringAlignment.Near
                sf.Alignment = StringAlignment.Far

        End Select

        Return sf

    End Function

    '-------------------------------------------------------------------------------------------------------------------------------------

    Public Sub StampaCelle(ByVal gr As Graphics)

        ' Draws every row of the grid in one pass from CurrentOrigin, with no check against the
        ' page height. It receives only a Graphics object, not page settings.
        Dim s As String
        Dim sf As StringFormat
        Dim backColor As Color
        Dim foreColor As Color
        Dim fnt As Font

        For Each row As DataGridViewRow In DataGridView.Rows

            For Each column As DataGridViewColumn In ColonneVisibili()

                ' Cells are looked up by column.Index, the column's position in the collection.
                ' ColonneVisibili supplies the columns in DisplayIndex order, so the printed order
                ' follows the screen.
                Dim cell As DataGridViewCell = row.Cells(column.Index)
                Dim cx As Rectangle = New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, cell.Size.Width, cell.Size.Height)
                ' Rows with an even index take the grid's default back color and odd rows take the
                ' alternating one. A column or cell color then replaces it only when its ARGB
                ' value is not 0, which is the value Color.Empty gives, so an unset style falls
                ' through.
                backColor = DataGridView.AlternatingRowsDefaultCellStyle.BackColor

                If row.Index Mod 2 = 0 Then
                    backColor = DataGridView.DefaultCellStyle.BackColor
                End If

                If column.DefaultCellStyle.BackColor.ToArgb <> 0 Then
                    backColor = column.DefaultCellStyle.BackColor
                End If

                If cell.Style.BackColor.ToArgb <> 0 Then
                    backColor = cell.Style.BackColor
                End If

                Using br As New SolidBrush(backColor)
                    gr.FillRectangle(br, cx)
                End Using

                Using pn As New Pen(DataGridView.GridColor)
                    gr.DrawRectangle(pn, cx)
                End Using

                ' Font and fore color follow the same grid, column, cell order. A font counts as
                ' set when it is not Nothing.
                fnt = DataGridView.DefaultCellStyle.Font

                If column.DefaultCellStyle.Font IsNot Nothing Then
                    fnt = column.DefaultCellStyle.Font
                End If

                If cell.Style.Font IsNot Nothing Then
                    fnt = cell.Style.Font
                End If

                foreColor = DataGridView.DefaultCellStyle.ForeColor

                If column.DefaultCellStyle.ForeColor.ToArgb <> 0 Then
                    foreColor = column.DefaultCellStyle.ForeColor
                End If

                If cell.Style.ForeColor.ToArgb <> 0 Then
                    foreColor = cell.Style.ForeColor
                End If

                ' Alignment follows that order too, and NotSet at the column or cell level means
                ' the level above is kept.
                sf = CreateStringFormat(DataGridView.DefaultCellStyle.Alignment)

                If column.DefaultCellStyle.Alignment <> DataGridViewContentAlignment.NotSet Then
                    sf = CreateStringFormat(column.DefaultCellStyle.Alignment)
                End If

                If cell.Style.Alignment <> DataGridViewContentAlignment.NotSet Then
                    sf = CreateStringFormat(cell.Style.Alignment)
                End If

                ' Text stays on one line and is cut with an ellipsis when it is wider than the
                ' cell.
                sf.Trimming = StringTrimming.EllipsisCharacter
                sf.FormatFlags = StringFormatFlags.NoWrap

                s = cell.FormattedValue.ToString

                Using br As New SolidBrush(foreColor)
                    gr.DrawString(s, fnt, br, cx, sf)
                End Using

                CurrentOrigin = New Point(CurrentOrigin.X + cell.Size.Width, CurrentOrigin.Y)

            Next

            ' At the end of a row the pen goes back to the left edge and down by the row height.
            CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + row.Height)

        Next

        ' Leaves the pen at Origin for the next drawing call.
        CurrentOrigin = Origin

    End Sub

    '----------------------------------------------------------------------------------------------------------

    Private Sub CalcolaRigheperPagina(ByVal RigaIniziale As Integer, ByVal Formato As PageSettings, ByRef Numerorighe As Integer)

        ' Walks the rows from RigaIniziale, adding each row's height to y, and returns in
        ' Numerorighe the index of the last row that fits minus RigaIniziale. For example, with a
        ' limit of 1000, y starting at 125 and rows 30 high from row 0: row 29 would end at 1025,
        ' so r steps back to 28. Row 28 ends at 995, and Numerorighe is 28, which means 29 rows.
        Dim y, r, marginSuperiore As Integer
        Dim altezzaAreaStampa As Integer
        Dim altezzaRiga As Integer
        Dim i As Integer = 0
        Dim rw As DataGridViewRow

        marginSuperiore = Formato.Margins.Top
        y = OrigineY
        ' The limit is the page height minus the top margin while y starts at the top margin, so a
        ' gap the size of the top margin is kept at the bottom; Margins.Bottom is not read.
        ' Example: height 1100 and top 100 give a limit of 1000, with y starting at 100 plus
        ' ColumnHeadersHeight.
        altezzaAreaStampa = Formato.Bounds.Height - OrigineY
        altezzaRiga = 0
        r = RigaIniziale

        y += DataGridView.ColumnHeadersHeight

        ' Every row up to Rows.Count - 1 is measured; when all of them fit, r is brought back to
        ' Rows.Count - 1 after the loop.
        Do While r < DataGridView.Rows.Count

            rw = DataGridView.Rows(r)
            altezzaRiga = rw.Height
            y += altezzaRiga

            If y >= altezzaAreaStampa Then
                ' The row that crossed the limit is not printed, so r steps back to the last row
                ' that fit. When even the first row is too tall, r ends at RigaIniziale - 1.
                r = r - 1
                Exit Do
            End If

            r = r + 1

        Loop

        If r > DataGridView.Rows.Count - 1 Then
            r = DataGridView.Rows.Count - 1
        End If

        ' For example, with 10 rows, a start of 5 and all rows fitting, r leaves the loop at 10,
        ' is clamped to 9, and Numerorighe is 4.
        Numerorighe = r - RigaIniziale

    End Sub

    '------------------------------------------------------------------------------------------------------------------

    Public Sub StampaPagina(ByVal gr As Printing.PrintPageEventArgs, ByVal RigaIniziale As Integer, ByVal NumeroRighe As Integer, ByRef RigaFinale As Integer)

        Dim CorsoX As Integer
        Dim altezzaAreaStampa As Integer
        Dim CorsoY As Integer
        Dim r As Integer
        Dim s As String
        Dim sf As StringFormat
        Dim backColor As Color
        Dim foreColor As Color
        Dim fnt As Font

        altezzaAreaStampa = gr.PageSettings.Bounds.Height

        With Me

            CorsoY = .CurrentOrigin.Y
            CorsoX = altezzaAreaStampa
            ' RigaFinale is passed by reference and becomes the last row index drawn. Draw gets it
            ' back through this parameter, and the loop below includes that row.
            RigaFinale = RigaIniziale + NumeroRighe

            For r = RigaIniziale To RigaFinale

                ' Rows are drawn from the pen position that StampaIntestazioneColonne left, just
                ' below the header row.
                Dim row As DataGridViewRow = .DataGridView.Rows(r)

                For Each column As DataGridViewColumn In ColonneVisibili()

                    Dim cell As DataGridViewCell = row.Cells(column.Index)
                    Dim cx As Rectangle = New Rectangle(.CurrentOrigin.X, .CurrentOrigin.Y, cell.Size.Width, cell.Size.Height)
                    ' Back color, font, fore color and alignment are resolved as in StampaCelle:
                    ' the grid default first, then the column, then the cell.
                    backColor = .DataGridView.AlternatingRowsDefaultCellStyle.BackColor

                    If row.Index Mod 2 = 0 Then
                        backColor = .DataGridView.DefaultCellStyle.BackColor
                    End If

                    If column.DefaultCellStyle.BackColor.ToArgb <> 0 Then
                        backColor = column.DefaultCellStyle.BackColor
                    End If

                    If cell.Style.BackColor.ToArgb <> 0 Then
                        backColor = cell.Style.BackColor
                    End If

                    Using br As New SolidBrush(backColor)
                        gr.Graphics.FillRectangle(br, cx)
                    End Using

                    Using pn As New Pen(.DataGridView.GridColor)
                        gr.Graphics.DrawRectangle(pn, cx)
                    End Using

                    fnt = .DataGridView.DefaultCellStyle.Font

                    If column.DefaultCellStyle.Font IsNot Nothing Then
                        fnt = column.DefaultCellStyle.Font
                    End If

                    If cell.Style.Font IsNot Nothing Then
                        fnt = cell.Style.Font
                    End If

                    foreColor = .DataGridView.DefaultCellStyle.ForeColor

                    If column.DefaultCellStyle.ForeColor.ToArgb <> 0 Then
                        foreColor = column.DefaultCellStyle.ForeColor
                    End If

                    If cell.Style.ForeColor.ToArgb <> 0 Then
                        foreColor = cell.Style.ForeColor
                    End If

                    sf = CreateStringFormat(.DataGridView.DefaultCellStyle.Alignment)

                    If column.DefaultCellStyle.Alignment <> DataGridViewContentAlignment.NotSet Then
                        sf = CreateStringFormat(column.DefaultCellStyle.Alignment)
                    End If

                    If cell.Style.Alignment <> DataGridViewContentAlignment.NotSet Then
                        sf = CreateStringFormat(cell.Style.Alignment)
                    End If

                    sf.Trimming = StringTrimming.EllipsisCharacter
                    sf.FormatFlags = StringFormatFlags.NoWrap

                    s = cell.FormattedValue.ToString

                    Using br As New SolidBrush(foreColor)
                        gr.Graphics.DrawString(s, fnt, br, cx, sf)
                    End Using

                    .CurrentOrigin = New Point(.CurrentOrigin.X + cell.Size.Width, .CurrentOrigin.Y)

                Next
                If RigaFinale >= .DataGridView.Rows.Count Then
                    Exit For
                End If

                ' Moves the pen to the left edge of the next row, one row height lower.
                .CurrentOrigin = New Point(.Origin.X, .CurrentOrigin.Y + row.Height)

            Next
            ' Sets the pen back to Origin, so the next header or page starts at the top-left of
            ' the printable area.
            .CurrentOrigin = .Origin

        End With

    End Sub

End Class
