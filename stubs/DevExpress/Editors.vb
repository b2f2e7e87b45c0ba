' Stand-in for DevExpress.XtraEditors text editors (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Friend Changed As Action

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        ''' <summary>
        ''' Only insertion raises Changed, so a button removed from the collection or cleared from
        ''' it stays drawn on the editor in this stub, while a DevExpress editor redraws its buttons
        ''' on any change of the collection.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The designer-set options of an editor (its Properties).</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem
        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Friend StyleChanged As Action
        Private _style As TextEditStyles
        Public ReadOnly Property Items As New ComboBoxItemCollection

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value
                If StyleChanged IsNot Nothing Then StyleChanged()
            End Set
        End Property
    End Class

    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Public Sub AddRange(items As Object())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Base of the editors. Bindings added to an editor read the row as usual, but the editor
    ''' itself writes its value back as soon as the user or the program changes it, so an EndEdit
    ''' of the BindingSource always sees the edit. As with a .NET Binding, an empty text goes into
    ''' a text field as "" and no value as DBNull; an empty box over a DBNull field leaves it so.
    ''' </summary>
    Public Class BaseEdit
        Inherits Control

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            AddHandler DataBindings.CollectionChanged, AddressOf BindingAdded
        End Sub

        Private Sub BindingAdded(sender As Object, e As CollectionChangeEventArgs)
            Dim b = TryCast(e.Element, Binding)
            If b Is Nothing OrElse e.Action <> CollectionChangeAction.Add Then Return
            b.DataSourceUpdateMode = DataSourceUpdateMode.Never
            ' An empty field shows as no selection.
            If b.PropertyName = "SelectedIndex" Then b.NullValue = -1
        End Sub

        ''' <summary>Writes each bound property into the current item when it differs from it.</summary>
        Protected Sub PostValue()
            For Each b As Binding In DataBindings
                Dim bm = b.BindingManagerBase
                If bm Is Nothing OrElse bm.Position < 0 OrElse bm.Position >= bm.Count Then Continue For
                Dim item = bm.Current
                Dim pd = bm.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                If pd Is Nothing OrElse pd.IsReadOnly Then Continue For
                Dim value = TypeDescriptor.GetProperties(Me)(b.PropertyName).GetValue(Me)
                If b.PropertyName = "SelectedIndex" AndAlso CInt(value) < 0 Then value = Nothing
                Dim newValue As Object = DBNull.Value
                If TypeOf value Is String AndAlso CStr(value) = "" AndAlso pd.PropertyType Is GetType(String) Then
                    If IsDBNull(pd.GetValue(item)) Then Continue For
                    newValue = ""
                ElseIf value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then
                    Dim drv = TryCast(item, DataRowView)
                    If drv IsNot Nothing AndAlso Not drv.Row.Table.Columns(pd.Name).AllowDBNull Then
                        If pd.PropertyType IsNot GetType(String) Then Continue For
                        newValue = ""
                    End If
                Else
                    Try
                        newValue = Convert.ChangeType(value, If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType))
                    Catch ex As Exception
                        Continue For
                    End Try
                End If
                If Object.Equals(pd.GetValue(item), newValue) Then Continue For
                Dim editable = TryCast(item, IEditableObject)
                If editable IsNot Nothing Then editable.BeginEdit()
                pd.SetValue(item, newValue)
            Next
        End Sub
    End Class

    ''' <summary>A one-line text box.</summary>
    Public Class TextEdit
        Inherits BaseEdit
        Protected ReadOnly Box As New TextBox With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(Box)
            AddHandler Box.TextChanged, AddressOf BoxTextChanged
            AddHandler Box.Validated, Sub() PostValue()
        End Sub

        Public ReadOnly Property Properties As RepositoryItem = CreateProperties()

        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItem
        End Function

        Private Sub BoxTextChanged(sender As Object, e As EventArgs)
            OnTextChanged(e)
            If Box.Focused Then PostValue()
        End Sub

        Public Overrides Property Text As String
            Get
                ' The base constructor asks for the text before the box exists.
                Return If(Box Is Nothing, "", Box.Text)
            End Get
            Set(value As String)
                If value Is Nothing Then value = ""
                If Box Is Nothing OrElse Box.Text = value Then Return
                Box.Text = value
                PostValue()
            End Set
        End Property

        ''' <summary>
        ''' EditValue is kept as the shown text, so an assigned number or date reads back as a
        ''' string, and Nothing or DBNull reads back as "". A DevExpress TextEdit, and a
        ''' ComboBoxEdit with its selected item, keeps the assigned object itself as EditValue.
        ''' </summary>
        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Box.Focus()
        End Sub
    End Class

    ''' <summary>A multi-line text box.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Box.Multiline = True
            Box.ScrollBars = ScrollBars.Vertical
            Box.AcceptsReturn = True
        End Sub

        ''' <summary>A drawing hint of the original; the box draws the same either way.</summary>
        Public Property UseOptimizedRendering As Boolean
    End Class

    ''' <summary>A text box with editor buttons at its right; a click raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly buttonPanel As New Panel With {.Dock = DockStyle.Right, .Width = 0}

        Public Event ButtonClick(sender As Object, e As ButtonPressedEventArgs)

        Public Sub New()
            Controls.Add(buttonPanel)
            buttonPanel.SendToBack()
            Props.Buttons.Changed = AddressOf RebuildButtons
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return Props
            End Get
        End Property

        Private ReadOnly Property Props As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Private Sub RebuildButtons()
            buttonPanel.Controls.Clear()
            For Each eb In Props.Buttons
                Dim btn As New Button With {.Dock = DockStyle.Right, .Width = 18, .Tag = eb, .TabStop = False}
                AddHandler btn.Paint, AddressOf PaintGlyph
                AddHandler btn.Click, Sub(s, a) OnButtonClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                buttonPanel.Controls.Add(btn)
            Next
            buttonPanel.Width = 18 * Props.Buttons.Count
        End Sub

        Private Shared Sub PaintGlyph(sender As Object, e As PaintEventArgs)
            Dim btn = DirectCast(sender, Button)
            Dim cx = btn.Width \ 2, cy = btn.Height \ 2
            If DirectCast(btn.Tag, EditorButton).Kind = ButtonPredefines.Combo Then
                e.Graphics.FillPolygon(Brushes.Black, {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
            Else
                For dx = -4 To 4 Step 4
                    e.Graphics.FillRectangle(Brushes.Black, cx + dx - 1, cy + 2, 2, 2)
                Next
            End If
        End Sub

        Protected Overridable Sub OnButtonClick(button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub

        ''' <summary>A drop-down holding the given control, kept for the editor's life (Mono's message loop fails on a disposed one).</summary>
        Protected Shared Function DropDownOf(content As Control) As ToolStripDropDown
            Dim drop As New ToolStripDropDown With {.Padding = Padding.Empty}
            drop.Items.Add(New ToolStripControlHost(content) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = content.Size})
            Return drop
        End Function
    End Class

    ''' <summary>A button edit whose combo button drops down Properties.Items.</summary>
    Public Class ComboBoxEdit
        Inherits ButtonEdit

        Public Sub New()
            Props.StyleChanged = Sub()
                                     Box.ReadOnly = (Props.TextEditStyle = TextEditStyles.DisableTextEditor)
                                     Box.BackColor = SystemColors.Window
                                 End Sub
            AddHandler Box.MouseDown, Sub() If Box.ReadOnly Then ShowDropDown()
            AddHandler Box.KeyDown, AddressOf BoxKeyDown
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return Props
            End Get
        End Property

        Private ReadOnly Property Props As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        ''' <summary>The index of the shown text among the items, -1 when it is none of them.</summary>
        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Props.Items.Count - 1
                    If Props.Items(i) IsNot Nothing AndAlso Props.Items(i).ToString = Text Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                Text = If(value >= 0 AndAlso value < Props.Items.Count, Convert.ToString(Props.Items(value)), "")
            End Set
        End Property

        Protected Overrides Sub OnButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Combo Then ShowDropDown() Else MyBase.OnButtonClick(button)
        End Sub

        Private Sub BoxKeyDown(sender As Object, e As KeyEventArgs)
            Dim i = SelectedIndex
            If e.KeyCode = Keys.Down AndAlso e.Alt Then
                ShowDropDown()
            ElseIf e.KeyCode = Keys.Down AndAlso i < Props.Items.Count - 1 Then
                SelectedIndex = i + 1
            ElseIf e.KeyCode = Keys.Up AndAlso i > 0 Then
                SelectedIndex = i - 1
            Else
                Return
            End If
            e.Handled = True
        End Sub

        Private list As ListBox
        Private ReadOnly drop As New ToolStripDropDown With {.Padding = Padding.Empty}

        Private Sub ShowDropDown()
            If Props.Items.Count = 0 Then Return
            list = New ListBox With {.IntegralHeight = False, .BorderStyle = BorderStyle.None, .Font = Font}
            For Each item In Props.Items
                list.Items.Add(item)
            Next
            list.SelectedIndex = SelectedIndex
            list.Size = New Size(Width, Math.Min(list.ItemHeight * Props.Items.Count + 4, 200))
            AddHandler list.MouseClick, Sub() Pick()
            AddHandler list.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then Pick()
            drop.Items.Clear()
            drop.Items.Add(New ToolStripControlHost(list) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = list.Size})
            drop.Show(Me, New Point(0, Height))
            list.Focus()
        End Sub

        Private Sub Pick()
            If list.SelectedIndex >= 0 Then SelectedIndex = list.SelectedIndex
            drop.Close()
        End Sub
    End Class

    ''' <summary>A date box that may be empty (EditValue DBNull); its combo button drops down a calendar.</summary>
    Public Class DateEdit
        Inherits ButtonEdit
        Private _value As Object = DBNull.Value
        Private cal As MonthCalendar
        Private drop As ToolStripDropDown

        Public Sub New()
            AddHandler Box.Validating, AddressOf ParseText
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then
                    _value = DBNull.Value
                Else
                    _value = Convert.ToDateTime(value)
                End If
                Box.Text = If(IsDBNull(_value), "", CDate(_value).ToShortDateString)
                PostValue()
            End Set
        End Property

        Private Sub ParseText(sender As Object, e As CancelEventArgs)
            Dim d As Date
            If Box.Text.Trim = "" Then
                EditValue = Nothing
            ElseIf Date.TryParse(Box.Text, d) Then
                EditValue = d
            Else
                EditValue = _value
            End If
        End Sub

        Protected Overrides Sub OnButtonClick(button As EditorButton)
            If button.Kind <> ButtonPredefines.Combo Then
                MyBase.OnButtonClick(button)
                Return
            End If
            If drop Is Nothing Then
                cal = New MonthCalendar With {.MaxSelectionCount = 1}
                drop = DropDownOf(cal)
                AddHandler cal.DateSelected, Sub(s, e)
                                                 EditValue = e.Start.Date
                                                 drop.Close()
                                             End Sub
            End If
            If Not IsDBNull(_value) Then cal.SetDate(CDate(_value))
            drop.Show(Me, New Point(0, Height))
        End Sub
    End Class

End Namespace
