' Stand-in for DevExpress.XtraGrid (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    ''' <summary>A grid column over the field FieldName; hidden until Visible or a VisibleIndex is set.</summary>
    Public Class GridColumn
        Inherits Component
        Friend View As GridView
        Friend Index As Integer = -1
        Friend WidthValue As Integer = 75

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public ReadOnly Property OptionsColumn As New OptionsColumn

        Public Property Width As Integer
            Get
                Return WidthValue
            End Get
            Set(value As Integer)
                WidthValue = value
                If View IsNot Nothing Then View.ColumnsChanged()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return Index
            End Get
            Set(value As Integer)
                Index = value
                If View IsNot Nothing Then View.ColumnsChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return Index >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                VisibleIndex = If(value, Integer.MaxValue, -1)
            End Set
        End Property

        ''' <summary>The header: the field name split into words ("ContactName" gives "Contact Name").</summary>
        Friend ReadOnly Property Caption As String
            Get
                ' In this stub the caption is read-only and always derived from FieldName. In
                ' DevExpress, Caption is a public property the program can set, and only an empty
                ' caption falls back to one built from the field name.
                Dim sb As New System.Text.StringBuilder
                For i = 0 To FieldName.Length - 1
                    Dim c = FieldName(i)
                    If i > 0 AndAlso ((Char.IsUpper(c) AndAlso Not Char.IsUpper(FieldName(i - 1))) OrElse
                                      (Char.IsDigit(c) AndAlso Not Char.IsDigit(FieldName(i - 1)))) Then sb.Append(" "c)
                    sb.Append(c)
                Next
                Return sb.ToString
            End Get
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Friend View As GridView

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = View
            View.ColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Protected InitCount As Integer
        Private _grid As GridControl

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
                Rebuild()
            End Set
        End Property

        ''' <summary>Fills the grid control from this view when it is the grid's main view.</summary>
        Friend MustOverride Sub Rebuild()
        Public MustOverride Sub SaveLayoutToRegistry(path As String)
        Public MustOverride Sub RestoreLayoutFromRegistry(path As String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount -= 1
            If InitCount = 0 Then Rebuild()
        End Sub
    End Class

    Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        Friend Changed As Action
        Private _filterRow As Boolean
        Private _groupPanel As Boolean = True

        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _filterRow
            End Get
            Set(value As Boolean)
                _filterRow = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property ShowGroupPanel As Boolean
            Get
                Return _groupPanel
            End Get
            Set(value As Boolean)
                _groupPanel = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
    End Class

    ''' <summary>
    ''' The rows of the grid's BindingSource in a DataGridView, one column for each GridColumn with a
    ''' FieldName. The find panel, the auto filter row and grouping narrow and order the rows through
    ''' that BindingSource, keeping any Filter the program itself sets.
    ''' </summary>
    Public Class GridView
        Inherits BaseView
        Private ReadOnly filterBoxes As New Dictionary(Of GridColumn, TextBox)
        Private ReadOnly groups As New List(Of GridColumn)
        Private baseFilter As String = ""
        Private applied As String
        Private recheck As Boolean
        Private baseSort As String
        Private sorted As Boolean
        Private sortColumn As GridColumn
        Private sortDescending As Boolean

        Public ReadOnly Property Columns As New GridColumnCollection With {.View = Me}
        Public ReadOnly Property OptionsView As New GridOptionsView With {.Changed = AddressOf ShowPanels}
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization

        Private ReadOnly Property Active As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso InitCount = 0 AndAlso GridControl.InitCount = 0
            End Get
        End Property

        Private ReadOnly Property Source As BindingSource
            Get
                Return If(GridControl Is Nothing, Nothing, TryCast(GridControl.DataSource, BindingSource))
            End Get
        End Property

        Friend Sub ColumnsChanged()
            If Active Then Rebuild()
        End Sub

        Friend Overrides Sub Rebuild()
            If Not Active Then Return
            Dim dgv = GridControl.Grid
            Dim props = If(TypeOf GridControl.DataSource Is ITypedList, DirectCast(GridControl.DataSource, ITypedList).GetItemProperties(Nothing), Nothing)
            dgv.Columns.Clear()
            ' Columns are added in their shown order (grouped ones first, hidden ones last).
            Dim n = 0
            For Each col In Columns.Where(Function(x) x.FieldName <> "").OrderBy(Function(x) If(groups.Contains(x), -1, If(x.Visible, x.Index, Integer.MaxValue))).ToList
                Dim pd = If(props Is Nothing, Nothing, props.Find(col.FieldName, True))
                Dim type = If(pd Is Nothing, GetType(String), If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType))
                Dim c As DataGridViewColumn = If(type Is GetType(Boolean), New DataGridViewCheckBoxColumn, New DataGridViewTextBoxColumn)
                c.DataPropertyName = col.FieldName
                c.HeaderText = col.Caption
                c.Tag = col
                c.FillWeight = Math.Max(col.Width, 10)
                c.ReadOnly = Not col.OptionsColumn.AllowEdit
                c.SortMode = DataGridViewColumnSortMode.Programmatic
                If col Is sortColumn Then c.HeaderCell.SortGlyphDirection = If(sortDescending, SortOrder.Descending, SortOrder.Ascending)
                c.Visible = col.Visible
                If type Is GetType(Date) Then c.DefaultCellStyle.Format = "d"
                dgv.Columns.Add(c)
                If col.Visible Then col.Index = n : n += 1
            Next
            GridControl.ShowRows()
            ShowPanels()
        End Sub

        Private Shared Function GridColumns(dgv As DataGridView) As IEnumerable(Of DataGridViewColumn)
            Return dgv.Columns.Cast(Of DataGridViewColumn)()
        End Function

        Private Shared Function ColumnOf(c As DataGridViewColumn) As GridColumn
            Return DirectCast(c.Tag, GridColumn)
        End Function

        ''' <summary>Copies the user's column order, widths and visibility from the screen back to the GridColumns.</summary>
        Private Sub SyncFromGrid()
            If Not Active Then Return
            Dim n = 0
            For Each c In GridColumns(GridControl.Grid).OrderBy(Function(x) x.DisplayIndex).ThenBy(Function(x) x.Index)
                Dim col = ColumnOf(c)
                col.Index = If(c.Visible, n, -1)
                If c.Visible Then n += 1
                col.WidthValue = c.Width
            Next
        End Sub

        Friend Sub SourceChanging()
            If Active AndAlso GridControl.Grid.Columns.Count > 0 Then SyncFromGrid()
        End Sub

        Private Sub ShowPanels()
            If Not Active Then Return
            GridControl.GroupPanel.Visible = OptionsView.ShowGroupPanel
            GridControl.FilterRow.Visible = OptionsView.ShowAutoFilterRow
            If Not OptionsView.ShowAutoFilterRow Then
                For Each box In filterBoxes.Values
                    box.Text = ""
                Next
            End If
            LayoutFilterRow()
            ShowGroups()
        End Sub

#Region "Find panel and filter row"
        Public ReadOnly Property IsFindPanelVisible As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.FindPanel.Visible
            End Get
        End Property

        Public Sub ShowFindPanel()
            GridControl.FindPanel.Visible = True
            GridControl.FindBox.Focus()
        End Sub

        Public Sub HideFindPanel()
            GridControl.FindBox.Text = ""
            GridControl.FindPanel.Visible = False
        End Sub

        ''' <summary>Puts one box above each shown column; typing in it keeps the rows whose value starts with the text.</summary>
        Friend Sub LayoutFilterRow()
            If Not Active OrElse Not OptionsView.ShowAutoFilterRow Then Return
            Dim dgv = GridControl.Grid
            Dim x = If(dgv.RowHeadersVisible, dgv.RowHeadersWidth, 0) - dgv.HorizontalScrollingOffset
            For Each box In filterBoxes.Values
                box.Visible = False
            Next
            For Each c In GridColumns(dgv).Where(Function(v) v.Visible).OrderBy(Function(v) v.DisplayIndex).ThenBy(Function(v) v.Index)
                Dim col = ColumnOf(c), box As TextBox = Nothing
                If Not filterBoxes.TryGetValue(col, box) Then
                    box = New TextBox With {.BorderStyle = BorderStyle.FixedSingle}
                    AddHandler box.TextChanged, Sub() ApplyFilter()
                    filterBoxes(col) = box
                    GridControl.FilterRow.Controls.Add(box)
                End If
                box.Bounds = New Rectangle(x + 1, 1, Math.Max(c.Width - 2, 1), GridControl.FilterRow.Height - 2)
                box.Visible = True
                x += c.Width
            Next
        End Sub

        Private Shared Function LikeText(text As String) As String
            Dim sb As New System.Text.StringBuilder
            For Each ch In text
                Select Case ch
                    Case "'"c : sb.Append("''")
                    Case "["c, "]"c, "*"c, "%"c : sb.Append("["c).Append(ch).Append("]"c)
                    Case Else : sb.Append(ch)
                End Select
            Next
            Return sb.ToString
        End Function

        ''' <summary>The grid's own filter: each find word in some shown column, each filter-row text at the start of its column.</summary>
        Private Function GridFilter() As String
            Dim props = DirectCast(GridControl.DataSource, ITypedList).GetItemProperties(Nothing)
            Dim known = Function(c As GridColumn) props.Find(c.FieldName, True) IsNot Nothing
            Dim cond = Function(c As GridColumn, pattern As String) "CONVERT([" & c.FieldName & "], 'System.String') LIKE '" & pattern & "'"
            Dim parts As New List(Of String)
            Dim shown = Columns.Where(Function(c) c.Visible AndAlso known(c)).ToList
            For Each word In GridControl.FindBox.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                If shown.Count > 0 Then parts.Add("(" & String.Join(" OR ", shown.Select(Function(c) cond(c, "%" & LikeText(word) & "%"))) & ")")
            Next
            For Each kv In filterBoxes
                ' In this stub every filter-row text matches as a text prefix, on number and date
                ' columns too. In DevExpress, the default auto filter condition compares non-text
                ' columns for equality.
                If kv.Value.Text <> "" AndAlso kv.Key.Visible AndAlso known(kv.Key) Then parts.Add(cond(kv.Key, LikeText(kv.Value.Text) & "%"))
            Next
            Return String.Join(" AND ", parts)
        End Function

        ''' <summary>Sets the BindingSource's Filter to the program's own filter joined with the grid's.</summary>
        Friend Sub ApplyFilter()
            Dim bs = Source
            If bs Is Nothing OrElse Not Active Then Return
            Dim current = If(bs.Filter, "")
            If applied Is Nothing OrElse current <> applied Then baseFilter = current
            Dim mine = GridFilter()
            Dim composed = If(mine = "", baseFilter, If(baseFilter = "", mine, "(" & baseFilter & ") AND " & mine))
            applied = composed
            If current = composed Then Return
            ' Mono's CurrencyManager drops the list reset when its position lies beyond the
            ' narrowed list, so the position goes to the first row first and back afterwards.
            Dim item = bs.Current
            If bs.Count > 0 Then bs.Position = 0
            bs.Filter = If(composed = "", Nothing, composed)
            If item IsNot Nothing AndAlso bs.IndexOf(item) > 0 Then bs.Position = bs.IndexOf(item)
        End Sub

        ''' <summary>When the program replaces the Filter while the grid filters too, the grid's part is joined again.</summary>
        Friend Sub SourceListChanged(e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.Reset OrElse applied Is Nothing OrElse recheck OrElse Not Active Then Return
            ' The BindingSource takes the new Filter only after this event, so it is compared later.
            recheck = True
            GridControl.BeginInvoke(New Action(Sub()
                                                   recheck = False
                                                   If Source IsNot Nothing AndAlso If(Source.Filter, "") <> applied AndAlso GridFilter() <> "" Then ApplyFilter()
                                               End Sub))
        End Sub
#End Region

#Region "Grouping and column menu"
        Private Sub ShowGroups()
            Dim panel = GridControl.GroupPanel
            panel.Controls.Clear()
            If groups.Count = 0 Then
                panel.Controls.Add(New Label With {.AutoSize = True, .ForeColor = SystemColors.ControlText, .Margin = New Padding(6),
                    .Text = "Right-click a column header to group by that column"})
            End If
            For Each col In groups
                Dim b As New Button With {.Text = col.Caption & "  x", .AutoSize = True, .FlatStyle = FlatStyle.Flat}
                AddHandler b.Click, Sub() Group(col, False)
                panel.Controls.Add(b)
            Next
        End Sub

        ''' <summary>Grouped columns come first, the rows are sorted by them and a value repeated from the row above is left blank.</summary>
        Private Sub Group(col As GridColumn, add As Boolean)
            ' In this stub, grouping only sorts the rows and blanks repeated values. DevExpress
            ' instead shows group rows that can be expanded and collapsed.
            If Source Is Nothing Then Return
            SyncFromGrid()
            If add Then groups.Add(col) Else groups.Remove(col)
            ApplySort()
            Rebuild()
        End Sub

        ''' <summary>A left click on a header sorts by that column, a second click the other way round.</summary>
        Friend Sub SortBy(column As DataGridViewColumn)
            Dim col = ColumnOf(column)
            sortDescending = sortColumn Is col AndAlso Not sortDescending
            sortColumn = col
            ApplySort()
        End Sub

        ''' <summary>Sorts the BindingSource by the grouped columns, then the clicked one; with neither its own Sort comes back.</summary>
        Private Sub ApplySort()
            Dim bs = Source
            If bs Is Nothing Then Return
            Dim parts = groups.Select(Function(g) g.FieldName).ToList
            If sortColumn IsNot Nothing AndAlso Not groups.Contains(sortColumn) Then parts.Add(sortColumn.FieldName & If(sortDescending, " DESC", ""))
            If parts.Count > 0 AndAlso Not sorted Then baseSort = bs.Sort
            sorted = parts.Count > 0
            bs.Sort = If(sorted, String.Join(", ", parts), baseSort)
            For Each c In GridColumns(GridControl.Grid)
                c.HeaderCell.SortGlyphDirection = If(c.Tag IsNot sortColumn, SortOrder.None, If(sortDescending, SortOrder.Descending, SortOrder.Ascending))
            Next
        End Sub

        Friend Sub FormatCell(e As DataGridViewCellFormattingEventArgs)
            If groups.Count = 0 OrElse e.RowIndex < 1 Then Return
            Dim dgv = GridControl.Grid
            Dim col = ColumnOf(dgv.Columns(e.ColumnIndex))
            Dim depth = groups.IndexOf(col)
            If depth < 0 Then Return
            For i = 0 To depth
                Dim ci = GridColumns(dgv).First(Function(c) c.Tag Is groups(i)).Index
                If Not Object.Equals(dgv.Rows(e.RowIndex).Cells(ci).Value, dgv.Rows(e.RowIndex - 1).Cells(ci).Value) Then Return
            Next
            e.Value = ""
            e.FormattingApplied = True
        End Sub

        Friend Sub ShowColumnMenu(column As DataGridViewColumn)
            Dim col = ColumnOf(column)
            Dim menu As New ContextMenuStrip
            If OptionsCustomization.AllowGroup Then
                Dim grouped = groups.Contains(col)
                menu.Items.Add(If(grouped, "Ungroup", "Group By This Column"), Nothing, Sub() Group(col, Not grouped))
                menu.Items.Add(New ToolStripSeparator)
            End If
            For Each c In Columns.Where(Function(x) x.FieldName <> "" AndAlso x.OptionsColumn.ShowInCustomizationForm)
                Dim item As New ToolStripMenuItem(c.Caption) With {.Checked = c.Visible}
                Dim target = c
                AddHandler item.Click, Sub()
                                           SyncFromGrid()
                                           target.Visible = Not target.Visible
                                       End Sub
                menu.Items.Add(item)
            Next
            menu.Show(Cursor.Position)
        End Sub
#End Region

#Region "Layout in the registry"
        ''' <summary>
        ''' Stores each column's place among the shown columns (-1 hidden), width, place among the grouped
        ''' columns (-1 none) and sort (empty, or whether descending) under HKEY_CURRENT_USER\path.
        ''' </summary>
        Public Overrides Sub SaveLayoutToRegistry(path As String)
            ' In this stub the layout is one comma-separated value per column, holding only its
            ' place, width, grouping and sort. DevExpress also saves the view's filter and other
            ' view settings, which this stub neither writes nor restores.
            SyncFromGrid()
            Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(path)
                For Each col In Columns
                    key.SetValue(If(col.Name = "", col.FieldName, col.Name), col.Index & "," & col.Width & "," & groups.IndexOf(col) & "," & If(col Is sortColumn, sortDescending.ToString, ""))
                Next
            End Using
        End Sub

        Public Overrides Sub RestoreLayoutFromRegistry(path As String)
            Dim grouped As New SortedList(Of Integer, GridColumn)
            Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(path)
                If key Is Nothing Then Return
                For Each col In Columns
                    Dim parts = Convert.ToString(key.GetValue(If(col.Name = "", col.FieldName, col.Name), "")).Split(","c)
                    If parts.Length <> 4 Then Continue For
                    col.Index = CInt(parts(0))
                    col.WidthValue = CInt(parts(1))
                    If CInt(parts(2)) >= 0 Then grouped.Add(CInt(parts(2)), col)
                    If parts(3) <> "" Then sortColumn = col : sortDescending = CBool(parts(3))
                Next
            End Using
            groups.AddRange(grouped.Values)
            Rebuild()
            ApplySort()
        End Sub
#End Region
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>Shows its MainView over DataSource, with the find panel, group panel and filter row above the rows.</summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize
        Friend InitCount As Integer
        Friend ReadOnly Grid As New DataGridView With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .AllowUserToOrderColumns = True, .VirtualMode = True, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, .RowHeadersWidth = 24, .BorderStyle = BorderStyle.None,
            .BackgroundColor = SystemColors.Window}
        Friend ReadOnly FindPanel As New Panel With {.Dock = DockStyle.Top, .Height = 30, .Visible = False}
        Friend ReadOnly FindBox As New TextBox With {.Location = New Point(56, 5), .Width = 240}
        Friend ReadOnly GroupPanel As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30, .BackColor = SystemColors.ControlLight}
        Friend ReadOnly FilterRow As New Panel With {.Dock = DockStyle.Top, .Height = 22, .Visible = False}
        Private _source As Object
        Private _view As BaseView
        Private syncing As Boolean
        Private announcedRow As Object
        Private announcedPosition As Integer = -1
        Private table As System.Data.DataTable

        ''' <summary>
        ''' In this stub the menu manager is stored and never read, whereas DevExpress uses it to
        ''' display the grid's menus.
        ''' </summary>
        Public Property MenuManager As Object
        Public ReadOnly Property ViewCollection As New ViewCollection

        Public Sub New()
            Dim close As New Button With {.Text = "x", .Location = New Point(4, 4), .Size = New Size(22, 22), .FlatStyle = FlatStyle.Flat}
            Dim find As New Button With {.Text = "Find", .Location = New Point(302, 4), .Size = New Size(60, 23)}
            Dim clear As New Button With {.Text = "Clear", .Location = New Point(366, 4), .Size = New Size(60, 23)}
            AddHandler close.Click, Sub() If TypeOf _view Is GridView Then DirectCast(_view, GridView).HideFindPanel()
            AddHandler find.Click, Sub() View(Sub(v) v.ApplyFilter())
            AddHandler clear.Click, Sub() FindBox.Text = ""
            AddHandler FindBox.TextChanged, Sub() View(Sub(v) v.ApplyFilter())
            FindPanel.Controls.AddRange({close, New Label With {.Text = "Find:", .Location = New Point(28, 8), .AutoSize = True}, FindBox, find, clear})
            Controls.AddRange({Grid, FilterRow, GroupPanel, FindPanel})
            AddHandler Grid.ColumnWidthChanged, Sub() View(Sub(v) v.LayoutFilterRow())
            AddHandler Grid.ColumnDisplayIndexChanged, Sub() View(Sub(v) v.LayoutFilterRow())
            AddHandler Grid.Scroll, Sub() View(Sub(v) v.LayoutFilterRow())
            AddHandler Grid.SizeChanged, Sub() View(Sub(v) v.LayoutFilterRow())
            AddHandler Grid.CellFormatting, Sub(s, e) View(Sub(v) v.FormatCell(e))
            AddHandler Grid.CellValueNeeded, AddressOf CellValueNeeded
            AddHandler Grid.CellValuePushed, AddressOf CellValuePushed
            AddHandler Grid.CurrentCellChanged, AddressOf CurrentCellChanged
            AddHandler Grid.ColumnHeaderMouseClick,
                Sub(s, e)
                    If e.Button = MouseButtons.Right Then View(Sub(v) v.ShowColumnMenu(Grid.Columns(e.ColumnIndex)))
                    If e.Button = MouseButtons.Left Then View(Sub(v) v.SortBy(Grid.Columns(e.ColumnIndex)))
                End Sub
        End Sub

        Private Sub View(work As Action(Of GridView))
            Dim v = TryCast(_view, GridView)
            If v IsNot Nothing Then work(v)
        End Sub

        ''' <summary>
        ''' Only a BindingSource gets rows in this stub; any other data source, such as a DataTable
        ''' or a list set directly, leaves the grid with zero rows. DevExpress binds to those
        ''' sources as well.
        ''' </summary>
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                View(Sub(v) v.SourceChanging())
                Dim old = TryCast(_source, BindingSource)
                If old IsNot Nothing Then
                    RemoveHandler old.ListChanged, AddressOf SourceListChanged
                    RemoveHandler old.PositionChanged, AddressOf ShowPosition
                End If
                _source = value
                Dim bs = TryCast(_source, BindingSource)
                If bs IsNot Nothing Then
                    AddHandler bs.ListChanged, AddressOf SourceListChanged
                    AddHandler bs.PositionChanged, AddressOf ShowPosition
                End If
                If _view IsNot Nothing Then _view.Rebuild()
                ShowRows()
            End Set
        End Property

        ''' <summary>
        ''' The rows are drawn from the list one item a row (the grid's virtual mode), and the focused
        ''' row and the list's position follow each other; the grid itself never binds to the list.
        ''' </summary>
        Friend Sub ShowRows()
            Dim bs = TryCast(_source, BindingSource)
            ' Rows with none focused get the first one focused, which moves the list there too.
            If bs IsNot Nothing AndAlso bs.Count > 0 AndAlso bs.Position < 0 Then bs.Position = 0
            Dim view = If(bs Is Nothing, Nothing, TryCast(bs.List, System.Data.DataView))
            If view IsNot Nothing AndAlso view.Table IsNot table Then
                If table IsNot Nothing Then RemoveHandler table.ColumnChanged, AddressOf FieldWritten
                table = view.Table
                AddHandler table.ColumnChanged, AddressOf FieldWritten
            End If
            syncing = True
            Try
                Grid.RowCount = If(bs Is Nothing OrElse Grid.Columns.Count = 0, 0, bs.Count)
                Grid.Invalidate()
            Finally
                syncing = False
            End Try
            ShowPosition(Nothing, Nothing)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler Application.Idle, AddressOf CheckRows
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler Application.Idle, AddressOf CheckRows
            MyBase.OnHandleDestroyed(e)
        End Sub

        ''' <summary>
        ''' Under Mono a list change can miss the grid: when a PositionChanged handler fails during
        ''' a refill, the list swallows the error and tells no one else. So when idle, the rows are
        ''' matched to the list again. Mono's CurrencyManager also moves to another item without a
        ''' PositionChanged when the current item is removed or a new Filter leaves its position past
        ''' the end; then its Refresh announces the item to the bindings and to the program.
        ''' </summary>
        Private Sub CheckRows(sender As Object, e As EventArgs)
            Dim bs = TryCast(_source, BindingSource)
            If bs Is Nothing OrElse Grid.Columns.Count = 0 Then Return
            If Grid.RowCount <> bs.Count OrElse (bs.Count > 0 AndAlso bs.Position < 0) Then ShowRows()
            If bs.Position < 0 OrElse bs.Position >= bs.Count Then Return
            If bs.Position = announcedPosition AndAlso RowOf(bs.Current) Is announcedRow Then Return
            announcedPosition = bs.Position
            announcedRow = RowOf(bs.Current)
            bs.CurrencyManager.Refresh()
        End Sub

        Private Shared Function RowOf(item As Object) As Object
            Dim drv = TryCast(item, System.Data.DataRowView)
            Return If(drv Is Nothing, item, drv.Row)
        End Function

        ''' <summary>
        ''' A field that code writes into a new row, or into a row not in an edit, tells Mono's
        ''' CurrencyManager nothing, so the rows are drawn again and the current row's bindings read it.
        ''' </summary>
        Private Sub FieldWritten(sender As Object, e As System.Data.DataColumnChangeEventArgs)
            Dim bs = TryCast(_source, BindingSource)
            Grid.Invalidate()
            If bs Is Nothing OrElse bs.Position < 0 OrElse bs.Position >= bs.Count OrElse RowOf(bs.Current) IsNot e.Row Then Return
            For Each b As Binding In bs.CurrencyManager.Bindings
                b.ReadValue()
            Next
        End Sub

        Private Sub ShowPosition(sender As Object, e As EventArgs)
            Dim bs = TryCast(_source, BindingSource)
            If sender IsNot Nothing AndAlso bs IsNot Nothing AndAlso bs.Position >= 0 AndAlso bs.Position < bs.Count Then
                announcedPosition = bs.Position
                announcedRow = RowOf(bs.Current)
            End If
            Dim col = Grid.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Visible)
            If bs Is Nothing OrElse col Is Nothing OrElse bs.Position < 0 OrElse bs.Position >= Grid.RowCount Then Return
            If Grid.CurrentCell IsNot Nothing AndAlso Grid.CurrentCell.RowIndex = bs.Position Then Return
            syncing = True
            Try
                Grid.CurrentCell = Grid(col.Index, bs.Position)
            Finally
                syncing = False
            End Try
        End Sub

        Private Function Field(column As Integer) As PropertyDescriptor
            Return DirectCast(_source, BindingSource).GetItemProperties(Nothing).Find(Grid.Columns(column).DataPropertyName, True)
        End Function

        Private Sub CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim bs = TryCast(_source, BindingSource)
            If bs Is Nothing OrElse e.RowIndex >= bs.Count OrElse Field(e.ColumnIndex) Is Nothing Then Return
            Dim value = Field(e.ColumnIndex).GetValue(bs(e.RowIndex))
            e.Value = If(TypeOf value Is DBNull, Nothing, value)
        End Sub

        Private Sub CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim bs = TryCast(_source, BindingSource)
            If bs Is Nothing OrElse e.RowIndex >= bs.Count OrElse Field(e.ColumnIndex) Is Nothing Then Return
            Field(e.ColumnIndex).SetValue(bs(e.RowIndex), If(e.Value, DBNull.Value))
        End Sub

        Private Sub CurrentCellChanged(sender As Object, e As EventArgs)
            Dim bs = TryCast(_source, BindingSource)
            If syncing OrElse bs Is Nothing OrElse Grid.CurrentCell Is Nothing Then Return
            If bs.Position <> Grid.CurrentCell.RowIndex AndAlso Grid.CurrentCell.RowIndex < bs.Count Then bs.Position = Grid.CurrentCell.RowIndex
        End Sub

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            View(Sub(v) v.SourceListChanged(e))
            ShowRows()
        End Sub

        Public Property MainView As BaseView
            Get
                Return _view
            End Get
            Set(value As BaseView)
                _view = value
                If _view IsNot Nothing Then _view.GridControl = Me
            End Set
        End Property

        ''' <summary>
        ''' Always True in this stub, whereas DevExpress reports True only when its printing library
        ''' is available.
        ''' </summary>
        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' Shows the shown rows and columns as pages (letter size at 100 dots an inch, the columns
        ''' scaled to the page width) in a preview window whose Print button sends them to a printer.
        ''' </summary>
        Public Sub ShowPrintPreview()
            ' In this stub the pages are drawn as bitmaps and shown in a plain form. DevExpress
            ' builds the preview through its printing library and its own preview window.
            Dim cols = Grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ThenBy(Function(c) c.Index).ToList
            Dim total = Math.Max(1, cols.Sum(Function(c) c.Width))
            Dim pageSize = If(total > 700, New Size(1100, 850), New Size(850, 1100))
            Dim pages As New List(Of Bitmap)
            Dim row = 0
            Do
                Dim page As New Bitmap(pageSize.Width, pageSize.Height)
                Using g = Graphics.FromImage(page), bold As New Font(Font, FontStyle.Bold),
                      oneLine As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                    g.Clear(Color.White)
                    Dim area As New Rectangle(50, 50, pageSize.Width - 100, pageSize.Height - 100)
                    Dim lineHeight = Font.Height + 6, y = area.Top, scale = area.Width / total
                    Dim line = Sub(header As Boolean)
                                   Dim x As Single = area.Left
                                   For Each c In cols
                                       Dim r As New RectangleF(x, y, c.Width * scale, lineHeight)
                                       If header Then g.FillRectangle(Brushes.Gainsboro, r)
                                       g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                                       Dim cell = If(header, Nothing, Grid.Rows(row).Cells(c.Index))
                                       Dim text = If(header, c.HeaderText, If(TypeOf cell.Value Is Boolean, If(CBool(cell.Value), "Yes", ""), Convert.ToString(cell.FormattedValue)))
                                       g.DrawString(text, If(header, bold, Font), Brushes.Black, RectangleF.Inflate(r, -2, -3), oneLine)
                                       x += r.Width
                                   Next
                                   y += lineHeight
                               End Sub
                    line(True)
                    While row < Grid.Rows.Count AndAlso y + lineHeight <= area.Bottom
                        line(False)
                        row += 1
                    End While
                End Using
                pages.Add(page)
            Loop While row < Grid.Rows.Count

            Dim index = 0
            Using frm As New Form With {.Text = "Print Preview", .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterParent}
                Dim box As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.Gray}
                Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32}
                Dim print As New Button With {.Text = "Print..."}, back As New Button With {.Text = "<"}, forward As New Button With {.Text = ">"}
                Dim label As New Label With {.AutoSize = True, .Margin = New Padding(8)}
                Dim show = Sub()
                               box.Image = pages(index)
                               label.Text = "Page " & (index + 1) & " of " & pages.Count
                           End Sub
                AddHandler back.Click, Sub()
                                           index = Math.Max(0, index - 1)
                                           show()
                                       End Sub
                AddHandler forward.Click, Sub()
                                              index = Math.Min(pages.Count - 1, index + 1)
                                              show()
                                          End Sub
                AddHandler print.Click,
                    Sub()
                        Dim n = 0
                        Using doc As New PrintDocument With {.DocumentName = Name}
                            doc.DefaultPageSettings.Landscape = pageSize.Width > pageSize.Height
                            AddHandler doc.PrintPage, Sub(s, e)
                                                          e.Graphics.DrawImage(pages(n), e.PageBounds)
                                                          n += 1
                                                          e.HasMorePages = n < pages.Count
                                                      End Sub
                            Try
                                doc.Print()
                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End Try
                        End Using
                    End Sub
                bar.Controls.AddRange({print, back, forward, label})
                frm.Controls.AddRange({box, bar})
                show()
                frm.ShowDialog(FindForm())
            End Using
            For Each page In pages
                page.Dispose()
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount -= 1
            If InitCount = 0 AndAlso _view IsNot Nothing Then _view.Rebuild()
        End Sub
    End Class

End Namespace
