' Stand-in for SQL Server, for running and testing Drugstore where no SQL Server can be had.
' It listens on the loopback address, speaks the part of TDS that the program's SqlClient calls use,
' and hands every statement on to a SQLite database file, created from the shipped schema script
' when the file is absent.
' Usage: SqlServerStandIn <database file> <schema script> [port, 1433 by default]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServerStandIn <database file> <schema script> [port]")
            Return 2
        End If
        Dim connectionString As String = New SqliteConnectionStringBuilder With {.DataSource = args(0)}.ToString()
        If Not File.Exists(args(0)) Then
            Using connection As New SqliteConnection(connectionString)
                connection.Open()
                For Each statement As String In SqlTranslator.SplitStatements(File.ReadAllText(args(1)))
                    Using command As SqliteCommand = connection.CreateCommand()
                        command.CommandText = SqlTranslator.Rewrite(statement)
                        command.ExecuteNonQuery()
                    End Using
                Next
            End Using
        End If
        Dim port As Integer = If(args.Length > 2, Integer.Parse(args(2)), 1433)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SqlServerStandIn listening on {0}, database {1}", listener.LocalEndpoint, args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, connectionString)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

End Module
