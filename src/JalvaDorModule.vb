''' <summary>
''' Downloads and starts a product's setup from the download server named in the config file.
''' </summary>
Public Module JalvaDorModule

    ''' <summary>
    ''' ProductDownloaderForm.LaunchProduct adds one segment to these.
    ''' </summary>
    Private Const _totalSegment As Integer = 3

    Private ReadOnly _productNames As New Dictionary(Of ProductIdentifier, String) From {
        {ProductIdentifier.MSR, "My Screen Recorder"},
        {ProductIdentifier.AFM, "Auto FTP Manager"},
        {ProductIdentifier.MSRP, "My Screen Recorder Pro"},
        {ProductIdentifier.TTM, "Team Task Manager"},
        {ProductIdentifier.SMP, "Security Monitor Pro"},
        {ProductIdentifier.AMC, "Auto Movie Creator"},
        {ProductIdentifier.DMCP, "Digital Media Converter Pro"},
        {ProductIdentifier.DAP, "DVD Author Plus"},
        {ProductIdentifier.TS, "Text Speaker"}}

    ''' <summary>
    ''' The setup of each product is served as its identifier's name and "Setup.exe", e.g. MSRSetup.exe.
    ''' </summary>
    Public Sub LaunchProduct(ByVal pi As ProductIdentifier)
        Dim downloadLink As String = ConfigurationManager.AppSettings("DownloadServer") & pi.ToString() & "Setup.exe"
        ' Not disposed here: the form closes itself once the setup it started exits.
        Dim downloader As New ProductDownloaderForm()
        downloader.LaunchProduct(_productNames(pi), downloadLink, _totalSegment)
    End Sub
End Module
