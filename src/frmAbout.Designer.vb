<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDeployment = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblFlashWritesRemaining = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTxWaitSeconds = New System.Windows.Forms.Label()
        Me.lblRxWaitSeconds = New System.Windows.Forms.Label()
        Me.lblDisplayVersion = New System.Windows.Forms.Label()
        Me.txtBoxDescription = New System.Windows.Forms.TextBox()
        Me.txtDisplaySoftwareKey = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblDataDumpErrorCount = New System.Windows.Forms.Label()
        Me.lblOwner = New System.Windows.Forms.Label()
        Me.lblLaunchCount = New System.Windows.Forms.Label()
        Me.lblProductKey = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lblBypassCountdownCounter = New System.Windows.Forms.Label()
        Me.cmdInstallPatch = New System.Windows.Forms.Button()
        Me.lblUpdatePath = New System.Windows.Forms.Label()
        Me.lblEulaAccepted = New System.Windows.Forms.Label()
        Me.lblUserAgreementLink = New System.Windows.Forms.Label()
        Me.LblCompanyName = New System.Windows.Forms.Label()
        Me.LblCopyright = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.LblProductName = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblUserLevel = New System.Windows.Forms.Label()
        Me.lblScanRate = New System.Windows.Forms.Label()
        Me.lblFirmware = New System.Windows.Forms.Label()
        Me.lblUserAccess = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label4.Location = New System.Drawing.Point(14, 361)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 17)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "https://www.vendor-site.example"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(16, 284)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(282, 67)
        Me.Panel1.TabIndex = 53
        '
        'lblDeployment
        '
        Me.lblDeployment.AutoSize = True
        Me.lblDeployment.Location = New System.Drawing.Point(231, 57)
        Me.lblDeployment.Name = "lblDeployment"
        Me.lblDeployment.Size = New System.Drawing.Size(39, 13)
        Me.lblDeployment.TabIndex = 52
        Me.lblDeployment.Text = "Label1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(364, 339)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Flash Writes Remaining"
        Me.Label3.Visible = False
        '
        'lblFlashWritesRemaining
        '
        Me.lblFlashWritesRemaining.ForeColor = System.Drawing.Color.Black
        Me.lblFlashWritesRemaining.Location = New System.Drawing.Point(304, 339)
        Me.lblFlashWritesRemaining.Name = "lblFlashWritesRemaining"
        Me.lblFlashWritesRemaining.Size = New System.Drawing.Size(56, 12)
        Me.lblFlashWritesRemaining.TabIndex = 50
        Me.lblFlashWritesRemaining.Text = "2500"
        Me.lblFlashWritesRemaining.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFlashWritesRemaining.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(364, 319)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "RXWait"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(364, 299)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "TXDelay"
        Me.Label1.Visible = False
        '
        'lblTxWaitSeconds
        '
        Me.lblTxWaitSeconds.Location = New System.Drawing.Point(328, 299)
        Me.lblTxWaitSeconds.Name = "lblTxWaitSeconds"
        Me.lblTxWaitSeconds.Size = New System.Drawing.Size(32, 15)
        Me.lblTxWaitSeconds.TabIndex = 47
        Me.lblTxWaitSeconds.Text = "---"
        Me.lblTxWaitSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTxWaitSeconds.Visible = False
        '
        'lblRxWaitSeconds
        '
        Me.lblRxWaitSeconds.Location = New System.Drawing.Point(328, 319)
        Me.lblRxWaitSeconds.Name = "lblRxWaitSeconds"
        Me.lblRxWaitSeconds.Size = New System.Drawing.Size(32, 15)
        Me.lblRxWaitSeconds.TabIndex = 46
        Me.lblRxWaitSeconds.Text = "---"
        Me.lblRxWaitSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRxWaitSeconds.Visible = False
        '
        'lblDisplayVersion
        '
        Me.lblDisplayVersion.AutoSize = True
        Me.lblDisplayVersion.Location = New System.Drawing.Point(231, 72)
        Me.lblDisplayVersion.Name = "lblDisplayVersion"
        Me.lblDisplayVersion.Size = New System.Drawing.Size(28, 13)
        Me.lblDisplayVersion.TabIndex = 45
        Me.lblDisplayVersion.Text = "- - - -"
        Me.lblDisplayVersion.Visible = False
        '
        'txtBoxDescription
        '
        Me.txtBoxDescription.Location = New System.Drawing.Point(12, 159)
        Me.txtBoxDescription.Multiline = True
        Me.txtBoxDescription.Name = "txtBoxDescription"
        Me.txtBoxDescription.ReadOnly = True
        Me.txtBoxDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBoxDescription.Size = New System.Drawing.Size(546, 114)
        Me.txtBoxDescription.TabIndex = 33
        Me.txtBoxDescription.TabStop = False
        Me.txtBoxDescription.Text = resources.GetString("txtBoxDescription.Text")
        '
        'txtDisplaySoftwareKey
        '
        Me.txtDisplaySoftwareKey.BackColor = System.Drawing.SystemColors.Control
        Me.txtDisplaySoftwareKey.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDisplaySoftwareKey.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDisplaySoftwareKey.Location = New System.Drawing.Point(234, 24)
        Me.txtDisplaySoftwareKey.Name = "txtDisplaySoftwareKey"
        Me.txtDisplaySoftwareKey.ReadOnly = True
        Me.txtDisplaySoftwareKey.Size = New System.Drawing.Size(236, 13)
        Me.txtDisplaySoftwareKey.TabIndex = 18
        Me.txtDisplaySoftwareKey.TabStop = False
        Me.txtDisplaySoftwareKey.Text = "Not Registered"
        Me.txtDisplaySoftwareKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDataDumpErrorCount)
        Me.GroupBox1.Controls.Add(Me.txtDisplaySoftwareKey)
        Me.GroupBox1.Controls.Add(Me.lblOwner)
        Me.GroupBox1.Controls.Add(Me.lblLaunchCount)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(546, 48)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        '
        'lblDataDumpErrorCount
        '
        Me.lblDataDumpErrorCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblDataDumpErrorCount.Location = New System.Drawing.Point(487, 7)
        Me.lblDataDumpErrorCount.Name = "lblDataDumpErrorCount"
        Me.lblDataDumpErrorCount.Size = New System.Drawing.Size(53, 20)
        Me.lblDataDumpErrorCount.TabIndex = 19
        Me.lblDataDumpErrorCount.Text = "00"
        Me.lblDataDumpErrorCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDataDumpErrorCount.Visible = False
        '
        'lblOwner
        '
        Me.lblOwner.Location = New System.Drawing.Point(8, 20)
        Me.lblOwner.Name = "lblOwner"
        Me.lblOwner.Size = New System.Drawing.Size(192, 20)
        Me.lblOwner.TabIndex = 15
        Me.lblOwner.Text = "Not Registered"
        Me.lblOwner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLaunchCount
        '
        Me.lblLaunchCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblLaunchCount.Location = New System.Drawing.Point(487, 25)
        Me.lblLaunchCount.Name = "lblLaunchCount"
        Me.lblLaunchCount.Size = New System.Drawing.Size(53, 20)
        Me.lblLaunchCount.TabIndex = 9
        Me.lblLaunchCount.Text = "00"
        Me.lblLaunchCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProductKey
        '
        Me.lblProductKey.AutoSize = True
        Me.lblProductKey.Location = New System.Drawing.Point(32, 469)
        Me.lblProductKey.Name = "lblProductKey"
        Me.lblProductKey.Size = New System.Drawing.Size(65, 13)
        Me.lblProductKey.TabIndex = 43
        Me.lblProductKey.Text = "Product Key"
        Me.lblProductKey.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lblBypassCountdownCounter
        '
        Me.lblBypassCountdownCounter.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblBypassCountdownCounter.Location = New System.Drawing.Point(132, 611)
        Me.lblBypassCountdownCounter.Name = "lblBypassCountdownCounter"
        Me.lblBypassCountdownCounter.Size = New System.Drawing.Size(44, 13)
        Me.lblBypassCountdownCounter.TabIndex = 41
        Me.lblBypassCountdownCounter.Text = "00"
        Me.lblBypassCountdownCounter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdInstallPatch
        '
        Me.cmdInstallPatch.Enabled = False
        Me.cmdInstallPatch.Location = New System.Drawing.Point(8, 417)
        Me.cmdInstallPatch.Name = "cmdInstallPatch"
        Me.cmdInstallPatch.Size = New System.Drawing.Size(108, 23)
        Me.cmdInstallPatch.TabIndex = 42
        Me.cmdInstallPatch.Text = "Install Revision"
        Me.cmdInstallPatch.UseVisualStyleBackColor = True
        Me.cmdInstallPatch.Visible = False
        '
        'lblUpdatePath
        '
        Me.lblUpdatePath.AutoSize = True
        Me.lblUpdatePath.Location = New System.Drawing.Point(13, 368)
        Me.lblUpdatePath.Name = "lblUpdatePath"
        Me.lblUpdatePath.Size = New System.Drawing.Size(10, 13)
        Me.lblUpdatePath.TabIndex = 54
        Me.lblUpdatePath.Text = "."
        '
        'lblEulaAccepted
        '
        Me.lblEulaAccepted.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblEulaAccepted.Location = New System.Drawing.Point(276, 611)
        Me.lblEulaAccepted.Name = "lblEulaAccepted"
        Me.lblEulaAccepted.Size = New System.Drawing.Size(84, 13)
        Me.lblEulaAccepted.TabIndex = 40
        Me.lblEulaAccepted.Text = "--"
        Me.lblEulaAccepted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUserAgreementLink
        '
        Me.lblUserAgreementLink.AutoSize = True
        Me.lblUserAgreementLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUserAgreementLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserAgreementLink.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblUserAgreementLink.Location = New System.Drawing.Point(320, 279)
        Me.lblUserAgreementLink.Name = "lblUserAgreementLink"
        Me.lblUserAgreementLink.Size = New System.Drawing.Size(189, 13)
        Me.lblUserAgreementLink.TabIndex = 34
        Me.lblUserAgreementLink.Text = "View the End-User License Agreement"
        '
        'LblCompanyName
        '
        Me.LblCompanyName.AutoSize = True
        Me.LblCompanyName.Location = New System.Drawing.Point(231, 27)
        Me.LblCompanyName.Name = "LblCompanyName"
        Me.LblCompanyName.Size = New System.Drawing.Size(39, 13)
        Me.LblCompanyName.TabIndex = 38
        Me.LblCompanyName.Text = "Label1"
        '
        'LblCopyright
        '
        Me.LblCopyright.AutoSize = True
        Me.LblCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCopyright.Location = New System.Drawing.Point(231, 42)
        Me.LblCopyright.Name = "LblCopyright"
        Me.LblCopyright.Size = New System.Drawing.Size(45, 13)
        Me.LblCopyright.TabIndex = 37
        Me.LblCopyright.Text = "Label1"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(231, 87)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(39, 13)
        Me.lblVersion.TabIndex = 36
        Me.lblVersion.Text = "Label1"
        Me.lblVersion.Visible = False
        '
        'LblProductName
        '
        Me.LblProductName.AutoSize = True
        Me.LblProductName.Location = New System.Drawing.Point(231, 12)
        Me.LblProductName.Name = "LblProductName"
        Me.LblProductName.Size = New System.Drawing.Size(39, 13)
        Me.LblProductName.TabIndex = 35
        Me.LblProductName.Text = "Label1"
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(483, 299)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 32
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(214, 93)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'lblUserLevel
        '
        Me.lblUserLevel.AutoSize = True
        Me.lblUserLevel.Location = New System.Drawing.Point(476, 368)
        Me.lblUserLevel.Name = "lblUserLevel"
        Me.lblUserLevel.Size = New System.Drawing.Size(33, 13)
        Me.lblUserLevel.TabIndex = 56
        Me.lblUserLevel.Text = "UL: 0"
        Me.lblUserLevel.Visible = False
        '
        'lblScanRate
        '
        Me.lblScanRate.AutoSize = True
        Me.lblScanRate.Location = New System.Drawing.Point(276, 368)
        Me.lblScanRate.Name = "lblScanRate"
        Me.lblScanRate.Size = New System.Drawing.Size(42, 13)
        Me.lblScanRate.TabIndex = 57
        Me.lblScanRate.Text = "Rate: 0"
        Me.lblScanRate.Visible = False
        '
        'lblFirmware
        '
        Me.lblFirmware.AutoSize = True
        Me.lblFirmware.Location = New System.Drawing.Point(513, 349)
        Me.lblFirmware.Name = "lblFirmware"
        Me.lblFirmware.Size = New System.Drawing.Size(39, 13)
        Me.lblFirmware.TabIndex = 58
        Me.lblFirmware.Text = "Label5"
        Me.lblFirmware.Visible = False
        '
        'lblUserAccess
        '
        Me.lblUserAccess.AutoSize = True
        Me.lblUserAccess.Location = New System.Drawing.Point(355, 368)
        Me.lblUserAccess.Name = "lblUserAccess"
        Me.lblUserAccess.Size = New System.Drawing.Size(67, 13)
        Me.lblUserAccess.TabIndex = 59
        Me.lblUserAccess.Text = "User Access"
        Me.lblUserAccess.Visible = False
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 386)
        Me.Controls.Add(Me.lblUserAccess)
        Me.Controls.Add(Me.lblFirmware)
        Me.Controls.Add(Me.lblScanRate)
        Me.Controls.Add(Me.lblUserLevel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblDeployment)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblFlashWritesRemaining)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTxWaitSeconds)
        Me.Controls.Add(Me.lblRxWaitSeconds)
        Me.Controls.Add(Me.lblDisplayVersion)
        Me.Controls.Add(Me.txtBoxDescription)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblProductKey)
        Me.Controls.Add(Me.lblBypassCountdownCounter)
        Me.Controls.Add(Me.cmdInstallPatch)
        Me.Controls.Add(Me.lblUpdatePath)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblEulaAccepted)
        Me.Controls.Add(Me.lblUserAgreementLink)
        Me.Controls.Add(Me.LblCompanyName)
        Me.Controls.Add(Me.LblCopyright)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.LblProductName)
        Me.Controls.Add(Me.cmdOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Valdarel Software Manager"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDeployment As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFlashWritesRemaining As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTxWaitSeconds As System.Windows.Forms.Label
    Friend WithEvents lblRxWaitSeconds As System.Windows.Forms.Label
    Friend WithEvents lblDisplayVersion As System.Windows.Forms.Label
    Friend WithEvents txtBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtDisplaySoftwareKey As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblOwner As System.Windows.Forms.Label
    Friend WithEvents lblLaunchCount As System.Windows.Forms.Label
    Friend WithEvents lblProductKey As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblBypassCountdownCounter As System.Windows.Forms.Label
    Friend WithEvents cmdInstallPatch As System.Windows.Forms.Button
    Friend WithEvents lblUpdatePath As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblEulaAccepted As System.Windows.Forms.Label
    Friend WithEvents lblUserAgreementLink As System.Windows.Forms.Label
    Friend WithEvents LblCompanyName As System.Windows.Forms.Label
    Friend WithEvents LblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents LblProductName As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents lblUserLevel As System.Windows.Forms.Label
    Friend WithEvents lblScanRate As System.Windows.Forms.Label
    Friend WithEvents lblDataDumpErrorCount As System.Windows.Forms.Label
    Friend WithEvents lblFirmware As System.Windows.Forms.Label
    Friend WithEvents lblUserAccess As System.Windows.Forms.Label

End Class
