Friend Module TestHelpers

    Private blnFirstStart As Boolean = True

    'Creates and loads the main window as the program does; the first one of a run starts from the defaults
    Function StartMain() As frmMain
        If blnFirstStart Then ResetSettings()
        blnFirstStart = False
        Dim objMain As New frmMain
        objMain.Show()
        Application.DoEvents()
        Return objMain
    End Function

    'Lets the program's timers run until objDone is True or intSeconds have passed
    Function PumpUntil(ByVal objDone As Func(Of Boolean), ByVal intSeconds As Integer) As Boolean
        Dim objEnd As DateTime = Now.AddSeconds(intSeconds)
        Do Until objDone() OrElse Now > objEnd
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return objDone()
    End Function

    'Closes the first dialog of type T the program opens while objAction runs, after objCheck has seen it
    Sub AnswerDialog(Of T As Form)(ByVal objAction As Action, ByVal objCheck As Action(Of T))
        Dim objTimer As New Timer With {.Interval = 100}
        AddHandler objTimer.Tick, Sub()
                                      Dim objDialog As T = Application.OpenForms.OfType(Of T).LastOrDefault()
                                      If objDialog IsNot Nothing AndAlso objDialog.Visible Then
                                          objTimer.Stop()
                                          objCheck(objDialog)
                                          If objDialog.Visible Then objDialog.Close()
                                      End If
                                  End Sub
        objTimer.Start()
        objAction()
        objTimer.Dispose()
    End Sub

    'The unpadded "H:m:s" form that the alarms use
    Function AlarmTime(ByVal objTime As DateTime) As String
        Return objTime.Hour & ":" & objTime.Minute & ":" & objTime.Second
    End Function

    'Alarm intAlarm (0 to 2) on tab page intPage (Sunday = 0, Daily = 7)
    Function Alarm(ByVal objMain As frmMain, ByVal intPage As Integer, ByVal intAlarm As Integer) As ucTimeChooser
        Return CType(objMain.tabDays.TabPages(intPage).Controls(1), ucTimeChooserGroup).gbAlarms.Controls(intAlarm)
    End Function

    Function Files(ByVal objMain As frmMain, ByVal intPage As Integer) As ucFileChooserGroup
        Return objMain.tabDays.TabPages(intPage).Controls(0)
    End Function

    'Puts every setting back to its default, as on a first start: the tests' user.config is deleted
    Sub ResetSettings()
        For Each strCompany As String In IO.Directory.GetDirectories(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData, Environment.SpecialFolderOption.Create))
            For Each strFolder As String In IO.Directory.GetDirectories(strCompany, "YourAlarmClock.Tests*")
                IO.Directory.Delete(strFolder, True)
            Next
        Next
        Settings.Reload()
    End Sub

    ReadOnly Property Settings() As YourAlarmClock.My.MySettings
        Get
            Return YourAlarmClock.My.MySettings.Default
        End Get
    End Property

End Module
