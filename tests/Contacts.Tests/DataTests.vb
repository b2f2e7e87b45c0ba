Imports Contacts

' The data functions that the jobs rest on, with their error paths.
Public Class DataTests

    ''' <summary>
    ''' UniqueReference is true when no contact other than the given one holds the reference; a
    ''' lowercased copy still counts as taken for another contact, so the match ignores case. A
    ''' blank reference is refused with a message, and that is the only message shown.
    ''' </summary>
    <Fact>
    Public Sub ReferenceIsUniqueUnlessAnotherContactUsesIt()
        Dim owner = NewContact(Unique("Ref Owner"), 0, "REF-" & Guid.NewGuid.ToString.Substring(0, 4))
        Dim other = NewContact(Unique("Ref Other"))
        Dim used As String = Sql("SELECT Reference FROM Contacts WHERE ContactID = @p0", owner).Rows(0)(0)
        Ui.Run(Sub(w)
                       Assert.True(modContacts.UniqueReference(used, owner))
                       Assert.False(modContacts.UniqueReference(used.ToLower(), other))
                       Assert.True(modContacts.UniqueReference("FREE-" & Guid.NewGuid.ToString, other))
                       Assert.False(modContacts.UniqueReference("", other))
                       Assert.Equal({"Check Reference: There is no valid 'Reference' supplied to test against."}, w.Shown)
               End Sub)
    End Sub

    ''' <summary>
    ''' AssignGroup links the contact to a group, and FindGroupID finds it by the upper-cased group
    ''' name, so the name match ignores case. It returns the AssignID of the Contacts_Assign row,
    ''' not the GroupID, and that ID is what DeleteContactGroup takes. An unknown name gives
    ''' Guid.Empty.
    ''' </summary>
    <Fact>
    Public Sub GroupsAreAssignedAndFoundByName()
        Dim id = NewContact(Unique("Grouped Co"))
        Dim group = Guid.NewGuid
        Dim name = Unique("Plumbers")
        Sql("INSERT INTO Contact_Groups (GroupID, Description, Type) VALUES (@p0, @p1, 3000)", group, name)
        Ui.Run(Sub(w)
                   Assert.True(modContacts.AssignGroup(id, group))
                   Dim assign = modContacts.FindGroupID(name.ToUpper(), id)
                   Assert.Equal(Sql("SELECT AssignID FROM Contacts_Assign WHERE ContactID = @p0", id).Rows(0)(0), assign)
                   Assert.Equal(Guid.Empty, modContacts.FindGroupID("No Such Group", id))
                   Assert.True(modContactsData.DeleteContactGroup(assign))
                   Assert.Empty(w.Shown)
               End Sub)
        Assert.Equal(0, Sql("SELECT * FROM Contacts_Assign WHERE ContactID = @p0", id).Rows.Count)
    End Sub

    ''' <summary>
    ''' Both delete helpers throw IndexOutOfRangeException for an unknown ID without showing any
    ''' message, and the contact stored beforehand is left in place.
    ''' </summary>
    <Fact>
    Public Sub DeletingAMissingRowFailsBeforeAnythingIsDeleted()
        Dim id = NewContact(Unique("Kept Co"))
        Ui.Run(Sub(w)
                   Assert.Throws(Of IndexOutOfRangeException)(Function() modContactsData.DelAltContact(Guid.NewGuid))
                   Assert.Throws(Of IndexOutOfRangeException)(Function() modContactsData.DelContact(Guid.NewGuid))
                   Assert.Empty(w.Shown)
               End Sub)
        Assert.Equal(1, Sql("SELECT * FROM Contacts WHERE ContactID = @p0", id).Rows.Count)
    End Sub

    ''' <summary>
    ''' On bad SQL, MainDataReader gives Nothing and shows exactly one message that starts with Open
    ''' Data Reader: and quotes the statement.
    ''' </summary>
    <Fact>
    Public Sub BadSqlShowsItsErrorAndGivesNoReader()
        Ui.Run(Sub(w)
                       Assert.Null(modContactsData.MainDataReader("SELECT * FROM NoSuchTable"))
                       Assert.Single(w.Shown)
                       Assert.StartsWith("Open Data Reader: ", w.Shown(0))
                       Assert.Contains("SELECT * FROM NoSuchTable", w.Shown(0))
               End Sub)
    End Sub

    ''' <summary>
    ''' Each CreateSettings call adds one ModSettings row for module 6000, with User8 defaulting to
    ''' User Field 8.
    ''' </summary>
    <Fact>
    Public Sub SettingsRowIsPostedThroughTheCommandBuilder()
        Dim before = Sql("SELECT * FROM ModSettings WHERE ModuleNo = 6000").Rows.Count
        Ui.Run(Sub(w) Assert.True(modContacts.CreateSettings()))
        Dim rows = Sql("SELECT * FROM ModSettings WHERE ModuleNo = 6000")
        Assert.Equal(before + 1, rows.Rows.Count)
        Assert.Equal("User Field 8", rows.Rows(rows.Rows.Count - 1)("User8"))
    End Sub

    ''' <summary>
    ''' With no billing address stored, the remittance address asks once and falls back to the
    ''' mailing one, on three lines: company, Address1, then City, State Postal. Answering Cancel
    ''' gives an empty string.
    ''' </summary>
    <Fact>
    Public Sub RemittanceAddressFallsBackToTheMailingAddressAfterAPrompt()
        Dim id = NewContact("Fallback Co")
        Ui.Run(Sub(w)
                       Assert.Equal("Fallback Co" & vbCrLf & "1 Main St" & vbCrLf & "Springfield, IL 62701", modContacts.ContactAddress(id, True))
                       Assert.Single(w.Shown)
                       w.Answers.Enqueue(DialogResult.Cancel)
                       Assert.Equal("", modContacts.ContactAddress(id, True))
               End Sub)
        ' With BillCompany, BillAddress1 and BillCity set but no state or postal code, no prompt
        ' is expected, and the last line is Peoria followed by a comma and a space.
        Sql("UPDATE Contacts SET BillCompany = 'Pay Dept', BillAddress1 = 'PO Box 9', BillCity = 'Peoria' WHERE ContactID = @p0", id)
        Ui.Run(Sub(w) Assert.Equal("Pay Dept" & vbCrLf & "PO Box 9" & vbCrLf & "Peoria, ", modContacts.ContactAddress(id, True)))
    End Sub

    ''' <summary>
    ''' FillQuickCombo lists only the items of the given type, after a blank first entry when the
    ''' flag is True; alpha coming before Zulu shows that the order ignores case, and the 6098 item
    ''' is left out.
    ''' </summary>
    <Fact>
    Public Sub QuickComboListsItsTypeInOrder()
        Dim kind As Short = 6099
        Sql("INSERT INTO QuickAssign (AssignID, QItem, ItemType) VALUES (@p0, 'Zulu', @p1)", Guid.NewGuid, kind)
        Sql("INSERT INTO QuickAssign (AssignID, QItem, ItemType) VALUES (@p0, 'alpha', @p1)", Guid.NewGuid, kind)
        Sql("INSERT INTO QuickAssign (AssignID, QItem, ItemType) VALUES (@p0, 'Other', 6098)", Guid.NewGuid)
        Ui.Run(Sub()
                   Dim cbo As New DevExpress.XtraEditors.ComboBoxEdit
                   modContacts.FillQuickCombo(cbo, kind, True)
                   Assert.Equal({"", "alpha", "Zulu"}, cbo.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
               End Sub)
    End Sub

End Class
