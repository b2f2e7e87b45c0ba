Imports Contacts

' Browsing, adding, saving, cancelling, deleting, filtering, copying and exit.
Public Class RecordTests

    ''' <summary>The Details tab, the status bar and the child lists all show the current contact.</summary>
    Private Shared Sub ShowsCurrent(f As frmMainContacts)
        ' Current returns the bound DataRowView, so the checks compare the form against the row
        ' the binding source points at. The record label counts from one, so Position 0 of 12
        ' reads "Record 1 of 12".
        Dim drv = Current(f.bsContacts)
        Assert.Equal(drv("Company").ToString, f.txtCompany.Text)
        Assert.Equal(drv("Company"), f.lblCurrentRecord.Caption)
        Assert.Equal("Record " & (f.bsContacts.Position + 1) & " of " & f.bsContacts.Count, f.lblRecOFRec.Caption)
        ' ContactGuid is read through Member, so the form's own copy of the ID must follow the
        ' binding source as well.
        Assert.Equal(drv("ContactID"), Member(f, "ContactGuid"))
    End Sub

    <Fact>
    Public Sub BrowseMovesTheCurrentContactAndItsLists()
        Dim first = NewContact(Unique("Aardvark Supply"))
        Dim second = NewContact(Unique("Beacon Tools"))
        ' Only the second contact has an alternate, so the alternate list shows whether the child
        ' lists move with the current contact.
        Sql("INSERT INTO AltContacts (UniqueID, ContactID, AltName) VALUES (@p0, @p1, @p2)", Guid.NewGuid, second, "Alt Person")
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       ShowContact(f, first)
                       ' Positions are taken relative to the first contact, since the table may
                       ' hold other rows.
                       Dim pos = f.bsContacts.Position
                       Click(f.rbDBMoveNext)
                       Assert.Equal(pos + 1, f.bsContacts.Position)
                       Click(f.rbDBMovePrevious)
                       ' Next followed by Previous must land back on the same contact.
                       Assert.Equal(first, Current(f.bsContacts)("ContactID"))
                       Assert.Equal(Current(f.bsContacts)("Company"), f.lblCurrentRecord.Caption)
                       Assert.Equal("Record " & (pos + 1) & " of " & f.bsContacts.Count, f.lblRecOFRec.Caption)
                       ShowContact(f, second)
                       ' The alternate list follows the current contact, so it shows the single
                       ' row added for the second contact.
                       Assert.Equal(1, f.bsAltContacts.Count)
                       Click(f.rbDBMoveLast)
                       Assert.Equal(f.bsContacts.Count - 1, f.bsContacts.Position)
                       ' After moving to the last row Next is disabled, and after moving to the
                       ' first row Previous is disabled.
                       Assert.False(f.rbDBMoveNext.Enabled)
                       Click(f.rbDBMoveFirst)
                       Assert.Equal(0, f.bsContacts.Position)
                       Assert.False(f.rbDBMovePrevious.Enabled)
                       f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AddedContactIsSavedAndComesBackAtTheNextStart()
        Dim company = Unique("Newly Added")
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       Click(f.rbDBAddNew)
                       ' AddNew gives the new row a non-empty Guid at once and switches to the
                       ' Details tab.
                       Dim id As Guid = Current(f.bsContacts)("ContactID")
                       Assert.NotEqual(Guid.Empty, id)
                       Assert.Same(f.tabDetails, f.TabControl1.SelectedTabPage)
                       f.txtCompany.Text = company
                       f.txtCity.Text = "Dayton"
                       ' Posting ends the edit of the first new contact before a second one is
                       ' started.
                       Click(f.rbDBPostChanges)
                       ' A contact left without organization, its typed city emptied again.
                       Click(f.rbDBAddNew)
                       Dim blank As Guid = Current(f.bsContacts)("ContactID")
                       f.txtCompany.Text = "Typed"
                       ' Each field is typed into and then emptied, so the row has been edited but
                       ' ends blank.
                       f.txtCompany.Text = ""
                       f.txtCity.Text = "Gone"
                       f.txtCity.Text = ""
                       ' This saves both new contacts; the reopened form must then find them.
                       Click(f.rvSaveChanges)
                       f.Close()
                       Dim again = OpenMain()
                       ShowContact(again, id)
                       Assert.Equal(company, Current(again.bsContacts)("Company"))
                       Assert.Equal("Dayton", again.txtCity.Text)
                       ShowContact(again, blank)
                       ' Draining earlier reports lets Single count only the preview of the blank
                       ' contact, which must still produce one report.
                       TakeReports()
                       Click(again.rbPrintPreview)
                       Assert.Single(TakeReports())
                       again.Close()
                       ' ItemArray must equal two empty strings, so cleared fields are stored as
                       ' "" rather than NULL.
                       Assert.Equal({"", ""}, Sql("SELECT Company, City FROM Contacts WHERE ContactID = @p0", blank).Rows(0).ItemArray)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelDropsTheUnsavedEdit()
        Dim id = NewContact(Unique("Steady Co"))
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       ShowContact(f, id)
                       f.txtCity.Text = "Changed City"
                       ' Cancel must restore both the bound value and the text box to the city
                       ' NewContact stored, Springfield.
                       Click(f.rbDBCancelChanges)
                       Assert.Equal("Springfield", Current(f.bsContacts)("City"))
                       Assert.Equal("Springfield", f.txtCity.Text)
                       Dim count = f.bsContacts.Count
                       Click(f.rbDBAddNew)
                       ' Cancelling a new row removes it again, leaving the count unchanged and a
                       ' real contact current.
                       Click(f.rbDBCancelChanges)
                       Assert.Equal(count, f.bsContacts.Count)
                       ShowsCurrent(f)
                       ' Saving after the cancels must write nothing; the city read from the
                       ' database below is still Springfield.
                       Click(f.rvSaveChanges)
                       f.Close()
               End Sub)
        Assert.Equal("Springfield", Sql("SELECT City FROM Contacts WHERE ContactID = @p0", id).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DeleteAsksThenRemovesTheContactWithItsRows()
        Dim id = NewContact(Unique("Doomed Ltd"))
        ' This group Guid has no Contact_Groups row; the assignment exists only to be removed
        ' along with the contact.
        Dim group = Guid.NewGuid
        Sql("INSERT INTO Contacts_Assign (AssignID, GroupID, ContactID) VALUES (@p0, @p1, @p2)", Guid.NewGuid, group, id)
        Sql("INSERT INTO Attachments (AttachID, ParentID, Link) VALUES (@p0, @p1, @p2)", Guid.NewGuid, id, "/tmp/a.txt")
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       ShowContact(f, id)
                       ' Answering No must leave the contact in place and current.
                       w.Answers.Enqueue(DialogResult.No)
                       Click(f.rbDBDeleteRecord)
                       Assert.Equal(id, Current(f.bsContacts)("ContactID"))
                       w.Answers.Enqueue(DialogResult.Yes)
                       Click(f.rbDBDeleteRecord)
                       ' Find returns -1 once the row has left the binding source.
                       Assert.Equal(-1, f.bsContacts.Find("ContactID", id))
                       ShowsCurrent(f)
                       ' A new contact that was never saved leaves the list alone.
                       Dim count = f.bsContacts.Count
                       ' This new contact is never saved; deleting it with Yes must not take
                       ' another row with it.
                       Click(f.rbDBAddNew)
                       w.Answers.Enqueue(DialogResult.Yes)
                       Click(f.rbDBDeleteRecord)
                       Assert.Equal(count, f.bsContacts.Count)
                       ShowsCurrent(f)
                       Click(f.rvSaveChanges)
                       ' Three messages match the three Delete clicks, so saving shows none.
                       Assert.Equal(3, w.Shown.Count)
                       f.Close()
               End Sub)
        ' These checks run after the form closes, so the delete must have reached the database
        ' along with the contact's assignment and attachment rows.
        Assert.Equal(0, Sql("SELECT * FROM Contacts WHERE ContactID = @p0", id).Rows.Count)
        Assert.Equal(0, Sql("SELECT * FROM Contacts_Assign WHERE ContactID = @p0", id).Rows.Count)
        Assert.Equal(0, Sql("SELECT * FROM Attachments WHERE ParentID = @p0", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub FiltersShowOneTypeAndDefaultSortShowsAll()
        ' The second argument sets ContactType. These tests treat 0 as vendor, 1 as contractor and
        ' 2 as general.
        NewContact(Unique("Vendor One"), 0)
        NewContact(Unique("Contractor One"), 1)
        NewContact(Unique("Contractor Two"), 1)
        NewContact(Unique("General One"), 2)
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       Dim all = f.bsContacts.Count
                       Click(f.rbFilterContractors)
                       ' The filter must hide some rows but keep at least one. And evaluates both
                       ' sides, which does no harm here.
                       Assert.True(f.bsContacts.Count > 0 And f.bsContacts.Count < all)
                       For Each drv As DataRowView In f.bsContacts
                           ' The literal is 1S because the column holds a Short, and Assert.Equal
                           ' would treat an Integer 1 as unequal to the boxed Short.
                           Assert.Equal(1S, drv("ContactType"))
                       Next
                       ShowsCurrent(f)
                       ' From the last contractor, past the end of the general contacts.
                       Click(f.rbDBMoveLast)
                       Click(f.rbFilterGeneral)
                       Assert.Equal(2S, Current(f.bsContacts)("ContactType"))
                       ShowsCurrent(f)
                       Click(f.rbDefaultSort)
                       ' Default sort drops the filter, so every contact shows again.
                       Assert.Equal(all, f.bsContacts.Count)
                       f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyAndPasteCarryTheMajorFieldsOnly()
        Dim source = NewContact(Unique("Source Inc"), 1)
        ' The target gets type 0 and reference TGT so both can be checked after the paste.
        Dim target = NewContact(Unique("Target Inc"), 0, "TGT")
        ' The source has no website and an account of its own, which shows which fields a paste
        ' takes.
        Sql("UPDATE Contacts SET Website = NULL, Account = 'ACC-9' WHERE ContactID = @p0", source)
        Sql("UPDATE Contacts SET Website = 'target.example' WHERE ContactID = @p0", target)
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       ShowContact(f, source)
                       Click(f.rbCopyContact)
                       ShowContact(f, target)
                       ' Pasting copies the account, type and company onto the target row.
                       Click(f.rbPasteContact)
                       Dim drv = Current(f.bsContacts)
                       Assert.Equal("ACC-9", drv("Account"))
                       Assert.Equal(1S, drv("ContactType"))
                       Assert.StartsWith("Source Inc", drv("Company"))
                       ' A blank source field leaves the target's own value; the reference is not copied.
                       Assert.Equal("target.example", drv("Website"))
                       Assert.Equal("TGT", drv("Reference"))
                       ' The text box must follow the pasted company, not only the bound row.
                       Assert.Equal(drv("Company"), f.txtCompany.Text)
                       ' Pasting into a new row must also work, and the saved row must carry the
                       ' source's company.
                       Click(f.rbAddNew)
                       Dim pasted As Guid = Current(f.bsContacts)("ContactID")
                       Click(f.rbPasteContact)
                       Click(f.rvSaveChanges)
                       Assert.StartsWith("Source Inc", Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", pasted).Rows(0)(0))
                       f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveFirst()
        Dim id = NewContact(Unique("Exit Co"))
        Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       ShowContact(f, id)
                       ' Cancel at the save prompt must keep the form open.
                       w.Answers.Enqueue(DialogResult.Cancel)
                       Click(f.rbExit)
                       Assert.True(f.Visible)
                       f.txtCity.Text = "Kept City"
                       w.Answers.Enqueue(DialogResult.Yes)
                       ' Yes saves the edit before exiting. The form may end up disposed or only
                       ' hidden, so either state passes.
                       Click(f.rbExit)
                       Assert.True(f.IsDisposed Or Not f.Visible)
               End Sub)
        ' The edited city reached the database through the exit prompt alone.
        Assert.Equal("Kept City", Sql("SELECT City FROM Contacts WHERE ContactID = @p0", id).Rows(0)(0))
    End Sub

End Class
