Imports Contacts

' A user without every right.
Public Class RightsTests

    <Fact>
    Public Sub UserWithoutEditRightsIsDeniedEditingAndItsButtons()
        Dim id = NewContact(Unique("Guarded"))
        Ui.Run(Sub(w)
                   ' This rights string is the one the service returns for ViewOnly in
                   ' StartupTests, where it leaves only the Print and Reports flags on, which is
                   ' why the reports page stays visible.
                   Dim f = OpenMain("01101111111111111111")
                   ShowContact(f, id)
                   Assert.False(f.rbAddNew.Enabled)
                   Assert.False(f.rbSaveGrid.Enabled)
                   Assert.False(f.rmSpecialFields.Enabled)
                   Assert.False(f.rbDocuments.Enabled)
                   Assert.False(f.rgRecords.Visible)
                   Assert.False(f.nbOpenDocuments.Visible)
                   Assert.False(f.dataAltContacts.Buttons.Append.Visible)
                   Assert.False(f.dataLinks.Buttons.Remove.Visible)
                   Assert.True(f.pageReports.Visible)
                   ' The watcher answers each denial box with OK and records it as caption, a
                   ' colon and the message, so six equal entries prove each of the six clicks
                   ' raised exactly one box.
                   Click(f.rbCopyContact)
                   Click(f.rbPasteContact)
                   Click(f.rvSaveChanges)
                   Click(f.btnAccount)
                   Click(f.btnManageClassification)
                   Click(f.rbDBDeleteRecord)
                   Assert.Equal(Enumerable.Repeat("Action Denied: Sorry but you have not been granted the rights to use this feature.", 6), w.Shown)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UserWithoutReportRightsLosesTheReportsPage()
        Ui.Run(Sub(w)
                   ' Unlike the string above, this one keeps the fourth digit set and clears the
                   ' seventh and eleventh.
                   Dim f = OpenMain("01111110111011111111")
                   Assert.False(f.pageReports.Visible)
                   Assert.False(f.nbPrintList.Enabled)
                   Assert.True(f.rbAddNew.Enabled)
                   f.Close()
               End Sub)
    End Sub

End Class
