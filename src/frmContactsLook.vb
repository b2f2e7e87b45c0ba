' Lets the user pick one contact, either from a tree grouped by contact group or from a flat grid
' over the Contacts table. On load the table is filled, four unbound tree columns are created,
' then each group becomes a root node whose children are the contacts assigned to it. Both views
' share one spot on the form, and the hidden one is parked at (500, 500). Accept copies the chosen
' contact's ID, company and reference into the form's Tag and public fields, then hides the form
' rather than closing it, so its values stay readable after ShowDialog returns.
Imports daltatoMainLookups
Imports daltatoModules
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors
Public Class frmContactsLook
    Dim SelectedGuid As System.Guid
    ''' <summary>
    ''' Set by Accept only while the group view is checked, along with ContactRef and the form's
    ''' Tag.
    ''' </summary>
    Public ContactCompany As String
    Public ContactRef As String

    Private Sub frmContactsLook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taContacts.Fill(Me.EvvaRixDataSet.Contacts)
        Me.TreeList1.Location = New Point(500, 500)
        Me.GridControl1.Location = New Point(25, 46)
        Me.taContacts.Fill(Me.EvvaRixDataSet.Contacts)

        CreateColumns(TreeList1)
        CreateRoots(TreeList1)
        ' When this changes the value, CheckedChanged calls ViewByGroup, which moves the tree to
        ' (25, 46) and hides the navigator.
        ckViewPartGroups.Checked = True
    End Sub

    Private Sub CreateRoots(ByVal tl As TreeList)
        Dim strCmd As String
        Dim reader As SqlDataReader

        strCmd = "SELECT * FROM Contact_Groups ORDER BY Description"
        reader = MainDataReader(strCmd)

        ' Node appends are batched between BeginUnboundLoad and EndUnboundLoad.
        tl.BeginUnboundLoad()
        If reader.HasRows Then
            Do While reader.Read
                ' A group with a null Description gets no node, so its contacts never appear in
                ' the tree.
                If Not IsDBNull(reader("Description")) Then
                    CreateParentNode(tl, reader("Description"), reader("GroupID"))
                End If
            Loop
        End If
        reader.Close()
        tl.EndUnboundLoad()
    End Sub

    Private Sub AddChildNodes(ByVal tl As TreeList, ByVal GroupGuid As Guid, ByVal rootNode As TreeListNode)
        Dim strCmd As String
        Dim reader As SqlDataReader
        Dim NewChildNode As TreeListNode
        strCmd = "SELECT Contacts_Assign.*, Contacts.*, Contacts.Company as PName,"
        strCmd = strCmd & "Contacts.ContactID as ContactGuid FROM Contacts_Assign " & _
            "INNER JOIN Contacts ON Contacts_Assign.ContactID = "
        strCmd = strCmd & "Contacts.ContactID WHERE GroupID = '" & GroupGuid.ToString _
            & "' ORDER BY Contacts.Company"
        reader = MainDataReader(strCmd)
        ' Values are placed in the column order built by CreateColumns: company, reference,
        ' contact name, phone.
        If reader.HasRows Then
            Do While reader.Read
                Dim Values(3) As Object
                Values(0) = reader("PName")
                Values(1) = reader("Reference")
                Values(2) = reader("ContactName")
                Values(3) = reader("BusinessPhone")
                NewChildNode = tl.AppendNode(Values, rootNode)
                ' The tag holds the contact ID as text, and Accept turns it back into a Guid to
                ' find the grid row.
                NewChildNode.Tag = reader("ContactGuid").ToString
            Loop
        End If
        reader.Close()
    End Sub
    Private Sub CreateParentNode(ByVal tl As TreeList, ByVal GroupTitle As String, ByVal ParentID As Guid)
        Dim NewParentNode As TreeListNode = Nothing
        ' A Nothing parent makes this a root node. Only three values are given, so the phone cell
        ' stays empty.
        NewParentNode = tl.AppendNode(New Object() {GroupTitle, "", ""}, NewParentNode)
        AddChildNodes(tl, ParentID, NewParentNode)

    End Sub
    Private Sub CreateColumns(ByVal tl As TreeList)
        tl.BeginUpdate()
        tl.Columns.Add()
        tl.Columns(0).Caption = "Company"
        tl.Columns(0).VisibleIndex = 0
        tl.Columns.Add()
        tl.Columns(1).Caption = "Reference"
        tl.Columns(1).VisibleIndex = 1
        tl.Columns.Add()
        tl.Columns(2).Caption = "Main Contact"
        tl.Columns(2).VisibleIndex = 2
        tl.Columns.Add()
        tl.Columns(3).Caption = "Phone No"
        tl.Columns(3).VisibleIndex = 2
        tl.EndUpdate()
        TreeList1.Columns(2).Tag = "LLL"
    End Sub
    Private Sub ViewByGroup(ByVal ViewGroups As Boolean)
        If ViewGroups Then
            TreeList1.Location = New Point(25, 46)
            GridControl1.Location = New Point(500, 500)
            DataNavigator1.Visible = False
        Else
            TreeList1.Location = New Point(500, 500)
            GridControl1.Location = New Point(25, 46)
            DataNavigator1.Visible = True
        End If
    End Sub
    Private Sub ckViewPartGroups_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ckViewPartGroups.CheckedChanged
        ViewByGroup(ckViewPartGroups.Checked)
    End Sub
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' In grid view nothing is copied, and the caller sees only OK and bsContacts.Current.
        If ckViewPartGroups.Checked Then
            ' A contact picked in the tree is made the grid's current row too, since the callers
            ' read bsContacts.Current. Group nodes carry no contact and leave it as it is.
            If TreeList1.FocusedNode IsNot Nothing AndAlso TreeList1.FocusedNode.Tag IsNot Nothing Then
                bsContacts.Position = bsContacts.Find("ContactID", New Guid(TreeList1.FocusedNode.Tag.ToString))
            End If
            Dim drv As DataRowView
            ' If the focused tree node is a group, this is whichever grid row was already current.
            drv = bsContacts.Current
            Me.Tag = drv("ContactID")
            ContactCompany = drv("Company").ToString
            ContactRef = drv("Reference").ToString
        End If
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub
End Class
