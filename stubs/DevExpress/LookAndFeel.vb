' Stand-in for DevExpress.LookAndFeel and DevExpress.UserSkins (DevExpress WinForms), written from this
' program's calls. Skins are drawing, which a plain stand-in keeps as a name only.
Imports System.ComponentModel

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Property SkinName As String = "DevExpress Style"

        Public Overrides Function ToString() As String
            Return SkinName
        End Function
    End Class

    ' Sets the look and feel of the whole program, which is UserLookAndFeel.Default.
    Public Class DefaultLookAndFeel
        Inherits Component

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public Class BonusSkins
        ' Registering adds the bonus skins' drawings; with skins kept as names there is nothing to add.
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
