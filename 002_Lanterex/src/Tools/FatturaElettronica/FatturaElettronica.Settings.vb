' The e-invoice setting of part 002's My.Settings: the address of the exchange (SdI) service the
' upload and download talk to (application scope: the program's .config may point it elsewhere).
Option Strict On
Option Explicit On

Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8732/")>
        Public ReadOnly Property SdiAddressBase() As String
            Get
                Return CType(Me("SdiAddressBase"), String)
            End Get
        End Property

    End Class

End Namespace
