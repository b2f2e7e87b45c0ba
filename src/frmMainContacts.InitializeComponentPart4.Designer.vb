Partial Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(262, 89)
        Me.LayoutControlItem29.Text = "LayoutControlItem29"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextToControlDistance = 0
        Me.LayoutControlItem29.TextVisible = False
        '
        'lblAltFaxNumber
        '
        Me.lblAltFaxNumber.Control = Me.txtAltFaxNumber
        Me.lblAltFaxNumber.CustomizationFormText = "Fax Number"
        Me.lblAltFaxNumber.Location = New System.Drawing.Point(241, 260)
        Me.lblAltFaxNumber.Name = "lblAltFaxNumber"
        Me.lblAltFaxNumber.Size = New System.Drawing.Size(220, 24)
        Me.lblAltFaxNumber.Text = "Fax Number"
        Me.lblAltFaxNumber.TextSize = New System.Drawing.Size(80, 13)
        '
        'txtAltFaxNumber
        '
        Me.txtAltFaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltFax", True))
        Me.txtAltFaxNumber.Location = New System.Drawing.Point(856, 470)
        Me.txtAltFaxNumber.MenuManager = Me.RibbonControl1
        Me.txtAltFaxNumber.Name = "txtAltFaxNumber"
        Me.txtAltFaxNumber.Size = New System.Drawing.Size(133, 20)
        Me.txtAltFaxNumber.StyleController = Me.LayoutControl1
        Me.txtAltFaxNumber.TabIndex = 43
        '
        'bsAltContacts
        '
        Me.bsAltContacts.DataMember = "AltContacts"
        Me.bsAltContacts.DataSource = Me.EvvaRixDataSet
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnManageClassification)
        Me.LayoutControl1.Controls.Add(Me.txtMemo)
        Me.LayoutControl1.Controls.Add(Me.txtAltFaxNumber)
        Me.LayoutControl1.Controls.Add(Me.btnAltEmail)
        Me.LayoutControl1.Controls.Add(Me.btnAltContactTitle)
        Me.LayoutControl1.Controls.Add(Me.btnEmailContact)
        Me.LayoutControl1.Controls.Add(Me.btnContactTitle)
        Me.LayoutControl1.Controls.Add(Me.btnSelectState)
        Me.LayoutControl1.Controls.Add(Me.btnOpenWebSite)
        Me.LayoutControl1.Controls.Add(Me.btnAccount)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControl1.Controls.Add(Me.btnAutoReference)
        Me.LayoutControl1.Controls.Add(Me.btnSetPrimary)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.txtAltMobile)
        Me.LayoutControl1.Controls.Add(Me.ckInactive)
        Me.LayoutControl1.Controls.Add(Me.txtAltExtension)
        Me.LayoutControl1.Controls.Add(Me.txtAltBusinessPhone)
        Me.LayoutControl1.Controls.Add(Me.dataAltContacts)
        Me.LayoutControl1.Controls.Add(Me.txtAltEmail)
        Me.LayoutControl1.Controls.Add(Me.AltName)
        Me.LayoutControl1.Controls.Add(Me.txtZipCode)
        Me.LayoutControl1.Controls.Add(Me.txtCity)
        Me.LayoutControl1.Controls.Add(Me.txtAddress2)
        Me.LayoutControl1.Controls.Add(Me.gridAlternatives)
        Me.LayoutControl1.Controls.Add(Me.txtAddress1)
        Me.LayoutControl1.Controls.Add(Me.cboContactType)
        Me.LayoutControl1.Controls.Add(Me.txtState)
        Me.LayoutControl1.Controls.Add(Me.dateEstablished)
        Me.LayoutControl1.Controls.Add(Me.txtFaxNumber)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControl1.Controls.Add(Me.txtMobilePhone)
        Me.LayoutControl1.Controls.Add(Me.txtWebSite)
        Me.LayoutControl1.Controls.Add(Me.txtPhoneExtension)
        Me.LayoutControl1.Controls.Add(Me.txtBusinessPhone)
        Me.LayoutControl1.Controls.Add(Me.txtContactName)
        Me.LayoutControl1.Controls.Add(Me.txtCompany)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.cboAccount)
        Me.LayoutControl1.Controls.Add(Me.cboContactTitle)
        Me.LayoutControl1.Controls.Add(Me.cboAltContactTitle)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 514)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnManageClassification
        '
        Me.btnManageClassification.Location = New System.Drawing.Point(263, 169)
        Me.btnManageClassification.Name = "btnManageClassification"
        Me.btnManageClassification.Size = New System.Drawing.Size(65, 22)
        Me.btnManageClassification.StyleController = Me.LayoutControl1
        Me.btnManageClassification.TabIndex = 49
        Me.btnManageClassification.Text = "Manage"
        '
        'txtMemo
        '
        Me.txtMemo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Memo", True))
        Me.txtMemo.Location = New System.Drawing.Point(24, 379)
        Me.txtMemo.MenuManager = Me.RibbonControl1
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(480, 111)
        Me.txtMemo.StyleController = Me.LayoutControl1
        Me.txtMemo.TabIndex = 48
        Me.txtMemo.UseOptimizedRendering = True
        '
        'btnAltEmail
        '
        Me.btnAltEmail.Location = New System.Drawing.Point(942, 420)
        Me.btnAltEmail.Name = "btnAltEmail"
        Me.btnAltEmail.Size = New System.Drawing.Size(47, 22)
        Me.btnAltEmail.StyleController = Me.LayoutControl1
        ToolTipTitleItem16.Text = "Open Email"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Opens the default email client with the supplied address"
        SuperToolTip1.Items.Add(ToolTipTitleItem16)
        SuperToolTip1.Items.Add(ToolTipItem16)
        Me.btnAltEmail.SuperTip = SuperToolTip1
        Me.btnAltEmail.TabIndex = 42
        Me.btnAltEmail.Text = "Open"
        '
        'btnAltContactTitle
        '
        Me.btnAltContactTitle.Location = New System.Drawing.Point(940, 394)
        Me.btnAltContactTitle.Name = "btnAltContactTitle"
        Me.btnAltContactTitle.Size = New System.Drawing.Size(49, 22)
        Me.btnAltContactTitle.StyleController = Me.LayoutControl1
        ToolTipTitleItem17.Text = "Select Title"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Select title from a list"
        SuperToolTip2.Items.Add(ToolTipTitleItem17)
        SuperToolTip2.Items.Add(ToolTipItem17)
        Me.btnAltContactTitle.SuperTip = SuperToolTip2
        Me.btnAltContactTitle.TabIndex = 41
        Me.btnAltContactTitle.Text = "Manage"
        '
        'btnEmailContact
        '
        Me.btnEmailContact.Location = New System.Drawing.Point(941, 93)
        Me.btnEmailContact.Name = "btnEmailContact"
        Me.btnEmailContact.Size = New System.Drawing.Size(48, 22)
        Me.btnEmailContact.StyleController = Me.LayoutControl1
        ToolTipTitleItem18.Text = "Open Email"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Opens the default email client with the supplied address"
        SuperToolTip3.Items.Add(ToolTipTitleItem18)
        SuperToolTip3.Items.Add(ToolTipItem18)
        Me.btnEmailContact.SuperTip = SuperToolTip3
        Me.btnEmailContact.TabIndex = 40
        Me.btnEmailContact.Text = "Open"
        '
        'btnContactTitle
        '
        Me.btnContactTitle.Location = New System.Drawing.Point(940, 67)
        Me.btnContactTitle.Name = "btnContactTitle"
        Me.btnContactTitle.Size = New System.Drawing.Size(49, 22)
        Me.btnContactTitle.StyleController = Me.LayoutControl1
        ToolTipTitleItem19.Text = "Select Title"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Select a title from a list"
        SuperToolTip4.Items.Add(ToolTipTitleItem19)
        SuperToolTip4.Items.Add(ToolTipItem19)
        Me.btnContactTitle.SuperTip = SuperToolTip4
        Me.btnContactTitle.TabIndex = 39
        Me.btnContactTitle.Text = "Manage"
        '
        'btnSelectState
        '
        Me.btnSelectState.Location = New System.Drawing.Point(442, 286)
        Me.btnSelectState.Name = "btnSelectState"
        Me.btnSelectState.Size = New System.Drawing.Size(62, 22)
        Me.btnSelectState.StyleController = Me.LayoutControl1
        ToolTipTitleItem20.Text = "Select State/Reqion"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Select the state or region from a list"
        SuperToolTip5.Items.Add(ToolTipTitleItem20)
        SuperToolTip5.Items.Add(ToolTipItem20)
        Me.btnSelectState.SuperTip = SuperToolTip5
        Me.btnSelectState.TabIndex = 38
        Me.btnSelectState.Text = "Select"
        '
        'btnOpenWebSite
        '
        Me.btnOpenWebSite.Location = New System.Drawing.Point(443, 119)
        Me.btnOpenWebSite.Name = "btnOpenWebSite"
        Me.btnOpenWebSite.Size = New System.Drawing.Size(61, 22)
        Me.btnOpenWebSite.StyleController = Me.LayoutControl1
        ToolTipTitleItem21.Text = "Open"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Opens the specificied web-site"
        SuperToolTip6.Items.Add(ToolTipTitleItem21)
        SuperToolTip6.Items.Add(ToolTipItem21)
        Me.btnOpenWebSite.SuperTip = SuperToolTip6
        Me.btnOpenWebSite.TabIndex = 37
        Me.btnOpenWebSite.Text = "Open"
        '
        'btnAccount
        '
        Me.btnAccount.Location = New System.Drawing.Point(263, 93)
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(69, 22)
        Me.btnAccount.StyleController = Me.LayoutControl1
        ToolTipTitleItem22.Text = "Select Account"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Select an account from a list"
        SuperToolTip7.Items.Add(ToolTipTitleItem22)
        SuperToolTip7.Items.Add(ToolTipItem22)
        Me.btnAccount.SuperTip = SuperToolTip7
        Me.btnAccount.TabIndex = 36
        Me.btnAccount.Text = "Manage"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(335, 67)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(67, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem23.Text = "Check Reference"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Checks to see if the supplied reference is unique"
        SuperToolTip8.Items.Add(ToolTipTitleItem23)
        SuperToolTip8.Items.Add(ToolTipItem23)
        Me.btnCheckReference.SuperTip = SuperToolTip8
        Me.btnCheckReference.TabIndex = 35
        Me.btnCheckReference.Text = "Check"
        '
        'btnAutoReference
        '
        Me.btnAutoReference.Location = New System.Drawing.Point(263, 67)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(68, 22)
        Me.btnAutoReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem24.Text = "Auto Reference"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Creates a reference ID based on the organization's name"
        SuperToolTip9.Items.Add(ToolTipTitleItem24)
        SuperToolTip9.Items.Add(ToolTipItem24)
        Me.btnAutoReference.SuperTip = SuperToolTip9
        Me.btnAutoReference.TabIndex = 34
        Me.btnAutoReference.Text = "Auto"
        '
        'btnSetPrimary
        '
        Me.btnSetPrimary.Location = New System.Drawing.Point(846, 344)
        Me.btnSetPrimary.Name = "btnSetPrimary"
        Me.btnSetPrimary.Size = New System.Drawing.Size(143, 22)
        Me.btnSetPrimary.StyleController = Me.LayoutControl1
        Me.btnSetPrimary.TabIndex = 33
        Me.btnSetPrimary.Text = "Set as Primary Contact"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Country", True))
        Me.TextEdit1.Location = New System.Drawing.Point(319, 312)
        Me.TextEdit1.MenuManager = Me.RibbonControl1
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(185, 20)
        Me.TextEdit1.StyleController = Me.LayoutControl1
        Me.TextEdit1.TabIndex = 32
        '
        'txtAltMobile
        '
        Me.txtAltMobile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltMobile", True))
        Me.txtAltMobile.Location = New System.Drawing.Point(615, 470)
        Me.txtAltMobile.MenuManager = Me.RibbonControl1
        Me.txtAltMobile.Name = "txtAltMobile"
        Me.txtAltMobile.Size = New System.Drawing.Size(154, 20)
        Me.txtAltMobile.StyleController = Me.LayoutControl1
        Me.txtAltMobile.TabIndex = 31
        '
        'ckInactive
        '
        Me.ckInactive.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsContacts, "Inactive", True))
        Me.ckInactive.Location = New System.Drawing.Point(336, 93)
        Me.ckInactive.MenuManager = Me.RibbonControl1
        Me.ckInactive.Name = "ckInactive"
        Me.ckInactive.Properties.Caption = "Inactive Account"
        Me.ckInactive.Size = New System.Drawing.Size(168, 15)
        Me.ckInactive.StyleController = Me.LayoutControl1
        Me.ckInactive.TabIndex = 30
        '
        'txtAltExtension
        '
        Me.txtAltExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltExt", True))
        Me.txtAltExtension.Location = New System.Drawing.Point(856, 446)
        Me.txtAltExtension.MenuManager = Me.RibbonControl1
        Me.txtAltExtension.Name = "txtAltExtension"
        Me.txtAltExtension.Size = New System.Drawing.Size(133, 20)
        Me.txtAltExtension.StyleController = Me.LayoutControl1
        Me.txtAltExtension.TabIndex = 28
        '
        'txtAltBusinessPhone
        '
        Me.txtAltBusinessPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltPhone", True))
        Me.txtAltBusinessPhone.Location = New System.Drawing.Point(615, 446)
        Me.txtAltBusinessPhone.MenuManager = Me.RibbonControl1
        Me.txtAltBusinessPhone.Name = "txtAltBusinessPhone"
        Me.txtAltBusinessPhone.Size = New System.Drawing.Size(154, 20)
        Me.txtAltBusinessPhone.StyleController = Me.LayoutControl1
        Me.txtAltBusinessPhone.TabIndex = 27
        '
        'dataAltContacts
        '
        Me.dataAltContacts.DataSource = Me.bsAltContacts
        Me.dataAltContacts.Location = New System.Drawing.Point(532, 344)
        Me.dataAltContacts.Name = "dataAltContacts"
        Me.dataAltContacts.Size = New System.Drawing.Size(187, 19)
        Me.dataAltContacts.StyleController = Me.LayoutControl1
        Me.dataAltContacts.TabIndex = 24
        Me.dataAltContacts.Text = "DataNavigator1"
        '
        'txtAltEmail
        '
        Me.txtAltEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltEmail", True))
        Me.txtAltEmail.Location = New System.Drawing.Point(615, 420)
        Me.txtAltEmail.MenuManager = Me.RibbonControl1
        Me.txtAltEmail.Name = "txtAltEmail"
        Me.txtAltEmail.Size = New System.Drawing.Size(323, 20)
        Me.txtAltEmail.StyleController = Me.LayoutControl1
        Me.txtAltEmail.TabIndex = 26
        '
        'AltName
        '
        Me.AltName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltName", True))
        Me.AltName.Location = New System.Drawing.Point(615, 370)
        Me.AltName.MenuManager = Me.RibbonControl1
        Me.AltName.Name = "AltName"
        Me.AltName.Size = New System.Drawing.Size(374, 20)
        Me.AltName.StyleController = Me.LayoutControl1
        Me.AltName.TabIndex = 22
        '
        'txtZipCode
        '
        Me.txtZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Postal", True))
        Me.txtZipCode.Location = New System.Drawing.Point(107, 312)
        Me.txtZipCode.MenuManager = Me.RibbonControl1
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(125, 20)
        Me.txtZipCode.StyleController = Me.LayoutControl1
        Me.txtZipCode.TabIndex = 21
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "City", True))
        Me.txtCity.Location = New System.Drawing.Point(107, 286)
        Me.txtCity.MenuManager = Me.RibbonControl1
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(125, 20)
        Me.txtCity.StyleController = Me.LayoutControl1
        Me.txtCity.TabIndex = 19
        '
        'txtAddress2
        '
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Address2", True))
        Me.txtAddress2.Location = New System.Drawing.Point(107, 262)
        Me.txtAddress2.MenuManager = Me.RibbonControl1
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(397, 20)
        Me.txtAddress2.StyleController = Me.LayoutControl1
        Me.txtAddress2.TabIndex = 18
        '
        'gridAlternatives
        '
        Me.gridAlternatives.DataSource = Me.bsAltContacts
        Me.gridAlternatives.Location = New System.Drawing.Point(532, 210)
        Me.gridAlternatives.MainView = Me.GridView1
        Me.gridAlternatives.MenuManager = Me.RibbonControl1
        Me.gridAlternatives.Name = "gridAlternatives"
        Me.gridAlternatives.Size = New System.Drawing.Size(457, 130)
        Me.gridAlternatives.TabIndex = 23
        Me.gridAlternatives.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colContactID1, Me.colAltName, Me.colAltTitle, Me.colAltEmail, Me.colAltPhone, Me.colAltExt, Me.colAltMobile, Me.colAltFax})
        Me.GridView1.GridControl = Me.gridAlternatives
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        '
        'colContactID1
        '
        Me.colContactID1.FieldName = "ContactID"
        Me.colContactID1.Name = "colContactID1"
        '
        'colAltName
        '
        Me.colAltName.FieldName = "AltName"
        Me.colAltName.Name = "colAltName"
        Me.colAltName.Visible = True
        Me.colAltName.VisibleIndex = 0
        Me.colAltName.Width = 239
        '
        'colAltTitle
        '
        Me.colAltTitle.FieldName = "AltTitle"
        Me.colAltTitle.Name = "colAltTitle"
        '
        'colAltEmail
        '
        Me.colAltEmail.FieldName = "AltEmail"
        Me.colAltEmail.Name = "colAltEmail"
        '
        'colAltPhone
        '
        Me.colAltPhone.FieldName = "AltPhone"
        Me.colAltPhone.Name = "colAltPhone"
        Me.colAltPhone.Visible = True
        Me.colAltPhone.VisibleIndex = 1
        Me.colAltPhone.Width = 151
        '
        'colAltExt
        '
        Me.colAltExt.FieldName = "AltExt"
        Me.colAltExt.Name = "colAltExt"
        '
        'colAltMobile
        '
        Me.colAltMobile.FieldName = "AltMobile"
        Me.colAltMobile.Name = "colAltMobile"
        '
        'colAltFax
        '
        Me.colAltFax.FieldName = "AltFax"
        Me.colAltFax.Name = "colAltFax"
        '
        'txtAddress1
        '
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Address1", True))
        Me.txtAddress1.Location = New System.Drawing.Point(107, 238)
        Me.txtAddress1.MenuManager = Me.RibbonControl1
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(397, 20)
        Me.txtAddress1.StyleController = Me.LayoutControl1
        Me.txtAddress1.TabIndex = 17
        '
        'cboContactType
        '
        Me.cboContactType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsContacts, "ContactType", True))
        Me.cboContactType.EditValue = "Vendors/Suppliers"
        Me.cboContactType.Location = New System.Drawing.Point(346, 145)
        Me.cboContactType.MenuManager = Me.RibbonControl1
        Me.cboContactType.Name = "cboContactType"
        Me.cboContactType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboContactType.Properties.Items.AddRange(New Object() {"Vendors/Suppliers", "Contractors", "General Contacts"})
        Me.cboContactType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboContactType.Size = New System.Drawing.Size(158, 20)
        Me.cboContactType.StyleController = Me.LayoutControl1
        Me.cboContactType.TabIndex = 16
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "State", True))
        Me.txtState.Location = New System.Drawing.Point(319, 286)
        Me.txtState.MenuManager = Me.RibbonControl1
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(119, 20)
        Me.txtState.StyleController = Me.LayoutControl1
        Me.txtState.TabIndex = 20
        '
        'dateEstablished
        '
        Me.dateEstablished.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsContacts, "DateEstablished", True))
        Me.dateEstablished.EditValue = Nothing
        Me.dateEstablished.Location = New System.Drawing.Point(107, 145)
        Me.dateEstablished.MenuManager = Me.RibbonControl1
        Me.dateEstablished.Name = "dateEstablished"
        Me.dateEstablished.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEstablished.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEstablished.Size = New System.Drawing.Size(152, 20)
        Me.dateEstablished.StyleController = Me.LayoutControl1
        Me.dateEstablished.TabIndex = 15
        '
        'txtFaxNumber
        '
        Me.txtFaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "FaxNumber", True))
        Me.txtFaxNumber.Location = New System.Drawing.Point(850, 143)
        Me.txtFaxNumber.MenuManager = Me.RibbonControl1
        Me.txtFaxNumber.Name = "txtFaxNumber"
        Me.txtFaxNumber.Size = New System.Drawing.Size(139, 20)
        Me.txtFaxNumber.StyleController = Me.LayoutControl1
        Me.txtFaxNumber.TabIndex = 14
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "ContactEmail", True))
        Me.txtEmail.Location = New System.Drawing.Point(615, 93)
        Me.txtEmail.MenuManager = Me.RibbonControl1
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(322, 20)
        Me.txtEmail.StyleController = Me.LayoutControl1
        Me.txtEmail.TabIndex = 13
        '
        'txtMobilePhone
        '
        Me.txtMobilePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "MobilePhone", True))
        Me.txtMobilePhone.Location = New System.Drawing.Point(615, 143)
        Me.txtMobilePhone.MenuManager = Me.RibbonControl1
        Me.txtMobilePhone.Name = "txtMobilePhone"
        Me.txtMobilePhone.Size = New System.Drawing.Size(148, 20)
        Me.txtMobilePhone.StyleController = Me.LayoutControl1
        Me.txtMobilePhone.TabIndex = 12
        '
        'txtWebSite
        '
        Me.txtWebSite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Website", True))
        Me.txtWebSite.Location = New System.Drawing.Point(107, 119)
        Me.txtWebSite.MenuManager = Me.RibbonControl1
        Me.txtWebSite.Name = "txtWebSite"
        Me.txtWebSite.Size = New System.Drawing.Size(332, 20)
        Me.txtWebSite.StyleController = Me.LayoutControl1
        Me.txtWebSite.TabIndex = 11
        '
        'txtPhoneExtension
        '
        Me.txtPhoneExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Extension", True))
        Me.txtPhoneExtension.Location = New System.Drawing.Point(850, 119)
        Me.txtPhoneExtension.MenuManager = Me.RibbonControl1
        Me.txtPhoneExtension.Name = "txtPhoneExtension"
        Me.txtPhoneExtension.Size = New System.Drawing.Size(139, 20)
        Me.txtPhoneExtension.StyleController = Me.LayoutControl1
        Me.txtPhoneExtension.TabIndex = 10
        '
        'txtBusinessPhone
        '
        Me.txtBusinessPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BusinessPhone", True))
        Me.txtBusinessPhone.Location = New System.Drawing.Point(615, 119)
        Me.txtBusinessPhone.MenuManager = Me.RibbonControl1
        Me.txtBusinessPhone.Name = "txtBusinessPhone"
        Me.txtBusinessPhone.Size = New System.Drawing.Size(148, 20)
        Me.txtBusinessPhone.StyleController = Me.LayoutControl1
        Me.txtBusinessPhone.TabIndex = 9
        '
        'txtContactName
        '
        Me.txtContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "ContactName", True))
        Me.txtContactName.Location = New System.Drawing.Point(615, 43)
        Me.txtContactName.MenuManager = Me.RibbonControl1
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(374, 20)
        Me.txtContactName.StyleController = Me.LayoutControl1
        Me.txtContactName.TabIndex = 7
        '
        'txtCompany
        '
        Me.txtCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Company", True))
        Me.txtCompany.Location = New System.Drawing.Point(107, 43)
        Me.txtCompany.MenuManager = Me.RibbonControl1
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(397, 20)
        Me.txtCompany.StyleController = Me.LayoutControl1
        Me.txtCompany.TabIndex = 5
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(107, 67)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(152, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 4
        '
        'cboAccount
        '
        Me.cboAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Account", True))
        Me.cboAccount.Location = New System.Drawing.Point(107, 93)
        Me.cboAccount.MenuManager = Me.RibbonControl1
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Size = New System.Drawing.Size(152, 20)
        Me.cboAccount.StyleController = Me.LayoutControl1
        Me.cboAccount.TabIndex = 6
        '
        'cboContactTitle
        '
        Me.cboContactTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "ContactTitle", True))
        Me.cboContactTitle.Location = New System.Drawing.Point(615, 67)
        Me.cboContactTitle.MenuManager = Me.RibbonControl1
        Me.cboContactTitle.Name = "cboContactTitle"
        Me.cboContactTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboContactTitle.Size = New System.Drawing.Size(321, 20)
        Me.cboContactTitle.StyleController = Me.LayoutControl1
        Me.cboContactTitle.TabIndex = 8
        '
        'cboAltContactTitle
        '
        Me.cboAltContactTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltTitle", True))
        Me.cboAltContactTitle.Location = New System.Drawing.Point(615, 394)
        Me.cboAltContactTitle.MenuManager = Me.RibbonControl1
        Me.cboAltContactTitle.Name = "cboAltContactTitle"
        Me.cboAltContactTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAltContactTitle.Size = New System.Drawing.Size(321, 20)
        Me.cboAltContactTitle.StyleController = Me.LayoutControl1
        Me.cboAltContactTitle.TabIndex = 25
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(107, 169)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Size = New System.Drawing.Size(152, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 47
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupIdentification, Me.groupPrimaryContact, Me.groupAlternative, Me.groupAddress, Me.grpMemo})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 514)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'groupIdentification
        '
        Me.groupIdentification.CustomizationFormText = "Identification"
        Me.groupIdentification.ExpandButtonVisible = True
        Me.groupIdentification.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblWebSite, Me.lblAccount, Me.lblDateEstablished, Me.lblContactType, Me.lblCompany, Me.LayoutControlItem1, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.EmptySpaceItem2, Me.LayoutControlItem11, Me.lblClassification, Me.LayoutControlItem17, Me.EmptySpaceItem12})
        Me.groupIdentification.Location = New System.Drawing.Point(0, 0)
        Me.groupIdentification.Name = "groupIdentification"
        Me.groupIdentification.Size = New System.Drawing.Size(508, 195)
        Me.groupIdentification.Text = "Identification"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(0, 24)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(239, 26)
        Me.lblReference.Text = "Reference"
        Me.lblReference.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblWebSite
        '
        Me.lblWebSite.Control = Me.txtWebSite
        Me.lblWebSite.CustomizationFormText = "Web Site"
        Me.lblWebSite.Location = New System.Drawing.Point(0, 76)
        Me.lblWebSite.Name = "lblWebSite"
        Me.lblWebSite.Size = New System.Drawing.Size(419, 26)
        Me.lblWebSite.Text = "Web Site"
        Me.lblWebSite.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblAccount
        '
        Me.lblAccount.Control = Me.cboAccount
        Me.lblAccount.CustomizationFormText = "Account"
        Me.lblAccount.Location = New System.Drawing.Point(0, 50)
    End Sub
End Class
