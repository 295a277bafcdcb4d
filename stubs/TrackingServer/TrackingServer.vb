' Stand-in for the live-tracking web server that oziTarget sends its position to (the setting
' OTL_url), which can't be had here. It listens on 127.0.0.1 only and answers every request with
' 200 "OK". What arrived is kept: each request's URL-encoded values (its query) as one line, in
' Received, on the console and, when a file is named, at the end of that file.
' Run: mono TrackingServer.exe [port] [file]   (defaults 8765 and received.txt); Enter stops it.
Imports System.Net

Public Class TrackingServer
    Implements IDisposable

    ''' <summary>
    ''' The address to put in OTL_url: http://127.0.0.1:port/track/
    ''' </summary>
    Public ReadOnly Url As String
    ''' <summary>
    ''' Each request's query, in the order they arrived. Lock it while reading.
    ''' </summary>
    Public ReadOnly Received As New List(Of String)
    Private ReadOnly listener As New HttpListener
    Private ReadOnly file As String

    Public Sub New(port As Integer, Optional file As String = Nothing)
        Url = "http://127.0.0.1:" & port & "/track/"
        Me.file = file
        listener.Prefixes.Add(Url)
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    Private Sub Answer(ar As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = listener.EndGetContext(ar)
        Catch ex As Exception
            ' The listener was closed.
            Exit Sub
        End Try
        listener.BeginGetContext(AddressOf Answer, Nothing)
        Dim line As String = context.Request.Url.Query.TrimStart("?"c)
        SyncLock Received
            Received.Add(line)
            If file IsNot Nothing Then IO.File.AppendAllText(file, line & Environment.NewLine)
        End SyncLock
        Console.WriteLine(line)
        Dim ok() As Byte = Text.Encoding.ASCII.GetBytes("OK")
        context.Response.ContentLength64 = ok.Length
        context.Response.OutputStream.Write(ok, 0, ok.Length)
        context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

    Public Shared Sub Main(args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8765)
        Using server As New TrackingServer(port, If(args.Length > 1, args(1), "received.txt"))
            Console.WriteLine("Tracking stand-in at " & server.Url & " (Enter stops it)")
            Console.ReadLine()
        End Using
    End Sub
End Class
