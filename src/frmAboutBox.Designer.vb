<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAboutBox
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAboutBox))
    Me.lblCopyright = New System.Windows.Forms.Label()
    Me.lblVersion = New System.Windows.Forms.Label()
    Me.lblDeveloper = New System.Windows.Forms.Label()
    Me.lblApplicationDescription = New System.Windows.Forms.Label()
    Me.lblApplicationTitle = New System.Windows.Forms.Label()
    Me.pbxApplicationIcon = New System.Windows.Forms.PictureBox()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.lnkWebsite = New System.Windows.Forms.LinkLabel()
    Me.lnkFeatureRequests = New System.Windows.Forms.LinkLabel()
    CType(Me.pbxApplicationIcon, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'lblCopyright
    '
    Me.lblCopyright.AutoSize = True
    Me.lblCopyright.Location = New System.Drawing.Point(171, 97)
    Me.lblCopyright.Name = "lblCopyright"
    Me.lblCopyright.Size = New System.Drawing.Size(51, 13)
    Me.lblCopyright.TabIndex = 11
    Me.lblCopyright.Text = "Copyright"
    '
    'lblVersion
    '
    Me.lblVersion.AutoSize = True
    Me.lblVersion.Location = New System.Drawing.Point(171, 119)
    Me.lblVersion.Name = "lblVersion"
    Me.lblVersion.Size = New System.Drawing.Size(42, 13)
    Me.lblVersion.TabIndex = 10
    Me.lblVersion.Text = "Version"
    '
    'lblDeveloper
    '
    Me.lblDeveloper.AutoSize = True
    Me.lblDeveloper.Location = New System.Drawing.Point(171, 75)
    Me.lblDeveloper.Name = "lblDeveloper"
    Me.lblDeveloper.Size = New System.Drawing.Size(56, 13)
    Me.lblDeveloper.TabIndex = 9
    Me.lblDeveloper.Text = "Developer"
    '
    'lblApplicationDescription
    '
    Me.lblApplicationDescription.AutoSize = True
    Me.lblApplicationDescription.Location = New System.Drawing.Point(171, 38)
    Me.lblApplicationDescription.Name = "lblApplicationDescription"
    Me.lblApplicationDescription.Size = New System.Drawing.Size(115, 13)
    Me.lblApplicationDescription.TabIndex = 8
    Me.lblApplicationDescription.Text = "Application Description"
    '
    'lblApplicationTitle
    '
    Me.lblApplicationTitle.AutoSize = True
    Me.lblApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblApplicationTitle.Location = New System.Drawing.Point(168, 12)
    Me.lblApplicationTitle.Name = "lblApplicationTitle"
    Me.lblApplicationTitle.Size = New System.Drawing.Size(165, 26)
    Me.lblApplicationTitle.TabIndex = 7
    Me.lblApplicationTitle.Text = "Application Title"
    '
    'pbxApplicationIcon
    '
    Me.pbxApplicationIcon.Image = CType(resources.GetObject("pbxApplicationIcon.Image"), System.Drawing.Image)
    Me.pbxApplicationIcon.Location = New System.Drawing.Point(12, 12)
    Me.pbxApplicationIcon.Name = "pbxApplicationIcon"
    Me.pbxApplicationIcon.Size = New System.Drawing.Size(153, 208)
    Me.pbxApplicationIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbxApplicationIcon.TabIndex = 6
    Me.pbxApplicationIcon.TabStop = False
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(338, 198)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(75, 23)
    Me.Button1.TabIndex = 12
    Me.Button1.Text = "OK"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(171, 141)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(94, 13)
    Me.Label1.TabIndex = 13
    Me.Label1.Text = "Feature Requests:"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(171, 163)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(49, 13)
    Me.Label2.TabIndex = 14
    Me.Label2.Text = "Website:"
    '
    'lnkWebsite
    '
    Me.lnkWebsite.AutoSize = True
    Me.lnkWebsite.Location = New System.Drawing.Point(218, 163)
    Me.lnkWebsite.Name = "lnkWebsite"
    Me.lnkWebsite.Size = New System.Drawing.Size(169, 13)
    Me.lnkWebsite.TabIndex = 15
    Me.lnkWebsite.TabStop = True
    Me.lnkWebsite.Text = "www.alarmdev.example/apps"
    '
    'lnkFeatureRequests
    '
    Me.lnkFeatureRequests.AutoSize = True
    Me.lnkFeatureRequests.Location = New System.Drawing.Point(263, 141)
    Me.lnkFeatureRequests.Name = "lnkFeatureRequests"
    Me.lnkFeatureRequests.Size = New System.Drawing.Size(148, 13)
    Me.lnkFeatureRequests.TabIndex = 16
    Me.lnkFeatureRequests.TabStop = True
    Me.lnkFeatureRequests.Text = "apps@alarmdev.example"
    '
    'frmAboutBox
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(420, 233)
    Me.Controls.Add(Me.lnkFeatureRequests)
    Me.Controls.Add(Me.lnkWebsite)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.lblCopyright)
    Me.Controls.Add(Me.lblVersion)
    Me.Controls.Add(Me.lblDeveloper)
    Me.Controls.Add(Me.lblApplicationDescription)
    Me.Controls.Add(Me.lblApplicationTitle)
    Me.Controls.Add(Me.pbxApplicationIcon)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmAboutBox"
    Me.Padding = New System.Windows.Forms.Padding(9)
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "AboutBox1"
    CType(Me.pbxApplicationIcon, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents lblCopyright As System.Windows.Forms.Label
  Friend WithEvents lblVersion As System.Windows.Forms.Label
  Friend WithEvents lblDeveloper As System.Windows.Forms.Label
  Friend WithEvents lblApplicationDescription As System.Windows.Forms.Label
  Friend WithEvents lblApplicationTitle As System.Windows.Forms.Label
  Friend WithEvents pbxApplicationIcon As System.Windows.Forms.PictureBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents lnkWebsite As System.Windows.Forms.LinkLabel
  Friend WithEvents lnkFeatureRequests As System.Windows.Forms.LinkLabel

End Class
