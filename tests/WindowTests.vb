''' <summary>
''' Drives the main window's menus, dialogs, tray icon and mouse handling, checking both what the
''' window shows and what ends up in the settings. Dialogs are answered inside AnswerDialog's
''' callback while the menu click that opened them is still running. Protected event methods are
''' called through reflection in place of real input, and tests that store settings reset them
''' afterwards.
''' </summary>
Public Class WindowTests

    ''' <summary>
    ''' Calls a non-public instance method such as OnMouseDown on the target, raising its event as
    ''' if from real input.
    ''' </summary>
    Private Shared Sub Raise(ByVal objTarget As Object, ByVal strMethod As String, ByVal objArgs As EventArgs)
        objTarget.GetType().GetMethod(strMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objTarget, {objArgs})
    End Sub

    <Fact>
    Public Sub CustomizeOkAppliesAndStoresTheChoicesAndCancelChangesNothing()
        Using objMain As frmMain = StartMain()
            AnswerDialog(Of frmOptions)(Sub() objMain.CustomizeToolStripMenuItem.PerformClick(),
                                        Sub(objOptions)
                                            ' The Customize menu item opens the options dialog on
                                            ' its Customize tab.
                                            Assert.Equal("Customize", objOptions.SelectedTab)
                                            objOptions.btnPrimary.BackColor = Color.Navy
                                            objOptions.objOpacity.Value = 50
                                            ' Opacity is a percentage, so 50 gives 0.5, and zoom
                                            ' 200 doubles the stored font size.
                                            objOptions.objZoom.Value = 200
                                            objOptions.OK_Button.PerformClick()
                                        End Sub)
            Assert.Equal(Color.Navy, Settings.ColorPrimary)
            Assert.Equal(Color.Navy, objMain.BackColor)
            Assert.Equal(0.5, objMain.Opacity, 2)
            Assert.Equal(Settings.Font.Size * 2, objMain.Font.Size, 2)

            AnswerDialog(Of frmOptions)(Sub() objMain.CustomizeToolStripMenuItem.PerformClick(),
                                        Sub(objOptions)
                                            objOptions.btnPrimary.BackColor = Color.Red
                                            ' Cancel leaves both the stored colour and the window
                                            ' at Navy.
                                            objOptions.Cancel_Button.PerformClick()
                                        End Sub)
            Assert.Equal(Color.Navy, Settings.ColorPrimary)
            Assert.Equal(Color.Navy, objMain.BackColor)
        End Using
        ' The customised colour, opacity and zoom were stored, so the defaults are put back for
        ' later tests.
        ResetSettings()
    End Sub

    <Fact>
    Public Sub SendToTrayAndBackByTheTrayMenuOrAClick()
        Using objMain As frmMain = StartMain()
            Dim strRooster As String = My.Application.Info.DirectoryPath & "/Sound Files/Rooster.wav"
            Alarm(objMain, Now.DayOfWeek, 0).Time = "6:30:15"
            Alarm(objMain, Now.DayOfWeek, 0).IsChecked = True
            ' An alarm and a file are set before going to the tray to show that the round trip
            ' keeps them.
            Files(objMain, Now.DayOfWeek)(1) = strRooster
            Files(objMain, Now.DayOfWeek).IsChecked(1) = True
            ' With no window manager under Xvfb the window state stays Normal, so the tray shows the change.
            objMain.MinimizeToolStripMenuItem.PerformClick()
            Assert.False(objMain.ShowInTaskbar)
            Assert.True(objMain.NotifyIcon.Visible)
            Dim objMenu As Menu.MenuItemCollection = objMain.NotifyIcon.ContextMenu.MenuItems
            ' The tray menu holds six items, the "-" being a separator.
            Assert.Equal({"&Open in full-mode", "Send to &Tray", "&Customize", "&About...", "-", "&Exit"}, objMenu.Cast(Of MenuItem).Select(Function(objItem) objItem.Text))

            objMenu(0).PerformClick()
            Assert.True(objMain.ShowInTaskbar)
            Assert.False(objMain.NotifyIcon.Visible)
            Assert.Equal("6:30:15", Alarm(objMain, Now.DayOfWeek, 0).Time)
            Assert.True(Alarm(objMain, Now.DayOfWeek, 0).IsChecked)
            Assert.Equal(strRooster, Files(objMain, Now.DayOfWeek).SelectedFile)
            ' The count is still six after the round trip, so coming back adds no items.
            Assert.Equal(6, objMenu.Count)

            objMain.MinimizeToolStripMenuItem.PerformClick()
            ' A left click on the icon also brings the window back.
            Raise(objMain.NotifyIcon, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Assert.False(objMain.NotifyIcon.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsInformationInItsColours()
        Using objMain As frmMain = StartMain()
            Dim objInfo = YourAlarmClock.My.MyProject.Application.Info
            AnswerDialog(Of frmAboutBox)(Sub() objMain.AboutToolStripMenuItem.PerformClick(),
                                         Sub(objAbout)
                                             Assert.Equal(objInfo.Title, objAbout.lblApplicationTitle.Text)
                                             ' The label shows only the major and minor version,
                                             ' with 0 as the third number.
                                             Assert.Equal("Version " & objInfo.Version.Major & "." & objInfo.Version.Minor & ".0", objAbout.lblVersion.Text)
                                             Assert.Equal("Created by " & objInfo.CompanyName, objAbout.lblDeveloper.Text)
                                             Assert.Equal(Settings.ColorPrimary, objAbout.BackColor)
                                             ' Button1 closes the box, which lets the About click
                                             ' return.
                                             objAbout.Button1.PerformClick()
                                             Assert.False(objAbout.Visible)
                                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub FeaturesDocumentStandsWhereHelpFeaturesOpensIt()
        Dim strFeatures As String = IO.File.ReadAllText(My.Application.Info.DirectoryPath + "\Other Files\Features.rtf")
        ' Only reads the file from the program's Other Files folder; nothing is opened on screen.
        Assert.StartsWith("{\rtf1", strFeatures)
        Assert.Contains("PowerNap", strFeatures)
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettingsAndCloses()
        Using objMain As frmMain = StartMain()
            objMain.objSnoozeMinutes.Value = 33
            ' Exit saves and closes, disposing the window, so Reload afterwards reads back 33.
            objMain.ExitToolStripMenuItem.PerformClick()
            Assert.True(objMain.IsDisposed)
        End Using
        Settings.Reload()
        Assert.Equal(33, Settings.SnoozeMinutes)
        ResetSettings()
    End Sub

    <Fact>
    Public Sub DraggingWithTheLeftButtonMovesTheWindowAtHalfOpacity()
        Using objMain As frmMain = StartMain()
            Dim objStart As Point = objMain.Location
            ' The cursor is placed before the mouse down so the later move is measured from this
            ' point.
            Cursor.Position = New Point(300, 300)
            Raise(objMain, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Assert.True(objMain.tmrMoveForm.Enabled)
            ' While dragging, opacity is half the stored percentage, e.g. a stored 100 gives 0.5.
            Assert.Equal(Settings.Opacity / 200, objMain.Opacity, 2)

            Cursor.Position = New Point(340, 320)
            ' With the move timer running, the window follows the cursor's change of 340-300 by
            ' 320-300, that is (40, 20).
            Assert.True(PumpUntil(Function() objMain.Location = objStart + New Size(40, 20), 2))
            Raise(objMain, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Assert.False(objMain.tmrMoveForm.Enabled)
            ' Releasing the button stops the timer and restores the full stored opacity.
            Assert.Equal(Settings.Opacity / 100, objMain.Opacity, 2)
        End Using
    End Sub

End Class
