' My.Resources of Lanterex.Import (part 013): the messages and the purchase address the import
' wizard and its readers read.
Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Lanterex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property ExcelWorkSheetNotSpecified() As String
            Get
                Return ResourceManager.GetString("ExcelWorkSheetNotSpecified", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SourceFileNotFound() As String
            Get
                Return ResourceManager.GetString("SourceFileNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AcquistaUrl() As String
            Get
                Return ResourceManager.GetString("AcquistaUrl", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MetelLineMalformed() As String
            Get
                Return ResourceManager.GetString("MetelLineMalformed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportFailed() As String
            Get
                Return ResourceManager.GetString("ImportFailed", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
