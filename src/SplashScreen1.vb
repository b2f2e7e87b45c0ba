' A DevExpress splash screen form that hands every command to the base class unchanged and
' activates itself when loaded.
Imports DevExpress.XtraSplashScreen

Public Partial Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    Public Sub New()
        InitializeComponent()
    End Sub

    #Region "Overrides"

    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub

    #End Region

    Public Enum SplashScreenCommand
        SomeCommandId
    End Enum

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Activating on load brings the splash window to the front and gives it focus.
        Activate()
    End Sub

End Class
