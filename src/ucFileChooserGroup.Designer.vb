<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFileChooserGroup
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFileChooserGroup))
        Me.gbFiles = New System.Windows.Forms.GroupBox
        Me.btnChooseFile2 = New System.Windows.Forms.Button
        Me.rbThisFile2 = New System.Windows.Forms.RadioButton
        Me.tbxFilePath2 = New System.Windows.Forms.TextBox
        Me.btnChooseFile1 = New System.Windows.Forms.Button
        Me.rbThisFile1 = New System.Windows.Forms.RadioButton
        Me.tbxFilePath1 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.gbFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbFiles
        '
        Me.gbFiles.Controls.Add(Me.btnChooseFile2)
        Me.gbFiles.Controls.Add(Me.rbThisFile2)
        Me.gbFiles.Controls.Add(Me.tbxFilePath2)
        Me.gbFiles.Controls.Add(Me.btnChooseFile1)
        Me.gbFiles.Controls.Add(Me.rbThisFile1)
        Me.gbFiles.Controls.Add(Me.tbxFilePath1)
        Me.gbFiles.Location = New System.Drawing.Point(0, 0)
        Me.gbFiles.Name = "gbFiles"
        Me.gbFiles.Size = New System.Drawing.Size(388, 73)
        Me.gbFiles.TabIndex = 0
        Me.gbFiles.TabStop = False
        Me.gbFiles.Text = "File to Play"
        '
        'btnChooseFile2
        '
        Me.btnChooseFile2.Enabled = False
        Me.btnChooseFile2.Image = CType(resources.GetObject("btnChooseFile2.Image"), System.Drawing.Image)
        Me.btnChooseFile2.Location = New System.Drawing.Point(356, 44)
        Me.btnChooseFile2.Name = "btnChooseFile2"
        Me.btnChooseFile2.Size = New System.Drawing.Size(26, 20)
        Me.btnChooseFile2.TabIndex = 9
        Me.btnChooseFile2.UseVisualStyleBackColor = True
        '
        'rbThisFile2
        '
        Me.rbThisFile2.AutoSize = True
        Me.rbThisFile2.Location = New System.Drawing.Point(6, 48)
        Me.rbThisFile2.Name = "rbThisFile2"
        Me.rbThisFile2.Size = New System.Drawing.Size(14, 13)
        Me.rbThisFile2.TabIndex = 7
        Me.rbThisFile2.UseVisualStyleBackColor = True
        '
        'tbxFilePath2
        '
        Me.tbxFilePath2.AllowDrop = True
        Me.tbxFilePath2.Enabled = False
        Me.tbxFilePath2.Location = New System.Drawing.Point(26, 44)
        Me.tbxFilePath2.Name = "tbxFilePath2"
        Me.tbxFilePath2.Size = New System.Drawing.Size(324, 20)
        Me.tbxFilePath2.TabIndex = 8
        '
        'btnChooseFile1
        '
        Me.btnChooseFile1.Enabled = False
        Me.btnChooseFile1.Image = CType(resources.GetObject("btnChooseFile1.Image"), System.Drawing.Image)
        Me.btnChooseFile1.Location = New System.Drawing.Point(356, 19)
        Me.btnChooseFile1.Name = "btnChooseFile1"
        Me.btnChooseFile1.Size = New System.Drawing.Size(26, 20)
        Me.btnChooseFile1.TabIndex = 6
        Me.btnChooseFile1.UseVisualStyleBackColor = True
        '
        'rbThisFile1
        '
        Me.rbThisFile1.AutoSize = True
        Me.rbThisFile1.Location = New System.Drawing.Point(6, 23)
        Me.rbThisFile1.Name = "rbThisFile1"
        Me.rbThisFile1.Size = New System.Drawing.Size(14, 13)
        Me.rbThisFile1.TabIndex = 4
        Me.rbThisFile1.UseVisualStyleBackColor = True
        '
        'tbxFilePath1
        '
        Me.tbxFilePath1.AllowDrop = True
        Me.tbxFilePath1.Enabled = False
        Me.tbxFilePath1.Location = New System.Drawing.Point(26, 19)
        Me.tbxFilePath1.Name = "tbxFilePath1"
        Me.tbxFilePath1.Size = New System.Drawing.Size(324, 20)
        Me.tbxFilePath1.TabIndex = 5
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ucFileChooserGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.gbFiles)
        Me.Name = "ucFileChooserGroup"
        Me.Size = New System.Drawing.Size(392, 77)
        Me.gbFiles.ResumeLayout(False)
        Me.gbFiles.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbFiles As System.Windows.Forms.GroupBox
    Friend WithEvents btnChooseFile2 As System.Windows.Forms.Button
    Friend WithEvents rbThisFile2 As System.Windows.Forms.RadioButton
    Friend WithEvents tbxFilePath2 As System.Windows.Forms.TextBox
    Friend WithEvents btnChooseFile1 As System.Windows.Forms.Button
    Friend WithEvents rbThisFile1 As System.Windows.Forms.RadioButton
    Friend WithEvents tbxFilePath1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
