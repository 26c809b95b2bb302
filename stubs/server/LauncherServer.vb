' Stand-in for the launcher's web server (server list and language API), which cannot be had here.
' It serves the files of a data folder and records the language that each computer reports
' through language_git.php?hwid=..&dil=..
Imports System.Net

Public Class LauncherServer
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly dataFolder As String
    Public ReadOnly Languages As New Concurrent.ConcurrentDictionary(Of String, String)

    Public Sub New(ByVal dataFolder As String, ByVal port As Integer)
        Me.dataFolder = dataFolder
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loop_ As New Threading.Thread(AddressOf Listen)
        loop_.IsBackground = True
        loop_.Start()
    End Sub

    Private Sub Listen()
        While listener.IsListening
            Try
                Serve(listener.GetContext())
            Catch ex As Exception
            End Try
        End While
    End Sub

    Private Sub Serve(ByVal context As HttpListenerContext)
        Dim path As String = context.Request.Url.AbsolutePath
        Dim body As Byte()
        If path.EndsWith("/language_git.php") Then
            Dim hwid As String = context.Request.QueryString("hwid")
            Dim dil As String = context.Request.QueryString("dil")
            Languages(hwid) = dil
            Console.WriteLine("language of " & hwid & ": " & dil)
            body = Text.Encoding.UTF8.GetBytes("OK")
        Else
            Dim file As String = IO.Path.Combine(dataFolder, Uri.UnescapeDataString(path).TrimStart("/"c))
            If Not IO.File.Exists(file) Then
                context.Response.StatusCode = 404
                context.Response.Close()
                Return
            End If
            body = IO.File.ReadAllBytes(file)
        End If
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

    ' Server.exe PORT DATAFOLDER: serves until the process is ended.
    Public Shared Sub Main(ByVal args As String())
        Dim server As New LauncherServer(args(1), CInt(args(0)))
        server.Start()
        Console.WriteLine("serving " & args(1) & " on 127.0.0.1:" & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Class
