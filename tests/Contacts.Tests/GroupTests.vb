Imports Contacts

' A contact's groups and the group list.
Public Class GroupTests

    ''' <summary>
    ''' Inserts a group row with a fresh GroupID and a Unique description, then returns the
    ''' description so tests can find the group by name in the Contact Groups list. Every group row
    ''' in these tests gets Type 3000.
    ''' </summary>
    Private Shared Function NewGroup() As String
        Dim name = Unique("Group")
        Sql("INSERT INTO Contact_Groups (GroupID, Description, Type) VALUES (@p0, @p1, 3000)", Guid.NewGuid, name)
        Return name
    End Function

    Private Shared Sub SelectGroup(d As Form, name As String)
        Dim g = CType(d, frmContactGroups)
        ' BindingSource.Find returns the index of the row whose Description matches the name.
        ' Setting Position to that index makes the group current, so Select hands that group back.
        g.bsContactGroups.Position = g.bsContactGroups.Find("Description", name)
        Click(g.btnSelect)
    End Sub

    <Fact>
    Public Sub ContactIsAddedToAGroupAndRemovedFromIt()
        Dim group = NewGroup()
        Dim id = NewContact(Unique("Member"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   ' A new contact starts with no groups, so the list must be empty before
                   ' anything is added.
                   Assert.Empty(f.listGroups.Items)
                   ' Select answered No to the unsaved changes prompt hands back no group.
                   w.Handlers("New Group") = Sub(d)
                                                 ' The name typed here is still unsaved when Select
                                                 ' is pressed.
                                                 Find(Of TextBox)(d).Text = Unique("Unsaved")
                                                 d.DialogResult = DialogResult.OK
                                             End Sub
                   w.Handlers("frmContactGroups") = Sub(d)
                                                        Dim g = CType(d, frmContactGroups)
                                                        ' Appending through the navigator opens the New
                                                        ' Group dialog, whose handler above fills in a name
                                                        ' and leaves an unsaved new row in the grid.
                                                        Press(g.dataGroups, g.dataGroups.Buttons.Append)
                                                        ' No is queued before Select is clicked, so the
                                                        ' unsaved-changes prompt that Select raises gets No.
                                                        w.Answers.Enqueue(DialogResult.No)
                                                        Click(g.btnSelect)
                                                    End Sub
                   Click(f.btnAddGroup)
                   Assert.Empty(f.listGroups.Items)
                   ' Checking the table as well as the list shows that the refused Select wrote no
                   ' assignment row.
                   Assert.Equal(0, Sql("SELECT * FROM Contacts_Assign WHERE ContactID = @p0", id).Rows.Count)
                   ' Replacing the handler makes the second Add click pick the group created by
                   ' NewGroup.
                   w.Handlers("frmContactGroups") = Sub(d) SelectGroup(d, group)
                   Click(f.btnAddGroup)
                   ' Items are compared as text, so the list must hold exactly the one group's
                   ' description.
                   Assert.Equal({group}, f.listGroups.Items.Cast(Of Object).Select(Function(o) o.ToString))
                   ' Nothing selected: nothing is removed.
                   f.listGroups.SelectedIndex = -1
                   Click(f.btnRemoveGroup)
                   Assert.Single(f.listGroups.Items)
                   f.listGroups.SelectedIndex = 0
                   Click(f.btnRemoveGroup)
                   Assert.Empty(f.listGroups.Items)
                   ' The count covers every message shown since the form opened, not only those
                   ' from the Remove clicks.
                   Assert.Equal(2, w.Shown.Where(Function(s) s.StartsWith("Contact Groups: ")).Count)
                   f.Close()
               End Sub)
        ' This runs after the UI run ends, so the removal must have reached the database and not
        ' only the list.
        Assert.Equal(0, Sql("SELECT * FROM Contacts_Assign WHERE ContactID = @p0", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub GroupListAddsRefusesBlankAndDuplicateNamesAndRemoves()
        Dim existing = NewGroup()
        Dim added = Unique("Electricians and Lighting Contractors")
        Ui.Run(Sub(w)
                   Dim g As New frmContactGroups
                   g.Show()
                   Pump()
                   Dim count = g.bsContactGroups.Count
                   ' There are three tries in order: a blank name, the name of a stored group, and
                   ' a new name. Only the last one should add a row.
                   For Each name In {"", existing, added}
                       ' Each pass takes its own copy, so each handler closes over that pass's
                       ' name.
                       Dim typed = name
                       w.Handlers("New Group") = Sub(d)
                                                     Dim box = Find(Of TextBox)(d)
                                                     ' The handler copes with a dialog that has no
                                                     ' TextBox and still closes it with OK.
                                                     If box IsNot Nothing Then box.Text = typed
                                                     d.DialogResult = DialogResult.OK
                                                 End Sub
                       Press(g.dataGroups, g.dataGroups.Buttons.Append)
                   Next
                   Assert.Contains("New Group: The group '" & existing & "' already exists. It will not be added again.", w.Shown)
                   ' Of the three tries, exactly one adds a row.
                   Assert.Equal(count + 1, g.bsContactGroups.Count)
                   ' The stored Description is expected to be the first 30 characters of the typed
                   ' name. The base text alone is 37 characters, so the saved name is cut short.
                   Dim stored = Sql("SELECT Description FROM Contact_Groups WHERE Description = @p0", Left(added, 30))
                   Assert.Equal(1, stored.Rows.Count)

                   ' The new row is found by the same 30-character name, since that is what the
                   ' list holds.
                   g.bsContactGroups.Position = g.bsContactGroups.Find("Description", Left(added, 30))
                   ' The first Remove is answered No and must leave the count unchanged. The
                   ' second is answered Yes and removes the row.
                   w.Answers.Enqueue(DialogResult.No)
                   Press(g.dataGroups, g.dataGroups.Buttons.Remove)
                   Assert.Equal(count + 1, g.bsContactGroups.Count)
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(g.dataGroups, g.dataGroups.Buttons.Remove)
                   Assert.Equal(count, g.bsContactGroups.Count)
                   ' Ending the edit must close the run's messages with a Warning, making six
                   ' shown in all.
                   Press(g.dataGroups, g.dataGroups.Buttons.EndEdit)
                   Assert.Equal(6, w.Shown.Count)
                   Assert.StartsWith("Warning: ", w.Shown.Last)
                   g.Close()
               End Sub)
        ' Once the form has closed, the removed group must be gone from the table too.
        Assert.Equal(0, Sql("SELECT * FROM Contact_Groups WHERE Description = @p0", Left(added, 30)).Rows.Count)
    End Sub

End Class
