' Stand-in for the RTF editor dialog of sstDocs (the maker's library), written from this program's calls.
Imports System.Drawing
Imports System.Windows.Forms

Namespace sstDocs

    Friend Class frmRTFEditor
        Inherits Form

        Friend rtbText As New RichTextBox With {.Dock = DockStyle.Fill, .AcceptsTab = True}

        Friend Sub New(Title As String, Prompt As String, AllowEdit As Boolean)
            Text = Title
            ClientSize = New Size(560, 420)
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False : MinimizeBox = False
            rtbText.ReadOnly = Not AllowEdit

            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32, .Padding = New Padding(2)}
            For Each st As FontStyle In {FontStyle.Bold, FontStyle.Italic, FontStyle.Underline}
                Dim b As New Button With {.Text = st.ToString, .Width = 70, .Tag = st, .Enabled = AllowEdit}
                AddHandler b.Click, AddressOf ToggleStyle
                bar.Controls.Add(b)
            Next

            Dim pnlButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(4)}
            Dim btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Enabled = AllowEdit}
            Dim btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
            pnlButtons.Controls.AddRange({btnCancel, btnOK})
            CancelButton = btnCancel

            Controls.Add(rtbText)
            If Trim(Prompt) <> "" Then Controls.Add(New Label With {.Text = Prompt, .Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft})
            Controls.Add(bar)
            Controls.Add(pnlButtons)
        End Sub

        Private sStart As String = ""

        Friend Sub SetText(s As String)
            sStart = If(s, "")
        End Sub

        ' RTF text is loaded as RTF, anything else as plain text; loaded once the box is shown, so
        ' its formatting is drawn.
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If sStart.TrimStart().StartsWith("{\rtf") Then
                Try
                    rtbText.Rtf = sStart
                    ' The closing \par reads back as a last empty line; drop it so each save does not add one.
                    If rtbText.Text.EndsWith(vbLf) Then
                        rtbText.Select(rtbText.TextLength - 1, 1)
                        rtbText.SelectedText = ""
                    End If
                    Exit Sub
                Catch ex As ArgumentException
                End Try
            End If
            rtbText.Text = sStart
        End Sub

        Private Sub ToggleStyle(sender As Object, e As EventArgs)
            Dim st As FontStyle = CType(CType(sender, Button).Tag, FontStyle)
            Dim f As Font = If(rtbText.SelectionFont, rtbText.Font)
            rtbText.SelectionFont = New Font(f, f.Style Xor st)
            rtbText.Focus()
        End Sub

    End Class

End Namespace
