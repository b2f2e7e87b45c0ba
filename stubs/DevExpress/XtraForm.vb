' Stand-in for DevExpress.XtraEditors.XtraForm (DevExpress WinForms), written from this program's calls.
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    ' The skinned form; with skins kept as names it is a plain form.
    Public Class XtraForm
        Inherits Form
    End Class

End Namespace
