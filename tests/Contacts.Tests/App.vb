' Test helper: opens the program's main window the way its start does, with the rights the test
' gives, clicks its controls as a person would, and reads back what the program wrote.
Imports System.Data.SqlClient
Imports System.Reflection
Imports Contacts

Public Module App
    Public Const AllRights As String = "11111111111111111111"

    Sub New()
        ' The tests' own database server (test.sh); the program reads this setting for every connection.
        Contacts.My.MySettings.Default("EvvaRixConnectionString") = "Data Source=127.0.0.1,51434;Initial Catalog=EvvaRix;User ID=contacts;Password=contacts"
    End Sub

    ''' <summary>Sets the rights as MainStartup does for a user with this rights string.</summary>
    Public Sub SetRights(rights As String)
        modContacts.UserModRights = rights
        modContacts.Rt_Admin = True : modContacts.Rt_Edit = True : modContacts.Rt_New = True
        modContacts.Rt_Delete = True : modContacts.Rt_Print = True : modContacts.Rt_Reports = True
        modContacts.Rt_Grid = True : modContacts.Rt_Setup = True : modContacts.Rt_DB = True : modContacts.Rt_Docs = True
        GetType(modContacts).GetMethod("AssignModuleRights", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
    End Sub

    Public Function OpenMain(Optional rights As String = AllRights) As frmMainContacts
        SetRights(rights)
        Dim f As New frmMainContacts
        f.Show()
        Pump(300)
        Return f
    End Function

    ''' <summary>Calls a method that a control runs when a person uses it, such as PerformClick.</summary>
    Public Sub Perform(target As Object, method As String, ParamArray args() As Object)
        Dim t = target.GetType()
        Dim m As MethodInfo = Nothing
        While m Is Nothing
            m = t.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        End While
        m.Invoke(target, args)
        Pump(100)
    End Sub

    ''' <summary>Clicks a ribbon button; a disabled one does nothing, as on screen.</summary>
    Public Sub Click(item As DevExpress.XtraBars.BarItem)
        Perform(item, "PerformClick")
    End Sub

    ''' <summary>Double-clicks a layout item's caption.</summary>
    Public Sub DoubleClick(item As DevExpress.XtraLayout.BaseLayoutItem)
        Perform(item, "RaiseDoubleClick")
    End Sub

    ''' <summary>Clicks a navigation bar link.</summary>
    Public Sub Click(item As DevExpress.XtraNavBar.NavBarItem)
        Fire(item, "LinkClicked", New DevExpress.XtraNavBar.NavBarLinkEventArgs(Nothing))
    End Sub

    ''' <summary>Clicks the button of a button editor.</summary>
    Public Sub Click(edit As DevExpress.XtraEditors.ButtonEdit)
        Fire(edit, "ButtonClick", New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(edit.Properties.Buttons(0)))
        Pump(100)
    End Sub

    ''' <summary>The first control of a type (and caption, when given) in a form, searched in depth.</summary>
    Public Function Find(Of T As Control)(parent As Control, Optional text As String = Nothing) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso (text Is Nothing OrElse c.Text.Replace("&", "") = text) Then Return CType(c, T)
            Dim inner = Find(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks a button wherever its page of the form is; a disabled one does nothing.</summary>
    Public Sub Click(button As Button)
        If button.Enabled Then Perform(button, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Press(nav As DevExpress.XtraEditors.DataNavigator, button As DevExpress.XtraEditors.NavigatorButton)
        Perform(nav, "DoClick", button)
    End Sub

    ''' <summary>Makes the contact with this ID the current record.</summary>
    Public Sub ShowContact(f As frmMainContacts, id As Guid)
        f.bsContacts.Position = f.bsContacts.Find("ContactID", id)
        Pump(100)
    End Sub

    Public Function Current(bs As BindingSource) As DataRowView
        Return CType(bs.Current, DataRowView)
    End Function

    ''' <summary>Runs SQL with @p0, @p1... against the program's database.</summary>
    Public Function Sql(statement As String, ParamArray values() As Object) As DataTable
        Using cn As New SqlConnection(modContactsData.MainConnect())
            Dim cmd As New SqlCommand(statement, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Dim dt As New DataTable
            Call New SqlDataAdapter(cmd).Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>Stores a contact and returns its ID.</summary>
    Public Function NewContact(company As String, Optional contactType As Short = 0, Optional reference As String = Nothing) As Guid
        Dim id = Guid.NewGuid
        Sql("INSERT INTO Contacts (ContactID, Company, Reference, ContactType, Address1, City, State, Postal, ContactName, BusinessPhone) " &
            "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
            id, company, reference, contactType, "1 Main St", "Springfield", "IL", "62701", "Pat Doe", "555-0100")
        Return id
    End Function

    Public Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid.ToString.Substring(0, 6)
    End Function

    ''' <summary>The text of the reports written since the folder was last emptied, oldest first.</summary>
    Public Function TakeReports() As List(Of String)
        Dim dir = Environment.GetEnvironmentVariable("SSTPREVIEW_OUTPUT_DIR")
        Dim files = IO.Directory.GetFiles(dir).OrderBy(Function(p) p).ToList()
        Dim texts = files.Select(Function(p) IO.File.ReadAllText(p)).ToList()
        files.ForEach(Sub(p) IO.File.Delete(p))
        Return texts
    End Function

    ''' <summary>What the program handed to the system's opener since the last call.</summary>
    Public Function TakeLaunches() As List(Of String)
        Dim log = Environment.GetEnvironmentVariable("LAUNCH_LOG")
        Pump(500)
        If Not IO.File.Exists(log) Then Return New List(Of String)
        Dim lines = IO.File.ReadAllLines(log).ToList()
        IO.File.Delete(log)
        Return lines
    End Function
End Module
