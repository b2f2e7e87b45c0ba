' Stand-in for the render objects and styles of C1.C1Preview (ComponentOne C1PrintDocument), written from this program's calls.
Imports System.Drawing

Namespace C1.C1Preview

    Public Enum AlignHorzEnum
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum AlignVertEnum
        Top
        Center
        Bottom
    End Enum

    ' A border line: its width as a length string ("1pt") and its colour.
    Public Class LineDef
        Public Shared ReadOnly Property [Default] As New LineDef("1pt", Color.Black)
        Public ReadOnly Property Width As String
        Public ReadOnly Property Color As Color

        Public Sub New(width As String, color As Color)
            Me.Width = width
            Me.Color = color
        End Sub
    End Class

    Public Class Borders
        Public Property Top As LineDef
        Public Property Bottom As LineDef
        Public Property Left As LineDef
        Public Property Right As LineDef

        Public WriteOnly Property All As LineDef
            Set(value As LineDef)
                Top = value : Bottom = value : Left = value : Right = value
            End Set
        End Property
    End Class

    ' Space above and below an object, as length strings ("0.5cm").
    Public Class Spacing
        Public Property Top As String
        Public Property Bottom As String
    End Class

    Public Class Style
        Public Property FontSize As Single = 10
        Public Property FontBold As Boolean
        Public Property TextAlignHorz As AlignHorzEnum = AlignHorzEnum.Left
        Public Property TextAlignVert As AlignVertEnum = AlignVertEnum.Top
        Public Property BackColor As Color = Color.Empty
        ' Degrees counter-clockwise; set on a table it turns the text of all its cells.
        Public Property TextAngle As Single
        Public ReadOnly Property Borders As New Borders
        Public ReadOnly Property Spacing As New Spacing
    End Class

    Public MustInherit Class RenderObject
        Public ReadOnly Property Style As New Style
    End Class

    Public Class RenderText
        Inherits RenderObject
        Public Property Text As String

        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    ' An empty paragraph: the program adds paragraphs without content.
    Public Class RenderParagraph
        Inherits RenderObject
    End Class

    ' Children are laid out one under the other.
    Public Class RenderArea
        Inherits RenderObject
        Public ReadOnly Property Children As New List(Of RenderObject)
    End Class

    Public Class TableCell
        Public Property Text As String
        Public Property SpanRows As Integer = 1
        Public Property SpanCols As Integer = 1
        Public ReadOnly Property Style As New Style
        Friend Row, Col As Integer
    End Class

    Public Class TableRowGroup
        ' Rows of a page-header group are printed again at the top of each page the table continues on.
        Public Property PageHeader As Boolean
        Friend Start, Count As Integer
    End Class

    Public Class TableRows
        Private ReadOnly table As RenderTable

        Friend Sub New(table As RenderTable)
            Me.table = table
        End Sub

        ' Inserts count empty rows before row index; the cells and row groups below move down.
        Public Sub Insert(index As Integer, count As Integer)
            Dim cells As New List(Of TableCell)(table.CellMap.Values)
            table.CellMap.Clear()
            For Each c In cells
                If c.Row >= index Then c.Row += count
                table.CellMap.Add(RenderTable.Key(c.Row, c.Col), c)
            Next
            For Each g In table.Groups
                If g.Start >= index Then g.Start += count
            Next
            table.RowCount = Math.Max(table.RowCount, index) + count
        End Sub
    End Class

    ' Cells(row, col) creates the cell when first addressed, and the table grows to hold it.
    Public Class RenderTable
        Inherits RenderObject
        Friend ReadOnly CellMap As New Dictionary(Of Long, TableCell)
        Friend ReadOnly Groups As New List(Of TableRowGroup)
        Friend RowCount, ColCount As Integer
        Public ReadOnly Property Rows As TableRows

        Public Sub New()
            Rows = New TableRows(Me)
        End Sub

        Friend Shared Function Key(row As Integer, col As Integer) As Long
            Return CLng(row) << 32 Or CLng(col)
        End Function

        Public ReadOnly Property Cells(row As Integer, col As Integer) As TableCell
            Get
                Dim c As TableCell = Nothing
                If Not CellMap.TryGetValue(Key(row, col), c) Then
                    c = New TableCell With {.Row = row, .Col = col}
                    CellMap.Add(Key(row, col), c)
                    RowCount = Math.Max(RowCount, row + 1)
                    ColCount = Math.Max(ColCount, col + 1)
                End If
                Return c
            End Get
        End Property

        Public ReadOnly Property RowGroups(start As Integer, count As Integer) As TableRowGroup
            Get
                Dim g = Groups.Find(Function(x) x.Start = start AndAlso x.Count = count)
                If g Is Nothing Then
                    g = New TableRowGroup With {.Start = start, .Count = count}
                    Groups.Add(g)
                End If
                Return g
            End Get
        End Property

        Friend Function IsHeaderRow(row As Integer) As Boolean
            Return Groups.Exists(Function(g) g.PageHeader AndAlso row >= g.Start AndAlso row < g.Start + g.Count)
        End Function
    End Class

End Namespace
