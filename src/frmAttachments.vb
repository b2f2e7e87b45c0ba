''' <summary>
''' Lets the user pick a file, give it a description, and confirm both. The path and description
''' stay in two text boxes. Browsing fills the path and takes the description from the text after
''' the last backslash. Accept needs both boxes to be non-blank, then sets DialogResult to OK and
''' hides the form, so the caller can still read the boxes. Test opens the current path through
''' LaunchApp.
''' </summary>
Public Class frmAttachments

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim sPrevFile As String = ""

        If Trim$(txtAttachPath.Text) <> "" Then sPrevFile = txtAttachPath.Text

        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            ' The dialog starts from the previous path when there is one.
            If Trim$(sPrevFile) <> "" Then
                .InitialDirectory = sPrevFile
                .FileName = sPrevFile
            Else
                .FileName = "New Attachment"
            End If
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "All Files|*.*"
            .FilterIndex = 1
        End With

        'open dialog box in windows environment
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtAttachPath.Text = OpenFileDialog1.FileName
            GetFileName()
        End If

    End Sub

    Private Sub GetFileName()
        Dim i As Short
        Dim sLen As Short

        sLen = Len(txtAttachPath.Text)
        ' Scans backward for the last backslash, e.g. "C:\Docs\a.txt" stops at 8, giving "a.txt";
        ' with no backslash the description keeps its old value.
        For i = sLen To 1 Step -1
            If Mid$(txtAttachPath.Text, i, 1) = "\" Then
                txtAttachDescription.Text = Mid$(txtAttachPath.Text, i + 1, sLen)
                Exit For
            End If
        Next

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim sAppPath As String
        ' A blank path launches nothing.
        If Trim$(txtAttachPath.Text) <> "" Then
            sAppPath = txtAttachPath.Text
            Call modGeneralFunctions.LaunchApp(sAppPath)
        End If
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If Trim$(txtAttachPath.Text) = "" Then
            MessageBox.Show("You must provide an attachment path.", "Bad Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Trim$(txtAttachDescription.Text) = "" Then
            MessageBox.Show("You must provide an attachment description.", "Bad Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ' Hiding rather than closing keeps both text boxes readable after the dialog returns.
            Me.Hide()
        End If
    End Sub

    Private Sub frmAttachments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
