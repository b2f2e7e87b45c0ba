''' <summary>
''' Accepts the dialog with OK only when a document name was typed; a blank or whitespace-only name
''' shows a warning and keeps the dialog open.
''' </summary>
Public Class frmNewDoc

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Trim(txtDocName.Text) = "" Then
            MessageBox.Show("You must provide a name for your document", "New Document", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Hide()
    End Sub

End Class
