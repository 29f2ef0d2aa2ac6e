<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoreInformationDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MoreInformationDialog))
        Me.uxTitleControls = New System.Windows.Forms.Panel()
        Me.uxLogo = New System.Windows.Forms.PictureBox()
        Me.uxTitle = New System.Windows.Forms.Label()
        Me.uxBottomControls = New System.Windows.Forms.Panel()
        Me.uxClose = New System.Windows.Forms.Button()
        Me.uxMoreInfoPanel = New System.Windows.Forms.Panel()
        Me.uxCopyToClipboardSuccessLabel = New System.Windows.Forms.Label()
        Me.uxCopyToClipboard = New System.Windows.Forms.Button()
        Me.uxMoreInfo = New System.Windows.Forms.Label()
        Me.uxTitleControls.SuspendLayout()
        CType(Me.uxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxBottomControls.SuspendLayout()
        Me.uxMoreInfoPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxTitleControls
        '
        Me.uxTitleControls.Controls.Add(Me.uxLogo)
        Me.uxTitleControls.Controls.Add(Me.uxTitle)
        Me.uxTitleControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.uxTitleControls.Location = New System.Drawing.Point(0, 0)
        Me.uxTitleControls.Name = "uxTitleControls"
        Me.uxTitleControls.Size = New System.Drawing.Size(488, 55)
        Me.uxTitleControls.TabIndex = 1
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
        'uxTitle
        '
        Me.uxTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.uxTitle.Location = New System.Drawing.Point(61, 9)
        Me.uxTitle.Name = "uxTitle"
        Me.uxTitle.Size = New System.Drawing.Size(424, 41)
        Me.uxTitle.TabIndex = 0
        Me.uxTitle.Text = "QuanoRio Network Connection Test"
        Me.uxTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxBottomControls
        '
        Me.uxBottomControls.Controls.Add(Me.uxClose)
        Me.uxBottomControls.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uxBottomControls.Location = New System.Drawing.Point(0, 417)
        Me.uxBottomControls.Name = "uxBottomControls"
        Me.uxBottomControls.Size = New System.Drawing.Size(488, 44)
        Me.uxBottomControls.TabIndex = 4
        '
        'uxClose
        '
        Me.uxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.uxClose.Location = New System.Drawing.Point(401, 9)
        Me.uxClose.Name = "uxClose"
        Me.uxClose.Size = New System.Drawing.Size(75, 23)
        Me.uxClose.TabIndex = 3
        Me.uxClose.Text = "Close"
        Me.uxClose.UseVisualStyleBackColor = True
        '
        'uxMoreInfoPanel
        '
        Me.uxMoreInfoPanel.Controls.Add(Me.uxCopyToClipboardSuccessLabel)
        Me.uxMoreInfoPanel.Controls.Add(Me.uxCopyToClipboard)
        Me.uxMoreInfoPanel.Controls.Add(Me.uxMoreInfo)
        Me.uxMoreInfoPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxMoreInfoPanel.Location = New System.Drawing.Point(0, 55)
        Me.uxMoreInfoPanel.Name = "uxMoreInfoPanel"
        Me.uxMoreInfoPanel.Size = New System.Drawing.Size(488, 362)
        Me.uxMoreInfoPanel.TabIndex = 5
        '
        'uxCopyToClipboardSuccessLabel
        '
        Me.uxCopyToClipboardSuccessLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxCopyToClipboardSuccessLabel.AutoSize = True
        Me.uxCopyToClipboardSuccessLabel.Location = New System.Drawing.Point(184, 335)
        Me.uxCopyToClipboardSuccessLabel.Name = "uxCopyToClipboardSuccessLabel"
        Me.uxCopyToClipboardSuccessLabel.Size = New System.Drawing.Size(121, 13)
        Me.uxCopyToClipboardSuccessLabel.TabIndex = 5
        Me.uxCopyToClipboardSuccessLabel.Text = "Text copied to clipboard"
        Me.uxCopyToClipboardSuccessLabel.Visible = False
        '
        'uxCopyToClipboard
        '
        Me.uxCopyToClipboard.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxCopyToClipboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxCopyToClipboard.Image = Global.QuanoRio.Primary.My.Resources.Resources.ActivityLog32
        Me.uxCopyToClipboard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uxCopyToClipboard.Location = New System.Drawing.Point(170, 286)
        Me.uxCopyToClipboard.Name = "uxCopyToClipboard"
        Me.uxCopyToClipboard.Size = New System.Drawing.Size(148, 43)
        Me.uxCopyToClipboard.TabIndex = 4
        Me.uxCopyToClipboard.Text = "Copy to Clipboard"
        Me.uxCopyToClipboard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uxCopyToClipboard.UseVisualStyleBackColor = True
        '
        'uxMoreInfo
        '
        Me.uxMoreInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxMoreInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxMoreInfo.Location = New System.Drawing.Point(12, 16)
        Me.uxMoreInfo.Name = "uxMoreInfo"
        Me.uxMoreInfo.Size = New System.Drawing.Size(464, 250)
        Me.uxMoreInfo.TabIndex = 0
        '
        'MoreInformationDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 461)
        Me.Controls.Add(Me.uxMoreInfoPanel)
        Me.Controls.Add(Me.uxBottomControls)
        Me.Controls.Add(Me.uxTitleControls)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(504, 499)
        Me.Name = "MoreInformationDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "More Information"
        Me.uxTitleControls.ResumeLayout(False)
        CType(Me.uxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxBottomControls.ResumeLayout(False)
        Me.uxMoreInfoPanel.ResumeLayout(False)
        Me.uxMoreInfoPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxTitleControls As System.Windows.Forms.Panel
    Friend WithEvents uxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents uxTitle As System.Windows.Forms.Label
    Friend WithEvents uxBottomControls As System.Windows.Forms.Panel
    Friend WithEvents uxClose As System.Windows.Forms.Button
    Friend WithEvents uxMoreInfoPanel As System.Windows.Forms.Panel
    Friend WithEvents uxMoreInfo As System.Windows.Forms.Label
    Friend WithEvents uxCopyToClipboardSuccessLabel As System.Windows.Forms.Label
    Friend WithEvents uxCopyToClipboard As System.Windows.Forms.Button
End Class
