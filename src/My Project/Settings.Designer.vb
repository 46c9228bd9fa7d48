Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'The database that holds Test_Data and Calib_Table; app.config may point it elsewhere.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Server=localhost;Database=norlalix;User ID=norlalix;Password=norlalix")> _
        Public ReadOnly Property NORLALIXConnectionString() As String
            Get
                Return CType(Me("NORLALIXConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.NORLALIX.My.MySettings
            Get
                Return Global.NORLALIX.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
