Imports System.Configuration
Imports System.Net

''' <summary>
''' Serves a folder of the tests' own files through the download server stand-in, at the address
''' that the program's config file names, once for the whole run.
''' </summary>
Friend Module TestServer

    Friend ReadOnly Address As String = ConfigurationManager.AppSettings("DownloadServer")
    Private ReadOnly _folder As String = NewFolder()
    Private ReadOnly _listener As HttpListener = DownloadServer.Start(_folder, Address)

    ''' <summary>
    ''' Puts the data in the served folder under the name and returns its address.
    ''' </summary>
    Friend Function Serve(ByVal name As String, ByVal data As Byte()) As String
        File.WriteAllBytes(Path.Combine(_folder, name), data)
        Return Address & name
    End Function

    Friend Function RandomBytes(ByVal length As Integer) As Byte()
        Dim data(length - 1) As Byte
        Call New Random(length).NextBytes(data)
        Return data
    End Function

    Friend Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "JalvaDor.Tests", Guid.NewGuid().ToString("N"))).FullName
    End Function
End Module
