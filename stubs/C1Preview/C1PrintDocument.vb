' Stand-in for C1.C1Preview.C1PrintDocument (ComponentOne), written from this program's calls.
' Reflow lays the document out as monospaced text: 12 characters per inch and 6 lines per inch
' (10 pt Courier), on pages of the page settings' paper, orientation and margins.
Imports System.Drawing.Printing

<Assembly: Runtime.CompilerServices.InternalsVisibleTo("SSTPreview")>

Namespace C1.C1Preview

    Public Class C1PageSettings
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property TopMargin As String = "1in"
        Public Property BottomMargin As String = "1in"
        Public Property LeftMargin As String = "1in"
        Public Property RightMargin As String = "1in"
    End Class

    Public Class PageLayout
        Public Property PageHeader As RenderObject
        Public Property PageFooter As RenderObject
        Public Property PageSettings As New C1PageSettings
    End Class

    Public Class PageLayouts
        Public Property [Default] As New PageLayout
    End Class

    Public Class C1PrintDocument
        Friend Const CharsPerInch As Single = 12, LinesPerInch As Single = 6

        Public ReadOnly Property Body As New RenderArea
        Public ReadOnly Property PageLayouts As New PageLayouts

        Public ReadOnly Property PageLayout As PageLayout
            Get
                Return PageLayouts.Default
            End Get
        End Property

        ' Set by Reflow: the text lines of each page, and the paper size and top-left margins in
        ' inches as the text reads.
        Friend Pages As List(Of String())
        Friend PageWidth, PageHeight, MarginLeft, MarginTop As Single

        ' What [PageNo] and [PageCount] become while a page header or footer is laid out.
        Private pageNo As String = "[PageNo]", pageCount As String = "[PageCount]"

        Private Class Block
            Public Lines As New List(Of String)
            Public Header As List(Of String)   ' the header rows of the table the block belongs to
            Public IsHeader As Boolean
        End Class

        Public Sub Clear()
            Body.Children.Clear()
            Pages = Nothing
        End Sub

        ''' <summary>
        ''' Reflow turns the document into plain text lines, and Style.FontSize, FontBold and
        ''' BackColor are not read anywhere in this layout, so they change nothing on the page,
        ''' whereas ComponentOne measures and draws each object with its font and colours.
        ''' </summary>
        Public Sub Reflow()
            Dim ps = PageLayout.PageSettings
            Dim w As Single = 8.5F, h As Single = 11.0F
            ' Only Letter and Number10Envelope have their own sizes here, so any other PaperKind
            ' is laid out on 8.5 by 11 inch paper, whereas ComponentOne uses the size of the paper
            ' kind given.
            If ps.PaperKind = PaperKind.Number10Envelope Then w = 4.125F : h = 9.5F
            If ps.Landscape Then Swap(w, h)
            Dim l = Inches(ps.LeftMargin), t = Inches(ps.TopMargin), r = Inches(ps.RightMargin), b = Inches(ps.BottomMargin)
            ' Text turned 90 degrees reads with the page turned a quarter clockwise, and it is laid
            ' out that way: the paper's sides and margins turn, and the table's columns become rows.
            If HasTurnedTable(Body) Then
                Swap(w, h)
                Dim ol = l : l = b : b = r : r = t : t = ol
            End If
            PageWidth = w : PageHeight = h : MarginLeft = l : MarginTop = t
            Dim cols = Math.Max(1, CInt(Math.Floor((w - l - r) * CharsPerInch)))
            Dim rows = Math.Max(1, CInt(Math.Floor((h - t - b) * LinesPerInch)))

            ' The header and footer are measured with the tokens unreplaced, their longest form.
            Dim room = Math.Max(1, rows - Flat(PageLayout.PageHeader, cols).Count - Flat(PageLayout.PageFooter, cols).Count)
            Dim bodies As New List(Of List(Of String)) From {New List(Of String)}
            Dim prev As Block = Nothing
            For Each blk In Lay(Body, cols)
                Dim pg = bodies(bodies.Count - 1)
                If pg.Count > 0 AndAlso pg.Count + blk.Lines.Count > room Then
                    pg = New List(Of String)
                    bodies.Add(pg)
                    If blk.Header IsNot Nothing AndAlso Not blk.IsHeader AndAlso prev IsNot Nothing AndAlso prev.Header Is blk.Header Then pg.AddRange(blk.Header)
                End If
                For Each ln In blk.Lines
                    If pg.Count >= room Then
                        pg = New List(Of String)
                        bodies.Add(pg)
                    End If
                    pg.Add(ln)
                Next
                prev = blk
            Next

            Pages = New List(Of String())
            For i = 0 To bodies.Count - 1
                pageNo = (i + 1).ToString : pageCount = bodies.Count.ToString
                Dim page = Flat(PageLayout.PageHeader, cols)
                page.AddRange(bodies(i))
                Dim foot = Flat(PageLayout.PageFooter, cols)
                While page.Count < rows - foot.Count
                    page.Add("")
                End While
                page.AddRange(foot)
                Pages.Add(page.ConvertAll(Function(s) s.TrimEnd()).ToArray())
            Next
            pageNo = "[PageNo]" : pageCount = "[PageCount]"
        End Sub

        Private Shared Sub Swap(Of T)(ByRef a As T, ByRef b As T)
            Dim x = a : a = b : b = x
        End Sub

        ' A length string such as ".125in", "0.5cm", "5mm" or "1pt", in inches.
        Private Shared Function Inches(s As String) As Single
            s = If(s, "").Trim().ToLowerInvariant()
            If s = "" Then Return 0
            Dim units = {"in", "cm", "mm", "pt"}, per = {1, 2.54F, 25.4F, 72.0F}
            For i = 0 To 3
                If s.EndsWith(units(i)) Then Return Single.Parse(s.Substring(0, s.Length - 2), Globalization.CultureInfo.InvariantCulture) / per(i)
            Next
            Return Single.Parse(s, Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Only a table whose TextAngle Mod 360 is exactly 90 counts. One such table anywhere in
        ''' the body turns the paper and margins of every page. Any other angle, and any angle set
        ''' on plain text, is ignored, whereas ComponentOne turns just the text, by the angle given.
        ''' </summary>
        Private Shared Function HasTurnedTable(o As RenderObject) As Boolean
            If TypeOf o Is RenderTable Then Return o.Style.TextAngle Mod 360 = 90
            If TypeOf o Is RenderArea Then Return DirectCast(o, RenderArea).Children.Exists(AddressOf HasTurnedTable)
            Return False
        End Function

        Private Function Flat(o As RenderObject, width As Integer) As List(Of String)
            Dim res As New List(Of String)
            For Each blk In Lay(o, width)
                res.AddRange(blk.Lines)
            Next
            Return res
        End Function

        Private Function Fill(text As String) As String
            Return If(text, "").Replace("[PageNo]", pageNo).Replace("[PageCount]", pageCount)
        End Function

        ' The object as blocks of lines; a page break may fall between blocks.
        Private Function Lay(o As RenderObject, width As Integer) As List(Of Block)
            Dim res As New List(Of Block)
            If o Is Nothing Then Return res
            Dim s = o.Style
            Dim edge As New Block
            ' Spacing is rounded to whole text lines at 6 to the inch, whereas ComponentOne keeps
            ' the exact space. For example, "0.5cm" is about 0.197 inch, or 1.18 lines, so it
            ' becomes one blank line.
            For i = 1 To CInt(Math.Round(Inches(s.Spacing.Top) * LinesPerInch))
                edge.Lines.Add("")
            Next
            ' A border of any positive width becomes one row of dashes across the whole width, and
            ' its colour and thickness are dropped. An object's own left and right borders are not
            ' drawn at all, whereas ComponentOne draws each side with its own width and colour.
            If s.Borders.Top IsNot Nothing AndAlso Inches(s.Borders.Top.Width) > 0 Then edge.Lines.Add(New String("-"c, width))
            res.Add(edge)
            If TypeOf o Is RenderText Then
                res.Add(New Block With {.Lines = Wrap(Fill(DirectCast(o, RenderText).Text), width, s.TextAlignHorz)})
            ElseIf TypeOf o Is RenderArea Then
                For Each c In DirectCast(o, RenderArea).Children
                    res.AddRange(Lay(c, width))
                Next
            ElseIf TypeOf o Is RenderTable Then
                res.AddRange(LayTable(DirectCast(o, RenderTable), width))
            End If
            edge = New Block
            If s.Borders.Bottom IsNot Nothing AndAlso Inches(s.Borders.Bottom.Width) > 0 Then edge.Lines.Add(New String("-"c, width))
            For i = 1 To CInt(Math.Round(Inches(s.Spacing.Bottom) * LinesPerInch))
                edge.Lines.Add("")
            Next
            res.Add(edge)
            res.RemoveAll(Function(x) x.Lines.Count = 0)
            Return res
        End Function

        ' Columns share the width equally, with one character between them that holds the vertical
        ' borders; a line between rows is drawn only where a cell has a border there. Rows are as
        ' high as their text; a cell spanning rows that is higher makes its last row higher.
        ' Each band of rows that no cell spans out of is one block.
        Private Function LayTable(t As RenderTable, width As Integer) As List(Of Block)
            Dim turned = t.Style.TextAngle Mod 360 = 90
            Dim nR = t.RowCount, nC = t.ColCount
            For Each c In t.CellMap.Values
                nR = Math.Max(nR, c.Row + Math.Max(1, c.SpanRows))
                nC = Math.Max(nC, c.Col + Math.Max(1, c.SpanCols))
            Next
            ' Each cell's place as the text reads: row, col, rows, cols, and borders top/right/bottom/left.
            Dim boxes As New List(Of Tuple(Of Integer(), LineDef(), TableCell))
            For Each c In t.CellMap.Values
                Dim sr = Math.Max(1, c.SpanRows), sc = Math.Max(1, c.SpanCols)
                Dim bd = c.Style.Borders
                If turned Then
                    boxes.Add(Tuple.Create({c.Col, nR - c.Row - sr, sc, sr}, {bd.Left, bd.Top, bd.Right, bd.Bottom}, c))
                Else
                    boxes.Add(Tuple.Create({c.Row, c.Col, sr, sc}, {bd.Top, bd.Right, bd.Bottom, bd.Left}, c))
                End If
            Next
            If turned Then Swap(nR, nC)
            Dim res As New List(Of Block)
            If nR = 0 Then Return res

            Dim x(nC) As Integer
            For j = 0 To nC
                x(j) = 1 + CInt(Math.Floor(j * (width - 1) / nC))
            Next
            Dim texts As New Dictionary(Of TableCell, List(Of String))
            Dim h(nR - 1) As Integer, ruled(nR) As Boolean, spanEnd(nR - 1) As Integer
            For k = 0 To nR - 1
                spanEnd(k) = k + 1
            Next
            For Each bx In boxes
                Dim p = bx.Item1
                texts(bx.Item3) = Wrap(Fill(bx.Item3.Text), x(p(1) + p(3)) - 1 - x(p(1)), bx.Item3.Style.TextAlignHorz)
                If p(2) = 1 Then h(p(0)) = Math.Max(h(p(0)), texts(bx.Item3).Count)
                If IsLine(bx.Item2(0)) Then ruled(p(0)) = True
                If IsLine(bx.Item2(2)) Then ruled(p(0) + p(2)) = True
                spanEnd(p(0)) = Math.Max(spanEnd(p(0)), p(0) + p(2))
            Next
            For Each bx In boxes
                Dim p = bx.Item1, have = 0
                For k = p(0) To p(0) + p(2) - 1
                    have += h(k) + If(k > p(0) AndAlso ruled(k), 1, 0)
                Next
                If texts(bx.Item3).Count > have Then h(p(0) + p(2) - 1) += texts(bx.Item3).Count - have
            Next
            ' top(k): first line of row k's rule (or of the row when it has none); start(k): of its text.
            Dim top(nR) As Integer, start(nR) As Integer, y = 0
            For k = 0 To nR
                top(k) = y
                If ruled(k) Then y += 1
                start(k) = y
                If k < nR Then y += h(k)
            Next

            Dim canvas(y - 1)() As Char
            For i = 0 To y - 1
                canvas(i) = New String(" "c, width).ToCharArray()
            Next
            Dim put = Sub(line As Integer, col As Integer, ch As Char)
                          If line < 0 OrElse line >= y OrElse col < 0 OrElse col >= width Then Return
                          Dim was = canvas(line)(col)
                          canvas(line)(col) = If((ch = "-"c AndAlso (was = "|"c OrElse was = "+"c)) OrElse (ch = "|"c AndAlso (was = "-"c OrElse was = "+"c)), "+"c, ch)
                      End Sub
            For Each bx In boxes
                Dim p = bx.Item1, b = bx.Item2, st = bx.Item3.Style
                Dim r0 = p(0), r1 = p(0) + p(2), c0 = p(1), c1 = p(1) + p(3)
                Dim lines = texts(bx.Item3), areaTop = start(r0), areaEnd = start(r1 - 1) + h(r1 - 1)
                Dim off = 0
                If st.TextAlignVert = AlignVertEnum.Bottom Then off = areaEnd - areaTop - lines.Count
                If st.TextAlignVert = AlignVertEnum.Center Then off = (areaEnd - areaTop - lines.Count) \ 2
                For i = 0 To lines.Count - 1
                    For j = 0 To Math.Min(lines(i).Length, x(c1) - 1 - x(c0)) - 1
                        put(areaTop + off + i, x(c0) + j, lines(i)(j))
                    Next
                Next
                For j = x(c0) - 1 To x(c1) - 1
                    If IsLine(b(0)) Then put(top(r0), j, "-"c)
                    If IsLine(b(2)) Then put(top(r1), j, "-"c)
                Next
                For i = If(ruled(r0), top(r0), start(r0)) To If(ruled(r1), top(r1), areaEnd - 1)
                    If IsLine(b(3)) Then put(i, x(c0) - 1, "|"c)
                    If IsLine(b(1)) Then put(i, x(c1) - 1, "|"c)
                Next
            Next

            Dim header As New List(Of String)
            Dim k0 = 0
            While k0 < nR
                Dim k1 = spanEnd(k0), k = k0
                While k < k1
                    k1 = Math.Max(k1, spanEnd(k))
                    k += 1
                End While
                Dim blk As New Block With {.Header = header, .IsHeader = Not turned}
                For k = k0 To k1 - 1
                    blk.IsHeader = blk.IsHeader AndAlso t.IsHeaderRow(k)
                Next
                For i = top(k0) To If(k1 = nR, y, top(k1)) - 1
                    blk.Lines.Add(New String(canvas(i)).TrimEnd())
                Next
                If blk.IsHeader Then header.AddRange(blk.Lines)
                res.Add(blk)
                k0 = k1
            End While
            If header.Count = 0 Then res.ForEach(Sub(bk) bk.Header = Nothing)
            Return res
        End Function

        Private Shared Function IsLine(d As LineDef) As Boolean
            Return d IsNot Nothing AndAlso Inches(d.Width) > 0
        End Function

        ' Breaks text into lines of at most width characters, at spaces where it can; "" gives no
        ' line, every line break of the text starts a new line.
        Private Shared Function Wrap(text As String, width As Integer, align As AlignHorzEnum) As List(Of String)
            Dim res As New List(Of String)
            If String.IsNullOrEmpty(text) Then Return res
            width = Math.Max(1, width)
            For Each para In text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbTab, " ").Split(CChar(vbLf))
                Dim lines As New List(Of String), cur = ""
                For Each word In para.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim wd = word
                    If cur <> "" AndAlso cur.Length + 1 + wd.Length <= width Then
                        cur &= " " & wd
                        Continue For
                    End If
                    If cur <> "" Then lines.Add(cur)
                    While wd.Length > width
                        lines.Add(wd.Substring(0, width))
                        wd = wd.Substring(width)
                    End While
                    cur = wd
                Next
                lines.Add(cur)
                For i = 0 To lines.Count - 1
                    res.Add(AlignLine(lines(i), width, align, i < lines.Count - 1))
                Next
            Next
            Return res
        End Function

        Private Shared Function AlignLine(s As String, width As Integer, align As AlignHorzEnum, wrapped As Boolean) As String
            Select Case align
                Case AlignHorzEnum.Right
                    Return s.PadLeft(width)
                Case AlignHorzEnum.Center
                    Return New String(" "c, (width - s.Length) \ 2) & s
                Case AlignHorzEnum.Justify
                    ' Lines that were broken are widened to the full width at their spaces.
                    Dim words = s.Split(" "c)
                    If Not wrapped OrElse words.Length < 2 Then Return s
                    Dim extra = width - s.Length, gaps = words.Length - 1
                    Dim sb As New System.Text.StringBuilder(words(0))
                    For i = 1 To gaps
                        sb.Append(" "c, 1 + extra \ gaps + If(i <= extra Mod gaps, 1, 0)).Append(words(i))
                    Next
                    Return sb.ToString()
            End Select
            Return s
        End Function
    End Class

End Namespace
