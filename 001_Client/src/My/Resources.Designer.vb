' My.Resources of the main program (part 001): the Italian messages of the start and of the company
' list, the order and help addresses, and blank placeholder icons and status bar images.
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
                    resourceMan = New Global.System.Resources.ResourceManager("Client.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Backup_Check() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Backup_Check", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Backup_Restricted() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Backup_Restricted", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BSW_Lanterex_icona32x32() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("BSW_Lanterex_icona32x32", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property CompanyDeleteDialogTitle() As String
            Get
                Return ResourceManager.GetString("CompanyDeleteDialogTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConfirmCompanyDelete() As String
            Get
                Return ResourceManager.GetString("ConfirmCompanyDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fix_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fix_16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fix_close_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fix_close_16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Initializing() As String
            Get
                Return ResourceManager.GetString("Initializing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseModuleSubscriptionNeededWarning() As String
            Get
                Return ResourceManager.GetString("LicenseModuleSubscriptionNeededWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseRequired() As String
            Get
                Return ResourceManager.GetString("LicenseRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseRequiredCancelled() As String
            Get
                Return ResourceManager.GetString("LicenseRequiredCancelled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseVerification() As String
            Get
                Return ResourceManager.GetString("LicenseVerification", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadingData() As String
            Get
                Return ResourceManager.GetString("LoadingData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadingDataDone() As String
            Get
                Return ResourceManager.GetString("LoadingDataDone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoLicenseActivated() As String
            Get
                Return ResourceManager.GetString("NoLicenseActivated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OrderAferDemoUrl() As String
            Get
                Return ResourceManager.GetString("OrderAferDemoUrl", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OrderOnline() As String
            Get
                Return ResourceManager.GetString("OrderOnline", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OrderOnlineCaption() As String
            Get
                Return ResourceManager.GetString("OrderOnlineCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OrderOnlineUrl() As String
            Get
                Return ResourceManager.GetString("OrderOnlineUrl", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProdigyUrl() As String
            Get
                Return ResourceManager.GetString("ProdigyUrl", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Ready() As String
            Get
                Return ResourceManager.GetString("Ready", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TALDENO_Lanterex_icona32x32() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("TALDENO_Lanterex_icona32x32", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property

    End Module

End Namespace
