' Stand-in for DevExpress.XtraEditors check, picture, radio, label, button and container controls (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Friend CaptionChanged As Action
        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If CaptionChanged IsNot Nothing Then CaptionChanged()
            End Set
        End Property
    End Class

    Public Class EditorAppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    Public Class EditorAppearance
        Public Property BackColor As Color
        Public ReadOnly Property Options As New EditorAppearanceOptions
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Friend Owner As PictureBox

        Public Property AllowFocused As Boolean = True
        ''' <summary>
        ''' ShowMenu is only stored here and no menu appears, whereas a DevExpress PictureEdit shows
        ''' its context menu on right-click when this is True.
        ''' </summary>
        Public Property ShowMenu As Boolean
        Public ReadOnly Property Appearance As New EditorAppearance
        Public Property BorderStyle As BorderStyles

        ''' <summary>Applies the options set between BeginInit and EndInit to the picture box.</summary>
        Public Overrides Sub EndInit()
            ' Options reach the picture box only in EndInit, so changing BorderStyle, Appearance
            ' or AllowFocused after it has no visible effect in this stub, unlike DevExpress,
            ' where each setting applies as it is made.
            Owner.BorderStyle = If(BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            If Appearance.Options.UseBackColor Then Owner.BackColor = Appearance.BackColor
            Owner.TabStop = AllowFocused
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Friend Changed As Action

        Public Sub AddRange(items As RadioGroupItem())
            For Each it In items
                Add(it)
            Next
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A check box; EditValue is True, False or DBNull (shown unchecked).</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Private ReadOnly check As New CheckBox With {.Dock = DockStyle.Fill}
        Private _value As Object = False

        Public Event CheckedChanged As EventHandler
        Public ReadOnly Property Properties As New RepositoryItemCheckEdit

        Public Sub New()
            Controls.Add(check)
            Properties.CaptionChanged = Sub() check.Text = Properties.Caption
            AddHandler check.CheckedChanged, Sub() If check.Checked <> Checked Then EditValue = check.Checked
        End Sub

        Public Property Checked As Boolean
            Get
                Return TypeOf _value Is Boolean AndAlso CBool(_value)
            End Get
            Set(value As Boolean)
                EditValue = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                Dim was = Checked
                _value = If(value Is Nothing OrElse IsDBNull(value), DBNull.Value, CObj(Convert.ToBoolean(value)))
                check.Checked = Checked
                If Checked <> was Then RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                PostValue()
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            check.Focus()
        End Sub
    End Class

    ''' <summary>A picture box whose EditValue is an Image or the bytes of one.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private _value As Object

        Public ReadOnly Property Properties As New RepositoryItemPictureEdit With {.Owner = Me}

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
            End Set
        End Property
    End Class

    ''' <summary>A framed set of radio buttons, one for each item of Properties.Items.</summary>
    Public Class RadioGroup
        Inherits Panel

        Public ReadOnly Property Properties As New RepositoryItemRadioGroup

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Properties.Items.Changed = AddressOf BuildButtons
        End Sub

        ''' <summary>
        ''' Buttons are built only when AddRange runs, and their spacing comes from the height at
        ''' that moment. Add alone therefore shows nothing, and a later resize does not move them. A
        ''' DevExpress RadioGroup lays its items out again on each change or resize.
        ''' </summary>
        Private Sub BuildButtons()
            Controls.Clear()
            Dim n = Properties.Items.Count
            For i = 0 To n - 1
                Controls.Add(New RadioButton With {.Text = Properties.Items(i).Description, .Tag = Properties.Items(i).Value,
                    .Location = New Point(8, 4 + i * Math.Max(20, (Height - 8) \ n)), .AutoSize = True})
            Next
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            BackColor = Color.Transparent
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyles.NoBorder, BorderStyles.Default)
            End Get
            Set(value As BorderStyles)
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    ''' <summary>A push button showing its ImageList image before the text, with a tooltip from SuperTip.</summary>
    Public Class SimpleButton
        Inherits Button
        Private Shared ReadOnly tips As New ToolTip
        Private _superTip As DevExpress.Utils.SuperToolTip

        Public Property StyleController As Object

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property SuperTip As DevExpress.Utils.SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As DevExpress.Utils.SuperToolTip)
                _superTip = value
                tips.SetToolTip(Me, If(value Is Nothing, Nothing, value.ToString))
            End Set
        End Property
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    ''' <summary>Two panels and a splitter; Horizontal False stacks them, SplitterPosition is the first panel's size.</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Public Sub New()
            FixedPanel = FixedPanel.Panel1
        End Sub

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                SplitterDistance = value
            End Set
        End Property

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New RepositoryItem
        Public Property EditValue As Object

        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub
    End Class

End Namespace
