Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainContacts))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.colTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridLinked = New DevExpress.XtraGrid.GridControl()
        Me.bsLinks = New System.Windows.Forms.BindingSource()
        Me.EvvaRixDataSet = New Contacts.EvvaRixDataSet()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLinkID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChildID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbQuickPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rmSpecialFields = New DevExpress.XtraBars.BarSubItem()
        Me.rbSpecialFieldsCurrent = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSpecialFieldsList = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rbResetGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDeleteRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBPostChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbContactLookup = New DevExpress.XtraBars.BarButtonItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.lblRecOFRec = New DevExpress.XtraBars.BarStaticItem()
        Me.rbModuleSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDocuments = New DevExpress.XtraBars.BarButtonItem()
        Me.rbContactNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.rmFilterOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbFilterVendors = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterContractors = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterGeneral = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDefaultSort = New DevExpress.XtraBars.BarButtonItem()
        Me.rbCopyContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPasteContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGroupPhones = New DevExpress.XtraBars.BarButtonItem()
        Me.rbContactsPhones = New DevExpress.XtraBars.BarSubItem()
        Me.rbRptPhonebyCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptPhonebyContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rgGroupAddresses = New DevExpress.XtraBars.BarSubItem()
        Me.rbRptAddressCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptAddressContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGroupAddresses = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEnvelopeMail = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEnvelopeRemittance = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rvSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgLookup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgCurrent = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgDuplicate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageReports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRptPhoneLists = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptAddresses = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgEnvelopes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOpenLink = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.dataSpecial = New DevExpress.XtraEditors.DataNavigator()
        Me.bsSpecial = New System.Windows.Forms.BindingSource()
        Me.gridSpecial = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModuleNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dataLinks = New DevExpress.XtraEditors.DataNavigator()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.bsContacts = New System.Windows.Forms.BindingSource()
        Me.cboRating = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEditLink = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemoveGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.listGroups = New System.Windows.Forms.ListBox()
        Me.btnBillState = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBillCountry = New DevExpress.XtraEditors.TextEdit()
        Me.btnOpenAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.dataAttachments = New DevExpress.XtraEditors.DataNavigator()
        Me.bsAttachments = New System.Windows.Forms.BindingSource()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAttachID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtBillZipCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillState = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillOrganization = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser6 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser7 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser8 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupRemittance = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblBillAddress1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillOrganization = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillAddress2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillCity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillZip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillState = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillCountry = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAttachments = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAttachments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupContactRating = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.groupUserFields = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblUser1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tabGroups = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblGroupAssigments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpLinkedContacts = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltFaxNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtAltFaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.bsAltContacts = New System.Windows.Forms.BindingSource()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnManageClassification = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.btnAltEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAltContactTitle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEmailContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnContactTitle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectState = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpenWebSite = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAutoReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSetPrimary = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAltMobile = New DevExpress.XtraEditors.TextEdit()
        Me.ckInactive = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAltExtension = New DevExpress.XtraEditors.TextEdit()
        Me.txtAltBusinessPhone = New DevExpress.XtraEditors.TextEdit()
        Me.dataAltContacts = New DevExpress.XtraEditors.DataNavigator()
        Me.txtAltEmail = New DevExpress.XtraEditors.TextEdit()
        Me.AltName = New DevExpress.XtraEditors.TextEdit()
        Me.txtZipCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.gridAlternatives = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltExt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltFax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.cboContactType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtState = New DevExpress.XtraEditors.TextEdit()
        Me.dateEstablished = New DevExpress.XtraEditors.DateEdit()
        Me.txtFaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobilePhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtWebSite = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhoneExtension = New DevExpress.XtraEditors.TextEdit()
        Me.txtBusinessPhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactName = New DevExpress.XtraEditors.TextEdit()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.cboAccount = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboContactTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboAltContactTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboClassification = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupIdentification = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWebSite = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDateEstablished = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContactType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCompany = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblClassification = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupPrimaryContact = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblContactName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContactTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBusinessPhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPhoneExtension = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMobilePhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContactMail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFaxNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAlternative = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAlternativeData = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblAltContactName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltContactTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltMobile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltBusinessPhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltExtension = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAddress = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAddress1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAddress2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRegion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCountry = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPostalCode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpMemo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tabOptions = New DevExpress.XtraTab.XtraTabPage()
        Me.taSpecial = New Contacts.EvvaRixDataSetTableAdapters.SpecialTableAdapter()
        Me.taAltContacts = New Contacts.EvvaRixDataSetTableAdapters.AltContactsTableAdapter()
        Me.taAttachments = New Contacts.EvvaRixDataSetTableAdapters.AttachmentsTableAdapter()
        Me.taContacts = New Contacts.EvvaRixDataSetTableAdapters.ContactsTableAdapter()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ckShowGrouping = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.gridContacts = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colContactID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWebsite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateEstablished = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPostal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobilePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFaxNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillPostal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRating = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRatingNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.taRec_Links = New Contacts.EvvaRixDataSetTableAdapters.Rec_LinksTableAdapter()
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbPreviewRecord = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbPrintEnvelope = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbOpenDocuments = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbPrintList = New DevExpress.XtraNavBar.NavBarItem()
        Me.mediumImages = New System.Windows.Forms.ImageList()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.gridLinked, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRating.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillZipCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillOrganization.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupRemittance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillOrganization, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBillCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupContactRating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupUserFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGroupAssigments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpLinkedContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltFaxNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltFaxNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAltContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltExtension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltBusinessPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridAlternatives, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboContactType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEstablished.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEstablished.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobilePhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebSite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneExtension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBusinessPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboContactTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAltContactTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupIdentification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWebSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateEstablished, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContactType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupPrimaryContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContactName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContactTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBusinessPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMobilePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContactMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFaxNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAlternative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAlternativeData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltContactName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltContactTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltMobile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltBusinessPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAltEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPostalCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOptions.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colTitle3
        '
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Name = "colTitle3"
        '
        'colField10
        '
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        '
        'colField9
        '
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        '
        'colField8
        '
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        '
        'colField7
        '
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        '
        'colField6
        '
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        '
        'colField5
        '
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        '
        'colField4
        '
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        '
        'colField3
        '
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        '
        'colField2
        '
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        '
        'colField1
        '
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        '
        'colTitle10
        '
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Name = "colTitle10"
        '
        'colTitle9
        '
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Name = "colTitle9"
        '
        'colTitle8
        '
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Name = "colTitle8"
        '
        'colTitle7
        '
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Name = "colTitle7"
        '
        'colTitle6
        '
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Name = "colTitle6"
        '
        'colTitle5
        '
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Name = "colTitle5"
        '
        'colTitle4
        '
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Name = "colTitle4"
        '
        'gridLinked
        '
        Me.gridLinked.DataSource = Me.bsLinks
        Me.gridLinked.Location = New System.Drawing.Point(24, 263)
        Me.gridLinked.MainView = Me.GridView4
        Me.gridLinked.MenuManager = Me.RibbonControl1
        Me.gridLinked.Name = "gridLinked"
        Me.gridLinked.Size = New System.Drawing.Size(258, 85)
        Me.gridLinked.TabIndex = 42
        Me.gridLinked.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'bsLinks
        '
        Me.bsLinks.DataMember = "Rec_Links"
        Me.bsLinks.DataSource = Me.EvvaRixDataSet
        '
        'EvvaRixDataSet
        '
        Me.EvvaRixDataSet.DataSetName = "EvvaRixDataSet"
        Me.EvvaRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLinkID, Me.colParentID1, Me.colChildID, Me.colDescription1})
        Me.GridView4.GridControl = Me.gridLinked
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colLinkID
        '
        Me.colLinkID.FieldName = "LinkID"
        Me.colLinkID.Name = "colLinkID"
        '
        'colParentID1
        '
        Me.colParentID1.FieldName = "ParentID"
        Me.colParentID1.Name = "colParentID1"
        '
        'colChildID
        '
        Me.colChildID.FieldName = "ChildID"
        Me.colChildID.Name = "colChildID"
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 0
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.ApplicationCaption = "Contacts, Vendors and Contractors"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDeleteRecord, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.rbContactLookup, Me.lblCurrentRecord, Me.lblRecOFRec, Me.rmPrintOptions, Me.rbModuleSettings, Me.rbDocuments, Me.rbContactNotes, Me.rmFilterOptions, Me.rbFilterContractors, Me.rbFilterVendors, Me.rbFilterGeneral, Me.rbDefaultSort, Me.rbCopyContact, Me.rbPasteContact, Me.rbPrintContact, Me.rbQuickPrint, Me.rbPrintPreview, Me.rbExit, Me.rbGroupPhones, Me.rbContactsPhones, Me.rgGroupAddresses, Me.rbGroupAddresses, Me.rbEnvelopeMail, Me.rbEnvelopeRemittance, Me.rbRptPhonebyCompany, Me.rbRptPhonebyContact, Me.rbRptAddressCompany, Me.rbRptAddressContact, Me.rbAddNew, Me.rvSaveChanges, Me.rmSpecialFields, Me.rbSpecialFieldsCurrent, Me.rbSpecialFieldsList, Me.rbSearch, Me.rmGridOptions, Me.rbPrintGrid, Me.rbResetGrid, Me.rbSaveGrid, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 50
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageReports})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.Size = New System.Drawing.Size(1259, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDeleteRecord)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPostChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSpecialFields, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExit, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides various print options"
        Me.rmPrintOptions.Id = 12
        Me.rmPrintOptions.LargeImageIndex = 23
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintContact), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintContact
        '
        Me.rbPrintContact.Caption = "Print Current Contact"
        Me.rbPrintContact.Description = "Select a printer, number of copies, and other options"
        Me.rbPrintContact.Id = 23
        Me.rbPrintContact.LargeImageIndex = 9
        Me.rbPrintContact.Name = "rbPrintContact"
        '
        'rbQuickPrint
        '
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Description = "Sends a copy of the document directly to the default printer"
        Me.rbQuickPrint.Id = 24
        Me.rbQuickPrint.LargeImageIndex = 23
        Me.rbQuickPrint.Name = "rbQuickPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows the preview of the document prior to printing"
        Me.rbPrintPreview.Id = 25
        Me.rbPrintPreview.LargeImageIndex = 1
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rmSpecialFields
        '
        Me.rmSpecialFields.Caption = "Manage Special Fields"
        Me.rmSpecialFields.Description = "Manage User User Defined Fields"
        Me.rmSpecialFields.Id = 39
        Me.rmSpecialFields.LargeImageIndex = 20
        Me.rmSpecialFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialFieldsCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialFieldsList)})
        Me.rmSpecialFields.Name = "rmSpecialFields"
        '
        'rbSpecialFieldsCurrent
        '
        Me.rbSpecialFieldsCurrent.Caption = "Manage Selected Fields"
        Me.rbSpecialFieldsCurrent.Description = "Manage the Selected Special Fields Titles"
        Me.rbSpecialFieldsCurrent.Id = 40
        Me.rbSpecialFieldsCurrent.LargeImageIndex = 22
        Me.rbSpecialFieldsCurrent.Name = "rbSpecialFieldsCurrent"
        '
        'rbSpecialFieldsList
        '
        Me.rbSpecialFieldsList.Caption = "Manage Special Lists"
        Me.rbSpecialFieldsList.Description = "Manage Special Fields Lists"
        Me.rbSpecialFieldsList.Id = 41
        Me.rbSpecialFieldsList.LargeImageIndex = 21
        Me.rbSpecialFieldsList.Name = "rbSpecialFieldsList"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 43
        Me.rmGridOptions.LargeImageIndex = 30
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbResetGrid)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbPrintGrid
        '
        Me.rbPrintGrid.Caption = "Print Lookup Grid"
        Me.rbPrintGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPrintGrid.Description = "Provides a print preview of the current lookup grid"
        Me.rbPrintGrid.Id = 44
        Me.rbPrintGrid.LargeImageIndex = 31
        Me.rbPrintGrid.Name = "rbPrintGrid"
        '
        'rbSaveGrid
        '
        Me.rbSaveGrid.Caption = "Save Grid Layout"
        Me.rbSaveGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSaveGrid.Description = "Save the current grid layout to be reapplied on next load"
        Me.rbSaveGrid.Id = 46
        Me.rbSaveGrid.LargeImageIndex = 32
        Me.rbSaveGrid.Name = "rbSaveGrid"
        '
        'rbResetGrid
        '
        Me.rbResetGrid.Caption = "Reset Grid to Default Layout"
        Me.rbResetGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbResetGrid.Description = "Allows you to reset the Lookup grid to default settings"
        Me.rbResetGrid.Id = 45
        Me.rbResetGrid.LargeImageIndex = 33
        Me.rbResetGrid.Name = "rbResetGrid"
        '
        'rbExit
        '
        Me.rbExit.Caption = "Exit Module"
        Me.rbExit.Description = "Close and exit the module"
        Me.rbExit.Id = 26
        Me.rbExit.LargeImageIndex = 12
        Me.rbExit.Name = "rbExit"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(8, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(9, "_Help16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        ToolTipTitleItem5.Text = "Move First"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Moves to the first record in the database"
        SuperToolTip1.Items.Add(ToolTipTitleItem5)
        SuperToolTip1.Items.Add(ToolTipItem5)
        Me.rbDBMoveFirst.SuperTip = SuperToolTip1
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
