<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactsLook
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactsLook))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsContacts = New System.Windows.Forms.BindingSource()
        Me.EvvaRixDataSet = New Contacts.EvvaRixDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.ckViewPartGroups = New DevExpress.XtraEditors.CheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.taContacts = New Contacts.EvvaRixDataSetTableAdapters.ContactsTableAdapter()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckViewPartGroups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsContacts
        Me.GridControl1.Location = New System.Drawing.Point(22, 41)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(585, 337)
        Me.GridControl1.TabIndex = 49
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsContacts
        '
        Me.bsContacts.DataMember = "Contacts"
        Me.bsContacts.DataSource = Me.EvvaRixDataSet
        '
        'EvvaRixDataSet
        '
        Me.EvvaRixDataSet.DataSetName = "EvvaRixDataSet"
        Me.EvvaRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colContactID, Me.colCompany, Me.colReference, Me.colAccount, Me.colWebsite, Me.colInactive, Me.colDateEstablished, Me.colContactType, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colPostal, Me.colCountry, Me.colMemo, Me.colContactName, Me.colContactTitle, Me.colContactEmail, Me.colBusinessPhone, Me.colExtension, Me.colMobilePhone, Me.colFaxNumber, Me.colBillCompany, Me.colBillAddress1, Me.colBillAddress2, Me.colBillCity, Me.colBillState, Me.colBillPostal, Me.colBillCountry, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colContactID
        '
        Me.colContactID.FieldName = "ContactID"
        Me.colContactID.Name = "colContactID"
        Me.colContactID.OptionsColumn.AllowEdit = False
        '
        'colCompany
        '
        Me.colCompany.FieldName = "Company"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.OptionsColumn.AllowEdit = False
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 0
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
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
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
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
        '
        'colContactName
        '
        Me.colContactName.FieldName = "ContactName"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.OptionsColumn.AllowEdit = False
        Me.colContactName.Visible = True
        Me.colContactName.VisibleIndex = 2
        '
        'colContactTitle
        '
        Me.colContactTitle.FieldName = "ContactTitle"
        Me.colContactTitle.Name = "colContactTitle"
        Me.colContactTitle.OptionsColumn.AllowEdit = False
        '
        'colContactEmail
        '
        Me.colContactEmail.FieldName = "ContactEmail"
        Me.colContactEmail.Name = "colContactEmail"
        Me.colContactEmail.OptionsColumn.AllowEdit = False
        '
        'colBusinessPhone
        '
        Me.colBusinessPhone.FieldName = "BusinessPhone"
        Me.colBusinessPhone.Name = "colBusinessPhone"
        Me.colBusinessPhone.OptionsColumn.AllowEdit = False
        Me.colBusinessPhone.Visible = True
        Me.colBusinessPhone.VisibleIndex = 3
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
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.AllowEdit = False
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.AllowEdit = False
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.AllowEdit = False
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.AllowEdit = False
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.AllowEdit = False
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.AllowEdit = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(499, 390)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 47
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "businessmen32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(376, 390)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 46
        Me.btnAccept.Text = "Select"
        '
        'ckViewPartGroups
        '
        Me.ckViewPartGroups.Location = New System.Drawing.Point(475, 13)
        Me.ckViewPartGroups.Name = "ckViewPartGroups"
        Me.ckViewPartGroups.Properties.Caption = "View by Groups"
        Me.ckViewPartGroups.Size = New System.Drawing.Size(142, 15)
        Me.ckViewPartGroups.TabIndex = 48
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(45, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 29)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "      Contractors and Vendors"
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.Append.Visible = False
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.Remove.Visible = False
        Me.DataNavigator1.DataSource = Me.bsContacts
        Me.DataNavigator1.Location = New System.Drawing.Point(50, 390)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(172, 24)
        Me.DataNavigator1.TabIndex = 50
        Me.DataNavigator1.Text = "DataNavigator1"
        '
        'TreeList1
        '
        Me.TreeList1.Location = New System.Drawing.Point(29, 41)
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.Size = New System.Drawing.Size(578, 342)
        Me.TreeList1.TabIndex = 51
        '
        'taContacts
        '
        Me.taContacts.ClearBeforeFill = True
        '
        'frmContactsLook
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(642, 438)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.TreeList1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.ckViewPartGroups)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataNavigator1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactsLook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contacts Lookup"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckViewPartGroups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckViewPartGroups As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents bsContacts As System.Windows.Forms.BindingSource
    Friend WithEvents EvvaRixDataSet As Contacts.EvvaRixDataSet
    Friend WithEvents taContacts As Contacts.EvvaRixDataSetTableAdapters.ContactsTableAdapter
    Friend WithEvents colContactID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWebsite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateEstablished As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPostal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtension As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobilePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFaxNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillPostal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
End Class
