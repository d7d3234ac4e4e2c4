Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")> _
        Public Property ColorPrimary() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorPrimary"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorPrimary") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SteelBlue")> _
        Public Property ColorSecondary() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorSecondary"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorSecondary") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")> _
        Public Property ColorTertiary() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorTertiary"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorTertiary") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Gold")> _
        Public Property ColorAlarm() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorAlarm"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorAlarm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 8.25pt")> _
        Public Property Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Font"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("95")> _
        Public Property Opacity() As Integer
            Get
                Return CType(Me("Opacity"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Opacity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property ZoomLevel() As Integer
            Get
                Return CType(Me("ZoomLevel"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ZoomLevel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property SnoozeMinutes() As Integer
            Get
                Return CType(Me("SnoozeMinutes"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SnoozeMinutes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property SundayAlarm1() As String
            Get
                Return CType(Me("SundayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("SundayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property SundayAlarm2() As String
            Get
                Return CType(Me("SundayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("SundayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property SundayAlarm3() As String
            Get
                Return CType(Me("SundayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("SundayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property SundayFile1() As String
            Get
                Return CType(Me("SundayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("SundayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property SundayFile2() As String
            Get
                Return CType(Me("SundayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("SundayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property MondayAlarm1() As String
            Get
                Return CType(Me("MondayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("MondayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property MondayAlarm2() As String
            Get
                Return CType(Me("MondayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("MondayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property MondayAlarm3() As String
            Get
                Return CType(Me("MondayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("MondayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property MondayFile1() As String
            Get
                Return CType(Me("MondayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("MondayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property MondayFile2() As String
            Get
                Return CType(Me("MondayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("MondayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property TuesdayAlarm1() As String
            Get
                Return CType(Me("TuesdayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("TuesdayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property TuesdayAlarm2() As String
            Get
                Return CType(Me("TuesdayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("TuesdayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property TuesdayAlarm3() As String
            Get
                Return CType(Me("TuesdayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("TuesdayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property TuesdayFile1() As String
            Get
                Return CType(Me("TuesdayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("TuesdayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property TuesdayFile2() As String
            Get
                Return CType(Me("TuesdayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("TuesdayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property WednesdayAlarm1() As String
            Get
                Return CType(Me("WednesdayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("WednesdayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property WednesdayAlarm2() As String
            Get
                Return CType(Me("WednesdayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("WednesdayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property WednesdayAlarm3() As String
            Get
                Return CType(Me("WednesdayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("WednesdayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property WednesdayFile1() As String
            Get
                Return CType(Me("WednesdayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("WednesdayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property WednesdayFile2() As String
            Get
                Return CType(Me("WednesdayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("WednesdayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property ThursdayAlarm1() As String
            Get
                Return CType(Me("ThursdayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("ThursdayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property ThursdayAlarm2() As String
            Get
                Return CType(Me("ThursdayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("ThursdayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property ThursdayAlarm3() As String
            Get
                Return CType(Me("ThursdayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("ThursdayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property ThursdayFile1() As String
            Get
                Return CType(Me("ThursdayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("ThursdayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property ThursdayFile2() As String
            Get
                Return CType(Me("ThursdayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("ThursdayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property FridayAlarm1() As String
            Get
                Return CType(Me("FridayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("FridayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property FridayAlarm2() As String
            Get
                Return CType(Me("FridayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("FridayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property FridayAlarm3() As String
            Get
                Return CType(Me("FridayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("FridayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property FridayFile1() As String
            Get
                Return CType(Me("FridayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("FridayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property FridayFile2() As String
            Get
                Return CType(Me("FridayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("FridayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property SaturdayAlarm1() As String
            Get
                Return CType(Me("SaturdayAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("SaturdayAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property SaturdayAlarm2() As String
            Get
                Return CType(Me("SaturdayAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("SaturdayAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property SaturdayAlarm3() As String
            Get
                Return CType(Me("SaturdayAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("SaturdayAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property SaturdayFile1() As String
            Get
                Return CType(Me("SaturdayFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("SaturdayFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property SaturdayFile2() As String
            Get
                Return CType(Me("SaturdayFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("SaturdayFile2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property DailyAlarm1() As String
            Get
                Return CType(Me("DailyAlarm1"), String)
            End Get
            Set(ByVal value As String)
                Me("DailyAlarm1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property DailyAlarm2() As String
            Get
                Return CType(Me("DailyAlarm2"), String)
            End Get
            Set(ByVal value As String)
                Me("DailyAlarm2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0:0:0|False")> _
        Public Property DailyAlarm3() As String
            Get
                Return CType(Me("DailyAlarm3"), String)
            End Get
            Set(ByVal value As String)
                Me("DailyAlarm3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property DailyFile1() As String
            Get
                Return CType(Me("DailyFile1"), String)
            End Get
            Set(ByVal value As String)
                Me("DailyFile1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|False")> _
        Public Property DailyFile2() As String
            Get
                Return CType(Me("DailyFile2"), String)
            End Get
            Set(ByVal value As String)
                Me("DailyFile2") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.YourAlarmClock.My.MySettings
            Get
                Return Global.YourAlarmClock.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
