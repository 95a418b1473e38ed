' Stand-in for the install and update download servers, which can't be had here: an HTTP server
' on 127.0.0.1 that answers GET with the file under its data folder at the URL's path, whatever
' the host in the request, and 404 for anything else. The program reaches it through http_proxy.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class FileServer

    Private ReadOnly Root As String
    Private ReadOnly Listener As TcpListener

    Public Sub New(ByVal DataFolder As String, ByVal Port As Integer)
        Root = Path.GetFullPath(DataFolder).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        Listener = New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Dim Worker As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        Worker.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub AcceptLoop()
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Try
                    Answer(Client.GetStream())
                Catch Ex As IOException
                    'the client went away; serve the next one
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal Stream As NetworkStream)
        Dim Reader As New StreamReader(Stream, Encoding.ASCII)
        Dim RequestLine As String = Reader.ReadLine()
        If RequestLine Is Nothing Then Return
        Dim Request As String() = RequestLine.Split(" "c)
        Do While Reader.ReadLine() <> ""
        Loop
        'a request through a proxy names the whole URL: keep its path alone
        Dim Target As String = Request(1)
        If Target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then
            Dim PathStart As Integer = Target.IndexOf("/"c, "http://".Length)
            Target = If(PathStart < 0, "/", Target.Substring(PathStart))
        End If
        Dim FilePath As String = Path.GetFullPath(Root & Uri.UnescapeDataString(Target.Split("?"c)(0)).TrimStart("/"c))
        Dim Found As Boolean = Request(0) = "GET" AndAlso FilePath.StartsWith(Root, StringComparison.Ordinal) AndAlso File.Exists(FilePath)
        Dim Body As Byte() = If(Found, File.ReadAllBytes(FilePath), Encoding.ASCII.GetBytes("Not Found"))
        Dim Head As Byte() = Encoding.ASCII.GetBytes(
            "HTTP/1.1 " & If(Found, "200 OK", "404 Not Found") & vbCrLf &
            "Content-Type: application/octet-stream" & vbCrLf &
            "Content-Length: " & Body.Length & vbCrLf &
            "Connection: close" & vbCrLf & vbCrLf)
        Stream.Write(Head, 0, Head.Length)
        Stream.Write(Body, 0, Body.Length)
    End Sub

End Class

Module Program

    ''' <summary>UpdateServer.exe [port [data folder]]: serves until it is stopped.</summary>
    Sub Main(ByVal Args As String())
        Dim Port As Integer = If(Args.Length > 0, CInt(Args(0)), 8080)
        Dim DataFolder As String = If(Args.Length > 1, Args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"))
        Dim Server As New FileServer(DataFolder, Port)
        Console.WriteLine("Serving " & DataFolder & " on 127.0.0.1:" & Server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
