Imports System.Reflection

Public Class FormTests

    <Fact>
    Public Sub Button1OpensTheDownloadProductDialogOverForm1()
        Using main As New Form1()
            main.Show()
            Dim dialogOwner As Form = Nothing
            ' The list is copied first because closing a dialog changes Application.OpenForms
            ' while it is being walked.
            Dim closeDialog As EventHandler = Sub()
                                                  For Each dialog As DownloadProductForm In Application.OpenForms.OfType(Of DownloadProductForm)().ToList()
                                                      dialogOwner = dialog.Owner
                                                      dialog.Close()
                                                  Next
                                              End Sub
            ' Application.Idle is raised by whatever message loop is running, including that of a
            ' dialog opened from the click. The handler therefore closes the dialog and records
            ' its owner.
            AddHandler Application.Idle, closeDialog
            main.Button1.PerformClick()
            ' Idle is a shared event, so the handler is removed before it can touch another test's
            ' forms.
            RemoveHandler Application.Idle, closeDialog
            Assert.Same(main, dialogOwner)
        End Using
    End Sub

    <Theory>
    <InlineData("Dictation Pro", "Windows 7 or Vista", False)>
    <InlineData("video edit magic", "Windows XP or Vista", True)>
    <InlineData("VIDEO EDIT MAGIC EXPRESS", "Windows XP or Vista", True)>
    Public Sub TheHeaderNamesTheCallerAndOnlyTheVideoEditTitlesGetTheAutoMovieCreatorLink(ByVal title As String, ByVal needed As String, ByVal withAutoMovieCreator As Boolean)
        Using dialog As New DownloadProductForm(title)
            ' A control reports Visible as False while its form is not shown, so the dialog is
            ' shown before the links' visibility is checked.
            dialog.Show()
            ' The two video edit titles differ only in case, and both expect the Auto Movie
            ' Creator link.
            Assert.StartsWith(title & " does not work on ", dialog.lblMainHeader.Text)
            Assert.EndsWith("You will need " & needed & ".", dialog.lblMainHeader.Text)
            Assert.Equal(withAutoMovieCreator, dialog.lnklblAMC.Visible)
            Assert.Equal(withAutoMovieCreator, dialog.lblVideoEditProduct.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AProductLinkDownloadsItsSetupRunsItAndClosesWhenItExits()
        Dim setup As Byte() = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup.exe"))
        ' The server address comes from the same config setting that JalvaDorModule uses. Serving
        ' the stub setup as MSRSetup.exe therefore matches the link that the MSR product builds.
        TestServer.Serve("MSRSetup.exe", setup)
        Dim downloaded As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "MSRSetup.exe")
        ' The old copy is deleted first, so a file left by an earlier run can't make the check
        ' pass.
        File.Delete(downloaded)

        ' OnClick is protected on Control, so it is invoked through reflection to raise the link's
        ' Click as a user's click would.
        Using dialog As New DownloadProductForm()
            ' Returns once the download dialog has closed, which it does only after the setup has exited.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog.lnklblMSR, {EventArgs.Empty})
        End Using

        ' The file is deleted on closing unless the setup was started.
        Assert.Equal(setup, File.ReadAllBytes(downloaded))
        File.Delete(downloaded)
    End Sub

    <Fact>
    Public Sub ASetupMissingFromTheServerShowsAMessageAndClosesTheDialog()
        Using downloader As New ProductDownloaderForm()
            ' DownloadProduct is private, so reflection calls it with an address the server
            ' answers with 404 and a destination inside a fresh folder.
            GetType(ProductDownloaderForm).GetMethod("DownloadProduct", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(downloader, {TestServer.Address & "MissingSetup.exe", Path.Combine(TestServer.NewFolder(), "MissingSetup.exe"), "Download", "Missing"})
            downloader.Show()
            Dim message As Form = Nothing
            Dim closeMessage As EventHandler = Sub()
                                                   ' Every open form other than the downloader is taken
                                                   ' to be the message, and it is closed so that the
                                                   ' call below can return.
                                                   For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot downloader).ToList()
                                                       message = box
                                                       box.Close()
                                                   Next
                                               End Sub
            AddHandler Application.Idle, closeMessage
            ' What the download's timer runs a second after Load, called here so that an exception fails the test.
            GetType(ProductDownloaderForm).GetMethod("_startDownload_Elapsed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(downloader, {Nothing, Nothing})
            RemoveHandler Application.Idle, closeMessage
            Assert.NotNull(message)
            ' The failed download must both show a message and hide the downloader.
            Assert.False(downloader.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GetDomainTakesTheHostOutOfAnAddress()
        ' GetDomain drops the scheme and path but keeps a port. An address without a scheme gives
        ' the same host, and an empty string gives Nothing.
        Assert.Equal("host.test", ProductDownloaderForm.GetDomain("http://host.test/setup/MSRSetup.exe"))
        Assert.Equal("host.test", ProductDownloaderForm.GetDomain("http://host.test"))
        Assert.Equal("host.test:8443", ProductDownloaderForm.GetDomain("https://host.test:8443/MSRSetup.exe"))
        Assert.Equal("host.test", ProductDownloaderForm.GetDomain("https://host.test"))
        Assert.Equal("host.test", ProductDownloaderForm.GetDomain("host.test/MSRSetup.exe"))
        Assert.Equal("host.test", ProductDownloaderForm.GetDomain("host.test"))
        Assert.Null(ProductDownloaderForm.GetDomain(""))
    End Sub

    ''' <summary>
    ''' CheckTemporaryFolderCheck is a private instance method, so a throwaway form is created to
    ''' call it.
    ''' </summary>
    Private Shared Function CheckTemporaryFolder(ByVal folder As String) As String
        Using downloader As New ProductDownloaderForm()
            Return CStr(GetType(ProductDownloaderForm).GetMethod("CheckTemporaryFolderCheck", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(downloader, {folder}))
        End Using
    End Function

    <Fact>
    Public Sub AWritableTemporaryFolderPassesAndKeepsNoProbeFile()
        Dim folder As String = TestServer.NewFolder()
        ' An empty string means the folder passed. Because the folder is left empty, any probe
        ' file the check writes is removed again.
        Assert.Equal(String.Empty, CheckTemporaryFolder(folder))
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub

    <Fact>
    Public Sub ATemporaryFolderOverThePathLengthLimitIsRefused()
        ' The 230-character name added to the temporary path goes past the path length limit. The
        ' result begins with the framework's PathTooLongException message.
        Dim folder As String = Path.Combine(TestServer.NewFolder(), New String("a"c, 230))
        Assert.StartsWith("The specified path, file name or both are too long.", CheckTemporaryFolder(folder))
    End Sub

    <Fact>
    Public Sub AFolderThatCanBeNeitherReadNorWrittenIsRefused()
        Dim notAFolder As String = Path.Combine(TestServer.NewFolder(), "file.txt")
        File.WriteAllText(notAFolder, "")
        ' A file given as the folder makes the check return the framework's
        ' UnauthorizedAccessException message for that path.
        Assert.Equal("Access to the path '" & notAFolder & "' is denied.", CheckTemporaryFolder(notAFolder))
    End Sub
End Class
