<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
    Me.uxTitle = New System.Windows.Forms.Label
    Me.uxBeginTest = New System.Windows.Forms.Button
    Me.uxSchoolName = New System.Windows.Forms.TextBox
    Me.uxDescription = New System.Windows.Forms.Label
    Me.uxStatus = New System.Windows.Forms.Label
    Me.uxSchoolNameLabel = New System.Windows.Forms.Label
    Me.uxStartPanel = New System.Windows.Forms.Panel
    Me.uxSchoolAuthorityRequiredText = New System.Windows.Forms.Label
    Me.uxLocalAuthorityLabel = New System.Windows.Forms.Label
    Me.uxLocalAuthority = New System.Windows.Forms.TextBox
    Me.uxTitleControls = New System.Windows.Forms.Panel
    Me.uxLogo = New System.Windows.Forms.PictureBox
    Me.uxResultPanel = New System.Windows.Forms.Panel
    Me.uxRequirements = New System.Windows.Forms.GroupBox
    Me.uxV12Requirements = New System.Windows.Forms.Label
    Me.uxCopyToClipboardSuccessLabel = New System.Windows.Forms.Label
    Me.uxCopyToClipboard = New System.Windows.Forms.Button
    Me.uxStatusImage = New System.Windows.Forms.PictureBox
    Me.uxTestResultMoreInfo = New System.Windows.Forms.Label
    Me.uxTestingPanel = New System.Windows.Forms.Panel
    Me.uxProgress = New System.Windows.Forms.ProgressBar
    Me.uxTestingTitle = New System.Windows.Forms.Label
    Me.uxExit = New System.Windows.Forms.Button
    Me.uxBottomControls = New System.Windows.Forms.Panel
    Me.uxMoreInfo = New System.Windows.Forms.Button
    Me.uxStartPanel.SuspendLayout()
    Me.uxTitleControls.SuspendLayout()
    CType(Me.uxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.uxResultPanel.SuspendLayout()
    Me.uxRequirements.SuspendLayout()
    CType(Me.uxStatusImage, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.uxTestingPanel.SuspendLayout()
    Me.uxBottomControls.SuspendLayout()
    Me.SuspendLayout()
    '
    'uxTitle
    '
    Me.uxTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxTitle.Location = New System.Drawing.Point(61, 9)
    Me.uxTitle.Name = "uxTitle"
    Me.uxTitle.Size = New System.Drawing.Size(448, 41)
    Me.uxTitle.TabIndex = 0
    Me.uxTitle.Text = "QuanoRio Network Connection Test"
    Me.uxTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'uxBeginTest
    '
    Me.uxBeginTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxBeginTest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxBeginTest.Image = Global.QuanoRio.Primary.My.Resources.Resources.CirclePlay48
    Me.uxBeginTest.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.uxBeginTest.Location = New System.Drawing.Point(201, 273)
    Me.uxBeginTest.Name = "uxBeginTest"
    Me.uxBeginTest.Size = New System.Drawing.Size(154, 59)
    Me.uxBeginTest.TabIndex = 2
    Me.uxBeginTest.Text = "Begin Test"
    Me.uxBeginTest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.uxBeginTest.UseVisualStyleBackColor = True
    '
    'uxSchoolName
    '
    Me.uxSchoolName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxSchoolName.Location = New System.Drawing.Point(158, 130)
    Me.uxSchoolName.Name = "uxSchoolName"
    Me.uxSchoolName.Size = New System.Drawing.Size(328, 26)
    Me.uxSchoolName.TabIndex = 0
    '
    'uxDescription
    '
    Me.uxDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxDescription.Location = New System.Drawing.Point(11, 32)
    Me.uxDescription.Name = "uxDescription"
    Me.uxDescription.Size = New System.Drawing.Size(535, 63)
    Me.uxDescription.TabIndex = 0
    Me.uxDescription.Text = "This application will attempt to connect to the QuanoRio server. And will at" & _
        "tempt to send the test results to QuanoRio on completion."
    Me.uxDescription.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'uxStatus
    '
    Me.uxStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxStatus.Location = New System.Drawing.Point(15, 18)
    Me.uxStatus.Name = "uxStatus"
    Me.uxStatus.Size = New System.Drawing.Size(520, 37)
    Me.uxStatus.TabIndex = 0
    Me.uxStatus.Text = "Result"
    Me.uxStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'uxSchoolNameLabel
    '
    Me.uxSchoolNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxSchoolNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxSchoolNameLabel.Location = New System.Drawing.Point(15, 133)
    Me.uxSchoolNameLabel.Name = "uxSchoolNameLabel"
    Me.uxSchoolNameLabel.Size = New System.Drawing.Size(140, 20)
    Me.uxSchoolNameLabel.TabIndex = 5
    Me.uxSchoolNameLabel.Text = "School / Location"
    Me.uxSchoolNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'uxStartPanel
    '
    Me.uxStartPanel.Controls.Add(Me.uxBeginTest)
    Me.uxStartPanel.Controls.Add(Me.uxSchoolAuthorityRequiredText)
    Me.uxStartPanel.Controls.Add(Me.uxDescription)
    Me.uxStartPanel.Controls.Add(Me.uxLocalAuthorityLabel)
    Me.uxStartPanel.Controls.Add(Me.uxSchoolNameLabel)
    Me.uxStartPanel.Controls.Add(Me.uxLocalAuthority)
    Me.uxStartPanel.Controls.Add(Me.uxSchoolName)
    Me.uxStartPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.uxStartPanel.Location = New System.Drawing.Point(0, 55)
    Me.uxStartPanel.Name = "uxStartPanel"
    Me.uxStartPanel.Size = New System.Drawing.Size(568, 408)
    Me.uxStartPanel.TabIndex = 6
    '
    'uxSchoolAuthorityRequiredText
    '
    Me.uxSchoolAuthorityRequiredText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxSchoolAuthorityRequiredText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxSchoolAuthorityRequiredText.Location = New System.Drawing.Point(61, 224)
    Me.uxSchoolAuthorityRequiredText.Name = "uxSchoolAuthorityRequiredText"
    Me.uxSchoolAuthorityRequiredText.Size = New System.Drawing.Size(447, 32)
    Me.uxSchoolAuthorityRequiredText.TabIndex = 0
    Me.uxSchoolAuthorityRequiredText.Text = "Please enter your school name and local authority" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    Me.uxSchoolAuthorityRequiredText.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'uxLocalAuthorityLabel
    '
    Me.uxLocalAuthorityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxLocalAuthorityLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxLocalAuthorityLabel.Location = New System.Drawing.Point(15, 171)
    Me.uxLocalAuthorityLabel.Name = "uxLocalAuthorityLabel"
    Me.uxLocalAuthorityLabel.Size = New System.Drawing.Size(140, 47)
    Me.uxLocalAuthorityLabel.TabIndex = 5
    Me.uxLocalAuthorityLabel.Text = "Local Authority " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(if applicable)"
    Me.uxLocalAuthorityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'uxLocalAuthority
    '
    Me.uxLocalAuthority.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxLocalAuthority.Location = New System.Drawing.Point(158, 182)
    Me.uxLocalAuthority.Name = "uxLocalAuthority"
    Me.uxLocalAuthority.Size = New System.Drawing.Size(328, 26)
    Me.uxLocalAuthority.TabIndex = 1
    '
    'uxTitleControls
    '
    Me.uxTitleControls.Controls.Add(Me.uxLogo)
    Me.uxTitleControls.Controls.Add(Me.uxTitle)
    Me.uxTitleControls.Dock = System.Windows.Forms.DockStyle.Top
    Me.uxTitleControls.Location = New System.Drawing.Point(0, 0)
    Me.uxTitleControls.Name = "uxTitleControls"
    Me.uxTitleControls.Size = New System.Drawing.Size(568, 55)
    Me.uxTitleControls.TabIndex = 0
    '
    'uxLogo
    '
    Me.uxLogo.Image = Global.QuanoRio.Primary.My.Resources.Resources.Application1
    Me.uxLogo.Location = New System.Drawing.Point(8, 4)
    Me.uxLogo.Name = "uxLogo"
    Me.uxLogo.Size = New System.Drawing.Size(60, 50)
    Me.uxLogo.TabIndex = 1
    Me.uxLogo.TabStop = False
    '
    'uxResultPanel
    '
    Me.uxResultPanel.Controls.Add(Me.uxRequirements)
    Me.uxResultPanel.Controls.Add(Me.uxStatusImage)
    Me.uxResultPanel.Controls.Add(Me.uxTestResultMoreInfo)
    Me.uxResultPanel.Controls.Add(Me.uxStatus)
    Me.uxResultPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.uxResultPanel.Location = New System.Drawing.Point(0, 55)
    Me.uxResultPanel.Name = "uxResultPanel"
    Me.uxResultPanel.Size = New System.Drawing.Size(568, 408)
    Me.uxResultPanel.TabIndex = 8
    '
    'uxRequirements
    '
    Me.uxRequirements.Controls.Add(Me.uxV12Requirements)
    Me.uxRequirements.Controls.Add(Me.uxCopyToClipboardSuccessLabel)
    Me.uxRequirements.Controls.Add(Me.uxCopyToClipboard)
    Me.uxRequirements.Location = New System.Drawing.Point(15, 181)
    Me.uxRequirements.Name = "uxRequirements"
    Me.uxRequirements.Size = New System.Drawing.Size(531, 219)
    Me.uxRequirements.TabIndex = 4
    Me.uxRequirements.TabStop = False
    Me.uxRequirements.Text = "Requirements"
    Me.uxRequirements.Visible = False
    '
    'uxV12Requirements
    '
    Me.uxV12Requirements.Dock = System.Windows.Forms.DockStyle.Top
    Me.uxV12Requirements.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxV12Requirements.Location = New System.Drawing.Point(3, 16)
    Me.uxV12Requirements.Name = "uxV12Requirements"
    Me.uxV12Requirements.Size = New System.Drawing.Size(525, 128)
    Me.uxV12Requirements.TabIndex = 0
    Me.uxV12Requirements.Text = resources.GetString("uxV12Requirements.Text")
    Me.uxV12Requirements.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.uxV12Requirements.Visible = False
    '
    'uxCopyToClipboardSuccessLabel
    '
    Me.uxCopyToClipboardSuccessLabel.AutoSize = True
    Me.uxCopyToClipboardSuccessLabel.Location = New System.Drawing.Point(205, 197)
    Me.uxCopyToClipboardSuccessLabel.Name = "uxCopyToClipboardSuccessLabel"
    Me.uxCopyToClipboardSuccessLabel.Size = New System.Drawing.Size(121, 13)
    Me.uxCopyToClipboardSuccessLabel.TabIndex = 3
    Me.uxCopyToClipboardSuccessLabel.Text = "Text copied to clipboard"
    Me.uxCopyToClipboardSuccessLabel.Visible = False
    '
    'uxCopyToClipboard
    '
    Me.uxCopyToClipboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxCopyToClipboard.Image = Global.QuanoRio.Primary.My.Resources.Resources.ActivityLog32
    Me.uxCopyToClipboard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.uxCopyToClipboard.Location = New System.Drawing.Point(191, 148)
    Me.uxCopyToClipboard.Name = "uxCopyToClipboard"
    Me.uxCopyToClipboard.Size = New System.Drawing.Size(148, 43)
    Me.uxCopyToClipboard.TabIndex = 2
    Me.uxCopyToClipboard.Text = "Copy to Clipboard"
    Me.uxCopyToClipboard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.uxCopyToClipboard.UseVisualStyleBackColor = True
    Me.uxCopyToClipboard.Visible = False
    '
    'uxStatusImage
    '
    Me.uxStatusImage.Image = Global.QuanoRio.Primary.My.Resources.Resources.CircleOrange48
    Me.uxStatusImage.Location = New System.Drawing.Point(503, 6)
    Me.uxStatusImage.Name = "uxStatusImage"
    Me.uxStatusImage.Size = New System.Drawing.Size(53, 50)
    Me.uxStatusImage.TabIndex = 1
    Me.uxStatusImage.TabStop = False
    '
    'uxTestResultMoreInfo
    '
    Me.uxTestResultMoreInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxTestResultMoreInfo.Location = New System.Drawing.Point(12, 60)
    Me.uxTestResultMoreInfo.Name = "uxTestResultMoreInfo"
    Me.uxTestResultMoreInfo.Size = New System.Drawing.Size(544, 123)
    Me.uxTestResultMoreInfo.TabIndex = 0
    Me.uxTestResultMoreInfo.Text = "Result"
    Me.uxTestResultMoreInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'uxTestingPanel
    '
    Me.uxTestingPanel.Controls.Add(Me.uxProgress)
    Me.uxTestingPanel.Controls.Add(Me.uxTestingTitle)
    Me.uxTestingPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.uxTestingPanel.Location = New System.Drawing.Point(0, 55)
    Me.uxTestingPanel.Name = "uxTestingPanel"
    Me.uxTestingPanel.Size = New System.Drawing.Size(568, 408)
    Me.uxTestingPanel.TabIndex = 9
    '
    'uxProgress
    '
    Me.uxProgress.Location = New System.Drawing.Point(105, 202)
    Me.uxProgress.Name = "uxProgress"
    Me.uxProgress.Size = New System.Drawing.Size(358, 23)
    Me.uxProgress.TabIndex = 2
    '
    'uxTestingTitle
    '
    Me.uxTestingTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.uxTestingTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxTestingTitle.Location = New System.Drawing.Point(18, 134)
    Me.uxTestingTitle.Name = "uxTestingTitle"
    Me.uxTestingTitle.Size = New System.Drawing.Size(520, 37)
    Me.uxTestingTitle.TabIndex = 0
    Me.uxTestingTitle.Text = "Testing Connection..."
    Me.uxTestingTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'uxExit
    '
    Me.uxExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxExit.Location = New System.Drawing.Point(481, 9)
    Me.uxExit.Name = "uxExit"
    Me.uxExit.Size = New System.Drawing.Size(75, 23)
    Me.uxExit.TabIndex = 3
    Me.uxExit.Text = "Exit"
    Me.uxExit.UseVisualStyleBackColor = True
    '
    'uxBottomControls
    '
    Me.uxBottomControls.Controls.Add(Me.uxMoreInfo)
    Me.uxBottomControls.Controls.Add(Me.uxExit)
    Me.uxBottomControls.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.uxBottomControls.Location = New System.Drawing.Point(0, 463)
    Me.uxBottomControls.Name = "uxBottomControls"
    Me.uxBottomControls.Size = New System.Drawing.Size(568, 44)
    Me.uxBottomControls.TabIndex = 3
    '
    'uxMoreInfo
    '
    Me.uxMoreInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
    Me.uxMoreInfo.Location = New System.Drawing.Point(12, 9)
    Me.uxMoreInfo.Name = "uxMoreInfo"
    Me.uxMoreInfo.Size = New System.Drawing.Size(132, 23)
    Me.uxMoreInfo.TabIndex = 4
    Me.uxMoreInfo.Text = "More Information"
    Me.uxMoreInfo.UseVisualStyleBackColor = True
    Me.uxMoreInfo.Visible = False
    '
    'Main
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(568, 507)
    Me.Controls.Add(Me.uxResultPanel)
    Me.Controls.Add(Me.uxTestingPanel)
    Me.Controls.Add(Me.uxStartPanel)
    Me.Controls.Add(Me.uxBottomControls)
    Me.Controls.Add(Me.uxTitleControls)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = Global.QuanoRio.Primary.My.Resources.Resources.Application
    Me.MaximizeBox = False
    Me.MinimumSize = New System.Drawing.Size(574, 500)
    Me.Name = "Main"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "QuanoRio Network Connection Test"
    Me.uxStartPanel.ResumeLayout(False)
    Me.uxStartPanel.PerformLayout()
    Me.uxTitleControls.ResumeLayout(False)
    CType(Me.uxLogo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.uxResultPanel.ResumeLayout(False)
    Me.uxRequirements.ResumeLayout(False)
    Me.uxRequirements.PerformLayout()
    CType(Me.uxStatusImage, System.ComponentModel.ISupportInitialize).EndInit()
    Me.uxTestingPanel.ResumeLayout(False)
    Me.uxBottomControls.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents uxTitle As System.Windows.Forms.Label
  Friend WithEvents uxBeginTest As System.Windows.Forms.Button
  Friend WithEvents uxSchoolName As System.Windows.Forms.TextBox
  Friend WithEvents uxDescription As System.Windows.Forms.Label
  Friend WithEvents uxStatus As System.Windows.Forms.Label
  Friend WithEvents uxSchoolNameLabel As System.Windows.Forms.Label
  Friend WithEvents uxStartPanel As System.Windows.Forms.Panel
  Friend WithEvents uxLocalAuthorityLabel As System.Windows.Forms.Label
  Friend WithEvents uxLocalAuthority As System.Windows.Forms.TextBox
  Friend WithEvents uxTitleControls As System.Windows.Forms.Panel
  Friend WithEvents uxResultPanel As System.Windows.Forms.Panel
  Friend WithEvents uxSchoolAuthorityRequiredText As System.Windows.Forms.Label
  Friend WithEvents uxTestResultMoreInfo As System.Windows.Forms.Label
  Friend WithEvents uxLogo As System.Windows.Forms.PictureBox
  Friend WithEvents uxStatusImage As System.Windows.Forms.PictureBox
  Friend WithEvents uxTestingPanel As System.Windows.Forms.Panel
  Friend WithEvents uxTestingTitle As System.Windows.Forms.Label
  Friend WithEvents uxExit As System.Windows.Forms.Button
  Friend WithEvents uxBottomControls As System.Windows.Forms.Panel
  Friend WithEvents uxProgress As System.Windows.Forms.ProgressBar
  Friend WithEvents uxV12Requirements As System.Windows.Forms.Label
  Friend WithEvents uxCopyToClipboard As System.Windows.Forms.Button
  Friend WithEvents uxCopyToClipboardSuccessLabel As System.Windows.Forms.Label
  Friend WithEvents uxRequirements As System.Windows.Forms.GroupBox
  Friend WithEvents uxMoreInfo As System.Windows.Forms.Button

End Class
