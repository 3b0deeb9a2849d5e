Namespace My

    ''' <summary>
    ''' The client's settings: the update service's address, which points at this machine's
    ''' update server (stubs/UpdateServer) unless the config file says otherwise.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8731/UpdateService.asmx")>
        Public ReadOnly Property UpdateService_UpdateService_UpdateService() As String
            Get
                Return CType(Me("UpdateService_UpdateService_UpdateService"), String)
            End Get
        End Property
    End Class
End Namespace
