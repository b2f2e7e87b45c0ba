Partial Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainContacts))
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem62 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem63 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ToolTipTitleItem42.Text = "Move Previous"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Moves to the previous record"
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        SuperToolTip42.Items.Add(ToolTipItem42)
        Me.rbDBMovePrevious.SuperTip = SuperToolTip42
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        ToolTipTitleItem43.Text = "Move Next"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Moves to the next record"
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        Me.rbDBMoveNext.SuperTip = SuperToolTip43
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        ToolTipTitleItem44.Text = "Move Last"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Moves to the last record in the database"
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        SuperToolTip44.Items.Add(ToolTipItem44)
        Me.rbDBMoveLast.SuperTip = SuperToolTip44
        Me.rbDBAddNew.Caption = "Add Record"
        Me.rbDBAddNew.Id = 5
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        ToolTipTitleItem45.Text = "Add New"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Create a new record"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        Me.rbDBAddNew.SuperTip = SuperToolTip45
        Me.rbDBDeleteRecord.Caption = "Delete Record"
        Me.rbDBDeleteRecord.Id = 6
        Me.rbDBDeleteRecord.ImageIndex = 1
        Me.rbDBDeleteRecord.Name = "rbDBDeleteRecord"
        ToolTipTitleItem46.Text = "Delete Record"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Deletes the current record"
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        Me.rbDBDeleteRecord.SuperTip = SuperToolTip46
        Me.rbDBPostChanges.Caption = "Post Changes"
        Me.rbDBPostChanges.Id = 7
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        ToolTipTitleItem47.Text = "Post Changes"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Saves recent changes to the database"
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        Me.rbDBPostChanges.SuperTip = SuperToolTip47
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        ToolTipTitleItem48.Text = "Cancel Changes"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Cancels any recent changes"
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        SuperToolTip48.Items.Add(ToolTipItem48)
        Me.rbDBCancelChanges.SuperTip = SuperToolTip48
        Me.rbContactLookup.Caption = "Contact Lookup"
        Me.rbContactLookup.Id = 9
        Me.rbContactLookup.LargeImageIndex = 3
        Me.rbContactLookup.Name = "rbContactLookup"
        ToolTipTitleItem49.Text = "Contact Lookuo"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Shows a contact lookup dialog screen"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        Me.rbContactLookup.SuperTip = SuperToolTip49
        Me.lblCurrentRecord.Caption = "BarStaticItem1"
        Me.lblCurrentRecord.Id = 10
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        Me.lblRecOFRec.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecOFRec.Caption = "BarStaticItem1"
        Me.lblRecOFRec.Id = 11
        Me.lblRecOFRec.Name = "lblRecOFRec"
        Me.lblRecOFRec.TextAlignment = System.Drawing.StringAlignment.Near
        Me.rbModuleSettings.Caption = "Module Settings"
        Me.rbModuleSettings.Description = "Setup user defined fields"
        Me.rbModuleSettings.Id = 13
        Me.rbModuleSettings.LargeImageIndex = 2
        Me.rbModuleSettings.Name = "rbModuleSettings"
        Me.rbDocuments.Caption = "Contacts Documents"
        Me.rbDocuments.Id = 14
        Me.rbDocuments.LargeImageIndex = 4
        Me.rbDocuments.Name = "rbDocuments"
        ToolTipTitleItem50.Text = "Contacts Documents"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Opens the contacts documents database"
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        Me.rbDocuments.SuperTip = SuperToolTip50
        Me.rbContactNotes.Caption = "Contact's Notes"
        Me.rbContactNotes.Id = 15
        Me.rbContactNotes.LargeImageIndex = 5
        Me.rbContactNotes.Name = "rbContactNotes"
        ToolTipTitleItem51.Text = "Contact Notes"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Displays notes assigned to the current contact"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        Me.rbContactNotes.SuperTip = SuperToolTip51
        Me.rmFilterOptions.Caption = "Contacts Filters"
        Me.rmFilterOptions.Id = 16
        Me.rmFilterOptions.LargeImageIndex = 6
        Me.rmFilterOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbFilterVendors), New DevExpress.XtraBars.LinkPersistInfo(Me.rbFilterContractors), New DevExpress.XtraBars.LinkPersistInfo(Me.rbFilterGeneral)})
        Me.rmFilterOptions.Name = "rmFilterOptions"
        ToolTipTitleItem52.Text = "Contacts Filters"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Provides various filter options"
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        SuperToolTip52.Items.Add(ToolTipItem52)
        Me.rmFilterOptions.SuperTip = SuperToolTip52
        Me.rbFilterVendors.Caption = "Filter by Vendors/Suppliers"
        Me.rbFilterVendors.Id = 18
        Me.rbFilterVendors.Name = "rbFilterVendors"
        Me.rbFilterContractors.Caption = "Filter by Contractors"
        Me.rbFilterContractors.Id = 17
        Me.rbFilterContractors.Name = "rbFilterContractors"
        Me.rbFilterGeneral.Caption = "Filter by General Contacts"
        Me.rbFilterGeneral.Id = 19
        Me.rbFilterGeneral.Name = "rbFilterGeneral"
        Me.rbDefaultSort.Caption = "Default Sort"
        Me.rbDefaultSort.Id = 20
        Me.rbDefaultSort.LargeImageIndex = 7
        Me.rbDefaultSort.Name = "rbDefaultSort"
        ToolTipTitleItem53.Text = "Default Sort"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Sorts of filters the database by default settings."
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        SuperToolTip53.Items.Add(ToolTipItem53)
        Me.rbDefaultSort.SuperTip = SuperToolTip53
        Me.rbCopyContact.Caption = "Copy Contact"
        Me.rbCopyContact.Id = 21
        Me.rbCopyContact.LargeImageIndex = 10
        Me.rbCopyContact.Name = "rbCopyContact"
        ToolTipTitleItem54.Text = "Copy Contact"
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Makes a copy the major fields of the current contact"
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        SuperToolTip54.Items.Add(ToolTipItem54)
        Me.rbCopyContact.SuperTip = SuperToolTip54
        Me.rbPasteContact.Caption = "Paste Contact"
        Me.rbPasteContact.Id = 22
        Me.rbPasteContact.LargeImageIndex = 11
        Me.rbPasteContact.Name = "rbPasteContact"
        ToolTipTitleItem55.Text = "Paste Contact"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Paste copied data over the current record"
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        SuperToolTip55.Items.Add(ToolTipItem55)
        Me.rbPasteContact.SuperTip = SuperToolTip55
        Me.rbGroupPhones.Caption = "Group List"
        Me.rbGroupPhones.Id = 27
        Me.rbGroupPhones.LargeImageIndex = 14
        Me.rbGroupPhones.Name = "rbGroupPhones"
        ToolTipTitleItem56.Text = "Group Lists"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Prints general phone list based on groups"
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        SuperToolTip56.Items.Add(ToolTipItem56)
        Me.rbGroupPhones.SuperTip = SuperToolTip56
        Me.rbContactsPhones.Caption = "General Contacts"
        Me.rbContactsPhones.Id = 28
        Me.rbContactsPhones.LargeImageIndex = 16
        Me.rbContactsPhones.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptPhonebyCompany), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptPhonebyContact)})
        Me.rbContactsPhones.Name = "rbContactsPhones"
        ToolTipTitleItem57.Text = "General Contacts"
        ToolTipItem57.LeftIndent = 6
        ToolTipItem57.Text = "Prints a general phone list"
        SuperToolTip57.Items.Add(ToolTipTitleItem57)
        SuperToolTip57.Items.Add(ToolTipItem57)
        Me.rbContactsPhones.SuperTip = SuperToolTip57
        Me.rbRptPhonebyCompany.Caption = "Sort by Company"
        Me.rbRptPhonebyCompany.Id = 33
        Me.rbRptPhonebyCompany.Name = "rbRptPhonebyCompany"
        Me.rbRptPhonebyContact.Caption = "Sort by Contacts"
        Me.rbRptPhonebyContact.Id = 34
        Me.rbRptPhonebyContact.Name = "rbRptPhonebyContact"
        Me.rgGroupAddresses.Caption = "General Contacts"
        Me.rgGroupAddresses.Id = 29
        Me.rgGroupAddresses.LargeImageIndex = 17
        Me.rgGroupAddresses.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAddressCompany), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAddressContact)})
        Me.rgGroupAddresses.Name = "rgGroupAddresses"
        ToolTipTitleItem58.Text = "General Contacts"
        ToolTipItem58.LeftIndent = 6
        ToolTipItem58.Text = "Prints a general address list"
        SuperToolTip58.Items.Add(ToolTipTitleItem58)
        SuperToolTip58.Items.Add(ToolTipItem58)
        Me.rgGroupAddresses.SuperTip = SuperToolTip58
        Me.rbRptAddressCompany.Caption = "Sort by Company"
        Me.rbRptAddressCompany.Id = 35
        Me.rbRptAddressCompany.Name = "rbRptAddressCompany"
        Me.rbRptAddressContact.Caption = "Sort by Contacts"
        Me.rbRptAddressContact.Id = 36
        Me.rbRptAddressContact.Name = "rbRptAddressContact"
        Me.rbGroupAddresses.Caption = "Group List"
        Me.rbGroupAddresses.Id = 30
        Me.rbGroupAddresses.LargeImageIndex = 15
        Me.rbGroupAddresses.Name = "rbGroupAddresses"
        ToolTipTitleItem59.Text = "Group List"
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "Prints an address list based on a group"
        SuperToolTip59.Items.Add(ToolTipTitleItem59)
        SuperToolTip59.Items.Add(ToolTipItem59)
        Me.rbGroupAddresses.SuperTip = SuperToolTip59
        Me.rbEnvelopeMail.Caption = "Mailing Envelope"
        Me.rbEnvelopeMail.Id = 31
        Me.rbEnvelopeMail.LargeImageIndex = 13
        Me.rbEnvelopeMail.Name = "rbEnvelopeMail"
        ToolTipTitleItem60.Text = "Mailing Envelope"
        ToolTipItem60.LeftIndent = 6
        ToolTipItem60.Text = "Prints a #10 mailing envelope"
        SuperToolTip60.Items.Add(ToolTipTitleItem60)
        SuperToolTip60.Items.Add(ToolTipItem60)
        Me.rbEnvelopeMail.SuperTip = SuperToolTip60
        Me.rbEnvelopeRemittance.Caption = "Remittance Envelope"
        Me.rbEnvelopeRemittance.Id = 32
        Me.rbEnvelopeRemittance.LargeImageIndex = 13
        Me.rbEnvelopeRemittance.Name = "rbEnvelopeRemittance"
        ToolTipTitleItem61.Text = "Remittance Envelope"
        ToolTipItem61.LeftIndent = 6
        ToolTipItem61.Text = "Prints a #10 remittance envelope"
        SuperToolTip61.Items.Add(ToolTipTitleItem61)
        SuperToolTip61.Items.Add(ToolTipItem61)
        Me.rbEnvelopeRemittance.SuperTip = SuperToolTip61
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 37
        Me.rbAddNew.LargeImageIndex = 18
        Me.rbAddNew.Name = "rbAddNew"
        ToolTipTitleItem62.Text = "Add New"
        ToolTipItem62.LeftIndent = 6
        ToolTipItem62.Text = "Creates a new blank record"
        SuperToolTip62.Items.Add(ToolTipTitleItem62)
        SuperToolTip62.Items.Add(ToolTipItem62)
        Me.rbAddNew.SuperTip = SuperToolTip62
        Me.rvSaveChanges.Caption = "Save Changes"
        Me.rvSaveChanges.Id = 38
        Me.rvSaveChanges.LargeImageIndex = 19
        Me.rvSaveChanges.Name = "rvSaveChanges"
        ToolTipTitleItem63.Text = "Saves Changes"
        ToolTipItem63.LeftIndent = 6
        ToolTipItem63.Text = "Posts recent changes to the databases"
        SuperToolTip63.Items.Add(ToolTipTitleItem63)
        SuperToolTip63.Items.Add(ToolTipItem63)
        Me.rvSaveChanges.SuperTip = SuperToolTip63
        Me.rbSearch.Caption = "Search"
        Me.rbSearch.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSearch.Id = 42
        Me.rbSearch.LargeImageIndex = 29
        Me.rbSearch.Name = "rbSearch"
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 47
        Me.rmHelp.ImageIndex = 8
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 48
        Me.rbHelp.ImageIndex = 8
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 49
        Me.rbBrowseHelp.ImageIndex = 9
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Print32h.png")
        Me.largeImages.Images.SetKeyName(1, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(2, "Properties32h.png")
        Me.largeImages.Images.SetKeyName(3, "ContactLookup_32h.png")
        Me.largeImages.Images.SetKeyName(4, "Documents2_32h.png")
        Me.largeImages.Images.SetKeyName(5, "Notes32h.png")
        Me.largeImages.Images.SetKeyName(6, "Data Filters 32h.png")
        Me.largeImages.Images.SetKeyName(7, "Filter 32h.png")
        Me.largeImages.Images.SetKeyName(8, "PrintPreview_32h.png")
        Me.largeImages.Images.SetKeyName(9, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(10, "Contact_Copy32h.png")
        Me.largeImages.Images.SetKeyName(11, "Contact_Paste 32.png")
        Me.largeImages.Images.SetKeyName(12, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(13, "Letter_32h.png")
        Me.largeImages.Images.SetKeyName(14, "Card_Phone32h.png")
        Me.largeImages.Images.SetKeyName(15, "Card file32h.png")
        Me.largeImages.Images.SetKeyName(16, "Telephone directory32h.png")
        Me.largeImages.Images.SetKeyName(17, "Client list32h.png")
        Me.largeImages.Images.SetKeyName(18, "Contact_AddNew_32h.png")
        Me.largeImages.Images.SetKeyName(19, "Save_32x32h.png")
        Me.largeImages.Images.SetKeyName(20, "Special_Fields_Props_32.png")
        Me.largeImages.Images.SetKeyName(21, "Special_List_32h.png")
        Me.largeImages.Images.SetKeyName(22, "Special_Selectedh.png")
        Me.largeImages.Images.SetKeyName(23, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(24, "Contact_Save_32h.png")
        Me.largeImages.Images.SetKeyName(25, "Report-building32h.png")
        Me.largeImages.Images.SetKeyName(26, "Contact_Group_Report32h.png")
        Me.largeImages.Images.SetKeyName(27, "Report_receiver32h.png")
        Me.largeImages.Images.SetKeyName(28, "sigma_accounting_customers_32h.png")
        Me.largeImages.Images.SetKeyName(29, "Find32.png")
        Me.largeImages.Images.SetKeyName(30, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(31, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(32, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(33, "table-undo32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgLookup, Me.rgCurrent, Me.rgFilters, Me.rgDuplicate, Me.rgFind, Me.rgExit})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Home"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rvSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgLookup
        '
        Me.rgLookup.ItemLinks.Add(Me.rbContactLookup)
        Me.rgLookup.ItemLinks.Add(Me.rbDocuments)
        Me.rgLookup.Name = "rgLookup"
        Me.rgLookup.ShowCaptionButton = False
        Me.rgLookup.Text = "Contacts"
        '
        'rgCurrent
        '
        Me.rgCurrent.ItemLinks.Add(Me.rbContactNotes)
        Me.rgCurrent.Name = "rgCurrent"
        Me.rgCurrent.ShowCaptionButton = False
        Me.rgCurrent.Text = "Current"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rmFilterOptions)
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultSort)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filter Options"
        '
        'rgDuplicate
        '
        Me.rgDuplicate.ItemLinks.Add(Me.rbCopyContact)
        Me.rgDuplicate.ItemLinks.Add(Me.rbPasteContact)
        Me.rgDuplicate.Name = "rgDuplicate"
        Me.rgDuplicate.ShowCaptionButton = False
        Me.rgDuplicate.Text = "Duplicate"
        '
        'rgFind
        '
        Me.rgFind.ItemLinks.Add(Me.rbSearch)
        Me.rgFind.Name = "rgFind"
        Me.rgFind.ShowCaptionButton = False
        Me.rgFind.Text = "Find"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbExit)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'pageReports
        '
        Me.pageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRptPhoneLists, Me.rgRptAddresses, Me.rgEnvelopes})
        Me.pageReports.Name = "pageReports"
        Me.pageReports.Text = "Reports"
        '
        'rgRptPhoneLists
        '
        Me.rgRptPhoneLists.ItemLinks.Add(Me.rbContactsPhones)
        Me.rgRptPhoneLists.ItemLinks.Add(Me.rbGroupPhones)
        Me.rgRptPhoneLists.Name = "rgRptPhoneLists"
        Me.rgRptPhoneLists.ShowCaptionButton = False
        Me.rgRptPhoneLists.Text = "Phone Lists"
        '
        'rgRptAddresses
        '
        Me.rgRptAddresses.ItemLinks.Add(Me.rgGroupAddresses)
        Me.rgRptAddresses.ItemLinks.Add(Me.rbGroupAddresses)
        Me.rgRptAddresses.Name = "rgRptAddresses"
        Me.rgRptAddresses.ShowCaptionButton = False
        Me.rgRptAddresses.Text = "Address Lists"
        '
        'rgEnvelopes
        '
        Me.rgEnvelopes.ItemLinks.Add(Me.rbEnvelopeMail)
        Me.rgEnvelopes.ItemLinks.Add(Me.rbEnvelopeRemittance)
        Me.rgEnvelopes.Name = "rgEnvelopes"
        Me.rgEnvelopes.ShowCaptionButton = False
        Me.rgEnvelopes.Text = "Envelopes"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecOFRec)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 687)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1259, 32)
        '
        'colTitle2
        '
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Name = "colTitle2"
        '
        'btnOpenLink
        '
        Me.btnOpenLink.Location = New System.Drawing.Point(286, 301)
        Me.btnOpenLink.Name = "btnOpenLink"
        Me.btnOpenLink.Size = New System.Drawing.Size(204, 22)
        Me.btnOpenLink.StyleController = Me.LayoutControl2
        Me.btnOpenLink.TabIndex = 41
        Me.btnOpenLink.Text = "Open Link"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.dataSpecial)
        Me.LayoutControl2.Controls.Add(Me.gridSpecial)
        Me.LayoutControl2.Controls.Add(Me.gridLinked)
        Me.LayoutControl2.Controls.Add(Me.btnOpenLink)
        Me.LayoutControl2.Controls.Add(Me.dataLinks)
        Me.LayoutControl2.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl2.Controls.Add(Me.cboRating)
        Me.LayoutControl2.Controls.Add(Me.btnEditLink)
        Me.LayoutControl2.Controls.Add(Me.btnRemoveGroup)
        Me.LayoutControl2.Controls.Add(Me.btnAddGroup)
        Me.LayoutControl2.Controls.Add(Me.listGroups)
        Me.LayoutControl2.Controls.Add(Me.btnBillState)
        Me.LayoutControl2.Controls.Add(Me.txtBillCountry)
        Me.LayoutControl2.Controls.Add(Me.btnOpenAttachment)
        Me.LayoutControl2.Controls.Add(Me.dataAttachments)
        Me.LayoutControl2.Controls.Add(Me.GridControl1)
        Me.LayoutControl2.Controls.Add(Me.txtBillZipCode)
        Me.LayoutControl2.Controls.Add(Me.txtBillState)
        Me.LayoutControl2.Controls.Add(Me.txtBillCity)
        Me.LayoutControl2.Controls.Add(Me.txtBillAddress2)
        Me.LayoutControl2.Controls.Add(Me.txtBillOrganization)
        Me.LayoutControl2.Controls.Add(Me.txtBillAddress1)
        Me.LayoutControl2.Controls.Add(Me.txtUser1)
        Me.LayoutControl2.Controls.Add(Me.txtUser2)
        Me.LayoutControl2.Controls.Add(Me.txtUser3)
        Me.LayoutControl2.Controls.Add(Me.txtUser4)
        Me.LayoutControl2.Controls.Add(Me.txtUser5)
        Me.LayoutControl2.Controls.Add(Me.txtUser6)
        Me.LayoutControl2.Controls.Add(Me.txtUser7)
        Me.LayoutControl2.Controls.Add(Me.txtUser8)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1013, 514)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'dataSpecial
        '
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.dataSpecial.Location = New System.Drawing.Point(24, 471)
        Me.dataSpecial.Name = "dataSpecial"
        Me.dataSpecial.Size = New System.Drawing.Size(217, 19)
        Me.dataSpecial.StyleController = Me.LayoutControl2
        Me.dataSpecial.TabIndex = 44
        Me.dataSpecial.Text = "DataNavigator1"
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.EvvaRixDataSet
        '
        'gridSpecial
        '
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.gridSpecial.Location = New System.Drawing.Point(24, 398)
        Me.gridSpecial.MainView = Me.GridView5
        Me.gridSpecial.MenuManager = Me.RibbonControl1
        Me.gridSpecial.Name = "gridSpecial"
        Me.gridSpecial.Size = New System.Drawing.Size(217, 69)
        Me.gridSpecial.TabIndex = 43
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID1, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.GridView5.GridControl = Me.gridSpecial
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID1
        '
        Me.colUniqueID1.FieldName = "UniqueID"
        Me.colUniqueID1.Name = "colUniqueID1"
        '
        'colParentUID
        '
        Me.colParentUID.FieldName = "ParentUID"
        Me.colParentUID.Name = "colParentUID"
        '
        'colModuleNo
        '
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Name = "colModuleNo"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colTitle1
        '
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Name = "colTitle1"
        '
        'dataLinks
        '
        Me.dataLinks.DataSource = Me.bsLinks
        Me.dataLinks.Location = New System.Drawing.Point(286, 263)
        Me.dataLinks.Name = "dataLinks"
        Me.dataLinks.Size = New System.Drawing.Size(204, 19)
        Me.dataLinks.StyleController = Me.LayoutControl2
        Me.dataLinks.TabIndex = 40
        Me.dataLinks.Text = "DataNavigator1"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "RatingNotes", True))
        Me.MemoEdit1.Location = New System.Drawing.Point(607, 232)
        Me.MemoEdit1.MenuManager = Me.RibbonControl1
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(382, 116)
        Me.MemoEdit1.StyleController = Me.LayoutControl2
        Me.MemoEdit1.TabIndex = 38
        Me.MemoEdit1.UseOptimizedRendering = True
        '
        'bsContacts
        '
        Me.bsContacts.DataMember = "Contacts"
        Me.bsContacts.DataSource = Me.EvvaRixDataSet
        '
        'cboRating
        '
        Me.cboRating.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Rating", True))
        Me.cboRating.Location = New System.Drawing.Point(607, 208)
        Me.cboRating.MenuManager = Me.RibbonControl1
        Me.cboRating.Name = "cboRating"
        Me.cboRating.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRating.Properties.Items.AddRange(New Object() {"Poor", "Fair", "Good", "Very Good", "Excellent"})
        Me.cboRating.Size = New System.Drawing.Size(143, 20)
        Me.cboRating.StyleController = Me.LayoutControl2
        Me.cboRating.TabIndex = 37
        '
        'btnEditLink
        '
        Me.btnEditLink.Location = New System.Drawing.Point(312, 194)
        Me.btnEditLink.Name = "btnEditLink"
        Me.btnEditLink.Size = New System.Drawing.Size(69, 22)
        Me.btnEditLink.StyleController = Me.LayoutControl2
        ToolTipTitleItem36.Text = "Edit Link"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Aloows the editing of the selected attachment information"
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        Me.btnEditLink.SuperTip = SuperToolTip36
        Me.btnEditLink.TabIndex = 36
        Me.btnEditLink.Text = "Edit Link"
        '
        'btnRemoveGroup
        '
        Me.btnRemoveGroup.Location = New System.Drawing.Point(729, 424)
        Me.btnRemoveGroup.Name = "btnRemoveGroup"
        Me.btnRemoveGroup.Size = New System.Drawing.Size(133, 22)
        Me.btnRemoveGroup.StyleController = Me.LayoutControl2
        ToolTipTitleItem35.Text = "Remove Group"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Remove the current contact from the selected group"
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        Me.btnRemoveGroup.SuperTip = SuperToolTip35
        Me.btnRemoveGroup.TabIndex = 35
        Me.btnRemoveGroup.Text = "Remove Group"
        '
        'btnAddGroup
        '
        Me.btnAddGroup.Location = New System.Drawing.Point(729, 398)
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.Size = New System.Drawing.Size(133, 22)
        Me.btnAddGroup.StyleController = Me.LayoutControl2
        ToolTipTitleItem34.Text = "Add Group"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Assign current contact to a new group"
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        Me.btnAddGroup.SuperTip = SuperToolTip34
        Me.btnAddGroup.TabIndex = 34
        Me.btnAddGroup.Text = "Add Group"
        '
        'listGroups
        '
        Me.listGroups.FormattingEnabled = True
        Me.listGroups.Location = New System.Drawing.Point(294, 398)
        Me.listGroups.Name = "listGroups"
        Me.listGroups.Size = New System.Drawing.Size(291, 82)
        Me.listGroups.TabIndex = 33
        '
        'btnBillState
        '
        Me.btnBillState.Location = New System.Drawing.Point(932, 115)
        Me.btnBillState.Name = "btnBillState"
        Me.btnBillState.Size = New System.Drawing.Size(57, 22)
        Me.btnBillState.StyleController = Me.LayoutControl2
        ToolTipTitleItem33.Text = "Select State/Region"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Select the state or region from a list"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        Me.btnBillState.SuperTip = SuperToolTip33
        Me.btnBillState.TabIndex = 32
        Me.btnBillState.Text = "Select"
        '
        'txtBillCountry
        '
        Me.txtBillCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillCountry", True))
        Me.txtBillCountry.Location = New System.Drawing.Point(843, 141)
        Me.txtBillCountry.MenuManager = Me.RibbonControl1
        Me.txtBillCountry.Name = "txtBillCountry"
        Me.txtBillCountry.Size = New System.Drawing.Size(146, 20)
        Me.txtBillCountry.StyleController = Me.LayoutControl2
        Me.txtBillCountry.TabIndex = 23
        '
        'btnOpenAttachment
        '
        Me.btnOpenAttachment.Location = New System.Drawing.Point(385, 194)
        Me.btnOpenAttachment.Name = "btnOpenAttachment"
        Me.btnOpenAttachment.Size = New System.Drawing.Size(105, 22)
        Me.btnOpenAttachment.StyleController = Me.LayoutControl2
        ToolTipTitleItem32.Text = "Open Attachment"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Open the selected attachment with it's associated application"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.btnOpenAttachment.SuperTip = SuperToolTip32
        Me.btnOpenAttachment.TabIndex = 20
        Me.btnOpenAttachment.Text = "Open Attachment"
        '
        'dataAttachments
        '
        Me.dataAttachments.DataSource = Me.bsAttachments
        Me.dataAttachments.Location = New System.Drawing.Point(24, 194)
        Me.dataAttachments.Name = "dataAttachments"
        Me.dataAttachments.Size = New System.Drawing.Size(209, 19)
        Me.dataAttachments.StyleController = Me.LayoutControl2
        Me.dataAttachments.TabIndex = 19
        Me.dataAttachments.Text = "DataNavigator2"
        '
        'bsAttachments
        '
        Me.bsAttachments.DataMember = "Attachments"
        Me.bsAttachments.DataSource = Me.EvvaRixDataSet
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsAttachments
        Me.GridControl1.Location = New System.Drawing.Point(24, 43)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(466, 147)
        Me.GridControl1.TabIndex = 18
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAttachID, Me.colParentID, Me.colModule, Me.colLink, Me.colAttType, Me.colDescription})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colAttachID
        '
        Me.colAttachID.FieldName = "AttachID"
        Me.colAttachID.Name = "colAttachID"
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        '
        'colModule
        '
        Me.colModule.FieldName = "Module"
        Me.colModule.Name = "colModule"
        '
        'colLink
        '
        Me.colLink.FieldName = "Link"
        Me.colLink.Name = "colLink"
        '
        'colAttType
        '
        Me.colAttType.FieldName = "AttType"
        Me.colAttType.Name = "colAttType"
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        '
        'txtBillZipCode
        '
        Me.txtBillZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillPostal", True))
        Me.txtBillZipCode.Location = New System.Drawing.Point(607, 141)
        Me.txtBillZipCode.MenuManager = Me.RibbonControl1
        Me.txtBillZipCode.Name = "txtBillZipCode"
        Me.txtBillZipCode.Size = New System.Drawing.Size(143, 20)
        Me.txtBillZipCode.StyleController = Me.LayoutControl2
        Me.txtBillZipCode.TabIndex = 17
        '
        'txtBillState
        '
        Me.txtBillState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillState", True))
        Me.txtBillState.Location = New System.Drawing.Point(843, 115)
        Me.txtBillState.MenuManager = Me.RibbonControl1
        Me.txtBillState.Name = "txtBillState"
        Me.txtBillState.Size = New System.Drawing.Size(85, 20)
        Me.txtBillState.StyleController = Me.LayoutControl2
        Me.txtBillState.TabIndex = 16
        '
        'txtBillCity
        '
        Me.txtBillCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillCity", True))
        Me.txtBillCity.Location = New System.Drawing.Point(607, 115)
        Me.txtBillCity.MenuManager = Me.RibbonControl1
        Me.txtBillCity.Name = "txtBillCity"
        Me.txtBillCity.Size = New System.Drawing.Size(143, 20)
        Me.txtBillCity.StyleController = Me.LayoutControl2
        Me.txtBillCity.TabIndex = 15
        '
        'txtBillAddress2
        '
        Me.txtBillAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillAddress2", True))
        Me.txtBillAddress2.Location = New System.Drawing.Point(607, 91)
        Me.txtBillAddress2.MenuManager = Me.RibbonControl1
        Me.txtBillAddress2.Name = "txtBillAddress2"
        Me.txtBillAddress2.Size = New System.Drawing.Size(382, 20)
        Me.txtBillAddress2.StyleController = Me.LayoutControl2
        Me.txtBillAddress2.TabIndex = 14
        '
        'txtBillOrganization
        '
        Me.txtBillOrganization.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillCompany", True))
        Me.txtBillOrganization.Location = New System.Drawing.Point(607, 43)
    End Sub

End Class
