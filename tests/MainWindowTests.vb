''' <summary>
''' Checks that a new main window opens on today's tab and shows the current date and time.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsTodaysTabDateAndTime()
        Using objMain As New frmMain
            objMain.Show()
            Application.DoEvents()
            Dim objNow As DateTime = Now
            Dim objFormat = Globalization.CultureInfo.CurrentCulture.DateTimeFormat

            Assert.Equal(CInt(objNow.DayOfWeek), objMain.tabDays.SelectedIndex)
            Assert.Equal(objFormat.DayNames(objNow.DayOfWeek) & ", " & objFormat.MonthNames(objNow.Month - 1) & " " & objNow.Day & ", " & objNow.Year, objMain.lblCurrentDate.Text)
            ' The clock label may still show the previous second when read, so either is accepted.
            Assert.Contains(objMain.lblCurrentTime.Text, {SharedCode.GetFormalTime(objNow), SharedCode.GetFormalTime(objNow.AddSeconds(-1))})
        End Using
    End Sub

End Class
