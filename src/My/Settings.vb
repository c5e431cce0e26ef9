Namespace My

    ''' <summary>User settings of the program, saved between runs (My.Settings).</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the single shared instance so that reads and writes from several
        ''' threads are serialized.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>1 = back the database up when the main window closes.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property autobackup() As Integer
            Get
                ' The indexer reads the stored user value, or the default "0" when none has been
                ' saved, and converts it to Integer.
                Return CType(Me("autobackup"), Integer)
            End Get
            Set(value As Integer)
                ' The new value is held in memory only; ApplicationSettingsBase persists it when
                ' Save is called.
                Me("autobackup") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming MySettingsProperty.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Evnovel.My.MySettings
            Get
                ' Every access returns the same synchronized Default instance.
                Return Global.Evnovel.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
