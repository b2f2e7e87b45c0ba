Partial Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainContacts))
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.AllowEdit = False
        Me.colUser1.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.AllowEdit = False
        Me.colUser2.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
        Me.colUser3.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        Me.colUser4.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.AllowEdit = False
        Me.colUser5.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.AllowEdit = False
        Me.colUser6.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.AllowEdit = False
        Me.colUser7.OptionsColumn.ShowInCustomizationForm = False
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.AllowEdit = False
        Me.colUser8.OptionsColumn.ShowInCustomizationForm = False
        Me.colRating.FieldName = "Rating"
        Me.colRating.Name = "colRating"
        Me.colRating.OptionsColumn.AllowEdit = False
        Me.colRatingNotes.FieldName = "RatingNotes"
        Me.colRatingNotes.Name = "colRatingNotes"
        Me.colRatingNotes.OptionsColumn.AllowEdit = False
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 2
        Me.colClassification.Width = 158
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        Me.colNotes.OptionsColumn.ShowInCustomizationForm = False
        Me.taRec_Links.ClearBeforeFill = True
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(240, 145)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(1019, 542)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabOptions})
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1013, 514)
        Me.tabDetails.Text = "Details"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("693e348a-d9b4-4a50-9d13-c7896a07e227")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(240, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(240, 542)
        Me.DockPanel1.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 513)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPreviewRecord, Me.nbPrintEnvelope, Me.nbOpenDocuments, Me.nbPrintList})
        Me.NavBarControl1.LargeImages = Me.largeImages
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 232
        Me.NavBarControl1.Size = New System.Drawing.Size(232, 513)
        Me.NavBarControl1.SmallImages = Me.mediumImages
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Contacts and Vendors"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewRecord), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintEnvelope), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbOpenDocuments), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintList)})
        Me.NavBarGroup1.LargeImageIndex = 28
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'nbPreviewRecord
        '
        Me.nbPreviewRecord.Caption = "Print Preview Contact"
        Me.nbPreviewRecord.Name = "nbPreviewRecord"
        Me.nbPreviewRecord.SmallImageIndex = 2
        '
        'nbPrintEnvelope
        '
        Me.nbPrintEnvelope.Caption = "Print Envelope"
        Me.nbPrintEnvelope.Name = "nbPrintEnvelope"
        Me.nbPrintEnvelope.SmallImageIndex = 0
        '
        'nbOpenDocuments
        '
        Me.nbOpenDocuments.Caption = "Contacts Documents"
        Me.nbOpenDocuments.Name = "nbOpenDocuments"
        Me.nbOpenDocuments.SmallImageIndex = 1
        '
        'nbPrintList
        '
        Me.nbPrintList.Caption = "Print Contacts List"
        Me.nbPrintList.Name = "nbPrintList"
        Me.nbPrintList.SmallImageIndex = 3
        '
        'mediumImages
        '
        Me.mediumImages.ImageStream = CType(resources.GetObject("mediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.mediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.mediumImages.Images.SetKeyName(0, "Letter_24h.png")
        Me.mediumImages.Images.SetKeyName(1, "Documents 24h.png")
        Me.mediumImages.Images.SetKeyName(2, "PrintPreview24h.png")
        Me.mediumImages.Images.SetKeyName(3, "Client list 24h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'frmMainContacts
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 719)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainContacts"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Contacts, Vendors and Contractors"
        CType(Me.gridLinked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRating.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillZipCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillOrganization.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupRemittance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillOrganization, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBillCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupContactRating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupUserFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGroupAssigments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpLinkedContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltFaxNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltFaxNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAltContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckInactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltExtension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltBusinessPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridAlternatives, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboContactType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEstablished.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEstablished.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobilePhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebSite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneExtension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBusinessPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboContactTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAltContactTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupIdentification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWebSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateEstablished, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContactType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupPrimaryContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContactName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContactTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBusinessPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhoneExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMobilePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContactMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFaxNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAlternative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAlternativeData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltContactName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltContactTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltMobile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltBusinessPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAltEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPostalCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOptions.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDetails.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
