// Stand-in for the result enums of Desaware MachineLicense 4.0 (ValidationStatus, InstallErrorResults,
// InstallationModes), with the members the Lanterex licensing code calls. Values the callers compare as
// numbers (7 and 8 for ValidationStatus, 0 and 1 for InstallErrorResults) keep the meaning the callers give them.
namespace Desaware.MachineLicense40
{
    /// <summary>Outcome of ClientLicense.VerifyLicense.</summary>
    public enum ValidationStatus
    {
        NoLicense = 0,
        Validated = 1,
        Deferred = 2,
        InvalidLicenseFile = 3,
        WrongMachine = 4,
        LicenseExpired = 5,
        ServerConnectionFailed = 6,
        DemoExpired = 7,
        DemoRequiresInternet = 8
    }

    /// <summary>Outcome of ClientLicense.InstallLicense and InstallDemo.</summary>
    public enum InstallErrorResults
    {
        NoError = 0,
        NoErrorDeferred = 1,
        UserAbort = 2,
        ServerConnectionFailed = 3,
        CodeReuseProhibited = 4,
        DemoExpired = 5,
        PreviouslyInstalledSystem = 6,
        InvalidInstallCode = 7,
        FileWriteFailed = 8
    }

    /// <summary>How an installation treats an existing licence file.</summary>
    public enum InstallationModes
    {
        StandAlone = 0,
        Modify = 1
    }
}
