Module modGeneralFunctions

    ''' <summary>
    ''' Opens a file, web address or mailto: link with the program that the system has for it.
    ''' </summary>
    Public Sub LaunchApp(ByVal sPath As String)
        Try
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' Mono opens no document or address itself: the desktop's opener gets it, a local
                ' path with its folders written the Unix way.
                If InStr(sPath, ":") = 0 Then sPath = Replace(sPath, "\", "/")
                Process.Start(New ProcessStartInfo("xdg-open", """" & sPath & """") With {.UseShellExecute = False})
            Else
                Process.Start(sPath)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & sPath, "Launch Application", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The company's name and address as the suite keeps them, one item a line, for return
    ''' addresses. The phone and e-mail lines are added when asked for.
    ''' </summary>
    Public Function CompanyInformation(ByVal IncludePhone As Boolean, ByVal IncludeEmail As Boolean, ByVal IncludeAddress As Boolean) As String
        Dim sInfo As String = GetSetting("Maintenance Coordinator", "Company", "Name", "") & vbCrLf
        If IncludeAddress Then
            For Each sKey As String In {"Address1", "Address2"}
                If GetSetting("Maintenance Coordinator", "Company", sKey, "") <> "" Then sInfo &= GetSetting("Maintenance Coordinator", "Company", sKey, "") & vbCrLf
            Next
            sInfo &= GetSetting("Maintenance Coordinator", "Company", "City", "") & ", " & GetSetting("Maintenance Coordinator", "Company", "State", "") & " " & GetSetting("Maintenance Coordinator", "Company", "Postal", "") & vbCrLf
        End If
        If IncludePhone Then sInfo &= GetSetting("Maintenance Coordinator", "Company", "Phone", "") & vbCrLf
        If IncludeEmail Then sInfo &= GetSetting("Maintenance Coordinator", "Company", "Email", "") & vbCrLf
        Return sInfo
    End Function

End Module
