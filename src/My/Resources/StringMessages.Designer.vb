Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")>  _
    Friend Class StringMessages
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("JalvaDor.StringMessages", GetType(StringMessages).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ClearTempFiles() As String
            Get
                Return ResourceManager.GetString("ClearTempFiles", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DownloadHeader() As String
            Get
                Return ResourceManager.GetString("DownloadHeader", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FolderBrowserDescription() As String
            Get
                Return ResourceManager.GetString("FolderBrowserDescription", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoDoesNotWorksOn() As String
            Get
                Return ResourceManager.GetString("InfoDoesNotWorksOn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoDrive() As String
            Get
                Return ResourceManager.GetString("InfoDrive", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoWindows7() As String
            Get
                Return ResourceManager.GetString("InfoWindows7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InfoWindowsXp() As String
            Get
                Return ResourceManager.GetString("InfoWindowsXp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvalidPath() As String
            Get
                Return ResourceManager.GetString("InvalidPath", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LowDiskSpace() As String
            Get
                Return ResourceManager.GetString("LowDiskSpace", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PathTooLong() As String
            Get
                Return ResourceManager.GetString("PathTooLong", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PermissionDialogHeader() As String
            Get
                Return ResourceManager.GetString("PermissionDialogHeader", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PermissonDenied() As String
            Get
                Return ResourceManager.GetString("PermissonDenied", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
