' Stand-in for DevExpress.XtraBars.Docking (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    ' Keeps the form's dock panels; each panel docks itself to its side of the form.
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Property Form As ContainerControl
        ''' <summary>
        ''' Adding a panel to RootPanels or setting Form places nothing on the form in this stub,
        ''' whereas a DevExpress DockManager hosts its root panels on the Form it is given.
        ''' </summary>
        Public ReadOnly Property RootPanels As New StandInCollection(Of DockPanel)
        Public ReadOnly Property TopZIndexControls As New StandInCollection(Of String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DockPanelOptions
        Friend Changed As Action
        Private _showCloseButton As Boolean = True

        Public Property ShowCloseButton As Boolean
            Get
                Return _showCloseButton
            End Get
            Set(value As Boolean)
                _showCloseButton = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
    End Class

    ' A panel docked to one side of the form under a caption bar; its close button hides it.
    Public Class DockPanel
        Inherits Panel

        Private Const CaptionHeight As Integer = 22
        Private ReadOnly closeButton As New Button With {.Text = "x", .FlatStyle = FlatStyle.Flat, .Size = New Size(18, 18),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Right, .TabStop = False}

        Public Sub New()
            Padding = New Padding(2, CaptionHeight + 2, 2, 2)
            BorderStyle = BorderStyle.FixedSingle
            closeButton.FlatAppearance.BorderSize = 0
            closeButton.Location = New Point(ClientSize.Width - 20, 2)
            AddHandler closeButton.Click, Sub() Visible = False
            Controls.Add(closeButton)
            Options.Changed = Sub() closeButton.Visible = Options.ShowCloseButton
        End Sub

        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public ReadOnly Property Options As New DockPanelOptions

        Public Shadows Property Dock As DockingStyle
            Get
                Select Case MyBase.Dock
                    Case DockStyle.Top : Return DockingStyle.Top
                    Case DockStyle.Bottom : Return DockingStyle.Bottom
                    Case DockStyle.Left : Return DockingStyle.Left
                    Case DockStyle.Right : Return DockingStyle.Right
                    Case DockStyle.Fill : Return DockingStyle.Fill
                    Case Else : Return DockingStyle.Float
                End Select
            End Get
            Set(value As DockingStyle)
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = DockStyle.Bottom
                    Case DockingStyle.Left : MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = DockStyle.Fill
                    ' Float maps to DockStyle.None, so the panel stays inside its parent at its
                    ' own location, whereas a floating DevExpress panel moves into a separate
                    ' float window.
                    Case Else : MyBase.Dock = DockStyle.None
                End Select
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim bar As New Rectangle(0, 0, ClientSize.Width, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, bar)
            bar.Inflate(-4, 0)
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, bold, bar, SystemColors.ActiveCaptionText,
                    TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub
    End Class

    ' The area of a dock panel below its caption that holds the panel's controls.
    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

End Namespace
