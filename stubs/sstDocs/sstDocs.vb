' Stand-in for sstDocs.sstDocs (the maker's RTF editor, special fields and documents database), written from this program's calls.
Imports System.Data
Imports System.Windows.Forms

Namespace sstDocs

    Public Class sstDocs

        ' The editor's result as RTF, set when ShowRTFEditor returns 1.
        Public RichText As String = ""

        ' Edits Text (RTF or plain) in a dialog titled Title; Prompt, when not blank, shows above it.
        ' Returns 1 on OK with the result in RichText, else 0.
        Public Function ShowRTFEditor(Text As String, AllowEdit As Boolean, Title As String, Prompt As String) As Integer
            Using frm As New frmRTFEditor(Title, Prompt, AllowEdit)
                frm.SetText(Text)
                If frm.ShowDialog() <> DialogResult.OK Then Return 0
                RichText = frm.rtbText.Rtf
                Return 1
            End Using
        End Function

        ' Shows the Special rows of the module.
        Public Sub ShowSpecialList(ConnectString As String, ModuleNo As Integer)
            Try
                Dim t As DataTable = GetTable(ConnectString, "SELECT " & SpecialColumns() & " FROM Special WHERE ModuleNo = @ModuleNo ORDER BY GroupName", "@ModuleNo", CShort(ModuleNo))
                Using frm As New frmSpecialList(t)
                    frm.ShowDialog()
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Special Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ' Edits one Special row; returns 1 when it was saved.
        Public Function SpecialFieldsCurrent(ConnectString As String, UniqueID As Guid) As Integer
            Try
                Dim t As DataTable = GetTable(ConnectString, "SELECT " & SpecialColumns() & " FROM Special WHERE UniqueID = @UniqueID", "@UniqueID", UniqueID)
                If t.Rows.Count = 0 Then
                    MessageBox.Show("The special field record was not found.", "Special Fields", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return 0
                End If
                Using frm As New frmSpecial(Nothing)
                    frm.ShowRow(t.Rows(0))
                    If frm.ShowDialog() <> DialogResult.OK Then Return 0
                    Dim sets As New List(Of String)
                    For Each c As String In SpecialColumns().Split(","c)
                        sets.Add(Trim(c) & " = @" & Trim(c))
                    Next
                    Execute(ConnectString, "UPDATE Special SET " & String.Join(", ", sets) & " WHERE UniqueID = @UniqueID",
                            frm.Values("@UniqueID", UniqueID))
                End Using
                Return 1
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Special Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return 0
            End Try
        End Function

        ' Adds a Special row of the module for ParentUID; the titles can be taken from a group the
        ' module already has. Returns 1 when it was added.
        Public Function ShowAddSpecial(ConnectString As String, ModuleNo As Integer, ParentUID As Guid) As Integer
            Try
                Dim groups As DataTable = GetTable(ConnectString, "SELECT " & SpecialColumns() & " FROM Special WHERE ModuleNo = @ModuleNo ORDER BY GroupName", "@ModuleNo", CShort(ModuleNo))
                Using frm As New frmSpecial(groups)
                    frm.Text = "Add Special Fields"
                    If frm.ShowDialog() <> DialogResult.OK Then Return 0
                    Dim cols As String = SpecialColumns()
                    Execute(ConnectString, "INSERT INTO Special (UniqueID, ParentUID, ModuleNo, Type, " & cols & ") VALUES (@UniqueID, @ParentUID, @ModuleNo, @Type, @" & cols.Replace(", ", ", @") & ")",
                            frm.Values("@UniqueID", Guid.NewGuid, "@ParentUID", ParentUID, "@ModuleNo", CShort(ModuleNo), "@Type", CShort(0)))
                End Using
                Return 1
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Special Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return 0
            End Try
        End Function

        ' The documents database of one record (DocGroups.RecordID): its documents listed, added,
        ' opened and removed. Title names the record; a new DocGroups row takes it as Description.
        Public Sub ShowDocuments(ConnectString As String, ModuleNo As Integer, RecordID As Guid, Title As String)
            Using frm As New frmDocuments(Me, ConnectString, ModuleNo, RecordID, Title)
                Try
                    frm.LoadDocuments()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Documents", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try
                frm.ShowDialog()
            End Using
        End Sub

        ' "GroupName, Title1, ..., Title10, Field1, ..., Field10"
        Friend Shared Function SpecialColumns() As String
            Dim cols As New List(Of String)
            cols.Add("GroupName")
            For i As Integer = 1 To 10 : cols.Add("Title" & i) : Next
            For i As Integer = 1 To 10 : cols.Add("Field" & i) : Next
            Return String.Join(", ", cols)
        End Function

    End Class

End Namespace
