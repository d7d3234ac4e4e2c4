' Runs a borderless alarm clock form that shows the time and date, holds one tab page of alarms
' and files per weekday plus a last tab page checked every day, and lives in the tray when
' minimized. Load selects today's tab, calls LoadSettings (which applies UpdateDisplay), draws the
' clock, builds the tray menu and starts tmrTimer, whose ticks call UpdateClock and CheckAlarm. A
' match calls TriggerAlarm, and the Snooze and Cancel buttons undo it through ResetSnooze and
' SilenceAlarm. The code expects tab pages indexed by DayOfWeek, each with its file group at
' Controls(0) and its time group at Controls(1). boolAlarmTriggered and strSnoozeTime are shared,
' and alarm times are compared as unpadded "H:M:S" strings.
Partial Public Class frmMain

#Region "Classes"

    ''' <summary>
    ''' Filled from the current culture's day names, where index 0 is Sunday, so UpdateClock can
    ''' index it directly with Now.DayOfWeek.
    ''' </summary>
    Public DaysOfTheWeek As String()
    ''' <summary>
    ''' Filled from the current culture's month names, indexed from zero, so UpdateClock uses
    ''' Now.Month - 1.
    ''' </summary>
    Public Months As String()

    ''' <summary>
    ''' UpdateDisplay refreshes these colors; the primary color switches to the alarm color while
    ''' ringing, and tabDays_DrawItem paints tabs with the primary and tertiary colors.
    ''' </summary>
    Private objColorPrimary As Color
    Private objColorSecondary As Color
    Private objColorTertiary As Color
    ''' <summary>
    ''' Tray menu whose items are used by position: Minimize_Form shows item 0 and hides item 1, so
    ''' the order in which Load adds them matters.
    ''' </summary>
    Private mnuContextMenu As New ContextMenu

    Public Sub New()
        InitializeComponent()
        DaysOfTheWeek = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DayNames
        Months = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.MonthNames
        ' NotifyIcon_MouseClick is also bound to double-click through its Handles clause, so
        ' either a single or a double left click restores the form.
        AddHandler NotifyIcon.MouseClick, AddressOf NotifyIcon_MouseClick
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Mono raises Load again when the handle is recreated, so this work is done once.
        RemoveHandler MyBase.Load, AddressOf frmMain_Load
        Me.Text = My.Application.Info.Title + " - " + My.Application.Info.Description
        ' With no border or title bar, the form is moved only through the MouseDown, tmrMoveForm
        ' and MouseUp handlers below.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ''Sets current day navigation focus to today
        SelectTodaysTab(Now.DayOfWeek)
        ''Pulls saved settings
        LoadSettings()
        ''Draws system-clock functionality
        UpdateClock()

        ''Assign NotifyIcon context menu items
        mnuContextMenu.MenuItems.Add("&Open in full-mode", AddressOf Me.ContextMenu_OpenInFullMode_MouseClick)
        mnuContextMenu.MenuItems.Add("Send to &Tray", AddressOf Me.Minimize_Form)
        mnuContextMenu.MenuItems.Add("&Customize", AddressOf Me.OptionsToolStripMenuItem_Click)
        mnuContextMenu.MenuItems.Add("&About...", AddressOf Me.AboutToolStripMenuItem_Click)
        ' A caption of "-" adds a separator line between About and Exit.
        mnuContextMenu.MenuItems.Add("-")
        mnuContextMenu.MenuItems.Add("&Exit", AddressOf Me.ExitToolStripMenuItem_Click)

        ' The timer starts after LoadSettings so that the first CheckAlarm sees the saved alarms.
        tmrTimer.Start()

    End Sub

    ''' <summary>
    ''' Each tick aims for mid-second. A tick at 12:00:05.200 sets the interval to 1300 ms, so the
    ''' next tick lands near 12:00:06.500. The interval stays between 501 and 1500 ms.
    ''' </summary>
    Private Sub tmrTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimer.Tick

        UpdateClock()
        CheckAlarm()
        ' Times the next tick for the middle of the next second, so that no second is skipped.
        tmrTimer.Interval = 1500 - Now.Millisecond

    End Sub

    ''' <summary>
    ''' Paints each tab header itself, filling it with the primary color and centering its text in
    ''' the tertiary color. The Using block disposes the brushes, and the StringFormat is disposed
    ''' afterwards.
    ''' </summary>
    Private Sub tabDays_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles tabDays.DrawItem

        Dim tmpTabControl As Windows.Forms.TabControl = DirectCast(sender, Windows.Forms.TabControl)
        Dim tmpTabPage As Windows.Forms.TabPage = tmpTabControl.TabPages(e.Index)
        Dim tmpGraphics As Graphics = e.Graphics
        Dim tmpStringFormat As New StringFormat()

        tmpStringFormat.Alignment = StringAlignment.Center
        Using tmpBackBrush As New SolidBrush(objColorPrimary), tmpTextBrush As New SolidBrush(objColorTertiary)
            tmpGraphics.FillRectangle(tmpBackBrush, e.Bounds)
            tmpGraphics.DrawString(tmpTabPage.Text, tmpTabControl.Font, tmpTextBrush, e.Bounds, tmpStringFormat)
        End Using
        tmpStringFormat.Dispose()

    End Sub

    ''' <summary>
    ''' One button cycles through four captions. "&amp;Set" (idle) becomes "Un-&amp;Set",
    ''' "&amp;Snooze" (set by TriggerAlarm while ringing) becomes "Un-&amp;Snooze", and either Un-
    ''' caption goes back to "&amp;Set" through ResetSnooze. frmMain_KeyPress also calls this with
    ''' btnSnooze as sender and Nothing as the event.
    ''' </summary>
    Private Sub btnSnooze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnooze.Click

        boolAlarmTriggered = False

        ' The minutes text is converted implicitly. At 23:58:30 with 5 minutes, tmpTime is 0:03:30
        ' the next day. Only its clock part is kept, so the snooze fires at that time.
        Dim tmpTime As DateTime = Now.AddMinutes(objSnoozeMinutes.Text)

        If sender.Text = "&Set" Then
            Me.btnAlarmCancel.Visible = False
            ' Fields are joined without zero padding (7:05:09 becomes "7:5:9") to match the string
            ' CheckAlarm builds.
            Me.strSnoozeTime = tmpTime.Hour.ToString + ":" + tmpTime.Minute.ToString + ":" + tmpTime.Second.ToString
            Me.lblSnoozeTimeSet.Text = "Set for " + SharedCode.GetFormalTime(tmpTime) + "."
            sender.Text = "Un-&Set"
            Me.UpdateDisplay(False)
        ElseIf sender.Text = "&Snooze" Then
            Me.btnAlarmCancel.Visible = False
            Me.strSnoozeTime = tmpTime.Hour.ToString + ":" + tmpTime.Minute.ToString + ":" + tmpTime.Second.ToString
            Me.lblSnoozeTimeSet.Text = "Set for " + SharedCode.GetFormalTime(strSnoozeTime) + "."
            sender.Text = "Un-&Snooze"
            Me.UpdateDisplay(False)
        ElseIf sender.Text = "Un-&Set" OrElse sender.Text = "Un-&Snooze" Then
            ResetSnooze()
        End If

        ' Only the Snooze branch, taken while ringing, leaves this text, so a sound is stopped
        ' only when one plays.
        If sender.Text = "Un-&Snooze" Then SilenceAlarm()

    End Sub

    ''' <summary>
    ''' Ends a ringing alarm: clears the flag, restores the normal colors and layout, hides this
    ''' button, clears any pending snooze and stops the sound or player.
    ''' </summary>
    Private Sub btnAlarmCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlarmCancel.Click

        boolAlarmTriggered = False
        Me.objColorPrimary = My.Settings.ColorPrimary
        Me.UpdateDisplay(False)
        sender.Visible = False
        ResetSnooze()
        SilenceAlarm()

    End Sub

#End Region

#Region "Classes: Minimize"

    ''' <summary>
    ''' Settings are written on every close, including Exit from either menu, before the clock timer
    ''' stops.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        SaveSettings()
        tmrTimer.Stop()
    End Sub

    ''' <summary>
    ''' Also bound to tray item 1, which this method hides. It swaps the visible tray items, removes
    ''' the taskbar entry, then shows the tray icon with a short balloon and attaches the tray menu.
    ''' </summary>
    Private Sub Minimize_Form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        mnuContextMenu.MenuItems(0).Visible = True
        mnuContextMenu.MenuItems(1).Visible = False
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = False
        With Me.NotifyIcon
            .Icon = Me.Icon
            .Text = My.Application.Info.Title + " is running..."
            .BalloonTipIcon = ToolTipIcon.Info
            .BalloonTipText = My.Application.Info.Title + " has been sent to the system tray, but is still running."
            .BalloonTipTitle = My.Application.Info.Title
            .Visible = True
            .ShowBalloonTip(50)
            .ContextMenu = mnuContextMenu
        End With
    End Sub

    ''' <summary>
    ''' Only the left button restores, so a right click still opens the tray context menu without
    ''' changing the window.
    ''' </summary>
    Private Sub NotifyIcon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then OpenInFullMode()
    End Sub

    Private Sub ContextMenu_OpenInFullMode_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenInFullMode()
    End Sub

#End Region

#Region "Classes: MouseMove and Opacity"

    ''' <summary>
    ''' Form and cursor screen positions captured at mouse down; tmrMoveForm_Tick measures the drag
    ''' from these.
    ''' </summary>
    Private objOldFormLocation As Point
    Private objOldCursorLocation As Point

    ''' <summary>
    ''' Halves opacity as drag feedback and starts polling the cursor; frmMain_MouseUp doubles it
    ''' back, so 0.9 becomes 0.45 and returns to 0.9.
    ''' </summary>
    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UpdatePositions()
            Me.Opacity = Me.Opacity / 2
            Me.tmrMoveForm.Start()
        End If
    End Sub

    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.tmrMoveForm.Stop()
            Me.Cursor = Cursors.Default
            Me.Opacity = Me.Opacity * 2
        End If
    End Sub

    Private Sub tmrMoveForm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMoveForm.Tick
        ' Moves the form by the cursor's displacement. With the form at (100,100), the cursor
        ' pressed at (150,120) and the cursor now at (170,140), the form goes to (120,120).
        Me.Location = objOldFormLocation - objOldCursorLocation + Me.Cursor.Position

    End Sub

    Private Sub frmMain_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.Cursor = Cursors.NoMove2D
    End Sub

    Private Sub frmMain_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' While ringing, any key except space and Enter snoozes. Those two keys are left to press the
    ''' focused button, since TriggerAlarm focuses btnAlarmCancel. At that time btnSnooze reads
    ''' "&amp;Snooze", so the Snooze branch runs.
    ''' </summary>
    Private Sub frmMain_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, btnAlarmCancel.KeyPress
        If boolAlarmTriggered Then
            If Not e.KeyChar.Equals(" "c) Then
                If Not e.KeyChar.Equals(ControlChars.Cr) Then
                    Me.btnSnooze_Click(btnSnooze, Nothing)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cursor.Position is in screen coordinates, like Location for a top-level form, so the drag
    ''' arithmetic mixes no coordinate spaces.
    ''' </summary>
    Private Sub UpdatePositions()
        Me.objOldFormLocation = Me.Location
        Me.objOldCursorLocation = Me.Cursor.Position
    End Sub

#End Region

#Region "Dynamic Form Properties"

    ''' <summary>
    ''' Reapplies every appearance setting. True uses the alarm color as the primary color. Callers
    ''' pass only literals, so the ByRef parameter is never written back.
    ''' </summary>
    Private Sub UpdateDisplay(Optional ByRef boolIsAlarm As Boolean = False)

        If boolIsAlarm = True Then
            Me.objColorPrimary = My.Settings.ColorAlarm
        Else
            Me.objColorPrimary = My.Settings.ColorPrimary
        End If
        Me.objColorSecondary = My.Settings.ColorSecondary
        Me.objColorTertiary = My.Settings.ColorTertiary

        ' The Opacity setting is a percentage: 85 gives 0.85.
        Me.Opacity = (My.Settings.Opacity / 100)

        Me.BackColor = objColorPrimary
        Me.ForeColor = objColorTertiary

        mnuMenuStrip.BackColor = Color.Transparent
        mnuMenuStrip.ForeColor = objColorSecondary

        btnSnooze.BackColor = objColorSecondary
        btnAlarmCancel.BackColor = objColorSecondary
        btnSnooze.ForeColor = objColorTertiary
        btnAlarmCancel.ForeColor = objColorTertiary

        gbxCurrentTime.ForeColor = objColorSecondary
        gbxSnooze.ForeColor = objColorSecondary

        Dim objCurrentTabPage As Object

        For Each objCurrentTabPage In tabDays.TabPages

            objCurrentTabPage.BackColor = Me.objColorPrimary
            objCurrentTabPage.BorderStyle = BorderStyle.None

        Next

        ' Font size scales with the zoom percentage. A 10 pt font at zoom 150 becomes 15 pt.
        Me.Font = New Font(My.Settings.Font.Name, (My.Settings.Font.Size * (My.Settings.ZoomLevel / 100)), My.Settings.Font.Style, My.Settings.Font.Unit, My.Settings.Font.GdiCharSet)
        lblCurrentTime.Font = Me.Font
        mnuMenuStrip.Font = Me.Font

        '' Dynamically set the width to avoid showing the hidden items for a new user when the control was placed here
        Me.Width = tabDays.Width + gbxCurrentTime.Width + (30 * (My.Settings.ZoomLevel / 100))

        '' Dynamically set the height
        Me.Height = mnuMenuStrip.Height + tabDays.Height + (15 * (My.Settings.ZoomLevel / 100))

    End Sub

#End Region

#Region "Classes: Settings"

    ''' <summary>
    ''' TriggerAlarm also calls this, so an alarm brings the window back from the tray.
    ''' </summary>
    Private Sub OpenInFullMode()
        Me.NotifyIcon.Visible = False
        Me.WindowState = Windows.Forms.FormWindowState.Normal
        Me.ShowInTaskbar = True
    End Sub

    ''' <summary>
    ''' Reads values stored as text, then "|", then True or False, under keys built from each
    ''' group's Day. A group whose Day is "Monday" reads "MondayAlarm1" for its first chooser and
    ''' "MondayFile1"/"MondayFile2" for its files. Element 1 is converted implicitly to Boolean, and
    ''' a stored value without "|" makes GetValue(1) throw.
    ''' </summary>
    Private Sub LoadSettings()

        Dim tmpCurrentDay As Integer
        Dim tmpCurrentAlarm As Integer
        Dim tmpTimeChooser As ucTimeChooser

        Dim tmpTimeChooserGroup As ucTimeChooserGroup
        Dim tmpFileChooserGroup As ucFileChooserGroup

        Dim tmpCurrentTabPage As TabPage

        ' Colors, fonts and size are applied before the choosers are filled.
        Call UpdateDisplay(False)

        '' Retrieve day specific alarms and applications
        For tmpCurrentDay = 0 To Me.tabDays.Controls.Count - 1
            tmpCurrentTabPage = Me.tabDays.Controls(tmpCurrentDay) 'Each TabPage
            tmpTimeChooserGroup = tmpCurrentTabPage.Controls(1) 'Within tabPage, the TimeChooserGroup
            For tmpCurrentAlarm = 0 To (tmpTimeChooserGroup.TimeChooserCount - 1) 'Within TimeChooserGroup, the TimeChoosers
                tmpTimeChooser = tmpTimeChooserGroup.gbAlarms.Controls(tmpCurrentAlarm) 'Each TimeChooser
                tmpTimeChooser.Time = My.Settings.Item(tmpTimeChooserGroup.Day & "Alarm" & CStr(tmpCurrentAlarm + 1)).ToString.Split("|").GetValue(0)
                tmpTimeChooser.IsChecked = (My.Settings.Item(tmpTimeChooserGroup.Day & "Alarm" & CStr(tmpCurrentAlarm + 1)).ToString.Split("|").GetValue(1))
            Next
            tmpFileChooserGroup = tmpCurrentTabPage.Controls(0) 'Within TabPage, the FileChooserGroup
            tmpFileChooserGroup(1) = My.Settings.Item(tmpFileChooserGroup.Day & "File1").ToString.Split("|").GetValue(0)
            tmpFileChooserGroup.IsChecked(1) = (My.Settings.Item(tmpFileChooserGroup.Day & "File1").ToString.Split("|").GetValue(1))
            tmpFileChooserGroup(2) = My.Settings.Item(tmpFileChooserGroup.Day & "File2").ToString.Split("|").GetValue(0)
            tmpFileChooserGroup.IsChecked(2) = (My.Settings.Item(tmpFileChooserGroup.Day & "File2").ToString.Split("|").GetValue(1))
        Next

        Me.objSnoozeMinutes.Value = My.Settings.SnoozeMinutes

    End Sub

    ''' <summary>
    ''' Mirrors LoadSettings with the same keys and "|" layout. Booleans concatenate as True/False,
    ''' which LoadSettings converts back. Save persists the values to the user settings store.
    ''' </summary>
    Private Sub SaveSettings()

        Dim tmpCurrentDay As Integer
        Dim tmpCurrentAlarm As Integer
        Dim tmpTimeChooser As ucTimeChooser
        Dim tmpTimeChooserGroup As ucTimeChooserGroup
        Dim tmpFileChooserGroup As ucFileChooserGroup

        Dim tmpCurrentTabPage As TabPage


        '' Store day specific alarms and applications
        For tmpCurrentDay = 0 To Me.tabDays.Controls.Count - 1
            tmpCurrentTabPage = Me.tabDays.Controls(tmpCurrentDay) 'Each TabPage
            tmpTimeChooserGroup = tmpCurrentTabPage.Controls(1) 'Within tabPage, the TimeChooserGroup
            For tmpCurrentAlarm = 0 To (tmpTimeChooserGroup.TimeChooserCount - 1) 'Within TimeChooserGroup, the TimeChoosers
                'Save Time and Status
                tmpTimeChooser = tmpTimeChooserGroup.gbAlarms.Controls(tmpCurrentAlarm) 'Each TimeChooser
                My.Settings.Item(tmpTimeChooserGroup.Day & "Alarm" & CStr(tmpCurrentAlarm + 1)) = tmpTimeChooser.Time & "|" & tmpTimeChooser.IsChecked
            Next
            tmpFileChooserGroup = tmpCurrentTabPage.Controls(0) 'Within TabPage, the FileChooserGroup
            My.Settings.Item(tmpFileChooserGroup.Day & "File1") = tmpFileChooserGroup(1) & "|" & tmpFileChooserGroup.IsChecked(1)
            My.Settings.Item(tmpFileChooserGroup.Day & "File2") = tmpFileChooserGroup(2) & "|" & tmpFileChooserGroup.IsChecked(2)
        Next

        My.Settings.SnoozeMinutes = objSnoozeMinutes.Value

        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' DayOfWeek runs from Sunday as 0 to Saturday as 6, so tab pages 0–6 must be in that order.
    ''' CheckAlarm, TriggerAlarm and SilenceAlarm rely on the same ordering.
    ''' </summary>
    Private Sub SelectTodaysTab(ByRef intDayOfWeek As Integer)
        tabDays.SelectedTab = tabDays.TabPages.Item(intDayOfWeek)
    End Sub

#End Region

#Region "Classes: System Clock"

    Private Sub UpdateClock()
        lblCurrentDate.Text = Me.DaysOfTheWeek(Now.DayOfWeek) & ", " & Me.Months(Now.Month - 1) & " " & Now.Day & ", " & Now.Year
        lblCurrentTime.Text = SharedCode.GetFormalTime(Now)
    End Sub

#End Region

#Region "Classes: Alarms and Snoozing"

    ''' <summary>
    ''' Builds the current time in the same unpadded form as strSnoozeTime, so 7:05:00 becomes
    ''' "7:5:0". The groups are late-bound, so AlarmTriggered is resolved at run time.
    ''' </summary>
    Private Sub CheckAlarm()

        Dim objTimeChooserGroup As Object, strAlarmTime As String

        strAlarmTime = Now.Hour & ":" & Now.Minute & ":" & Now.Second

        objTimeChooserGroup = Me.tabDays.Controls.Item(Now.DayOfWeek).Controls(1)
        ' Alarms match only on an exact second; tmrTimer_Tick times each tick to land within the
        ' next second. Today's page is checked first, then Daily, then the snooze time, and
        ' only the first match triggers.
        If objTimeChooserGroup.AlarmTriggered(strAlarmTime) Then
            Call TriggerAlarm()
            Exit Sub
        End If

        ' The last tab page holds the alarms checked on every day.
        objTimeChooserGroup = Me.tabDays.Controls.Item(tabDays.TabPages.Count - 1).Controls(1)
        If objTimeChooserGroup.AlarmTriggered(strAlarmTime) Then
            Call TriggerAlarm()
            Exit Sub
        End If

        If strAlarmTime = strSnoozeTime Then
            Call TriggerAlarm()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Clearing the stored time stops the snooze comparison in CheckAlarm from matching, and the
    ''' button caption returns to its idle "&amp;Set".
    ''' </summary>
    Private Sub ResetSnooze()
        strSnoozeTime = ""
        btnSnooze.Text = "&Set"
        lblSnoozeTimeSet.Text = "PowerNap/Snooze not set."
    End Sub

    ''' <summary>
    ''' True from TriggerAlarm until Snooze or Cancel; frmMain_KeyPress snoozes only while it is
    ''' set.
    ''' </summary>
    Dim boolAlarmTriggered As Boolean
    Public strSnoozeTime As String

    ''' <summary>
    ''' ResetSnooze runs before the caption becomes "&amp;Snooze", so a pending snooze is dropped
    ''' and the next press takes the Snooze branch. The form is restored, recolored and focused on
    ''' Cancel. The sound comes from today's file group even when the last tab page matched.
    ''' </summary>
    Public Sub TriggerAlarm()

        boolAlarmTriggered = True
        ResetSnooze()
        btnSnooze.Text = "&Snooze"
        OpenInFullMode()

        btnAlarmCancel.Visible = True
        btnAlarmCancel.Focus()
        Me.BringToFront()
        Me.UpdateDisplay(True)

        Dim objFileChooserGroup As ucFileChooserGroup
        objFileChooserGroup = Me.tabDays.Controls.Item(Now.DayOfWeek).Controls(0)

        ' A .wav loops in the background until SilenceAlarm stops it. Any other file is opened
        ' with its default application, and with no file the bundled rooster sound plays if it
        ' exists.
        If objFileChooserGroup.SelectedFile <> "" Then
            If objFileChooserGroup.SelectedFileExtension = "wav" OrElse objFileChooserGroup.SelectedFileExtension = "WAV" Then
                My.Computer.Audio.Play(objFileChooserGroup.SelectedFile, AudioPlayMode.BackgroundLoop)
            Else
                Process.Start(objFileChooserGroup.SelectedFile)
            End If
        Else
            If IO.File.Exists(My.Application.Info.DirectoryPath & "\Sound Files\Rooster.wav") Then _
            My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\Sound Files\Rooster.wav", AudioPlayMode.BackgroundLoop)
        End If

    End Sub

    ''' <summary>
    ''' Repeats TriggerAlarm's choice on today's file group. Wave files, or no file, stop the audio;
    ''' any other file kills every process named wmplayer.
    ''' </summary>
    Private Sub SilenceAlarm()

        Dim objFileChooserGroup As ucFileChooserGroup, objProcesses() As Process, objProcess As Process
        objFileChooserGroup = Me.tabDays.Controls.Item(Now.DayOfWeek).Controls(0)

        If objFileChooserGroup.SelectedFile <> "" Then
            If objFileChooserGroup.SelectedFileExtension = "wav" OrElse objFileChooserGroup.SelectedFileExtension = "WAV" Then
                My.Computer.Audio.Stop()
            Else
                objProcesses = Process.GetProcessesByName("wmplayer")

                For Each objProcess In objProcesses
                    objProcess.Kill()
                Next

            End If
        Else
            My.Computer.Audio.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Steps opacity one percent at a time from 0 up to the setting with no delay. A setting of 85
    ''' makes 86 assignments ending at 0.85.
    ''' </summary>
    Private Sub FadeIn(ByVal sender As Object)
        Dim intOpacity As Integer
        For intOpacity = 0 To My.Settings.Opacity
            sender.Opacity = intOpacity / 100
        Next
    End Sub

    ''' <summary>
    ''' Steps down from the setting to 0, leaving the target fully transparent.
    ''' </summary>
    Private Sub FadeOut(ByVal sender As Object)
        Dim intOpacity As Integer
        For intOpacity = My.Settings.Opacity To 0 Step -1
            sender.Opacity = intOpacity / 100
        Next
    End Sub

#End Region

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmAboutBox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Also bound to the tray "Customize" item, whose sender is a MenuItem, so only the menu-strip
    ''' item preselects the "Customize" tab. Pressing OK reapplies the display settings.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem.Click
        If sender.Equals(CustomizeToolStripMenuItem) Then
            frmOptions.SelectedTab = "Customize"
        End If
        frmOptions.ShowDialog()
        If frmOptions.DialogResult = Windows.Forms.DialogResult.OK Then
            UpdateDisplay()
        End If
    End Sub

    Private Sub FeaturesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeaturesToolStripMenuItem.Click
        ' Opens the features document with its default application from the program's directory.
        Process.Start(My.Application.Info.DirectoryPath + "\Other Files\Features.rtf")
    End Sub

    ''' <summary>
    ''' Writes settings immediately instead of waiting for the form to close.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SaveSettings()
    End Sub

End Class
