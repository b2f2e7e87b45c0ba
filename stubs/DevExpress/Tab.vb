' Stand-in for DevExpress.XtraTab (DevExpress WinForms), written from this program's calls.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevExpress.XtraTab

    ''' <summary>
    ''' This stub derives from the WinForms TabControl, while the DevExpress XtraTabControl does
    ''' not.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private pending As XtraTabPage ' chosen before its page was added

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then
                    pending = value
                Else
                    SelectedTab = value
                End If
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If pending IsNot Nothing AndAlso TabPages.Contains(pending) Then SelectedTab = pending
            pending = Nothing
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

End Namespace
