Imports System.Text.Encoding
Imports System.IO.StringReader
Imports System.IO.FileStream
Imports Contacts.modStartup
Imports Contacts.General.MyGeneralModule
Imports Contacts.modAppointments
Imports Contacts.modTasks

''' <summary>
''' Holds the rights flags shared by the rest of the program and the helpers that read and write
''' contact data. The flags are only valid after MainStartup has run.
''' </summary>
Module modContacts
    ''' <summary>
    ''' Written into ModSettings.ModuleNo by CreateSettings, so each settings row is tied to this
    ''' module's number.
    ''' </summary>
    Public ModuleID As Short = 6000
    Public DemoMode As Boolean = False
    Public AllowUpdate As Boolean = True
    Public strUserGuid As String
    Public UserModRights As String
    ''' <summary>
    ''' Every right starts as True, and AssignModuleRights can only clear a flag. A right stays
    ''' granted unless the rights string explicitly holds "0" at its position.
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_DB As Boolean = True
    Public Rt_Docs As Boolean = True

    ''' <summary>
    ''' Must run before any form reads the Rt_ flags. It checks the launch parameter, resolves
    ''' UserModRights, and finishes by calling AssignModuleRights.
    ''' </summary>
    Public Sub MainStartup()
        GetMCSet()
        Dim Param As String = ""
        If Command() <> Nothing Then Param = Trim(Command())
        If Command() = "DevLaunch" Then
        End If
        ' Accepts only "DevLaunch" or a parameter whose first five characters are "05496".
        ' Anything else shows a warning and stops the whole process with End.
        If Trim(Param) = "" Or (Mid(Param, 1, 5) <> "05496" And Param <> "DevLaunch") Then
            Dim msgtext As String
            msgtext = "Illegal execution of application module. Module will now end." & vbNewLine & vbNewLine
            msgtext = msgtext & "Modules can only be launched from within the application itself."
            MessageBox.Show(msgtext, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If
        If Param = "DevLaunch" Then
            ' Twenty "1" characters make every position that AssignModuleRights tests grant its
            ' right.
            UserModRights = StrDup(20, "1")
        ElseIf Len(Param) > 10 Then
            ' Mid from position 7 drops the five-character prefix and one further character. For
            ' example, "05496 FullRights" yields "FullRights".
            strUserGuid = Trim(Mid(Param, 7, Len(Param)))
            If Trim(strUserGuid) <> "" Then
                ' "DemoMode" and "FullRights" are literal keywords that grant all rights without a
                ' lookup. Only "DemoMode" also sets DemoMode.
                If strUserGuid = "DemoMode" Or strUserGuid = "FullRights" Then
                    UserModRights = StrDup(20, "1")
                    If strUserGuid = "DemoMode" Then DemoMode = True
                Else
                    Try
                        Dim ModClass As New sstModules.clsModules
                        ' Any other value is passed to the modules class as the user key, and the
                        ' returned string becomes the rights map. A failure here ends the process
                        ' after showing the message.
                        UserModRights = ModClass.GetModuleRights(strUserGuid, sstModules.clsModules.ModuleNo.Contacts, "")
                        ModClass = Nothing
                    Catch ex As Exception
                        Dim msg As String
                        msg = "The module encountered an error and will now close." & vbNewLine & vbNewLine & ex.Message
                        MessageBox.Show(msg, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End
                    End Try
                End If
            End If
        End If
        AssignModuleRights()
    End Sub
    ''' <summary>
    ''' Reads UserModRights one character at a time. Position 1 is admin, and positions 4 to 12 are
    ''' edit, new, delete, print, reports, grid, setup, DB and docs. Positions 2 and 3 are not read.
    ''' </summary>
    Private Sub AssignModuleRights()
        Dim sRights As String = UserModRights
        If Mid(sRights, 1, 1) = "0" Then Rt_Admin = False
        ' An admin keeps every flag at True whatever the later positions say.
        If Not Rt_Admin Then
            If Mid(sRights, 4, 1) = "0" Then Rt_Edit = False
            If Mid(sRights, 5, 1) = "0" Then Rt_New = False
            If Mid(sRights, 6, 1) = "0" Then Rt_Delete = False
            If Mid(sRights, 7, 1) = "0" Then Rt_Print = False
            If Mid(sRights, 8, 1) = "0" Then Rt_Reports = False
            If Mid(sRights, 9, 1) = "0" Then Rt_Grid = False
            If Mid(sRights, 10, 1) = "0" Then Rt_Setup = False
            If Mid(sRights, 11, 1) = "0" Then Rt_DB = False
            If Mid(sRights, 12, 1) = "0" Then Rt_Docs = False
        End If
        ' Edit acts as a gate over the other write rights. For example, "0000111111" clears admin
        ' and edit, so new, delete, grid, setup, DB and docs are forced off even though their
        ' digits are "1". Only print and reports survive.
        If Not Rt_Edit Then
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
            Rt_DB = False
            Rt_Docs = False
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the navigator's append, cancel, save and remove buttons from the current
    ''' rights. sReadOnly hides all four whatever the rights are.
    ''' </summary>
    Public Sub SetDataNavigator(ByVal DataNav As DevExpress.XtraEditors.DataNavigator, Optional ByVal sReadOnly As Boolean = False)
        If sReadOnly Then
            With DataNav.Buttons
                .Append.Visible = False
                .CancelEdit.Visible = False
                .EndEdit.Visible = False
                .Remove.Visible = False
            End With
        Else
            With DataNav.Buttons
                .Append.Visible = Rt_New
                .CancelEdit.Visible = Rt_Edit
                .EndEdit.Visible = Rt_Edit
                .Remove.Visible = Rt_Delete
            End With
        End If
    End Sub
    Public Sub NotAllowed()
        MessageBox.Show("Sorry but you have not been granted the rights to use this feature.", "Action Denied", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Inserts one default ModSettings row with a new key, an options string of twenty zeros and
    ''' numbered labels for the ten user fields. It returns whatever PostMainChanges reports.
    ''' </summary>
    Public Function CreateSettings() As Boolean
        Dim RtnValue As Boolean = False
        Dim msTab As DataTable
        Dim msDR As DataRow
        Dim msDS As New EvvaRixDataSet

        msTab = msDS.Tables("ModSettings")
        msDR = msTab.NewRow
        msDR.BeginEdit()
        With msDR
            .Item("SettingsID") = System.Guid.NewGuid
            .Item("ModuleNo") = ModuleID
            .Item("OptionsString") = "00000000000000000000"
            .Item("UserGroup") = "User Defined Fields"
            .Item("User1") = "User Field 1"
            .Item("User2") = "User Field 2"
            .Item("User3") = "User Field 3"
            .Item("User4") = "User Field 4"
            .Item("User5") = "User Field 5"
            .Item("User6") = "User Field 6"
            .Item("User7") = "User Field 7"
            .Item("User8") = "User Field 8"
            .Item("User9") = "User Field 9"
            .Item("User10") = "User Field 10"
        End With
        msDR.EndEdit()
        msDS.Tables("ModSettings").Rows.Add(msDR)
        RtnValue = PostMainChanges("ModSettings", msDS)
        Return RtnValue
    End Function
    ''' <summary>
    ''' Adds one Contacts_Assign row linking a contact to a group with a blank description. It
    ''' returns the post result of PostMainChanges.
    ''' </summary>
    Public Function AssignGroup(ContactID As Guid, GroupID As Guid) As Boolean
        Dim RtnValue As Boolean = False
        Dim msTab As DataTable
        Dim msDR As DataRow
        Dim msDS As New EvvaRixDataSet

        msTab = msDS.Tables("Contacts_Assign")
        msDR = msTab.NewRow
        msDR.BeginEdit()
        With msDR
            .Item("AssignID") = System.Guid.NewGuid
            .Item("GroupID") = GroupID
            .Item("ContactID") = ContactID
            .Item("Description") = ""
        End With
        msDR.EndEdit()
        msDS.Tables("Contacts_Assign").Rows.Add(msDR)
        RtnValue = PostMainChanges("Contacts_Assign", msDS)
        Return RtnValue
    End Function
    ''' <summary>
    ''' Returns the AssignID of the link row, not the GroupID, for the first group with this
    ''' description assigned to the contact. It returns Guid.Empty when no row matches.
    ''' </summary>
    Public Function FindGroupID(GroupName As String, ContactGuid As Guid) As Guid
        Dim RtnValue As Guid = Guid.Empty
        ' Doubling single quotes keeps a name such as O'Neil inside the SQL string literal.
        Dim sSQL As String = "SELECT Contact_Groups.*, Contacts_Assign.* FROM Contact_Groups INNER JOIN Contacts_Assign ON Contact_Groups.GroupID = " & _
                                "Contacts_Assign.GroupID WHERE ContactID = '" & ContactGuid.ToString & "' AND Contact_Groups.Description = '" & Replace(GroupName, "'", "''")
        sSQL &= "'"
        Dim dRead As SqlClient.SqlDataReader

        dRead = MainDataReader(sSQL)
        If dRead.HasRows Then
            dRead.Read()
            RtnValue = dRead!AssignID
        End If
        dRead.Close()
        Return RtnValue
    End Function
    ''' <summary>
    ''' Returns True only when no Contacts row has this Reference or every matching row belongs to
    ''' IDGuid. It returns False for an empty key, a blank reference, a connection failure, a read
    ''' error or a clash. For example, "R100" owned by another ContactID gives False.
    ''' </summary>
    Public Function UniqueReference(IDtoCheck As String, IDGuid As Guid, Optional ByVal GiveFeedback As Boolean = True) As Boolean
        Dim RtnValue As Boolean = False
        Dim ErrMsg As String = "The requested reference cannot be used."

        If IDGuid = Guid.Empty Then
            If GiveFeedback Then
                MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Exit Function
        ElseIf Trim(IDtoCheck) = "" Then
            If GiveFeedback Then
                MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Exit Function
        End If
        Dim sSQL As String = "SELECT * FROM Contacts WHERE Reference = @Reference"
        Dim ConnString As String = MainConnect()
        Dim SQLConnect As New SqlClient.SqlConnection(ConnString)
        Try
            SQLConnect.Open()
        Catch ex As Exception
            If GiveFeedback Then
                MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Function
        End Try
        Dim SQLcmd As New SqlClient.SqlCommand(sSQL, SQLConnect)
        SQLcmd.Parameters.AddWithValue("@Reference", IDtoCheck)
        ' CloseConnection ties the connection's life to the reader, so each SQLRead.Close below
        ' also closes SQLConnect.
        Dim SQLRead As SqlClient.SqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)

        If SQLRead.HasRows Then
            Try
                While SQLRead.Read
                    If SQLRead!ContactID <> IDGuid Then
                        SQLRead.Close()
                        RtnValue = False
                        Exit Function
                    End If
                End While
            Catch ex As Exception
                If GiveFeedback Then
                    MessageBox.Show(ex.Message, "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                SQLRead.Close()
                Exit Function
            End Try
        End If
        SQLRead.Close()
        RtnValue = True
        Return RtnValue
    End Function
    ''' <summary>
    ''' Builds a multi-line mailing block: company, address lines, then "City, State Postal". Null
    ''' fields are skipped, so City "Leeds", a null State and Postal "LS1" give "Leeds, LS1". An
    ''' empty key returns an empty string.
    ''' </summary>
    Public Function ContactAddress(RecGuid As Guid, Optional UseBilling As Boolean = False) As String
        Dim sSql As String

        sSql = "SELECT * FROM Contacts WHERE ContactID = '" & RecGuid.ToString & "'"
        ContactAddress = ""
        If RecGuid = Guid.Empty Then Exit Function
        Dim sAddress As String = ""
        Dim SQLRead As SqlClient.SqlDataReader = MainDataReader(sSql)
        Try
            If SQLRead.HasRows Then
                SQLRead.Read()
                If UseBilling Then
                    ' A missing BillAddress1 counts as no billing address. OK falls back to the
                    ' main address, while Cancel returns an empty string.
                    If IsDBNull(SQLRead!BillAddress1) Then
                        If MessageBox.Show("The Remittance address does not appear to be setup correctly. Using the normal address instead.", "Mailing Envelope", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then Exit Function
                        UseBilling = False
                    End If
                End If
                If UseBilling Then
                    If Not IsDBNull(SQLRead!BillCompany) Then sAddress += SQLRead!BillCompany & vbNewLine
                    If Not IsDBNull(SQLRead!BillAddress1) Then sAddress += SQLRead!BillAddress1 & vbNewLine
                    If Not IsDBNull(SQLRead!BillAddress2) Then sAddress += SQLRead!BillAddress2 & vbNewLine
                    If Not IsDBNull(SQLRead!BillCity) Then sAddress += SQLRead!BillCity + ", "
                    If Not IsDBNull(SQLRead!BillState) Then sAddress += SQLRead!BillState & " "
                    If Not IsDBNull(SQLRead!BillPostal) Then sAddress += SQLRead!BillPostal
                Else
                    If Not IsDBNull(SQLRead!Company) Then sAddress += SQLRead!Company & vbNewLine
                    If Not IsDBNull(SQLRead!Address1) Then sAddress += SQLRead!Address1 & vbNewLine
                    If Not IsDBNull(SQLRead!Address2) Then sAddress += SQLRead!Address2 & vbNewLine
                    If Not IsDBNull(SQLRead!City) Then sAddress += SQLRead!City + ", "
                    If Not IsDBNull(SQLRead!State) Then sAddress += SQLRead!State & " "
                    If Not IsDBNull(SQLRead!Postal) Then sAddress += SQLRead!Postal
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Vendor Information Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If SQLRead IsNot Nothing Then SQLRead.Close()
        End Try
        ' After a caught error, the text gathered before the failure is still returned.
        ContactAddress = sAddress
    End Function
	''' <summary>
	''' Refills the combo from QuickAssign rows of one ItemType, sorted by QItem. Existing items are
	''' cleared first and an optional blank entry is placed at the top. Null items are skipped, and
	''' a connection failure is raised to the caller.
	''' </summary>
	Public Sub FillQuickCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, QuickType As Short, Optional ByVal IncludeBlank As Boolean = False)
		Dim sSql As String = "SELECT * FROM QuickAssign WHERE ItemType = '" & QuickType.ToString & "' ORDER BY QItem"
		Dim sConnect As String = MainConnect()
		Dim SQLConnect As New SqlClient.SqlConnection(sConnect)
		Try
			SQLConnect.Open()
		Catch ex As Exception
			Throw ex
		End Try
		Dim SQLcmd As New SqlClient.SqlCommand(sSql, SQLConnect)
		Dim SQLRead As SqlClient.SqlDataReader = SQLcmd.ExecuteReader
		cbo.Properties.Items.Clear()
		If IncludeBlank Then cbo.Properties.Items.Add("")
		If SQLRead.HasRows Then
			While SQLRead.Read
				If Not IsDBNull(SQLRead!QItem) Then cbo.Properties.Items.Add(SQLRead!QItem)
			End While
		End If
		SQLRead.Close()
		SQLConnect.Close()
	End Sub
End Module
