Partial Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        lblAccount.Name = "lblAccount"
        lblAccount.Size = New System.Drawing.Size(239, 26)
        lblAccount.Text = "Account"
        lblAccount.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblDateEstablished
        '
        lblDateEstablished.Control = dateEstablished
        lblDateEstablished.CustomizationFormText = "Date Established"
        lblDateEstablished.Location = New System.Drawing.Point(0, 102)
        lblDateEstablished.Name = "lblDateEstablished"
        lblDateEstablished.Size = New System.Drawing.Size(239, 24)
        lblDateEstablished.Text = "Date Established"
        lblDateEstablished.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblContactType
        '
        lblContactType.Control = cboContactType
        lblContactType.CustomizationFormText = "Contact Type"
        lblContactType.Location = New System.Drawing.Point(239, 102)
        lblContactType.Name = "lblContactType"
        lblContactType.Size = New System.Drawing.Size(245, 24)
        lblContactType.Text = "Contact Type"
        lblContactType.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblCompany
        '
        lblCompany.Control = txtCompany
        lblCompany.CustomizationFormText = "Organization"
        lblCompany.Location = New System.Drawing.Point(0, 0)
        lblCompany.Name = "lblCompany"
        lblCompany.Size = New System.Drawing.Size(484, 24)
        lblCompany.Text = "Organization"
        lblCompany.TextSize = New System.Drawing.Size(80, 13)
        '
        'LayoutControlItem1
        '
        LayoutControlItem1.Control = ckInactive
        LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        LayoutControlItem1.Location = New System.Drawing.Point(312, 50)
        LayoutControlItem1.Name = "LayoutControlItem1"
        LayoutControlItem1.Size = New System.Drawing.Size(172, 26)
        LayoutControlItem1.Text = "LayoutControlItem1"
        LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem1.TextToControlDistance = 0
        LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem8
        '
        LayoutControlItem8.Control = btnAutoReference
        LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        LayoutControlItem8.Location = New System.Drawing.Point(239, 24)
        LayoutControlItem8.Name = "LayoutControlItem8"
        LayoutControlItem8.Size = New System.Drawing.Size(72, 26)
        LayoutControlItem8.Text = "LayoutControlItem8"
        LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem8.TextToControlDistance = 0
        LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        LayoutControlItem9.Control = btnCheckReference
        LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        LayoutControlItem9.Location = New System.Drawing.Point(311, 24)
        LayoutControlItem9.Name = "LayoutControlItem9"
        LayoutControlItem9.Size = New System.Drawing.Size(71, 26)
        LayoutControlItem9.Text = "LayoutControlItem9"
        LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem9.TextToControlDistance = 0
        LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        LayoutControlItem10.Control = btnAccount
        LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        LayoutControlItem10.Location = New System.Drawing.Point(239, 50)
        LayoutControlItem10.Name = "LayoutControlItem10"
        LayoutControlItem10.Size = New System.Drawing.Size(73, 26)
        LayoutControlItem10.Text = "LayoutControlItem10"
        LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem10.TextToControlDistance = 0
        LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem2
        '
        EmptySpaceItem2.AllowHotTrack = False
        EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        EmptySpaceItem2.Location = New System.Drawing.Point(382, 24)
        EmptySpaceItem2.Name = "EmptySpaceItem2"
        EmptySpaceItem2.Size = New System.Drawing.Size(102, 26)
        EmptySpaceItem2.Text = "EmptySpaceItem2"
        EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        LayoutControlItem11.Control = btnOpenWebSite
        LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        LayoutControlItem11.Location = New System.Drawing.Point(419, 76)
        LayoutControlItem11.Name = "LayoutControlItem11"
        LayoutControlItem11.Size = New System.Drawing.Size(65, 26)
        LayoutControlItem11.Text = "LayoutControlItem11"
        LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem11.TextToControlDistance = 0
        LayoutControlItem11.TextVisible = False
        '
        'lblClassification
        '
        lblClassification.Control = cboClassification
        lblClassification.CustomizationFormText = "Classification"
        lblClassification.Location = New System.Drawing.Point(0, 126)
        lblClassification.Name = "lblClassification"
        lblClassification.Size = New System.Drawing.Size(239, 26)
        lblClassification.Text = "Classification"
        lblClassification.TextSize = New System.Drawing.Size(80, 13)
        '
        'LayoutControlItem17
        '
        LayoutControlItem17.Control = btnManageClassification
        LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        LayoutControlItem17.Location = New System.Drawing.Point(239, 126)
        LayoutControlItem17.Name = "LayoutControlItem17"
        LayoutControlItem17.Size = New System.Drawing.Size(69, 26)
        LayoutControlItem17.Text = "LayoutControlItem17"
        LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem17.TextToControlDistance = 0
        LayoutControlItem17.TextVisible = False
        '
        'EmptySpaceItem12
        '
        EmptySpaceItem12.AllowHotTrack = False
        EmptySpaceItem12.CustomizationFormText = "EmptySpaceItem12"
        EmptySpaceItem12.Location = New System.Drawing.Point(308, 126)
        EmptySpaceItem12.Name = "EmptySpaceItem12"
        EmptySpaceItem12.Size = New System.Drawing.Size(176, 26)
        EmptySpaceItem12.Text = "EmptySpaceItem12"
        EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupPrimaryContact
        '
        groupPrimaryContact.CustomizationFormText = "Primary Contact"
        groupPrimaryContact.ExpandButtonVisible = True
        groupPrimaryContact.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {lblContactName, lblContactTitle, lblBusinessPhone, lblPhoneExtension, lblMobilePhone, lblContactMail, lblFaxNumber, LayoutControlItem13, LayoutControlItem14})
        groupPrimaryContact.Location = New System.Drawing.Point(508, 0)
        groupPrimaryContact.Name = "groupPrimaryContact"
        groupPrimaryContact.Size = New System.Drawing.Size(485, 167)
        groupPrimaryContact.Text = "Primary Contact"
        '
        'lblContactName
        '
        lblContactName.Control = txtContactName
        lblContactName.CustomizationFormText = "Contact Name"
        lblContactName.Location = New System.Drawing.Point(0, 0)
        lblContactName.Name = "lblContactName"
        lblContactName.Size = New System.Drawing.Size(461, 24)
        lblContactName.Text = "Contact Name"
        lblContactName.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblContactTitle
        '
        lblContactTitle.Control = cboContactTitle
        lblContactTitle.CustomizationFormText = "Contact Title"
        lblContactTitle.Location = New System.Drawing.Point(0, 24)
        lblContactTitle.Name = "lblContactTitle"
        lblContactTitle.Size = New System.Drawing.Size(408, 26)
        lblContactTitle.Text = "Contact Title"
        lblContactTitle.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblBusinessPhone
        '
        lblBusinessPhone.Control = txtBusinessPhone
        lblBusinessPhone.CustomizationFormText = "Business Phone"
        lblBusinessPhone.Location = New System.Drawing.Point(0, 76)
        lblBusinessPhone.Name = "lblBusinessPhone"
        lblBusinessPhone.Size = New System.Drawing.Size(235, 24)
        lblBusinessPhone.Text = "Business Phone"
        lblBusinessPhone.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblPhoneExtension
        '
        lblPhoneExtension.Control = txtPhoneExtension
        lblPhoneExtension.CustomizationFormText = "Extension"
        lblPhoneExtension.Location = New System.Drawing.Point(235, 76)
        lblPhoneExtension.Name = "lblPhoneExtension"
        lblPhoneExtension.Size = New System.Drawing.Size(226, 24)
        lblPhoneExtension.Text = "Extension"
        lblPhoneExtension.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblMobilePhone
        '
        lblMobilePhone.Control = txtMobilePhone
        lblMobilePhone.CustomizationFormText = "Mobile Phone"
        lblMobilePhone.Location = New System.Drawing.Point(0, 100)
        lblMobilePhone.Name = "lblMobilePhone"
        lblMobilePhone.Size = New System.Drawing.Size(235, 24)
        lblMobilePhone.Text = "Mobile Phone"
        lblMobilePhone.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblContactMail
        '
        lblContactMail.Control = txtEmail
        lblContactMail.CustomizationFormText = "E-Mail"
        lblContactMail.Location = New System.Drawing.Point(0, 50)
        lblContactMail.Name = "lblContactMail"
        lblContactMail.Size = New System.Drawing.Size(409, 26)
        lblContactMail.Text = "E-Mail"
        lblContactMail.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblFaxNumber
        '
        lblFaxNumber.Control = txtFaxNumber
        lblFaxNumber.CustomizationFormText = "Fax Number"
        lblFaxNumber.Location = New System.Drawing.Point(235, 100)
        lblFaxNumber.Name = "lblFaxNumber"
        lblFaxNumber.Size = New System.Drawing.Size(226, 24)
        lblFaxNumber.Text = "Fax Number"
        lblFaxNumber.TextSize = New System.Drawing.Size(80, 13)
        '
        'LayoutControlItem13
        '
        LayoutControlItem13.Control = btnContactTitle
        LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        LayoutControlItem13.Location = New System.Drawing.Point(408, 24)
        LayoutControlItem13.Name = "LayoutControlItem13"
        LayoutControlItem13.Size = New System.Drawing.Size(53, 26)
        LayoutControlItem13.Text = "LayoutControlItem13"
        LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem13.TextToControlDistance = 0
        LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        LayoutControlItem14.Control = btnEmailContact
        LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        LayoutControlItem14.Location = New System.Drawing.Point(409, 50)
        LayoutControlItem14.Name = "LayoutControlItem14"
        LayoutControlItem14.Size = New System.Drawing.Size(52, 26)
        LayoutControlItem14.Text = "LayoutControlItem14"
        LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem14.TextToControlDistance = 0
        LayoutControlItem14.TextVisible = False
        '
        'groupAlternative
        '
        groupAlternative.CustomizationFormText = "Alternative Contacts"
        groupAlternative.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {lblAlternativeData, LayoutControlItem2, EmptySpaceItem1, lblAltContactName, lblAltContactTitle, lblAltMobile, lblAltBusinessPhone, lblAltExtension, lblAltEmail, LayoutControlItem7, LayoutControlItem15, LayoutControlItem16, lblAltFaxNumber})
        groupAlternative.Location = New System.Drawing.Point(508, 167)
        groupAlternative.Name = "groupAlternative"
        groupAlternative.Size = New System.Drawing.Size(485, 327)
        groupAlternative.Text = "Alternative Contacts"
        '
        'lblAlternativeData
        '
        lblAlternativeData.Control = gridAlternatives
        lblAlternativeData.CustomizationFormText = "Alternatives"
        lblAlternativeData.Location = New System.Drawing.Point(0, 0)
        lblAlternativeData.Name = "lblAlternativeData"
        lblAlternativeData.Size = New System.Drawing.Size(461, 134)
        lblAlternativeData.Text = "Alternatives"
        lblAlternativeData.TextSize = New System.Drawing.Size(0, 0)
        lblAlternativeData.TextToControlDistance = 0
        lblAlternativeData.TextVisible = False
        '
        'LayoutControlItem2
        '
        LayoutControlItem2.Control = dataAltContacts
        LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        LayoutControlItem2.Location = New System.Drawing.Point(0, 134)
        LayoutControlItem2.Name = "LayoutControlItem2"
        LayoutControlItem2.Size = New System.Drawing.Size(191, 26)
        LayoutControlItem2.Text = "LayoutControlItem2"
        LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem2.TextToControlDistance = 0
        LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        EmptySpaceItem1.AllowHotTrack = False
        EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        EmptySpaceItem1.Location = New System.Drawing.Point(191, 134)
        EmptySpaceItem1.Name = "EmptySpaceItem1"
        EmptySpaceItem1.Size = New System.Drawing.Size(123, 26)
        EmptySpaceItem1.Text = "EmptySpaceItem1"
        EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblAltContactName
        '
        lblAltContactName.Control = AltName
        lblAltContactName.CustomizationFormText = "Contact Name"
        lblAltContactName.Location = New System.Drawing.Point(0, 160)
        lblAltContactName.Name = "lblAltContactName"
        lblAltContactName.Size = New System.Drawing.Size(461, 24)
        lblAltContactName.Text = "Contact Name"
        lblAltContactName.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAltContactTitle
        '
        lblAltContactTitle.Control = cboAltContactTitle
        lblAltContactTitle.CustomizationFormText = "Contact Title"
        lblAltContactTitle.Location = New System.Drawing.Point(0, 184)
        lblAltContactTitle.Name = "lblAltContactTitle"
        lblAltContactTitle.Size = New System.Drawing.Size(408, 26)
        lblAltContactTitle.Text = "Contact Title"
        lblAltContactTitle.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAltMobile
        '
        lblAltMobile.Control = txtAltMobile
        lblAltMobile.CustomizationFormText = "Mobile Phone"
        lblAltMobile.Location = New System.Drawing.Point(0, 260)
        lblAltMobile.Name = "lblAltMobile"
        lblAltMobile.Size = New System.Drawing.Size(241, 24)
        lblAltMobile.Text = "Mobile Phone"
        lblAltMobile.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAltBusinessPhone
        '
        lblAltBusinessPhone.Control = txtAltBusinessPhone
        lblAltBusinessPhone.CustomizationFormText = "Business Phone"
        lblAltBusinessPhone.Location = New System.Drawing.Point(0, 236)
        lblAltBusinessPhone.Name = "lblAltBusinessPhone"
        lblAltBusinessPhone.Size = New System.Drawing.Size(241, 24)
        lblAltBusinessPhone.Text = "Business Phone"
        lblAltBusinessPhone.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAltExtension
        '
        lblAltExtension.Control = txtAltExtension
        lblAltExtension.CustomizationFormText = "Extension"
        lblAltExtension.Location = New System.Drawing.Point(241, 236)
        lblAltExtension.Name = "lblAltExtension"
        lblAltExtension.Size = New System.Drawing.Size(220, 24)
        lblAltExtension.Text = "Extension"
        lblAltExtension.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAltEmail
        '
        lblAltEmail.Control = txtAltEmail
        lblAltEmail.CustomizationFormText = "E-Mail"
        lblAltEmail.Location = New System.Drawing.Point(0, 210)
        lblAltEmail.Name = "lblAltEmail"
        lblAltEmail.Size = New System.Drawing.Size(410, 26)
        lblAltEmail.Text = "E-Mail"
        lblAltEmail.TextSize = New System.Drawing.Size(80, 13)
        '
        'LayoutControlItem7
        '
        LayoutControlItem7.Control = btnSetPrimary
        LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        LayoutControlItem7.Location = New System.Drawing.Point(314, 134)
        LayoutControlItem7.Name = "LayoutControlItem7"
        LayoutControlItem7.Size = New System.Drawing.Size(147, 26)
        LayoutControlItem7.Text = "LayoutControlItem7"
        LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem7.TextToControlDistance = 0
        LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem15
        '
        LayoutControlItem15.Control = btnAltContactTitle
        LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        LayoutControlItem15.Location = New System.Drawing.Point(408, 184)
        LayoutControlItem15.Name = "LayoutControlItem15"
        LayoutControlItem15.Size = New System.Drawing.Size(53, 26)
        LayoutControlItem15.Text = "LayoutControlItem15"
        LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem15.TextToControlDistance = 0
        LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        LayoutControlItem16.Control = btnAltEmail
        LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        LayoutControlItem16.Location = New System.Drawing.Point(410, 210)
        LayoutControlItem16.Name = "LayoutControlItem16"
        LayoutControlItem16.Size = New System.Drawing.Size(51, 26)
        LayoutControlItem16.Text = "LayoutControlItem16"
        LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem16.TextToControlDistance = 0
        LayoutControlItem16.TextVisible = False
        '
        'groupAddress
        '
        groupAddress.CustomizationFormText = "Primary Address Information"
        groupAddress.ExpandButtonVisible = True
        groupAddress.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {lblAddress1, lblAddress2, lblRegion, lblCountry, lblPostalCode, lblCity, LayoutControlItem12})
        groupAddress.Location = New System.Drawing.Point(0, 195)
        groupAddress.Name = "groupAddress"
        groupAddress.Size = New System.Drawing.Size(508, 141)
        groupAddress.Text = "Primary Address Information"
        '
        'lblAddress1
        '
        lblAddress1.Control = txtAddress1
        lblAddress1.CustomizationFormText = "Address 1"
        lblAddress1.Location = New System.Drawing.Point(0, 0)
        lblAddress1.Name = "lblAddress1"
        lblAddress1.Size = New System.Drawing.Size(484, 24)
        lblAddress1.Text = "Address 1"
        lblAddress1.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAddress2
        '
        lblAddress2.Control = txtAddress2
        lblAddress2.CustomizationFormText = "Address 2"
        lblAddress2.Location = New System.Drawing.Point(0, 24)
        lblAddress2.Name = "lblAddress2"
        lblAddress2.Size = New System.Drawing.Size(484, 24)
        lblAddress2.Text = "Address 2"
        lblAddress2.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblRegion
        '
        lblRegion.Control = txtState
        lblRegion.CustomizationFormText = "State/Region"
        lblRegion.Location = New System.Drawing.Point(212, 48)
        lblRegion.Name = "lblRegion"
        lblRegion.Size = New System.Drawing.Size(206, 26)
        lblRegion.Text = "State/Region"
        lblRegion.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblCountry
        '
        lblCountry.Control = TextEdit1
        lblCountry.CustomizationFormText = "Country"
        lblCountry.Location = New System.Drawing.Point(212, 74)
        lblCountry.Name = "lblCountry"
        lblCountry.Size = New System.Drawing.Size(272, 24)
        lblCountry.Text = "Country"
        lblCountry.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblPostalCode
        '
        lblPostalCode.Control = txtZipCode
        lblPostalCode.CustomizationFormText = "Postal Code"
        lblPostalCode.Location = New System.Drawing.Point(0, 74)
        lblPostalCode.Name = "lblPostalCode"
        lblPostalCode.Size = New System.Drawing.Size(212, 24)
        lblPostalCode.Text = "Postal Code"
        lblPostalCode.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblCity
        '
        lblCity.Control = txtCity
        lblCity.CustomizationFormText = "City"
        lblCity.Location = New System.Drawing.Point(0, 48)
        lblCity.Name = "lblCity"
        lblCity.Size = New System.Drawing.Size(212, 26)
        lblCity.Text = "City"
        lblCity.TextSize = New System.Drawing.Size(80, 13)
        '
        'LayoutControlItem12
        '
        LayoutControlItem12.Control = btnSelectState
        LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        LayoutControlItem12.Location = New System.Drawing.Point(418, 48)
        LayoutControlItem12.Name = "LayoutControlItem12"
        LayoutControlItem12.Size = New System.Drawing.Size(66, 26)
        LayoutControlItem12.Text = "LayoutControlItem12"
        LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem12.TextToControlDistance = 0
        LayoutControlItem12.TextVisible = False
        '
        'grpMemo
        '
        grpMemo.CustomizationFormText = "Memo"
        grpMemo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem28})
        grpMemo.Location = New System.Drawing.Point(0, 336)
        grpMemo.Name = "grpMemo"
        grpMemo.Size = New System.Drawing.Size(508, 158)
        grpMemo.Text = "Memo"
        '
        'LayoutControlItem28
        '
        LayoutControlItem28.Control = txtMemo
        LayoutControlItem28.CustomizationFormText = "lblMemo"
        LayoutControlItem28.Location = New System.Drawing.Point(0, 0)
        LayoutControlItem28.Name = "LayoutControlItem28"
        LayoutControlItem28.Size = New System.Drawing.Size(484, 115)
        LayoutControlItem28.Text = "lblMemo"
        LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem28.TextToControlDistance = 0
        LayoutControlItem28.TextVisible = False
        '
        'tabOptions
        '
        tabOptions.Controls.Add(Me.LayoutControl2)
        tabOptions.Name = "tabOptions"
        tabOptions.Size = New System.Drawing.Size(1013, 514)
        tabOptions.Text = "Options"
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'taAltContacts
        '
        Me.taAltContacts.ClearBeforeFill = True
        '
        'taAttachments
        '
        Me.taAttachments.ClearBeforeFill = True
        '
        'taContacts
        '
        Me.taContacts.ClearBeforeFill = True
        '
        'tabLookup
        '
        tabLookup.Controls.Add(Me.SplitContainerControl1)
        tabLookup.Name = "tabLookup"
        tabLookup.Size = New System.Drawing.Size(1013, 514)
        tabLookup.Text = "Lookup"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gridContacts)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1013, 514)
        Me.SplitContainerControl1.SplitterPosition = 30
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(185, 6)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 11
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(22, 6)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 10
        '
        'gridContacts
        '
        Me.gridContacts.DataSource = Me.bsContacts
        Me.gridContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridContacts.Location = New System.Drawing.Point(0, 0)
        Me.gridContacts.MainView = Me.GridView3
        Me.gridContacts.MenuManager = Me.RibbonControl1
        Me.gridContacts.Name = "gridContacts"
        Me.gridContacts.Size = New System.Drawing.Size(1013, 478)
        Me.gridContacts.TabIndex = 1
        Me.gridContacts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colContactID, Me.colCompany, Me.colReference, Me.colAccount, Me.colWebsite, Me.colInactive, Me.colDateEstablished, Me.colContactType, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colPostal, Me.colCountry, Me.colMemo, Me.colContactName, Me.colContactTitle, Me.colContactEmail, Me.colBusinessPhone, Me.colExtension, Me.colMobilePhone, Me.colFaxNumber, Me.colBillCompany, Me.colBillAddress1, Me.colBillAddress2, Me.colBillCity, Me.colBillState, Me.colBillPostal, Me.colBillCountry, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colRating, Me.colRatingNotes, Me.colClassification, Me.colNotes})
        Me.GridView3.GridControl = Me.gridContacts
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        '
        'colContactID
        '
        Me.colContactID.FieldName = "ContactID"
        Me.colContactID.Name = "colContactID"
        Me.colContactID.OptionsColumn.AllowEdit = False
        Me.colContactID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCompany
        '
        Me.colCompany.FieldName = "Company"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.OptionsColumn.AllowEdit = False
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 0
        Me.colCompany.Width = 207
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 126
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 3
        Me.colAccount.Width = 158
        '
        'colWebsite
        '
        Me.colWebsite.FieldName = "Website"
        Me.colWebsite.Name = "colWebsite"
        Me.colWebsite.OptionsColumn.AllowEdit = False
        '
        'colInactive
        '
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        Me.colInactive.OptionsColumn.AllowEdit = False
        '
        'colDateEstablished
        '
        Me.colDateEstablished.FieldName = "DateEstablished"
        Me.colDateEstablished.Name = "colDateEstablished"
        Me.colDateEstablished.OptionsColumn.AllowEdit = False
        '
        'colContactType
        '
        Me.colContactType.FieldName = "ContactType"
        Me.colContactType.Name = "colContactType"
        Me.colContactType.OptionsColumn.AllowEdit = False
        Me.colContactType.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.OptionsColumn.AllowEdit = False
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.OptionsColumn.AllowEdit = False
        '
        'colCity
        '
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 4
        Me.colCity.Width = 158
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 5
        Me.colState.Width = 124
        '
        'colPostal
        '
        Me.colPostal.FieldName = "Postal"
        Me.colPostal.Name = "colPostal"
        Me.colPostal.OptionsColumn.AllowEdit = False
        '
        'colCountry
        '
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.OptionsColumn.AllowEdit = False
        '
        'colMemo
        '
        Me.colMemo.FieldName = "Memo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.OptionsColumn.AllowEdit = False
        Me.colMemo.OptionsColumn.ShowInCustomizationForm = False
        '
        'colContactName
        '
        Me.colContactName.FieldName = "ContactName"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.OptionsColumn.AllowEdit = False
        Me.colContactName.Visible = True
        Me.colContactName.VisibleIndex = 6
        Me.colContactName.Width = 166
        '
        'colContactTitle
        '
        Me.colContactTitle.FieldName = "ContactTitle"
        Me.colContactTitle.Name = "colContactTitle"
        Me.colContactTitle.OptionsColumn.AllowEdit = False
        Me.colContactTitle.Visible = True
        Me.colContactTitle.VisibleIndex = 7
        Me.colContactTitle.Width = 166
        '
        'colContactEmail
        '
        Me.colContactEmail.FieldName = "ContactEmail"
        Me.colContactEmail.Name = "colContactEmail"
        Me.colContactEmail.OptionsColumn.AllowEdit = False
        Me.colContactEmail.Visible = True
        Me.colContactEmail.VisibleIndex = 8
        Me.colContactEmail.Width = 199
        '
        'colBusinessPhone
        '
        Me.colBusinessPhone.FieldName = "BusinessPhone"
        Me.colBusinessPhone.Name = "colBusinessPhone"
        Me.colBusinessPhone.OptionsColumn.AllowEdit = False
        Me.colBusinessPhone.Visible = True
        Me.colBusinessPhone.VisibleIndex = 9
        Me.colBusinessPhone.Width = 154
        '
        'colExtension
        '
        Me.colExtension.FieldName = "Extension"
        Me.colExtension.Name = "colExtension"
        Me.colExtension.OptionsColumn.AllowEdit = False
        '
        'colMobilePhone
        '
        Me.colMobilePhone.FieldName = "MobilePhone"
        Me.colMobilePhone.Name = "colMobilePhone"
        Me.colMobilePhone.OptionsColumn.AllowEdit = False
        '
        'colFaxNumber
        '
        Me.colFaxNumber.FieldName = "FaxNumber"
        Me.colFaxNumber.Name = "colFaxNumber"
        Me.colFaxNumber.OptionsColumn.AllowEdit = False
        '
        'colBillCompany
        '
        Me.colBillCompany.FieldName = "BillCompany"
        Me.colBillCompany.Name = "colBillCompany"
        Me.colBillCompany.OptionsColumn.AllowEdit = False
        '
        'colBillAddress1
        '
        Me.colBillAddress1.FieldName = "BillAddress1"
        Me.colBillAddress1.Name = "colBillAddress1"
        Me.colBillAddress1.OptionsColumn.AllowEdit = False
        '
        'colBillAddress2
        '
        Me.colBillAddress2.FieldName = "BillAddress2"
        Me.colBillAddress2.Name = "colBillAddress2"
        Me.colBillAddress2.OptionsColumn.AllowEdit = False
        '
        'colBillCity
        '
        Me.colBillCity.FieldName = "BillCity"
        Me.colBillCity.Name = "colBillCity"
        Me.colBillCity.OptionsColumn.AllowEdit = False
        '
        'colBillState
        '
        Me.colBillState.FieldName = "BillState"
        Me.colBillState.Name = "colBillState"
        Me.colBillState.OptionsColumn.AllowEdit = False
        '
        'colBillPostal
        '
        Me.colBillPostal.FieldName = "BillPostal"
        Me.colBillPostal.Name = "colBillPostal"
        Me.colBillPostal.OptionsColumn.AllowEdit = False
        '
        'colBillCountry
        '
        Me.colBillCountry.FieldName = "BillCountry"
        Me.colBillCountry.Name = "colBillCountry"
        Me.colBillCountry.OptionsColumn.AllowEdit = False
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
    End Sub

End Class
