''' <summary>
''' Wraps one alarm's controls as a user control: the check box's text and state, and three numeric
''' inputs for hour, minute and second exposed as integers. Time joins and splits those three
''' numbers with Separator, which both separator labels also show, so the stored string and what the
''' user sees use the same separator.
''' </summary>
Public Class ucTimeChooser
    'One alarm: a check box showing Label, and hour, minute and second inputs with Separator between them.

    Public Property Label() As String
        Get
            Return chkAlarm.Text
        End Get
        Set(ByVal value As String)
            chkAlarm.Text = value
        End Set
    End Property

    Public Property IsChecked() As Boolean
        Get
            Return chkAlarm.Checked
        End Get
        Set(ByVal value As Boolean)
            chkAlarm.Checked = value
        End Set
    End Property

    'Whether the time inputs are enabled
    Public Property IsEnabled() As Boolean
        Get
            ' Only the hour input is read here, since the setter keeps all three inputs in step;
            ' the check box stays enabled either way.
            Return nudHour.Enabled
        End Get
        Set(ByVal value As Boolean)
            nudHour.Enabled = value
            nudMinute.Enabled = value
            nudSecond.Enabled = value
        End Set
    End Property

    Public Property Hour() As Integer
        Get
            Return nudHour.Value
        End Get
        Set(ByVal value As Integer)
            nudHour.Value = value
        End Set
    End Property

    Public Property Minute() As Integer
        Get
            Return nudMinute.Value
        End Get
        Set(ByVal value As Integer)
            nudMinute.Value = value
        End Set
    End Property

    Public Property Second() As Integer
        Get
            Return nudSecond.Value
        End Get
        Set(ByVal value As Integer)
            nudSecond.Value = value
        End Set
    End Property

    Public Property Separator() As String
        Get
            Return lblSeparator1.Text
        End Get
        Set(ByVal value As String)
            lblSeparator1.Text = value
            lblSeparator2.Text = value
        End Set
    End Property

    'The time without zero padding, e.g. "7:5:0", the form frmMain.CheckAlarm builds and the settings store
    Public Property Time() As String
        Get
            ' The numbers are joined without padding, so 7, 5 and 0 give "7:5:0" when Separator is
            ' ":".
            Return Hour & Separator & Minute & Separator & Second
        End Get
        Set(ByVal value As String)
            ' The string needs three numeric parts split at Separator; a part beyond an input's
            ' range, such as hour 24, makes that input throw ArgumentOutOfRangeException.
            Dim strParts As String() = value.Split(Separator)
            Hour = strParts(0)
            Minute = strParts(1)
            Second = strParts(2)
        End Set
    End Property

End Class
