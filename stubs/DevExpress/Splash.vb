' Stand-in for DevExpress.XtraSplashScreen (DevExpress WinForms), written from this program's calls.
Imports System.Windows.Forms

Namespace DevExpress.XtraSplashScreen

    ' A borderless form shown in the middle of the screen while the program starts.
    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
        End Sub

        ' Commands are the program's own; the base splash screen has none to carry out.
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

    ' Shows a splash form at once, while its owner form is being built and loaded, and closes it
    ' when the owner is shown.
    Public Class SplashScreenManager
        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            Dim splash = CType(Activator.CreateInstance(splashFormType), Form)
            splash.Show()
            Application.DoEvents() ' the owner's message loop is not running yet, so paint now
            AddHandler parentForm.Shown, Sub() splash.Close()
            AddHandler parentForm.Disposed, Sub() splash.Dispose()
        End Sub
    End Class

End Namespace
