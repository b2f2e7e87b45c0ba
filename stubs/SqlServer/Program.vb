' Stand-in for Microsoft SQL Server: a TDS listener on 127.0.0.1 over a SQLite database file.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    ' Connection string of the SQLite database file.
    Public DbConnection As String
    ' Declared type of every column, by "table.column", as written in the schema (e.g. "nvarchar(40)").
    Public DeclaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ' Usage: SqlServer [port] [database file or folder]
    ' Defaults: port 51433, EvvaRix.db beside the program. A new database file gets the schema Contacts.sql.
    Function Main(args As String()) As Integer
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 51433)
        Dim dbFile = If(args.Length > 1, args(1), AppContext.BaseDirectory)
        If Directory.Exists(dbFile) Then dbFile = Path.Combine(dbFile, "EvvaRix.db")
        dbFile = Path.GetFullPath(dbFile)
        DbConnection = New SqliteConnectionStringBuilder With {.DataSource = dbFile, .DefaultTimeout = 30}.ToString()
        Dim isNew = Not File.Exists(dbFile)

        Using db As New SqliteConnection(DbConnection)
            db.Open()
            Using cmd = db.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL"
                cmd.ExecuteNonQuery()
                If isNew Then
                    cmd.CommandText = SqlText.SchemaToSqlite(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Contacts.sql")))
                    cmd.ExecuteNonQuery()
                End If
            End Using
            ReadDeclaredTypes(db)
        End Using

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SqlServer listening on 127.0.0.1:" & port & ", database " & dbFile)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Session(client).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Sub ReadDeclaredTypes(db As SqliteConnection)
        Dim tables As New List(Of String)
        Using cmd = db.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table'"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    tables.Add(r.GetString(0))
                End While
            End Using
            For Each t In tables
                cmd.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@t", t)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        DeclaredTypes(t & "." & r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            Next
        End Using
    End Sub
End Module
