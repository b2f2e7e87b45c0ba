' Stand-in for DevExpress.XtraBars.Ribbon (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>
    ''' Only two styles are defined in this stub, while the DevExpress enum has more, such as
    ''' Office2007 and Office2013.
    ''' </summary>
    Public Enum RibbonControlStyle
        [Default]
        Office2010
    End Enum

    ' A form whose ribbon items answer their ItemShortcut keys.
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        ''' <summary>
        ''' This stub stores the value but never reads it, while in DevExpress it decides whether
        ''' the ribbon form draws on the Windows glass frame.
        ''' </summary>
        Public Property AllowFormGlass As DefaultBoolean = DefaultBoolean.Default

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If Ribbon IsNot Nothing Then
                For Each item In Ribbon.Items
                    If item.ItemShortcut IsNot Nothing AndAlso item.ItemShortcut.Key = keyData AndAlso item.Enabled Then
                        item.PerformClick()
                        Return True
                    End If
                Next
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ' The ribbon: a top strip with the application ("File") menu, the quick access toolbar and the page
    ' header items, above one tab per visible page whose groups show their item links as buttons.
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly topStrip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top}
        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private built As Boolean
        Private _selectedPage As RibbonPage
        Private _minimized As Boolean
        Private fullHeight As Integer

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(tabs)
            Controls.Add(topStrip)
            Items.Added = Sub(item) item.Ribbon = Me
            Pages.Added = Sub(page) page.Ribbon = Me
            ExpandCollapseItem.Caption = "^"
            ExpandCollapseItem.Description = "Minimize the Ribbon"
            AddHandler ExpandCollapseItem.ItemClick, Sub() Minimized = Not Minimized
            AddHandler tabs.SelectedIndexChanged, Sub() If tabs.SelectedTab IsNot Nothing Then _selectedPage = CType(tabs.SelectedTab.Tag, RibbonPage)
        End Sub

        Public ReadOnly Property Items As New StandInCollection(Of BarItem)
        Public ReadOnly Property Pages As New StandInCollection(Of RibbonPage)
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public Property ApplicationButtonDropDownControl As ApplicationMenu
        Public Property ApplicationButtonText As String = "File"
        Public Property ApplicationCaption As String
        Public Property Images As ImageList
        Public Property LargeImages As ImageList
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' This stub stores the style but never reads it, so every style looks the same, while
        ''' DevExpress changes the ribbon's look with it.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowExpandCollapseButton As DefaultBoolean = DefaultBoolean.Default
        Public Property StatusBar As RibbonStatusBar

        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(value As RibbonPage)
                _selectedPage = value
                If value IsNot Nothing AndAlso value.TabPage IsNot Nothing AndAlso tabs.TabPages.Contains(value.TabPage) Then tabs.SelectedTab = value.TabPage
            End Set
        End Property

        ' A minimized ribbon shows only its top strip and page tabs.
        Private Property Minimized As Boolean
            Get
                Return _minimized
            End Get
            Set(value As Boolean)
                ' Minimized is private in this stub and is changed only by the expand-collapse
                ' item, while DevExpress exposes Minimized as a public property.
                If value = _minimized Then Return
                _minimized = value
                If value Then
                    fullHeight = Height
                    Height = topStrip.Height + tabs.ItemSize.Height + 4
                Else
                    Height = fullHeight
                End If
                ExpandCollapseItem.Description = If(value, "Expand the Ribbon", "Minimize the Ribbon")
                ExpandCollapseItem.Caption = If(value, "v", "^")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not built Then Rebuild()
        End Sub

        Friend Sub Rebuild()
            built = True
            Dim keep = _selectedPage
            DisposeAll(topStrip.Items)
            If ApplicationButtonDropDownControl IsNot Nothing Then
                Dim appButton As New ToolStripDropDownButton(ApplicationButtonText) With {
                    .BackColor = Color.SteelBlue, .ForeColor = Color.White, .ShowDropDownArrow = False}
                ApplicationButtonDropDownControl.ItemLinks.FillToolItems(appButton.DropDownItems, LinkPlace.Menu, Me)
                topStrip.Items.Add(appButton)
            End If
            Toolbar.ItemLinks.FillToolItems(topStrip.Items, LinkPlace.Small, Me)
            If ShowExpandCollapseButton <> DefaultBoolean.False Then
                Dim collapse = ExpandCollapseItem.CreateShown(LinkPlace.Small)
                collapse.Alignment = ToolStripItemAlignment.Right
                topStrip.Items.Add(collapse)
            End If
            For Each link In PageHeaderItemLinks
                If link.Item.Ribbon Is Nothing Then link.Item.Ribbon = Me
                Dim ts = link.Item.CreateShown(LinkPlace.Small)
                ts.Alignment = ToolStripItemAlignment.Right
                topStrip.Items.Add(ts)
            Next

            For Each tp In tabs.TabPages.Cast(Of TabPage)().ToArray()
                tp.Dispose()
            Next
            tabs.TabPages.Clear()
            For Each page In Pages
                If page.Visible Then tabs.TabPages.Add(page.Build(Me))
            Next
            SelectedPage = keep
        End Sub

        Private Shared Sub DisposeAll(items As ToolStripItemCollection)
            For Each ts In items.Cast(Of ToolStripItem)().ToArray()
                ts.Dispose()
            Next
            items.Clear()
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class RibbonPage
        Inherits Component

        Private _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Friend TabPage As TabPage

        Public Property Name As String
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New StandInCollection(Of RibbonPageGroup)

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.Rebuild()
            End Set
        End Property

        ' The page's tab: its groups side by side.
        Friend Function Build(ribbon As RibbonControl) As TabPage
            TabPage = New TabPage(Text) With {.Tag = Me}
            Dim row As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
            For Each group In Groups
                row.Controls.Add(group.Build(ribbon))
            Next
            TabPage.Controls.Add(row)
            Return TabPage
        End Function
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Private _visible As Boolean = True
        Private box As GroupBox

        Public Property Name As String
        Public Property Text As String = ""
        ''' <summary>
        ''' This stub never reads the flag, so no caption button is drawn, while in DevExpress it
        ''' shows a small button in the group's caption.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If box IsNot Nothing Then box.Visible = value
            End Set
        End Property

        ' A captioned box holding one large button per item link.
        Friend Function Build(ribbon As RibbonControl) As GroupBox
            box = New GroupBox With {.Text = Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Visible = _visible,
                .Margin = New Padding(3, 0, 3, 0)}
            Dim strip As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = False,
                .AutoSize = False, .ImageScalingSize = New Size(32, 32), .Location = New Point(3, 16),
                .RenderMode = ToolStripRenderMode.System}
            ItemLinks.FillToolItems(strip.Items, LinkPlace.Large, ribbon)
            ' Mono's tool strips do not size images above text, so the buttons get fixed sizes.
            Dim width = 8
            For Each ts As ToolStripItem In strip.Items
                If TypeOf ts Is ToolStripSeparator Then
                    width += ts.Width + 2
                    Continue For
                End If
                ts.AutoSize = False
                ts.Size = New Size(Math.Max(TextRenderer.MeasureText(ts.Text, strip.Font).Width + If(TypeOf ts Is ToolStripDropDownButton, 22, 10), 40), 62)
                width += ts.Width + 2
            Next
            strip.Size = New Size(width, 66)
            box.Controls.Add(strip)
            Return box
        End Function
    End Class

    ' The "File" menu: its item links become the application button's drop-down.
    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The status bar: one pane per item link, its text following the item's caption.
    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Sub New()
            LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
            ItemLinks.Added = Sub(link) Items.Add(link.Item.CreateShown(LinkPlace.Status))
        End Sub

        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

End Namespace
