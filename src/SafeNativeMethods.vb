Imports System.Runtime.InteropServices
Imports System.Security

''' <summary>
''' Contains Native Methods
''' </summary>
<System.Security.SuppressUnmanagedCodeSecurity()> _
Friend NotInheritable Class SafeNativeMethods
#Region " Declarations "

    ''' <summary>
    ''' The platform loader appends .dll to this library name when it resolves the import.
    ''' </summary>
    Private Const _kernel32Dll As String = "kernel32"
    ''' <summary>
    ''' With CharSet.Unicode the runtime binds the wide-character export of this name, so directory
    ''' paths are passed as UTF-16. The call returns zero on failure and nonzero on success.
    ''' </summary>
    Private Const _getDiskFreeSpace As String = "GetDiskFreeSpaceEx"
#End Region

#Region " Functions "

    ''' <summary>
    ''' <para>
    '''    Retrieves information about the amount of space available on a drive
    ''' volume.
    ''' </para>
    ''' <para>
    '''    A <c>Integer</c> value.
    ''' </para>
    ''' </summary>
    ''' <param name="lpDirectoryName">
    '''    Pointer to the name of a directory on the drive to query. If this
    ''' parameter is <c>Nothing</c>, the function uses the root of
    '''    the drive associated with the current directory.
    ''' </param>
    ''' <param name="lpFreeBytesAvailable">
    '''    Pointer to a variable to receive the total number of free bytes on the
    '''    disk that are available to the user associated with the calling thread. If
    '''    per-user quotas are in use, this value may be less than the total number
    '''    of free bytes on the disk.
    ''' </param>
    ''' <param name="lpTotalNumberOfBytes">
    '''    Pointer to a variable to receive the total number of bytes on the disk.
    ''' </param>
    ''' <param name="lpTotalNumberOfFreeBytes">
    '''    Pointer to a variable to receive the total number of free bytes on the
    '''    disk. This parameter can be <c>Nothing</c>.
    '''    <br/>
    '''    Windows 95 OSR2:  This parameter must be a valid pointer; it cannot be
    '''    <c>Nothing</c>.
    ''' </param>
    <DllImport(_kernel32Dll, EntryPoint:=_getDiskFreeSpace, CharSet:=CharSet.Unicode)> _
    Friend Shared Function DiskFreeSpace( _
            ByVal lpDirectoryName As String, _
            ByRef lpFreeBytesAvailable As ULong, _
            ByRef lpTotalNumberOfBytes As ULong, _
            ByRef lpTotalNumberOfFreeBytes As ULong _
            ) As Integer

    End Function

#End Region


#Region " Private Methods "
    ''' <summary>
    ''' The private constructor means the class only holds shared imports and is never instantiated.
    ''' </summary>
    Private Sub New()
        'do nothing
    End Sub
#End Region
End Class
