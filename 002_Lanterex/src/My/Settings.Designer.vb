' My.Settings of part 002 (written for it from its callers): the user's choices it keeps between runs, the
' style of the e-invoice view and the last Spesometro file number.
Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property XmlViewStile() As Integer
            Get
                Return CType(Me("XmlViewStile"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("XmlViewStile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property SpesometroProgressivo() As Integer
            Get
                Return CType(Me("SpesometroProgressivo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SpesometroProgressivo") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Lanterex.My.MySettings
            Get
                Return Global.Lanterex.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
