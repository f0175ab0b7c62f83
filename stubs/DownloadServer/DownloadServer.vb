' Stand-in for the product download server, which can't be had here: serves the files of one
' folder over HTTP on this machine, with their length and byte ranges (206), 404 for a missing
' file, and 200 at its root for the connectivity check.
'   mono DownloadServer.exe FOLDER [PREFIX]      PREFIX defaults to http://localhost:8642/
Imports System.IO
Imports System.Net
Imports System.Threading

Public Module DownloadServer

    Public Sub Main(ByVal args As String())
        Dim prefix As String = If(args.Length > 1, args(1), "http://localhost:8642/")
        Start(args(0), prefix)
        Console.WriteLine("Serving {0} at {1}", Path.GetFullPath(args(0)), prefix)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts serving the folder at the prefix on a background thread, each request on a thread of its own.
    ''' </summary>
    Public Function Start(ByVal folder As String, ByVal prefix As String) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim accept As New Thread(Sub()
                                     While listener.IsListening
                                         Dim context As HttpListenerContext = listener.GetContext()
                                         ThreadPool.QueueUserWorkItem(Sub() Serve(context, folder))
                                     End While
                                 End Sub)
        accept.IsBackground = True
        accept.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal context As HttpListenerContext, ByVal folder As String)
        Dim response As HttpListenerResponse = context.Response
        Try
            Dim name As String = Uri.UnescapeDataString(context.Request.Url.AbsolutePath).TrimStart("/"c)
            Dim file As String = Path.Combine(folder, Path.GetFileName(name))
            If name.Length = 0 Then
                Return
            ElseIf Not IO.File.Exists(file) Then
                response.StatusCode = 404
                Return
            End If
            Using source As New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.Read)
                Dim first As Long = 0
                Dim last As Long = source.Length - 1
                Dim range As String = context.Request.Headers("Range")
                If range IsNot Nothing AndAlso range.StartsWith("bytes=") Then
                    Dim bounds As String() = range.Substring(6).Split("-"c)
                    first = Long.Parse(bounds(0))
                    If bounds(1).Length > 0 Then last = Math.Min(last, Long.Parse(bounds(1)))
                    response.StatusCode = 206
                    response.AddHeader("Content-Range", String.Format("bytes {0}-{1}/{2}", first, last, source.Length))
                End If
                response.AddHeader("Accept-Ranges", "bytes")
                response.ContentLength64 = last - first + 1
                If context.Request.HttpMethod = "HEAD" Then Return
                source.Position = first
                Dim buffer(8191) As Byte
                Dim left As Long = last - first + 1
                While left > 0
                    Dim count As Integer = source.Read(buffer, 0, CInt(Math.Min(buffer.Length, left)))
                    response.OutputStream.Write(buffer, 0, count)
                    left -= count
                End While
            End Using
        Catch ex As HttpListenerException
            ' The client went away, as a stopped download does.
        Catch ex As IOException
        Finally
            response.Close()
        End Try
    End Sub
End Module
