' Stand-in for DevExpress.XtraNavBar (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
    End Class

    ' A navigation bar: each group is a header button that folds a list of links with small images.
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Public ReadOnly Property Groups As New StandInCollection(Of NavBarGroup)
        Public ReadOnly Property Items As New StandInCollection(Of NavBarItem)
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        ''' <summary>
        ''' ActiveGroup and OptionsNavPane are stored but never read by this stub, which always
        ''' stacks every group as a header button.
        ''' </summary>
        Public Property ActiveGroup As NavBarGroup
        Public Property LargeImages As ImageList
        Public Property SmallImages As ImageList

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' The bar is built only here, so groups, links and images added after EndInit never appear
        ''' in this stub, unlike DevExpress, which shows them when they are added.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub

        Private Sub Build()
            Controls.Clear()
            ' Controls docked to the top stack from the last added, so the groups go in backwards.
            For i = Groups.Count - 1 To 0 Step -1
                Dim group = Groups(i)
                Dim links = group.BuildLinks(SmallImages)
                Dim header As New Button With {.Text = group.Caption, .Dock = DockStyle.Top, .Height = 40,
                    .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft,
                    .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText,
                    .Font = New Font(Font, FontStyle.Bold), .BackColor = SystemColors.Control}
                If LargeImages IsNot Nothing AndAlso group.LargeImageIndex >= 0 AndAlso group.LargeImageIndex < LargeImages.Images.Count Then
                    header.Image = LargeImages.Images(group.LargeImageIndex)
                End If
                AddHandler header.Click, Sub()
                                             group.Expanded = Not group.Expanded
                                             links.Visible = group.Expanded
                                         End Sub
                Controls.Add(links)
                Controls.Add(header)
            Next
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits Component

        Public Property Name As String
        Public Property Caption As String = ""
        Public Property Expanded As Boolean
        Public Property LargeImageIndex As Integer = -1
        Public ReadOnly Property ItemLinks As New StandInCollection(Of NavBarItemLink)

        Friend Function BuildLinks(images As ImageList) As ToolStrip
            Dim strip As New ToolStrip With {.Dock = DockStyle.Top, .LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow,
                .GripStyle = ToolStripGripStyle.Hidden, .RenderMode = ToolStripRenderMode.System, .BackColor = SystemColors.Window,
                .AutoSize = True, .CanOverflow = False, .Visible = Expanded, .Padding = New Padding(6)}
            If images IsNot Nothing Then
                strip.ImageList = images
                strip.ImageScalingSize = images.ImageSize
            End If
            For Each link In ItemLinks
                strip.Items.Add(link.Item.CreateShown(link))
            Next
            Return strip
        End Function
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
    End Class

    ' A command shown as a link in every group that links it.
    Public Class NavBarItem
        Inherits Component

        Private ReadOnly shown As New List(Of ToolStripLabel)
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True

        Public Event LinkClicked As EventHandler(Of NavBarLinkEventArgs)

        Public Property Name As String
        Public Property SmallImageIndex As Integer = -1

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                RefreshShown()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RefreshShown()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                RefreshShown()
            End Set
        End Property

        Friend Function CreateShown(link As NavBarItemLink) As ToolStripLabel
            Dim ts As New ToolStripLabel With {.IsLink = True, .ImageIndex = SmallImageIndex,
                .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .Margin = New Padding(0, 3, 0, 3)}
            AddHandler ts.Click, Sub() If _enabled Then RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
            AddHandler ts.Disposed, Sub() shown.Remove(ts)
            shown.Add(ts)
            Apply(ts)
            Return ts
        End Function

        Private Sub Apply(ts As ToolStripLabel)
            ts.Text = _caption
            ts.Available = _visible
            ts.Enabled = _enabled
        End Sub

        Private Sub RefreshShown()
            For Each ts In shown.ToArray()
                Apply(ts)
            Next
        End Sub
    End Class

End Namespace
