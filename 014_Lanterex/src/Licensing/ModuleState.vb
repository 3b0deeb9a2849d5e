Namespace Licensing
''' <summary>
''' Members are numbered from 0 in declaration order, so inserting one shifts all later values.
''' </summary>
Public Enum ModuleState

    ''' <summary>
    ''' ValidationError is 0, so an unassigned ModuleState reads as ValidationError rather than
    ''' NotInstalled.
    ''' </summary>
    ValidationError

    ''' <summary>
    ''' Soltanto un ramo dell'applicazione (non è la firm)
    ''' </summary>
    ''' <remarks></remarks>
    NotInstalled
    ''' <summary>
    ''' E' possibile avviare o uscire
    ''' </summary>
    ''' <remarks></remarks>
    DemoVersion

    ''' <summary>
    ''' Soltanto uscire
    ''' </summary>
    ''' <remarks></remarks>
    DemoExpired

    ''' <summary>
    ''' E' possibile avviare o uscire
    ''' </summary>
    ''' <remarks></remarks>
    TempLicenseActive

    ''' <summary>
    ''' Soltanto installare
    ''' </summary>
    ''' <remarks></remarks>
    TempLicenseExpired

    ''' <summary>
    ''' E' possibile avviare
    ''' </summary>
    ''' <remarks></remarks>
    LicenseActive

    ''' <summary>
    ''' Possibile avviare per due giorni
    ''' </summary>
    ''' <remarks></remarks>
    LicenseRecentlyExpired

    ''' <summary>
    ''' Possibile soltanto uscire
    ''' </summary>
    ''' <remarks></remarks>
    LicenseExpired

    ''' <summary>
    ''' Possibile soltanto uscire
    ''' </summary>
    ''' <remarks></remarks>
    DemoNoInternet

End Enum
End Namespace
