Imports System.Diagnostics

''' <summary>
''' MainStartup reads the process's own command line, so each case runs the probe as a separate
''' process and checks what it prints.
''' </summary>
Public Class StartupTests

    ''' <summary>
    ''' The probe is run under mono from the test assembly's folder, with its path quoted. All
    ''' output is read before waiting, so a full pipe cannot stall the probe, and a run longer than
    ''' 60 seconds fails.
    ''' </summary>
    Private Shared Function Launch(args As String) As String
        Dim probe = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(StartupTests).Assembly.Location), "StartupProbe.exe")
        Dim psi As New ProcessStartInfo("mono", """" & probe & """ " & args) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(psi)
            Dim output = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000))
            Return output
        End Using
    End Function

    <Fact>
    Public Sub BlankOrForeignCommandLineIsRefused()
        Dim output = Launch("")
        Assert.Contains("dialog: Bad Startup:", output)
        ' With no rights line, the probe stopped before MainStartup returned to it.
        Assert.DoesNotContain("rights:", output)
        output = Launch("Nobody")
        Assert.Contains("dialog: Bad Startup:", output)
        Assert.DoesNotContain("rights:", output)
    End Sub

    <Fact>
    Public Sub FullRightsGivesEveryRight()
        Dim output = Launch("05496 FullRights")
        Assert.DoesNotContain("dialog:", output)
        ' This expects twenty ones, and all ten flags True.
        Assert.Contains("rights: " & New String("1"c, 20), output)
        Assert.Contains("flags: " & String.Join(",", Enumerable.Repeat("True", 10).ToArray()), output)
    End Sub

    <Fact>
    Public Sub OtherUsersGetTheRightsTheServiceKeepsOrAreTurnedAway()
        Dim output = Launch("05496 ViewOnly")
        Assert.Contains("rights: 01101111111111111111", output)
        Assert.Contains("flags: False,False,False,False,True,True,False,False,False,False", output)
        output = Launch("05496 Nobody")
        ' An unknown user with the same first argument gets a different message from a bad command
        ' line, and also ends before rights print.
        Assert.Contains("dialog: Module Startup: The module encountered an error and will now close.", output)
        Assert.DoesNotContain("rights:", output)
    End Sub

End Class
