' Keeps the contacts ribbon form's editing state, builds its designer controls on construction and
' releases the designer container when the form is explicitly disposed.
Imports DevExpress.Utils
Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Dim CopyRec As String() = New String(20) {}
    Dim ContactGuid As Guid = Guid.Empty
    Dim AddingRecord As Boolean = False
    Dim HasChanges As Boolean = False
    Dim regKey As String = "Maintenance Coordinator\Contacts\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped during finalization, because other managed objects may already have been
        ' collected by then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
