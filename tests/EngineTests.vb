Imports System.Net
Imports System.Threading

''' <summary>
''' Each test runs on a fresh instance, so the folder, the completion event and the progress list
''' never carry over from another test.
''' </summary>
Public Class EngineTests

    Private ReadOnly _folder As String = TestServer.NewFolder()
    Private ReadOnly _completed As New ManualResetEvent(False)
    ''' <summary>
    ''' Progress is raised on each segment's own thread, so the handler adds to this list only under
    ''' a lock.
    ''' </summary>
    Private ReadOnly _progress As New List(Of Integer)

    Private Function StartEngine(ByVal data As Byte(), ByVal paused As Boolean) As Engine
        ' The served name carries the length, and RandomBytes seeds on the length, so two tests
        ' that ask for the same size write identical bytes under one name.
        Dim downloader As New Engine(TestServer.Serve("file" & data.Length & ".bin", data), _folder, "setup.bin")
        AddHandler downloader.DownloadComplete, Sub() _completed.Set()
        AddHandler downloader.Progress, Sub(value)
                                            SyncLock _progress
                                                _progress.Add(value)
                                            End SyncLock
                                        End Sub
        ' Pausing before the segments start makes each segment write at most one 8192-byte block
        ' before it waits on the reset event.
        If paused Then downloader.PauseDownload()
        downloader.SegmentValue = 4
        Return downloader
    End Function

    Private ReadOnly Property Downloaded As Byte()
        Get
            ' The engine holds the file open for writing until the last segment closes it. That
            ' happens before DownloadComplete, so this reads only after completion.
            Return File.ReadAllBytes(Path.Combine(_folder, "setup.bin"))
        End Get
    End Property

    <Fact>
    Public Sub SeveralSegmentsGiveTheExactFileAndTheEvents()
        Dim data As Byte() = TestServer.RandomBytes(1000003)
        Dim downloader As Engine = StartEngine(data, False)

        Assert.True(_completed.WaitOne(30000))
        Assert.Equal(data, Downloaded)
        Assert.Equal(data.Length, downloader.TotalLength)
        Assert.Equal(data.Length, downloader.DownloadedLength)
        ' The last block brings the total to TotalLength, so the last value is 1000003 * 100 \
        ' 1000003 = 100.
        Assert.Equal(100, _progress.Max())
        Assert.InRange(_progress.Min(), 0, 99)
    End Sub

    <Fact>
    Public Sub PauseHoldsEverySegmentAndResumeFinishesTheExactFile()
        Dim data As Byte() = TestServer.RandomBytes(8000000)
        Dim downloader As Engine = StartEngine(data, True)

        Thread.Sleep(500)
        Dim whilePaused As Long = downloader.DownloadedLength
        Assert.False(_completed.WaitOne(500))
        Assert.Equal(whilePaused, downloader.DownloadedLength)
        ' While paused, four segments can write at most 4 * 8192 bytes, well under the file's
        ' length.
        Assert.InRange(whilePaused, 0, data.Length - 1)

        downloader.ResumeDownload()
        Assert.True(_completed.WaitOne(30000))
        Assert.Equal(data, Downloaded)
        Assert.Equal(data.Length, downloader.DownloadedLength)
    End Sub

    <Fact>
    Public Sub StopEndsTheTransferClosesTheFileAndNeverCompletes()
        Dim downloader As Engine = StartEngine(TestServer.RandomBytes(8000000), True)

        Thread.Sleep(300)
        downloader.StopDownload()
        Dim atStop As Long = downloader.DownloadedLength
        ' After the stop, any segment that reads another block finds _stopped set and returns
        ' before it counts the block, so neither the length nor completion changes.
        Assert.False(_completed.WaitOne(1000))
        Assert.Equal(atStop, downloader.DownloadedLength)
        ' Opening with FileShare.None succeeds only if no other handle is open, which shows that
        ' StopDownload closed the target.
        Using New FileStream(Path.Combine(_folder, "setup.bin"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingFileGivesWebException()
        ' The HEAD request answers 404, so GetResponse throws before the target file is created,
        ' and the folder stays empty.
        Assert.Throws(Of WebException)(Function() New Engine(TestServer.Address & "missing.exe", _folder, "missing.exe"))
        Assert.Empty(Directory.GetFiles(_folder))
    End Sub
End Class
