' Shows a dialog saying a product does not work on the current Windows version and offers links to
' other products. The one-argument constructor builds the header from the caller's title and the
' OS name from CheckOperatingSystem, choosing one of two message templates. Both constructors
' attach one shared click handler to the product links, and closing the form detaches them. A link
' click reads a ProductIdentifier from the label's Tag and passes it to
' JalvaDorModule.LaunchProduct.
Imports System.Globalization

Public Class DownloadProductForm

    ''' <summary>
    ''' Placeholder {0} takes the caller title and {1} the OS name. This template is used for any
    ''' title other than the two video titles.
    ''' </summary>
    Private _secondryInstruction As String = "{0} does not work on {1}." & vbCrLf & "You will need Windows 7 or Vista."
    ''' <summary>
    ''' Used only when the caller title matches _vemTitle or _vemeTitle.
    ''' </summary>
    Private _vemSecondryInstruction As String = "{0} does not work on {1}." & vbCrLf & "You will need Windows XP or Vista."
    Private Const _vemTitle As String = "Video Edit Magic"
    Private Const _vemeTitle As String = "Video Edit Magic Express"

#Region "Overloded Constructor"

    ''' <summary>
    ''' Leaves the header text as set in the designer and only wires the link handlers.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
        AddEventHandlers()
    End Sub

    ''' <summary>
    ''' Overloaded constructor
    ''' </summary>
    ''' <param name="dialogOwnerTitle">
    ''' title of the form which will be  caller of this form
    ''' </param>
    ''' <remarks>
    ''' This versions of form will be displayed to user when user clicks 
    ''' link present on "Welcome.htm" page of dictationPro.
    ''' </remarks>
    Public Sub New(ByVal dialogOwnerTitle As String)
        Me.InitializeComponent()
        ' Formatting uses a fixed en-US culture, so the result does not depend on the user's
        ' locale.
        Dim enUsCultureInfoObject As CultureInfo = New CultureInfo("en-US")

        ' Ordinal case-insensitive matching means "video edit magic" also selects the XP/Vista
        ' text. Only these titles make lblVideoEditProduct and lnklblAMC visible; otherwise they
        ' keep their designer visibility.
        If String.Compare(dialogOwnerTitle, _vemTitle, System.StringComparison.OrdinalIgnoreCase) = 0 OrElse _
                String.Compare(dialogOwnerTitle, _vemeTitle, System.StringComparison.OrdinalIgnoreCase) = 0 Then
            Me.lblMainHeader.Text = String.Format(enUsCultureInfoObject, Me._vemSecondryInstruction, dialogOwnerTitle, Me.CheckOperatingSystem())
            Me.lblVideoEditProduct.Visible = True
            Me.lnklblAMC.Visible = True
        Else
            Me.lblMainHeader.Text = String.Format(enUsCultureInfoObject, Me._secondryInstruction, dialogOwnerTitle, Me.CheckOperatingSystem())
        End If

        AddEventHandlers()

    End Sub

#End Region

    ''' <summary>
    ''' Every link shares LoadingProductLinkClick, which tells links apart only by their Tag. A new
    ''' link therefore needs an AddHandler here, a matching RemoveHandler in FormClosing, and a
    ''' ProductIdentifier in its Tag.
    ''' </summary>
    Private Sub AddEventHandlers()

        AddHandler lnklblAFM.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblDAP.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblDMCP.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblMSR.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblSMP.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblTS.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblTTM.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblMSRP.Click, AddressOf Me.LoadingProductLinkClick
        AddHandler lnklblAMC.Click, AddressOf Me.LoadingProductLinkClick

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DownloadProduct_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Removing Event handler from all product links.
        RemoveHandler lnklblAFM.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblDAP.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblDMCP.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblMSR.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblSMP.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblTS.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblTTM.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblMSRP.Click, AddressOf Me.LoadingProductLinkClick
        RemoveHandler lnklblAMC.Click, AddressOf Me.LoadingProductLinkClick

    End Sub


    ''' <param name="sender">object</param>
    ''' <param name="e">event args</param>
    Private Sub LoadingProductLinkClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The sender must be a Label or a subclass such as LinkLabel, or the outer cast throws.
        Dim pi As ProductIdentifier = CType(CType(sender, Label).Tag, ProductIdentifier)
        JalvaDorModule.LaunchProduct(pi)
    End Sub

    ''' <summary>
    ''' Maps the major and minor version to a name. Any version not matched keeps OSFullName, so 6.2
    ''' or 10.0 returns the full name unchanged.
    ''' </summary>
    Private Function CheckOperatingSystem() As String
        Dim osFullName As String = My.Computer.Info.OSFullName
        Dim osName As String = osFullName
        Select Case Environment.OSVersion.Version.Major
            Case 5
                Select Case Environment.OSVersion.Version.Minor
                    Case 0
                        osName = "Windows 2000"
                    Case 1
                        osName = "Windows XP"
                    Case 2
                        ' Server and client editions share version numbers, so the year in the
                        ' full name tells them apart. For example, 5.2 with "2003" gives "Windows
                        ' Server 2003", and 5.2 without it gives "Windows XP".
                        If (osFullName.Contains("2003")) Then
                            osName = "Windows Server 2003"
                        Else
                            osName = "Windows XP"
                        End If
                End Select
            Case 6
                Select Case Environment.OSVersion.Version.Minor
                    Case 0
                        If (osFullName.Contains("2008")) Then
                            osName = "Windows Server 2008"
                        Else
                            osName = "Windows Vista"
                        End If
                    ' For example, 6.1 gives "Windows 7" unless the full name contains "2008".
                    Case 1
                        If (osFullName.Contains("2008")) Then
                            osName = "Windows Server 2008"
                        Else
                            osName = "Windows 7"
                        End If
                End Select
        End Select

        Return osName
    End Function
End Class
