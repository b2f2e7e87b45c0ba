' Stand-in for DevExpress.XtraLayout (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout

    ' Hosts the controls where the designer placed them and paints the layout items around them: each
    ' item's caption left of its control, a framed header for each group, and tabs for a tabbed group,
    ' which shows only the controls of its selected page.
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private _root As LayoutControlGroup

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                If value IsNot Nothing Then value.Host = Me
                Refresh()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Refresh()
        End Sub

        ' Shows the controls of the selected tab pages only, and repaints.
        Public Overrides Sub Refresh()
            If _root IsNot Nothing Then _root.ShowControls(True)
            MyBase.Refresh()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Refresh()
            If _root IsNot Nothing Then _root.SetBindingContext(BindingContext)
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If _root IsNot Nothing Then _root.SetBindingContext(BindingContext)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _root IsNot Nothing Then _root.Paint(e.Graphics, Font, ForeColor)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If _root IsNot Nothing Then _root.ClickAt(e.Location)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim item = If(_root Is Nothing, Nothing, _root.CaptionAt(e.Location))
            If item IsNot Nothing Then item.RaiseDoubleClick()
        End Sub
    End Class

    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements IBindableComponent, ISupportInitialize

        Private _text As String = ""
        Private _bindings As ControlBindingsCollection
        Private _context As BindingContext
        Friend ParentGroup As BaseLayoutItem
        Friend Host As LayoutControl

        Public Event DoubleClick As EventHandler
        Public Event TextChanged As EventHandler

        Public Property Name As String
        Public Property CustomizationFormText As String
        ''' <summary>
        ''' Location and Size are stored but never read here: every item is placed and framed from
        ''' its control's own bounds, whereas in DevExpress the layout sets each control's position
        ''' and size from its item.
        ''' </summary>
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer = 5
        Public Property TextVisible As Boolean = True

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                value = If(value, "")
                If value = _text Then Return
                _text = value
                PostText()
                RaiseEvent TextChanged(Me, EventArgs.Empty)
                Dim lc = Owner
                If lc IsNot Nothing Then lc.Invalidate()
            End Set
        End Property

        ' Writes the caption into the current item of each binding when it differs from it, as the
        ' editors write their values, so an EndEdit of the BindingSource saves a renamed caption.
        Private Sub PostText()
            If _bindings Is Nothing Then Return
            For Each b As Binding In _bindings
                Dim bm = b.BindingManagerBase
                If bm Is Nothing OrElse bm.Position < 0 OrElse bm.Position >= bm.Count Then Continue For
                Dim pd = bm.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                If pd Is Nothing OrElse Convert.ToString(pd.GetValue(bm.Current)) = _text Then Continue For
                Dim editable = TryCast(bm.Current, IEditableObject)
                If editable IsNot Nothing Then editable.BeginEdit()
                pd.SetValue(bm.Current, _text)
            Next
        End Sub

        Public ReadOnly Property DataBindings As ControlBindingsCollection Implements IBindableComponent.DataBindings
            Get
                If _bindings Is Nothing Then _bindings = New ControlBindingsCollection(Me)
                Return _bindings
            End Get
        End Property

        Public Property BindingContext As BindingContext Implements IBindableComponent.BindingContext
            Get
                Return _context
            End Get
            Set(value As BindingContext)
                If value Is _context Then Return
                _context = value
                If _bindings Is Nothing Then Return
                ' Adding a binding again binds it to the new context (Mono does not bind on UpdateBinding).
                Dim all = _bindings.Cast(Of Binding)().ToArray()
                _bindings.Clear()
                For Each b In all
                    _bindings.Add(b)
                Next
            End Set
        End Property

        Friend ReadOnly Property Owner As LayoutControl
            Get
                Dim item = Me
                Do While item.ParentGroup IsNot Nothing
                    item = item.ParentGroup
                Loop
                Return item.Host
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub RaiseDoubleClick()
            RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub

        Friend Overridable Sub SetBindingContext(context As BindingContext)
            BindingContext = context
        End Sub

        ' The area the item takes on the layout control; empty when it has nothing to show.
        Friend MustOverride Function Bounds() As Rectangle
        Friend MustOverride Sub ShowControls(shown As Boolean)
        Friend MustOverride Sub Paint(g As Graphics, font As Font, color As Color)

        Friend Overridable Sub ClickAt(p As Point)
        End Sub

        Friend Overridable Function CaptionAt(p As Point) As BaseLayoutItem
            Return Nothing
        End Function
    End Class

    ' A control with its caption on its left.
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control

        Friend Function CaptionBounds() As Rectangle
            If Control Is Nothing OrElse Not TextVisible OrElse Text = "" Then Return Rectangle.Empty
            Dim width = If(TextSize.Width > 0, TextSize.Width, TextRenderer.MeasureText(Text, Control.Font).Width)
            Return New Rectangle(Control.Left - TextToControlDistance - width, Control.Top, width, Math.Min(Control.Height, 22))
        End Function

        Friend Overrides Function Bounds() As Rectangle
            If Control Is Nothing Then Return Rectangle.Empty
            Dim caption = CaptionBounds()
            Return If(caption.IsEmpty, Control.Bounds, Rectangle.Union(caption, Control.Bounds))
        End Function

        Friend Overrides Sub ShowControls(shown As Boolean)
            If Control IsNot Nothing Then Control.Visible = shown
        End Sub

        Friend Overrides Sub Paint(g As Graphics, font As Font, color As Color)
            Dim caption = CaptionBounds()
            If caption.IsEmpty Then Return
            ' The designer sized captions for its own font; a wider one is drawn smaller to fit.
            Dim need = TextRenderer.MeasureText(Text, font).Width
            Using fit As New Font(font.FontFamily, If(need > caption.Width, Math.Max(6.0F, font.Size * caption.Width / need), font.Size), font.Style)
                TextRenderer.DrawText(g, Text, fit, caption, color,
                    TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            End Using
        End Sub

        Friend Overrides Function CaptionAt(p As Point) As BaseLayoutItem
            Return If(CaptionBounds().Contains(p), Me, Nothing)
        End Function
    End Class

    ' Blank room in the layout; it shows nothing.
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem

        ''' <summary>
        ''' AllowHotTrack is stored but never read in this stub.
        ''' </summary>
        Public Property AllowHotTrack As Boolean

        ''' <summary>
        ''' An empty space item has no area in this stub, so it never widens a group's frame, while
        ''' in DevExpress it takes up room in the layout like any other item.
        ''' </summary>
        Friend Overrides Function Bounds() As Rectangle
            Return Rectangle.Empty
        End Function

        Friend Overrides Sub ShowControls(shown As Boolean)
        End Sub

        Friend Overrides Sub Paint(g As Graphics, font As Font, color As Color)
        End Sub
    End Class

    ' Items under a frame whose header is the group's text (no frame for a borderless group or a tab page).
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Friend Const Margin As Integer = 10
        Friend Const HeaderHeight As Integer = 24

        Public Sub New()
            Items.Added = Sub(item) item.ParentGroup = Me
        End Sub

        Public ReadOnly Property Items As New StandInCollection(Of BaseLayoutItem)
        ''' <summary>
        ''' EnableIndentsWithoutBorders and ExpandButtonVisible are stored but never read here, so
        ''' no expand button is drawn on a group header, unlike DevExpress, where that button
        ''' collapses the group.
        ''' </summary>
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
        Public Property GroupBordersVisible As Boolean = True
        Public Property ExpandButtonVisible As Boolean

        Private ReadOnly Property Framed As Boolean
            Get
                Return GroupBordersVisible AndAlso Not TypeOf ParentGroup Is TabbedControlGroup
            End Get
        End Property

        Friend Function ContentBounds() As Rectangle
            Dim area = Rectangle.Empty
            For Each item In Items
                Dim b = item.Bounds()
                If b.IsEmpty Then Continue For
                area = If(area.IsEmpty, b, Rectangle.Union(area, b))
            Next
            Return area
        End Function

        Friend Overrides Function Bounds() As Rectangle
            Dim area = ContentBounds()
            If area.IsEmpty OrElse Not Framed Then Return area
            Return Rectangle.FromLTRB(area.Left - Margin, area.Top - HeaderHeight - 4, area.Right + Margin, area.Bottom + Margin)
        End Function

        Friend Overrides Sub ShowControls(shown As Boolean)
            For Each item In Items
                item.ShowControls(shown)
            Next
        End Sub

        Friend Overrides Sub SetBindingContext(context As BindingContext)
            MyBase.SetBindingContext(context)
            For Each item In Items
                item.SetBindingContext(context)
            Next
        End Sub

        Friend Overrides Sub Paint(g As Graphics, font As Font, color As Color)
            Dim frame = Bounds()
            If Framed AndAlso Not frame.IsEmpty Then
                g.DrawRectangle(SystemPens.ControlDark, frame)
                Dim header As New Rectangle(frame.Left + 1, frame.Top + 1, frame.Width - 1, HeaderHeight - 2)
                g.FillRectangle(SystemBrushes.ControlLight, header)
                If TextVisible Then
                    header.Inflate(-6, 0)
                    Using bold As New Font(font, FontStyle.Bold)
                        TextRenderer.DrawText(g, Text, bold, header, color, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                    End Using
                End If
            End If
            For Each item In Items
                item.Paint(g, font, color)
            Next
        End Sub

        Friend Overrides Sub ClickAt(p As Point)
            For Each item In Items
                item.ClickAt(p)
            Next
        End Sub

        Friend Overrides Function CaptionAt(p As Point) As BaseLayoutItem
            For Each item In Items
                Dim hit = item.CaptionAt(p)
                If hit IsNot Nothing Then Return hit
            Next
            Return Nothing
        End Function
    End Class

    ' Groups shown one at a time under a row of tabs.
    Public Class TabbedControlGroup
        Inherits BaseLayoutItem

        Private Const TabHeight As Integer = 22
        Private _selected As LayoutControlGroup

        Public Sub New()
            TabPages.Added = Sub(page)
                                 page.ParentGroup = Me
                                 If _selected Is Nothing Then _selected = CType(page, LayoutControlGroup)
                             End Sub
        End Sub

        Public ReadOnly Property TabPages As New StandInCollection(Of BaseLayoutItem)

        Public Property SelectedTabPage As LayoutControlGroup
            Get
                Return _selected
            End Get
            Set(value As LayoutControlGroup)
                _selected = value
                Dim lc = Owner
                If lc IsNot Nothing Then lc.Refresh()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = CType(TabPages(value), LayoutControlGroup)
            End Set
        End Property

        Friend Overrides Function Bounds() As Rectangle
            Dim area = Rectangle.Empty
            For Each page As LayoutControlGroup In TabPages
                Dim b = page.ContentBounds()
                If b.IsEmpty Then Continue For
                area = If(area.IsEmpty, b, Rectangle.Union(area, b))
            Next
            If area.IsEmpty Then Return area
            Dim m = LayoutControlGroup.Margin
            Return Rectangle.FromLTRB(area.Left - m, area.Top - TabHeight - m, area.Right + m, area.Bottom + m)
        End Function

        Private Function TabRects(font As Font) As List(Of Rectangle)
            Dim frame = Bounds()
            Dim rects As New List(Of Rectangle)
            Dim x = frame.Left + 4
            For Each page In TabPages
                Dim w = TextRenderer.MeasureText(page.Text, font).Width + 16
                rects.Add(New Rectangle(x, frame.Top + 4, w, TabHeight))
                x += w + 2
            Next
            Return rects
        End Function

        Friend Overrides Sub ShowControls(shown As Boolean)
            For Each page In TabPages
                page.ShowControls(shown AndAlso page Is _selected)
            Next
        End Sub

        Friend Overrides Sub SetBindingContext(context As BindingContext)
            MyBase.SetBindingContext(context)
            For Each page In TabPages
                page.SetBindingContext(context)
            Next
        End Sub

        Friend Overrides Sub Paint(g As Graphics, font As Font, color As Color)
            Dim frame = Bounds()
            If frame.IsEmpty Then Return
            g.DrawRectangle(SystemPens.ControlDark, frame)
            Dim rects = TabRects(font)
            For i = 0 To TabPages.Count - 1
                Dim selected = TabPages(i) Is _selected
                g.FillRectangle(If(selected, SystemBrushes.Window, SystemBrushes.ControlLight), rects(i))
                g.DrawRectangle(If(selected, SystemPens.Highlight, SystemPens.ControlDark), rects(i))
                TextRenderer.DrawText(g, TabPages(i).Text, font, rects(i), color, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            If _selected IsNot Nothing Then _selected.Paint(g, font, color)
        End Sub

        Friend Overrides Sub ClickAt(p As Point)
            Dim lc = Owner
            If lc Is Nothing Then Return
            Dim rects = TabRects(lc.Font)
            For i = 0 To rects.Count - 1
                If rects(i).Contains(p) Then
                    SelectedTabPageIndex = i
                    Return
                End If
            Next
            If _selected IsNot Nothing Then _selected.ClickAt(p)
        End Sub

        Friend Overrides Function CaptionAt(p As Point) As BaseLayoutItem
            Return If(_selected Is Nothing, Nothing, _selected.CaptionAt(p))
        End Function
    End Class

End Namespace
