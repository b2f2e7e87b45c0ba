' Stand-in for DevExpress.Utils (DevExpress WinForms), written from this program's calls.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class ToolTipTitleItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
    End Class

    ''' <summary>A tooltip made of a title and text items; ToString gives the text shown.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ArrayList

        Public Overrides Function ToString() As String
            Dim lines As New List(Of String)
            For Each item In Items
                lines.Add(item.Text)
            Next
            Return String.Join(Environment.NewLine, lines)
        End Function
    End Class

    ' A designer collection with AddRange; Added lets its owner react to each new entry.
    Public Class StandInCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Friend Added As Action(Of T)

        Public Sub AddRange(items As IEnumerable(Of T))
            For Each entry In items
                Add(entry)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If Added IsNot Nothing Then Added(item)
        End Sub
    End Class

End Namespace
