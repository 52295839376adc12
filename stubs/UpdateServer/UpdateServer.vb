' UpdateServer: a stand-in for the update hosts that the program downloads from (Update.dat,
' News.dat, Repeat.dat, SmartMark6.zip). Those hosts can't be reached here, so this small server
' listens on 127.0.0.1 as the HTTP proxy that the program's own proxy setting points at
' (HKLM\SOFTWARE\SmartMark6: enableproxy = y, proxyhost, proxyport). It answers each requested
' URL with the file of the same path from the folder it is given, whatever the host
' (http://any.host/News.dat gives FOLDER/News.dat), sends the file's time as Last-Modified, and
' answers 404 when there is no such file. It holds no data of its own: the files come from the
' user or the test.
' Usage: mono UpdateServer.exe FOLDER [PORT] [/setproxy]
'   PORT 0 or none takes a free port. /setproxy writes the program's proxy setting for this port.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class ProxyServer
    Private ReadOnly folder As String
    Private ReadOnly listener As TcpListener

    Public Sub New(ByVal folder As String, ByVal port As Integer)
        Me.folder = Path.GetFullPath(folder)
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Serve()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                ' Stop closes the listener, which ends the wait.
                Exit Do
            End Try
            Try
                Answer(client.GetStream())
            Catch ex As IOException
                ' The program gave up on the request; the next one is served as usual.
            Finally
                client.Close()
            End Try
        Loop
    End Sub

    ' One request per connection: a proxy request names an absolute URL ("GET http://host/path
    ' HTTP/1.1"); its headers are read and ignored, and the connection is closed after the answer.
    Private Sub Answer(ByVal stream As NetworkStream)
        stream.ReadTimeout = 10000
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        Do While Not String.IsNullOrEmpty(reader.ReadLine())
        Loop
        If requestLine Is Nothing Then Exit Sub

        Dim parts() As String = requestLine.Split(" "c)
        Dim status As String = "404 Not Found"
        Dim body() As Byte = New Byte() {}
        Dim lastModified As String = ""
        Dim target As Uri = Nothing
        If parts.Length = 3 AndAlso Uri.TryCreate(New Uri("http://localhost/"), parts(1), target) Then
            Dim fileName As String = Path.GetFullPath(Path.Combine(folder, Uri.UnescapeDataString(target.AbsolutePath).TrimStart("/"c)))
            If fileName.StartsWith(folder & Path.DirectorySeparatorChar) AndAlso File.Exists(fileName) Then
                status = "200 OK"
                body = File.ReadAllBytes(fileName)
                lastModified = "Last-Modified: " & File.GetLastWriteTimeUtc(fileName).ToString("R") & vbCrLf
            End If
        End If
        Console.WriteLine(requestLine & " -> " & status)

        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & _
            "Content-Length: " & body.Length & vbCrLf & lastModified & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        If parts(0) <> "HEAD" Then stream.Write(body, 0, body.Length)
    End Sub
End Class

Module Program
    Sub Main(ByVal args() As String)
        If args.Length < 1 OrElse Not Directory.Exists(args(0)) Then
            Console.Error.WriteLine("Usage: mono UpdateServer.exe FOLDER [PORT] [/setproxy]")
            Environment.Exit(2)
        End If
        Dim port As Integer = 0
        If args.Length > 1 AndAlso IsNumeric(args(1)) Then port = CInt(args(1))
        Dim server As New ProxyServer(args(0), port)

        If Array.IndexOf(args, "/setproxy") >= 0 Then
            ' The same key and values that frmSetting writes and loadSetting reads.
            Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\SmartMark6")
            key.SetValue("enableproxy", "y")
            key.SetValue("proxyhost", "127.0.0.1")
            key.SetValue("proxyport", CStr(server.Port))
            key.Close()
        End If

        Console.WriteLine("UpdateServer: HTTP proxy on 127.0.0.1:" & server.Port & ", serving " & Path.GetFullPath(args(0)))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
