' Stand-in for Microsoft SQL Server, which can't be had on these machines. The program reaches
' its database only through System.Data.SqlClient, so this console program listens on loopback,
' speaks the part of TDS that the client sends (see TdsSession.vb) and runs each statement in
' SQLite through Microsoft.Data.Sqlite.
'
' Usage: SqlServer <database file> [port] [schema script]
' A new database file is created from the schema script (database/SoltaBex.sql by default).
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading

Module Program

    Friend ConnectionString As String
    ' Declared column types, "TABLE.COLUMN" -> "DECIMAL(5, 3)", for typing result columns.
    Friend DeclaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SqlServer <database file> [port] [schema script]")
            Return 2
        End If
        Dim port = If(args.Length > 1, Integer.Parse(args(1)), 1433)
        Dim schema = If(args.Length > 2, args(2), FindSchema())
        Dim isNew = Not File.Exists(args(0))
        ConnectionString = New SqliteConnectionStringBuilder With {.DataSource = args(0), .ForeignKeys = True, .Pooling = False}.ToString()
        If isNew Then CreateDatabase(schema)
        LoadDeclaredTypes()

        Dim listeners As New List(Of TcpListener)
        For Each address In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim listener As New TcpListener(address, port)
                listener.Start()
                listeners.Add(listener)
            Catch ex As SocketException
                Console.Error.WriteLine("not listening on " & address.ToString() & ": " & ex.Message)
            End Try
        Next
        If listeners.Count = 0 Then Return 1
        Console.WriteLine("SQL Server stand-in listening on port " & port & ", database " & args(0))
        For Each listener In listeners
            Dim l = listener
            Dim t As New Thread(Sub() AcceptLoop(l)) With {.IsBackground = True}
            t.Start()
        Next
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

    Private Sub AcceptLoop(listener As TcpListener)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() RunSession(client)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Private Sub RunSession(client As TcpClient)
        Try
            Using client
                Using session As New TdsSession(client.GetStream())
                    session.Run()
                End Using
            End Using
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is EndOfStreamException OrElse TypeOf ex Is SocketException
        End Try
    End Sub

    Private Function FindSchema() As String
        Dim dir = Directory.GetCurrentDirectory()
        Do While dir IsNot Nothing
            Dim candidate = Path.Combine(dir, "database", "SoltaBex.sql")
            If File.Exists(candidate) Then Return candidate
            dir = Path.GetDirectoryName(dir)
        Loop
        Throw New FileNotFoundException("database/SoltaBex.sql not found; give the schema script as the third argument")
    End Function

    Private Sub CreateDatabase(schema As String)
        Dim script = File.ReadAllText(schema)
        Using conn As New SqliteConnection(ConnectionString)
            conn.Open()
            For Each batch In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If batch.Trim() = "" Then Continue For
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = Rewrite(batch)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Sub LoadDeclaredTypes()
        Using conn As New SqliteConnection(ConnectionString)
            conn.Open()
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT m.name, p.name, p.type FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table'"
                Using reader = cmd.ExecuteReader()
                    Do While reader.Read()
                        DeclaredTypes(reader.GetString(0) & "." & reader.GetString(1)) = reader.GetString(2)
                    Loop
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The only T-SQL that SQLite doesn't run as it is: the dbo schema prefixes, SCOPE_IDENTITY()
    ''' and IDENTITY(1,1) key columns (an INTEGER PRIMARY KEY numbers itself in SQLite).
    ''' </summary>
    Friend Function Rewrite(sql As String) As String
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bINT\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)", "INTEGER", RegexOptions.IgnoreCase)
    End Function
End Module
