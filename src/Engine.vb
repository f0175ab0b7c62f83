Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' Downloads one file in segments: each byte range is fetched on a background thread of its own
''' and written at its offset of the one target file.
''' </summary>
Public Class Engine

    Private ReadOnly _link As String
    Private ReadOnly _acceptsRanges As Boolean
    Private ReadOnly _target As FileStream
    ''' <summary>
    ''' Reset while paused: each segment waits on it after every block it writes.
    ''' </summary>
    Private ReadOnly _running As New ManualResetEvent(True)
    Private _downloadedLength As Long
    Private _segmentsLeft As Integer
    Private _stopped As Boolean

    Public Event Progress(ByVal value As Integer)
    Public Event DownloadComplete()

    ''' <summary>
    ''' Asks the server for the file's length and creates the target file.
    ''' </summary>
    ''' <exception cref="WebException">The server can't be reached or answers an error.</exception>
    ''' <exception cref="UnauthorizedAccessException">The target file can't be written.</exception>
    Public Sub New(ByVal link As String, ByVal folder As String, ByVal fileName As String)
        _link = link
        Dim request As WebRequest = WebRequest.Create(link)
        request.Method = "HEAD"
        Using response As WebResponse = request.GetResponse()
            TotalLength = response.ContentLength
            _acceptsRanges = String.Equals(response.Headers(HttpResponseHeader.AcceptRanges), "bytes", StringComparison.OrdinalIgnoreCase)
        End Using
        _target = New FileStream(Path.Combine(folder, fileName), FileMode.Create, FileAccess.Write, FileShare.Read)
    End Sub

    Public ReadOnly Property TotalLength As Long

    Public ReadOnly Property DownloadedLength As Long
        Get
            Return Interlocked.Read(_downloadedLength)
        End Get
    End Property

    ''' <summary>
    ''' Splits the file into this many byte ranges, one if the server serves no ranges, and starts
    ''' fetching them.
    ''' </summary>
    Public WriteOnly Property SegmentValue As Integer
        Set(ByVal value As Integer)
            Dim count As Long = If(_acceptsRanges, Math.Max(1, Math.Min(value, TotalLength)), 1)
            Dim segmentLength As Long = TotalLength \ count
            _segmentsLeft = CInt(count)
            For i As Long = 0 To count - 1
                Dim worker As New Thread(AddressOf DownloadSegment)
                worker.IsBackground = True
                worker.Start(New Long() {i * segmentLength, If(i = count - 1, TotalLength, (i + 1) * segmentLength) - 1})
            Next
        End Set
    End Property

    Public Sub PauseDownload()
        _running.Reset()
    End Sub

    Public Sub ResumeDownload()
        _running.Set()
    End Sub

    ''' <summary>
    ''' Ends the transfer and closes the file; no DownloadComplete follows.
    ''' </summary>
    Public Sub StopDownload()
        SyncLock _target
            _stopped = True
            _target.Close()
        End SyncLock
        _running.Set()
    End Sub

    ''' <param name="state">The first and last byte of the segment.</param>
    Private Sub DownloadSegment(ByVal state As Object)
        Dim bounds As Long() = CType(state, Long())
        Dim position As Long = bounds(0)
        Dim request As HttpWebRequest = CType(WebRequest.Create(_link), HttpWebRequest)
        If bounds(1) - bounds(0) + 1 < TotalLength Then
            request.AddRange(bounds(0), bounds(1))
        End If
        Try
            Using response As WebResponse = request.GetResponse(), stream As Stream = response.GetResponseStream()
                Dim buffer(8191) As Byte
                Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                While count > 0
                    SyncLock _target
                        If _stopped Then
                            Return
                        End If
                        _target.Position = position
                        _target.Write(buffer, 0, count)
                    End SyncLock
                    position += count
                    RaiseEvent Progress(CInt(Interlocked.Add(_downloadedLength, count) * 100 \ TotalLength))
                    _running.WaitOne()
                    count = stream.Read(buffer, 0, buffer.Length)
                End While
            End Using
        Catch ex As WebException
            ' The segment is lost with its connection: the transfer stalls and can be stopped.
            Return
        Catch ex As IOException
            Return
        End Try

        If Interlocked.Decrement(_segmentsLeft) = 0 Then
            SyncLock _target
                If _stopped Then
                    Return
                End If
                _target.Close()
            End SyncLock
            RaiseEvent DownloadComplete()
        End If
    End Sub
End Class
