' Declares the controls and fields for one part of a partial DevExpress ribbon form that shows
' contacts in a grid. The controls include a find group, grouping and filter-row check boxes, a
' classification picker with a manage button, and a grid-options menu with print, save and reset
' entries. There are also help entries, a file-open dialog and one grid column per contact field.
' Every control is declared WithEvents, so methods in the class can bind to their events with
' Handles clauses. The file also holds a block of integer constants and a loosely typed property.
Imports System.Xml.XPath
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports SSTPreview
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports sstMainLookups
Imports sstModules
Imports sstDocs


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' this form's own methods.
    ''' </summary>
    Friend WithEvents rgFind As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ckShowGrouping As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnManageClassification As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboClassification As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbResetGrid As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Each GridColumn is kept as a named field, so code can change that column's visibility,
    ''' caption, order or sort without looking it up by field name at run time.
    ''' </summary>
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
    ''' <summary>
    ''' The eight user columns share their numeric suffixes with the Contact_User1 to Contact_User8
    ''' constants below, and any link between them comes only from that naming.
    ''' </summary>
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRating As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRatingNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The dialog is a form-level field, so its settings, such as the last chosen file name,
    ''' persist between uses while the form is open.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog

#Region "Constants"
    ''' <summary>
    ''' These are compile-time integers, so any value read from them is fixed in the build. Account
    ''' and Title are 6002 and 6004, and the eight user constants follow as consecutive even numbers
    ''' up to 6020. Adding a ninth user value in the same pattern would give 6022, which still stays
    ''' below Contact_Class.
    ''' </summary>
    Const Contact_Account As Integer = 6002
    Const Contact_Title As Integer = 6004
    Const Contact_User1 As Integer = 6006
    Const Contact_User2 As Integer = 6008
    Const Contact_User3 As Integer = 6010
    Const Contact_User4 As Integer = 6012
    Const Contact_User5 As Integer = 6014
    Const Contact_User6 As Integer = 6016
    Const Contact_User7 As Integer = 6018
    Const Contact_User8 As Integer = 6020

    ''' <summary>
    ''' This value sits outside the step-of-two run, at 6025 rather than 6022, so it cannot collide
    ''' with a value produced by extending that run by one step.
    ''' </summary>
    Const Contact_Class As Integer = 6025

#End Region

#Region "Properties"
    ''' <summary>
    ''' This property is auto-implemented and typed As Object, so it is Nothing until assigned, and
    ''' member access on it is late-bound and checked only at run time.
    ''' </summary>
    Public Property bsAssets As Object
#End Region

End Class
