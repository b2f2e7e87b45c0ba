' Stand-in for DevExpress.XtraBars (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    ' Where a link of an item is shown; each place gets its own kind of tool strip item.
    Friend Enum LinkPlace
        Large   ' a ribbon page group
        Small   ' the quick access toolbar or the page header
        Menu    ' a drop-down menu
        Status  ' the status bar
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys

        Public Overrides Function ToString() As String
            Return TypeDescriptor.GetConverter(GetType(Keys)).ConvertToString(Key)
        End Function
    End Class

    ' A command shown by every link to it (ribbon button, menu entry, status pane); each shown copy
    ' follows the item's caption, state and tooltip as they change.
    Public MustInherit Class BarItem
        Inherits Component

        Private ReadOnly shown As New List(Of ToolStripItem)
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _superTip As SuperToolTip
        Friend Ribbon As RibbonControl

        Public Event ItemClick As EventHandler(Of ItemClickEventArgs)

        Public Property Name As String
        Public Property Id As Integer
        Public Property Description As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property CategoryGuid As Guid
        Public Property ItemShortcut As BarShortcut

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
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

        Public Property SuperTip As SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As SuperToolTip)
                _superTip = value
                RefreshShown()
            End Set
        End Property

        Friend Sub PerformClick()
            If _enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ''' <summary>
        ''' Each link becomes a WinForms ToolStripItem tagged with its place, whereas DevExpress
        ''' draws ribbon links itself. The item keeps this copy in its list until the copy is
        ''' disposed, so later changes to Caption, Enabled or SuperTip reach it.
        ''' </summary>
        Friend Function CreateShown(place As LinkPlace) As ToolStripItem
            Dim ts = NewToolItem(place)
            Dim img = PickImage(place)
            If img IsNot Nothing Then
                ts.Image = img
                If place = LinkPlace.Large Then
                    ts.ImageScaling = ToolStripItemImageScaling.None
                    ts.TextImageRelation = TextImageRelation.ImageAboveText
                ElseIf place = LinkPlace.Small Then
                    ts.DisplayStyle = ToolStripItemDisplayStyle.Image
                End If
            End If
            ts.Tag = place
            shown.Add(ts)
            AddHandler ts.Disposed, Sub() shown.Remove(ts)
            Apply(ts)
            Return ts
        End Function

        Friend MustOverride Function NewToolItem(place As LinkPlace) As ToolStripItem

        Private Sub Apply(ts As ToolStripItem)
            ts.Text = If(LinkPlace.Large.Equals(ts.Tag), TwoLines(_caption), _caption)
            ts.Enabled = _enabled
            ' A SuperTip shows only as the plain text its ToString gives, in the tool strip's
            ' ordinary tooltip, whereas DevExpress shows a formatted super tooltip.
            ts.ToolTipText = If(_superTip IsNot Nothing, _superTip.ToString(), Description)
        End Sub

        Private Sub RefreshShown()
            For Each ts In shown.ToArray()
                Apply(ts)
            Next
        End Sub

        ' A large ribbon button breaks its caption at the space nearest the middle, as the ribbon does.
        Private Shared Function TwoLines(text As String) As String
            Dim best = -1
            For i = 0 To text.Length - 1
                If text(i) = " "c AndAlso (best < 0 OrElse Math.Abs(i - text.Length \ 2) < Math.Abs(best - text.Length \ 2)) Then best = i
            Next
            Return If(best < 0, text, text.Substring(0, best) & vbLf & text.Substring(best + 1))
        End Function

        Private Function PickImage(place As LinkPlace) As Image
            If Ribbon Is Nothing Then Return Nothing
            Dim large = ImageAt(Ribbon.LargeImages, LargeImageIndex)
            Dim small = ImageAt(Ribbon.Images, ImageIndex)
            If place = LinkPlace.Large Then Return If(large, small)
            Return If(small, large)
        End Function

        Private Shared Function ImageAt(list As ImageList, index As Integer) As Image
            If list Is Nothing OrElse index < 0 OrElse index >= list.Images.Count Then Return Nothing
            Return list.Images(index)
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Friend Overrides Function NewToolItem(place As LinkPlace) As ToolStripItem
            Dim ts As ToolStripItem
            If place = LinkPlace.Menu Then
                Dim mi As New ToolStripMenuItem()
                ' The shortcut is only written beside the menu entry, and pressing the key does
                ' not click the item here, as it does in DevExpress.
                If ItemShortcut IsNot Nothing Then mi.ShortcutKeyDisplayString = ItemShortcut.ToString()
                ts = mi
            Else
                ts = New ToolStripButton()
            End If
            AddHandler ts.Click, Sub() PerformClick()
            Return ts
        End Function
    End Class

    ' A drop-down whose entries are the items of LinksPersistInfo.
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New StandInCollection(Of LinkPersistInfo)

        Friend Overrides Function NewToolItem(place As LinkPlace) As ToolStripItem
            Dim dd As ToolStripDropDownItem
            If place = LinkPlace.Menu Then
                dd = New ToolStripMenuItem()
            Else
                dd = New ToolStripDropDownButton()
            End If
            For Each info In LinksPersistInfo
                If info.Item.Ribbon Is Nothing Then info.Item.Ribbon = Ribbon
                dd.DropDownItems.Add(info.Item.CreateShown(LinkPlace.Menu))
            Next
            Return dd
        End Function
    End Class

    ' A caption-only pane (the status bar's record texts).
    Public Class BarStaticItem
        Inherits BarItem

        Public Property Alignment As BarItemLinkAlignment
        Public Property TextAlignment As StringAlignment = StringAlignment.Near

        Friend Overrides Function NewToolItem(place As LinkPlace) As ToolStripItem
            Dim ts As ToolStripLabel = If(place = LinkPlace.Status, New ToolStripStatusLabel(), New ToolStripLabel())
            If Alignment = BarItemLinkAlignment.Right Then ts.Alignment = ToolStripItemAlignment.Right
            Select Case TextAlignment
                Case StringAlignment.Near : ts.TextAlign = ContentAlignment.MiddleLeft
                Case StringAlignment.Center : ts.TextAlign = ContentAlignment.MiddleCenter
                Case Else : ts.TextAlign = ContentAlignment.MiddleRight
            End Select
            Return ts
        End Function
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarItemLink
        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class BarItemLinkCollection
        Inherits StandInCollection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            Add(link)
            Return link
        End Function

        ' Puts a tool strip item for every link into items, with a separator before each group.
        Friend Sub FillToolItems(items As ToolStripItemCollection, place As LinkPlace, ribbon As RibbonControl)
            For Each link In Me
                If link.Item.Ribbon Is Nothing Then link.Item.Ribbon = ribbon
                If link.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                items.Add(link.Item.CreateShown(place))
            Next
        End Sub
    End Class

End Namespace
