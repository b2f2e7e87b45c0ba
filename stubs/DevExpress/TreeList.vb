' Stand-in for DevExpress.XtraTreeList (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList.Nodes

    ''' <summary>
    ''' Level, ParentNode and Expanded are Friend fields in this stub, and a node has no Nodes
    ''' collection, while DevExpress exposes all of them publicly on TreeListNode.
    ''' </summary>
    Public Class TreeListNode
        Friend Values As Object()
        Friend ParentNode As TreeListNode
        Friend ReadOnly Children As New List(Of TreeListNode)
        Friend Level As Integer
        Friend Expanded As Boolean

        Public Property Tag As Object
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Friend Owner As TreeList
        Friend AbsoluteIndex As Integer
        Private _caption As String = ""

        Public Property Tag As Object

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Owner.Changed()
            End Set
        End Property

        ''' <summary>The column's place among the shown columns; setting it inserts the column there, -1 hides it.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return Owner.VisibleColumns.IndexOf(Me)
            End Get
            Set(value As Integer)
                Owner.VisibleColumns.Remove(Me)
                If value >= 0 Then Owner.VisibleColumns.Insert(Math.Min(value, Owner.VisibleColumns.Count), Me)
                Owner.Changed()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This stub has only Add and the indexer, while the DevExpress collection also has members
    ''' such as Count and Remove.
    ''' </summary>
    Public Class TreeListColumnCollection
        Private ReadOnly owner As TreeList
        Private ReadOnly list As New List(Of TreeListColumn)

        Friend Sub New(owner As TreeList)
            Me.owner = owner
        End Sub

        Public Function Add() As TreeListColumn
            Dim col As New TreeListColumn With {.Owner = owner, .AbsoluteIndex = list.Count}
            list.Add(col)
            Return col
        End Function

        Default Public ReadOnly Property Item(index As Integer) As TreeListColumn
            Get
                Return list(index)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    ''' <summary>
    ''' Unbound nodes under column headers; a node with children shows a box that expands or
    ''' collapses it (click the box, double-click the row, or press Right / Left).
    ''' </summary>
    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize
        Private Const Indent As Integer = 16
        ''' <summary>
        ''' The grid here is always read-only, while DevExpress TreeList cells can be edited unless
        ''' OptionsBehavior.Editable is turned off.
        ''' </summary>
        Private ReadOnly grid As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .AllowUserToResizeRows = False, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .MultiSelect = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, .BackgroundColor = SystemColors.Window}
        Private ReadOnly roots As New List(Of TreeListNode)
        Private lockCount As Integer
        Friend ReadOnly VisibleColumns As New List(Of TreeListColumn)

        Public ReadOnly Property Columns As TreeListColumnCollection

        Public Sub New()
            Columns = New TreeListColumnCollection(Me)
            Controls.Add(grid)
            AddHandler grid.CellPainting, AddressOf PaintCell
            AddHandler grid.CellMouseClick, Sub(s, e) If e.RowIndex >= 0 AndAlso e.ColumnIndex = FirstColumn() AndAlso e.X < NodeOf(e.RowIndex).Level * Indent + Indent Then Toggle(NodeOf(e.RowIndex))
            AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then Toggle(NodeOf(e.RowIndex))
            AddHandler grid.KeyDown, AddressOf GridKeyDown
        End Sub

        ''' <summary>The node of the row the user is on, Nothing when there is none.</summary>
        Public ReadOnly Property FocusedNode As TreeListNode
            Get
                ' FocusedNode can only be read in this stub, while DevExpress also lets code set
                ' it to move the focus.
                Return If(grid.CurrentRow Is Nothing, Nothing, NodeOf(grid.CurrentRow.Index))
            End Get
        End Property

        Public Sub BeginUpdate()
            lockCount += 1
        End Sub

        Public Sub EndUpdate()
            lockCount -= 1
            Changed()
        End Sub

        Public Sub BeginUnboundLoad()
            BeginUpdate()
        End Sub

        Public Sub EndUnboundLoad()
            EndUpdate()
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub

        ''' <summary>Adds a node holding one value for each column (by the order the columns were added); a Nothing parent makes a root.</summary>
        Public Function AppendNode(nodeData As Object, parentNode As TreeListNode) As TreeListNode
            Dim node As New TreeListNode With {.Values = If(TryCast(nodeData, Object()), {nodeData}), .ParentNode = parentNode}
            If parentNode Is Nothing Then
                roots.Add(node)
            Else
                node.Level = parentNode.Level + 1
                parentNode.Children.Add(node)
            End If
            Changed()
            Return node
        End Function

        Friend Sub Changed()
            If lockCount > 0 Then Return
            grid.Rows.Clear()
            grid.Columns.Clear()
            For Each col In VisibleColumns
                ' Columns cannot be sorted in this stub, while a DevExpress TreeList sorts on a
                ' header click by default.
                grid.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = col.Caption, .Tag = col, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Next
            If grid.Columns.Count = 0 Then Return
            Dim add As Action(Of TreeListNode, Boolean) = Nothing
            add = Sub(node, shown)
                      Dim cells = VisibleColumns.Select(Function(c) If(c.AbsoluteIndex < node.Values.Length, node.Values(c.AbsoluteIndex), "")).ToArray
                      Dim i = grid.Rows.Add(cells)
                      grid.Rows(i).Tag = node
                      grid.Rows(i).Cells(0).Style.Padding = New Padding(node.Level * Indent + Indent, 0, 0, 0)
                      grid.Rows(i).Visible = shown
                      For Each child In node.Children
                          add(child, shown AndAlso node.Expanded)
                      Next
                  End Sub
            For Each root In roots
                add(root, True)
            Next
        End Sub

        Private Function FirstColumn() As Integer
            Return If(grid.Columns.Count = 0, -1, grid.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex).First.Index)
        End Function

        Private Function NodeOf(rowIndex As Integer) As TreeListNode
            Return DirectCast(grid.Rows(rowIndex).Tag, TreeListNode)
        End Function

        Private Sub Toggle(node As TreeListNode)
            If node.Children.Count = 0 Then Return
            node.Expanded = Not node.Expanded
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Tag Is node)
            grid.CurrentCell = row.Cells(FirstColumn())
            For i = row.Index + 1 To grid.Rows.Count - 1
                Dim n = NodeOf(i)
                If n.Level <= node.Level Then Exit For
                Dim shown = True, p = n.ParentNode
                Do While p IsNot node.ParentNode
                    shown = shown AndAlso p.Expanded
                    p = p.ParentNode
                Loop
                grid.Rows(i).Visible = shown
            Next
            grid.InvalidateRow(row.Index)
        End Sub

        Private Sub GridKeyDown(sender As Object, e As KeyEventArgs)
            If grid.CurrentRow Is Nothing Then Return
            Dim node = NodeOf(grid.CurrentRow.Index)
            If (e.KeyCode = Keys.Right AndAlso Not node.Expanded) OrElse (e.KeyCode = Keys.Left AndAlso node.Expanded) Then
                Toggle(node)
                e.Handled = True
            End If
        End Sub

        Private Sub PaintCell(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex <> FirstColumn() Then Return
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            Dim node = NodeOf(e.RowIndex)
            If node.Children.Count > 0 Then
                Dim box As New Rectangle(e.CellBounds.X + node.Level * Indent + 3, e.CellBounds.Y + (e.CellBounds.Height - 9) \ 2, 8, 8)
                e.Graphics.FillRectangle(Brushes.White, box)
                e.Graphics.DrawRectangle(Pens.Gray, box)
                e.Graphics.DrawLine(Pens.Black, box.X + 2, box.Y + 4, box.X + 6, box.Y + 4)
                If Not node.Expanded Then e.Graphics.DrawLine(Pens.Black, box.X + 4, box.Y + 2, box.X + 4, box.Y + 6)
            End If
            e.Handled = True
        End Sub
    End Class

End Namespace
