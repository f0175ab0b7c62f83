<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductDownloaderForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductDownloaderForm))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.pbxAppIcon = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.pnlConnectionError = New System.Windows.Forms.Panel()
        Me.pnlRunOrSave = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.pnlCancelDownload = New System.Windows.Forms.Panel()
        Me.btnStopDownload = New Glass.GlassButton()
        Me.btnPauseDownload = New Glass.GlassButton()
        Me.btnResume = New Glass.GlassButton()
        Me.pnlCancel = New System.Windows.Forms.Panel()
        Me.pnlBottomOpen = New System.Windows.Forms.Panel()
        Me.pblBottomRunAndSave = New System.Windows.Forms.Panel()
        Me.pnlDownloadProgress = New System.Windows.Forms.Panel()
        Me.pbarDownloadStatus = New System.Windows.Forms.ProgressBar()
        Me.lblTimeLeftValueForDownload = New System.Windows.Forms.Label()
        Me.lblTransferRateValue = New System.Windows.Forms.Label()
        Me.lblTimeLeftForDownload = New System.Windows.Forms.Label()
        Me.lblTransferRate = New System.Windows.Forms.Label()
        Me.lblBytesCopied = New System.Windows.Forms.Label()
        Me.lblPercentComplete = New System.Windows.Forms.Label()
        Me.lblDownloading = New System.Windows.Forms.Label()
        Me.fbdFolderToSave = New System.Windows.Forms.FolderBrowserDialog()
        Me.pnlHeader.SuspendLayout()
        CType(Me.pbxAppIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRunOrSave.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlCancelDownload.SuspendLayout()
        Me.pnlDownloadProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.pbxAppIcon)
        Me.pnlHeader.Controls.Add(Me.lblHeader)
        resources.ApplyResources(Me.pnlHeader, "pnlHeader")
        Me.pnlHeader.Name = "pnlHeader"
        '
        'pbxAppIcon
        '
        Me.pbxAppIcon.BackColor = System.Drawing.Color.Transparent
        Me.pbxAppIcon.Image = Global.JalvaDor.My.Resources.Resources.Download_Animated_32
        resources.ApplyResources(Me.pbxAppIcon, "pbxAppIcon")
        Me.pbxAppIcon.Name = "pbxAppIcon"
        Me.pbxAppIcon.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.AutoEllipsis = True
        resources.ApplyResources(Me.lblHeader, "lblHeader")
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Name = "lblHeader"
        '
        'pnlConnectionError
        '
        Me.pnlConnectionError.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.pnlConnectionError, "pnlConnectionError")
        Me.pnlConnectionError.Name = "pnlConnectionError"
        '
        'pnlRunOrSave
        '
        Me.pnlRunOrSave.BackColor = System.Drawing.SystemColors.Control
        Me.pnlRunOrSave.Controls.Add(Me.lblName)
        resources.ApplyResources(Me.pnlRunOrSave, "pnlRunOrSave")
        Me.pnlRunOrSave.Name = "pnlRunOrSave"
        '
        'lblName
        '
        Me.lblName.AutoEllipsis = True
        resources.ApplyResources(Me.lblName, "lblName")
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Name = "lblName"
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.pnlCancelDownload)
        resources.ApplyResources(Me.pnlBottom, "pnlBottom")
        Me.pnlBottom.Name = "pnlBottom"
        '
        'pnlCancelDownload
        '
        Me.pnlCancelDownload.BackColor = System.Drawing.Color.Transparent
        Me.pnlCancelDownload.Controls.Add(Me.btnStopDownload)
        Me.pnlCancelDownload.Controls.Add(Me.btnPauseDownload)
        Me.pnlCancelDownload.Controls.Add(Me.btnResume)
        resources.ApplyResources(Me.pnlCancelDownload, "pnlCancelDownload")
        Me.pnlCancelDownload.Name = "pnlCancelDownload"
        '
        'btnStopDownload
        '
        Me.btnStopDownload.BackColor = System.Drawing.Color.Silver
        Me.btnStopDownload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopDownload.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnStopDownload, "btnStopDownload")
        Me.btnStopDownload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStopDownload.GlowColor = System.Drawing.Color.White
        Me.btnStopDownload.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnStopDownload.Name = "btnStopDownload"
        Me.btnStopDownload.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'btnPauseDownload
        '
        Me.btnPauseDownload.BackColor = System.Drawing.Color.Silver
        Me.btnPauseDownload.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnPauseDownload, "btnPauseDownload")
        Me.btnPauseDownload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPauseDownload.GlowColor = System.Drawing.Color.White
        Me.btnPauseDownload.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPauseDownload.Name = "btnPauseDownload"
        Me.btnPauseDownload.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'btnResume
        '
        Me.btnResume.BackColor = System.Drawing.Color.Silver
        Me.btnResume.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnResume, "btnResume")
        Me.btnResume.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnResume.GlowColor = System.Drawing.Color.White
        Me.btnResume.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnResume.Name = "btnResume"
        Me.btnResume.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'pnlCancel
        '
        resources.ApplyResources(Me.pnlCancel, "pnlCancel")
        Me.pnlCancel.Name = "pnlCancel"
        '
        'pnlBottomOpen
        '
        Me.pnlBottomOpen.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pnlBottomOpen, "pnlBottomOpen")
        Me.pnlBottomOpen.Name = "pnlBottomOpen"
        '
        'pblBottomRunAndSave
        '
        Me.pblBottomRunAndSave.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pblBottomRunAndSave, "pblBottomRunAndSave")
        Me.pblBottomRunAndSave.Name = "pblBottomRunAndSave"
        '
        'pnlDownloadProgress
        '
        Me.pnlDownloadProgress.BackColor = System.Drawing.SystemColors.Control
        Me.pnlDownloadProgress.Controls.Add(Me.pnlCancel)
        Me.pnlDownloadProgress.Controls.Add(Me.pnlConnectionError)
        Me.pnlDownloadProgress.Controls.Add(Me.pbarDownloadStatus)
        Me.pnlDownloadProgress.Controls.Add(Me.pnlRunOrSave)
        Me.pnlDownloadProgress.Controls.Add(Me.pblBottomRunAndSave)
        Me.pnlDownloadProgress.Controls.Add(Me.pnlBottomOpen)
        Me.pnlDownloadProgress.Controls.Add(Me.lblTimeLeftValueForDownload)
        Me.pnlDownloadProgress.Controls.Add(Me.lblTransferRateValue)
        Me.pnlDownloadProgress.Controls.Add(Me.lblTimeLeftForDownload)
        Me.pnlDownloadProgress.Controls.Add(Me.lblTransferRate)
        Me.pnlDownloadProgress.Controls.Add(Me.lblBytesCopied)
        Me.pnlDownloadProgress.Controls.Add(Me.lblPercentComplete)
        Me.pnlDownloadProgress.Controls.Add(Me.lblDownloading)
        resources.ApplyResources(Me.pnlDownloadProgress, "pnlDownloadProgress")
        Me.pnlDownloadProgress.Name = "pnlDownloadProgress"
        '
        'pbarDownloadStatus
        '
        resources.ApplyResources(Me.pbarDownloadStatus, "pbarDownloadStatus")
        Me.pbarDownloadStatus.Name = "pbarDownloadStatus"
        '
        'lblTimeLeftValueForDownload
        '
        resources.ApplyResources(Me.lblTimeLeftValueForDownload, "lblTimeLeftValueForDownload")
        Me.lblTimeLeftValueForDownload.Name = "lblTimeLeftValueForDownload"
        '
        'lblTransferRateValue
        '
        resources.ApplyResources(Me.lblTransferRateValue, "lblTransferRateValue")
        Me.lblTransferRateValue.Name = "lblTransferRateValue"
        '
        'lblTimeLeftForDownload
        '
        resources.ApplyResources(Me.lblTimeLeftForDownload, "lblTimeLeftForDownload")
        Me.lblTimeLeftForDownload.Name = "lblTimeLeftForDownload"
        '
        'lblTransferRate
        '
        resources.ApplyResources(Me.lblTransferRate, "lblTransferRate")
        Me.lblTransferRate.Name = "lblTransferRate"
        '
        'lblBytesCopied
        '
        resources.ApplyResources(Me.lblBytesCopied, "lblBytesCopied")
        Me.lblBytesCopied.Name = "lblBytesCopied"
        '
        'lblPercentComplete
        '
        resources.ApplyResources(Me.lblPercentComplete, "lblPercentComplete")
        Me.lblPercentComplete.Name = "lblPercentComplete"
        '
        'lblDownloading
        '
        resources.ApplyResources(Me.lblDownloading, "lblDownloading")
        Me.lblDownloading.Name = "lblDownloading"
        '
        'ProductDownloaderForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlDownloadProgress)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProductDownloaderForm"
        Me.ShowInTaskbar = False
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        CType(Me.pbxAppIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRunOrSave.ResumeLayout(False)
        Me.pnlRunOrSave.PerformLayout()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlCancelDownload.ResumeLayout(False)
        Me.pnlDownloadProgress.ResumeLayout(False)
        Me.pnlDownloadProgress.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents pbxAppIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Private WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents pnlCancelDownload As System.Windows.Forms.Panel
    Friend WithEvents btnStopDownload As Glass.GlassButton
    Private WithEvents pnlDownloadProgress As System.Windows.Forms.Panel
    Friend WithEvents pbarDownloadStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTransferRateValue As System.Windows.Forms.Label
    Friend WithEvents lblTransferRate As System.Windows.Forms.Label
    Friend WithEvents lblBytesCopied As System.Windows.Forms.Label
    Friend WithEvents lblPercentComplete As System.Windows.Forms.Label
    Friend WithEvents lblDownloading As System.Windows.Forms.Label
    Private WithEvents pnlRunOrSave As System.Windows.Forms.Panel
    Friend WithEvents lblName As System.Windows.Forms.Label
    Private WithEvents pnlConnectionError As System.Windows.Forms.Panel
    Friend WithEvents pblBottomRunAndSave As System.Windows.Forms.Panel
    Friend WithEvents pnlBottomOpen As System.Windows.Forms.Panel
    Friend WithEvents btnPauseDownload As Glass.GlassButton
    Friend WithEvents pnlCancel As System.Windows.Forms.Panel
    Friend WithEvents lblTimeLeftValueForDownload As System.Windows.Forms.Label
    Friend WithEvents lblTimeLeftForDownload As System.Windows.Forms.Label
    Friend WithEvents btnResume As Glass.GlassButton
    Friend WithEvents fbdFolderToSave As System.Windows.Forms.FolderBrowserDialog

End Class
