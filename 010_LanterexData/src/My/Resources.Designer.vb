' My.Resources of Lanterex.Data (part 010): the Italian messages DataProvider, Maintenance and Connection read.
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
                    resourceMan = New Global.System.Resources.ResourceManager("Lanterex.Data.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property ActiveCompanyNotSet() As String
            Get
                Return ResourceManager.GetString("ActiveCompanyNotSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ApplicationPathMissing() As String
            Get
                Return ResourceManager.GetString("ApplicationPathMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CantPerformExistMethod() As String
            Get
                Return ResourceManager.GetString("CantPerformExistMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CantUseMaintFile() As String
            Get
                Return ResourceManager.GetString("CantUseMaintFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CantUseVersionFile() As String
            Get
                Return ResourceManager.GetString("CantUseVersionFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ChooseDataPath() As String
            Get
                Return ResourceManager.GetString("ChooseDataPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConnectionOpenFailed() As String
            Get
                Return ResourceManager.GetString("ConnectionOpenFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseNotFound() As String
            Get
                Return ResourceManager.GetString("DatabaseNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabasePathException() As String
            Get
                Return ResourceManager.GetString("DatabasePathException", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataKeyException() As String
            Get
                Return ResourceManager.GetString("DataKeyException", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteCompanyDirectoryFailed() As String
            Get
                Return ResourceManager.GetString("DeleteCompanyDirectoryFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteCompanyNotFound() As String
            Get
                Return ResourceManager.GetString("DeleteCompanyNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExecuteScalarMethodFailed() As String
            Get
                Return ResourceManager.GetString("ExecuteScalarMethodFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadFailed() As String
            Get
                Return ResourceManager.GetString("LoadFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaintenanceUpdateFailed() As String
            Get
                Return ResourceManager.GetString("MaintenanceUpdateFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NotAConfigTable() As String
            Get
                Return ResourceManager.GetString("NotAConfigTable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemplateDatabaseNotFound() As String
            Get
                Return ResourceManager.GetString("TemplateDatabaseNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UpdateFailed() As String
            Get
                Return ResourceManager.GetString("UpdateFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LogFilePropertyMissing() As String
            Get
                Return ResourceManager.GetString("LogFilePropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoggingNotEnabledException() As String
            Get
                Return ResourceManager.GetString("LoggingNotEnabledException", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
