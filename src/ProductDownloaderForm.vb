Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Timers
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Security

''' <summary>
''' Downloads one product file into a temporary folder inside a modal dialog, shows its progress,
''' then runs the file and closes when the launched process exits. LaunchProduct first validates the
''' folder with CheckTemporaryFolderCheck, asking for another folder until one passes, and
''' DownloadProduct prepares the labels and paths before ShowDialog. Loading the form calls
''' InitailizeDownload, whose one-shot timer builds the Engine off the UI thread. Engine events feed
''' _progress and Completed, while Timer1 redraws progress, rate and time left from these shared
''' fields. Completed launches the file and sets _setupTaken, which makes FormClosing refuse to
''' close until ExitedFile clears it; any other close stops the engine and deletes a file that was
''' never launched.
''' </summary>
Public Class ProductDownloaderForm


    ''' <summary>
    ''' Constructor initializes the form
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Both panels are painted by PaintGradient, each with its own cached brush and rectangle
        ' fields declared below.
        AddHandler pnlHeader.Paint, AddressOf pnlHeader_Paint
        AddHandler pnlBottom.Paint, AddressOf pnlBottom_Paint
    End Sub


    ''' <summary>
    ''' Each brush is reused across paints, and each rectangle records the client area its brush was
    ''' built for.
    ''' </summary>
    Private _pnlBottomBrush As LinearGradientBrush
    Private _pnlBottomRect As Rectangle
    Private _pnlHeaderBrush As LinearGradientBrush
    Private _pnlHeaderRect As Rectangle

    Private Sub pnlHeader_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        PaintGradient(pnlHeader, e, _pnlHeaderBrush, _pnlHeaderRect, Color.White, Color.LightSteelBlue)
    End Sub

    Private Sub pnlBottom_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        PaintGradient(pnlBottom, e, _pnlBottomBrush, _pnlBottomRect, Color.LightSteelBlue, Color.White)
    End Sub

    ''' <summary>
    ''' Fills a panel with a vertical gradient, making its brush anew when the panel's size changes.
    ''' </summary>
    Private Shared Sub PaintGradient(ByVal pnl As Panel, ByVal e As PaintEventArgs, ByRef brush As LinearGradientBrush, ByRef rect As Rectangle, ByVal topColor As Color, ByVal bottomColor As Color)
        ' ByRef lets the shared method write the new brush and rectangle back into the form's
        ' fields, so each panel keeps its own cache between paints.
        If brush Is Nothing OrElse rect <> pnl.ClientRectangle Then
            rect = pnl.ClientRectangle
            brush = New LinearGradientBrush(rect, topColor, bottomColor, LinearGradientMode.Vertical)
        End If
        e.Graphics.FillRectangle(brush, rect)
    End Sub

    ''' <summary>
    ''' Created in _startDownload_Elapsed and Nothing until then, which Timer1_Tick and FormClosing
    ''' check before use.
    ''' </summary>
    Private downloader As Engine
    Private _shouldRunAfterDownload As Boolean
    Private _filenameToSave As String
    Private _linkToDownload As String
    Private _downloadString As String
    ''' <summary>
    ''' _setupTaken is True only while the launched file's process runs, and it makes FormClosing
    ''' cancel. _setupLaunched stays True afterwards, so the launched file is not deleted on close.
    ''' </summary>
    Private _setupTaken As Boolean
    Private _setupLaunched As Boolean
    Private processToStart As Process
    ''' <summary>
    ''' Set True only in ExitedFile, after the launched process exits, so a caller can read it once
    ''' ShowDialog returns.
    ''' </summary>
    Public VoiceDownloaded As Boolean

    Private Const DOWNLOADER_TITLE As String = "Download"
    ''' <summary>
    ''' Starting folder used by LaunchProduct; on each call the user may replace it through the
    ''' folder browser.
    ''' </summary>
    Private TEMP_DOWNLOAD_PATH As String = My.Computer.FileSystem.SpecialDirectories.Temp

    ''' <summary>
    ''' Method to download any Products
    ''' </summary>
    ''' <param name="linkToDownload">contains the Link of the Product to be download</param>
    ''' <param name="fullPathToSave">contains the Path of the Product to be downloaded</param>
    ''' <param name="titleForDownload">contains the String for the Title of the form and the status message</param>
    ''' <param name="headerForDownload">contains the String for the Header of the form</param>
    Private Sub DownloadProduct(ByVal linkToDownload As String, ByVal fullPathToSave As String, ByVal titleForDownload As String, ByVal headerForDownload As String)
        ' Initalize shows the run-or-save pair of panels; when the form loads, InitailizeDownload
        ' swaps in the progress pair.
        pnlDownloadProgress.BackColor = Color.Snow
        pnlRunOrSave.BackColor = Color.Snow
        pnlConnectionError.BackColor = Color.Snow
        Initalize()
        Text = titleForDownload
        lblHeader.Text = headerForDownload
        _filenameToSave = fullPathToSave
        _linkToDownload = linkToDownload
        pbxAppIcon.Image = My.Resources.Download_32
        ' Must follow the assignment of _filenameToSave, because the status text is built from its
        ' file name.
        ComputeDownloadString()
        ' Resume stays hidden until a pause shows it.
        btnResume.Hide()
    End Sub

    ''' <summary>
    ''' Launches Product
    ''' </summary>
    ''' <param name="productName">Name of the product</param>
    ''' <param name="downloadLink">Download link</param>
    Public Sub LaunchProduct(ByVal productName As String, ByVal downloadLink As String, ByVal totalSegment As Integer)
        ' Loops until CheckTemporaryFolderCheck returns an empty string, which means the folder
        ' passed every check. Each non-empty result is shown to the user, who picks another
        ' folder; cancelling the browser abandons the launch without showing the form.
        Dim folderToSave As String = TEMP_DOWNLOAD_PATH
        Dim checkTempFolder As String = CheckTemporaryFolderCheck(folderToSave)
        While (Not String.IsNullOrEmpty(checkTempFolder))

            MsgBox(checkTempFolder, MsgBoxStyle.Information, "Select Temporary Location")
            fbdFolderToSave.SelectedPath = folderToSave
            If fbdFolderToSave.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            folderToSave = fbdFolderToSave.SelectedPath
            checkTempFolder = CheckTemporaryFolderCheck(folderToSave)

        End While

        ' The saved file takes the last segment of the link, e.g. a link ending in "/setup.exe"
        ' saves as setup.exe in the chosen folder.
        Dim fullPathToSave As String = Path.Combine(folderToSave, Path.GetFileName(downloadLink))

        DownloadProduct(downloadLink, fullPathToSave, DOWNLOADER_TITLE, productName)
        ' The incremented count is handed to the Engine as SegmentValue when the download starts,
        ' e.g. totalSegment 3 becomes 4.
        totalSegment += 1
        SegmentValue = totalSegment
        ' Blocks until the dialog closes: after the launched process exits, or on stop, cancel or
        ' a failed start.
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Launches Product's setup file if it exists
    ''' </summary>
    Private Sub LaunchFile()
        ' If the file is missing, nothing is launched and _setupTaken stays False, so the CloseMe
        ' that follows in Completed closes the form at once.
        If File.Exists(_filenameToSave) Then
            ' Both flags are set before Process.Start, so FormClosing, reached through Completed's
            ' CloseMe, is cancelled and the file is not deleted.
            _setupTaken = True
            _setupLaunched = True
            processToStart = Process.Start(_filenameToSave)
            ' Without EnableRaisingEvents the process does not raise Exited, so ExitedFile would
            ' not run and the form would stay open.
            processToStart.EnableRaisingEvents = True
            AddHandler processToStart.Exited, AddressOf ExitedFile
            ' Passing False disables pause, stop and the cancel panel and restores the default
            ' cursor while the setup runs.
            EnableDisableCloseButton(False)
        End If
    End Sub
    ''' <summary>
    ''' Method Enables or Disables close button of Form
    ''' </summary>
    ''' <param name="enable">enables or disables</param>
    ''' <param name="onlyCloseButton">boolean value setting </param>
    Public Delegate Sub DEnableDisableCloseButton(ByVal enable As Boolean, ByVal onlyCloseButton As Boolean)
    ''' <summary>
    ''' Re-enters itself on the UI thread when called from another thread, such as the Exited
    ''' handler. True re-enables stop and the cancel panel with a wait cursor but leaves pause
    ''' disabled. False disables pause, stop and the cancel panel.
    ''' </summary>
    Public Sub EnableDisableCloseButton(ByVal enable As Boolean, Optional ByVal onlyCloseButton As Boolean = False)
        If InvokeRequired Then
            Invoke(New DEnableDisableCloseButton(AddressOf EnableDisableCloseButton), enable, onlyCloseButton)
        Else
            If enable Then
                If Not onlyCloseButton Then
                    btnStopDownload.Enabled = True
                    pnlCancelDownload.Enabled = True
                    Me.Cursor = Cursors.WaitCursor
                End If
            Else

                If Not onlyCloseButton Then
                    Me.Cursor = Cursors.Default
                    btnPauseDownload.Enabled = False
                    btnStopDownload.Enabled = False
                    pnlCancelDownload.Enabled = False
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Method that gets called when the launched setup process exits
    ''' </summary>
    ''' <param name="sender">Object that triggers the event</param>
    ''' <param name="e">An Event Parameter</param>
    Private Sub ExitedFile(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clearing _setupTaken first lets the following CloseMe get past FormClosing;
        ' _setupLaunched remains True, so the launched file is kept.
        _setupTaken = False
        VoiceDownloaded = True
        EnableDisableCloseButton(True)
        CloseMe()
    End Sub


    ''' <summary>
    ''' Method that gets called when the downloading is complete
    ''' </summary>
    Private Delegate Sub DCompleted()
    ''' <summary>
    ''' Reached through the Engine's DownloadComplete event, which may arrive off the UI thread,
    ''' hence the Invoke. Timer1 stops first so that no later tick overwrites the final 100 %
    ''' display.
    ''' </summary>
    Private Sub Completed()
        If InvokeRequired Then
            Invoke(New DCompleted(AddressOf Completed))
        Else
            Timer1.Stop()

            pbxAppIcon.Image = My.Resources.Download_32
            ' LaunchFile runs before CloseMe, so _setupTaken is already True and the close request
            ' is cancelled while the setup runs.
            LaunchFile()
            lblDownloading.Text = My.Resources.Strings.Downloader_Download_Completed
            pbarDownloadStatus.Value = 100
            lblPercentComplete.Text = "100 %"
            CloseMe()
        End If

    End Sub

    ''' <summary>
    ''' Obtains the URL of the Web Address
    ''' </summary>
    ''' <param name="webAddress">Url of the web Address</param>
    ''' <returns>String containing Host Name</returns>
    Public Shared Function GetDomain(ByVal webAddress As String) As String
        If String.IsNullOrEmpty(webAddress) Then
            Return Nothing
        End If
        If webAddress.StartsWith("http://") Then
            webAddress = webAddress.Substring(7)
            If webAddress.Contains("/") Then
                Return webAddress.Substring(0, webAddress.IndexOf("/"))
            Else
                Return webAddress
            End If

        ElseIf webAddress.StartsWith("https://") Then
            webAddress = webAddress.Substring(8)
            If webAddress.Contains("/") Then
                Return webAddress.Substring(0, webAddress.IndexOf("/"))
            Else
                Return webAddress
            End If
        Else
            If webAddress.Contains("/") Then
                Return webAddress.Substring(0, webAddress.IndexOf("/", StringComparison.OrdinalIgnoreCase))
            Else
                Return webAddress
            End If
        End If
    End Function

    ''' <summary>
    ''' Obtains the downloading string from Current Path
    ''' </summary>
    Private Sub ComputeDownloadString()
        Dim filename As String = Path.GetFileName(_filenameToSave)
        ' Placeholder {1} puts the localized downloading text first, e.g. "<downloading text> :
        ' setup.exe". The result is reused when a paused download resumes.
        _downloadString = String.Format("{1} : {0}", filename, My.Resources.Strings.Downloader_Downloading)
    End Sub

    ''' <summary>
    ''' _progress is written by Engine progress events and read by Timer1_Tick. _totalSeconds counts
    ''' ticks while the timer runs and is the divisor for the rate.
    ''' </summary>
    Private _progress As Integer
    Private _totalSeconds As Long = 0
    Private _rate As Double
    Private _isPaused As Boolean = False
    ''' <summary>
    ''' Method to display Download Progress
    ''' </summary>
    ''' <param name="value">amount that is Downloaded</param>
    Private Sub DownloadProgress(ByVal value As Integer)
        ' Only stores the value; Timer1_Tick updates the controls on the UI thread, so progress
        ' events from any thread never touch the form directly.
        _progress = value
    End Sub


    ''' <summary>
    ''' Method that gets called when the timer is triggered
    ''' </summary>
    ''' <param name="sender">Object that triggers the event</param>
    ''' <param name="e">An Event Parameter</param>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not IsNothing(downloader) Then
            ' The count grows by one per tick, so the rate is kilobytes per second only when
            ' Timer1 ticks once a second. Paused time is excluded because pausing stops the timer.
            _totalSeconds += 1
            pbarDownloadStatus.Value = _progress
            lblPercentComplete.Text = _progress & " %"
            ' Average rate since the start, e.g. 2,048,000 bytes after 10 ticks is 2000 KB / 10 =
            ' 200 KB/sec.
            _rate = Math.Round((downloader.DownloadedLength / 1024) / _totalSeconds, 2)
            lblTransferRateValue.Text = String.Format("{0} KB/sec", _rate)
            ' Time left is skipped while the rate is zero, to avoid dividing by it. With 2,048,000
            ' bytes still to come at 200 KB/sec, it is 2000 / 200 = 10 secs.
            If Not _rate = 0 Then
                lblTimeLeftValueForDownload.Text = GetTimeLeft(((downloader.TotalLength - downloader.DownloadedLength) / 1024) / _rate)
            End If
            lblBytesCopied.Text = String.Format(My.Resources.Strings.Bytes_Transfered_Template, GetDownloadByte(downloader.DownloadedLength), GetDownloadByte(downloader.TotalLength))
        End If
    End Sub

    ''' <summary>
    ''' Computes Downloaded Data
    ''' </summary>
    ''' <param name="downloadLength">Length to be calculated</param>
    ''' <returns>String containing the download length in KiloByte</returns>
    Private Function GetDownloadByte(ByVal downloadLength As Long) As String
        ' Picks the largest unit the length reaches and rounds to two decimals, e.g. 1,572,864
        ' bytes is 1.5 MB and 1023 bytes stays "1023 bytes".
        If downloadLength >= (1024 * 1024 * 1024) Then
            Return String.Format("{0} GB", Math.Round(downloadLength / 1073741824.0, 2))
        ElseIf downloadLength >= (1024 * 1024) Then
            Return String.Format("{0} MB", Math.Round(downloadLength / 1048576.0, 2))
        ElseIf downloadLength >= 1024 Then
            Return String.Format("{0} KB", Math.Round(downloadLength / 1024.0, 2))
        Else
            Return String.Format("{0} bytes", Math.Round(downloadLength, 2))
        End If
    End Function


    ''' <summary>
    ''' Computes the remaining time
    ''' </summary>
    ''' <param name="timeInSeconds">Time in Seconds</param>
    ''' <returns>String containing the download time</returns>
    Private Function GetTimeLeft(ByVal timeInSeconds As Long) As String
        ' The caller passes a Double, which becomes a whole number of seconds on entry. For
        ' example, 5400 gives 1.5 hrs, 90 gives 1.5 mins and 45 gives 45 secs.
        If timeInSeconds / 3600 >= 1 Then
            Return String.Format("{0} hrs", Math.Round(timeInSeconds / 3600.0, 2))
        ElseIf timeInSeconds / 60.0 >= 1 Then
            Return String.Format("{0} mins", Math.Round(timeInSeconds / 60.0, 2))
        Else
            Return String.Format("{0} secs", Math.Round(timeInSeconds, 2))
        End If
    End Function

    ''' <summary>
    ''' Method performs the run button actions
    ''' </summary>
    ''' <param name="sender">Object that triggers the event</param>
    ''' <param name="e">An Event Parameter</param>
    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _shouldRunAfterDownload = True
        InitailizeDownload()
    End Sub

    ''' <summary>
    ''' Method performs the close button actions
    ''' </summary>
    ''' <param name="sender">Object that triggers the event</param>
    ''' <param name="e">An Event Parameter</param>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CloseMe()
    End Sub

    ''' <summary>
    ''' Shows the run-or-save content with its bottom bar.
    ''' </summary>
    Private Sub Initalize()
        EnablePanel(pnlRunOrSave, pblBottomRunAndSave)
    End Sub
    Private WithEvents _startDownload As System.Timers.Timer
    ''' <summary>
    ''' Switches to the progress view with pause and stop disabled, then arms a one-second timer
    ''' whose Elapsed handler builds the Engine. Timer1 starts now, but its ticks do nothing until
    ''' downloader exists.
    ''' </summary>
    Private Sub InitailizeDownload()

        _shouldRunAfterDownload = True
        EnablePanel(pnlDownloadProgress, pnlCancelDownload)
        pbxAppIcon.Image = My.Resources.Download_Animated_32
        lblDownloading.Text = _downloadString
        ToggleButttonStateForDownload(False)
        ' A System.Timers.Timer without a synchronizing object raises Elapsed on a thread-pool
        ' thread, so the Engine is created off the UI thread and later UI work goes through the
        ' Invoke wrappers.
        _startDownload = New System.Timers.Timer(1000)
        _startDownload.Start()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Shows the connection-error content while keeping the cancel bar.
    ''' </summary>
    Private Sub DownloaderFailed()
        EnablePanel(pnlConnectionError, pnlCancelDownload)
    End Sub

    ''' <summary>
    ''' Hides all seven content and bottom panels, then shows, docks and raises only the requested
    ''' pair, so one view fills the form at a time.
    ''' </summary>
    Private Sub EnablePanel(ByVal pnlContent As Panel, ByVal pnlBottom As Panel)
        pnlRunOrSave.Visible = False
        pnlConnectionError.Visible = False
        pnlDownloadProgress.Visible = False
        pblBottomRunAndSave.Visible = False
        pnlCancelDownload.Visible = False
        pnlBottomOpen.Visible = False
        pnlCancel.Visible = False

        pnlContent.Visible = True
        pnlBottom.Visible = True

        pnlContent.Dock = DockStyle.Fill
        pnlBottom.Dock = DockStyle.Fill

        pnlContent.BringToFront()
        pnlBottom.BringToFront()

    End Sub

    Private Sub btnPauseDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPauseDownload.Click
        ' Resume is shown and raised, and the status line shows the paused text until
        ' btnResume_Click restores _downloadString.
        downloader.PauseDownload()
        pbxAppIcon.Image = My.Resources.Download_32
        _isPaused = True
        btnResume.Visible = True
        btnResume.BringToFront()
        lblDownloading.Text = My.Resources.Strings.Downloader_Paused
        Timer1.Stop()
    End Sub

    Private Sub btnResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResume.Click
        ' Reverses each step of the pause handler; restarting Timer1 continues the same
        ' _totalSeconds count.
        downloader.ResumeDownload()
        pbxAppIcon.Image = My.Resources.Download_Animated_32
        _isPaused = False
        btnResume.Visible = False
        lblDownloading.Text = _downloadString
        Timer1.Start()
    End Sub

    Private Sub btnStopDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopDownload.Click
        ' FormClosing, reached through CloseMe, stops the engine again and deletes the partial
        ' file because no setup was launched.
        downloader.StopDownload()
        Timer1.Stop()
        CloseMe()
    End Sub

    ''' <summary>
    ''' Marshals to the UI thread before closing, reusing the parameterless DCompleted delegate
    ''' type; the close still goes through FormClosing, which may cancel it.
    ''' </summary>
    Private Sub CloseMe()
        If InvokeRequired Then
            Invoke(New DCompleted(AddressOf CloseMe))
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnCancelDownloader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CloseMe()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CloseMe()
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the downloaded file with its associated program; a missing file is ignored.
        If File.Exists(_filenameToSave) Then
            Process.Start(_filenameToSave)
        Else
            'Do nothing
        End If
    End Sub

    Private Sub btnOpenFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectFile(_filenameToSave)
    End Sub

    ''' <summary>
    ''' Opens Explorer with the file selected when the file exists, otherwise opens its folder if
    ''' that exists, and does nothing when neither does.
    ''' </summary>
    Private Sub SelectFile(ByVal filename As String)
        If File.Exists(filename) Then
            Dim psi As New ProcessStartInfo
            psi.UseShellExecute = True
            psi.FileName = "Explorer"
            psi.Arguments = " /select," & filename
            Process.Start(psi)
        ElseIf Directory.Exists(Path.GetDirectoryName(filename)) Then
            Process.Start(Path.GetDirectoryName(filename))
        End If
    End Sub

    Private Delegate Sub DToggleButttonStateForDownload(ByVal enabled As Boolean)
    ''' <summary>
    ''' Enables or disables pause and stop together, from any thread.
    ''' </summary>
    Private Sub ToggleButttonStateForDownload(ByVal enabled As Boolean)
        If InvokeRequired Then
            Invoke(New DToggleButttonStateForDownload(AddressOf ToggleButttonStateForDownload), enabled)
        Else
            btnPauseDownload.Enabled = enabled
            btnStopDownload.Enabled = enabled
        End If
    End Sub

    Private Sub _startDownload_Elapsed(ByVal sender As Object, ByVal e As ElapsedEventArgs) Handles _startDownload.Elapsed
        ' Stopped first so the handler runs once, one second after InitailizeDownload.
        _startDownload.Stop()
        Try
            ' The Engine gets the save folder and file name separately; the handlers are attached
            ' after construction, and SegmentValue passes on the count set by LaunchProduct.
            downloader = New Engine(_linkToDownload, Path.GetDirectoryName(_filenameToSave), Path.GetFileName(_filenameToSave))
            AddHandler downloader.DownloadComplete, AddressOf Completed
            AddHandler downloader.Progress, AddressOf DownloadProgress
            downloader.SegmentValue = SegmentValue
        Catch ex As UnauthorizedAccessException
            ShowMessage(ex.Message)
            CloseMe()
        Catch ex As WebException
            CheckWebConnectionProblem()
            CloseMe()
        Finally
            ' Runs even after a caught failure, so pause and stop become usable once the start
            ' attempt ends.
            ToggleButttonStateForDownload(True)
        End Try
    End Sub

    Private Delegate Sub DShowMessage(ByVal content As String)
    ''' <summary>
    ''' Shows a warning box with a fixed caption on the UI thread.
    ''' </summary>
    Private Sub ShowMessage(ByVal content As String)
        If InvokeRequired Then
            Invoke(New DShowMessage(AddressOf ShowMessage), content)
        Else
            MessageBox.Show(content, "Text Speaker", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Delegate Sub DCheckWebConnectionProblem()
    Private Sub CheckWebConnectionProblem()
        If InvokeRequired Then
            Invoke(New DCheckWebConnectionProblem(AddressOf CheckWebConnectionProblem))
        Else
            ' AndAlso skips the web probe when no network is available. Each check shows its own
            ' warning on failure, so the page-not-found warning appears only when both pass.
            If CheckNetworkConnection() AndAlso CheckInternetConnection() Then
                MessageBox.Show(My.Resources.Strings.PageNotFound_Error, My.Resources.Strings.Internet_Unavailable_Error_Title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Function CheckNetworkConnection() As Boolean
        ' Returns True when a network connection is available; otherwise it warns and returns
        ' False.
        If My.Computer.Network.IsAvailable Then
            Return True
        Else
            MessageBox.Show(My.Resources.Strings.Net_Unavaliable_Error_Msg, My.Resources.Strings.Net_Unavaliable_Error_Title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
    End Function

    Private Function CheckInternetConnection() As Boolean
        Dim objWebReq As WebRequest
        Dim objWebResp As WebResponse
        ' The probe address comes from the ConnectivityCheckAddress app setting. Any exception
        ' while getting the response counts as no internet and shows a warning.
        Dim objUrl As New Uri(ConfigurationManager.AppSettings("ConnectivityCheckAddress"))
        objWebReq = WebRequest.Create(objUrl)
        Try
            objWebResp = objWebReq.GetResponse
            ' Closing the response releases the connection; only a response received without error
            ' returns True.
            objWebResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            objWebReq = Nothing
            MessageBox.Show(My.Resources.Strings.Internet_Unavailable_Error_Msg, My.Resources.Strings.Internet_Unavailable_Error_Title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try

    End Function

    Private Sub TSDownloader_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' While the launched process runs, every close is cancelled; ExitedFile clears _setupTaken
        ' and then closes again.
        If _setupTaken Then
            e.Cancel = True
        Else
            ' Stops the transfer and progress updates before the file is touched.
            If Not IsNothing(downloader) Then
                downloader.StopDownload()
            End If
            If Not IsNothing(Timer1) Then
                Timer1.Stop()
            End If
            ' A file that was downloaded but never launched, including a partial one, is removed.
            ' Access and IO errors from the delete are ignored, and the form still closes.
            If File.Exists(_filenameToSave) AndAlso Not _setupLaunched Then
                WaitForFileToUnlock(_filenameToSave)
                Try
                    File.Delete(_filenameToSave)
                Catch ex As UnauthorizedAccessException
                Catch ex As IOException
                End Try

            End If
        End If
    End Sub

    Private Sub WaitForFileToUnlock(ByVal filename As String)
        ' Tries to open the file up to five times, sleeping 500 ms after each IOException, so it
        ' waits about 2.5 seconds at most. It returns at once when the open succeeds or the file
        ' is gone. FileNotFoundException derives from IOException, so its catch must stay first.
        Dim retryCount As Integer = 5
        While retryCount > 0
            Try
                Using fs As New System.IO.FileStream(filename, System.IO.FileMode.Open)
                End Using
                Return
            Catch ex As System.IO.FileNotFoundException
                Return
            Catch ex As System.IO.IOException
                'ignore
            End Try
            retryCount = retryCount - 1
            Thread.Sleep(500)
        End While
    End Sub

#Region "Temporary Location Folder"

    ''' <summary>
    ''' Folders of 230 characters or more are rejected before any disk access.
    ''' </summary>
    Private Const _dicrectoryMaxLength As Integer = 230
    Private _tooLongPath As String = "The specified path, file name or both are too long." _
                                     & " The fully qualified name must be less than 260 characters, and the dictionary name must be less than 248 characters."


    Private Const _readPermissionDenied As String = "You do not have read permission to this folder."
    Private Const _writePermissionDenied As String = "You do not have write permission to this folder."
    Private Const _invalidTemporaryPath As String = "Please enter a valid path for temporary folder."
    Private Const _temporaryFolderLowDiskSpace As String = "Please remove files or change Temporary Folder."
    Private Const _lowDiskSpaceDriveInfo As String = "Very low disc space on "
    ''' <summary>
    ''' Returns an empty string when the folder passes, otherwise the message to show. Checks run in
    ''' order (length, permissions, creation, free space), and the first failure wins. When read and
    ''' write are both denied, the message names the path; write is reported before read.
    ''' </summary>
    Private Function CheckTemporaryFolderCheck(ByVal temporaryFolder As String) As String

        If temporaryFolder.Length >= _dicrectoryMaxLength Then
            Return _tooLongPath
        End If

        Dim isReadPermissionAvailable, isWritePermissionAvailable As Boolean
        Try
            CheckForFolderAccessPermission(temporaryFolder, isReadPermissionAvailable, isWritePermissionAvailable)
            If Not isReadPermissionAvailable AndAlso Not isWritePermissionAvailable Then
                Return "Access to the path '" & temporaryFolder & "' is denied."
            End If

            If Not isWritePermissionAvailable Then
                Return _writePermissionDenied
            End If

            If Not isReadPermissionAvailable Then
                Return _readPermissionDenied
            End If

            ' The folder is created only after the permission checks pass.
            ' DirectoryNotFoundException and ArgumentException from these steps both map to the
            ' invalid-path message.
            If Not Directory.Exists(temporaryFolder) Then
                Directory.CreateDirectory(temporaryFolder)
            End If
        Catch ex As IO.DirectoryNotFoundException
            Return _invalidTemporaryPath
        Catch ex As ArgumentException
            Return _invalidTemporaryPath
        End Try

        ' GetPathRoot gives the drive of a rooted path, e.g. "C:\Temp" gives "C:\"; for a relative
        ' path it is empty, and the root of the resolved directory is used instead.
        Dim drive As String = Path.GetPathRoot(temporaryFolder)
        If String.IsNullOrEmpty(drive) Then
            drive = Directory.GetDirectoryRoot(temporaryFolder)
        End If

        ' -1 means the free-space query failed, and the check is skipped. 50 MB or less fails it,
        ' e.g. 52,428,800 free bytes is exactly 50 MB and is rejected.
        Dim availableDiskSpaceInMegaBytes As Integer = GetDiscFreeSpace(drive)
        If availableDiskSpaceInMegaBytes <> -1 AndAlso availableDiskSpaceInMegaBytes <= 50 Then
            Return _lowDiskSpaceDriveInfo & drive & " drive" & vbNewLine & _temporaryFolderLowDiskSpace
        End If

        Return String.Empty
    End Function
    Private Function GetDiscFreeSpace(ByVal driveName As String) As Integer
        Dim freeBytesAvailableToCaller As ULong
        Dim totalNumberOfBytes As ULong = 0
        Dim totalNumberOfFreeBytes As ULong = 0
        ' The native call reports success as 1. The bytes available to the caller are converted to
        ' megabytes and rounded, e.g. 104,857,600 bytes gives 100.
        If SafeNativeMethods.DiskFreeSpace(driveName, freeBytesAvailableToCaller, totalNumberOfBytes, totalNumberOfFreeBytes) = 1 Then

            Return Math.Round(freeBytesAvailableToCaller / Math.Pow(1024, 2))
        End If

        Return -1
    End Function

    ''' <summary>
    ''' Decides read and write access in two stages. First come the folder's access rules for
    ''' Everyone, BUILTIN\Users, Authenticated Users and the current account; then real probes list
    ''' files and create a file. A probe runs unless a matching rule was found and the rules already
    ''' refused that access, so the rules can deny but never grant alone.
    ''' </summary>
    Private Sub CheckForFolderAccessPermission(ByVal folderPath As String, ByRef isReadPermissionAvailable As Boolean, ByRef isWritePermissionAvailable As Boolean)
        Try
            Dim accessRules As New AuthorizationRuleCollection()
            Try
                accessRules = Directory.GetAccessControl(folderPath, AccessControlSections.Access).GetAccessRules(True, True, GetType(NTAccount))
            Catch ex As PlatformNotSupportedException
                ' No access rules can be read here (Mono): the read and write probes below decide.
            End Try

            ' Configure variables to hold read and write access for this directory
            Dim readAllow As Boolean = False
            Dim writeAllow As Boolean = False
            Dim readDeny As Boolean = False
            Dim writeDeny As Boolean = False
            Dim isCurrentUserFound As Boolean = False

            Dim currentUser As String = Environment.UserDomainName & "\" & Environment.UserName
            For Each rule As FileSystemAccessRule In accessRules
                If Not String.Compare(rule.IdentityReference.Value, "Everyone", StringComparison.OrdinalIgnoreCase) = 0 AndAlso _
                        Not String.Compare(rule.IdentityReference.Value, "BUILTIN\Users", StringComparison.OrdinalIgnoreCase) = 0 AndAlso _
                        Not String.Compare(rule.IdentityReference.Value, currentUser, StringComparison.OrdinalIgnoreCase) = 0 AndAlso _
                        Not String.Compare(rule.IdentityReference.Value, "NT AUTHORITY\Authenticated Users", StringComparison.OrdinalIgnoreCase) = 0 _
                       Then

                    Continue For
                End If

                isCurrentUserFound = True
                Select Case rule.AccessControlType
                    ' An allow counts only if no deny for the same right was seen earlier in the
                    ' list; the final results below let any deny win regardless of order.
                    Case AccessControlType.Allow
                        If Not readDeny AndAlso (rule.FileSystemRights And FileSystemRights.Read) = FileSystemRights.Read Then
                            readAllow = True
                        End If

                        If Not writeDeny AndAlso (rule.FileSystemRights And FileSystemRights.Write) = FileSystemRights.Write Then
                            writeAllow = True
                        End If

                    Case AccessControlType.Deny
                        If Not readDeny AndAlso (rule.FileSystemRights And FileSystemRights.Read) = FileSystemRights.Read Then
                            readDeny = True
                        End If

                        If Not writeDeny AndAlso (rule.FileSystemRights And FileSystemRights.Write) = FileSystemRights.Write Then
                            writeDeny = True
                        End If

                End Select
            Next
            ' For example, an allow-read rule followed by a deny-read rule leaves readAllow and
            ' readDeny both True, so read is reported unavailable.
            isReadPermissionAvailable = Not readDeny AndAlso readAllow
            isWritePermissionAvailable = Not writeDeny AndAlso writeAllow

            If Not (isCurrentUserFound AndAlso Not isReadPermissionAvailable) Then
                Try
                    ' Listing files proves read access; a missing folder raises an IOException and
                    ' counts as unreadable.
                    Directory.GetFiles(folderPath)
                    isReadPermissionAvailable = True
                Catch ex As UnauthorizedAccessException
                    isReadPermissionAvailable = False
                Catch ex As System.IO.IOException
                    'this is thrown when given directory does not exists. 
                    isReadPermissionAvailable = False
                Catch ex As ArgumentException
                    isReadPermissionAvailable = False
                End Try
            End If

            If Not (isCurrentUserFound AndAlso Not isWritePermissionAvailable) Then
                Dim stream As FileStream = Nothing
                ' Probes write access by creating a randomly named .txt file in the folder, which
                ' Finally deletes once the stream was opened. OpenOrCreate does not fail if the
                ' name already exists.
                Dim testFilePath As String = System.IO.Path.Combine(folderPath, System.IO.Path.GetFileNameWithoutExtension(System.IO.Path.GetRandomFileName()) & ".txt")
                Try
                    stream = New FileStream(testFilePath, FileMode.OpenOrCreate)
                    isWritePermissionAvailable = True
                Catch ex As UnauthorizedAccessException
                    isWritePermissionAvailable = False
                Catch ex As System.IO.IOException
                    isWritePermissionAvailable = False
                Catch ex As System.Security.SecurityException
                    isWritePermissionAvailable = False
                Catch ex As ArgumentException
                    isWritePermissionAvailable = False
                Catch ex As NotSupportedException
                    isWritePermissionAvailable = False
                Finally
                    If Not IsNothing(stream) Then
                        stream.Close()
                        stream.Dispose()
                        stream = Nothing
                        File.Delete(testFilePath)
                    End If
                End Try
            End If


        Catch ex As System.UnauthorizedAccessException
            ' An access error anywhere above, including while reading the rules, reports both
            ' rights as unavailable.
            isReadPermissionAvailable = False
            isWritePermissionAvailable = False
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Set by LaunchProduct and assigned to the Engine when the download starts.
    ''' </summary>
    Public SegmentValue As Integer
   

    Private Sub TSDownloader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading the dialog starts the download straight away, replacing the run-or-save view set
        ' by DownloadProduct.
        InitailizeDownload()
    End Sub

    Private Sub TSDownloader_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        EnableDisableCloseButton(False, True)
    End Sub
End Class
