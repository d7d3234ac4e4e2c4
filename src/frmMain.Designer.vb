<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeaturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblCurrentTime = New System.Windows.Forms.Label()
        Me.lblCurrentDate = New System.Windows.Forms.Label()
        Me.gbxCurrentTime = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbxSnooze = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSnoozeTimeSet = New System.Windows.Forms.Label()
        Me.objSnoozeMinutes = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSnooze = New System.Windows.Forms.Button()
        Me.tabSaturday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup7 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup7 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabTuesday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup3 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup3 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabMonday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup1 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup1 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabWednesday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup4 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup4 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabThursday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup5 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup5 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabFriday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup6 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup6 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabSunday = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup2 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup2 = New YourAlarmClock.ucTimeChooserGroup()
        Me.tabDays = New System.Windows.Forms.TabControl()
        Me.tabDaily = New System.Windows.Forms.TabPage()
        Me.FileChooserGroup8 = New YourAlarmClock.ucFileChooserGroup()
        Me.TimeChooserGroup8 = New YourAlarmClock.ucTimeChooserGroup()
        Me.btnAlarmCancel = New System.Windows.Forms.Button()
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tmrMoveForm = New System.Windows.Forms.Timer(Me.components)
        Me.TimeChooser1 = New YourAlarmClock.ucTimeChooser()
        Me.TimeChooser3 = New YourAlarmClock.ucTimeChooser()
        Me.TimeChooser2 = New YourAlarmClock.ucTimeChooser()
        Me.TimeChooser4 = New YourAlarmClock.ucTimeChooser()
        Me.TimeChooser5 = New YourAlarmClock.ucTimeChooser()
        Me.mnuMenuStrip.SuspendLayout()
        Me.gbxCurrentTime.SuspendLayout()
        Me.gbxSnooze.SuspendLayout()
        CType(Me.objSnoozeMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSaturday.SuspendLayout()
        Me.tabTuesday.SuspendLayout()
        Me.tabMonday.SuspendLayout()
        Me.tabWednesday.SuspendLayout()
        Me.tabThursday.SuspendLayout()
        Me.tabFriday.SuspendLayout()
        Me.tabSunday.SuspendLayout()
        Me.tabDays.SuspendLayout()
        Me.tabDaily.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMenuStrip
        '
        Me.mnuMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.mnuMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.mnuMenuStrip.Name = "mnuMenuStrip"
        Me.mnuMenuStrip.Size = New System.Drawing.Size(630, 24)
        Me.mnuMenuStrip.TabIndex = 1
        Me.mnuMenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.SaveToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem1.Text = "&AutoSet"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.SaveToolStripMenuItem.Text = "&Save Settings"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(175, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ToolsToolStripMenuItem.Text = "&Options"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Image = CType(resources.GetObject("CustomizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimizeToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.WindowToolStripMenuItem.Text = "&Window"
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Image = CType(resources.GetObject("MinimizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.MinimizeToolStripMenuItem.Text = "Send to &Tray"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeaturesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'FeaturesToolStripMenuItem
        '
        Me.FeaturesToolStripMenuItem.Image = CType(resources.GetObject("FeaturesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FeaturesToolStripMenuItem.Name = "FeaturesToolStripMenuItem"
        Me.FeaturesToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.FeaturesToolStripMenuItem.Text = "&Features"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'tmrTimer
        '
        Me.tmrTimer.Enabled = True
        Me.tmrTimer.Interval = 1000
        '
        'lblCurrentTime
        '
        Me.lblCurrentTime.AutoSize = True
        Me.lblCurrentTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTime.Location = New System.Drawing.Point(83, 42)
        Me.lblCurrentTime.Name = "lblCurrentTime"
        Me.lblCurrentTime.Size = New System.Drawing.Size(76, 13)
        Me.lblCurrentTime.TabIndex = 4
        Me.lblCurrentTime.Text = "Loading time..."
        '
        'lblCurrentDate
        '
        Me.lblCurrentDate.AutoSize = True
        Me.lblCurrentDate.Location = New System.Drawing.Point(49, 21)
        Me.lblCurrentDate.Name = "lblCurrentDate"
        Me.lblCurrentDate.Size = New System.Drawing.Size(78, 13)
        Me.lblCurrentDate.TabIndex = 5
        Me.lblCurrentDate.Text = "Loading date..."
        '
        'gbxCurrentTime
        '
        Me.gbxCurrentTime.Controls.Add(Me.Label4)
        Me.gbxCurrentTime.Controls.Add(Me.Label3)
        Me.gbxCurrentTime.Controls.Add(Me.lblCurrentDate)
        Me.gbxCurrentTime.Controls.Add(Me.lblCurrentTime)
        Me.gbxCurrentTime.Location = New System.Drawing.Point(449, 27)
        Me.gbxCurrentTime.Name = "gbxCurrentTime"
        Me.gbxCurrentTime.Size = New System.Drawing.Size(181, 66)
        Me.gbxCurrentTime.TabIndex = 6
        Me.gbxCurrentTime.TabStop = False
        Me.gbxCurrentTime.Text = "Right Now"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "The time is now"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Today is"
        '
        'gbxSnooze
        '
        Me.gbxSnooze.Controls.Add(Me.Label2)
        Me.gbxSnooze.Controls.Add(Me.lblSnoozeTimeSet)
        Me.gbxSnooze.Controls.Add(Me.objSnoozeMinutes)
        Me.gbxSnooze.Controls.Add(Me.Label1)
        Me.gbxSnooze.Controls.Add(Me.btnSnooze)
        Me.gbxSnooze.Location = New System.Drawing.Point(450, 99)
        Me.gbxSnooze.Name = "gbxSnooze"
        Me.gbxSnooze.Size = New System.Drawing.Size(181, 84)
        Me.gbxSnooze.TabIndex = 7
        Me.gbxSnooze.TabStop = False
        Me.gbxSnooze.Text = "PowerNap/Snooze"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Status:"
        '
        'lblSnoozeTimeSet
        '
        Me.lblSnoozeTimeSet.AutoSize = True
        Me.lblSnoozeTimeSet.Location = New System.Drawing.Point(43, 55)
        Me.lblSnoozeTimeSet.Name = "lblSnoozeTimeSet"
        Me.lblSnoozeTimeSet.Size = New System.Drawing.Size(136, 13)
        Me.lblSnoozeTimeSet.TabIndex = 10
        Me.lblSnoozeTimeSet.Text = "PowerNap/Snooze not set."
        '
        'objSnoozeMinutes
        '
        Me.objSnoozeMinutes.BackColor = System.Drawing.Color.White
        Me.objSnoozeMinutes.Location = New System.Drawing.Point(59, 24)
        Me.objSnoozeMinutes.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.objSnoozeMinutes.Name = "objSnoozeMinutes"
        Me.objSnoozeMinutes.ReadOnly = True
        Me.objSnoozeMinutes.Size = New System.Drawing.Size(37, 20)
        Me.objSnoozeMinutes.TabIndex = 8
        Me.objSnoozeMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Minutes:"
        '
        'btnSnooze
        '
        Me.btnSnooze.Location = New System.Drawing.Point(102, 22)
        Me.btnSnooze.Name = "btnSnooze"
        Me.btnSnooze.Size = New System.Drawing.Size(73, 23)
        Me.btnSnooze.TabIndex = 0
        Me.btnSnooze.Text = "&Set"
        Me.btnSnooze.UseVisualStyleBackColor = True
        '
        'tabSaturday
        '
        Me.tabSaturday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSaturday.Controls.Add(Me.FileChooserGroup7)
        Me.tabSaturday.Controls.Add(Me.TimeChooserGroup7)
        Me.tabSaturday.Location = New System.Drawing.Point(4, 22)
        Me.tabSaturday.Name = "tabSaturday"
        Me.tabSaturday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSaturday.Size = New System.Drawing.Size(424, 207)
        Me.tabSaturday.TabIndex = 10
        Me.tabSaturday.Text = "Saturday"
        Me.tabSaturday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup7
        '
        Me.FileChooserGroup7.Day = "Saturday"
        Me.FileChooserGroup7.Label = "File to Play"
        Me.FileChooserGroup7.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup7.Name = "FileChooserGroup7"
        Me.FileChooserGroup7.SelectedFile = ""
        Me.FileChooserGroup7.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup7.TabIndex = 3
        '
        'TimeChooserGroup7
        '
        Me.TimeChooserGroup7.Day = "Saturday"
        Me.TimeChooserGroup7.Label = "Alarms"
        Me.TimeChooserGroup7.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup7.Name = "TimeChooserGroup7"
        Me.TimeChooserGroup7.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup7.TabIndex = 2
        '
        'tabTuesday
        '
        Me.tabTuesday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabTuesday.Controls.Add(Me.FileChooserGroup3)
        Me.tabTuesday.Controls.Add(Me.TimeChooserGroup3)
        Me.tabTuesday.Location = New System.Drawing.Point(4, 22)
        Me.tabTuesday.Name = "tabTuesday"
        Me.tabTuesday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTuesday.Size = New System.Drawing.Size(424, 207)
        Me.tabTuesday.TabIndex = 9
        Me.tabTuesday.Text = "Tuesday"
        Me.tabTuesday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup3
        '
        Me.FileChooserGroup3.Day = "Tuesday"
        Me.FileChooserGroup3.Label = "File to Play"
        Me.FileChooserGroup3.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup3.Name = "FileChooserGroup3"
        Me.FileChooserGroup3.SelectedFile = ""
        Me.FileChooserGroup3.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup3.TabIndex = 3
        '
        'TimeChooserGroup3
        '
        Me.TimeChooserGroup3.Day = "Tuesday"
        Me.TimeChooserGroup3.Label = "Alarms"
        Me.TimeChooserGroup3.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup3.Name = "TimeChooserGroup3"
        Me.TimeChooserGroup3.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup3.TabIndex = 2
        '
        'tabMonday
        '
        Me.tabMonday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabMonday.Controls.Add(Me.FileChooserGroup1)
        Me.tabMonday.Controls.Add(Me.TimeChooserGroup1)
        Me.tabMonday.Location = New System.Drawing.Point(4, 22)
        Me.tabMonday.Name = "tabMonday"
        Me.tabMonday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMonday.Size = New System.Drawing.Size(424, 207)
        Me.tabMonday.TabIndex = 4
        Me.tabMonday.Text = "Monday"
        Me.tabMonday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup1
        '
        Me.FileChooserGroup1.Day = "Monday"
        Me.FileChooserGroup1.Label = "File to Play"
        Me.FileChooserGroup1.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup1.Name = "FileChooserGroup1"
        Me.FileChooserGroup1.SelectedFile = ""
        Me.FileChooserGroup1.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup1.TabIndex = 1
        '
        'TimeChooserGroup1
        '
        Me.TimeChooserGroup1.Day = "Monday"
        Me.TimeChooserGroup1.Label = "Alarms"
        Me.TimeChooserGroup1.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup1.Name = "TimeChooserGroup1"
        Me.TimeChooserGroup1.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup1.TabIndex = 0
        '
        'tabWednesday
        '
        Me.tabWednesday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabWednesday.Controls.Add(Me.FileChooserGroup4)
        Me.tabWednesday.Controls.Add(Me.TimeChooserGroup4)
        Me.tabWednesday.Location = New System.Drawing.Point(4, 22)
        Me.tabWednesday.Name = "tabWednesday"
        Me.tabWednesday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWednesday.Size = New System.Drawing.Size(424, 207)
        Me.tabWednesday.TabIndex = 3
        Me.tabWednesday.Text = "Wednesday"
        Me.tabWednesday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup4
        '
        Me.FileChooserGroup4.Day = "Wednesday"
        Me.FileChooserGroup4.Label = "File to Play"
        Me.FileChooserGroup4.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup4.Name = "FileChooserGroup4"
        Me.FileChooserGroup4.SelectedFile = ""
        Me.FileChooserGroup4.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup4.TabIndex = 3
        '
        'TimeChooserGroup4
        '
        Me.TimeChooserGroup4.Day = "Wednesday"
        Me.TimeChooserGroup4.Label = "Alarms"
        Me.TimeChooserGroup4.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup4.Name = "TimeChooserGroup4"
        Me.TimeChooserGroup4.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup4.TabIndex = 2
        '
        'tabThursday
        '
        Me.tabThursday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabThursday.Controls.Add(Me.FileChooserGroup5)
        Me.tabThursday.Controls.Add(Me.TimeChooserGroup5)
        Me.tabThursday.Location = New System.Drawing.Point(4, 22)
        Me.tabThursday.Name = "tabThursday"
        Me.tabThursday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabThursday.Size = New System.Drawing.Size(424, 207)
        Me.tabThursday.TabIndex = 2
        Me.tabThursday.Text = "Thursday"
        Me.tabThursday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup5
        '
        Me.FileChooserGroup5.Day = "Thursday"
        Me.FileChooserGroup5.Label = "File to Play"
        Me.FileChooserGroup5.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup5.Name = "FileChooserGroup5"
        Me.FileChooserGroup5.SelectedFile = ""
        Me.FileChooserGroup5.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup5.TabIndex = 3
        '
        'TimeChooserGroup5
        '
        Me.TimeChooserGroup5.Day = "Thursday"
        Me.TimeChooserGroup5.Label = "Alarms"
        Me.TimeChooserGroup5.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup5.Name = "TimeChooserGroup5"
        Me.TimeChooserGroup5.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup5.TabIndex = 2
        '
        'tabFriday
        '
        Me.tabFriday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabFriday.Controls.Add(Me.FileChooserGroup6)
        Me.tabFriday.Controls.Add(Me.TimeChooserGroup6)
        Me.tabFriday.Location = New System.Drawing.Point(4, 22)
        Me.tabFriday.Name = "tabFriday"
        Me.tabFriday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFriday.Size = New System.Drawing.Size(424, 207)
        Me.tabFriday.TabIndex = 1
        Me.tabFriday.Text = "Friday"
        Me.tabFriday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup6
        '
        Me.FileChooserGroup6.Day = "Friday"
        Me.FileChooserGroup6.Label = "File to Play"
        Me.FileChooserGroup6.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup6.Name = "FileChooserGroup6"
        Me.FileChooserGroup6.SelectedFile = ""
        Me.FileChooserGroup6.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup6.TabIndex = 3
        '
        'TimeChooserGroup6
        '
        Me.TimeChooserGroup6.Day = "Friday"
        Me.TimeChooserGroup6.Label = "Alarms"
        Me.TimeChooserGroup6.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup6.Name = "TimeChooserGroup6"
        Me.TimeChooserGroup6.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup6.TabIndex = 2
        '
        'tabSunday
        '
        Me.tabSunday.BackColor = System.Drawing.SystemColors.Control
        Me.tabSunday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSunday.Controls.Add(Me.FileChooserGroup2)
        Me.tabSunday.Controls.Add(Me.TimeChooserGroup2)
        Me.tabSunday.Location = New System.Drawing.Point(4, 22)
        Me.tabSunday.Name = "tabSunday"
        Me.tabSunday.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSunday.Size = New System.Drawing.Size(424, 207)
        Me.tabSunday.TabIndex = 0
        Me.tabSunday.Text = "Sunday"
        Me.tabSunday.UseVisualStyleBackColor = True
        '
        'FileChooserGroup2
        '
        Me.FileChooserGroup2.Day = "Sunday"
        Me.FileChooserGroup2.Label = "File to Play"
        Me.FileChooserGroup2.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup2.Name = "FileChooserGroup2"
        Me.FileChooserGroup2.SelectedFile = ""
        Me.FileChooserGroup2.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup2.TabIndex = 3
        '
        'TimeChooserGroup2
        '
        Me.TimeChooserGroup2.Day = "Sunday"
        Me.TimeChooserGroup2.Label = "Alarms"
        Me.TimeChooserGroup2.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup2.Name = "TimeChooserGroup2"
        Me.TimeChooserGroup2.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup2.TabIndex = 2
        '
        'tabDays
        '
        Me.tabDays.Controls.Add(Me.tabSunday)
        Me.tabDays.Controls.Add(Me.tabMonday)
        Me.tabDays.Controls.Add(Me.tabTuesday)
        Me.tabDays.Controls.Add(Me.tabWednesday)
        Me.tabDays.Controls.Add(Me.tabThursday)
        Me.tabDays.Controls.Add(Me.tabFriday)
        Me.tabDays.Controls.Add(Me.tabSaturday)
        Me.tabDays.Controls.Add(Me.tabDaily)
        Me.tabDays.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tabDays.Location = New System.Drawing.Point(12, 27)
        Me.tabDays.Name = "tabDays"
        Me.tabDays.SelectedIndex = 0
        Me.tabDays.Size = New System.Drawing.Size(432, 233)
        Me.tabDays.TabIndex = 2
        '
        'tabDaily
        '
        Me.tabDaily.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabDaily.Controls.Add(Me.FileChooserGroup8)
        Me.tabDaily.Controls.Add(Me.TimeChooserGroup8)
        Me.tabDaily.Location = New System.Drawing.Point(4, 22)
        Me.tabDaily.Name = "tabDaily"
        Me.tabDaily.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDaily.Size = New System.Drawing.Size(424, 207)
        Me.tabDaily.TabIndex = 11
        Me.tabDaily.Text = "Daily"
        Me.tabDaily.UseVisualStyleBackColor = True
        '
        'FileChooserGroup8
        '
        Me.FileChooserGroup8.Day = "Daily"
        Me.FileChooserGroup8.Label = "File to Play"
        Me.FileChooserGroup8.Location = New System.Drawing.Point(7, 115)
        Me.FileChooserGroup8.Name = "FileChooserGroup8"
        Me.FileChooserGroup8.SelectedFile = ""
        Me.FileChooserGroup8.Size = New System.Drawing.Size(392, 84)
        Me.FileChooserGroup8.TabIndex = 3
        '
        'TimeChooserGroup8
        '
        Me.TimeChooserGroup8.Day = "Daily"
        Me.TimeChooserGroup8.Label = "Alarms"
        Me.TimeChooserGroup8.Location = New System.Drawing.Point(7, 7)
        Me.TimeChooserGroup8.Name = "TimeChooserGroup8"
        Me.TimeChooserGroup8.Size = New System.Drawing.Size(209, 101)
        Me.TimeChooserGroup8.TabIndex = 2
        '
        'btnAlarmCancel
        '
        Me.btnAlarmCancel.Location = New System.Drawing.Point(449, 189)
        Me.btnAlarmCancel.Name = "btnAlarmCancel"
        Me.btnAlarmCancel.Size = New System.Drawing.Size(181, 71)
        Me.btnAlarmCancel.TabIndex = 8
        Me.btnAlarmCancel.Text = "&Cancel Alarm"
        Me.btnAlarmCancel.UseVisualStyleBackColor = True
        Me.btnAlarmCancel.Visible = False
        '
        'NotifyIcon
        '
        Me.NotifyIcon.BalloonTipText = "You alarm clock is currently active."
        Me.NotifyIcon.BalloonTipTitle = "AlarmClock"
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "AlarmClock"
        '
        'tmrMoveForm
        '
        Me.tmrMoveForm.Interval = 2
        '
        'TimeChooser1
        '
        Me.TimeChooser1.Hour = 0
        Me.TimeChooser1.IsChecked = True
        Me.TimeChooser1.IsEnabled = True
        Me.TimeChooser1.Label = "Alarm One"
        Me.TimeChooser1.Location = New System.Drawing.Point(7, 20)
        Me.TimeChooser1.Minute = 0
        Me.TimeChooser1.Name = "TimeChooser1"
        Me.TimeChooser1.Second = 0
        Me.TimeChooser1.Separator = ":"
        Me.TimeChooser1.Size = New System.Drawing.Size(207, 20)
        Me.TimeChooser1.TabIndex = 0
        Me.TimeChooser1.Time = "0:0:0"
        '
        'TimeChooser3
        '
        Me.TimeChooser3.Hour = 0
        Me.TimeChooser3.IsChecked = True
        Me.TimeChooser3.IsEnabled = True
        Me.TimeChooser3.Label = "Alarm One"
        Me.TimeChooser3.Location = New System.Drawing.Point(6, 6)
        Me.TimeChooser3.Minute = 0
        Me.TimeChooser3.Name = "TimeChooser3"
        Me.TimeChooser3.Second = 0
        Me.TimeChooser3.Separator = ":"
        Me.TimeChooser3.Size = New System.Drawing.Size(207, 20)
        Me.TimeChooser3.TabIndex = 0
        Me.TimeChooser3.Time = "0:0:0"
        '
        'TimeChooser2
        '
        Me.TimeChooser2.Hour = 0
        Me.TimeChooser2.IsChecked = True
        Me.TimeChooser2.IsEnabled = True
        Me.TimeChooser2.Label = "Alarm 3"
        Me.TimeChooser2.Location = New System.Drawing.Point(6, 72)
        Me.TimeChooser2.Minute = 0
        Me.TimeChooser2.Name = "TimeChooser2"
        Me.TimeChooser2.Second = 0
        Me.TimeChooser2.Separator = ":"
        Me.TimeChooser2.Size = New System.Drawing.Size(193, 20)
        Me.TimeChooser2.TabIndex = 2
        Me.TimeChooser2.Time = "0:0:0"
        '
        'TimeChooser4
        '
        Me.TimeChooser4.Hour = 0
        Me.TimeChooser4.IsChecked = True
        Me.TimeChooser4.IsEnabled = True
        Me.TimeChooser4.Label = "Alarm 2"
        Me.TimeChooser4.Location = New System.Drawing.Point(6, 46)
        Me.TimeChooser4.Minute = 0
        Me.TimeChooser4.Name = "TimeChooser4"
        Me.TimeChooser4.Second = 0
        Me.TimeChooser4.Separator = ":"
        Me.TimeChooser4.Size = New System.Drawing.Size(193, 20)
        Me.TimeChooser4.TabIndex = 1
        Me.TimeChooser4.Time = "0:0:0"
        '
        'TimeChooser5
        '
        Me.TimeChooser5.Hour = 0
        Me.TimeChooser5.IsChecked = True
        Me.TimeChooser5.IsEnabled = True
        Me.TimeChooser5.Label = "Alarm 1"
        Me.TimeChooser5.Location = New System.Drawing.Point(6, 19)
        Me.TimeChooser5.Minute = 0
        Me.TimeChooser5.Name = "TimeChooser5"
        Me.TimeChooser5.Second = 0
        Me.TimeChooser5.Separator = ":"
        Me.TimeChooser5.Size = New System.Drawing.Size(193, 20)
        Me.TimeChooser5.TabIndex = 0
        Me.TimeChooser5.Time = "0:0:0"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 275)
        Me.Controls.Add(Me.btnAlarmCancel)
        Me.Controls.Add(Me.gbxSnooze)
        Me.Controls.Add(Me.gbxCurrentTime)
        Me.Controls.Add(Me.tabDays)
        Me.Controls.Add(Me.mnuMenuStrip)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMenuStrip
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Opacity = 0.95
        Me.Text = "AlarmClock"
        Me.mnuMenuStrip.ResumeLayout(False)
        Me.mnuMenuStrip.PerformLayout()
        Me.gbxCurrentTime.ResumeLayout(False)
        Me.gbxCurrentTime.PerformLayout()
        Me.gbxSnooze.ResumeLayout(False)
        Me.gbxSnooze.PerformLayout()
        CType(Me.objSnoozeMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSaturday.ResumeLayout(False)
        Me.tabTuesday.ResumeLayout(False)
        Me.tabMonday.ResumeLayout(False)
        Me.tabWednesday.ResumeLayout(False)
        Me.tabThursday.ResumeLayout(False)
        Me.tabFriday.ResumeLayout(False)
        Me.tabSunday.ResumeLayout(False)
        Me.tabDays.ResumeLayout(False)
        Me.tabDaily.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrTimer As System.Windows.Forms.Timer
    Friend WithEvents lblCurrentTime As System.Windows.Forms.Label
    Friend WithEvents lblCurrentDate As System.Windows.Forms.Label
    Friend WithEvents TimeChooser1 As ucTimeChooser
    Friend WithEvents TimeChooser3 As ucTimeChooser
    Friend WithEvents gbxCurrentTime As System.Windows.Forms.GroupBox
    Friend WithEvents gbxSnooze As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSnooze As System.Windows.Forms.Button
    Friend WithEvents TimeChooser2 As ucTimeChooser
    Private WithEvents TimeChooser4 As ucTimeChooser
    Friend WithEvents TimeChooser5 As ucTimeChooser
    Friend WithEvents objSnoozeMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabSaturday As System.Windows.Forms.TabPage
    Friend WithEvents tabTuesday As System.Windows.Forms.TabPage
    Friend WithEvents tabMonday As System.Windows.Forms.TabPage
    Friend WithEvents tabWednesday As System.Windows.Forms.TabPage
    Friend WithEvents tabThursday As System.Windows.Forms.TabPage
    Friend WithEvents tabFriday As System.Windows.Forms.TabPage
    Friend WithEvents tabSunday As System.Windows.Forms.TabPage
    Friend WithEvents tabDays As System.Windows.Forms.TabControl
    Friend WithEvents tabDaily As System.Windows.Forms.TabPage
    Friend WithEvents TimeChooserGroup1 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup7 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup7 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup3 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup3 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup1 As ucFileChooserGroup
    Friend WithEvents FileChooserGroup4 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup4 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup5 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup5 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup6 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup6 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup2 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup2 As ucTimeChooserGroup
    Friend WithEvents FileChooserGroup8 As ucFileChooserGroup
    Friend WithEvents TimeChooserGroup8 As ucTimeChooserGroup
    Friend WithEvents btnAlarmCancel As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents tmrMoveForm As System.Windows.Forms.Timer
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblSnoozeTimeSet As System.Windows.Forms.Label
    Friend WithEvents FeaturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
