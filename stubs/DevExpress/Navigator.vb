' Stand-in for DevExpress.XtraEditors.DataNavigator (DevExpress WinForms), written from this program's calls.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    Public Enum NavigatorButtonType
        First
        Prev
        [Next]
        Last
        Append
        Remove
        EndEdit
        CancelEdit
    End Enum

    Public Class NavigatorButton
        Friend Owner As Control
        Private _visible As Boolean = True

        Public ReadOnly Property ButtonType As NavigatorButtonType

        Friend Sub New(type As NavigatorButtonType)
            ButtonType = type
        End Sub

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton(NavigatorButtonType.First)
        Public ReadOnly Property Prev As New NavigatorButton(NavigatorButtonType.Prev)
        Public ReadOnly Property [Next] As New NavigatorButton(NavigatorButtonType.Next)
        Public ReadOnly Property Last As New NavigatorButton(NavigatorButtonType.Last)
        Public ReadOnly Property Append As New NavigatorButton(NavigatorButtonType.Append)
        Public ReadOnly Property Remove As New NavigatorButton(NavigatorButtonType.Remove)
        Public ReadOnly Property EndEdit As New NavigatorButton(NavigatorButtonType.EndEdit)
        Public ReadOnly Property CancelEdit As New NavigatorButton(NavigatorButtonType.CancelEdit)

        Friend ReadOnly Property All As NavigatorButton()
            Get
                Return {First, Prev, [Next], Last, Append, Remove, EndEdit, CancelEdit}
            End Get
        End Property
    End Class

    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As NavigatorButton
        Public Property Handled As Boolean

        Public Sub New(button As NavigatorButton)
            Me.Button = button
        End Sub
    End Class

    ''' <summary>
    ''' A row of buttons over a BindingSource: First, Prev, Next, Last, Append, Remove, EndEdit and
    ''' CancelEdit, followed by the position text. ButtonClick comes before the button's own action;
    ''' setting Handled cancels that action.
    ''' </summary>
    Public Class DataNavigator
        Inherits Control
        Private _source As BindingSource
        Private pressed As NavigatorButton

        Public Event ButtonClick(sender As Object, e As NavigatorButtonClickEventArgs)
        Public ReadOnly Property Buttons As New NavigatorButtons
        ''' <summary>
        ''' StyleController is stored but never read in this stub, while in DevExpress it supplies
        ''' the navigator's appearance.
        ''' </summary>
        Public Property StyleController As Object
        Public Property TextStringFormat As String = "Record {0} of {1}"

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            For Each b In Buttons.All
                b.Owner = Me
            Next
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If _source IsNot Nothing Then
                    RemoveHandler _source.PositionChanged, AddressOf SourceChanged
                    RemoveHandler _source.ListChanged, AddressOf SourceChanged
                End If
                ' Only a BindingSource or Nothing is accepted here; any other value throws an
                ' InvalidCastException in this stub, while the DevExpress DataNavigator also
                ' accepts other data sources such as lists and tables.
                _source = DirectCast(value, BindingSource)
                If _source IsNot Nothing Then
                    AddHandler _source.PositionChanged, AddressOf SourceChanged
                    AddHandler _source.ListChanged, AddressOf SourceChanged
                End If
                Invalidate()
            End Set
        End Property

        Private Sub SourceChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        Private Function ButtonEnabled(b As NavigatorButton) As Boolean
            If _source Is Nothing OrElse Not Enabled Then Return False
            Dim count = _source.Count, pos = _source.Position
            Select Case b.ButtonType
                Case NavigatorButtonType.First, NavigatorButtonType.Prev
                    Return pos > 0
                Case NavigatorButtonType.Next, NavigatorButtonType.Last
                    Return pos < count - 1
                Case NavigatorButtonType.Append
                    Return _source.AllowNew
                Case NavigatorButtonType.Remove
                    Return count > 0 AndAlso _source.AllowRemove
                Case Else
                    Return count > 0
            End Select
        End Function

        Private Iterator Function Layout() As IEnumerable(Of KeyValuePair(Of NavigatorButton, Rectangle))
            Dim size = Math.Max(ClientSize.Height, 16), x = 0
            For Each b In Buttons.All
                If Not b.Visible Then Continue For
                Yield New KeyValuePair(Of NavigatorButton, Rectangle)(b, New Rectangle(x, 0, size, ClientSize.Height))
                x += size
            Next
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim right = 0
            For Each kv In Layout()
                Dim en = ButtonEnabled(kv.Key)
                Dim state = If(Not en, ButtonState.Inactive, If(kv.Key Is pressed, ButtonState.Pushed, ButtonState.Normal))
                ControlPaint.DrawButton(e.Graphics, kv.Value, state)
                DrawGlyph(e.Graphics, kv.Key.ButtonType, kv.Value, If(en, Brushes.Black, Brushes.Gray))
                right = kv.Value.Right
            Next
            If _source Is Nothing OrElse TextStringFormat = "" Then Return
            Dim text = String.Format(TextStringFormat, _source.Position + 1, _source.Count)
            TextRenderer.DrawText(e.Graphics, text, Font, New Rectangle(right, 0, ClientSize.Width - right, ClientSize.Height), ForeColor,
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Private Shared Sub DrawGlyph(g As Graphics, type As NavigatorButtonType, r As Rectangle, brush As Brush)
            Dim cx = r.X + r.Width \ 2, cy = r.Y + r.Height \ 2, s = Math.Max(3, Math.Min(r.Width, r.Height) \ 4)
            Dim left = {New Point(cx + s \ 2, cy - s), New Point(cx + s \ 2, cy + s), New Point(cx - s \ 2 - 1, cy)}
            Dim right = {New Point(cx - s \ 2, cy - s), New Point(cx - s \ 2, cy + s), New Point(cx + s \ 2 + 1, cy)}
            Using pen As New Pen(brush, 2)
                Select Case type
                    Case NavigatorButtonType.First
                        g.FillPolygon(brush, left)
                        g.FillRectangle(brush, cx - s \ 2 - 3, cy - s, 2, 2 * s + 1)
                    Case NavigatorButtonType.Prev
                        g.FillPolygon(brush, left)
                    Case NavigatorButtonType.Next
                        g.FillPolygon(brush, right)
                    Case NavigatorButtonType.Last
                        g.FillPolygon(brush, right)
                        g.FillRectangle(brush, cx + s \ 2 + 2, cy - s, 2, 2 * s + 1)
                    Case NavigatorButtonType.Append
                        g.DrawLine(pen, cx - s, cy, cx + s, cy)
                        g.DrawLine(pen, cx, cy - s, cx, cy + s)
                    Case NavigatorButtonType.Remove
                        g.DrawLine(pen, cx - s, cy, cx + s, cy)
                    Case NavigatorButtonType.EndEdit
                        g.DrawLines(pen, {New Point(cx - s, cy), New Point(cx - s \ 3, cy + s - 1), New Point(cx + s, cy - s)})
                    Case NavigatorButtonType.CancelEdit
                        g.DrawLine(pen, cx - s, cy - s, cx + s, cy + s)
                        g.DrawLine(pen, cx - s, cy + s, cx + s, cy - s)
                End Select
            End Using
        End Sub

        Private Function HitTest(p As Point) As NavigatorButton
            For Each kv In Layout()
                If kv.Value.Contains(p) AndAlso ButtonEnabled(kv.Key) Then Return kv.Key
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then pressed = HitTest(e.Location)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim b = pressed
            pressed = Nothing
            Invalidate()
            If b IsNot Nothing AndAlso HitTest(e.Location) Is b Then DoClick(b)
        End Sub

        ''' <summary>Raises ButtonClick and, unless it is handled, does the button's work on the BindingSource.</summary>
        Private Sub DoClick(button As NavigatorButton)
            Dim e As New NavigatorButtonClickEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            If e.Handled OrElse _source Is Nothing Then Return
            Select Case button.ButtonType
                Case NavigatorButtonType.First : _source.MoveFirst()
                Case NavigatorButtonType.Prev : _source.MovePrevious()
                Case NavigatorButtonType.Next : _source.MoveNext()
                Case NavigatorButtonType.Last : _source.MoveLast()
                Case NavigatorButtonType.Append : _source.Position = _source.IndexOf(_source.AddNew())
                Case NavigatorButtonType.Remove : If _source.Count > 0 Then _source.RemoveCurrent()
                Case NavigatorButtonType.EndEdit : _source.EndEdit()
                Case NavigatorButtonType.CancelEdit : _source.CancelEdit()
            End Select
            Invalidate()
        End Sub
    End Class

End Namespace
