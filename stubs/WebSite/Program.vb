' Stand-in for the maker's web site, which can't be had here. The program reaches it as a web
' proxy (the http_proxy variable) on 127.0.0.1 (port 18080 unless the first argument names
' another): whatever the host, it answers GET with the file of the address's last part from the
' pages folder (the second argument, else ./pages), or 404 when there is none.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 18080)
        Dim pages = Path.GetFullPath(If(args.Length > 1, args(1), "pages"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Web site stand-in listening on 127.0.0.1:" & port & ", serving " & pages)
        Do
            Using client = listener.AcceptTcpClient()
                Dim stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim request = reader.ReadLine()
                Do
                    Dim header = reader.ReadLine()
                    If String.IsNullOrEmpty(header) Then Exit Do
                Loop
                Dim address = If(request, "").Split(" "c)
                Dim name = If(address.Length > 1, address(1).Split("?"c)(0).TrimEnd("/"c), "")
                name = name.Substring(name.LastIndexOf("/"c) + 1)
                Dim file = Path.Combine(pages, name)
                Dim body As Byte()
                Dim status As String
                If name <> "" AndAlso IO.File.Exists(file) Then
                    body = IO.File.ReadAllBytes(file)
                    status = "200 OK"
                Else
                    body = Encoding.ASCII.GetBytes("Not found")
                    status = "404 Not Found"
                End If
                Console.WriteLine(request & " -> " & status)
                Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/html" & vbCrLf &
                                                   "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub
End Module
