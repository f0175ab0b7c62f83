Imports System.Net
Imports System.Threading

Public Class EngineTests

    Private Shared Function StartEngine(ByVal data As Byte(), ByVal folder As String, ByVal completed As ManualResetEvent, ByVal progress As List(Of Integer), ByVal paused As Boolean) As Engine
        Dim downloader As New Engine(TestServer.Serve("file" & data.Length & ".bin", data), folder, "setup.bin")
        AddHandler downloader.DownloadComplete, Sub() completed.Set()
        AddHandler downloader.Progress, Sub(value)
                                            SyncLock progress
                                                progress.Add(value)
                                            End SyncLock
                                        End Sub
        If paused Then downloader.PauseDownload()
        downloader.SegmentValue = 4
        Return downloader
    End Function

    <Fact>
    Public Sub SeveralSegmentsGiveTheExactFileAndTheEvents()
        Dim data As Byte() = TestServer.RandomBytes(1000003)
        Dim folder As String = TestServer.NewFolder()
        Dim completed As New ManualResetEvent(False)
        Dim progress As New List(Of Integer)
        Dim downloader As Engine = StartEngine(data, folder, completed, progress, False)

        Assert.True(completed.WaitOne(30000))
        Assert.Equal(data, File.ReadAllBytes(Path.Combine(folder, "setup.bin")))
        Assert.Equal(data.Length, downloader.TotalLength)
        Assert.Equal(data.Length, downloader.DownloadedLength)
        Assert.Equal(100, progress.Max())
        Assert.InRange(progress.Min(), 0, 99)
    End Sub

    <Fact>
    Public Sub PauseHoldsEverySegmentAndResumeFinishesTheExactFile()
        Dim data As Byte() = TestServer.RandomBytes(8000000)
        Dim folder As String = TestServer.NewFolder()
        Dim completed As New ManualResetEvent(False)
        Dim downloader As Engine = StartEngine(data, folder, completed, New List(Of Integer), True)

        Thread.Sleep(500)
        Dim whilePaused As Long = downloader.DownloadedLength
        Assert.False(completed.WaitOne(500))
        Assert.Equal(whilePaused, downloader.DownloadedLength)
        Assert.InRange(whilePaused, 0, data.Length - 1)

        downloader.ResumeDownload()
        Assert.True(completed.WaitOne(30000))
        Assert.Equal(data, File.ReadAllBytes(Path.Combine(folder, "setup.bin")))
        Assert.Equal(data.Length, downloader.DownloadedLength)
    End Sub

    <Fact>
    Public Sub StopEndsTheTransferClosesTheFileAndNeverCompletes()
        Dim folder As String = TestServer.NewFolder()
        Dim completed As New ManualResetEvent(False)
        Dim downloader As Engine = StartEngine(TestServer.RandomBytes(8000000), folder, completed, New List(Of Integer), True)

        Thread.Sleep(300)
        downloader.StopDownload()
        Dim atStop As Long = downloader.DownloadedLength
        Assert.False(completed.WaitOne(1000))
        Assert.Equal(atStop, downloader.DownloadedLength)
        Using New FileStream(Path.Combine(folder, "setup.bin"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingFileGivesWebException()
        Dim folder As String = TestServer.NewFolder()
        Assert.Throws(Of WebException)(Function() New Engine(TestServer.Address & "missing.exe", folder, "missing.exe"))
        Assert.Empty(Directory.GetFiles(folder))
    End Sub
End Class
