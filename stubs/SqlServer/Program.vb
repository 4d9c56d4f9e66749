' Stand-in for SQL Server (which cannot be had here): listens on a local port, speaks as much of
' the TDS 7.4 protocol as the program's SqlClient uses, and hands every call to MariaDB through
' MySqlConnector. It knows no table or procedure of the program: it is a protocol bridge.
' Usage: SqlServer [port] [MariaDB connection string without user, password and database]
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim mariaDb As String = If(args.Length > 1, args(1), "Server=/run/mysqld/mysqld.sock;Protocol=Unix")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Call New TdsSession(client, mariaDb).Run())
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub
End Module
