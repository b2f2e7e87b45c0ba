' Drives the contacts form. On load it restores the saved skin and grid layout, fills the dataset
' tables, fills the lookup combos and applies user rights. Each move in bsContacts filters the
' attachment, alternate-contact, link and special binding sources to the current contact's ID and
' updates the record caption. UpdateDataControl runs after each refill and position change, and
' sets the record counter and the state of the navigation buttons.
Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub RefreshData()
        'refill the data
        Me.taContacts.Fill(Me.EvvaRixDataSet.Contacts)
        Me.taAttachments.Fill(Me.EvvaRixDataSet.Attachments)
        Me.taAltContacts.Fill(Me.EvvaRixDataSet.AltContacts)
        Me.taRec_Links.Fill(Me.EvvaRixDataSet.Rec_Links)
        Me.taSpecial.Fill(Me.EvvaRixDataSet.Special)

        UpdateDataControl()

    End Sub
    Private Sub frmMainContacts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'to set the correct paths throughout the app
        GetMCSet()

        DevExpress.UserSkins.BonusSkins.Register()

        ' The skin name comes from the saved registry setting and falls back to the default
        ' look-and-feel's string when nothing is stored.
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", DevExpress.LookAndFeel.UserLookAndFeel.Default.ToString)

        Me.RibbonControl1.SelectedPage = Me.pageHome

        Me.TabControl1.SelectedTabPageIndex = 0
        ' The grid layout is restored only when the stored value is "RELOAD", which is also the
        ' default. The setting is then written back as "RELOAD", so any other value skips the
        ' restore for just this one load.
        If GetSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RELOAD") = "RELOAD" Then
            Me.gridContacts.MainView.RestoreLayoutFromRegistry(regKey)
        End If
        SaveSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RELOAD")
        RefreshData()
        SetUserFields()


        FillQuickCombo(Me.cboAccount, Contact_Account, False)
        FillQuickCombo(Me.cboContactTitle, Contact_Title, False)
        FillQuickCombo(Me.cboAltContactTitle, Contact_Title, False)
        FillQuickCombo(Me.cboClassification, Contact_Class, False)
        ApplyUserRights()
        Me.Activate()

    End Sub

    Private Sub SetUserFields()

        'set custom fields here

    End Sub

    Private Sub bsContacts_PositionChanged(sender As Object, e As System.EventArgs) Handles bsContacts.PositionChanged
        ' The guard skips syncing while AddingRecord is set or the list is empty, so a new row
        ' does not drive the child filters.
        Dim drv As DataRowView

        ' did user delete all records?
        If bsContacts.Count > 0 And Not AddingRecord Then
            drv = bsContacts.Current()

            Me.ContactGuid = drv("ContactID")
            lblCurrentRecord.Caption = drv("Company").ToString
            ' The contact ID is wrapped in quotes as a text literal, so each child source shows
            ' only the rows whose parent column matches the current contact.
            bsAttachments.Filter = "ParentID = '" & drv("ContactID").ToString & "'"
            bsAltContacts.Filter = "ContactID = '" & drv("ContactID").ToString & "'"
            bsLinks.Filter = "ParentID = '" & drv("ContactID").ToString & "'"
            bsSpecial.Filter = "ParentUID = '" & drv("ContactID").ToString & "'"

            ' When ContactType is null, the combo falls back to index 2.
            If Not IsDBNull(drv("ContactType")) Then
                cboContactType.SelectedIndex = drv("ContactType")
            Else
                cboContactType.SelectedIndex = 2
            End If

            ShowAssignedGroups()

        Else
            lblCurrentRecord.Caption = "No Current Record"
        End If

        UpdateDataControl()

    End Sub


    Private Sub UpdateDataControl()

        Dim RecOFRec As Integer
        ' Position is zero-based, so an empty list gives Position -1 and the label reads "Record 0
        ' of 0". For 5 rows at Position 4, RecOFRec is 5, which disables Last and Next, while
        ' First and Previous stay enabled.
        RecOFRec = bsContacts.Position + 1
        lblRecOFRec.Caption = "Record " & RecOFRec.ToString & " of " & bsContacts.Count.ToString

        If bsContacts.Count > 0 Then
            If RecOFRec < 2 Then
                Me.rbDBMoveFirst.Enabled = False
                Me.rbDBMovePrevious.Enabled = False
            Else
                Me.rbDBMoveFirst.Enabled = True
                Me.rbDBMovePrevious.Enabled = True
            End If

            If RecOFRec >= bsContacts.Count Then
                Me.rbDBMoveLast.Enabled = False
                Me.rbDBMoveNext.Enabled = False
            Else
                Me.rbDBMoveLast.Enabled = True
                Me.rbDBMoveNext.Enabled = True
            End If
            Me.rbDBCancelChanges.Enabled = True
            Me.rbDBDeleteRecord.Enabled = True
            Me.rbDBPostChanges.Enabled = True
        Else
            Me.rbDBMoveFirst.Enabled = False
            Me.rbDBMovePrevious.Enabled = False
            Me.rbDBMoveLast.Enabled = False
            Me.rbDBMoveNext.Enabled = False
            Me.rbDBDeleteRecord.Enabled = False
            Me.rbDBCancelChanges.Enabled = False
            Me.rbDBDeleteRecord.Enabled = False
            Me.rbDBPostChanges.Enabled = False
        End If

    End Sub


End Class
