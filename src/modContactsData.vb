' Holds the SQL Server data access for contacts: it opens readers for queries and reports, deletes
' single records or every child record of a contact, and posts one DataSet table's edits back.
' Each method gets its connection string from MainConnect and opens its own connections, so no
' connection is shared between calls. The deleters follow one sequence: a SELECT fills a DataTable
' to find matches, a parameterised DELETE on a second connection removes the rows, and the adapter
' Update then has nothing to send. DelContact runs the child deleters before deleting the Contacts
' row. Errors caught in Try blocks are shown in message boxes and become a False or Nothing result
' rather than being rethrown.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient

Module modContactsData

#Region "Connection and DataReader Connections"

    ''' <summary>
    ''' Every query, delete and post in this module reads its connection string through here, so
    ''' changing the setting redirects all of them.
    ''' </summary>
    Friend Function MainConnect() As String
        Return My.Settings.EvvaRixConnectionString
    End Function

    ''' <summary>
    ''' Returns an open reader over strSql, or Nothing if the connection or the command fails. The
    ''' caller owns the reader and must close it, because closing it is what releases cnRecords.
    ''' </summary>
    Friend Function MainDataReader(ByVal strSql As String) As SqlDataReader
        Dim cnRecords As SqlConnection
        Dim objData As SqlDataReader

        Dim strMsg As String = "Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql

        'check for simple SQL errors
        MainDataReader = Nothing
        ' Trim makes a statement of only spaces count as blank, the same as an empty one; the
        ' message shows the statement text appended to strMsg.
        If Trim(strSql) = "" Then
            MessageBox.Show(strMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim strCon As String = MainConnect()

        cnRecords = New SqlConnection(strCon)

        Try
            cnRecords.Open()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The result is still the Nothing set above, and no connection was opened, so there is
            ' nothing to close.
            Exit Function
        End Try

        Try
            Dim objCmd As New SqlCommand(strSql, cnRecords)

            ' CloseConnection ties the connection to the reader: when the caller closes the
            ' reader, cnRecords closes too, which is why the success path leaves it open here.
            objData = objCmd.ExecuteReader(CommandBehavior.CloseConnection)
            'return the datareader result value
            MainDataReader = objData
        Catch exc As Exception
            ' On failure no reader exists to close the connection, so it is closed explicitly and
            ' the result stays Nothing.
            cnRecords.Close()
            MessageBox.Show(exc.Message & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Wraps MainDataReader for report data and returns either a reader with at least one row or
    ''' Nothing after telling the user why. As with MainDataReader, the caller must close the
    ''' returned reader.
    ''' </summary>
    Friend Function rptMainDataReader(rptSql As String, Optional ByVal HideFeedback As Boolean = False) As SqlDataReader
        Dim strMsg As String = "Bad Report SQL statement. Could not create report." & vbCrLf & vbCrLf & rptSql
        'check for simple SQL errors
        Dim rptdata As SqlDataReader
        rptMainDataReader = Nothing
        If Trim(rptSql) = "" Then
            MessageBox.Show(strMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Try
            ' If MainDataReader returned Nothing, reading HasRows on it throws, the Catch shows
            ' that message, and the result stays Nothing.
            rptdata = MainDataReader(rptSql)
            If rptdata.HasRows = False Then
                MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Closing the empty reader also closes its connection, because MainDataReader
                ' opened it with CommandBehavior.CloseConnection.
                rptdata.Close()
                Exit Function
            End If
        Catch exc As Exception
            MsgBox(exc.Message)
            Exit Function
        End Try
        ' Reached only when the reader has rows. A query matching zero rows gives Nothing; a query
        ' matching 5 rows gives the open reader, positioned before its first row.
        rptMainDataReader = rptdata

    End Function

#End Region

#Region "Contact Record"

    ''' <summary>
    ''' Deletes a contact and the rows that refer to it: group assignments, alternate contacts,
    ''' attachments and links, then the Contacts row itself.
    ''' </summary>
    Friend Function DelContact(ByVal RecID As Guid) As Boolean
        DelContact = False
        ' Each child delete uses its own connection, and no transaction spans the calls. If
        ' DelContactRecord then fails, the child rows stay deleted.
        DelALL_Groups(RecID)
        DelALL_AltContacts(RecID)
        DelALL_Attachments(RecID)
        DelALL_Links(RecID)

        If Not DelContactRecord(RecID) Then Exit Function
        ' True means every step ran without an exception escaping and the contact row was deleted.
        ' The child helpers' Boolean results are not checked, and each helper reports its own errors in a message box.
        DelContact = True

    End Function

    ''' <summary>
    ''' Deletes the one Contacts row whose ContactID equals RecID.
    ''' </summary>
    Private Function DelContactRecord(ByVal RecID As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DelContactRecord = False

        Dim strCon As String = MainConnect()
        ' The SELECT embeds the GUID in its hyphenated string form, which SQL Server converts for
        ' the comparison. The DELETE passes the GUID as a typed parameter instead.
        Dim strSql As String = "SELECT ContactID FROM Contacts WHERE ContactID = '" & RecID.ToString & "'"
        Dim strUpdate As String = "DELETE Contacts WHERE ContactID = @Record_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Contacts")
        ' Fill opens and closes its own connection and leaves each fetched row in the Unchanged
        ' state.
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        ' AddWithValue with a Guid value creates a uniqueidentifier parameter.
        cmdUpdate.Parameters.AddWithValue("Record_del", RecID)

        ' When no row matches, Rows(0) throws outside any Try, so the exception goes to the caller
        ' instead of a message box.
        DelDataRow = DelDataTable.Rows(0)

        Try
            ' The DELETE is what removes the row from the database. AcceptChanges on a row that
            ' Fill left Unchanged does not change its state, so nothing in DelDataTable is marked
            ' for deletion.
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            ' No row is Added, Modified or Deleted, so Update sends no commands. The adapter needs
            ' only its SELECT, and no DeleteCommand is required.
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Record Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            ' Finally closes cnUpdate whatever the outcome of Update. The Catch above has no
            ' Finally, so it closes the connection itself.
            cnUpdate.Close()
        End Try
        ' True only after both the DELETE and the Update completed without an exception.
        DelContactRecord = True

    End Function

#End Region

#Region "Attachments"

    ''' <summary>
    ''' Deletes one attachment by AttachID in the same steps as DelContactRecord; an AttachID with
    ''' no row makes Rows(0) throw to the caller.
    ''' </summary>
    Friend Function DeleteAttachment(ByVal AttachGuid As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DeleteAttachment = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT AttachID FROM Attachments WHERE AttachID = '" & AttachGuid.ToString & "'"
        Dim strUpdate As String = "DELETE Attachments WHERE AttachID = @AttachID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Attachments")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("AttachID_del", AttachGuid)

        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Attachment Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DeleteAttachment = True

    End Function

    ''' <summary>
    ''' Deletes every attachment whose ParentID equals ParentGuid with a single DELETE. It returns
    ''' False when there are none, and DelContact does not check the result.
    ''' </summary>
    Private Function DelALL_Attachments(ByVal ParentGuid As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DelALL_Attachments = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT ParentID FROM Attachments WHERE ParentID = '" & ParentGuid.ToString & "'"
        Dim strUpdate As String = "DELETE Attachments WHERE ParentID = @ParentID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Attachments")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("ParentID_del", ParentGuid)

        ' With no matching rows there is nothing to delete, so the connection is closed and False
        ' returned with no message. For a parent with 3 attachments, Fill yields 3 rows and the
        ' one DELETE removes all 3.
        If DelDataTable.Rows.Count < 1 Then
            cnUpdate.Close()
            Exit Function
        End If
        ' Only row 0 is touched, and because nothing is marked changed, the number of rows plays
        ' no further part after the check above.
        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Attachments Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Attachments Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DelALL_Attachments = True

    End Function

#End Region

#Region "Alt Contact Record"

    ''' <summary>
    ''' Deletes one AltContacts row by UniqueID; if none matches, Rows(0) throws to the caller.
    ''' </summary>
    Friend Function DelAltContact(ByVal RecID As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DelAltContact = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT UniqueID FROM AltContacts WHERE UniqueID = '" & RecID.ToString & "'"
        Dim strUpdate As String = "DELETE AltContacts WHERE UniqueID = @Record_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("AltContacts")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("Record_del", RecID)

        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Record Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DelAltContact = True

    End Function

    ''' <summary>
    ''' Deletes every AltContacts row of the contact. Here the match column is ContactID, not
    ''' ParentID as for attachments and links; ParentID_del is only the parameter's name.
    ''' </summary>
    Private Function DelALL_AltContacts(ByVal ParentGuid As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DelALL_AltContacts = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT ContactID FROM AltContacts WHERE ContactID = '" & ParentGuid.ToString & "'"
        Dim strUpdate As String = "DELETE AltContacts WHERE ContactID = @ParentID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("AltContacts")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("ParentID_del", ParentGuid)

        ' Same empty case as DelALL_Attachments: the connection is closed and False returned with
        ' no message.
        If DelDataTable.Rows.Count < 1 Then
            cnUpdate.Close()
            Exit Function
        End If
        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Alt Contact Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Alt Contact Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DelALL_AltContacts = True

    End Function

#End Region

#Region "Links"

    ''' <summary>
    ''' Removes one Rec_Links row by LinkID using the same SELECT check, parameterised DELETE and
    ''' empty Update.
    ''' </summary>
    Friend Function RemoveLink(ByVal RecGuid As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        RemoveLink = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT LinkID FROM Rec_Links WHERE LinkID = '" & RecGuid.ToString & "'"
        Dim strUpdate As String = "DELETE Rec_Links WHERE LinkID = @RecID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Rec_Links")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("RecID_del", RecGuid)

        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            ' "(Accept)" marks a failure in the DELETE or AcceptChanges step, and "(Submit)" one
            ' in the adapter Update.
            MessageBox.Show(exc.Message, "Delete Link Error (Accept)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Link Error (Submit)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        RemoveLink = True

    End Function

    ''' <summary>
    ''' Deletes every Rec_Links row whose ParentID is the given record, and returns False with no
    ''' message when there are none.
    ''' </summary>
    Private Function DelALL_Links(ByVal ParentGuid As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DelALL_Links = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT ParentID FROM Rec_Links WHERE ParentID = '" & ParentGuid.ToString & "'"
        Dim strUpdate As String = "DELETE Rec_Links WHERE ParentID = @ParentID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Rec_Links")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("ParentID_del", ParentGuid)

        If DelDataTable.Rows.Count < 1 Then
            cnUpdate.Close()
            Exit Function
        End If
        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Link Error (accept)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Link Error (submit)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DelALL_Links = True

    End Function

#End Region

#Region "Contact Groups"

    ''' <summary>
    ''' Deletes one Contacts_Assign row by AssignID. SELECT * fetches every column, but only whether
    ''' a row exists matters, because the table is never changed.
    ''' </summary>
    Friend Function DeleteContactGroup(ByVal AssignID As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DeleteContactGroup = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT * FROM Contacts_Assign WHERE AssignID = '" & AssignID.ToString & "'"
        Dim strUpdate As String = "DELETE Contacts_Assign WHERE AssignID = @AssignID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Contacts_Assign")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("AssignID_del", AssignID)

        ' If AssignID has no row, this throws outside the Try and the exception goes to the
        ' caller.
        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Contact Group Error (accept)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Contact Group Error (submit)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DeleteContactGroup = True

    End Function

    ''' <summary>
    ''' Clears every group assignment of a contact by matching Contacts_Assign.ContactID; DelContact
    ''' calls it first.
    ''' </summary>
    Private Function DelALL_Groups(ByVal ParentGuid As Guid) As Boolean
        Dim cnUpdate As SqlConnection
        Dim cmdUpdate As SqlCommand
        Dim DelDataAdapter As SqlDataAdapter
        Dim DelDataTable As DataTable
        Dim DelDataRow As DataRow
        DelALL_Groups = False

        Dim strCon As String = MainConnect()
        Dim strSql As String = "SELECT ContactID FROM Contacts_Assign WHERE ContactID = '" & ParentGuid.ToString & "'"
        Dim strUpdate As String = "DELETE Contacts_Assign WHERE ContactID = @ParentID_del"

        DelDataAdapter = New SqlDataAdapter(strSql, strCon)
        DelDataTable = New DataTable("Contacts_Assign")
        DelDataAdapter.Fill(DelDataTable)

        cnUpdate = New SqlConnection(strCon)
        cnUpdate.Open()
        cmdUpdate = New SqlCommand(strUpdate, cnUpdate)
        cmdUpdate.Parameters.AddWithValue("ParentID_del", ParentGuid)

        ' No assignments means the connection is closed and False returned with no message.
        If DelDataTable.Rows.Count < 1 Then
            cnUpdate.Close()
            Exit Function
        End If
        DelDataRow = DelDataTable.Rows(0)

        Try
            cmdUpdate.ExecuteNonQuery()
            DelDataRow.AcceptChanges()
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Groups Error (accept)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnUpdate.Close()
            Exit Function
        End Try

        Try
            DelDataAdapter.Update(DelDataTable)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Delete Groups Error (post)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Finally
            cnUpdate.Close()
        End Try
        DelALL_Groups = True

    End Function

#End Region

#Region "Post Changes"

    ''' <summary>
    ''' Writes the pending inserts, edits and deletions in ds.Tables(TableName) to the database
    ''' table of the same name, and returns True on success.
    ''' </summary>
    Friend Function PostMainChanges(ByVal TableName As String, ByVal ds As DataSet) As Boolean
        PostMainChanges = False
        Dim strCon As String = MainConnect()
        ' No data is read with this SELECT. SqlCommandBuilder uses its schema to build the INSERT,
        ' UPDATE and DELETE statements, and the UPDATE and DELETE need the table to have a primary
        ' key or unique column.
        Dim strSql As String = "SELECT * FROM " & Trim(TableName)
        Dim da As SqlDataAdapter
        Dim cb As SqlCommandBuilder

        Try
            da = New SqlDataAdapter(strSql, strCon)
            cb = New SqlCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand
            da.DeleteCommand = cb.GetDeleteCommand
            da.UpdateCommand = cb.GetUpdateCommand
            ' Update handles rows by RowState: Added rows go through InsertCommand, Modified rows
            ' through UpdateCommand and Deleted rows through DeleteCommand. The adapter opens and
            ' closes the connection itself. A row changed in the database since it was read
            ' matches no row in the generated WHERE clause, which raises an exception caught
            ' below.
            da.Update(ds, TableName)
            ' This accepts pending changes only in TableName. Edits to other tables of ds stay
            ' pending.
            ds.Tables(TableName).AcceptChanges()
            PostMainChanges = True
            Exit Function
        Catch exc As Exception
            ' Update stops at the first failing row, so rows not yet sent stay pending in ds and
            ' the caller can post them again.
            MessageBox.Show(exc.Message, "Post Main Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PostMainChanges = False
        End Try

    End Function

#End Region

End Module
