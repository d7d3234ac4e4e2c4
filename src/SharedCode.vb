Module SharedCode

    'The time as a person reads it, e.g. "8:08:30 AM"
    Public Function GetFormalTime(ByVal objTime As DateTime) As String
        Return objTime.ToString("h:mm:ss tt", Globalization.CultureInfo.InvariantCulture)
    End Function

    'The same for a time in the unpadded "H:m:s" form that frmMain.CheckAlarm builds, e.g. "8:8:30"
    Public Function GetFormalTime(ByVal strTime As String) As String
        Return GetFormalTime(DateTime.ParseExact(strTime, "H:m:s", Globalization.CultureInfo.InvariantCulture))
    End Function

End Module
