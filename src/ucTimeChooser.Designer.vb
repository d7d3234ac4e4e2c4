<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTimeChooser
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
        Me.chkAlarm = New System.Windows.Forms.CheckBox
        Me.nudHour = New System.Windows.Forms.NumericUpDown
        Me.lblSeparator1 = New System.Windows.Forms.Label
        Me.nudMinute = New System.Windows.Forms.NumericUpDown
        Me.lblSeparator2 = New System.Windows.Forms.Label
        Me.nudSecond = New System.Windows.Forms.NumericUpDown
        CType(Me.nudHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkAlarm
        '
        Me.chkAlarm.AutoSize = True
        Me.chkAlarm.Location = New System.Drawing.Point(0, 2)
        Me.chkAlarm.Name = "chkAlarm"
        Me.chkAlarm.Size = New System.Drawing.Size(64, 17)
        Me.chkAlarm.TabIndex = 0
        Me.chkAlarm.Text = "Alarm"
        Me.chkAlarm.UseVisualStyleBackColor = True
        '
        'nudHour
        '
        Me.nudHour.Location = New System.Drawing.Point(72, 0)
        Me.nudHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudHour.Name = "nudHour"
        Me.nudHour.Size = New System.Drawing.Size(34, 20)
        Me.nudHour.TabIndex = 1
        '
        'lblSeparator1
        '
        Me.lblSeparator1.AutoSize = True
        Me.lblSeparator1.Location = New System.Drawing.Point(106, 3)
        Me.lblSeparator1.Name = "lblSeparator1"
        Me.lblSeparator1.Size = New System.Drawing.Size(10, 13)
        Me.lblSeparator1.TabIndex = 2
        Me.lblSeparator1.Text = ":"
        '
        'nudMinute
        '
        Me.nudMinute.Location = New System.Drawing.Point(116, 0)
        Me.nudMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudMinute.Name = "nudMinute"
        Me.nudMinute.Size = New System.Drawing.Size(34, 20)
        Me.nudMinute.TabIndex = 3
        '
        'lblSeparator2
        '
        Me.lblSeparator2.AutoSize = True
        Me.lblSeparator2.Location = New System.Drawing.Point(150, 3)
        Me.lblSeparator2.Name = "lblSeparator2"
        Me.lblSeparator2.Size = New System.Drawing.Size(10, 13)
        Me.lblSeparator2.TabIndex = 4
        Me.lblSeparator2.Text = ":"
        '
        'nudSecond
        '
        Me.nudSecond.Location = New System.Drawing.Point(160, 0)
        Me.nudSecond.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSecond.Name = "nudSecond"
        Me.nudSecond.Size = New System.Drawing.Size(33, 20)
        Me.nudSecond.TabIndex = 5
        '
        'ucTimeChooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.chkAlarm)
        Me.Controls.Add(Me.nudHour)
        Me.Controls.Add(Me.lblSeparator1)
        Me.Controls.Add(Me.nudMinute)
        Me.Controls.Add(Me.lblSeparator2)
        Me.Controls.Add(Me.nudSecond)
        Me.Name = "ucTimeChooser"
        Me.Size = New System.Drawing.Size(193, 20)
        CType(Me.nudHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents nudHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSeparator1 As System.Windows.Forms.Label
    Friend WithEvents nudMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSeparator2 As System.Windows.Forms.Label
    Friend WithEvents nudSecond As System.Windows.Forms.NumericUpDown

End Class
