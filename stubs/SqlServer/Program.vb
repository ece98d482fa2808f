' Stand-in for SQL Server, which can't be had here. It listens on 127.0.0.1 (port 14330 unless the
' first argument names another) and answers what System.Data.SqlClient sends over TDS, handing the
' SQL to SQLite in the file that the login's AttachDbFilename names, taken from the data folder (the
' second argument, else the current folder) when the name is not a full path. A new file gets the
' schema of the Database1.sql that stands beside it.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
    Sub Main(args As String())
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 14330)
        Dim dataFolder = Path.GetFullPath(If(args.Length > 1, args(1), "."))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, dataFolder)
            Dim worker As New Thread(AddressOf session.Serve)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub
End Module
