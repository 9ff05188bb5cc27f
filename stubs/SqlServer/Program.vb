' Stand-in for Microsoft SQL Server, which can't be had here. It speaks SQL Server's wire protocol (TDS)
' on localhost port 1433, IPv4 and IPv6, a thread per connection, and hands the SQL it gets to SQLite.
' Each database is a SQLite file <database>.db in the data folder, attached as schema dbo.
' Usage: SqlServer <data folder> [<database>.sql ...]
' Each .sql file runs once, at start, on the database named by its file name, when that database's file is new.
Module Program

    Public DataFolder As String

    Sub Main(args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SqlServer <data folder> [<database>.sql ...]")
            Environment.Exit(2)
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        DataFolder = Path.GetFullPath(args(0))
        Directory.CreateDirectory(DataFolder)
        For Each script In args.Skip(1)
            Dim name = Path.GetFileNameWithoutExtension(script)
            If Not File.Exists(DatabasePath(name)) Then
                Using db = OpenDatabase(name), command = db.CreateCommand()
                    command.CommandText = File.ReadAllText(script)
                    command.ExecuteNonQuery()
                End Using
            End If
        Next
        Listen(IPAddress.Loopback)
        Try
            Listen(IPAddress.IPv6Loopback)
        Catch ex As SocketException
            Console.Error.WriteLine("no IPv6 loopback: " & ex.Message)
        End Try
        Console.WriteLine("SQL Server stand-in listening on localhost:1433, data in " & DataFolder)
    End Sub

    Private Sub Listen(address As IPAddress)
        Dim listener As New TcpListener(address, 1433)
        listener.Start()
        Dim acceptor As New Thread(
            Sub()
                Do
                    Dim client = listener.AcceptTcpClient()
                    Dim session As New TdsSession(client)
                    Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
                    worker.Start()
                Loop
            End Sub)
        acceptor.Start()
    End Sub

    Function DatabasePath(name As String) As String
        Return Path.Combine(DataFolder, name & ".db")
    End Function

    ' An in-memory main database with the database's file attached as dbo, so that [dbo].[table] and table both resolve.
    Function OpenDatabase(name As String) As SqliteConnection
        Dim db As New SqliteConnection("Data Source=:memory:;Pooling=False")
        db.Open()
        Using command = db.CreateCommand()
            command.CommandText = "ATTACH DATABASE @path AS dbo"
            command.Parameters.AddWithValue("@path", DatabasePath(name))
            command.ExecuteNonQuery()
        End Using
        Return db
    End Function

End Module
