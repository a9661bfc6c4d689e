' Stand-in for VBprinter.DGVprint, the outside DataGridView printing component that
' drabeDex uses but that cannot be had. Written from its callers alone (frmVehicle,
' frmOtherFee and their designers), so it has only the members they use. Print lays
' the grid's visible columns and rows out as a table on pages and prints them with
' System.Drawing.Printing.PrintDocument on the default printer. Settings the callers
' assign but that this simple layout does not need are kept but have no effect:
' AutoFormat, Columns, ColumnSpace, LastPageMode, PrintType.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class DGVprint
    Inherits Component

    ''' <summary>What is printed. Both kinds print the grid as a table.</summary>
    Public Enum mytype
        DateGridView
        表格打印
    End Enum

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(container As IContainer)
        MyBase.New()
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    Public Property PrintType As mytype = mytype.DateGridView
    Public Property DocuMentName As String = ""
    Public Property MainTitle As String = ""
    Public Property MainTitleFont As Font = New Font("黑体", 16.0F, FontStyle.Bold)
    Public Property SubTitle As String = ""
    Public Property SubTitleFont As Font = New Font("宋体", 12.0F)
    ''' <summary>Horizontal alignment of the titles.</summary>
    Public Property Alignment As StringAlignment = StringAlignment.Center
    Public Property PrintTitlePerPage As Boolean = True
    Public Property TableHeaderFont As Font = New Font("宋体", 10.0F)
    Public Property TableHeaderLeft As String
    Public Property TableHeaderMiddle As String
    Public Property TableHeaderRight As String
    Public Property TableFooterFont As Font = New Font("宋体", 10.0F)
    Public Property TableFooterLeft As String
    Public Property TableFooterMiddle As String
    Public Property TableFooterRight As String
    Public Property PageHeaderFont As Font = New Font("宋体", 9.0F)
    Public Property PageHeaderColor As Color = Color.Black
    Public Property PageHeaderLeft As String
    Public Property PageHeaderMiddle As String
    Public Property PageHeaderRight As String
    Public Property PageFooterFont As Font = New Font("宋体", 9.0F)
    Public Property PageFooterColor As Color = Color.Black
    Public Property PageFooterLeft As String
    Public Property PageFooterRight As String
    ''' <summary>Text colour of titles and cells.</summary>
    Public Property DefaultColor As Color = Color.Black
    Public Property GridColor As Color = Color.Black
    ''' <summary>Outer frame of the table, one "1"/"0" per side: left, top, right, bottom.</summary>
    Public Property Border As String = "1111"
    Public Property PrintBackColor As Boolean = True
    ''' <summary>When False, zero values print as empty cells.</summary>
    Public Property PrintZero As Boolean = False
    ''' <summary>Row height as a percentage of the text line height.</summary>
    Public Property LineSpace As Single = 100.0F
    ''' <summary>When True, cell text wraps and rows grow to fit it.</summary>
    Public Property AutoResizeRowHeight As Boolean = False
    ''' <summary>Shrink a table wider than the page to the page width.</summary>
    Public Property ZoomToPaperWidth As Boolean = True
    ''' <summary>Smallest font size (points) the table text is shrunk to.</summary>
    Public Property MinFontSize As Single = 6.0F
    Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
    Public Property PaperLandscape As Boolean = False
    ''' <summary>Page margins in tenths of a millimetre (the designers' 254 is one inch).</summary>
    Public Property PaperMargins As Margins = New Margins(254, 254, 254, 254)
    Public Property AutoFormat As Boolean = True
    Public Property Columns As Integer = 2
    Public Property ColumnSpace As Single = 50.0F
    Public Property FixedCols As Integer = 1
    Public Property LastPageMode As Boolean = True

    Private mCols As List(Of DataGridViewColumn)
    Private mRows As List(Of DataGridViewRow)
    Private mNextRow As Integer
    Private mPage As Integer
    Private mBand As Integer

    ''' <summary>Prints the grid. preview: True shows a print preview window first
    ''' (printing from there); False prints straight to the default printer.</summary>
    Public Sub Print(grid As DataGridView, preview As Boolean)
        If grid Is Nothing Then Return
        mCols = New List(Of DataGridViewColumn)
        ' (Columns.GetFirstColumn(Visible) returns Nothing under Mono, so sort by hand.)
        For Each c As DataGridViewColumn In grid.Columns
            If c.Visible Then mCols.Add(c)
        Next
        mCols.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))
        If mCols.Count = 0 Then Return
        mRows = New List(Of DataGridViewRow)
        For Each r As DataGridViewRow In grid.Rows
            If r.Visible AndAlso Not r.IsNewRow Then mRows.Add(r)
        Next
        Using doc As New PrintDocument()
            doc.DocumentName = If(Not String.IsNullOrEmpty(DocuMentName), DocuMentName,
                                  If(Not String.IsNullOrEmpty(MainTitle), MainTitle, "DGVprint"))
            Dim ps As PageSettings = doc.DefaultPageSettings
            For Each size As PaperSize In doc.PrinterSettings.PaperSizes
                If size.Kind = PaperKind Then ps.PaperSize = size : Exit For
            Next
            ps.Landscape = PaperLandscape
            If PaperMargins IsNot Nothing Then
                ps.Margins = New Margins(CInt(PaperMargins.Left / 2.54), CInt(PaperMargins.Right / 2.54),
                                         CInt(PaperMargins.Top / 2.54), CInt(PaperMargins.Bottom / 2.54))
            End If
            AddHandler doc.BeginPrint, Sub(s, e)
                                           mNextRow = 0
                                           mPage = 0
                                           mBand = 0
                                       End Sub
            AddHandler doc.PrintPage, AddressOf PrintPage
            If preview Then
                Using dlg As New PrintPreviewDialog()
                    dlg.Document = doc
                    dlg.WindowState = FormWindowState.Maximized
                    dlg.ShowDialog()
                End Using
            Else
                doc.Print()
            End If
        End Using
    End Sub

    Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
        Dim g As Graphics = e.Graphics
        Dim previewing As Boolean = DirectCast(sender, PrintDocument).PrintController.IsPreview
        If Not previewing AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' Mono (libgdiplus) places and sizes printed text in points, not 1/100 inch.
            ' The same Graphics serves every page there, so reset the scale first.
            g.ResetTransform()
            g.PageUnit = GraphicsUnit.Point
            g.ScaleTransform(0.72F, 0.72F)
        End If
        mPage += 1
        Dim area As RectangleF = e.MarginBounds
        Dim grid As DataGridView = mCols(0).DataGridView

        ' Column widths in 1/100 inch, shrunk to the page width when asked, but no further than
        ' MinFontSize allows. Columns that still don't fit go on later pages in bands, each band
        ' led by the first FixedCols columns.
        Dim all(mCols.Count - 1) As Single, sum As Single = 0
        For i As Integer = 0 To mCols.Count - 1
            all(i) = mCols(i).Width * 100.0F / 96.0F
            sum += all(i)
        Next
        Dim baseFont As Font = If(grid.DefaultCellStyle.Font, grid.Font)
        Dim zoom As Single = 1.0F
        If ZoomToPaperWidth AndAlso sum > area.Width Then
            zoom = Math.Max(area.Width / sum, Math.Min(1.0F, MinFontSize / baseFont.SizeInPoints))
        End If
        Dim bands As New List(Of List(Of Integer))
        Dim fixedCount As Integer = Math.Max(0, Math.Min(FixedCols, mCols.Count - 1))
        Dim nextCol As Integer = fixedCount
        Do
            Dim band As New List(Of Integer)(Enumerable.Range(0, fixedCount))
            Dim w As Single = band.Sum(Function(i) all(i) * zoom)
            Do While nextCol < mCols.Count AndAlso (band.Count = fixedCount OrElse w + all(nextCol) * zoom <= area.Width)
                band.Add(nextCol)
                w += all(nextCol) * zoom
                nextCol += 1
            Loop
            bands.Add(band)
        Loop While nextCol < mCols.Count
        Dim cols As List(Of Integer) = bands(mBand)
        Dim widths(cols.Count - 1) As Single, total As Single = 0
        For i As Integer = 0 To cols.Count - 1
            widths(i) = all(cols(i)) * zoom
            total += widths(i)
        Next
        Dim cellFont As Font = ScaledFont(baseFont, zoom)
        Dim headFont As Font = ScaledFont(If(grid.ColumnHeadersDefaultCellStyle.Font, grid.Font), zoom)

        ' Page header above, page footer below the margin area.
        Line3(g, PageHeaderLeft, PageHeaderMiddle, PageHeaderRight, PageHeaderFont, PageHeaderColor,
              area.Left, area.Top - PageHeaderFont.GetHeight(g) - 4, area.Width)
        Line3(g, PageFooterLeft, Nothing, PageFooterRight, PageFooterFont, PageFooterColor,
              area.Left, area.Bottom + 4, area.Width)

        Dim y As Single = area.Top
        Dim withTitle As Boolean = mPage = 1 OrElse PrintTitlePerPage
        If withTitle Then
            Dim fmt As New StringFormat With {.Alignment = Alignment}
            For Each t As Tuple(Of String, Font) In {Tuple.Create(MainTitle, MainTitleFont), Tuple.Create(SubTitle, SubTitleFont)}
                If String.IsNullOrEmpty(t.Item1) Then Continue For
                Dim h As Single = g.MeasureString(t.Item1, t.Item2, CInt(area.Width), fmt).Height
                Using b As New SolidBrush(DefaultColor)
                    g.DrawString(t.Item1, t.Item2, b, New RectangleF(area.Left, y, area.Width, h), fmt)
                End Using
                y += h + 6
            Next
            y = Line3(g, TableHeaderLeft, TableHeaderMiddle, TableHeaderRight, TableHeaderFont, DefaultColor, area.Left, y, area.Width)
        End If

        Dim top As Single = y
        Using pen As New Pen(GridColor, 1.0F)
            If withTitle Then
                Dim headers(cols.Count - 1) As String
                For i As Integer = 0 To cols.Count - 1
                    headers(i) = mCols(cols(i)).HeaderText
                Next
                y += DrawRow(g, pen, headers, Nothing, cols, headFont, area.Left, y, widths, StringAlignment.Center,
                             grid.ColumnHeadersDefaultCellStyle.BackColor, Single.MaxValue)
            End If
            Dim footerH As Single = TextHeight(g, TableFooterFont, TableFooterLeft, TableFooterMiddle, TableFooterRight)
            Dim first As Integer = mNextRow
            While mNextRow < mRows.Count
                Dim row As DataGridViewRow = mRows(mNextRow)
                Dim texts(cols.Count - 1) As String
                For i As Integer = 0 To cols.Count - 1
                    texts(i) = CellText(row.Cells(mCols(cols(i)).Index))
                Next
                Dim limit As Single = area.Bottom - y - If(mNextRow = mRows.Count - 1, footerH, 0)
                Dim h As Single = DrawRow(g, pen, texts, row, cols, cellFont, area.Left, y, widths, StringAlignment.Near,
                                          Color.Empty, If(mNextRow > first, limit, Single.MaxValue))
                If h < 0 Then Exit While ' does not fit: next page
                y += h
                mNextRow += 1
            End While
            ' Outer frame.
            Dim b As String = If(Border, "").PadRight(4, "0"c)
            If b(0) = "1"c Then g.DrawLine(pen, area.Left, top, area.Left, y)
            If b(1) = "1"c Then g.DrawLine(pen, area.Left, top, area.Left + total, top)
            If b(2) = "1"c Then g.DrawLine(pen, area.Left + total, top, area.Left + total, y)
            If b(3) = "1"c Then g.DrawLine(pen, area.Left, y, area.Left + total, y)
        End Using
        If mNextRow >= mRows.Count AndAlso mBand < bands.Count - 1 Then
            mBand += 1
            mNextRow = 0
        End If
        e.HasMorePages = mNextRow < mRows.Count
        If Not e.HasMorePages Then
            Line3(g, TableFooterLeft, TableFooterMiddle, TableFooterRight, TableFooterFont, DefaultColor, area.Left, y + 4, area.Width)
        End If
    End Sub

    ''' <summary>Draws one table row; returns its height, or -1 (drawing nothing) when it is taller than limit.</summary>
    Private Function DrawRow(g As Graphics, pen As Pen, texts() As String, row As DataGridViewRow, cols As List(Of Integer), font As Font,
                             x As Single, y As Single, widths() As Single, align As StringAlignment,
                             back As Color, limit As Single) As Single
        Dim fmt As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.Character}
        If Not AutoResizeRowHeight Then fmt.FormatFlags = StringFormatFlags.NoWrap
        Dim h As Single = font.GetHeight(g) * Math.Max(LineSpace, 50.0F) / 100.0F
        If AutoResizeRowHeight Then
            For i As Integer = 0 To texts.Length - 1
                h = Math.Max(h, g.MeasureString(texts(i), font, CInt(Math.Max(widths(i) - 8, 1))).Height)
            Next
        End If
        h += 8
        If h > limit Then Return -1
        For i As Integer = 0 To texts.Length - 1
            Dim cell As New RectangleF(x, y, widths(i), h)
            Dim style As DataGridViewCellStyle = If(row Is Nothing, Nothing, row.Cells(mCols(cols(i)).Index).InheritedStyle)
            Dim fill As Color = If(style Is Nothing, back, style.BackColor)
            If PrintBackColor AndAlso Not fill.IsEmpty AndAlso fill.ToArgb() <> Color.White.ToArgb() Then
                Using b As New SolidBrush(fill)
                    g.FillRectangle(b, cell)
                End Using
            End If
            fmt.Alignment = If(style Is Nothing, align, HorizontalOf(style.Alignment))
            Dim pad As Single = Math.Min(4.0F, widths(i) / 8)
            Dim inner As New RectangleF(x + pad, y, Math.Max(widths(i) - 2 * pad, 1), h)
            ' Text too wide for its cell keeps its beginning, whatever its alignment.
            If g.MeasureString(texts(i), font).Width > inner.Width Then fmt.Alignment = StringAlignment.Near
            Using b As New SolidBrush(DefaultColor)
                g.DrawString(texts(i), font, b, inner, fmt)
            End Using
            g.DrawLine(pen, x, y + h, x + widths(i), y + h)
            If i > 0 Then g.DrawLine(pen, x, y, x, y + h)
            x += widths(i)
        Next
        Return h
    End Function

    Private Function CellText(cell As DataGridViewCell) As String
        Dim v As Object = cell.Value
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
        If Not PrintZero AndAlso (TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse
                TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single) AndAlso Convert.ToDouble(v) = 0 Then Return ""
        Dim f As Object = cell.FormattedValue
        Return If(f Is Nothing, "", f.ToString())
    End Function

    Private Function HorizontalOf(a As DataGridViewContentAlignment) As StringAlignment
        Select Case a
            Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                Return StringAlignment.Center
            Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                Return StringAlignment.Far
            Case Else
                Return StringAlignment.Near
        End Select
    End Function

    Private Function ScaledFont(f As Font, zoom As Single) As Font
        If zoom >= 1.0F Then Return f
        Return New Font(f.FontFamily, Math.Max(f.SizeInPoints * zoom, MinFontSize), f.Style, GraphicsUnit.Point)
    End Function

    Private Function TextHeight(g As Graphics, font As Font, ParamArray texts() As String) As Single
        For Each t As String In texts
            If Not String.IsNullOrEmpty(t) Then Return font.GetHeight(g) + 4
        Next
        Return 0
    End Function

    ''' <summary>Draws left, middle and right texts on one line; returns y below it.</summary>
    Private Function Line3(g As Graphics, left As String, middle As String, right As String, font As Font,
                           color As Color, x As Single, y As Single, width As Single) As Single
        Dim h As Single = TextHeight(g, font, left, middle, right)
        If h = 0 Then Return y
        Using b As New SolidBrush(color)
            Dim aligns() As StringAlignment = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
            Dim texts() As String = {left, middle, right}
            For i As Integer = 0 To 2
                If String.IsNullOrEmpty(texts(i)) Then Continue For
                g.DrawString(texts(i), font, b, New RectangleF(x, y, width, h), New StringFormat With {.Alignment = aligns(i)})
            Next
        End Using
        Return y + h
    End Function
End Class
