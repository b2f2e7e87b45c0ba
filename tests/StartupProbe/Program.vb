' Test helper: starts the module the way the suite does (MainStartup reads this process's command
' line) and prints the rights it granted, or the dialog it showed before it ended.
Module Program
    Sub Main()
        Dim watcher As New DialogWatcher
        AddHandler watcher.DialogShown, Sub(caption, text) Console.WriteLine("dialog: " & caption & ": " & text)
        Contacts.modContacts.MainStartup()
        Console.WriteLine("rights: " & Contacts.modContacts.UserModRights)
        Console.WriteLine("flags: " & String.Join(",", New Boolean() {Contacts.modContacts.Rt_Admin, Contacts.modContacts.Rt_Edit, Contacts.modContacts.Rt_New,
            Contacts.modContacts.Rt_Delete, Contacts.modContacts.Rt_Print, Contacts.modContacts.Rt_Reports, Contacts.modContacts.Rt_Grid,
            Contacts.modContacts.Rt_Setup, Contacts.modContacts.Rt_DB, Contacts.modContacts.Rt_Docs}))
    End Sub
End Module
