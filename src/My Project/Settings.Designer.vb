Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Host=localhost;Database=billing;Username=billing;Password=billing")>
        Public ReadOnly Property Excel_Billing_Software_DB1ConnectionString() As String
            Get
                Return CType(Me("Excel_Billing_Software_DB1ConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.ExcelWorkbook6.My.MySettings
            Get
                Return Global.ExcelWorkbook6.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
