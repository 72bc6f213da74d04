Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Server=localhost;Database=updatedDB;User ID=updatedDB;Password=updatedDB")>
        Public ReadOnly Property updatedDBConnectionString() As String
            Get
                Return CType(Me("updatedDBConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Saint_Dordevan_Callero_App_v1._0.My.MySettings
            Get
                Return Global.Saint_Dordevan_Callero_App_v1._0.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
