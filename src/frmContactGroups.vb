' Lets the user add, delete and pick contact groups from the Contact_Groups table, shown through
' bsContactGroups and a DevExpress grid and navigator. Adding runs across three handlers: the
' Append button asks for a title and stores it in New_Title, AddingNew sets AddingRecord, and the
' next PositionChanged calls AddNewItem, which fills the new row and saves it at once. Deleting
' removes the row from the bound table and deletes it in the database with a separate SQL command.
' HasChanges tracks changes since the last save or cancel and is read only when a group is
' selected.
Imports System.ComponentModel

Public Class frmContactGroups
    ''' <summary>
    ''' Set by AddingNew and cleared first thing in AddNewItem, so only the PositionChanged right
    ''' after an append fills in a new row.
    ''' </summary>
    Dim AddingRecord As Boolean = False
    ''' <summary>
    ''' Title for the next appended row; the Append handler sets it before the navigator adds the
    ''' row, and it starts as New Group.
    ''' </summary>
    Dim New_Title As String = "New Group"
    ''' <summary>
    ''' Set by appends and deletes, cleared by a successful EndEdit save or by CancelEdit; btnSelect
    ''' asks before leaving while it is True.
    ''' </summary>
    Dim HasChanges As Boolean = False
    '----------------------------------------------------------
    '       responds to the click of a navigator button    
    '----------------------------------------------------------
    Private Sub dataGroups_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataGroups.ButtonClick
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Marking it handled stops the navigator's own removal, so a row is removed only
            ' through DeleteRecord's confirmation.
            e.Handled = True
            DeleteRecord()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            Dim NewGroup As String = InputBox("Enter your new item in the space provided and click OK.", "New Group", "New Group")
            ' InputBox returns an empty string on Cancel, so Cancel, blank titles and duplicates
            ' all end here, and Handled stops the navigator from appending a row.
            If Trim(NewGroup) = "" Or HasGroup(NewGroup) = True Then
                e.Handled = True
                Exit Sub
            End If
            ' Handled is left False, so the navigator then appends the row, which raises AddingNew
            ' and later AddNewItem. Only the first 30 characters are kept: a 45-character entry
            ' stores characters 1 to 30, while HasGroup checked the full text.
            New_Title = Mid(NewGroup, 1, 30)
            HasChanges = True
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                ' EndEdit commits the current row's pending edit into the table so Update sends
                ' it; on an exception HasChanges stays True.
                bsContactGroups.EndEdit()
                taContactGroups.Update(EvvaRixDataSet.Contact_Groups)
                HasChanges = False
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.CancelEdit Then
            ' Only the flag is cleared; the navigator still runs its own cancel because Handled is
            ' left False.
            HasChanges = False
        Else
            ' do nothing
        End If
    End Sub
    '--------------------------------------------------------------
    '      check for existing group before inserting   
    '--------------------------------------------------------------
    Private Function HasGroup(ByVal NewGroup As String) As Boolean
        Dim s As String = "The group '" & Trim(NewGroup) & "' already exists. It will not be added again."
        HasGroup = False
        ' An empty list skips the search; when nothing matches, Find returns -1 and the result
        ' stays False.
        If bsContactGroups.Count > 0 Then
            Dim pos As Integer = bsContactGroups.Find("Description", NewGroup)
            If pos >= 0 Then
                Dim drv As DataRowView = bsContactGroups(pos)
                If drv("Description") = NewGroup Then
                    HasGroup = True
                    MessageBox.Show(s, "New Group", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        End If
    End Function
    '------------------------------------------------------------------------
    '    adding new item event methods and procedures
    '-----------------------------------------------------------------------
    Private Sub bsContactGroups_AddingNew(sender As Object, e As AddingNewEventArgs) Handles bsContactGroups.AddingNew
        AddingRecord = True
    End Sub
    Private Sub bsContactGroups_PositionChanged(sender As Object, e As EventArgs) Handles bsContactGroups.PositionChanged
        ' Appending moves the position to the new row, so this is where the AddingNew flag is
        ' acted on.
        If AddingRecord Then AddNewItem()
        ' Guards Current, which has no row when the list is empty.
        If bsContactGroups.Count > 0 Then
            Dim drv As DataRowView = bsContactGroups.Current
            lblCurrentRecord.Text = drv("Description")
        End If
    End Sub
    Private Sub AddNewItem()
        ' Cleared before Update and Fill, which move the position again and would otherwise run
        ' this method a second time.
        AddingRecord = False
        HasChanges = True
        Try
            Dim drv As DataRowView = bsContactGroups.Current
            ' Every group added here gets a new GUID key, the pending title and Type 3000.
            drv("GroupID") = Guid.NewGuid
            drv("Description") = New_Title
            drv("Type") = 3000
            ' The row is saved at once instead of waiting for the EndEdit button, then the table
            ' is refilled from the database while the grid is unbound.
            bsContactGroups.EndEdit()
            taContactGroups.Update(EvvaRixDataSet.Contact_Groups)
            gridGroups.DataSource = Nothing
            taContactGroups.Fill(EvvaRixDataSet.Contact_Groups)
            gridGroups.DataSource = bsContactGroups
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    '------------------------------------------------------------------------
    '    delete item from Contact_Groups
    '-----------------------------------------------------------------------
    Private Sub DeleteRecord()
        Dim drv As DataRowView = bsContactGroups.Current
        Dim ItemID As String = drv("GroupID").ToString
        Dim t As Int16 = drv("Type")
        Dim s As String = "Do you really want to delete the selected item?" & vbCrLf & vbCrLf & ItemID
        Try
            If MessageBox.Show(s, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' DelItem deletes the database copy; the removed row is then accepted so that a
                ' later Update from the EndEdit button has no delete of its own to send.
                Dim row As DataRow = drv.Row
                bsContactGroups.RemoveCurrent()

                ' If DelItem returns False, the row stays marked deleted in the table, so the next
                ' EndEdit Update would send a delete for it.
                Dim n As Boolean = DelItem(ItemID)
                If n Then row.AcceptChanges()
                ' Set even when DelItem fails, so selecting still warns about unsaved changes.
                HasChanges = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Function DelItem(ByVal ItemID As String) As Boolean
        DelItem = False
        Me.Cursor = Cursors.WaitCursor
        Dim strConnect As String = MainConnect()

        ' The SELECT loads the group's row before the DELETE runs on a separate connection.
        Dim strSQLex As String = "SELECT GroupID FROM Contact_Groups WHERE GroupID = @ItemID"
        Dim strSQL As String
        strSQL = "DELETE Contact_Groups WHERE GroupID = @ItemID_del"

        Dim daPartGroups As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(strSQLex, strConnect)
        daPartGroups.SelectCommand.Parameters.AddWithValue("@ItemID", ItemID)
        Dim dtPartGroups As DataTable = New DataTable("Contact_Groups")
        daPartGroups.Fill(dtPartGroups)
        Dim cnPartGroups As SqlClient.SqlConnection = New SqlClient.SqlConnection(strConnect)
        cnPartGroups.Open()
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(strSQL, cnPartGroups)
        cmd.Parameters.AddWithValue("ItemID_del", ItemID)
        ' Needs the group's Contact_Groups row; with none, Rows(0) throws before the delete runs
        ' and the error reaches DeleteRecord's handler.
        Dim dr As DataRow = dtPartGroups.Rows(0)
        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Item Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnPartGroups.Close()
            Me.Cursor = Cursors.Default
            Exit Function
        End Try
        Try
            daPartGroups.Update(dtPartGroups)
            ' True only when both the DELETE and the adapter Update finish without an exception;
            ' each failure shows its own message.
            DelItem = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Item Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnPartGroups.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Function
    
    '-------------------------------------------------------------------------
    '     user selects a group from this form
    '-------------------------------------------------------------------------
    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        ' Button2 makes No the default, so pressing Enter keeps the form open.
        If HasChanges = True Then
            If MessageBox.Show("You have unsaved changes. Do you still want to exit?", "Unsaved Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Exit Sub
            End If
        End If
        ' With no groups there is nothing to return, and the form stays open.
        If bsContactGroups.Count < 1 Then
            ' canel is all we can do here.
            Exit Sub
        End If
        Dim drv As DataRowView = bsContactGroups.Current
        ' The Description goes to the form's Tag and the GroupID to btnSelect's Tag for code
        ' holding the form to read; Hide leaves the form undisposed.
        Me.Tag = drv("Description")
        btnSelect.Tag = drv("GroupID")
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

 
    Private Sub frmContactGroups_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Loads the Contact_Groups table through the table adapter before the form is shown.
        taContactGroups.Fill(EvvaRixDataSet.Contact_Groups)
    End Sub
End Class
