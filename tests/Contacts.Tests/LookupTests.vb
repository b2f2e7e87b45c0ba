Imports Contacts

' Notes, the contact lookup, the lookup grid, help and documents.
Public Class LookupTests

    <Fact>
    Public Sub NotesAreEditedAndKeptInTheRow()
        Dim id = NewContact(Unique("Noted"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   w.Handlers("frmRTFEditor") = Sub(d)
                                                    ' The editor is driven through its RichTextBox and
                                                    ' OK button, so the note comes back to the main form
                                                    ' as formatted text.
                                                    Find(Of RichTextBox)(d).Text = "Call before delivery"
                                                    Click(Find(Of Button)(d, "OK"))
                                                End Sub
                   Click(f.rbContactNotes)
                   ' The save stores the note with the contact row; the check below runs after the
                   ' form has closed.
                   Click(f.rvSaveChanges)
                   f.Close()
               End Sub)
        Dim notes As String = Sql("SELECT Notes FROM Contacts WHERE ContactID = @p0", id).Rows(0)(0)
        ' The column keeps rich text markup rather than plain text, so it must begin with the RTF
        ' header and still contain the typed words.
        Assert.StartsWith("{\rtf", notes)
        Assert.Contains("Call before delivery", notes)
    End Sub

    <Fact>
    Public Sub ContactPickedInTheGroupTreeBecomesCurrent()
        Dim id = NewContact(Unique("Treed"))
        ' A second contact is shown first, so the lookup has to move the current record rather
        ' than leave it in place.
        Dim other = NewContact(Unique("Untreed"))
        Dim company As String = Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", id).Rows(0)(0)
        Dim group = Guid.NewGuid
        Dim name = Unique("Tree Group")
        Sql("INSERT INTO Contact_Groups (GroupID, Description, Type) VALUES (@p0, @p1, 3000)", group, name)
        ' This assignment ties the named contact to the new group that the tree shows.
        Sql("INSERT INTO Contacts_Assign (AssignID, GroupID, ContactID) VALUES (@p0, @p1, @p2)", Guid.NewGuid, group, id)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, other)
                   w.Handlers("frmContactsLook") = Sub(d)
                                                       Dim l = CType(d, frmContactsLook)
                                                       ' The tree keeps its rows in an inner DataGridView,
                                                       ' which is reached through Member.
                                                       Dim grid = CType(Member(l.TreeList1, "grid"), DataGridView)
                                                       ' Returns the index of the first row whose first
                                                       ' cell equals the text. String.Equals(Object) is
                                                       ' false for a null or non-string cell, and First
                                                       ' throws when no row matches, which fails the test.
                                                       Dim row = Function(text As String) grid.Rows.Cast(Of DataGridViewRow).First(Function(r) text.Equals(r.Cells(0).Value)).Index
                                                       ' Double-clicking the group row must bring its
                                                       ' member into the grid, because the next line looks
                                                       ' up the member's company row.
                                                       Perform(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row(name)))
                                                       grid.CurrentCell = grid.Rows(row(company)).Cells(0)
                                                       ' Accept must make the picked contact current on the
                                                       ' main form.
                                                       Click(l.btnAccept)
                                                   End Sub
                   Click(f.rbContactLookup)
                   Assert.Equal(id, Current(f.bsContacts)("ContactID"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FindPanelNarrowsTheGridAndLayoutIsSavedOrReset()
        Dim company = Unique("Findable")
        NewContact(company)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   Dim all = f.bsContacts.Count
                   Click(f.rbSearch)
                   Assert.True(f.GridView3.IsFindPanelVisible)
                   ' The company name is Unique, so narrowing on it in the find box leaves exactly
                   ' one contact in the binding source.
                   CType(Member(f.gridContacts, "FindBox"), TextBox).Text = company
                   Pump()
                   Assert.Equal(1, f.bsContacts.Count)
                   ' Clicking Search again hides the panel, and the full count returns.
                   Click(f.rbSearch)
                   Assert.False(f.GridView3.IsFindPanelVisible)
                   Assert.Equal(all, f.bsContacts.Count)
                   f.ckFilterRow.Checked = False
                   Assert.False(f.GridView3.OptionsView.ShowAutoFilterRow)

                   ' The lookup takes the form as a parameter, so the same code serves each
                   ' freshly opened main form below.
                   Dim companyColumn = Function(m As frmMainContacts) CType(Member(m.gridContacts, "Grid"), DataGridView).Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = "Company")
                   ' The grid is grouped by City and then sorted on Company twice. The second sort
                   ' on the same column flips it to descending, which gives the "City, Company
                   ' DESC" sort checked after reopening, with the group column first.
                   Perform(f.GridView3, "Group", f.colCity, True)
                   Perform(f.GridView3, "SortBy", companyColumn(f))
                   Perform(f.GridView3, "SortBy", companyColumn(f))
                   companyColumn(f).Visible = False
                   ' The layout is saved before closing, so the next OpenMain can be checked for
                   ' the hidden column, the group and the sort.
                   Click(f.rbSaveGrid)
                   f.Close()
                   Dim again = OpenMain()
                   Assert.False(companyColumn(again).Visible)
                   Assert.Equal("City  x", CType(Member(again.gridContacts, "GroupPanel"), Panel).Controls(0).Text)
                   Assert.Equal("City, Company DESC", again.bsContacts.Sort)
                   ' Reset asks before acting; Yes is queued so the stored layout is cleared.
                   w.Answers.Enqueue(DialogResult.Yes)
                   Click(again.rbResetGrid)
                   again.Close()
                   Dim reset = OpenMain()
                   Assert.True(companyColumn(reset).Visible)
                   ' Saving the reset layout leaves the stored layout at its default for later
                   ' openings.
                   Click(reset.rbSaveGrid)
                   Click(reset.rbPrintGrid)
                   ' Printing is checked through the preview caption among the shown messages.
                   Assert.Contains("Print Preview: ", w.Shown)
                   reset.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpDocumentBesideTheProgram()
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ' Draining the launches from opening the form means Single below counts only
                   ' the Help click.
                   TakeLaunches()
                   Click(f.rbHelp)
                   Dim launched = TakeLaunches()
                   Assert.Single(launched)
                   ' The path is built with forward slashes and must end with the help PDF under
                   ' HelpFiles.
                   Assert.EndsWith("/HelpFiles/Contacts and Vendors.pdf", launched(0))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DocumentsOpenForTheCurrentContact()
        Dim id = NewContact(Unique("Documented"))
        Dim company As String = Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", id).Rows(0)(0)
        Dim docGroup = Guid.NewGuid
        ' A DocGroups row with type 6000 and RecordID set to the contact's ID ties the document to
        ' that contact. Its description is the company name.
        Sql("INSERT INTO DocGroups (GroupID, Description, DocType, RecordID) VALUES (@p0, @p1, 6000, @p2)", docGroup, company, id)
        Sql("INSERT INTO Documents (DocumentID, GroupID, Description, DocType, DocLink) VALUES (@p0, @p1, 'Price list', 2, '/tmp/prices.pdf')", Guid.NewGuid, docGroup)
        Dim rows As New List(Of Integer)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   w.Handlers("frmDocuments") = Sub(d)
                                                    ' Each opening records how many rows its grid shows,
                                                    ' then closes the form so the test can continue.
                                                    rows.Add(Find(Of DataGridView)(d).Rows.Count)
                                                    d.Close()
                                                End Sub
                   Click(f.rbDocuments)
                   Click(f.nbOpenDocuments)
                   ' Both the Ribbon button and the navigation item open the documents form,
                   ' titled for the current company.
                   Assert.Equal(2, w.Shown.Where(Function(s) s.StartsWith("Documents for: " & company)).Count())
                   f.Close()
               End Sub)
        ' Each of the two openings showed the one document stored for the contact.
        Assert.Equal({1, 1}, rows)
    End Sub

End Class
