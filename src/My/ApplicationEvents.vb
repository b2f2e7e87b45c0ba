Namespace My

    Partial Friend Class MyApplication

        ' The suite launches the module with its startup argument; MainStartup checks it and sets
        ' the user's rights before the main form is created.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            MainStartup()
        End Sub

    End Class

End Namespace
