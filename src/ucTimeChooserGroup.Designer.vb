<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTimeChooserGroup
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
        Me.gbAlarms = New System.Windows.Forms.GroupBox
        Me.TimeChooser1 = New YourAlarmClock.ucTimeChooser
        Me.TimeChooser2 = New YourAlarmClock.ucTimeChooser
        Me.TimeChooser3 = New YourAlarmClock.ucTimeChooser
        Me.gbAlarms.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbAlarms
        '
        Me.gbAlarms.Controls.Add(Me.TimeChooser1)
        Me.gbAlarms.Controls.Add(Me.TimeChooser2)
        Me.gbAlarms.Controls.Add(Me.TimeChooser3)
        Me.gbAlarms.Location = New System.Drawing.Point(0, 0)
        Me.gbAlarms.Name = "gbAlarms"
        Me.gbAlarms.Size = New System.Drawing.Size(205, 98)
        Me.gbAlarms.TabIndex = 0
        Me.gbAlarms.TabStop = False
        Me.gbAlarms.Text = "Alarms"
        '
        'TimeChooser1
        '
        Me.TimeChooser1.Hour = 0
        Me.TimeChooser1.IsChecked = True
        Me.TimeChooser1.IsEnabled = True
        Me.TimeChooser1.Label = "Alarm 1"
        Me.TimeChooser1.Location = New System.Drawing.Point(6, 19)
        Me.TimeChooser1.Minute = 0
        Me.TimeChooser1.Name = "TimeChooser1"
        Me.TimeChooser1.Second = 0
        Me.TimeChooser1.Separator = ":"
        Me.TimeChooser1.Size = New System.Drawing.Size(193, 20)
        Me.TimeChooser1.TabIndex = 0
        Me.TimeChooser1.Time = "0:0:0"
        '
        'TimeChooser2
        '
        Me.TimeChooser2.Hour = 0
        Me.TimeChooser2.IsChecked = True
        Me.TimeChooser2.IsEnabled = True
        Me.TimeChooser2.Label = "Alarm 2"
        Me.TimeChooser2.Location = New System.Drawing.Point(6, 46)
        Me.TimeChooser2.Minute = 0
        Me.TimeChooser2.Name = "TimeChooser2"
        Me.TimeChooser2.Second = 0
        Me.TimeChooser2.Separator = ":"
        Me.TimeChooser2.Size = New System.Drawing.Size(193, 20)
        Me.TimeChooser2.TabIndex = 1
        Me.TimeChooser2.Time = "0:0:0"
        '
        'TimeChooser3
        '
        Me.TimeChooser3.Hour = 0
        Me.TimeChooser3.IsChecked = True
        Me.TimeChooser3.IsEnabled = True
        Me.TimeChooser3.Label = "Alarm 3"
        Me.TimeChooser3.Location = New System.Drawing.Point(6, 72)
        Me.TimeChooser3.Minute = 0
        Me.TimeChooser3.Name = "TimeChooser3"
        Me.TimeChooser3.Second = 0
        Me.TimeChooser3.Separator = ":"
        Me.TimeChooser3.Size = New System.Drawing.Size(193, 20)
        Me.TimeChooser3.TabIndex = 2
        Me.TimeChooser3.Time = "0:0:0"
        '
        'ucTimeChooserGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.gbAlarms)
        Me.Name = "ucTimeChooserGroup"
        Me.Size = New System.Drawing.Size(209, 101)
        Me.gbAlarms.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents TimeChooser1 As YourAlarmClock.ucTimeChooser
    Friend WithEvents TimeChooser2 As YourAlarmClock.ucTimeChooser
    Friend WithEvents TimeChooser3 As YourAlarmClock.ucTimeChooser

End Class
