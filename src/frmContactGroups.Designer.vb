<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactGroups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactGroups))
        Me.gridGroups = New DevExpress.XtraGrid.GridControl()
        Me.bsContactGroups = New System.Windows.Forms.BindingSource()
        Me.EvvaRixDataSet = New Contacts.EvvaRixDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCurrentRecord = New System.Windows.Forms.Label()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.dataGroups = New DevExpress.XtraEditors.DataNavigator()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.taContactGroups = New Contacts.EvvaRixDataSetTableAdapters.Contact_GroupsTableAdapter()
        CType(Me.gridGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsContactGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridGroups
        '
        Me.gridGroups.DataSource = Me.bsContactGroups
        Me.gridGroups.Location = New System.Drawing.Point(13, 45)
        Me.gridGroups.MainView = Me.GridView1
        Me.gridGroups.Name = "gridGroups"
        Me.gridGroups.Size = New System.Drawing.Size(394, 333)
        Me.gridGroups.TabIndex = 31
        Me.gridGroups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsContactGroups
        '
        Me.bsContactGroups.DataMember = "Contact_Groups"
        Me.bsContactGroups.DataSource = Me.EvvaRixDataSet
        '
        'EvvaRixDataSet
        '
        Me.EvvaRixDataSet.DataSetName = "EvvaRixDataSet"
        Me.EvvaRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGroupID, Me.colDescription, Me.colType})
        Me.GridView1.GridControl = Me.gridGroups
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colGroupID
        '
        Me.colGroupID.FieldName = "GroupID"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(333, 395)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 35)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "businessmen32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 25)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "       Contact Groups"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.AutoSize = True
        Me.lblCurrentRecord.Location = New System.Drawing.Point(11, 6)
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.Size = New System.Drawing.Size(97, 13)
        Me.lblCurrentRecord.TabIndex = 0
        Me.lblCurrentRecord.Text = "No Current Record"
        '
        'btnSelect
        '
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSelect.ImageIndex = 1
        Me.btnSelect.ImageList = Me.LargeImages
        Me.btnSelect.Location = New System.Drawing.Point(252, 395)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 34)
        Me.btnSelect.TabIndex = 28
        Me.btnSelect.Text = "Select"
        '
        'dataGroups
        '
        Me.dataGroups.DataSource = Me.bsContactGroups
        Me.dataGroups.Location = New System.Drawing.Point(14, 395)
        Me.dataGroups.Name = "dataGroups"
        Me.dataGroups.Size = New System.Drawing.Size(201, 24)
        Me.dataGroups.TabIndex = 27
        Me.dataGroups.Text = "DataNavigator1"
        Me.dataGroups.TextStringFormat = "Rec {0} of {1}"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 442)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(422, 22)
        Me.PanelControl2.TabIndex = 30
        '
        'taContactGroups
        '
        Me.taContactGroups.ClearBeforeFill = True
        '
        'frmContactGroups
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(422, 464)
        Me.Controls.Add(Me.gridGroups)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dataGroups)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactGroups"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contact Groups"
        CType(Me.gridGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsContactGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridGroups As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsContactGroups As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataGroups As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents EvvaRixDataSet As Contacts.EvvaRixDataSet
    Friend WithEvents taContactGroups As Contacts.EvvaRixDataSetTableAdapters.Contact_GroupsTableAdapter
End Class
