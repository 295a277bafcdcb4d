' Stand-in for the maker's update page, which can't be had here. oziTarget's "Check for Updates"
' asks the address in the setting UpdateURL for the latest version number and compares it with its
' own. This server listens on 127.0.0.1 only and answers every GET with the first line of the
' version file it is given, as plain text (for example "5.14.2.0"). The file is read again for
' each request, so editing it changes the answer at once; while it can't be read, the answer is
' 404. Tests start it in-process (New, Start, [Stop]); a user runs UpdateServer.exe.

Public Class UpdateServer
    Private ReadOnly listener As New Net.HttpListener
    Private ReadOnly versionFile As String

    Public Sub New(ByVal port As Integer, ByVal versionFile As String)
        Me.versionFile = versionFile
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Answer(ByVal ar As IAsyncResult)
        Dim context As Net.HttpListenerContext
        Try
            context = listener.EndGetContext(ar)
        Catch ex As Exception
            ' The listener was stopped.
            Exit Sub
        End Try
        listener.BeginGetContext(AddressOf Answer, Nothing)
        Dim body() As Byte = {}
        Try
            body = Text.Encoding.ASCII.GetBytes(IO.File.ReadAllLines(versionFile)(0).Trim)
        Catch ex As Exception
            context.Response.StatusCode = 404
        End Try
        context.Response.ContentType = "text/plain"
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' UpdateServer.exe versionfile [port]: serves until Enter is pressed (port 8085 by default).
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        If args.Length < 1 Then
            Console.WriteLine("Usage: UpdateServer.exe <version file> [port]")
            Exit Sub
        End If
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 8085)
        Dim server As New UpdateServer(port, IO.Path.GetFullPath(args(0)))
        server.Start()
        Console.WriteLine("Answering http://127.0.0.1:" & port & "/ with the version in " & IO.Path.GetFullPath(args(0)) & ". Press Enter to stop.")
        Console.ReadLine()
        server.Stop()
    End Sub
End Class
