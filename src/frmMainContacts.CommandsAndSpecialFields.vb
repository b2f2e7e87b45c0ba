' Event handlers for the contacts ribbon form cover filtering, copying and pasting contact fields,
' editing notes, printing, envelopes, list reports, linked contacts and the special and
' user-defined fields. Most handlers act on the row at bsContacts.Current or on ContactGuid, and
' return early when the contact list is empty. Copy and paste share the CopyRec buffer, so a paste
' only carries values after a copy has filled it. Report handlers build a SQL string and pass it
' with a title to RptContactList or RptPhoneList. Special-field edits run through sstDocs dialogs
' and are followed by RefreshSpecial, which reloads the Special table and filters it to the
' current contact.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout
Imports System.Xml
Imports System.Xml.XPath
Imports System.Data.SqlClient

Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each filter handler replaces the whole bsContacts filter rather than adding to it, so only
    ''' one ContactType value is shown at a time.
    ''' </summary>
    Private Sub rbFilterVendors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterVendors.ItemClick
        Me.bsContacts.Filter = "ContactType = 0"
    End Sub
    Private Sub rbFilterContractors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterContractors.ItemClick
        Me.bsContacts.Filter = "ContactType = 1"
    End Sub
    Private Sub rbFilterGeneral_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterGeneral.ItemClick
        Me.bsContacts.Filter = "ContactType = 2"
    End Sub

    ''' <summary>
    ''' Copies the address and contact columns of the current row into the shared CopyRec buffer for
    ''' a later paste into another row. Requires edit rights.
    ''' </summary>
    Private Sub rbCopyContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCopyContact.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        Dim iCtr As Short = 0
        If Me.bsContacts.Count > 0 Then
            Dim drv As DataRowView = bsContacts.Current
            ' Clears slots 0 to 20 so that a null column in this record leaves an empty slot
            ' rather than a value from an earlier copy. Only slots 0 to 15 are filled below.
            For iCtr = 0 To 20
                CopyRec(iCtr) = ""
            Next
            If IsDBNull(drv("Company")) = False Then CopyRec(0) = drv("Company")
            If IsDBNull(drv("Account")) = False Then CopyRec(1) = drv("Account")
            If IsDBNull(drv("Website")) = False Then CopyRec(2) = drv("Website")
            ' ContactType is stored as text so the buffer holds strings throughout. The paste
            ' handler turns it back into a number with Val.
            If IsDBNull(drv("ContactType")) = False Then CopyRec(3) = drv("ContactType").ToString
            If IsDBNull(drv("Address1")) = False Then CopyRec(4) = drv("Address1")
            If IsDBNull(drv("Address2")) = False Then CopyRec(5) = drv("Address2")
            If IsDBNull(drv("City")) = False Then CopyRec(6) = drv("City")
            If IsDBNull(drv("State")) = False Then CopyRec(7) = drv("State")
            If IsDBNull(drv("Postal")) = False Then CopyRec(8) = drv("Postal")
            If IsDBNull(drv("Country")) = False Then CopyRec(9) = drv("Country")

            If IsDBNull(drv("ContactName")) = False Then CopyRec(10) = drv("ContactName")
            If IsDBNull(drv("ContactTitle")) = False Then CopyRec(11) = drv("ContactTitle")
            If IsDBNull(drv("ContactEmail")) = False Then CopyRec(12) = drv("ContactEmail")
            If IsDBNull(drv("BusinessPhone")) = False Then CopyRec(13) = drv("BusinessPhone")
            If IsDBNull(drv("Extension")) = False Then CopyRec(14) = drv("Extension")
            If IsDBNull(drv("FaxNumber")) = False Then CopyRec(15) = drv("FaxNumber")
        End If

    End Sub
    ''' <summary>
    ''' Writes the buffered values into the current row. A slot that is empty or whitespace is
    ''' skipped, so a paste can fill or overwrite fields but never clears one. For example, copying
    ''' a record whose Address2 is null leaves slot 5 empty, and the target keeps its own Address2.
    ''' </summary>
    Private Sub rbPasteContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPasteContact.ItemClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If Me.bsContacts.Count > 0 Then
            Dim drv As DataRowView = bsContacts.Current
            If Trim(CopyRec(0)) <> "" Then drv("Company") = CopyRec(0)
            If Trim(CopyRec(1)) <> "" Then drv("Account") = CopyRec(1)
            If Trim(CopyRec(2)) <> "" Then drv("WebSite") = CopyRec(2)
            ' Val turns the buffered text back into a number, so a copied "2" is stored as 2.
            If Trim(CopyRec(3)) <> "" Then drv("ContactType") = Val(CopyRec(3))
            If Trim(CopyRec(4)) <> "" Then drv("Address1") = CopyRec(4)
            If Trim(CopyRec(5)) <> "" Then drv("Address2") = CopyRec(5)
            If Trim(CopyRec(6)) <> "" Then drv("City") = CopyRec(6)
            If Trim(CopyRec(7)) <> "" Then drv("State") = CopyRec(7)
            If Trim(CopyRec(8)) <> "" Then drv("Postal") = CopyRec(8)
            If Trim(CopyRec(9)) <> "" Then drv("Country") = CopyRec(9)

            If Trim(CopyRec(10)) <> "" Then drv("ContactName") = CopyRec(10)
            If Trim(CopyRec(11)) <> "" Then drv("ContactTitle") = CopyRec(11)
            If Trim(CopyRec(12)) <> "" Then drv("ContactEmail") = CopyRec(12)
            If Trim(CopyRec(13)) <> "" Then drv("BusinessPhone") = CopyRec(13)
            If Trim(CopyRec(14)) <> "" Then drv("Extension") = CopyRec(14)
            If Trim(CopyRec(15)) <> "" Then drv("FaxNumber") = CopyRec(15)
        End If

    End Sub

    ''' <summary>
    ''' Opens the current contact's Notes in the rich-text editor from sstDocs. The edited text is
    ''' written back to the row only when the editor returns 1. The change stays in the bound row
    ''' until it is saved.
    ''' </summary>
    Private Sub rbContactNotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbContactNotes.ItemClick
        If bsContacts.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim drr As DataRowView = bsContacts.Current
            Dim frmNotes As New sstDocs.sstDocs
            Dim strNotes As String = ""
            If IsDBNull(drr("Notes")) = False Then strNotes = drr("Notes")
            Dim strTitle As String = "Contact Notes"
            ' The title falls back to "Contact Notes" when Company is null.
            If IsDBNull(drr("Company")) = False Then strTitle = "Notes for: " & drr("Company")

            If frmNotes.ShowRTFEditor(strNotes, True, strTitle, "") = 1 Then
                drr("Notes") = frmNotes.RichText
            End If
            frmNotes = Nothing
            Me.Cursor = Cursors.Default
        End If
    End Sub

    '//REPORTS
    Public Sub PreviewContact()
        ' The two flags passed to PrintContact follow the same pattern in every handler below:
        ' (True, False) for preview, (False, False) for print and (False, True) for quick print.
        PrintContact(ContactGuid, True, False)
    End Sub
    Private Sub rbPrintPreview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        PrintContact(ContactGuid, True, False)
    End Sub
    Private Sub rbPrintContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintContact.ItemClick
        PrintContact(ContactGuid, False, False)
    End Sub
    Private Sub rbQuickPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuickPrint.ItemClick
        PrintContact(ContactGuid, False, True)
    End Sub

    ''' <summary>
    ''' Fills the envelope form with the company return address and the current contact's address,
    ''' then shows it modally. Passing False to ContactAddress gives the mailing address, and the
    ''' remittance handler below passes True instead.
    ''' </summary>
    Public Sub MailEnvelope()
        If Me.bsContacts.Count > 0 Then
            With frmPrintEnvelope
                .memoReturn.Text = CompanyInformation(False, True, True)
                .memoVendor.Text = ContactAddress(ContactGuid, False)
                .ShowDialog()
                ' The form is disposed after the modal dialog closes, so the next envelope starts
                ' from a new instance of the form.
                .Dispose()
            End With
        End If
    End Sub
    Private Sub rbEnvelopeMail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEnvelopeMail.ItemClick
        MailEnvelope()
    End Sub
    Private Sub rbEnvelopeRemittance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEnvelopeRemittance.ItemClick
        If Me.bsContacts.Count > 0 Then
            With frmPrintEnvelope
                .memoReturn.Text = CompanyInformation(False, True, True)
                .memoVendor.Text = ContactAddress(ContactGuid, True)
                .ShowDialog()
                .Dispose()
            End With

        End If
    End Sub
    '//REPORTS

    Private Sub AddressReport()
        Me.Cursor = Cursors.WaitCursor
        Dim strSQL As String = "SELECT * FROM Contacts ORDER BY Company"
        RptContactList(strSQL, "Contact List")
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbRptAddressCompany_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAddressCompany.ItemClick
        AddressReport()
    End Sub

    Public Sub PrintContactList()
        Me.Cursor = Cursors.WaitCursor
        Dim strSQL As String = "SELECT * FROM Contacts ORDER BY ContactName"
        RptContactList(strSQL, "Contact List")
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbRptAddressContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAddressContact.ItemClick
        PrintContactList()
    End Sub

    ''' <summary>
    ''' The group dialog returns the chosen group's GUID in btnSelect.Tag and its name in the form's
    ''' Tag, both read only after OK. The query joins group assignments to contacts, and the aliases
    ''' give the report Company and ContactGuid columns, so group rows have the same shape the list
    ''' report reads from the plain Contacts queries.
    ''' </summary>
    Private Sub rbGroupAddresses_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGroupAddresses.ItemClick
        If frmContactGroups.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim guidGroup As Guid = frmContactGroups.btnSelect.Tag
            Dim strGroup As Object = "Group: " + frmContactGroups.Tag
            Dim strSQL As String = "SELECT Contacts_Assign.*, Contacts.*, Contacts.Company as Company,"
            strSQL &= "Contacts.ContactID as ContactGuid FROM Contacts_Assign INNER JOIN Contacts ON Contacts_Assign.ContactID = "
            ' The GUID is written as a quoted string literal in the WHERE clause, for example
            ' GroupID = '<guid text>'.
            strSQL &= "Contacts.ContactID WHERE GroupID = '" & guidGroup.ToString & "' ORDER BY Contacts.Company"
            Me.Cursor = Cursors.WaitCursor
            RptContactList(strSQL, strGroup)
            Me.Cursor = Cursors.Default
            frmContactGroups.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Builds the same group query as rbGroupAddresses_ItemClick but sends the rows to the
    ''' phone-list report.
    ''' </summary>
    Private Sub rbGroupPhones_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGroupPhones.ItemClick
        If frmContactGroups.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim guidGroup As Guid = frmContactGroups.btnSelect.Tag
            Dim strGroup As Object = "Group: " + frmContactGroups.Tag
            Dim strSQL As String = "SELECT Contacts_Assign.*, Contacts.*, Contacts.Company as Company,"
            strSQL &= "Contacts.ContactID as ContactGuid FROM Contacts_Assign INNER JOIN Contacts ON Contacts_Assign.ContactID = "
            strSQL &= "Contacts.ContactID WHERE GroupID = '" & guidGroup.ToString & "' ORDER BY Contacts.Company"
            Me.Cursor = Cursors.WaitCursor
            RptPhoneList(strSQL, strGroup)
            Me.Cursor = Cursors.Default
            frmContactGroups.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The phone lists mirror the address reports: the same Contacts query, sorted by company here
    ''' or by contact name below.
    ''' </summary>
    Private Sub rbRptPhonebyCompany_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPhonebyCompany.ItemClick
        Me.Cursor = Cursors.WaitCursor
        Dim strSQL As String = "SELECT * FROM Contacts ORDER BY Company"
        RptPhoneList(strSQL, "Contact Phone List")
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbRptPhonebyContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPhonebyContact.ItemClick
        Me.Cursor = Cursors.WaitCursor
        Dim strSQL As String = "SELECT * FROM Contacts ORDER BY ContactName"
        RptPhoneList(strSQL, "Contact Phone List")
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Asks Yes/No/Cancel before closing. Cancel keeps the form open, Yes saves and then closes,
    ''' and No closes without saving. Because of On Error Resume Next, an error raised inside
    ''' SaveChanges does not stop the Close call.
    ''' </summary>
    Private Sub rbExit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
        On Error Resume Next
        Dim strMessage As String = "Would like to save any changes prior to existing?"
        Dim Response As Short = MessageBox.Show(strMessage, "Exit Module", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        ' MessageBox.Show returns a DialogResult whose numeric values match vbCancel and vbYes,
        ' which makes the comparison with the Short work.
        If Response = vbCancel Then Exit Sub
        If Response = vbYes Then SaveChanges()
        Me.Close()
    End Sub
    '//MANAGER RIBBON

    Private Sub btnAltEmail_Click(sender As System.Object, e As System.EventArgs) Handles btnAltEmail.Click
        If Trim(txtAltEmail.Text) <> "" Then
            Dim strEmail As String = "MailTo:" & Trim(txtAltEmail.Text)
            LaunchApp(strEmail)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both the ribbon and database-tab Add New buttons and passes the action
    ''' name to dataActions.
    ''' </summary>
    Private Sub rbAddNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick, rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub
    Private Sub rvSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rvSaveChanges.ItemClick, rbDBPostChanges.ItemClick
        ' Saving is refused without edit rights. The same check guards copy and paste above.
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        SaveChanges()
    End Sub

#Region "Links"
    ''' <summary>
    ''' Jumps the main contact list to the contact named by the selected link's ChildID, found by
    ''' matching it against ContactID in bsContacts.
    ''' </summary>
    Private Sub btnOpenLink_Click_1(sender As System.Object, e As System.EventArgs) Handles btnOpenLink.Click
        If bsLinks.Count > 0 Then
            Dim drv As DataRowView = bsLinks.Current
            Dim guidLink As Guid = drv("ChildID")
            Me.bsContacts.Position = bsContacts.Find("ContactID", guidLink)
        End If
    End Sub

    ''' <summary>
    ''' Ignores navigator clicks while no contact is loaded. Setting e.Handled on Remove stops the
    ''' navigator's own delete, and RemoveLinkedContact runs in its place.
    ''' </summary>
    Private Sub dataLinks_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataLinks.ButtonClick
        If Me.bsContacts.Count < 1 Then Exit Sub
        Select Case e.Button.ButtonType
            Case Is = DevExpress.XtraEditors.NavigatorButtonType.Remove
                e.Handled = True
                RemoveLinkedContact()

            ' EndEdit commits the grid edit into Rec_Links before the table adapter writes pending
            ' changes. A failure is shown in a message box and the changes stay pending.
            Case Is = DevExpress.XtraEditors.NavigatorButtonType.EndEdit
                Try
                    bsLinks.EndEdit()
                    taRec_Links.Update(Me.EvvaRixDataSet.Rec_Links)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Linked Asset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
        End Select
    End Sub
#End Region

#Region "Special Fields"
    ''' <summary>
    ''' Opens the special-field list for this module, using the main connection and ModuleID.
    ''' </summary>
    Private Sub rbSpecialFieldsList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialFieldsList.ItemClick
        Dim frmSpecialData As New sstDocs.sstDocs
        frmSpecialData.ShowSpecialList(MainConnect(), ModuleID)
        frmSpecialData = Nothing
    End Sub
    ''' <summary>
    ''' Opens the selected special record by its UniqueID. When the dialog returns 1, the Special
    ''' table is reloaded so the grid shows the edits.
    ''' </summary>
    Private Sub rbSpecialFieldsCurrent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialFieldsCurrent.ItemClick
        If bsSpecial.Count > 0 Then
            Dim drv As DataRowView = bsSpecial.Current
            Dim guidSpecial As Guid = drv("UniqueID")
            Dim frmSpecialData As New sstDocs.sstDocs
            If frmSpecialData.SpecialFieldsCurrent(MainConnect(), guidSpecial) = 1 Then
                RefreshSpecial()
            End If
            frmSpecialData = Nothing
        End If
    End Sub

    Private Sub dataSpecial_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
        If Me.bsContacts.Count < 1 Then Exit Sub
        Select Case e.Button.ButtonType
            ' Answering No sets e.Handled, which cancels the navigator's delete. Yes lets the row
            ' be removed from the bound list, and the delete is written to the database by the
            ' next EndEdit save.
            Case Is = DevExpress.XtraEditors.NavigatorButtonType.Remove
                Dim Response As Short = MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If Response = vbNo Then e.Handled = True

            ' Append is replaced by the add-special dialog, so rows are created by that dialog and
            ' then reloaded rather than typed into a blank grid row.
            Case Is = DevExpress.XtraEditors.NavigatorButtonType.Append
                e.Handled = True
                NewSpecialFields()

            Case Is = DevExpress.XtraEditors.NavigatorButtonType.EndEdit
                SaveSpecials()

        End Select
    End Sub
    Private Sub SaveSpecials()
        ' Also saves when the list is empty but the table has pending changes. For example, after
        ' the last special row is deleted, Count is 0 yet GetChanges holds the deletion, so it is
        ' still sent.
        If Me.bsSpecial.Count > 0 OrElse Me.EvvaRixDataSet.Special.GetChanges() IsNot Nothing Then
            Try
                bsSpecial.EndEdit()
                taSpecial.Update(Me.EvvaRixDataSet.Special)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Specials Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Reloads the whole Special table, then limits bsSpecial to rows whose ParentUID equals the
    ''' current contact's ContactID. Does nothing when no contact is loaded.
    ''' </summary>
    Private Sub RefreshSpecial()
        If Me.bsContacts.Count > 0 Then
            Dim drvPrimary As DataRowView = bsContacts.Current
            Dim guidPrimary As Guid = drvPrimary("ContactID")
            Me.taSpecial.Fill(Me.EvvaRixDataSet.Special)
            Me.bsSpecial.Filter = "ParentUID = '" & drvPrimary("ContactID").ToString & "'"
        End If
    End Sub
    ''' <summary>
    ''' Reads bsContacts.Current without checking the count. The navigator handler that calls it
    ''' here returns first when bsContacts is empty.
    ''' </summary>
    Private Sub NewSpecialFields(Optional AddRec As Boolean = True)
        Dim drvPrimary As DataRowView = bsContacts.Current
        Dim guidPrimary As Guid = drvPrimary("ContactID")
        Dim frmSpecialData As New sstDocs.sstDocs
        If frmSpecialData.ShowAddSpecial(MainConnect(), ModuleID, guidPrimary) = 1 Then
            RefreshSpecial()
        End If
    End Sub
    ''' <summary>
    ''' Renames a user-field label from an input box. It only runs when bsSpecial holds at least one
    ''' row. A blank entry or Cancel (InputBox then returns an empty string) keeps the old caption,
    ''' and longer text is cut to 25 characters, so a 30-character entry keeps its first 25.
    ''' </summary>
    Private Sub ReassignUserField(ByVal lbl As LayoutControlItem)
        If Me.bsSpecial.Count < 1 Then Exit Sub
        Dim strCurr As String = lbl.Text
        Dim StrNew As String = InputBox("Edit the user field and then click OK.", "Edit Field", strCurr)
        If Trim(StrNew) <> "" Then
            lbl.Text = Mid(StrNew, 1, 25)
        End If
    End Sub
    ''' <summary>
    ''' Each user label's double-click passes that same label to ReassignUserField.
    ''' </summary>
    Private Sub lblUser1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser1.DoubleClick
        ReassignUserField(lblUser1)
    End Sub
    Private Sub lblUser2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser2.DoubleClick
        ReassignUserField(lblUser2)
    End Sub
    Private Sub lblUser3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser3.DoubleClick
        ReassignUserField(lblUser3)
    End Sub
    Private Sub lblUser4_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser4.DoubleClick
        ReassignUserField(lblUser4)
    End Sub
    Private Sub lblUser5_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser5.DoubleClick
        ReassignUserField(lblUser5)
    End Sub
    Private Sub lblUser6_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser6.DoubleClick
        ReassignUserField(lblUser6)
    End Sub
    Private Sub lblUser7_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser7.DoubleClick
        ReassignUserField(lblUser7)
    End Sub
    Private Sub lblUser8_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblUser8.DoubleClick
        ReassignUserField(lblUser8)
    End Sub
#End Region

    ''' <summary>
    ''' The nav-bar links reuse the ribbon routines for documents, preview, envelope and the
    ''' company-sorted address list.
    ''' </summary>
    Private Sub nbOpenDocuments_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbOpenDocuments.LinkClicked
        ShowDocuments()
    End Sub
    Private Sub nbPreviewRecord_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewRecord.LinkClicked
        PrintContact(ContactGuid, True, False)
    End Sub
    Private Sub nbPrintEnvelope_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintEnvelope.LinkClicked
        MailEnvelope()
    End Sub
    Private Sub nbPrintList_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintList.LinkClicked
        AddressReport()
    End Sub

    ''' <summary>
    ''' Each user text box's button opens the quick lookup of its matching Contact_UserN type, with
    ''' the label's current caption passed in. A True result copies the chosen qwkText into the box.
    ''' </summary>
    Private Sub txtUser1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User1, lblUser1.Text, True, False) Then txtUser1.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub
    Private Sub txtUser2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User2, lblUser2.Text, True, False) Then txtUser2.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub
    Private Sub txtUser3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User3, lblUser3.Text, True, False) Then txtUser3.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub
    Private Sub txtUser4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser4.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User4, lblUser4.Text, True, False) Then txtUser4.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub
    Private Sub txtUser5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser5.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User5, lblUser5.Text, True, False) Then txtUser5.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub
    Private Sub txtUser6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser6.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User6, lblUser6.Text, True, False) Then txtUser6.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub
    Private Sub txtUser7_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser7.ButtonClick
        Dim frmLook As New sstMainLookups.clsLookups
        If frmLook.ShowQuick(MainConnect(), sstMainLookups.clsLookups.Quick_Type.Contact_User7, lblUser7.Text, True, False) Then txtUser7.Text = frmLook.qwkText
        frmLook = Nothing
    End Sub


End Class
