' My.Resources of Lanterex.DataImport (part 003): the messages of the import from the older
' version's database.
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

        Friend ReadOnly Property PrintFileNotFound() As String
            Get
                Return ResourceManager.GetString("PrintFileNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property XmlPathPropertyMissing() As String
            Get
                Return ResourceManager.GetString("XmlPathPropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SubNodeNotFound() As String
            Get
                Return ResourceManager.GetString("SubNodeNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PropertyMissing() As String
            Get
                Return ResourceManager.GetString("PropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexApplicationNotFound() As String
            Get
                Return ResourceManager.GetString("LanterexApplicationNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataProviderPropertyMissing() As String
            Get
                Return ResourceManager.GetString("DataProviderPropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ApplicationPathPropertyMissing() As String
            Get
                Return ResourceManager.GetString("ApplicationPathPropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DestinationCompanyIdPropertyMissing() As String
            Get
                Return ResourceManager.GetString("DestinationCompanyIdPropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DocumentiTableMissing() As String
            Get
                Return ResourceManager.GetString("DocumentiTableMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegistrazioniContabiliDettagliTableMissing() As String
            Get
                Return ResourceManager.GetString("RegistrazioniContabiliDettagliTableMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModelliContabiliDettagliTableMissing() As String
            Get
                Return ResourceManager.GetString("ModelliContabiliDettagliTableMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Lanterex3DatabasePathNotFound() As String
            Get
                Return ResourceManager.GetString("Lanterex3DatabasePathNotFound", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
