Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

Partial Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents dataAttachments As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents bsAttachments As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAttachID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtBillZipCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBillState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBillCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBillAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBillOrganization As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBillAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents groupRemittance As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblBillAddress1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBillOrganization As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBillAddress2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBillCity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBillZip As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBillState As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblBillCountry As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupAttachments As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblAttachments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupContactRating As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents groupUserFields As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblUser1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tabGroups As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblGroupAssigments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents grpLinkedContacts As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem29 As LayoutControlItem
    Friend WithEvents lblAltFaxNumber As LayoutControlItem
    Friend WithEvents txtAltFaxNumber As TextEdit
    Friend WithEvents bsAltContacts As BindingSource
End Class
