''' <summary>
''' Declares GetDiskFreeSpaceEx from kernel32 as a Friend shared method, so code in the same
''' assembly can read a directory's free and total byte counts.
''' </summary>
Public NotInheritable Class NativeMethods
    Private Const _kernel32Dll As String = "kernel32"
    Private Const _getDiskFreeSpace As String = "GetDiskFreeSpaceEx"

#Region "Prototype"
    '--------------------------------------------------------------------
    'BOOL GetDiskFreeSpaceEx
    '    LPCTSTR lpDirectoryName,
    '    PULARGE_INTEGER lpFreeBytesAvailable,
    '    PULARGE_INTEGER lpTotalNumberOfBytes,
    '    PULARGE_INTEGER lpTotalNumberOfFreeBytes
    ');
    '--------------------------------------------------------------------
#End Region

    ''' <summary>
    ''' The three ByRef ULong arguments fill the ULARGE_INTEGER out pointers. The returned Integer
    ''' is the Win32 BOOL, which is nonzero on success. Unicode marshalling binds the wide-character
    ''' export.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport(_kernel32Dll, EntryPoint:=_getDiskFreeSpace, SetLastError:=False, CharSet:=System.Runtime.InteropServices.CharSet.Unicode)> _
    Friend Shared Function DiskFreeSpace(ByVal lpDirectoryName As String, ByRef lpFreeBytesAvailable As ULong, ByRef lpTotalNumberOfBytes As ULong, ByRef lpTotalNumberOfFreeBytes As ULong) As Integer
    End Function
End Class
