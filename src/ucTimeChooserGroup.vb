Public Class ucTimeChooserGroup
    'This class works with the ucTimeChooser controls held by the group box gbAlarms,
    'gbAlarms.Controls(0) being Alarm 1.

    Private strDay As String

    Public Property Label() As String
        Get
            Return gbAlarms.Text
        End Get
        Set(ByVal value As String)
            gbAlarms.Text = value
        End Set
    End Property

    Public Property Day() As String
        Get
            Return strDay
        End Get
        Set(ByVal value As String)
            strDay = value
        End Set
    End Property

    'Return how many time choosers this group has
    Public ReadOnly Property TimeChooserCount() As Integer
        Get
            Return gbAlarms.Controls.Count
        End Get
    End Property

    'True when a checked time chooser is set to strAlarmTime, in the unpadded form "7:5:0"
    Public Function AlarmTriggered(ByVal strAlarmTime As String) As Boolean
        Dim objTimeChooser As ucTimeChooser
        For Each objTimeChooser In gbAlarms.Controls
            If objTimeChooser.IsChecked AndAlso objTimeChooser.Time = strAlarmTime Then Return True
        Next
        Return False
    End Function

End Class
