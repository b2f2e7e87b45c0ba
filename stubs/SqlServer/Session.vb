' Stand-in for Microsoft SQL Server: one client connection (login, SQL batches, sp_executesql), written from this program's calls.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Class Session
    Private ReadOnly client As TcpClient
    Private ReadOnly tds As TdsPackets
    Private db As SqliteConnection
    ' SET FMTONLY ON: describe result sets without rows or changes. SET NO_BROWSETABLE ON: add TABNAME/COLINFO.
    Private fmtOnly, browse As Boolean

    Public Sub New(c As TcpClient)
        client = c
        tds = New TdsPackets(c.GetStream())
    End Sub

    Public Sub Run()
        Try
            db = New SqliteConnection(DbConnection)
            db.Open()
            Dim type, status As Byte
            Do
                Dim msg = tds.ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And 8) <> 0 Then fmtOnly = False : browse = False ' pooled connection reset
                Select Case type
                    Case &H12 ' PRELOGIN
                        Dim w As New TdsWriter
                        w.Prelogin()
                        tds.WriteMessage(4, w.ToArray())
                    Case &H10 ' LOGIN7
                        Login(msg)
                    Case &H1 ' SQL batch
                        Dim r As New TdsReader(msg)
                        r.SkipAllHeaders()
                        tds.WriteMessage(4, RunBatch(r.Ucs2(r.Remaining \ 2), Nothing, False))
                    Case &H3 ' RPC
                        tds.WriteMessage(4, Rpc(msg))
                    Case &H6 ' attention: the whole answer was already sent
                        Dim w As New TdsWriter
                        w.Done(&HFD, &H20, 0, 0)
                        tds.WriteMessage(4, w.ToArray())
                    Case Else
                        tds.WriteMessage(4, Failure("TDS message type 0x" & type.ToString("X2") & " is not supported"))
                End Select
            Loop
        Catch ex As IOException ' the client has gone
        Catch ex As Exception
            Console.Error.WriteLine("connection dropped: " & ex.Message)
        Finally
            db?.Dispose()
            client.Dispose()
        End Try
    End Sub

    ' Accepts any user: ENVCHANGE database, collation and packet size, LOGINACK with the client's TDS version.
    Private Sub Login(msg As Byte())
        Dim r As New TdsReader(msg) With {.Pos = 4}
        Dim version = r.U32()
        Dim size = r.I32()
        r.Pos = 68
        Dim dbOffset = r.U16(), dbLength = r.U16()
        r.Pos = dbOffset
        Dim dbName = r.Ucs2(dbLength)
        If size < 512 OrElse size > 32767 Then size = 4096
        Dim w As New TdsWriter
        w.EnvChange(1, If(dbName = "", "master", dbName), "master")
        w.CollationChange()
        w.EnvChange(4, size.ToString(), tds.PacketSize.ToString())
        w.LoginAck(version, "Microsoft SQL Server")
        w.Done(&HFD, 0, 0, 0)
        tds.WriteMessage(4, w.ToArray())
        tds.PacketSize = size
    End Sub

    ' Only sp_executesql: @stmt, @params (the declarations), then the named parameters.
    Private Function Rpc(msg As Byte()) As Byte()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Dim proc As String
        Try
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim nameLength = r.U16()
            proc = If(nameLength = &HFFFF, If(r.U16() = 10, "sp_executesql", "#"), r.Ucs2(nameLength))
            r.U16() ' option flags
            While r.Remaining > 0
                Dim name = r.BVarChar()
                r.U8() ' status flags
                values.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
            End While
        Catch ex As Exception
            Return Failure(ex.Message)
        End Try
        If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Failure("Could not find stored procedure '" & proc & "'.")
        End If
        Return RunBatch(CStr(values(0).Value), values.Skip(2).ToList(), True)
    End Function

    Private Function Failure(message As String) As Byte()
        Dim w As New TdsWriter
        w.Error(50000, message)
        w.Done(&HFD, 2, 0, 0)
        Return w.ToArray()
    End Function

    ' Runs each statement; an error ends the batch with an ERROR token, which SqlClient raises as SqlException.
    Private Function RunBatch(sql As String, params As List(Of KeyValuePair(Of String, Object)), inProc As Boolean) As Byte()
        Dim w As New TdsWriter
        Dim token = If(inProc, &HFF, &HFD)
        Dim failed = False
        For Each stmt In SqlText.SplitBatch(sql)
            Try
                w.Raw(Execute(stmt, params, token))
            Catch ex As Exception
                w.Error(50000, ex.Message)
                w.Done(token, 3, 0, 0)
                failed = True
                Exit For
            End Try
        Next
        If inProc Then
            w.ReturnStatus(If(failed, -6, 0))
            w.Done(&HFE, If(failed, 2, 0), &HE0, 0)
        Else
            w.Done(&HFD, If(failed, 2, 0), 0, 0)
        End If
        Return w.ToArray()
    End Function

    ' The tokens of one statement: a result set with its DONE, or a DONE with the rows affected.
    Private Function Execute(stmt As String, params As List(Of KeyValuePair(Of String, Object)), token As Integer) As Byte()
        Dim w As New TdsWriter
        Dim verb = SqlText.FirstWord(stmt)
        If verb = "SET" Then
            Dim m = Regex.Match(stmt, "^SET\s+(\w+)\s+(ON|OFF)$", RegexOptions.IgnoreCase)
            Dim onOff = m.Success AndAlso m.Groups(2).Value.ToUpperInvariant() = "ON"
            Select Case m.Groups(1).Value.ToUpperInvariant()
                Case "FMTONLY" : fmtOnly = onOff
                Case "NO_BROWSETABLE" : browse = onOff
            End Select
            w.Done(token, 1, 0, 0)
            Return w.ToArray()
        End If
        If fmtOnly AndAlso verb <> "SELECT" Then
            w.Done(token, 1, 0, 0)
            Return w.ToArray()
        End If
        Using cmd = db.CreateCommand()
            cmd.CommandText = SqlText.ToSqlite(stmt)
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.AddWithValue(p.Key, p.Value)
                Next
            End If
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    w.Done(token, &H11, SqlText.CurCmd(stmt), r.RecordsAffected)
                    Return w.ToArray()
                End If
                Dim rows As New List(Of Object())
                While Not fmtOnly AndAlso r.Read()
                    Dim values(r.FieldCount - 1) As Object
                    r.GetValues(values)
                    rows.Add(values)
                End While
                Dim cols = Describe(r, rows)
                w.ColMetadata(cols, browse)
                If browse Then w.BrowseInfo(cols)
                For Each values In rows
                    w.Row(cols, values)
                Next
                w.Done(token, &H11, &HC1, rows.Count)
                Return w.ToArray()
            End Using
        End Using
    End Function

    ' Types each result column by its declared type in the schema; an expression by its first value.
    Private Function Describe(r As SqliteDataReader, rows As List(Of Object())) As List(Of ResultColumn)
        Dim schema = r.GetSchemaTable()
        Dim cols As New List(Of ResultColumn)
        For i = 0 To r.FieldCount - 1
            Dim info = schema.Rows(i)
            Dim c As New ResultColumn With {.Name = r.GetName(i)}
            Dim table = TryCast(info("BaseTableName"), String)
            Dim column = TryCast(info("BaseColumnName"), String)
            Dim declared As String = Nothing
            If table <> "" AndAlso DeclaredTypes.TryGetValue(table & "." & column, declared) Then
                c.BaseTable = table
                c.BaseColumn = column
                c.IsKey = info("IsKey").Equals(True)
                c.Nullable = Not info("AllowDBNull").Equals(False)
            Else
                Dim ordinal = i
                Dim sample = rows.Select(Function(v) v(ordinal)).FirstOrDefault(Function(v) Not TypeOf v Is DBNull)
                declared = If(TypeOf sample Is Long, "bigint", If(TypeOf sample Is Byte(), "image", "ntext"))
            End If
            Dim m = Regex.Match(declared.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+))?")
            Select Case m.Groups(1).Value
                Case "uniqueidentifier" : c.Kind = WireKind.Guid
                Case "nvarchar"
                    Dim size = If(m.Groups(2).Success, Integer.Parse(m.Groups(2).Value), 0)
                    c.Kind = If(size > 0 AndAlso size <= 4000, WireKind.NVarChar, WireKind.NVarCharMax)
                    c.MaxChars = size
                Case "bit" : c.Kind = WireKind.Bit
                Case "smallint" : c.Kind = WireKind.SmallInt
                Case "int" : c.Kind = WireKind.Int
                Case "bigint" : c.Kind = WireKind.BigInt
                Case "datetime" : c.Kind = WireKind.DateTime
                Case "image" : c.Kind = WireKind.VarBinaryMax
                Case Else : c.Kind = WireKind.NVarCharMax
            End Select
            cols.Add(c)
        Next
        Return cols
    End Function
End Class
