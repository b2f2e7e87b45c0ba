' Stand-in for sstMainLookups.clsLookups and daltatoMainLookups.clsLookups (the maker's quick-list lookups), written from this program's calls.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Windows.Forms

Namespace sstMainLookups

    Public Class clsLookups

        ' QuickAssign.ItemType values; they match the main form's Contact_* constants.
        Public Enum Quick_Type As Integer
            Contact_Account = 6002
            Contact_Title = 6004
            Contact_User1 = 6006
            Contact_User2 = 6008
            Contact_User3 = 6010
            Contact_User4 = 6012
            Contact_User5 = 6014
            Contact_User6 = 6016
            Contact_User7 = 6018
            Contact_User8 = 6020
            Contact_Class = 6025
        End Enum

        Public qwkText As String = ""

        ' Lists the QuickAssign items of QuickType; the person may add and remove items (unless
        ' ReadOnlyList) and pick one. Returns 1 with qwkText when one is picked, else 0.
        Public Function ShowQuick(ConnectString As String, QuickType As Quick_Type, Caption As String, SelectMode As Boolean, ReadOnlyList As Boolean) As Integer
            Using frm As New frmQuick(ConnectString, CInt(QuickType))
                frm.Text = If(SelectMode, "Select ", "Manage ") & Caption
                frm.pnlEdit.Visible = Not ReadOnlyList
                Try
                    frm.LoadItems()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Quick List", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return 0
                End Try
                If frm.ShowDialog() <> DialogResult.OK Then Return 0
                qwkText = frm.lstItems.Text
                Return 1
            End Using
        End Function

    End Class

    Friend Class frmQuick
        Inherits Form

        Friend lstItems As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
        Friend pnlEdit As New Panel With {.Dock = DockStyle.Top, .Height = 32}
        Private txtNew As New TextBox With {.Left = 6, .Top = 6, .Width = 170, .MaxLength = 30}
        Private btnAdd As New Button With {.Text = "Add", .Left = 182, .Top = 4, .Width = 60}
        Private btnRemove As New Button With {.Text = "Remove", .Left = 246, .Top = 4, .Width = 64}
        Private btnSelect As New Button With {.Text = "Select"}
        Private btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
        Private ReadOnly sConnect As String
        Private ReadOnly iType As Integer

        Friend Sub New(ConnectString As String, ItemType As Integer)
            sConnect = ConnectString
            iType = ItemType
            ClientSize = New Size(320, 300)
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MinimizeBox = False : MaximizeBox = False : ShowInTaskbar = False
            lstItems.DisplayMember = "QItem"
            pnlEdit.Controls.AddRange({txtNew, btnAdd, btnRemove})
            Dim pnlButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(4)}
            pnlButtons.Controls.AddRange({btnCancel, btnSelect})
            Controls.Add(lstItems) : Controls.Add(pnlEdit) : Controls.Add(pnlButtons)
            AcceptButton = btnSelect : CancelButton = btnCancel
            AddHandler btnAdd.Click, AddressOf AddItem
            AddHandler txtNew.Enter, Sub() AcceptButton = btnAdd
            AddHandler txtNew.Leave, Sub() AcceptButton = btnSelect
            AddHandler btnRemove.Click, AddressOf RemoveItem
            AddHandler btnSelect.Click, AddressOf PickItem
            AddHandler lstItems.DoubleClick, AddressOf PickItem
        End Sub

        Friend Sub LoadItems()
            Dim t As New DataTable
            Using cn As New SqlConnection(sConnect), cmd As New SqlCommand("SELECT AssignID, QItem FROM QuickAssign WHERE ItemType = @ItemType ORDER BY QItem", cn)
                cmd.Parameters.AddWithValue("@ItemType", iType)
                Using da As New SqlDataAdapter(cmd) : da.Fill(t) : End Using
            End Using
            lstItems.DataSource = t
        End Sub

        Private Sub Execute(sql As String, ID As Guid, Optional Item As String = Nothing)
            Using cn As New SqlConnection(sConnect), cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@AssignID", ID)
                If Item IsNot Nothing Then
                    cmd.Parameters.AddWithValue("@QItem", Item)
                    cmd.Parameters.AddWithValue("@ItemType", iType)
                End If
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Sub AddItem(sender As Object, e As EventArgs)
            Dim sItem As String = Trim(txtNew.Text)
            If sItem = "" Then Exit Sub
            For Each r As DataRowView In CType(lstItems.DataSource, DataTable).DefaultView
                If String.Equals(r("QItem").ToString, sItem, StringComparison.OrdinalIgnoreCase) Then
                    MessageBox.Show("'" & sItem & "' is already in the list.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Next
            Try
                Execute("INSERT INTO QuickAssign (AssignID, QItem, ItemType) VALUES (@AssignID, @QItem, @ItemType)", Guid.NewGuid, sItem)
                LoadItems()
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            txtNew.Clear()
            lstItems.SelectedIndex = lstItems.FindStringExact(sItem)
        End Sub

        Private Sub RemoveItem(sender As Object, e As EventArgs)
            Dim r As DataRowView = TryCast(lstItems.SelectedItem, DataRowView)
            If r Is Nothing Then Exit Sub
            If MessageBox.Show("Remove '" & r("QItem").ToString & "' from the list?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            Try
                Execute("DELETE FROM QuickAssign WHERE AssignID = @AssignID", CType(r("AssignID"), Guid))
                LoadItems()
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub PickItem(sender As Object, e As EventArgs)
            If lstItems.SelectedIndex < 0 Then
                MessageBox.Show("Select an item from the list first.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace

Namespace daltatoMainLookups

    ' The same lookups under the suite's other namespace.
    Public Class clsLookups
        Inherits sstMainLookups.clsLookups
    End Class

End Namespace
