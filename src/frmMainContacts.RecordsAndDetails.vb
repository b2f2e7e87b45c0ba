Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set by bsAltContacts_AddingNew and cleared by the next PositionChanged that finds rows, so
    ''' the keys of a new alternate contact are filled in exactly once.
    ''' </summary>
    Dim AddingAltContact As Boolean = False
    ''' <summary>
    ''' Works like AddingAltContact. Between the two events, frmAttachments stays open so that
    ''' PositionChanged can read the path and description typed into it.
    ''' </summary>
    Dim AddingAttachment As Boolean = False

#Region "Records"
    ''' <summary>
    ''' Each Move changes Position and so raises bsContacts_PositionChanged, which refilters the
    ''' child lists and resets the buttons through UpdateDataControl.
    ''' </summary>
    Private Sub rbDBMoveFirst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsContacts.MoveFirst()
    End Sub
    Private Sub rbDBMovePrevious_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsContacts.MovePrevious()
    End Sub
    Private Sub rbDBMoveNext_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsContacts.MoveNext()
    End Sub
    Private Sub rbDBMoveLast_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsContacts.MoveLast()
    End Sub

    ''' <summary>
    ''' Runs the record actions shared by the ribbon buttons. "AddNew" starts a new contact with its
    ''' own ContactID and shows it on the Details tab, ready to type into.
    ''' </summary>
    Private Sub dataActions(ByVal sAction As String)
        ' Only "AddNew" is handled, and any other action string does nothing.
        Select Case sAction
            Case "AddNew"
                If Not Rt_New Then
                    NotAllowed()
                    Exit Sub
                End If
                ' AddingRecord keeps PositionChanged away from the row until its key is set.
                AddingRecord = True
                Dim drv As DataRowView = bsContacts.AddNew()
                ' The new row's own index is selected so that it becomes the row whose key is set
                ' below.
                bsContacts.Position = bsContacts.IndexOf(drv)
                ' ContactID must be set before PositionChanged runs, because that handler copies
                ' it into ContactGuid and into the child filters.
                drv("ContactID") = Guid.NewGuid
                drv("Company") = ""
                AddingRecord = False
                ' PositionChanged is called by hand because the events raised while AddingRecord
                ' was True skipped the row. It loads ContactGuid, filters every child list to the
                ' new ID, which leaves those lists empty, and refreshes the counter.
                bsContacts_PositionChanged(bsContacts, EventArgs.Empty)
                TabControl1.SelectedTabPage = tabDetails
                txtCompany.Focus()
        End Select
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        ' With an empty list, Current is Nothing, so the handler stops here.
        If bsContacts.Count < 1 Then Exit Sub
        Dim drv As DataRowView = bsContacts.Current
        ' The row is taken before CancelEdit, because cancelling a pending new row removes it from
        ' the list and Current would then point at another row.
        Dim row As DataRow = drv.Row
        bsContacts.CancelEdit()
        ' An edit already committed to the row is rolled back too; a new row that was never saved
        ' goes.
        If row.RowState <> DataRowState.Detached Then row.RejectChanges()
    End Sub

    Private Sub rbDBDeleteRecord_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDeleteRecord.ItemClick
        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If
        If bsContacts.Count < 1 Then Exit Sub
        Dim drv As DataRowView = bsContacts.Current
        Dim msg As String = "Do you want to delete the current record?" & vbCrLf & vbCrLf & drv("Company").ToString
        ' The order of checks is rights, then an empty list, then confirmation. OrElse makes
        ' DelContact run only for a row that already exists in the database, and a False result
        ' from it leaves the row in the list.
        If MessageBox.Show(msg, "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
        ' A contact that was never saved, still pending or added, has nothing in the database to delete.
        If drv.IsNew OrElse drv.Row.RowState = DataRowState.Added OrElse DelContact(drv("ContactID")) Then DropCurrent(bsContacts)
    End Sub

    ''' <summary>
    ''' Removes the current row from its list once its database row is gone, so that a later
    ''' Update has no delete of its own to send.
    ''' </summary>
    Private Sub DropCurrent(ByVal bs As BindingSource)
        ' The row is taken before RemoveCurrent, since the list then moves Current to a
        ' neighbouring row.
        Dim row As DataRow = CType(bs.Current, DataRowView).Row
        bs.RemoveCurrent()
        ' RemoveCurrent marks a stored row Deleted, and AcceptChanges then drops it from the
        ' table. For example, a Modified row becomes Deleted and then disappears, so the table
        ' adapter has nothing to send for it. A newly added row is detached by RemoveCurrent and
        ' skips this step.
        If row.RowState = DataRowState.Deleted Then row.AcceptChanges()
    End Sub

    Private Sub rbDefaultSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultSort.ItemClick
        ' Clears any filter or sort applied to the main list and returns it to the order in which
        ' the adapter filled it.
        bsContacts.RemoveFilter()
        bsContacts.RemoveSort()
    End Sub

    Private Sub rbContactLookup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbContactLookup.ItemClick
        ' frmContactsLook is the form's default instance, so the Dispose below makes the next use
        ' build a fresh form.
        If frmContactsLook.ShowDialog() = DialogResult.OK Then
            Dim drv As DataRowView = frmContactsLook.bsContacts.Current
            ' The main list moves to the row with the same ContactID as the row chosen in the
            ' lookup, and the position change refreshes the details.
            Me.bsContacts.Position = bsContacts.Find("ContactID", drv("ContactID"))
        End If
        frmContactsLook.Dispose()
    End Sub

    Private Sub rbDocuments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDocuments.ItemClick
        ShowDocuments()
    End Sub

    ''' <summary>
    ''' Opens the documents database of the current contact.
    ''' </summary>
    Private Sub ShowDocuments()
        If bsContacts.Count < 1 Then Exit Sub
        Dim drv As DataRowView = bsContacts.Current
        Dim frmDocs As New sstDocs.sstDocs
        ' ContactGuid comes from the last PositionChanged, and the company name comes from the
        ' current row.
        frmDocs.ShowDocuments(MainConnect(), ModuleID, ContactGuid, drv("Company").ToString)
        frmDocs = Nothing
    End Sub
#End Region

#Region "Details"
    Private Sub btnCheckReference_Click(sender As Object, e As EventArgs) Handles btnCheckReference.Click
        ' The "cannot be used" message appears only for a non-blank reference on a real contact. A
        ' failed check on a blank reference, or with no contact, shows nothing.
        If UniqueReference(txtReference.Text, ContactGuid) Then
            MessageBox.Show("The reference '" & Trim(txtReference.Text) & "' is unique.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Trim(txtReference.Text) <> "" And ContactGuid <> Guid.Empty Then
            MessageBox.Show("The requested reference cannot be used. It belongs to another contact.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Builds a reference from the first six letters and digits of the company name, numbered
    ''' from 2 on when another contact already uses it.
    ''' </summary>
    Private Sub btnAutoReference_Click(sender As Object, e As EventArgs) Handles btnAutoReference.Click
        Dim sBase As String = ""
        ' Example: "Acme & Sons Ltd" is upper-cased, and its first six letters and digits give
        ' "ACMESO". Spaces and symbols are skipped, and Char.IsLetterOrDigit also accepts
        ' non-English letters.
        For Each c As Char In UCase(txtCompany.Text)
            If Char.IsLetterOrDigit(c) And Len(sBase) < 6 Then sBase &= c
        Next
        ' A name without letters or digits, or the absence of a current contact, leaves the
        ' reference unchanged.
        If sBase = "" Or ContactGuid = Guid.Empty Then Exit Sub
        Dim sRef As String = sBase
        Dim n As Integer = 1
        ' Suffixes are tried in turn, giving ACMESO2, ACMESO3 and so on. The loop ends at n = 1000
        ' at the latest, so the last candidate is ACMESO1000.
        While Not UniqueReference(sRef, ContactGuid, False) And n < 1000
            n += 1
            sRef = sBase & n.ToString
        End While
        txtReference.Text = sRef
    End Sub

    Private Sub btnSelectState_Click(sender As Object, e As EventArgs) Handles btnSelectState.Click
        ' frmStates hands the chosen state back in its Tag. The default instance is disposed after
        ' each use in both state buttons.
        If frmStates.ShowDialog() = DialogResult.OK Then txtState.Text = frmStates.Tag
        frmStates.Dispose()
    End Sub
    Private Sub btnBillState_Click(sender As Object, e As EventArgs) Handles btnBillState.Click
        If frmStates.ShowDialog() = DialogResult.OK Then txtBillState.Text = frmStates.Tag
        frmStates.Dispose()
    End Sub

    Private Sub btnOpenWebSite_Click(sender As Object, e As EventArgs) Handles btnOpenWebSite.Click
        Dim strSite As String = Trim(txtWebSite.Text)
        If strSite = "" Then Exit Sub
        If InStr(strSite, "://") < 1 Then strSite = "http://" & strSite
        LaunchApp(strSite)
    End Sub
    Private Sub btnEmailContact_Click(sender As Object, e As EventArgs) Handles btnEmailContact.Click
        ' A blank address opens nothing, and the trimmed address is sent as a MailTo: link.
        If Trim(txtEmail.Text) <> "" Then LaunchApp("MailTo:" & Trim(txtEmail.Text))
    End Sub

    ''' <summary>
    ''' Opens the quick list manager for a combo's list and refills the combo from it; an item
    ''' picked there goes into the combo.
    ''' </summary>
    Private Sub ManageQuickList(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal QuickType As Integer, ByVal Caption As String)
        ' Editing a quick list requires edit rights, checked the same way as for groups.
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim sLookup As New daltatoMainLookups.clsLookups
        If sLookup.ShowQuick(MainConnect, QuickType, Caption, False, False) = 1 Then cbo.Text = sLookup.qwkText
        ' The combo is refilled even when nothing was picked, so additions or removals made in the
        ' manager appear at once.
        FillQuickCombo(cbo, QuickType, False)
        sLookup = Nothing
    End Sub
    Private Sub btnAccount_Click(sender As Object, e As EventArgs) Handles btnAccount.Click
        ManageQuickList(cboAccount, Contact_Account, "Contact Accounts")
    End Sub
    Private Sub btnContactTitle_Click(sender As Object, e As EventArgs) Handles btnContactTitle.Click
        ManageQuickList(cboContactTitle, Contact_Title, "Contact Titles")
        ' Both title combos share the Contact_Title list, so the other one is refilled too. The
        ' handler for the alternate title does the same in reverse.
        FillQuickCombo(cboAltContactTitle, Contact_Title, False)
    End Sub
    Private Sub btnAltContactTitle_Click(sender As Object, e As EventArgs) Handles btnAltContactTitle.Click
        ManageQuickList(cboAltContactTitle, Contact_Title, "Contact Titles")
        FillQuickCombo(cboContactTitle, Contact_Title, False)
    End Sub
#End Region

#Region "Groups"
    ''' <summary>
    ''' Lists the groups that the current contact is assigned to.
    ''' </summary>
    Private Sub ShowAssignedGroups()
        ' The list is cleared first, so a failed query leaves it empty rather than showing the
        ' previous contact's groups.
        listGroups.Items.Clear()
        Dim sSQL As String = "SELECT Contact_Groups.Description FROM Contact_Groups INNER JOIN Contacts_Assign ON " &
            "Contact_Groups.GroupID = Contacts_Assign.GroupID WHERE Contacts_Assign.ContactID = @ContactID ORDER BY Contact_Groups.Description"
        Try
            Using SQLConnect As New SqlConnection(MainConnect())
                SQLConnect.Open()
                Dim SQLcmd As New SqlCommand(sSQL, SQLConnect)
                ' The query runs for ContactGuid rather than the current row, and it runs again on
                ' every position change of bsContacts.
                SQLcmd.Parameters.AddWithValue("@ContactID", ContactGuid)
                Dim SQLRead As SqlDataReader = SQLcmd.ExecuteReader
                While SQLRead.Read
                    ' Group rows with a null description are left out of the list.
                    If Not IsDBNull(SQLRead!Description) Then listGroups.Items.Add(SQLRead!Description)
                End While
                SQLRead.Close()
            End Using
        Catch ex As Exception
            ' Database errors are only shown to the user and are not passed on to the caller.
            MessageBox.Show(ex.Message, "Contact Groups", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddGroup_Click(sender As Object, e As EventArgs) Handles btnAddGroup.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        If bsContacts.Count < 1 Then Exit Sub
        ' Select closes the dialog with OK even when it hands back no group.
        If frmContactGroups.ShowDialog() = DialogResult.OK AndAlso frmContactGroups.btnSelect.Tag IsNot Nothing Then
            AssignGroup(ContactGuid, frmContactGroups.btnSelect.Tag)
            ShowAssignedGroups()
        End If
        frmContactGroups.Dispose()
    End Sub

    Private Sub btnRemoveGroup_Click(sender As Object, e As EventArgs) Handles btnRemoveGroup.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        If listGroups.SelectedIndex < 0 Then Exit Sub
        ' The assignment is looked up from the shown description and the current contact. When no
        ' assignment is found, the result is Guid.Empty and nothing is deleted, but the list still
        ' reloads.
        Dim AssignID As Guid = FindGroupID(listGroups.Text, ContactGuid)
        If AssignID <> Guid.Empty Then DeleteContactGroup(AssignID)
        ShowAssignedGroups()
    End Sub
#End Region

#Region "Alternate Contacts"
    Private Sub bsAltContacts_AddingNew(sender As Object, e As AddingNewEventArgs) Handles bsAltContacts.AddingNew
        ' The new row's keys are filled in when it becomes current.
        AddingAltContact = True
    End Sub
    Private Sub bsAltContacts_PositionChanged(sender As Object, e As EventArgs) Handles bsAltContacts.PositionChanged
        ' The Count test skips the position change of an empty list, so the keys are filled only
        ' once the new row exists.
        If AddingAltContact And bsAltContacts.Count > 0 Then
            AddingAltContact = False
            Dim drv As DataRowView = bsAltContacts.Current
            drv("UniqueID") = Guid.NewGuid
            ' Setting ContactID to the current contact also makes the row match the bsAltContacts
            ' filter, so the row stays visible.
            drv("ContactID") = ContactGuid
        End If
    End Sub

    Private Sub dataAltContacts_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAltContacts.ButtonClick
        ' With no current contact, the handler returns before touching any button and leaves
        ' e.Handled unset.
        If Me.bsContacts.Count < 1 Then Exit Sub
        Select Case e.Button.ButtonType
            Case Is = DevExpress.XtraEditors.NavigatorButtonType.Remove
                ' The navigator's own remove is replaced by the delete of the database row.
                e.Handled = True
                If bsAltContacts.Count < 1 Then Exit Sub
                If MessageBox.Show("Do you want to remove the selected Alternate Contact?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
                Dim drv As DataRowView = bsAltContacts.Current
                If drv.IsNew OrElse drv.Row.RowState = DataRowState.Added OrElse DelAltContact(drv("UniqueID")) Then DropCurrent(bsAltContacts)

            Case Is = DevExpress.XtraEditors.NavigatorButtonType.EndEdit
                Try
                    bsAltContacts.EndEdit()
                    ' EndEdit commits the row being edited, and Update then writes every pending
                    ' change in the AltContacts table, not only the rows shown. On an error, the
                    ' changes stay pending in the dataset.
                    taAltContacts.Update(Me.EvvaRixDataSet.AltContacts)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Alternate Contact Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
        End Select
    End Sub
#End Region

#Region "Attachments"
    Private Sub bsAttachments_AddingNew(sender As Object, e As AddingNewEventArgs) Handles bsAttachments.AddingNew
        ' The new row is filled from the attachment dialog when it becomes current.
        AddingAttachment = True
    End Sub
    Private Sub bsAttachments_PositionChanged(sender As Object, e As EventArgs) Handles bsAttachments.PositionChanged
        If AddingAttachment And bsAttachments.Count > 0 Then
            AddingAttachment = False
            Dim drv As DataRowView = bsAttachments.Current
            drv("AttachID") = Guid.NewGuid
            ' ParentID ties the attachment to the current contact and matches the bsAttachments
            ' filter, so the new row stays visible.
            drv("ParentID") = ContactGuid
            drv("Module") = ModuleID
            ' These values come from the dialog accepted in the Append handler. That handler left
            ' the dialog undisposed so it could be read here, and it is disposed once copied.
            drv("Link") = frmAttachments.txtAttachPath.Text
            drv("Description") = frmAttachments.txtAttachDescription.Text
            frmAttachments.Dispose()
        End If
    End Sub

    Private Sub dataAttachments_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAttachments.ButtonClick
        If Me.bsContacts.Count < 1 Then Exit Sub
        Select Case e.Button.ButtonType
            Case Is = DevExpress.XtraEditors.NavigatorButtonType.Append
                ' The navigator adds the row only when the dialog is accepted.
                If frmAttachments.ShowDialog() <> DialogResult.OK Then
                    e.Handled = True
                    ' A dialog that is cancelled or closed is disposed here, because in that case
                    ' PositionChanged never runs.
                    frmAttachments.Dispose()
                End If

            Case Is = DevExpress.XtraEditors.NavigatorButtonType.Remove
                e.Handled = True
                If bsAttachments.Count < 1 Then Exit Sub
                If MessageBox.Show("Do you want to remove the selected attachment?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
                Dim drv As DataRowView = bsAttachments.Current
                If drv.IsNew OrElse drv.Row.RowState = DataRowState.Added OrElse DeleteAttachment(drv("AttachID")) Then DropCurrent(bsAttachments)

            Case Is = DevExpress.XtraEditors.NavigatorButtonType.EndEdit
                Try
                    bsAttachments.EndEdit()
                    ' Works like the alternate contacts save: all pending Attachments changes go
                    ' out in one Update.
                    taAttachments.Update(Me.EvvaRixDataSet.Attachments)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
        End Select
    End Sub

    Private Sub btnOpenAttachment_Click(sender As Object, e As EventArgs) Handles btnOpenAttachment.Click
        If bsAttachments.Count > 0 Then
            Dim drv As DataRowView = bsAttachments.Current
            ' A null link is skipped, and any other stored link goes straight to LaunchApp.
            If Not IsDBNull(drv("Link")) Then LaunchApp(drv("Link"))
        End If
    End Sub
#End Region

#Region "Linked Contacts"
    Private Sub bsLinks_AddingNew(sender As Object, e As AddingNewEventArgs) Handles bsLinks.AddingNew
        ' The new link gets its own key and belongs to the current contact; Edit Link picks the
        ' contact it points at.
        EvvaRixDataSet.Rec_Links.LinkIDColumn.DefaultValue = Guid.NewGuid
        EvvaRixDataSet.Rec_Links.ParentIDColumn.DefaultValue = ContactGuid
    End Sub

    Private Sub btnEditLink_Click(sender As Object, e As EventArgs) Handles btnEditLink.Click
        If bsLinks.Count < 1 Then Exit Sub
        ' Only an accepted lookup changes the link, and its Description is replaced by the chosen
        ' contact's company.
        If frmContactsLook.ShowDialog() = DialogResult.OK Then
            Dim drvLook As DataRowView = frmContactsLook.bsContacts.Current
            Dim drv As DataRowView = bsLinks.Current
            drv("ChildID") = drvLook("ContactID")
            drv("Description") = drvLook("Company")
        End If
        frmContactsLook.Dispose()
    End Sub

    Private Sub RemoveLinkedContact()
        If bsLinks.Count < 1 Then Exit Sub
        If MessageBox.Show("Do you want to remove the selected link?", "Remove Link", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
        Dim drv As DataRowView = bsLinks.Current
        ' Follows the same pattern as the other deletes: a row not yet saved is just dropped,
        ' while a stored link is dropped only after RemoveLink succeeds.
        If drv.IsNew OrElse drv.Row.RowState = DataRowState.Added OrElse RemoveLink(drv("LinkID")) Then DropCurrent(bsLinks)
    End Sub
#End Region

End Class
