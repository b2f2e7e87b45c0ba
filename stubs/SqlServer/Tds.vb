' Stand-in for Microsoft SQL Server: TDS packets and tokens (MS-TDS), written from this program's calls.
Imports System.IO
Imports System.Text

' Reads and writes whole TDS messages (packet header: type, status, length, spid, packet id, window).
Class TdsPackets
    Private ReadOnly net As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(stream As Stream)
        net = stream
    End Sub

    ' Returns the payload of one message, or Nothing when the client has gone.
    Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not Fill(header) Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim part(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not Fill(part) Then Return Nothing
            body.Write(part, 0, part.Length)
        Loop Until (header(1) And 1) = 1
        Return body.ToArray()
    End Function

    Private Function Fill(buf As Byte()) As Boolean
        Dim got = 0
        While got < buf.Length
            Dim n = net.Read(buf, got, buf.Length - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Public Sub WriteMessage(type As Byte, payload As Byte())
        Dim room = PacketSize - 8, pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(room, payload.Length - pos)
            Dim last = pos + n >= payload.Length
            Dim len = n + 8
            ' Every packet header is written with SPID 0 and window 0; a real SQL Server puts the
            ' process ID of the connection's session in the SPID field of the packets it sends.
            net.Write({type, CByte(If(last, 1, 0)), CByte(len >> 8), CByte(len And 255), 0, 0, id, 0}, 0, 8)
            net.Write(payload, pos, n)
            pos += n : id = CByte((id + 1) And 255)
            If last Then Exit Do
        Loop
        net.Flush()
    End Sub
End Class

' Reads the fields of a client message.
Class TdsReader
    Private ReadOnly b As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte())
        b = data
    End Sub

    Public ReadOnly Property Remaining As Integer
        Get
            Return b.Length - Pos
        End Get
    End Property

    Public Function U8() As Integer
        Pos += 1
        Return b(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function

    Public Function U32() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(b, Pos - 4)
    End Function

    Public Function U64() As ULong
        Pos += 8
        Return BitConverter.ToUInt64(b, Pos - 8)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Ucs2(chars As Integer) As String
        Pos += chars * 2
        Return Encoding.Unicode.GetString(b, Pos - chars * 2, chars * 2)
    End Function

    Public Function BVarChar() As String
        Return Ucs2(U8())
    End Function

    ' SQLBatch and RPC requests start with ALL_HEADERS (TDS 7.2+): its first DWORD is its own length.
    Public Sub SkipAllHeaders()
        Pos = BitConverter.ToInt32(b, 0)
    End Sub

    ' One RPC parameter value (TYPE_INFO, then the value) for SQLite: a Guid as upper-case text,
    ' integers and bit as Long, datetime as text, strings, bytes, or DBNull.
    Public Function TypedValue() As Object
        Dim t = U8()
        Select Case t
            Case &H24, &H26, &H68, &H6F ' GUIDTYPE, INTNTYPE, BITNTYPE, DATETIMNTYPE
                U8()
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                If t = &H24 Then Return New Guid(Bytes(16)).ToString("D").ToUpperInvariant()
                If t = &H6F Then
                    Dim days = I32()
                    Return SqlText.FormatDate(New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(U32() * 10 / 3.0)))
                End If
                Pos += n
                Return If(n = 1, CLng(b(Pos - 1)), If(n = 2, CLng(BitConverter.ToInt16(b, Pos - 2)), If(n = 4, CLng(BitConverter.ToInt32(b, Pos - 4)), BitConverter.ToInt64(b, Pos - 8))))
            Case &HE7, &HA5 ' NVARCHARTYPE (with collation), BIGVARBINTYPE; max length 0xFFFF means PLP chunks
                Dim max = U16()
                If t = &HE7 Then Pos += 5
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Return Decode(t, data)
            Case &H63, &H22 ' NTEXTTYPE (with collation), IMAGETYPE
                U32()
                If t = &H63 Then Pos += 5
                Dim n = I32()
                Return Decode(t, If(n = -1, Nothing, Bytes(n)))
        End Select
        ' Only GUID, INTN, BITN, DATETIMN, NVARCHAR, BIGVARBIN, NTEXT and IMAGE parameters are
        ' read, and any other type ends up at this throw, whereas a real SQL Server accepts
        ' parameters of every TDS data type, such as decimal or float.
        Throw New NotSupportedException("TDS parameter type 0x" & t.ToString("X2") & " is not supported")
    End Function

    Private Function Plp() As Byte()
        If U64() = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = CInt(U32())
            If n = 0 Then Exit Do
            ms.Write(Bytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Decode(t As Integer, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        If t = &HE7 OrElse t = &H63 Then Return Encoding.Unicode.GetString(data)
        Return data
    End Function
End Class

' How a result column travels on the wire.
Enum WireKind
    Guid
    NVarChar
    NVarCharMax
    Bit
    SmallInt
    Int
    BigInt
    DateTime
    VarBinaryMax
End Enum

Class ResultColumn
    Public Name As String
    Public Kind As WireKind
    Public MaxChars As Integer
    Public Nullable As Boolean = True
    Public BaseTable As String
    Public BaseColumn As String
    Public IsKey As Boolean
End Class

' Builds a server token stream.
Class TdsWriter
    Private ReadOnly m As New MemoryStream
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case and width insensitive, sort id 52.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Function ToArray() As Byte()
        Return m.ToArray()
    End Function

    Public Sub U8(v As Integer)
        m.WriteByte(CByte(v And 255))
    End Sub

    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub

    Public Sub U32(v As Long)
        U16(CInt(v And &HFFFF)) : U16(CInt((v >> 16) And &HFFFF))
    End Sub

    Public Sub U64(v As Long)
        U32(v And &HFFFFFFFFL) : U32((v >> 32) And &HFFFFFFFFL)
    End Sub

    Public Sub Raw(data As Byte())
        m.Write(data, 0, data.Length)
    End Sub

    Public Sub BVarChar(s As String)
        U8(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    ' PRELOGIN response: VERSION, ENCRYPTION = not supported, INSTOPT = 0, MARS = off.
    Public Sub Prelogin()
        Dim opts = {New Byte() {0, &HF, 0, 7, &HD0, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {4, 0}}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            U8(o(0)) : U8((offset >> 8)) : U8(offset) : U8(0) : U8(o.Length - 1)
            offset += o.Length - 1
        Next
        U8(&HFF)
        For Each o In opts
            m.Write(o, 1, o.Length - 1)
        Next
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        U8(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length))
        U8(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub CollationChange()
        ' The SQL collation change always announces the one fixed collation with an empty old
        ' value, whereas a real SQL Server reports the collation of the database the session is
        ' using.
        U8(&HE3) : U16(8) : U8(7) : U8(5) : Raw(Collation) : U8(0)
    End Sub

    ' LOGINACK with the client's TDS version (sent big-endian), interface SQL_TSQL.
    Public Sub LoginAck(tdsVersion As UInteger, progName As String)
        U8(&HAD) : U16(1 + 4 + 1 + progName.Length * 2 + 4) : U8(1)
        U8(CInt(tdsVersion >> 24)) : U8(CInt(tdsVersion >> 16)) : U8(CInt(tdsVersion >> 8)) : U8(CInt(tdsVersion))
        BVarChar(progName) : U8(15) : U8(0) : U8(7) : U8(&HD0)
    End Sub

    ' DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF). Status: 1 more, 2 error, 0x10 count valid, 0x20 attention.
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        U8(token) : U16(status) : U16(curCmd) : U64(count)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        U8(&H79) : U32(value)
    End Sub

    Public Sub [Error](number As Integer, message As String)
        Dim server = "SqlServer"
        U8(&HAA) : U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        ' Every error goes out with state 1, class 16, the server name "SqlServer", an empty
        ' procedure name and line number 1, whatever the error number, whereas a real SQL Server
        ' sends the severity, state, procedure and line that belong to the error raised.
        U32(number) : U8(1) : U8(16) : UsVarChar(message) : BVarChar(server) : BVarChar("") : U32(1)
    End Sub

    Public Sub ColMetadata(cols As List(Of ResultColumn), browse As Boolean)
        U8(&H81) : U16(cols.Count)
        For Each c In cols
            U32(0) ' user type
            ' Flags: nullable; usUpdateable = 2 (0x08) for a table column, which SqlClient reads as writable; key.
            Dim flags = If(c.Nullable, 1, 0) Or If(c.BaseTable IsNot Nothing, 8, 0) Or If(browse AndAlso c.IsKey, &H4000, 0)
            U16(flags)
            Select Case c.Kind
                Case WireKind.Guid : U8(&H24) : U8(16)
                ' Each NVARCHAR column carries the same fixed collation, whereas a real SQL Server
                ' describes each column with that column's own collation.
                Case WireKind.NVarChar : U8(&HE7) : U16(c.MaxChars * 2) : Raw(Collation)
                Case WireKind.NVarCharMax : U8(&HE7) : U16(&HFFFF) : Raw(Collation)
                Case WireKind.Bit : U8(&H68) : U8(1)
                Case WireKind.SmallInt : U8(&H26) : U8(2)
                Case WireKind.Int : U8(&H26) : U8(4)
                Case WireKind.BigInt : U8(&H26) : U8(8)
                Case WireKind.DateTime : U8(&H6F) : U8(8)
                Case WireKind.VarBinaryMax : U8(&HA5) : U16(&HFFFF)
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    ' Browse-mode tokens: TABNAME lists the base tables, COLINFO ties each column to its table and flags keys.
    Public Sub BrowseInfo(cols As List(Of ResultColumn))
        Dim tables = cols.Where(Function(c) c.BaseTable IsNot Nothing).Select(Function(c) c.BaseTable).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
        U8(&HA4) : U16(tables.Sum(Function(t) 3 + t.Length * 2))
        For Each t In tables
            U8(1) : UsVarChar(t)
        Next
        Dim info As New TdsWriter
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            info.U8(i + 1)
            If c.BaseTable Is Nothing Then
                info.U8(0) : info.U8(4)
            Else
                info.U8(tables.FindIndex(Function(t) String.Equals(t, c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1)
                Dim renamed = Not String.Equals(c.BaseColumn, c.Name, StringComparison.OrdinalIgnoreCase)
                info.U8(If(c.IsKey, 8, 0) Or If(renamed, &H20, 0))
                If renamed Then info.BVarChar(c.BaseColumn)
            End If
        Next
        Dim body = info.ToArray()
        U8(&HA5) : U16(body.Length) : Raw(body)
    End Sub

    ' One ROW token; values come from SQLite (Long, Double, String, Byte() or DBNull).
    Public Sub Row(cols As List(Of ResultColumn), values As Object())
        U8(&HD1)
        For i = 0 To cols.Count - 1
            Dim v = values(i)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case cols(i).Kind
                Case WireKind.Guid
                    If isNull Then U8(0) Else U8(16) : Raw(If(TypeOf v Is Byte(), DirectCast(v, Byte()), Guid.Parse(SqlText.AsText(v)).ToByteArray()))
                Case WireKind.NVarChar
                    If isNull Then
                        U16(&HFFFF)
                    Else
                        Dim data = Encoding.Unicode.GetBytes(SqlText.AsText(v))
                        U16(data.Length) : Raw(data)
                    End If
                Case WireKind.NVarCharMax, WireKind.VarBinaryMax
                    If isNull Then
                        U64(-1)
                    Else
                        Dim data = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.Unicode.GetBytes(SqlText.AsText(v)))
                        U64(data.Length)
                        If data.Length > 0 Then U32(data.Length) : Raw(data)
                        U32(0)
                    End If
                Case WireKind.Bit
                    If isNull Then U8(0) Else U8(1) : U8(If(SqlText.AsBoolean(v), 1, 0))
                Case WireKind.SmallInt, WireKind.Int, WireKind.BigInt
                    Dim size = If(cols(i).Kind = WireKind.SmallInt, 2, If(cols(i).Kind = WireKind.Int, 4, 8))
                    If isNull Then
                        U8(0)
                    Else
                        Dim n = Convert.ToInt64(v, Globalization.CultureInfo.InvariantCulture)
                        U8(size)
                        Raw(BitConverter.GetBytes(n).Take(size).ToArray())
                    End If
                Case WireKind.DateTime
                    If isNull Then
                        U8(0)
                    Else
                        Dim d = SqlText.AsDate(v)
                        Dim days = CInt(Math.Floor((d.Date - New DateTime(1900, 1, 1)).TotalDays))
                        Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                        If ticks >= 25920000 Then days += 1 : ticks = 0
                        U8(8) : U32(days) : U32(ticks)
                    End If
            End Select
        Next
    End Sub
End Class
