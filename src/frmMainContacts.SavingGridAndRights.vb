' Handles the contacts form's saving, grid tools, help and rights-based screen state. SaveChanges
' commits pending edits on five binding sources, then writes each matching DataSet table through
' its table adapter. The Rt_ flags block the classification and primary-contact handlers when
' editing is not allowed. ApplyUserRights turns the same flags into enabled or visible ribbon and
' navigation items. The grid layout is kept in the registry: one handler saves it, and another
' stores a RESET marker for the next start.
Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub txtUser8_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser8.ButtonClick
        Dim sLookup As New daltatoMainLookups.clsLookups

        With sLookup
            ' ShowQuick opens the quick lookup for the Contact_User8 list, using the label text as
            ' its caption; qwkText is copied into the box only when it reports a selection.
            If .ShowQuick(MainConnect, Contact_User8, lblUser8.Text, True, False) Then txtUser8.Text = .qwkText
        End With
        sLookup = Nothing
    End Sub
    Private Sub SaveChanges()
        Cursor = Cursors.WaitCursor
        ' Any failure below jumps to the handler, which resumes at the statement after the failing
        ' one. One failed table therefore does not stop the others from saving, and the cursor is
        ' still reset.
        On Error GoTo Changes_Error

        ' EndEdit pushes the bound controls' pending edits into the current DataSet row; without
        ' it, Update would miss the value still being edited.
        bsContacts.EndEdit()
        taContacts.Update(EvvaRixDataSet.Contacts)

        bsAltContacts.EndEdit()
        taAltContacts.Update(EvvaRixDataSet.AltContacts)

        bsAttachments.EndEdit()
        taAttachments.Update(EvvaRixDataSet.Attachments)

        bsLinks.EndEdit()
        taRec_Links.Update(EvvaRixDataSet.Rec_Links)


        bsSpecial.EndEdit()
        taSpecial.Update(EvvaRixDataSet.Special)
        Cursor = Cursors.Default

        Exit Sub
Changes_Error:

        Dim myError As String = Err.Description
        ' InStr returns 0 when the text is absent, so errors mentioning DeleteCommand are
        ' swallowed silently and every other error is shown.
        If InStr(myError, "DeleteCommand") < 1 Then
            MessageBox.Show(myError, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Resume Next
End Sub
    Private Sub rbSearch_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSearch.ItemClick
        If GridView3.IsFindPanelVisible = True Then
            GridView3.HideFindPanel()
        Else
            ' Opening the panel also brings the lookup tab forward; hiding it leaves the current
            ' tab as it is.
            TabControl1.SelectedTabPage = tabLookup
            GridView3.ShowFindPanel()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        GridView3.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView3.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    Private Sub btnManageClassification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManageClassification.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim sLookup As New daltatoMainLookups.clsLookups
        ' Only on a result of 1 is the chosen text taken and the combo's items reloaded from
        ' Contact_Class, so entries changed in the lookup appear.
        If sLookup.ShowQuick(MainConnect, Contact_Class, "Contact Classifications", False, False) = 1 Then
            cboClassification.Text = sLookup.qwkText
            FillQuickCombo(cboClassification, Contact_Class, False)
        End If
        sLookup = Nothing

    End Sub

    Private Sub btnSetPrimary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPrimary.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim msg As String = "Would you like to swap the Primary Contact's Information with the selected Alternative Contact's information?" & vbCrLf & vbCrLf
        msg = msg & "Click YES, and the Primary Contact's Information will be swapped with selected Alternative Contact's information." & vbCrLf & vbCrLf
        msg = msg & "Click NO and the Primary Contact's information will be overwritten." & vbCrLf & vbCrLf
        msg = msg & "Click CANCEL to back out of this operation."

        Dim Ans As Short

        ' With no alternative contact rows there is nothing to swap, so no prompt is shown and
        ' nothing changes.
        If bsAltContacts.Count > 0 Then
            Ans = MessageBox.Show(msg, "Set Primary Contact", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            ' vbCancel and vbYes share the DialogResult numbers 2 and 6, so these comparisons
            ' work. No copies the alternate values over the primary and leaves the alternate
            ' untouched, while Yes swaps both sides.
            If Ans <> vbCancel Then

                ' The primary values are captured before they are overwritten, because a Yes
                ' answer needs them to fill the alternate fields.
                Dim P_Name As String = txtContactName.Text
                Dim P_Title As String = cboContactTitle.Text
                Dim P_Email As String = txtEmail.Text
                Dim P_Business As String = txtBusinessPhone.Text
                Dim P_Extension As String = txtPhoneExtension.Text
                Dim P_Mobile As String = txtMobilePhone.Text
                Dim P_Fax As String = txtFaxNumber.Text

                ' Only editor texts change here; no EndEdit or Update is called.
                txtContactName.Text = AltName.Text
                cboContactTitle.Text = cboAltContactTitle.Text
                txtEmail.Text = txtAltEmail.Text
                txtBusinessPhone.Text = txtAltBusinessPhone.Text
                txtPhoneExtension.Text = txtAltExtension.Text
                txtMobilePhone.Text = txtAltMobile.Text
                txtFaxNumber.Text = txtAltFaxNumber.Text

                If Ans = vbYes Then
                    AltName.Text = P_Name
                    cboAltContactTitle.Text = P_Title
                    txtAltEmail.Text = P_Email
                    txtAltBusinessPhone.Text = P_Business
                    txtAltExtension.Text = P_Extension
                    txtAltMobile.Text = P_Mobile
                    txtAltFaxNumber.Text = P_Fax
                End If

            End If
        End If

    End Sub

    Private Sub rbPrintGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintGrid.ItemClick
        ' Without printing support, an error is shown instead of the preview.
        If Not gridContacts.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If

        gridContacts.ShowPrintPreview()
    End Sub

    Private Sub rbResetGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbResetGrid.ItemClick
        Dim msg As String = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf
        msg = msg & "WARNING: Any customization will be lost."

        Dim Ans As Integer = MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
        If Ans = DialogResult.Yes Then
            ' Stores a marker rather than clearing the layout, so the current layout stays until
            ' the next start. No and Cancel do nothing.
            SaveSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub rbSaveGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveGrid.ItemClick
        gridContacts.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ApplyUserRights()
        ' Administrators keep every control in its designer state, since the rest of the method is
        ' skipped.
        If Rt_Admin Then Exit Sub

        ' AllowUpdate mirrors the edit right and also drives the post-changes button below.
        AllowUpdate = Rt_Edit

        rbDBDeleteRecord.Enabled = Rt_Delete
        rbDBAddNew.Enabled = Rt_New
        rbAddNew.Enabled = Rt_New
        rbDBPostChanges.Enabled = AllowUpdate

        rmPrintOptions.Enabled = Rt_Print
        nbPreviewRecord.Visible = Rt_Print


        pageReports.Visible = Rt_Reports
        nbPrintList.Enabled = Rt_Reports

        rbSaveGrid.Enabled = Rt_Grid
        rbResetGrid.Enabled = Rt_Grid

        rgRecords.Visible = Rt_Edit

        rmSpecialFields.Enabled = Rt_Setup

        nbOpenDocuments.Visible = Rt_Docs

        rbDocuments.Enabled = Rt_Docs

        ' Each of the four child-table navigators is passed False, whatever the user's rights.
        SetDataNavigator(dataAltContacts, False)
        SetDataNavigator(dataAttachments, False)
        SetDataNavigator(dataLinks, False)
        SetDataNavigator(dataSpecial, False)

    End Sub
    Private Sub rbHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        LaunchApp(AppPath() & "\HelpFiles\Contacts and Vendors.pdf")
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog
            .CheckPathExists = True
            .InitialDirectory = AppPath() & "\HelpFiles\"
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex is 1-based, so 2 starts the dialog on the PDF filter.
            .FilterIndex = 2

        End With
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The chosen file goes to LaunchApp, like the fixed help PDF above.
            LaunchApp(OpenFileDialog.FileName)

        End If

    End Sub
End Class
