' Stand-in for the special fields dialogs of sstDocs (the maker's library), written from this program's calls.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

Namespace sstDocs

    ' One Special row: its group name and ten title / field pairs.
    Friend Class frmSpecial
        Inherits Form

        Private cboGroup As New ComboBox With {.Location = New Point(90, 10), .Width = 250, .MaxLength = 25}
        Private txtTitle(9) As TextBox
        Private txtField(9) As TextBox
        Private ReadOnly dtGroups As DataTable

        ' Groups: the module's Special rows, whose group names are offered with their titles; Nothing
        ' when editing a row.
        Friend Sub New(Groups As DataTable)
            dtGroups = Groups
            Text = "Special Fields"
            ClientSize = New Size(440, 370)
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MinimizeBox = False : MaximizeBox = False : ShowInTaskbar = False
            Controls.Add(New Label With {.Text = "Group Name:", .Location = New Point(10, 13), .AutoSize = True})
            Controls.Add(cboGroup)
            Controls.Add(New Label With {.Text = "Title", .Location = New Point(40, 42), .AutoSize = True})
            Controls.Add(New Label With {.Text = "Field", .Location = New Point(200, 42), .AutoSize = True})
            For i As Integer = 0 To 9
                Controls.Add(New Label With {.Text = (i + 1).ToString, .Location = New Point(10, 63 + i * 26), .AutoSize = True})
                txtTitle(i) = New TextBox With {.Location = New Point(40, 60 + i * 26), .Width = 150, .MaxLength = 25}
                txtField(i) = New TextBox With {.Location = New Point(200, 60 + i * 26), .Width = 230, .MaxLength = 40}
                Controls.Add(txtTitle(i)) : Controls.Add(txtField(i))
            Next
            Dim btnSave As New Button With {.Text = "Save", .Location = New Point(274, 330), .Width = 75}
            Dim btnCancel As New Button With {.Text = "Cancel", .Location = New Point(355, 330), .Width = 75, .DialogResult = DialogResult.Cancel}
            Controls.Add(btnSave) : Controls.Add(btnCancel)
            CancelButton = btnCancel
            AddHandler btnSave.Click, AddressOf SaveClick
            If dtGroups IsNot Nothing Then
                For Each r As DataRow In dtGroups.Rows
                    Dim g As String = r("GroupName").ToString
                    If g <> "" AndAlso Not cboGroup.Items.Contains(g) Then cboGroup.Items.Add(g)
                Next
                AddHandler cboGroup.SelectedIndexChanged, AddressOf GroupPicked
            End If
        End Sub

        Friend Sub ShowRow(r As DataRow)
            cboGroup.Text = r("GroupName").ToString
            For i As Integer = 0 To 9
                txtTitle(i).Text = r("Title" & (i + 1)).ToString
                txtField(i).Text = r("Field" & (i + 1)).ToString
            Next
        End Sub

        ' A known group brings its titles.
        Private Sub GroupPicked(sender As Object, e As EventArgs)
            For Each r As DataRow In dtGroups.Rows
                If r("GroupName").ToString = cboGroup.Text Then
                    For i As Integer = 0 To 9
                        txtTitle(i).Text = r("Title" & (i + 1)).ToString
                    Next
                    Exit Sub
                End If
            Next
        End Sub

        Private Sub SaveClick(sender As Object, e As EventArgs)
            If Trim(cboGroup.Text) = "" Then
                MessageBox.Show("You must provide a group name.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            DialogResult = DialogResult.OK
        End Sub

        ' The parameters @GroupName, @Title1..10, @Field1..10 followed by Extra (name, value pairs).
        Friend Function Values(ParamArray Extra() As Object) As Object()
            Dim p As New List(Of Object) From {"@GroupName", Trim(cboGroup.Text)}
            For i As Integer = 0 To 9 : p.Add("@Title" & (i + 1)) : p.Add(txtTitle(i).Text) : Next
            For i As Integer = 0 To 9 : p.Add("@Field" & (i + 1)) : p.Add(txtField(i).Text) : Next
            p.AddRange(Extra)
            Return p.ToArray
        End Function

    End Class

    ' The module's Special rows, read only.
    Friend Class frmSpecialList
        Inherits Form

        Friend Sub New(Rows As DataTable)
            Text = "Special Fields"
            ClientSize = New Size(640, 360)
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False : MinimizeBox = False
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .DataSource = Rows, .ReadOnly = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersVisible = False}
            Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(4)}
            Dim btnClose As New Button With {.Text = "Close", .DialogResult = DialogResult.Cancel}
            pnl.Controls.Add(btnClose)
            CancelButton = btnClose
            Controls.Add(grid) : Controls.Add(pnl)
        End Sub

    End Class

End Namespace
