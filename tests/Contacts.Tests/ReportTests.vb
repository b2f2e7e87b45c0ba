Imports Contacts

' The contact record, envelopes and lists, read from the previewer's rendering.
Public Class ReportTests

    <Fact>
    Public Sub ContactRecordPrintsWithItsTypeBlanksAndSpecialFields()
        Dim id = NewContact(Unique("Recorded"), 1, "REC-1")
        ' Only the first Special field has a value; every other title and field is blank.
        Sql("INSERT INTO Special (UniqueID, ParentUID, ModuleNo, GroupName, Title1, Field1, Title2, Field2, Title3, Title4, Title5, Title6, Title7, Title8) " &
            "VALUES (@p0, @p1, 6000, 'Warranty', 'Expires', '2027-01-31', 'Terms', '', '', '', '', '', '', '')", Guid.NewGuid, id)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   ' Draining earlier reports makes the four actions below the only ones read.
                   TakeReports()
                   Click(f.rbPrintPreview)
                   Click(f.rbPrintContact)
                   Click(f.rbQuickPrint)
                   Click(f.nbPreviewRecord)
                   f.Close()
               End Sub)
        Dim reports = TakeReports()
        ' Each report's first line names its action after "Action: ". The order must match the
        ' four clicks, and the navigation item gives a second preview.
        Assert.Equal({"sstPreview", "sstPrint", "sstQuickPrint", "sstPreview"}, reports.Select(Function(r) r.Split({vbLf}, StringSplitOptions.None)(0).Replace("Action: ", "").Trim()))
        ' Report 0 is the preview. Its lines are trimmed so starts and ends can be matched
        ' regardless of padding.
        Dim lines = reports(0).Split({vbLf}, StringSplitOptions.None).Select(Function(l) l.Trim()).ToList()
        ' The title line begins with the company and ends with its reference after a dash.
        Assert.Contains(lines, Function(l) l.StartsWith("Recorded") And l.EndsWith("- REC-1"))
        ' Type 1 prints as Contractor.
        Assert.Contains(lines, Function(l) l.StartsWith("Contact Type:") And l.EndsWith("Contractor"))
        ' A blank field still prints its label, so "Country:" stands alone on its line.
        Assert.Contains("Country:", lines)
        ' A special field prints as its title and value on one line, and its group name stands on
        ' a line of its own.
        Assert.Contains(lines, Function(l) l.StartsWith("Expires") And l.EndsWith("2027-01-31"))
        Assert.Contains("Warranty", lines)
    End Sub

    <Fact>
    Public Sub ContactTypeNamesFollowTheStoredNumber()
        Dim vendor = NewContact(Unique("Typed Vendor"), 0)
        Dim general = NewContact(Unique("Typed None"))
        Sql("UPDATE Contacts SET ContactType = NULL WHERE ContactID = @p0", general)
        Ui.Run(Sub(w)
                   TakeReports()
                   ' PrintContact is called directly with a contact ID, with no main form open.
                   modContactReports.PrintContact(vendor)
                   modContactReports.PrintContact(general)
               End Sub)
        Dim reports = TakeReports()
        ' Type 0 prints as Vendor/Supplier, and a NULL type prints as General Contact.
        Assert.Contains("Vendor/Supplier", reports(0))
        Assert.Contains("General Contact", reports(1))
    End Sub

    <Fact>
    Public Sub ContactWithoutCompanyAndUntitledSpecialFieldsPrints()
        Dim id = NewContact(Unique("Nameless"))
        ' The company is set to NULL after NewContact, and the Special row fills only the first
        ' title and field.
        Sql("UPDATE Contacts SET Company = NULL WHERE ContactID = @p0", id)
        Sql("INSERT INTO Special (UniqueID, ParentUID, ModuleNo, GroupName, Title1, Field1) VALUES (@p0, @p1, 6000, 'Sizes', 'Shirt', 'Large')", Guid.NewGuid, id)
        ' The Finally block removes the Special and contact rows whether or not the run passes, so
        ' this contact never stays in the table.
        Try
            Ui.Run(Sub(w)
                       Dim f = OpenMain()
                       ShowContact(f, id)
                       ' With no company, the current-record caption is empty.
                       Assert.Equal("", f.lblCurrentRecord.Caption)
                       TakeReports()
                       Click(f.rbPrintPreview)
                       f.Close()
                   End Sub)
        Finally
            Sql("DELETE FROM Special WHERE ParentUID = @p0", id)
            Sql("DELETE FROM Contacts WHERE ContactID = @p0", id)
        End Try
        ' Single requires the preview to have produced exactly one report.
        Dim lines = TakeReports().Single().Split({vbLf}, StringSplitOptions.None).Select(Function(l) l.Trim()).ToList()
        ' The Company label still prints even with no value.
        Assert.Contains("Company:", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Shirt") And l.EndsWith("Large"))
    End Sub

    <Fact>
    Public Sub ListWithNoDataShowsNoReport()
        Ui.Run(Sub(w)
                   TakeReports()
                   ' A query that matches no contact must abort with one message and produce no
                   ' report at all.
                   modContactReports.RptContactList("SELECT * FROM Contacts WHERE Company = 'Nobody At All'", "Empty")
                   Assert.Equal({"Create Report: Insufficient data available to create the report. Action aborted"}, w.Shown)
               End Sub)
        Assert.Empty(TakeReports())
    End Sub

    <Fact>
    Public Sub AddressAndPhoneListsAndGroupListsShowTheirContacts()
        Dim member = NewContact(Unique("Lister"))
        Dim outsider = NewContact(Unique("Outsider"))
        Dim group = Guid.NewGuid
        Dim name = Unique("Listed")
        Sql("INSERT INTO Contact_Groups (GroupID, Description, Type) VALUES (@p0, @p1, 3000)", group, name)
        ' Only the member is assigned to the new group.
        Sql("INSERT INTO Contacts_Assign (AssignID, GroupID, ContactID) VALUES (@p0, @p1, @p2)", Guid.NewGuid, group, member)
        Dim memberName As String = Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", member).Rows(0)(0)
        Dim outsiderName As String = Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", outsider).Rows(0)(0)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   TakeReports()
                   ' The three reports come back in click order: addresses, then phones, then the
                   ' group list.
                   Click(f.rbRptAddressCompany)
                   Click(f.rbRptPhonebyContact)
                   ' The group list asks for a group first; this handler picks the new group by
                   ' its description.
                   w.Handlers("frmContactGroups") = Sub(d)
                                                        Dim g = CType(d, frmContactGroups)
                                                        g.bsContactGroups.Position = g.bsContactGroups.Find("Description", name)
                                                        Click(g.btnSelect)
                                                    End Sub
                   Click(f.rbGroupAddresses)
                   f.Close()
               End Sub)
        Dim reports = TakeReports()
        Assert.Equal(3, reports.Count)
        Assert.Contains(memberName, reports(0))
        ' The address list prints city, state and ZIP on one line, from the values NewContact
        ' stored.
        Assert.Contains("Springfield, IL 62701", reports(0))
        Assert.Contains(outsiderName, reports(1))
        Assert.Contains("555-0100", reports(1))
        Assert.Contains("Group: " & name, reports(2))
        Assert.Contains(memberName, reports(2))
        ' The group report holds only assigned contacts, so the outsider must be missing.
        Assert.DoesNotContain(outsiderName, reports(2))
    End Sub

    <Fact>
    Public Sub EnvelopeCarriesTheReturnAndContactAddressesAndPrints()
        ' SaveSetting stores the return-address fields that the envelope reads, under the
        ' program's Company section.
        SaveSetting("Maintenance Coordinator", "Company", "Name", "Our Shop")
        SaveSetting("Maintenance Coordinator", "Company", "Address1", "9 Market St")
        SaveSetting("Maintenance Coordinator", "Company", "City", "Akron")
        Dim id = NewContact(Unique("Enveloped"))
        Dim other = NewContact(Unique("Chosen Vendor"))
        Dim company As String = Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", id).Rows(0)(0)
        Dim otherName As String = Sql("SELECT Company FROM Contacts WHERE ContactID = @p0", other).Rows(0)(0)
        ' The memos are captured inside the handler, before the dialog closes, and checked after
        ' the run.
        Dim memos As New List(Of String)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   TakeReports()
                   w.Handlers("frmPrintEnvelope") = Sub(d)
                                                        Dim env = CType(d, frmPrintEnvelope)
                                                        ' The return and contact addresses are captured as
                                                        ' filled in on opening, and the vendor address again
                                                        ' after a new vendor is chosen.
                                                        memos.Add(env.memoReturn.Text)
                                                        memos.Add(env.memoVendor.Text)
                                                        Click(env.btnPreview)
                                                        ' Select Vendor opens the contact lookup, which the
                                                        ' handler below drives.
                                                        Click(env.btnSelectVendor)
                                                        memos.Add(env.memoVendor.Text)
                                                        Click(env.btnPrint)
                                                        Click(env.btnCancel)
                                                    End Sub
                   w.Handlers("frmContactsLook") = Sub(d)
                                                       Dim l = CType(d, frmContactsLook)
                                                       ' The groups view is turned off before the contact
                                                       ' is found by ID in the lookup's binding source.
                                                       l.ckViewPartGroups.Checked = False
                                                       l.bsContacts.Position = l.bsContacts.Find("ContactID", other)
                                                       Click(l.btnAccept)
                                                   End Sub
                   Click(f.rbEnvelopeMail)
                   ' No remittance address: after the prompt the mailing address is used.
                   w.Handlers.Remove("frmPrintEnvelope")
                   Click(f.rbEnvelopeRemittance)
                   Assert.Contains("Mailing Envelope: The Remittance address does not appear to be setup correctly. Using the normal address instead.", w.Shown)
                   f.Close()
               End Sub)
        ' StartsWith is used because the city line continues after its comma with fields not set
        ' here.
        Assert.StartsWith("Our Shop" & vbCrLf & "9 Market St" & vbCrLf & "Akron, ", memos(0))
        ' The contact memo joins the company, the street, and a city, state and ZIP line with
        ' CRLF.
        Assert.Equal(company & vbCrLf & "1 Main St" & vbCrLf & "Springfield, IL 62701", memos(1))
        ' After the lookup, the vendor memo starts with the chosen contact's company followed by
        ' its person line.
        Assert.StartsWith(otherName & vbCrLf & "Pat Doe", memos(2))
        Dim reports = TakeReports()
        ' Preview and Print each made one report, in that order, and Print used the chosen vendor.
        Assert.Equal(2, reports.Count)
        Assert.StartsWith("Action: prvAction_Preview", reports(0))
        Assert.Contains(company, reports(0))
        Assert.Contains("Our Shop", reports(0))
        Assert.StartsWith("Action: prvAction_Print", reports(1))
        Assert.Contains(otherName, reports(1))
    End Sub

End Class
