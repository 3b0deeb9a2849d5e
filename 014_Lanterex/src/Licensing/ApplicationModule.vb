' Models each licensable part of the application as an ApplicationModule subclass. Each subclass
' supplies a resource-backed display name, an ApplicationModulesList key and a 100-bit feature
' mask, while the base class holds the licence state, dates, remaining days, serial and deferred
' flag. That state is written only through Friend setters, so other code in the assembly decides
' it and everything else reads it. Bundle modules build their masks by OR-ing the masks of freshly
' created single modules. ApplicationModulesCollection holds one instance per key, and after
' states are set, ResetSupports must run before Supports can answer feature queries.
Imports Lanterex.Features

Namespace Licensing


    ''' <summary>
    ''' Base for all modules: subclasses supply only Name, Key and SupportedFeatures, and inherit
    ''' the licence data plus the Active rule that their masks depend on.
    ''' </summary>
    Public MustInherit Class ApplicationModule
        ''' <summary>
        ''' Every module starts as NotInstalled, so a new instance is inactive and, unless told to
        ''' ignore that, reports an empty feature mask.
        ''' </summary>
        Private m_State As ModuleState = ModuleState.NotInstalled
        Private m_ExpirationDate As Date
        Private m_InstallDate As Date
        Private m_DeferredLicense As Boolean
        Private m_DaysRemaining As Integer
        ''' <summary>
        ''' Starts as an empty string, so InstallationSerial does not return Nothing before
        ''' SetInstallationSerial is called.
        ''' </summary>
        Private m_InstallationSerial As String = String.Empty

        Public MustOverride ReadOnly Property Name() As String
        Public MustOverride ReadOnly Property Key() As ApplicationModulesList
        ''' <summary>
        ''' Contract kept by every subclass here: when ignoreInactive is False and the module is not
        ''' Active, the result is an all-false mask; passing True returns the module's full mask
        ''' whatever its state.
        ''' </summary>
        Public MustOverride ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray

        ReadOnly Property InstallationSerial() As String
            Get
                Return m_InstallationSerial
            End Get
        End Property

        ReadOnly Property State() As ModuleState
            Get
                Return m_State
            End Get
        End Property


        ReadOnly Property StateDescription() As String
            Get
                ' Maps each state to its localized resource text; the text comes from
                ' My.Resources, so it follows the current UI culture.
                Select Case State
                    Case ModuleState.DemoExpired
                        Return My.Resources.DemoExpiredModuleState
                    Case ModuleState.DemoVersion
                        Return My.Resources.DemoVersionModuleState
                    Case ModuleState.DemoNoInternet
                        Return My.Resources.DemoNoInternetModuleState
                    Case ModuleState.LicenseActive
                        Return My.Resources.LicenseActiveModuleState
                    Case ModuleState.LicenseExpired
                        Return My.Resources.LicenseExpiredModuleState
                    Case ModuleState.NotInstalled
                        Return My.Resources.NotInstalledModuleState
                    Case ModuleState.TempLicenseActive
                        Return My.Resources.TemporaryLicenseActiveModuleState
                    Case ModuleState.TempLicenseExpired
                        Return My.Resources.TemporaryLicenseExpriedModuleState
                    Case ModuleState.ValidationError
                        Return My.Resources.ValidationErrorModuleState
                    ' States without a case, such as LicenseRecentlyExpired, fall through here and
                    ' yield an empty description.
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Fixed at 30 and not Overridable, unlike DeferredLicenseExpiration; only the number is
        ''' supplied here, and whatever reads it decides how it is applied.
        ''' </summary>
        ReadOnly Property DemoExpiration() As Integer
            Get
                Return 30
            End Get
        End Property

        ''' <summary>
        ''' Default of 10 that subclasses may override; Rinnovo and RinnovoBiennale return 0.
        ''' </summary>
        Overridable ReadOnly Property DeferredLicenseExpiration() As Integer
            Get
                Return 10
            End Get
        End Property

        ''' <summary>
        ''' Holds Date's default value until SetExpirationDate is called; nothing here derives it
        ''' from InstallDate or from the demo length.
        ''' </summary>
        ReadOnly Property ExpirationDate() As Date
            Get
                Return m_ExpirationDate
            End Get
        End Property

        ReadOnly Property InstallDate() As Date
            Get
                Return m_InstallDate
            End Get
        End Property


        ''' <summary>
        ''' Returned exactly as stored by SetDaysRemaining; it is not recomputed from
        ''' ExpirationDate, so the two can disagree if only one of them is updated.
        ''' </summary>
        ReadOnly Property DaysRemaining() As Integer
            Get
                Return m_DaysRemaining
            End Get
        End Property

        ReadOnly Property Active() As Boolean
            Get
                ' A full or temporary licence, a demo, or a recently expired licence counts as
                ' active. An expired licence still counts while License.Active is True. Every
                ' other state, including NotInstalled and ValidationError, is inactive. Subclass
                ' masks use this result when ignoreInactive is False.
                If Me.State = ModuleState.LicenseActive OrElse Me.State = ModuleState.TempLicenseActive _
                    OrElse Me.State = ModuleState.DemoVersion OrElse Me.State = ModuleState.LicenseRecentlyExpired _
                    OrElse (Me.State = ModuleState.LicenseExpired AndAlso License.Active) Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property

        ReadOnly Property DeferredLicense() As Boolean
            Get
                Return m_DeferredLicense
            End Get
        End Property

        ''' <summary>
        ''' The setters are Friend, so only code in this assembly can change a module's licence
        ''' data; each one stores its argument without any check.
        ''' </summary>
        Friend Sub SetState(ByVal state As ModuleState)
            m_State = state
        End Sub

        Friend Sub SetExpirationDate(ByVal expirationDate As Date)
            m_ExpirationDate = expirationDate
        End Sub

        Friend Sub SetInstalldate(ByVal installDate As Date)
            m_InstallDate = installDate
        End Sub

        Friend Sub SetDeferredLicense(ByVal deferred As Boolean)
            m_DeferredLicense = deferred
        End Sub

        Friend Sub SetDaysRemaining(ByVal days As Integer)
            m_DaysRemaining = days
        End Sub

        Friend Sub SetInstallationSerial(ByVal serial As String)
            m_InstallationSerial = serial
        End Sub

    End Class


    ''' <summary>
    ''' Single module whose mask is a subset of Fatturazione's; the comment inside Fatturazione
    ''' lists the indices where the two differ.
    ''' </summary>
    Friend Class miniLanterex
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.miniLanterex
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.mini
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                ' New 100-bit array, indices 0 to 99, with every bit off; every module and the
                ' collection use this same length, which BitArray.Or requires, since it throws
                ' ArgumentException on arrays of different length.
                Dim f As New BitArray(100, False)
                ' With ignoreInactive False, an inactive module reports no features;
                ' ApplicationModulesCollection and the bundle classes pass True to read the mask
                ' regardless of state.
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else
                    f.Set(0, True)
                    f.Set(42, True)
                    f.Set(47, True)
                    f.Set(48, True)
                    ' The array starts all false, so this call and the other Set(..., False) calls
                    ' leave those bits off and do not change the result.
                    f.Set(49, False)
                    f.Set(44, True)
                    f.Set(1, True)
                    f.Set(2, True)
                    f.Set(3, True)
                    f.Set(4, True)
                    f.Set(5, True)
                    f.Set(6, True)
                    f.Set(8, True)
                    f.Set(9, True)
                    f.Set(10, False)
                    f.Set(7, False)
                    f.Set(29, True)
                    f.Set(30, True)
                    f.Set(31, True)
                    f.Set(32, True)
                    f.Set(33, True)
                    f.Set(38, True)
                    f.Set(36, True)
                    f.Set(35, True)
                    f.Set(34, True)
                    f.Set(39, True)
                    f.Set(37, False)
                    f.Set(76, False)
                    f.Set(14, True)
                    f.Set(17, True)
                    f.Set(57, True)
                    f.Set(67, False)
                    f.Set(62, True)
                    f.Set(65, True)
                    f.Set(66, True)
                    f.Set(69, True)
                    f.Set(73, True)
                    f.Set(75, True)
                    f.Set(51, False)
                    f.Set(78, False)
                    f.Set(11, False)
                    f.Set(12, False)
                    f.Set(82, True)
                    f.Set(79, False)
                    f.Set(63, True)
                    f.Set(83, True)
                    f.Set(84, False)
                    f.Set(85, False)

                    Return f
                End If

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Single module whose full mask is also reused by PiccolaImpresa, ImpresaPlus and
    ''' Professional.
    ''' </summary>
    Friend Class Fatturazione
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexFatturazione
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.Fatturazione
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else
                    ' Same indices as miniLanterex, but here 49, 10, 7, 37, 76, 67, 51, 11, 12, 79,
                    ' 84 and 85 are on. 78 stays off in both.
                    f.Set(0, True)
                    f.Set(42, True)
                    f.Set(47, True)
                    f.Set(48, True)
                    f.Set(49, True)
                    f.Set(44, True)
                    f.Set(1, True)
                    f.Set(2, True)
                    f.Set(3, True)
                    f.Set(4, True)
                    f.Set(5, True)
                    f.Set(6, True)
                    f.Set(8, True)
                    f.Set(9, True)
                    f.Set(10, True)
                    f.Set(7, True)
                    f.Set(29, True)
                    f.Set(30, True)
                    f.Set(31, True)
                    f.Set(32, True)
                    f.Set(33, True)
                    f.Set(38, True)
                    f.Set(36, True)
                    f.Set(35, True)
                    f.Set(34, True)
                    f.Set(39, True)
                    f.Set(37, True)
                    f.Set(76, True)
                    f.Set(14, True)
                    f.Set(17, True)
                    f.Set(57, True)
                    f.Set(67, True)
                    f.Set(62, True)
                    f.Set(65, True)
                    f.Set(66, True)
                    f.Set(69, True)
                    f.Set(73, True)
                    f.Set(75, True)
                    f.Set(51, True)
                    ' Stays off here too, and no module in this file turns 78 on, so it is off in
                    ' every mask built here, bundles included.
                    f.Set(78, False)
                    f.Set(11, True)
                    f.Set(12, True)
                    f.Set(82, True)
                    f.Set(79, True)
                    f.Set(63, True)
                    f.Set(83, True)
                    f.Set(84, True)
                    f.Set(85, True)

                    Return f
                End If

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Among the single modules only Magazzino sets 13, 15, 16, 45, 46, 50, 52 and 53, so those
    ''' indices reach a bundle mask only through Magazzino.
    ''' </summary>
    Friend Class Magazzino
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexMagazzino
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.Magazzino
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else

                    f.Set(0, True)
                    f.Set(42, True)
                    f.Set(43, True)
                    f.Set(47, True)
                    f.Set(49, True)
                    f.Set(48, True)
                    f.Set(44, True)
                    f.Set(1, True)
                    f.Set(3, True)
                    f.Set(4, True)
                    f.Set(5, True)
                    f.Set(6, True)
                    f.Set(8, True)
                    f.Set(9, True)
                    f.Set(11, True)
                    f.Set(12, True)
                    f.Set(13, True)
                    f.Set(15, True)
                    f.Set(16, True)
                    f.Set(14, True)
                    f.Set(45, True)
                    f.Set(46, True)
                    f.Set(52, True)
                    f.Set(50, True)
                    f.Set(51, True)
                    f.Set(53, True)
                    f.Set(57, True)
                    f.Set(67, True)
                    f.Set(69, True)
                    f.Set(73, True)
                    f.Set(75, True)
                    f.Set(37, True)
                    f.Set(26, True)
                    f.Set(76, True)
                    f.Set(77, True)
                    f.Set(83, True)

                    Return f
                End If

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Only Fornitori sets 18 through 25 and 81, so ImpresaPlus and Professional get those indices
    ''' from it and PiccolaImpresa lacks them.
    ''' </summary>
    Friend Class Fornitori
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexFornitori
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.Fornitori
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else

                    f.Set(0, True)
                    f.Set(43, True)
                    f.Set(49, True)
                    f.Set(44, True)
                    f.Set(1, True)
                    f.Set(47, True)
                    f.Set(48, True)
                    f.Set(2, True)
                    f.Set(3, True)
                    f.Set(4, True)
                    f.Set(5, True)
                    f.Set(6, True)
                    f.Set(8, True)
                    f.Set(9, True)
                    f.Set(7, True)
                    f.Set(14, True)
                    f.Set(18, True)
                    f.Set(19, True)
                    f.Set(20, True)
                    f.Set(21, True)
                    f.Set(22, True)
                    f.Set(23, True)
                    f.Set(24, True)
                    f.Set(25, True)
                    f.Set(26, True)
                    f.Set(81, True)
                    f.Set(17, True)
                    f.Set(57, True)
                    f.Set(62, True)
                    f.Set(66, True)
                    f.Set(67, True)
                    f.Set(69, True)
                    f.Set(73, True)
                    f.Set(75, True)
                    f.Set(77, True)
                    ' No effect on the all-false array; 78 stays off.
                    f.Set(78, False)
                    f.Set(11, True)
                    f.Set(12, True)
                    f.Set(83, True)
                    f.Set(84, True)

                    Return f

                End If
            End Get

        End Property
    End Class

    ''' <summary>
    ''' Only OrdiniPreventivi sets 27 and 28; PiccolaImpresa leaves this module out, so those two
    ''' bits are off there while ImpresaPlus and Professional have them.
    ''' </summary>
    Friend Class OrdiniPreventivi
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexOrdiniPreventivi
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.OrdiniPreventivi
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else

                    f.Set(47, True)
                    f.Set(48, True)
                    f.Set(0, True)
                    f.Set(49, True)
                    f.Set(44, True)
                    f.Set(42, True)
                    f.Set(1, True)
                    f.Set(2, True)
                    f.Set(3, True)
                    f.Set(4, True)
                    f.Set(5, True)
                    f.Set(6, True)
                    f.Set(9, True)
                    f.Set(7, True)
                    f.Set(14, True)
                    f.Set(27, True)
                    f.Set(28, True)
                    f.Set(37, True)
                    f.Set(17, True)
                    f.Set(8, True)
                    f.Set(57, True)
                    f.Set(67, True)
                    f.Set(69, True)
                    f.Set(66, True)
                    f.Set(73, True)
                    f.Set(75, True)
                    f.Set(11, True)
                    f.Set(12, True)
                    f.Set(83, True)

                    Return f
                End If

            End Get
        End Property
    End Class


    ''' <summary>
    ''' Covers most of the range 54 to 75. Indices 54, 55, 56, 59, 60, 61, 68, 70, 71, 72 and 74
    ''' come only from here, so Professional is the only bundle that has them.
    ''' </summary>
    Friend Class Contabilità
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexContabilità
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.Contabilità
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else

                    f.Set(54, True)
                    f.Set(55, True)
                    f.Set(56, True)
                    f.Set(0, True)
                    f.Set(57, True)
                    f.Set(59, True)
                    f.Set(60, True)
                    f.Set(61, True)
                    f.Set(62, True)
                    f.Set(63, True)
                    f.Set(64, True)
                    f.Set(65, True)
                    f.Set(66, True)
                    f.Set(68, True)
                    f.Set(67, True)
                    f.Set(69, True)
                    f.Set(70, True)
                    f.Set(71, True)
                    f.Set(72, True)
                    f.Set(73, True)
                    f.Set(74, True)
                    f.Set(75, True)
                    f.Set(3, True)
                    f.Set(6, True)
                    ' No effect; 78 is already off.
                    f.Set(78, False)
                    f.Set(83, True)
                    f.Set(84, True)

                    Return f
                End If

            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its mask holds only index 83, which Fatturazione, Magazzino, Fornitori, OrdiniPreventivi,
    ''' Contabilità and miniLanterex also set, so it adds no index that any of them lacks.
    ''' </summary>
    Friend Class ImportazioneDati
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexImporta
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.ImportazioneDati
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then

                    Return f
                Else
                    f.Set(83, True)

                    Return f
                End If

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Bundle whose mask is the union of Fatturazione and Magazzino plus index 64; Fornitori,
    ''' OrdiniPreventivi and Contabilità are not included.
    ''' </summary>
    Friend Class PiccolaImpresa
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexPiccolaImpresa
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.PiccolaImpresa
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                'Fatturazione + Magazzino senza Ordini
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then
                    Return f
                Else
                    ' Fresh instances are NotInstalled and therefore inactive, so their masks are
                    ' read with True; passing False would OR in empty arrays and leave this bundle
                    ' with only 64 and 63.
                    Dim mod1 As New Fatturazione
                    Dim mod2 As New Magazzino
                    f.Or(mod1.SupportedFeatures(True))
                    f.Or(mod2.SupportedFeatures(True))
                    ' Magazzino does not set 64, and Fatturazione already sets 63, so of these two
                    ' calls only Set(64) changes the union.
                    f.Set(64, True)
                    f.Set(63, True)

                    Return f
                End If

            End Get
        End Property
    End Class

    ''' <summary>
    ''' Bundle combining four single masks plus 64; Contabilità is left out, so indices found only
    ''' in it, such as 54 or 70, stay off.
    ''' </summary>
    Friend Class ImpresaPlus
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexImpresaPlus
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.ImpresaPlus
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then
                    Return f
                Else

                    'Fatturazione + Magazzino + Fornitori + Ordini+preventivi senza Contabilità
                    Dim mod1 As New Fatturazione
                    Dim mod2 As New Magazzino
                    Dim mod3 As New Fornitori
                    Dim mod4 As New OrdiniPreventivi
                    ' Each Or merges one module's full mask into f in place; because OR is
                    ' commutative, the order of the four calls does not matter.
                    f.Or(mod1.SupportedFeatures(True))
                    f.Or(mod2.SupportedFeatures(True))
                    f.Or(mod3.SupportedFeatures(True))
                    f.Or(mod4.SupportedFeatures(True))
                    ' None of the four modules sets 64, so it is added explicitly; 63 is already
                    ' on from Fatturazione.
                    f.Set(64, True)
                    f.Set(63, True)

                    Return f
                End If

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Bundle of all five single modules with no extra bits; 64 and 63 arrive through Contabilità,
    ''' so the result equals ImpresaPlus's mask plus Contabilità's indices.
    ''' </summary>
    Friend Class Professional
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexProfessional
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.Professional
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive AndAlso Not Me.Active Then
                    Return f
                Else
                    Dim mod1 As New Fatturazione
                    Dim mod2 As New Magazzino
                    Dim mod3 As New Fornitori
                    Dim mod4 As New OrdiniPreventivi
                    Dim mod5 As New Contabilità
                    f.Or(mod1.SupportedFeatures(True))
                    f.Or(mod2.SupportedFeatures(True))
                    f.Or(mod3.SupportedFeatures(True))
                    f.Or(mod4.SupportedFeatures(True))
                    f.Or(mod5.SupportedFeatures(True))

                    Return f

                End If

            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its mask is always empty: both branches return the same all-false array, and Active is read
    ''' only when ignoreInactive is False, with no effect on the result.
    ''' </summary>
    Friend Class SDK
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexSDK
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.SDK
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive Then
                    Return If(Me.Active, f, f)
                Else
                    Return f
                End If
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same empty mask as SDK; it differs from the base class only in DeferredLicenseExpiration.
    ''' </summary>
    Friend Class Rinnovo
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexRinnovo
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.Rinnovo
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive Then
                    Return If(Me.Active, f, f)
                Else
                    Return f
                End If
            End Get
        End Property

        ''' <summary>
        ''' Replaces the base default of 10 with 0.
        ''' </summary>
        Public Overrides ReadOnly Property DeferredLicenseExpiration() As Integer
            Get
                Return 0
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Behaves like Rinnovo apart from its Name and Key.
    ''' </summary>
    Friend Class RinnovoBiennale
        Inherits ApplicationModule

        Public Overrides ReadOnly Property Name() As String
            Get
                Return My.Resources.LanterexRinnovoBiennale
            End Get
        End Property

        Public Overrides ReadOnly Property Key() As ApplicationModulesList
            Get
                Return ApplicationModulesList.RinnovoBiennale
            End Get
        End Property

        Public Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As BitArray
            Get
                Dim f As New BitArray(100, False)
                If Not ignoreInactive Then
                    Return If(Me.Active, f, f)
                Else
                    Return f
                End If
            End Get
        End Property

        Public Overrides ReadOnly Property DeferredLicenseExpiration() As Integer
            Get
                Return 0
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Dictionary of modules keyed by ApplicationModulesList, stored in DictionaryBase's Hashtable,
    ''' together with the combined feature mask of the modules that count as installed.
    ''' </summary>
    Public Class ApplicationModulesCollection
        Inherits DictionaryBase

        ''' <summary>
        ''' Incremented once for each module that passes the state filter in ResetSupports; nothing
        ''' else in this class assigns it.
        ''' </summary>
        Private mInstalledMods As Short
        ''' <summary>
        ''' Nothing until ResetSupports first runs, so Supports must not be called before that.
        ''' </summary>
        Private mSupportedFeatures As BitArray

        ''' <summary>
        ''' Registers one instance of each module under its own Key. All of them start as
        ''' NotInstalled, so states must be set through the Friend setters before ResetSupports
        ''' produces a useful mask. A module whose key is already present would make Add throw.
        ''' </summary>
        Sub New()
            Add(New Fatturazione)
            Add(New Magazzino)
            Add(New Fornitori)
            Add(New OrdiniPreventivi)
            Add(New Contabilità)
            Add(New ImportazioneDati)
            Add(New miniLanterex)
            Add(New SDK)
            Add(New Rinnovo)
            Add(New RinnovoBiennale)
            Add(New PiccolaImpresa)
            Add(New ImpresaPlus)
            Add(New Professional)
        End Sub

        ''' <summary>
        ''' Rebuilds the combined mask from a fresh all-false array as the OR of the full masks of
        ''' every module not excluded by state; since OR does not depend on order, the Hashtable's
        ''' enumeration order does not affect the result.
        ''' </summary>
        Friend Sub ResetSupports()
            mSupportedFeatures = New BitArray(100, False)
            Dim mod1 As ApplicationModule

            For Each mod1 In Me.Values
                ' Excludes NotInstalled, TempLicenseExpired, DemoExpired and DemoNoInternet. Any
                ' other state passes, including ValidationError and LicenseExpired whatever
                ' License.Active says, so this test is not the same as the Active property.
                If mod1.State <> ModuleState.NotInstalled AndAlso mod1.State <> ModuleState.TempLicenseExpired AndAlso mod1.State <> ModuleState.DemoExpired AndAlso mod1.State <> ModuleState.DemoNoInternet Then
                    ' True bypasses each module's own Active test, so the filter above alone
                    ' decides; for example, a LicenseExpired module that is not Active still
                    ' contributes its mask here.
                    mSupportedFeatures.Or(mod1.SupportedFeatures(True))
                    mInstalledMods += 1
                End If
            Next
        End Sub

        ''' <summary>
        ''' The feature's enum value is used directly as the bit index, so it must lie between 0 and
        ''' 99, or BitArray.Get throws ArgumentOutOfRangeException.
        ''' </summary>
        Friend ReadOnly Property Supports(ByVal feature As Lanterex.Features.ExtendedList) As Boolean
            Get
                Return mSupportedFeatures.Get(feature)
            End Get
        End Property

        ReadOnly Property InstalledModules() As Short
            Get
                Return mInstalledMods
            End Get
        End Property

        ''' <summary>
        ''' Reading a key that is not present returns Nothing instead of throwing, because the
        ''' underlying Hashtable indexer returns null.
        ''' </summary>
        Default Public Property Item(ByVal Key As ApplicationModulesList) As ApplicationModule
            Get
                Return CType(Dictionary.Item(Key), ApplicationModule)
            End Get
            Set(ByVal Value As ApplicationModule)
                ' Adds or replaces the entry under Key without checking that Key matches
                ' Value.Key.
                Dictionary.Item(Key) = Value
            End Set
        End Property

        ''' <summary>
        ''' Uses the module's own Key, so a duplicate key throws ArgumentException and the existing
        ''' entry is kept.
        ''' </summary>
        Public Sub Add(ByVal Value As ApplicationModule)
            Dictionary.Add(Value.Key, Value)
        End Sub

        ReadOnly Property Keys() As ICollection
            Get
                Return Dictionary.Keys
            End Get
        End Property


        ''' <summary>
        ''' Enumeration order follows the Hashtable, not the order in which modules were added.
        ''' </summary>
        ReadOnly Property Values() As ICollection
            Get
                Return Dictionary.Values
            End Get
        End Property

        Public Function Contains(ByVal Key As ApplicationModulesList) As Boolean
            Return Dictionary.Contains(Key)
        End Function

        ''' <summary>
        ''' Removing a key that is not present does nothing.
        ''' </summary>
        Public Sub Remove(ByVal Key As ApplicationModulesList)
            Dictionary.Remove(Key)
        End Sub

    End Class

End Namespace
