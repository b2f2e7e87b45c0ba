Imports Contacts

' Reference, state, web and mail, quick lists and user fields on the Details tab.
Public Class DetailsTests

    ''' <summary>
    ''' Selects the first list entry that begins with item, ignoring case, then clicks the named
    ''' button; with no match FindString gives -1, which clears the selection instead.
    ''' </summary>
    Private Shared Sub Pick(f As Form, item As String, button As String)
        Dim list = Find(Of ListBox)(f)
        list.SelectedIndex = list.FindString(item)
        Find(Of Button)(f, button).PerformClick()
    End Sub

    ''' <summary>
    ''' base is the first six letters or digits of the upper-cased company, so Zeta Widgets 1a2b3c
    ''' gives ZETAWI. Another contact already holds ZETAWI, so the automatic reference is ZETAWI2,
    ''' which is reported unique, while ZETAWI itself is refused.
    ''' </summary>
    <Fact>
    Public Sub ReferenceIsCheckedAndMadeFromTheCompany()
        Dim company = Unique("Zeta Widgets")
        Dim base = New String(company.ToUpper().Where(Function(c) Char.IsLetterOrDigit(c)).Take(6).ToArray())
        NewContact(Unique("Holder"), 0, base)
        Dim id = NewContact(company)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   Click(f.btnAutoReference)
                   Assert.Equal(base & "2", f.txtReference.Text)
                   Click(f.btnCheckReference)
                   Assert.Equal("Check Reference: The reference '" & base & "2' is unique.", w.Shown.Last)
                   f.txtReference.Text = base
                   Click(f.btnCheckReference)
                   Assert.StartsWith("Check Reference: The requested reference cannot be used.", w.Shown.Last)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' States, provinces and territories are picked by name and written as codes, to txtState or
    ''' txtBillState depending on the button; picking the CANADA header, or picking nothing, leaves
    ''' txtState at OH.
    ''' </summary>
    <Fact>
    Public Sub StateIsPickedFromTheListButHeadersAndNoChoiceAreRefused()
        Dim id = NewContact(Unique("Stately"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   w.Handlers("frmStates") = Sub(d) Pick(d, "Ohio", "Select")
                   Click(f.btnSelectState)
                   Assert.Equal("OH", f.txtState.Text)
                   w.Handlers("frmStates") = Sub(d) Pick(d, "Yukon", "Select")
                   Click(f.btnBillState)
                   Assert.Equal("YT", f.txtBillState.Text)
                   w.Handlers("frmStates") = Sub(d) Pick(d, "Guam", "Select")
                   Click(f.btnBillState)
                   Assert.Equal("GU", f.txtBillState.Text)
                   w.Handlers("frmStates") = Sub(d) Pick(d, "----CANADA----", "Select")
                   Click(f.btnSelectState)
                   w.Handlers("frmStates") = Sub(d) Find(Of Button)(d, "Select").PerformClick()
                   Click(f.btnSelectState)
                   Assert.Equal("OH", f.txtState.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub WebSiteAndMailAddressesAreOpened()
        Dim id = NewContact(Unique("Webbed"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   ' Clears any launches made while the form was opening.
                   TakeLaunches()
                   f.txtWebSite.Text = "www.example.org"
                   Click(f.btnOpenWebSite)
                   f.txtEmail.Text = "pat@example.org"
                   Click(f.btnEmailContact)
                   f.txtEmail.Text = ""
                   Click(f.btnEmailContact)
                   Assert.Equal({"http://www.example.org", "MailTo:pat@example.org"}, TakeLaunches())
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' An item of type 6002, the account list, fills cboAccount when the form opens, and picking it
    ''' in the quick list through btnAccount writes it to the combo.
    ''' </summary>
    <Fact>
    Public Sub QuickListsFillTheCombosAndManagePicksAnItem()
        Dim item = Unique("Net")
        Sql("INSERT INTO QuickAssign (AssignID, QItem, ItemType) VALUES (@p0, @p1, 6002)", Guid.NewGuid, item)
        Dim id = NewContact(Unique("Accounted"))
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   Assert.Contains(item, f.cboAccount.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
                   w.Handlers("frmQuick") = Sub(d) Pick(d, item, "Select")
                   Click(f.btnAccount)
                   Assert.Equal(item, f.cboAccount.Text)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' Type 6006 is user field 1's quick list, and the Special row's Title1 gives lblUser1 its
    ''' caption.
    ''' </summary>
    <Fact>
    Public Sub UserFieldsTakeAQuickItemAndTheirCaptionsAreRenamed()
        Dim id = NewContact(Unique("Special"))
        Sql("INSERT INTO QuickAssign (AssignID, QItem, ItemType) VALUES (@p0, 'Gold', 6006)", Guid.NewGuid)
        Sql("INSERT INTO Special (UniqueID, ParentUID, ModuleNo, GroupName, Title1) VALUES (@p0, @p1, 6000, 'Extras', 'Tier')", Guid.NewGuid, id)
        Ui.Run(Sub(w)
                   Dim f = OpenMain()
                   ShowContact(f, id)
                   Assert.Equal("Tier", f.lblUser1.Text)
                   w.Handlers("frmQuick") = Sub(d) Pick(d, "Gold", "Select")
                   ' Clicking the ButtonEdit opens the quick list for that field, and the picked
                   ' item becomes its text.
                   Click(f.txtUser1)
                   Assert.Equal("Gold", f.txtUser1.Text)
                   ' The handler closes the edit dialog by setting OK directly rather than through
                   ' a button.
                   w.Handlers("Edit Field") = Sub(d)
                                                  Find(Of TextBox)(d).Text = "Service Tier For The Long Name"
                                                  d.DialogResult = DialogResult.OK
                                              End Sub
                   DoubleClick(f.lblUser1)
                   ' The 30-character name is cut to its first 25 characters, which gives Service
                   ' Tier For The Long.
                   Assert.Equal("Service Tier For The Long", f.lblUser1.Text)
                   Click(f.rvSaveChanges)
                   f.Close()
                   ' A fresh window shows the shortened caption, so the rename was saved and not
                   ' only shown.
                   Dim again = OpenMain()
                   ShowContact(again, id)
                   Assert.Equal("Service Tier For The Long", again.lblUser1.Text)
                   again.Close()
               End Sub)
    End Sub

End Class
