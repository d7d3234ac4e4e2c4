''' <summary>
''' Drives the main window and the alarm controls as a user would, through helpers that start the
''' window, pump its timers, answer dialogs and reach a given day's alarms and files. Alarm tests
''' set a time two seconds ahead and pump for up to four, so they run against the real clock. A
''' ringing alarm is recognised by three signs together, and snooze is told apart from PowerNap by
''' the button's caption.
''' </summary>
Public Class AlarmTests

    ''' <summary>
    ''' Ringing means all three at once: the cancel button shows, the window takes the alarm colour
    ''' and the snooze button reads "&amp;Snooze".
    ''' </summary>
    Private Shared Function Ringing(ByVal objMain As frmMain) As Boolean
        Return objMain.btnAlarmCancel.Visible AndAlso objMain.BackColor = Settings.ColorAlarm AndAlso objMain.btnSnooze.Text = "&Snooze"
    End Function

    <Fact>
    Public Sub CheckedAlarmOfTodayRingsAtItsTime()
        Using objMain As frmMain = StartMain()
            ' Tab pages are indexed with Sunday as 0, so the day of the week picks today's page;
            ' index 1 is the second alarm chooser.
            Alarm(objMain, Now.DayOfWeek, 1).Time = AlarmTime(Now.AddSeconds(2))
            Alarm(objMain, Now.DayOfWeek, 1).IsChecked = True

            Assert.False(Ringing(objMain))
            Assert.True(PumpUntil(Function() Ringing(objMain), 4))
        End Using
    End Sub

    <Fact>
    Public Sub DailyAlarmRingsAndOtherDaysAndUncheckedAlarmsDoNot()
        Using objMain As frmMain = StartMain()
            Dim strSoon As String = AlarmTime(Now.AddSeconds(2))
            ' Mod 7 wraps Saturday (6) to Sunday (0), so this is tomorrow's page, whose alarm must
            ' not ring today; today's unchecked alarm must stay silent too.
            Alarm(objMain, (Now.DayOfWeek + 1) Mod 7, 0).Time = strSoon
            Alarm(objMain, (Now.DayOfWeek + 1) Mod 7, 0).IsChecked = True
            Alarm(objMain, Now.DayOfWeek, 2).Time = strSoon
            Alarm(objMain, Now.DayOfWeek, 2).IsChecked = False
            Assert.False(PumpUntil(Function() Ringing(objMain), 4))

            ' Page 7 is Daily; a fresh time is taken because the four seconds of waiting have
            ' already passed strSoon.
            Alarm(objMain, 7, 2).Time = AlarmTime(Now.AddSeconds(2))
            Alarm(objMain, 7, 2).IsChecked = True
            Assert.True(PumpUntil(Function() Ringing(objMain), 4))
        End Using
    End Sub

    <Fact>
    Public Sub AlarmTriggeredOnlyMatchesCheckedChoosersAtTheirExactTime()
        Using objGroup As New ucTimeChooserGroup
            Dim objAlarm As ucTimeChooser = objGroup.gbAlarms.Controls(1)
            objAlarm.Time = "7:5:0"
            objAlarm.IsChecked = False
            Assert.False(objGroup.AlarmTriggered("7:5:0"))
            objAlarm.IsChecked = True
            Assert.True(objGroup.AlarmTriggered("7:5:0"))
            ' Times are compared as strings, so the padded "7:05:00" does not match "7:5:0".
            Assert.False(objGroup.AlarmTriggered("7:05:00"))
            Assert.False(objGroup.AlarmTriggered("7:5:1"))
            Assert.Equal(3, objGroup.TimeChooserCount)
            Assert.Equal("Alarm 1", CType(objGroup.gbAlarms.Controls(0), ucTimeChooser).Label)
        End Using
    End Sub

    <Fact>
    Public Sub TimeChooserShowsAndParsesTheUnpaddedTime()
        Using objAlarm As New ucTimeChooser
            objAlarm.Time = "23:7:59"
            ' Setting Time splits the string into the three inputs; reading it rebuilds the string
            ' from them without padding.
            Assert.Equal({23, 7, 59}, {objAlarm.Hour, objAlarm.Minute, objAlarm.Second})
            objAlarm.Minute = 0
            Assert.Equal("23:0:59", objAlarm.Time)
            ' 24 is beyond the hour input's range, so the input throws.
            Assert.Throws(Of ArgumentOutOfRangeException)(Sub() objAlarm.Time = "24:0:0")
        End Using
    End Sub

    <Fact>
    Public Sub FormalTimeReadsAsAPersonReadsIt()
        Assert.Equal("8:08:30 AM", SharedCode.GetFormalTime("8:8:30"))
        ' Hour 0 reads as 12 AM on a twelve-hour clock, while minutes and seconds are padded to
        ' two digits.
        Assert.Equal("12:00:05 AM", SharedCode.GetFormalTime("0:0:5"))
        Assert.Equal("11:59:00 PM", SharedCode.GetFormalTime(New DateTime(2026, 1, 1, 23, 59, 0)))
    End Sub

    <Fact>
    Public Sub SnoozeWhileRingingRingsAgainAfterTheMinutesUntilUnSnoozed()
        Using objMain As frmMain = StartMain()
            ' TriggerAlarm starts ringing directly, so the click snoozes for the 7 minutes chosen
            ' instead of setting a PowerNap.
            objMain.objSnoozeMinutes.Value = 7
            objMain.TriggerAlarm()
            objMain.btnSnooze.PerformClick()

            Dim objSnooze As DateTime = Now.AddMinutes(7)
            ' The stored snooze time uses the same unpadded form as the alarms, while the label
            ' shows the formal time.
            Assert.Equal(AlarmTime(objSnooze), objMain.strSnoozeTime)
            Assert.Equal("Set for " & SharedCode.GetFormalTime(objSnooze) & ".", objMain.lblSnoozeTimeSet.Text)
            Assert.Equal("Un-&Snooze", objMain.btnSnooze.Text)
            Assert.False(objMain.btnAlarmCancel.Visible)

            ' The snooze time comes round: the alarm rings again.
            objMain.strSnoozeTime = AlarmTime(Now.AddSeconds(2))
            ' Moving the snooze to two seconds ahead lets the check fire without waiting the full
            ' 7 minutes.
            Assert.True(PumpUntil(Function() Ringing(objMain), 4))

            ' Any key while ringing snoozes too; Un-Snooze clears it.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objMain, {New KeyPressEventArgs("a"c)})
            Assert.Equal("Un-&Snooze", objMain.btnSnooze.Text)
            objMain.btnSnooze.PerformClick()
            Assert.Equal("", objMain.strSnoozeTime)
            Assert.Equal("&Set", objMain.btnSnooze.Text)
            Assert.Equal("PowerNap/Snooze not set.", objMain.lblSnoozeTimeSet.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PowerNapSetsAndUnSets()
        Using objMain As frmMain = StartMain()
            ' Without ringing, the same button sets a PowerNap, captioned Un-&Set rather than
            ' Un-&Snooze.
            objMain.objSnoozeMinutes.Value = 1
            objMain.btnSnooze.PerformClick()

            Assert.Equal(AlarmTime(Now.AddMinutes(1)), objMain.strSnoozeTime)
            Assert.Equal("Set for " & SharedCode.GetFormalTime(Now.AddMinutes(1)) & ".", objMain.lblSnoozeTimeSet.Text)
            Assert.Equal("Un-&Set", objMain.btnSnooze.Text)

            objMain.btnSnooze.PerformClick()
            Assert.Equal("", objMain.strSnoozeTime)
            Assert.Equal("&Set", objMain.btnSnooze.Text)
            Assert.Equal("PowerNap/Snooze not set.", objMain.lblSnoozeTimeSet.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAlarmRestoresTheWindowAndClearsTheSnooze()
        Using objMain As frmMain = StartMain()
            objMain.strSnoozeTime = "1:2:3"
            objMain.TriggerAlarm()
            objMain.btnAlarmCancel.PerformClick()

            Assert.Equal(Settings.ColorPrimary, objMain.BackColor)
            Assert.False(objMain.btnAlarmCancel.Visible)
            Assert.Equal("", objMain.strSnoozeTime)
            Assert.Equal("&Set", objMain.btnSnooze.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RingingPlaysTodaysChosenFileOrTheRooster()
        Using objMain As frmMain = StartMain()
            Dim objFiles As ucFileChooserGroup = Files(objMain, Now.DayOfWeek)
            ' With no file checked for today, ringing uses the Rooster sound from the program's
            ' folder.
            Assert.True(IO.File.Exists(My.Application.Info.DirectoryPath & "\Sound Files\Rooster.wav"))
            objMain.TriggerAlarm()
            objMain.btnAlarmCancel.PerformClick()

            ' The group's default property reaches a chooser's path by number starting at 1,
            ' unlike the alarms' 0-based Controls index.
            objFiles(2) = "C:\Sounds\Morning.WAV"
            objFiles.IsChecked(2) = True
            Assert.Equal("C:\Sounds\Morning.WAV", objFiles.SelectedFile)
            ' The extension keeps its case, taken as the text after the path's last dot.
            Assert.Equal("WAV", objFiles.SelectedFileExtension)
            objFiles(2) = My.Application.Info.DirectoryPath & "/Sound Files/Rooster.wav"
            objMain.TriggerAlarm()
            objMain.btnAlarmCancel.PerformClick()

            objFiles(1) = "/music/wake.up.mp3"
            objFiles.IsChecked(1) = True
            ' Checking chooser 1 unchecks chooser 2, so only one file is chosen at a time;
            ' "wake.up.mp3" gives "mp3" from its last dot.
            Assert.False(objFiles.IsChecked(2))
            Assert.Equal("mp3", objFiles.SelectedFileExtension)

            ' Numbers 1 up to FileChooserCount reach each chooser's path.
            Dim strPaths As New List(Of String)
            For intChooser As Integer = 1 To objFiles.FileChooserCount
                strPaths.Add(objFiles(intChooser))
            Next
            Assert.Equal({"/music/wake.up.mp3", My.Application.Info.DirectoryPath & "/Sound Files/Rooster.wav"}, strPaths)
        End Using
    End Sub

    <Fact>
    Public Sub TypedPathToAMissingFileIsClearedWithAMessage()
        Using objMain As frmMain = StartMain()
            ' Page 3 is Wednesday; its first chooser is checked so the typed path would be the
            ' selected file.
            Dim objFiles As ucFileChooserGroup = Files(objMain, 3)
            Dim blnShown As Boolean
            Dim objLostFocus As Reflection.MethodInfo = GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            objFiles.IsChecked(1) = True
            objFiles.tbxFilePath1.Text = "/no/such/file.wav"
            ' OnLostFocus is invoked through reflection because the test moves no focus; the
            ' message box it opens is recognised by type name and closed, which lets the call
            ' return.
            AnswerDialog(Of Form)(Sub() objLostFocus.Invoke(objFiles.tbxFilePath1, {EventArgs.Empty}),
                                  Sub(objDialog) blnShown = objDialog.GetType().Name = "MessageBoxForm")
            Assert.True(blnShown)
            Assert.Equal("", objFiles.tbxFilePath1.Text)

            objFiles.tbxFilePath1.Text = My.Application.Info.DirectoryPath & "/Sound Files/Rooster.wav"
            objLostFocus.Invoke(objFiles.tbxFilePath1, {EventArgs.Empty})
            Assert.Equal(objFiles.tbxFilePath1.Text, objFiles.SelectedFile)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsAreKeptAfterACloseAndNewStart()
        ' Starting from deleted settings makes this first window show the defaults checked below.
        ResetSettings()
        Using objMain As frmMain = StartMain()
            Assert.Equal("0:0:0", Alarm(objMain, 3, 1).Time)
            Assert.False(Alarm(objMain, 3, 1).IsChecked)
            Assert.Equal(10, objMain.objSnoozeMinutes.Value)

            Alarm(objMain, 3, 1).Time = "6:30:0"
            Alarm(objMain, 3, 1).IsChecked = True
            Files(objMain, 7)(2) = "/music/wake.wav"
            Files(objMain, 7).IsChecked(2) = True
            objMain.objSnoozeMinutes.Value = 25
            ' Closing stores the settings, and Reload reads them back as a new start would.
            objMain.Close()
        End Using
        Settings.Reload()

        Using objMain As frmMain = StartMain()
            Assert.Equal("6:30:0", Alarm(objMain, 3, 1).Time)
            Assert.True(Alarm(objMain, 3, 1).IsChecked)
            Assert.Equal("/music/wake.wav", Files(objMain, 7).SelectedFile)
            Assert.Equal(25, objMain.objSnoozeMinutes.Value)
            ' The primary colour was never assigned, yet reads back as WhiteSmoke, because the
            ' save handler assigns each setting still at its default before saving.
            Assert.Equal(Color.WhiteSmoke, objMain.BackColor)
        End Using
        ResetSettings()
    End Sub

End Class
