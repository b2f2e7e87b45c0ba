' Stand-in for sstModules.clsModules (the maker's suite sign-in and rights service), written from this program's calls.
Imports System.IO

Namespace sstModules

    Public Class clsModules

        Public Enum ModuleNo As Integer
            Contacts = 6000
        End Enum

        ' Returns the rights string kept for the user and module in RightsFile (blank: ModuleRights.txt
        ' beside this assembly), one "user<TAB>module<TAB>rights" a line; module is its number or name.
        Public Function GetModuleRights(UserID As String, ModuleID As ModuleNo, RightsFile As String) As String
            If Trim(RightsFile) = "" Then
                RightsFile = Path.Combine(Path.GetDirectoryName(GetType(clsModules).Assembly.Location), "ModuleRights.txt")
            End If
            If Not File.Exists(RightsFile) Then Throw New FileNotFoundException("The module rights file was not found: " & RightsFile)
            For Each sLine As String In File.ReadAllLines(RightsFile)
                If sLine.StartsWith("#") Then Continue For
                Dim parts() As String = sLine.Split(ControlChars.Tab)
                If parts.Length < 3 Then Continue For
                If String.Equals(Trim(parts(0)), Trim(UserID), StringComparison.OrdinalIgnoreCase) AndAlso
                   (Trim(parts(1)) = CInt(ModuleID).ToString OrElse String.Equals(Trim(parts(1)), ModuleID.ToString, StringComparison.OrdinalIgnoreCase)) Then
                    Return Trim(parts(2))
                End If
            Next
            Throw New UnauthorizedAccessException("The user '" & UserID & "' has no rights to module " & CInt(ModuleID).ToString & ".")
        End Function

    End Class

End Namespace
