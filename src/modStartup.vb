Module modStartup

    ''' <summary>
    ''' The folder the suite runs from. GetMCSet reads it from the suite's settings; until then it
    ''' is the program's own folder.
    ''' </summary>
    Private MCAppPath As String = Application.StartupPath

    ''' <summary>
    ''' Reads the suite's settings that set the paths used throughout the module.
    ''' </summary>
    Public Sub GetMCSet()
        MCAppPath = GetSetting("Maintenance Coordinator", "Settings", "AppPath", Application.StartupPath)
    End Sub

    Public Function AppPath() As String
        Return MCAppPath
    End Function

End Module
