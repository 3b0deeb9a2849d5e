' My.Resources of Lanterex.Licensing (part 014): the module names, licence file names and Italian messages
' the licensing code and its dialogs read, and blank placeholder images for the licence icons.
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

        Friend ReadOnly Property ActivationFailed() As String
            Get
                Return ResourceManager.GetString("ActivationFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ActivationSuccess() As String
            Get
                Return ResourceManager.GetString("ActivationSuccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ActiveLicense() As String
            Get
                Return ResourceManager.GetString("ActiveLicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BadPartitaIva() As String
            Get
                Return ResourceManager.GetString("BadPartitaIva", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CantRequestDemo() As String
            Get
                Return ResourceManager.GetString("CantRequestDemo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickOnIcon() As String
            Get
                Return ResourceManager.GetString("ClickOnIcon", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CodeReuseBlocked() As String
            Get
                Return ResourceManager.GetString("CodeReuseBlocked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataAzienda() As String
            Get
                Return ResourceManager.GetString("CustomDataAzienda", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataCAP() As String
            Get
                Return ResourceManager.GetString("CustomDataCAP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataCittà() As String
            Get
                Return ResourceManager.GetString("CustomDataCittà", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataEmail() As String
            Get
                Return ResourceManager.GetString("CustomDataEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataFax() As String
            Get
                Return ResourceManager.GetString("CustomDataFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataIndirizzo() As String
            Get
                Return ResourceManager.GetString("CustomDataIndirizzo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataNome() As String
            Get
                Return ResourceManager.GetString("CustomDataNome", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataPaese() As String
            Get
                Return ResourceManager.GetString("CustomDataPaese", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataPartitaIVA() As String
            Get
                Return ResourceManager.GetString("CustomDataPartitaIVA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataPartitaIVARivenditore() As String
            Get
                Return ResourceManager.GetString("CustomDataPartitaIVARivenditore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataProvincia() As String
            Get
                Return ResourceManager.GetString("CustomDataProvincia", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataRivenditore() As String
            Get
                Return ResourceManager.GetString("CustomDataRivenditore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataSerialNumber() As String
            Get
                Return ResourceManager.GetString("CustomDataSerialNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDataTelefono() As String
            Get
                Return ResourceManager.GetString("CustomDataTelefono", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteLicenseConfirm() As String
            Get
                Return ResourceManager.GetString("DeleteLicenseConfirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteLicenseReboot() As String
            Get
                Return ResourceManager.GetString("DeleteLicenseReboot", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoDisabledLicenseAlreadyActive() As String
            Get
                Return ResourceManager.GetString("DemoDisabledLicenseAlreadyActive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoExpiredModuleState() As String
            Get
                Return ResourceManager.GetString("DemoExpiredModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoExpiredOnInstall() As String
            Get
                Return ResourceManager.GetString("DemoExpiredOnInstall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoExpiredOnVerify() As String
            Get
                Return ResourceManager.GetString("DemoExpiredOnVerify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoInstallOnPrevRegisteredSystem() As String
            Get
                Return ResourceManager.GetString("DemoInstallOnPrevRegisteredSystem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoInstallSuccess() As String
            Get
                Return ResourceManager.GetString("DemoInstallSuccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoNoInternetModuleState() As String
            Get
                Return ResourceManager.GetString("DemoNoInternetModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DemoVersionModuleState() As String
            Get
                Return ResourceManager.GetString("DemoVersionModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EmailValidationFailed() As String
            Get
                Return ResourceManager.GetString("EmailValidationFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorCopyingFiles() As String
            Get
                Return ResourceManager.GetString("ErrorCopyingFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorDuringInstallation() As String
            Get
                Return ResourceManager.GetString("ErrorDuringInstallation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FieldMissingAzienda() As String
            Get
                Return ResourceManager.GetString("FieldMissingAzienda", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FieldMissingEmail() As String
            Get
                Return ResourceManager.GetString("FieldMissingEmail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FieldMissingPartitaIVA() As String
            Get
                Return ResourceManager.GetString("FieldMissingPartitaIVA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FieldMissingPartitaIVARivenditore() As String
            Get
                Return ResourceManager.GetString("FieldMissingPartitaIVARivenditore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FieldMissingRivenditore() As String
            Get
                Return ResourceManager.GetString("FieldMissingRivenditore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FieldMissingTelefono() As String
            Get
                Return ResourceManager.GetString("FieldMissingTelefono", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FormCaption() As String
            Get
                Return ResourceManager.GetString("FormCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportLicenseFilesNotFound() As String
            Get
                Return ResourceManager.GetString("ImportLicenseFilesNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InternetRequired() As String
            Get
                Return ResourceManager.GetString("InternetRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidCodeEntered_TryAgain() As String
            Get
                Return ResourceManager.GetString("InvalidCodeEntered_TryAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexContabilità() As String
            Get
                Return ResourceManager.GetString("LanterexContabilità", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexContabilitàAlias() As String
            Get
                Return ResourceManager.GetString("LanterexContabilitàAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexContabilitàUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexContabilitàUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexContabilitàUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexContabilitàUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFatturazione() As String
            Get
                Return ResourceManager.GetString("LanterexFatturazione", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFatturazioneAlias() As String
            Get
                Return ResourceManager.GetString("LanterexFatturazioneAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFatturazioneUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexFatturazioneUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFatturazioneUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexFatturazioneUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFornitori() As String
            Get
                Return ResourceManager.GetString("LanterexFornitori", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFornitoriAlias() As String
            Get
                Return ResourceManager.GetString("LanterexFornitoriAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFornitoriUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexFornitoriUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexFornitoriUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexFornitoriUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexImporta() As String
            Get
                Return ResourceManager.GetString("LanterexImporta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexImportaAlias() As String
            Get
                Return ResourceManager.GetString("LanterexImportaAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexImpresaPlus() As String
            Get
                Return ResourceManager.GetString("LanterexImpresaPlus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexImpresaPlusAlias() As String
            Get
                Return ResourceManager.GetString("LanterexImpresaPlusAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexImpresaPlusUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexImpresaPlusUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexImpresaPlusUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexImpresaPlusUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexMagazzino() As String
            Get
                Return ResourceManager.GetString("LanterexMagazzino", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexMagazzinoAlias() As String
            Get
                Return ResourceManager.GetString("LanterexMagazzinoAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexMagazzinoUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexMagazzinoUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexMagazzinoUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexMagazzinoUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexOrdiniPreventivi() As String
            Get
                Return ResourceManager.GetString("LanterexOrdiniPreventivi", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexOrdiniPreventiviAlias() As String
            Get
                Return ResourceManager.GetString("LanterexOrdiniPreventiviAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexOrdiniPreventiviUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexOrdiniPreventiviUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexOrdiniPreventiviUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexOrdiniPreventiviUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexPiccolaImpresa() As String
            Get
                Return ResourceManager.GetString("LanterexPiccolaImpresa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexPiccolaImpresaAlias() As String
            Get
                Return ResourceManager.GetString("LanterexPiccolaImpresaAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexPiccolaImpresaUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexPiccolaImpresaUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexPiccolaImpresaUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexPiccolaImpresaUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexProfessional() As String
            Get
                Return ResourceManager.GetString("LanterexProfessional", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexProfessionalAlias() As String
            Get
                Return ResourceManager.GetString("LanterexProfessionalAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexProfessionalUpgrade() As String
            Get
                Return ResourceManager.GetString("LanterexProfessionalUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexProfessionalUpgradeAlias() As String
            Get
                Return ResourceManager.GetString("LanterexProfessionalUpgradeAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexRinnovo() As String
            Get
                Return ResourceManager.GetString("LanterexRinnovo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexRinnovoAlias() As String
            Get
                Return ResourceManager.GetString("LanterexRinnovoAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexRinnovoBiennale() As String
            Get
                Return ResourceManager.GetString("LanterexRinnovoBiennale", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexRinnovoBiennaleAlias() As String
            Get
                Return ResourceManager.GetString("LanterexRinnovoBiennaleAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexSDK() As String
            Get
                Return ResourceManager.GetString("LanterexSDK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LanterexSDKAlias() As String
            Get
                Return ResourceManager.GetString("LanterexSDKAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseActiveModuleState() As String
            Get
                Return ResourceManager.GetString("LicenseActiveModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseExpired() As String
            Get
                Return ResourceManager.GetString("LicenseExpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseExpiredModuleState() As String
            Get
                Return ResourceManager.GetString("LicenseExpiredModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseExpiring() As String
            Get
                Return ResourceManager.GetString("LicenseExpiring", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseRecentlyExpired() As String
            Get
                Return ResourceManager.GetString("LicenseRecentlyExpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseVerification() As String
            Get
                Return ResourceManager.GetString("LicenseVerification", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseVerificationMaxAttempts() As String
            Get
                Return ResourceManager.GetString("LicenseVerificationMaxAttempts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicensesExported1() As String
            Get
                Return ResourceManager.GetString("LicensesExported1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicensesExported2() As String
            Get
                Return ResourceManager.GetString("LicensesExported2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicensesImportExportDialogTitle() As String
            Get
                Return ResourceManager.GetString("LicensesImportExportDialogTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicensesImported() As String
            Get
                Return ResourceManager.GetString("LicensesImported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModuleSubscriptionNeeded() As String
            Get
                Return ResourceManager.GetString("ModuleSubscriptionNeeded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoInstalledModules() As String
            Get
                Return ResourceManager.GetString("NoInstalledModules", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NotInstalledModuleState() As String
            Get
                Return ResourceManager.GetString("NotInstalledModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OldSerialNumberNotFound() As String
            Get
                Return ResourceManager.GetString("OldSerialNumberNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RequestDemoLicense() As String
            Get
                Return ResourceManager.GetString("RequestDemoLicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectExportLicensePath() As String
            Get
                Return ResourceManager.GetString("SelectExportLicensePath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectImportLicensePath() As String
            Get
                Return ResourceManager.GetString("SelectImportLicensePath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SubscriptionExpirationError() As String
            Get
                Return ResourceManager.GetString("SubscriptionExpirationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemporaryActivationSucceded() As String
            Get
                Return ResourceManager.GetString("TemporaryActivationSucceded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemporaryLicenseActiveModuleState() As String
            Get
                Return ResourceManager.GetString("TemporaryLicenseActiveModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemporaryLicenseExpriedModuleState() As String
            Get
                Return ResourceManager.GetString("TemporaryLicenseExpriedModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemporaryRinnovoActivated() As String
            Get
                Return ResourceManager.GetString("TemporaryRinnovoActivated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValidateError() As String
            Get
                Return ResourceManager.GetString("ValidateError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValidationErrorModuleState() As String
            Get
                Return ResourceManager.GetString("ValidationErrorModuleState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property miniLanterex() As String
            Get
                Return ResourceManager.GetString("miniLanterex", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property miniLanterexAlias() As String
            Get
                Return ResourceManager.GetString("miniLanterexAlias", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Posta() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Posta", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Email() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Email", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Internet() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Internet", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LicenseOK() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LicenseOK", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LicenseProblem() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LicenseProblem", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LicenseWarning() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LicenseWarning", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
