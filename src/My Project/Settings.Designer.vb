Option Strict Off
Option Explicit On

Namespace My

    '''<summary>
    '''The library's settings. A host program's config may override colavirtualConnectionString.
    '''</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=colavirtual;User ID=colavirtual;Password=colavirtual")> _
        Public ReadOnly Property colavirtualConnectionString() As String
            Get
                Return CType(Me("colavirtualConnectionString"), String)
            End Get
        End Property
    End Class

End Namespace
