<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DownloadProductForm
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
        Me.pnlProductPage = New System.Windows.Forms.Panel
        Me.lnklblAMC = New System.Windows.Forms.LinkLabel
        Me.lblVideoEditProduct = New System.Windows.Forms.Label
        Me.lblProductLink = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lnklblTS = New System.Windows.Forms.LinkLabel
        Me.lnklblAFM = New System.Windows.Forms.LinkLabel
        Me.lnklblMSR = New System.Windows.Forms.LinkLabel
        Me.lnklblTTM = New System.Windows.Forms.LinkLabel
        Me.lnklblDMCP = New System.Windows.Forms.LinkLabel
        Me.lnklblMSRP = New System.Windows.Forms.LinkLabel
        Me.lnklblDAP = New System.Windows.Forms.LinkLabel
        Me.lnklblSMP = New System.Windows.Forms.LinkLabel
        Me.lblMainHeader = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnlProductPage.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProductPage
        '
        Me.pnlProductPage.BackColor = System.Drawing.Color.White
        Me.pnlProductPage.Controls.Add(Me.lnklblAMC)
        Me.pnlProductPage.Controls.Add(Me.lblVideoEditProduct)
        Me.pnlProductPage.Controls.Add(Me.lblProductLink)
        Me.pnlProductPage.Controls.Add(Me.PictureBox1)
        Me.pnlProductPage.Controls.Add(Me.Panel1)
        Me.pnlProductPage.Controls.Add(Me.lblMainHeader)
        Me.pnlProductPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProductPage.Location = New System.Drawing.Point(0, 0)
        Me.pnlProductPage.Name = "pnlProductPage"
        Me.pnlProductPage.Size = New System.Drawing.Size(539, 277)
        Me.pnlProductPage.TabIndex = 0
        '
        'lnklblAMC
        '
        Me.lnklblAMC.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblAMC.AutoSize = True
        Me.lnklblAMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblAMC.Image = My.Resources.Resources.Download_18
        Me.lnklblAMC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblAMC.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblAMC.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblAMC.Location = New System.Drawing.Point(323, 76)
        Me.lnklblAMC.Name = "lnklblAMC"
        Me.lnklblAMC.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblAMC.Size = New System.Drawing.Size(162, 16)
        Me.lnklblAMC.TabIndex = 2
        Me.lnklblAMC.TabStop = True
        Me.lnklblAMC.Tag = "25"
        Me.lnklblAMC.Text = "Auto Movie Creator"
        Me.lnklblAMC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblAMC.Visible = False
        '
        'lblVideoEditProduct
        '
        Me.lblVideoEditProduct.AutoSize = True
        Me.lblVideoEditProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.lblVideoEditProduct.Location = New System.Drawing.Point(94, 74)
        Me.lblVideoEditProduct.Name = "lblVideoEditProduct"
        Me.lblVideoEditProduct.Size = New System.Drawing.Size(231, 17)
        Me.lblVideoEditProduct.TabIndex = 1
        Me.lblVideoEditProduct.Text = "Try our other video editing product:"
        Me.lblVideoEditProduct.Visible = False
        '
        'lblProductLink
        '
        Me.lblProductLink.AutoSize = True
        Me.lblProductLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.lblProductLink.Location = New System.Drawing.Point(27, 105)
        Me.lblProductLink.Name = "lblProductLink"
        Me.lblProductLink.Size = New System.Drawing.Size(292, 17)
        Me.lblProductLink.TabIndex = 3
        Me.lblProductLink.Text = "Download and try other TalneVel products:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Download__96
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(11, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 76)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lnklblTS)
        Me.Panel1.Controls.Add(Me.lnklblAFM)
        Me.Panel1.Controls.Add(Me.lnklblMSR)
        Me.Panel1.Controls.Add(Me.lnklblTTM)
        Me.Panel1.Controls.Add(Me.lnklblDMCP)
        Me.Panel1.Controls.Add(Me.lnklblMSRP)
        Me.Panel1.Controls.Add(Me.lnklblDAP)
        Me.Panel1.Controls.Add(Me.lnklblSMP)
        Me.Panel1.Location = New System.Drawing.Point(30, 127)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(479, 130)
        Me.Panel1.TabIndex = 0
        '
        'lnklblTS
        '
        Me.lnklblTS.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblTS.AutoSize = True
        Me.lnklblTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblTS.Image = My.Resources.Resources.Download_18
        Me.lnklblTS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblTS.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblTS.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblTS.Location = New System.Drawing.Point(274, 95)
        Me.lnklblTS.Name = "lnklblTS"
        Me.lnklblTS.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblTS.Size = New System.Drawing.Size(123, 16)
        Me.lnklblTS.TabIndex = 7
        Me.lnklblTS.TabStop = True
        Me.lnklblTS.Tag = "32"
        Me.lnklblTS.Text = "Text Speaker"
        Me.lnklblTS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnklblAFM
        '
        Me.lnklblAFM.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblAFM.AutoSize = True
        Me.lnklblAFM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblAFM.Image = My.Resources.Resources.Download_18
        Me.lnklblAFM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblAFM.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblAFM.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblAFM.Location = New System.Drawing.Point(13, 14)
        Me.lnklblAFM.Name = "lnklblAFM"
        Me.lnklblAFM.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblAFM.Size = New System.Drawing.Size(159, 16)
        Me.lnklblAFM.TabIndex = 0
        Me.lnklblAFM.TabStop = True
        Me.lnklblAFM.Tag = "15"
        Me.lnklblAFM.Text = "Auto FTP Manager"
        Me.lnklblAFM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnklblMSR
        '
        Me.lnklblMSR.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblMSR.AutoSize = True
        Me.lnklblMSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblMSR.Image = My.Resources.Resources.Download_18
        Me.lnklblMSR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblMSR.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblMSR.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblMSR.Location = New System.Drawing.Point(13, 95)
        Me.lnklblMSR.Name = "lnklblMSR"
        Me.lnklblMSR.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblMSR.Size = New System.Drawing.Size(172, 16)
        Me.lnklblMSR.TabIndex = 3
        Me.lnklblMSR.TabStop = True
        Me.lnklblMSR.Tag = "13"
        Me.lnklblMSR.Text = "My Screen Recorder"
        Me.lnklblMSR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnklblTTM
        '
        Me.lnklblTTM.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblTTM.AutoSize = True
        Me.lnklblTTM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblTTM.Image = My.Resources.Resources.Download_18
        Me.lnklblTTM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblTTM.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblTTM.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblTTM.Location = New System.Drawing.Point(274, 68)
        Me.lnklblTTM.Name = "lnklblTTM"
        Me.lnklblTTM.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblTTM.Size = New System.Drawing.Size(174, 16)
        Me.lnklblTTM.TabIndex = 6
        Me.lnklblTTM.TabStop = True
        Me.lnklblTTM.Tag = "23"
        Me.lnklblTTM.Text = "Team Task Manager"
        Me.lnklblTTM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnklblDMCP
        '
        Me.lnklblDMCP.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblDMCP.AutoSize = True
        Me.lnklblDMCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblDMCP.Image = My.Resources.Resources.Download_18
        Me.lnklblDMCP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblDMCP.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblDMCP.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblDMCP.Location = New System.Drawing.Point(13, 41)
        Me.lnklblDMCP.Name = "lnklblDMCP"
        Me.lnklblDMCP.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblDMCP.Size = New System.Drawing.Size(221, 16)
        Me.lnklblDMCP.TabIndex = 1
        Me.lnklblDMCP.TabStop = True
        Me.lnklblDMCP.Tag = "30"
        Me.lnklblDMCP.Text = "Digital Media Converter Pro"
        Me.lnklblDMCP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnklblMSRP
        '
        Me.lnklblMSRP.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblMSRP.AutoSize = True
        Me.lnklblMSRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblMSRP.Image = My.Resources.Resources.Download_18
        Me.lnklblMSRP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblMSRP.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblMSRP.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblMSRP.Location = New System.Drawing.Point(274, 14)
        Me.lnklblMSRP.Name = "lnklblMSRP"
        Me.lnklblMSRP.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblMSRP.Size = New System.Drawing.Size(200, 16)
        Me.lnklblMSRP.TabIndex = 4
        Me.lnklblMSRP.TabStop = True
        Me.lnklblMSRP.Tag = "21"
        Me.lnklblMSRP.Text = "My Screen Recorder Pro"
        Me.lnklblMSRP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblMSRP.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        '
        'lnklblDAP
        '
        Me.lnklblDAP.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblDAP.AutoSize = True
        Me.lnklblDAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblDAP.Image = My.Resources.Resources.Download_18
        Me.lnklblDAP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblDAP.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblDAP.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblDAP.Location = New System.Drawing.Point(13, 68)
        Me.lnklblDAP.Name = "lnklblDAP"
        Me.lnklblDAP.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblDAP.Size = New System.Drawing.Size(144, 16)
        Me.lnklblDAP.TabIndex = 2
        Me.lnklblDAP.TabStop = True
        Me.lnklblDAP.Tag = "31"
        Me.lnklblDAP.Text = "DVD Author Plus"
        Me.lnklblDAP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblDAP.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        '
        'lnklblSMP
        '
        Me.lnklblSMP.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblSMP.AutoSize = True
        Me.lnklblSMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblSMP.Image = My.Resources.Resources.Download_18
        Me.lnklblSMP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblSMP.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnklblSMP.LinkColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lnklblSMP.Location = New System.Drawing.Point(274, 41)
        Me.lnklblSMP.Name = "lnklblSMP"
        Me.lnklblSMP.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.lnklblSMP.Size = New System.Drawing.Size(169, 16)
        Me.lnklblSMP.TabIndex = 5
        Me.lnklblSMP.TabStop = True
        Me.lnklblSMP.Tag = "24"
        Me.lnklblSMP.Text = "Security Monitor Pro"
        Me.lnklblSMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMainHeader
        '
        Me.lblMainHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainHeader.Location = New System.Drawing.Point(94, 25)
        Me.lblMainHeader.Name = "lblMainHeader"
        Me.lblMainHeader.Size = New System.Drawing.Size(433, 37)
        Me.lblMainHeader.TabIndex = 0
        Me.lblMainHeader.Text = "Dictation Pro does not work on Windows XP." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You will need Windows 7 or Vista." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(-24, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(601, 3)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(454, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 24)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 277)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(539, 46)
        Me.Panel2.TabIndex = 1
        '
        'DownloadProductForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(539, 323)
        Me.Controls.Add(Me.pnlProductPage)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DownloadProductForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Download Product"
        Me.pnlProductPage.ResumeLayout(False)
        Me.pnlProductPage.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlProductPage As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblMainHeader As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblProductLink As System.Windows.Forms.Label
    Friend WithEvents lnklblTS As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblAFM As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblMSR As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblTTM As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblDMCP As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblDAP As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblSMP As System.Windows.Forms.LinkLabel
    Friend WithEvents lblVideoEditProduct As System.Windows.Forms.Label
    Friend WithEvents lnklblAMC As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblMSRP As System.Windows.Forms.LinkLabel
End Class
