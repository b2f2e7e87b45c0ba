Imports Contacts

' Alternate contacts, attachments, linked contacts and special fields of a contact.
Public Class ChildListTests

    ''' <summary>
    ''' Takes one alternate contact through its whole life on the navigator: a row appended and
    ''' removed before saving, a saved row read back from AltContacts, a swap with the primary name,
    ''' a declined and then an accepted removal, and a final database check once the window is gone.
    ''' </summary>
    <Fact>
    Public Sub AlternateContactIsAddedSavedSetPrimaryAndRemoved()
        ' NewContact stores ContactName Pat Doe, which is the name expected in AltName after the
        ' swap below.
        Dim id = NewContact(Unique("Alt Parent"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   ' A row added and removed before it is saved leaves nothing behind.
                   Press(f.dataAltContacts, f.dataAltContacts.Buttons.Append)
                   ' The queued Yes answers the removal prompt; the row was never saved, so the
                   ' count drops to zero with nothing written to the table.
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataAltContacts, f.dataAltContacts.Buttons.Remove)
                   Assert.Equal(0, f.bsAltContacts.Count)
                   Press(f.dataAltContacts, f.dataAltContacts.Buttons.Append)
                   f.AltName.Text = "Sam Second"
                   ' EndEdit is the step that writes the row: the query right after reads
                   ' AltContacts straight from the database, not from bsAltContacts.
                   Press(f.dataAltContacts, f.dataAltContacts.Buttons.EndEdit)
                   Dim alt = Sql("SELECT UniqueID, AltName FROM AltContacts WHERE ContactID = @p0", id)
                   Assert.Equal("Sam Second", alt.Rows(0)("AltName"))

                   ' Set primary asks first; after Yes the two names trade places, Sam Second
                   ' becoming the contact name and Pat Doe the alternate.
                   w.Answers.Enqueue(DialogResult.Yes)
                   Click(f.btnSetPrimary)
                   Assert.Equal("Sam Second", f.txtContactName.Text)
                   Assert.Equal("Pat Doe", f.AltName.Text)

                   ' Answering No keeps the row, so the count stays at one; the next Remove,
                   ' answered Yes, takes it away.
                   w.Answers.Enqueue(DialogResult.No)
                   Press(f.dataAltContacts, f.dataAltContacts.Buttons.Remove)
                   Assert.Equal(1, f.bsAltContacts.Count)
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataAltContacts, f.dataAltContacts.Buttons.Remove)
                   Assert.Equal(0, f.bsAltContacts.Count)
                   Click(f.rvSaveChanges)
                   ' Four prompts in all, one per queued answer: three removal confirmations and
                   ' the set-primary question, so saving itself must show nothing.
                   Assert.Equal(4, w.Shown.Count)
                   f.Close()
               End Sub)
        ' Checked after Ui.Run returns, so the removal must have reached the table, not only the
        ' binding source.
        Assert.Equal(0, Sql("SELECT * FROM AltContacts WHERE ContactID = @p0", id).Rows.Count)
    End Sub

    ''' <summary>
    ''' Covers the attachment dialog's checks, the stored row, opening the file and removal; rows
    ''' are written to Attachments with the contact as ParentID.
    ''' </summary>
    <Fact>
    Public Sub AttachmentNeedsPathAndDescriptionOpensAndIsRemoved()
        Dim id = NewContact(Unique("Attached"))
        Ui.Run(Sub(w)
                   ' Empties the launch log first, so only launches made in this test are compared
                   ' at the end.
                   TakeLaunches()
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   ' The first dialog is filled completely and accepted, giving an appended row
                   ' that is then removed before it is saved.
                   w.Handlers("frmAttachments") = Sub(d)
                                                      Dim a = CType(d, frmAttachments)
                                                      a.txtAttachPath.Text = "/tmp/dropped.pdf"
                                                      a.txtAttachDescription.Text = "Dropped"
                                                      Click(a.btnAccept)
                                                  End Sub
                   Press(f.dataAttachments, f.dataAttachments.Buttons.Append)
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataAttachments, f.dataAttachments.Buttons.Remove)
                   Assert.Equal(0, f.bsAttachments.Count)
                   ' The second dialog walks the checks in order: accepting with nothing gives the
                   ' path error, accepting with only a path gives the description error, and the
                   ' third accept, with both filled, closes it.
                   w.Handlers("frmAttachments") = Sub(d)
                                                      Dim a = CType(d, frmAttachments)
                                                      Click(a.btnAccept)
                                                      a.txtAttachPath.Text = "/tmp/spec sheet.pdf"
                                                      ' btnTest hands the path to the system opener, which
                                                      ' is one of the two launches expected below.
                                                      Click(a.btnTest)
                                                      Click(a.btnAccept)
                                                      a.txtAttachDescription.Text = "Spec sheet"
                                                      Click(a.btnAccept)
                                                  End Sub
                   Press(f.dataAttachments, f.dataAttachments.Buttons.Append)
                   Assert.Equal({"Bad Setup: You must provide an attachment path.", "Bad Setup: You must provide an attachment description."},
                                w.Shown.Where(Function(s) s.StartsWith("Bad Setup")))
                   ' Module is stored as the Short 6000, the Contacts module number.
                   Press(f.dataAttachments, f.dataAttachments.Buttons.EndEdit)
                   Dim rows = Sql("SELECT Link, Description, Module FROM Attachments WHERE ParentID = @p0", id)
                   Assert.Equal("/tmp/spec sheet.pdf", rows.Rows(0)("Link"))
                   Assert.Equal(6000S, rows.Rows(0)("Module"))

                   Click(f.btnOpenAttachment)
                   ' The same path twice: once from btnTest inside the dialog and once from
                   ' btnOpenAttachment; the space in the file name is passed on as it is.
                   Assert.Equal({"/tmp/spec sheet.pdf", "/tmp/spec sheet.pdf"}, TakeLaunches())

                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataAttachments, f.dataAttachments.Buttons.Remove)
                   Assert.Equal(0, f.bsAttachments.Count)
                   f.Close()
               End Sub)
        ' Read after Ui.Run, so the removal must be in the database.
        Assert.Equal(0, Sql("SELECT * FROM Attachments WHERE ParentID = @p0", id).Rows.Count)
    End Sub

    ''' <summary>
    ''' Links a contact to another one picked in the contact lookup, checks the grid and Rec_Links,
    ''' follows the link, then removes it.
    ''' </summary>
    <Fact>
    Public Sub LinkPointsAtAPickedContactOpensItAndIsRemoved()
        Dim id = NewContact(Unique("Linker"))
        Dim targetName = Unique("Linked To")
        Dim target = NewContact(targetName)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   Press(f.dataLinks, f.dataLinks.Buttons.Append)
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataLinks, f.dataLinks.Buttons.Remove)
                   Assert.Equal(0, f.bsLinks.Count)
                   Press(f.dataLinks, f.dataLinks.Buttons.Append)
                   ' The lookup handler unchecks ckViewPartGroups, then positions its list on the
                   ' target before accepting.
                   w.Handlers("frmContactsLook") = Sub(d)
                                                       Dim l = CType(d, frmContactsLook)
                                                       l.ckViewPartGroups.Checked = False
                                                       l.bsContacts.Position = l.bsContacts.Find("ContactID", target)
                                                       Click(l.btnAccept)
                                                   End Sub
                   ' The links grid draws the picked contact at once.
                   f.TabControl1.SelectedTabPage = f.tabOptions
                   Pump()
                   Dim drawn As New List(Of Object)
                   ' Member reaches the DataGridView inside gridLinked; CellValueNeeded hands out
                   ' each value the grid shows, so collecting them reveals whether the picked
                   ' company's name is drawn before the link is saved.
                   AddHandler CType(Member(f.gridLinked, "Grid"), DataGridView).CellValueNeeded, Sub(s, e) drawn.Add(e.Value)
                   Click(f.btnEditLink)
                   Assert.Contains(targetName, drawn)
                   ' EndEdit writes the link, whose ChildID must be the picked contact.
                   Press(f.dataLinks, f.dataLinks.Buttons.EndEdit)
                   Dim link = Sql("SELECT ChildID, Description FROM Rec_Links WHERE ParentID = @p0", id)
                   Assert.Equal(target, link.Rows(0)("ChildID"))

                   ' btnOpenLink moves the main form to the linked contact; ShowContact then goes
                   ' back to id so the link can be removed from its owner.
                   Click(f.btnOpenLink)
                   Assert.Equal(target, Current(f.bsContacts)("ContactID"))
                   ShowContact(f, id)
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataLinks, f.dataLinks.Buttons.Remove)
                   Assert.Equal(0, f.bsLinks.Count)
                   f.Close()
               End Sub)
        Assert.Equal(0, Sql("SELECT * FROM Rec_Links WHERE ParentID = @p0", id).Rows.Count)
    End Sub

    ''' <summary>
    ''' Special fields are added and edited through dialogs, shown as user field 1 on the main form,
    ''' then removed and saved away.
    ''' </summary>
    <Fact>
    Public Sub SpecialFieldsAreAddedEditedAndRemoved()
        Dim id = NewContact(Unique("Specialist"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   ' Fills either special-field dialog: the combo gets group Extras, the first
                   ' TextBox the title and the second the value, then Save is clicked. Only direct
                   ' children count as boxes, taken in their Controls order, while Find also
                   ' searches nested controls.
                   Dim fill = Sub(d As Form, field As String)
                                  Dim boxes = d.Controls.OfType(Of TextBox).ToList()
                                  Find(Of ComboBox)(d).Text = "Extras"
                                  boxes(0).Text = "Tier"
                                  boxes(1).Text = field
                                  Click(Find(Of Button)(d, "Save"))
                              End Sub
                   ' Adding shows the new title as lblUser1's caption and the value in txtUser1 at
                   ' once.
                   w.Handlers("Add Special Fields") = Sub(d) fill(d, "Gold")
                   Press(f.dataSpecial, f.dataSpecial.Buttons.Append)
                   Assert.Equal("Tier", f.lblUser1.Text)
                   Assert.Equal("Gold", f.txtUser1.Text)
                   ' rbSpecialFieldsCurrent edits the current row through the same kind of form,
                   ' here changing the value to Platinum.
                   w.Handlers("Special Fields") = Sub(d) fill(d, "Platinum")
                   Click(f.rbSpecialFieldsCurrent)
                   Assert.Equal("Platinum", f.txtUser1.Text)

                   ' No keeps the row; Yes removes it, and the save that follows must delete it,
                   ' as the query after Ui.Run checks.
                   w.Answers.Enqueue(DialogResult.No)
                   Press(f.dataSpecial, f.dataSpecial.Buttons.Remove)
                   Assert.Equal(1, f.bsSpecial.Count)
                   w.Answers.Enqueue(DialogResult.Yes)
                   Press(f.dataSpecial, f.dataSpecial.Buttons.Remove)
                   Click(f.rvSaveChanges)
                   f.Close()
               End Sub)
        Assert.Equal(0, Sql("SELECT * FROM Special WHERE ParentUID = @p0", id).Rows.Count)
    End Sub

End Class
