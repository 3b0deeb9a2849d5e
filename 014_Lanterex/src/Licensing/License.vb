' Works out the licence state of the application's modules, at startup and on demand, by checking
' module licence files in a fixed order and combining the results into shared totals. The shared
' constructor runs DoVerify, which walks the base, upgrade, Professional, renewal, mini and SDK
' licences. For each one, VerifyLicenseFile sets the module's state, expiry and install data and
' returns the time left, and AdjustDaysRemaining keeps the largest time left and the earliest
' install date. State, Active, IsDemoOnly and IsRinnovoOnly read those shared values, and
' UpdatePanel turns State into an icon and tooltip. The status dialog reruns verification after it
' closes.
Imports Lanterex.Globals
Imports Desaware.MachineLicense40
Imports Lanterex.Globals.Constants
Imports Lanterex.Globals.FileSystem

Namespace Licensing
#Region " License Class "
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Questa classe espone le proprietà dell’informazione di una licenza e possiede alcuni metodi statici utili alla verifica ed alla registrazione della licenza stessa.
    ''' </summary>
    ''' <remarks>
    ''' Not Applicable
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Class License

#Region " Members "

        ''' <summary>
        ''' Passed as the second argument to GetEncryptedServerData when VerifyLicenseFile reads the
        ''' server data of a licensed, non-deferred module.
        ''' </summary>
        Private Shared m_subiv() As Byte = {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                                    &H0, &H0, &H0, &H0, &H0}

#Region " shared members "
        Private Shared m_ClientLicense As New ClientLicense()
        ''' <summary>
        ''' Each field below pairs one licence file with one verification step in DoVerify. The
        ''' Fatturazione instance is also the one CurrentDate uses to query internet time.
        ''' </summary>
        Private Shared m_Fatturazione_ClientLicense As New ClientLicense()
        Private Shared m_Magazzino_ClientLicense As New ClientLicense()
        Private Shared m_Contabilità_ClientLicense As New ClientLicense()
        Private Shared m_Fornitori_ClientLicense As New ClientLicense()
        Private Shared m_OrdiniPreventivi_ClientLicense As New ClientLicense()
        Private Shared m_Importa_ClientLicense As New ClientLicense()
        Private Shared m_PiccolaImpresa_ClientLicense As New ClientLicense()
        Private Shared m_ImpresaPlus_ClientLicense As New ClientLicense()
        Private Shared m_Professional_ClientLicense As New ClientLicense()
        Private Shared m_mini_ClientLicense As New ClientLicense()

        ''' <summary>
        ''' Upgrade licences are checked against the same ApplicationModule as their base product,
        ''' so a valid upgrade can overwrite the state the base licence left there.
        ''' </summary>
        Private Shared m_FatturazioneUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_MagazzinoUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_ContabilitàUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_FornitoriUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_OrdiniPreventiviUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_PiccolaImpresaUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_ImpresaPlusUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_ProfessionalUpgrade_ClientLicense As New ClientLicense()
        Private Shared m_SDK_ClientLicense As New ClientLicense()
        Private Shared m_Rinnovo_ClientLicense As New ClientLicense()
        Private Shared m_RinnovoBiennale_ClientLicense As New ClientLicense()

        ''' <summary>
        ''' Rebuilt at the start of every DoVerify, so module states from an earlier verification
        ''' never carry over.
        ''' </summary>
        Private Shared m_Modules As ApplicationModulesCollection
        ''' <summary>
        ''' Largest positive remaining time across all verified licences. DoVerify resets it to zero
        ''' because AdjustDaysRemaining only ever raises it.
        ''' </summary>
        Private Shared m_DaysRemaining As TimeSpan
        ''' <summary>
        ''' Earliest installation date seen across licences. It starts at Date.MaxValue, so if no
        ''' licence reports a date, Active stays False.
        ''' </summary>
        Private Shared m_FirstInstallDate As Date
        ''' <summary>
        ''' Optional status-bar panel. UpdatePanel writes to it only when it has been assigned.
        ''' </summary>
        Private Shared m_Panel As Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Private Shared m_Command As Janus.Windows.UI.CommandBars.UICommand
        Private Shared m_displayDemoInternet As Boolean = False


#End Region 'shared members

#End Region

        Public Sub New()
            'Classe statica
        End Sub

        ''' <summary>
        ''' Runs a full verification before the first use of any shared member. VB runs the shared
        ''' field initializers before this body, so every ClientLicense instance already exists when
        ''' DoVerify starts.
        ''' </summary>
        Shared Sub New()
            DoVerify()
        End Sub

#Region " methods "

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Verifica lo stato della/e licenza/e ai fini dell’utilizzo delle funzionalità demo.
        ''' </summary>
        ''' <remarks>
        ''' Not Applicable
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Private Shared Sub DoVerify()
            ' Verification can make several network calls (internet time, activation server time),
            ' so a wait cursor is shown until the end of the method.
            Cursor.Current = Cursors.WaitCursor

            m_Modules = New ApplicationModulesCollection
            ' One reference date is taken for the whole pass, so every module's remaining time and
            ' expiry check uses the same instant.
            Dim checkDate As Date = CurrentDate()
            ' Both accumulators are reset here because AdjustDaysRemaining only keeps a maximum
            ' and a minimum. Without the reset, a licence removed since the last pass would still
            ' count.
            m_DaysRemaining = TimeSpan.Zero
            m_FirstInstallDate = Date.MaxValue

            Dim lanterexModule As ApplicationModule

            ' Base modules come first. The upgrade checks below depend on the states these calls
            ' leave on each module.
            lanterexModule = m_Modules(ApplicationModulesList.Fatturazione)
            m_Fatturazione_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Fatturazione_ClientLicense, lanterexModule), m_Fatturazione_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.Magazzino)
            m_Magazzino_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Magazzino_ClientLicense, lanterexModule), m_Magazzino_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.Contabilità)
            m_Contabilità_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Contabilità_ClientLicense, lanterexModule), m_Contabilità_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.Fornitori)
            m_Fornitori_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Fornitori_ClientLicense, lanterexModule), m_Fornitori_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.OrdiniPreventivi)
            m_OrdiniPreventivi_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_OrdiniPreventivi_ClientLicense, lanterexModule), m_OrdiniPreventivi_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.ImportazioneDati)
            m_Importa_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Importa_ClientLicense, lanterexModule), m_Importa_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.PiccolaImpresa)
            m_PiccolaImpresa_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_PiccolaImpresa_ClientLicense, lanterexModule), m_PiccolaImpresa_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.ImpresaPlus)
            m_ImpresaPlus_ClientLicense.ResourceName = lanterexModule.Name
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_ImpresaPlus_ClientLicense, lanterexModule), m_ImpresaPlus_ClientLicense, lanterexModule)

            ' An upgrade licence is tried only when the base licence left the module not installed
            ' or in demo. A module with an active or expired full licence keeps that result.
            lanterexModule = m_Modules(ApplicationModulesList.Fatturazione)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_FatturazioneUpgrade_ClientLicense.ResourceName = My.Resources.LanterexFatturazioneUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_FatturazioneUpgrade_ClientLicense, lanterexModule), m_FatturazioneUpgrade_ClientLicense, lanterexModule)
            End If

            lanterexModule = m_Modules(ApplicationModulesList.Magazzino)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_MagazzinoUpgrade_ClientLicense.ResourceName = My.Resources.LanterexMagazzinoUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_MagazzinoUpgrade_ClientLicense, lanterexModule), m_MagazzinoUpgrade_ClientLicense, lanterexModule)
            End If

            lanterexModule = m_Modules(ApplicationModulesList.Fornitori)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_FornitoriUpgrade_ClientLicense.ResourceName = My.Resources.LanterexFornitoriUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_FornitoriUpgrade_ClientLicense, lanterexModule), m_FornitoriUpgrade_ClientLicense, lanterexModule)
            End If

            lanterexModule = m_Modules(ApplicationModulesList.OrdiniPreventivi)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_OrdiniPreventiviUpgrade_ClientLicense.ResourceName = My.Resources.LanterexOrdiniPreventiviUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_OrdiniPreventiviUpgrade_ClientLicense, lanterexModule), m_OrdiniPreventiviUpgrade_ClientLicense, lanterexModule)
            End If

            lanterexModule = m_Modules(ApplicationModulesList.Contabilità)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_ContabilitàUpgrade_ClientLicense.ResourceName = My.Resources.LanterexContabilitàUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_ContabilitàUpgrade_ClientLicense, lanterexModule), m_ContabilitàUpgrade_ClientLicense, lanterexModule)
            End If

            lanterexModule = m_Modules(ApplicationModulesList.PiccolaImpresa)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_PiccolaImpresaUpgrade_ClientLicense.ResourceName = My.Resources.LanterexPiccolaImpresaUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_PiccolaImpresaUpgrade_ClientLicense, lanterexModule), m_PiccolaImpresaUpgrade_ClientLicense, lanterexModule)
            End If

            lanterexModule = m_Modules(ApplicationModulesList.ImpresaPlus)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_ImpresaPlusUpgrade_ClientLicense.ResourceName = My.Resources.LanterexImpresaPlusUpgrade
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_ImpresaPlusUpgrade_ClientLicense, lanterexModule), m_ImpresaPlusUpgrade_ClientLicense, lanterexModule)
            End If

            ' The Professional upgrade is checked unconditionally before the base Professional
            ' licence. The base licence is then checked only if the upgrade did not already make
            ' the module active or expired.
            lanterexModule = m_Modules(ApplicationModulesList.Professional)
            m_ProfessionalUpgrade_ClientLicense.ResourceName = My.Resources.LanterexProfessionalUpgrade
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_ProfessionalUpgrade_ClientLicense, lanterexModule), m_ProfessionalUpgrade_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.Professional)
            If lanterexModule.State = ModuleState.NotInstalled OrElse _
               lanterexModule.State = ModuleState.DemoExpired OrElse _
               lanterexModule.State = ModuleState.DemoVersion Then
                m_Professional_ClientLicense.ResourceName = lanterexModule.Name
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Professional_ClientLicense, lanterexModule), m_Professional_ClientLicense, lanterexModule)
            End If

            ' Renewal licences take their resource names from resources rather than from the
            ' module's Name.
            lanterexModule = m_Modules(ApplicationModulesList.Rinnovo)
            m_Rinnovo_ClientLicense.ResourceName = My.Resources.LanterexRinnovo
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_Rinnovo_ClientLicense, lanterexModule), m_Rinnovo_ClientLicense, lanterexModule)

            lanterexModule = m_Modules(ApplicationModulesList.RinnovoBiennale)
            m_RinnovoBiennale_ClientLicense.ResourceName = My.Resources.LanterexRinnovoBiennale
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_RinnovoBiennale_ClientLicense, lanterexModule), m_RinnovoBiennale_ClientLicense, lanterexModule)

            ' License.State here aggregates every module verified so far. The mini licence is
            ' tried only when nothing is installed, or when the Professional module's demo has
            ' expired and no licence is active.
            If License.State = LicenseStates.NoInstalledModules _
               Or License.State = LicenseStates.DemoExpired Then
                lanterexModule = m_Modules(ApplicationModulesList.mini)
                m_mini_ClientLicense.ResourceName = lanterexModule.Name
                AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_mini_ClientLicense, lanterexModule), m_mini_ClientLicense, lanterexModule)
            End If


            ' SDK is verified last. IsDemoOnly and IsRinnovoOnly exclude it from their
            ' real-licence counts.
            lanterexModule = m_Modules(ApplicationModulesList.SDK)
            m_SDK_ClientLicense.ResourceName = My.Resources.LanterexSDK
            AdjustDaysRemaining(VerifyLicenseFile(checkDate, m_SDK_ClientLicense, lanterexModule), m_SDK_ClientLicense, lanterexModule)

            ' The dialog appears only when the Professional demo could not confirm server time and
            ' no other module holds an active full or temporary licence.
            If m_Modules(ApplicationModulesList.Professional).State = ModuleState.DemoNoInternet AndAlso IsDemoOnly Then
                Dim form As DemoNoInternet
                form = New DemoNoInternet
                form.ShowDialog()
                form.Dispose()
            End If

            ' Runs after every module state for this pass is final, and before UpdatePanel reads
            ' the aggregate State.
            m_Modules.ResetSupports()

            UpdatePanel()

            ' The warning is shown when at least one renewal licence is active and no other
            ' installed module counts as real under IsRinnovoOnly.
            If IsRinnovoOnly Then
                Dim messaggio As String = _
                    "Su questo computer è stato registrata solo la licenza LanterexRinnovo. " & _
                    "E' necessario che sia registrato anche il codice di attivazione del programma Lanterex 10 che si è acquistato in origine. " & _
                    "Per registrarlo andare nel menu Informazioni/Stato della licenza/Attivazione Modulo."

                MessageBox.Show(messaggio, String.Concat(My.Application.Info.ProductName, " - ", My.Resources.LicenseVerification), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            Cursor.Current = Cursors.Default

        End Sub

        ''' <summary>
        ''' Stores the whole days of daysLeft on the module, then updates the shared totals.
        ''' Example: Fatturazione returns 40.5 days and Magazzino returns 10 days, so
        ''' m_DaysRemaining ends at 40.5. A zero result, which VerifyLicenseFile returns for
        ''' unlicensed or expired files, never raises the total.
        ''' </summary>
        Private Shared Sub AdjustDaysRemaining(ByVal daysLeft As TimeSpan, ByVal clientLicense As ClientLicense, ByVal lanterexModule As ApplicationModule)
            lanterexModule.SetDaysRemaining(daysLeft.Days)

            If daysLeft > TimeSpan.Zero AndAlso daysLeft > m_DaysRemaining Then
                m_DaysRemaining = daysLeft
            End If

            ' Only a licence that reports an installation date can lower m_FirstInstallDate. A
            ' date of Nothing is skipped, so it cannot pull the minimum down to Date.MinValue.
            If clientLicense.InstallationDate <> Nothing Then
                If clientLicense.InstallationDate < m_FirstInstallDate Then m_FirstInstallDate = clientLicense.InstallationDate
            End If

        End Sub

#End Region

#Region " helper "

        ''' <summary>
        ''' Verifies one licence file and records the outcome on lanterexModule. It returns the time
        ''' from referenceDate to expiry when the licence is still valid, and Nothing, a zero
        ''' TimeSpan, in every other case. Three branches set the expiry: licensed, demo or neither.
        ''' A shared tail then compares the expiry with referenceDate to choose the active or
        ''' expired state.
        ''' </summary>
        Private Shared Function VerifyLicenseFile(ByVal referenceDate As Date, ByVal clientLicense As ClientLicense, ByVal lanterexModule As ApplicationModule) As TimeSpan


            ' The file path is derived from the licence's ApplicationName through LicensePath
            ' before VerifyLicense reads it.
            clientLicense.LicenseFilePath = LicensePath(clientLicense.ApplicationName)
            clientLicense.DemoRequireInternet = False

            ' result starts as Nothing, which is Date.MinValue. A licensed, non-deferred module
            ' whose file cannot be read, or has no server data, therefore falls into the expired
            ' branch below.
            Dim result, installationDate As Date, deferredLicense As Boolean

            Dim validationResult As ValidationStatus
            Try
                validationResult = clientLicense.VerifyLicense(False)
            Catch ex As Exception
                Throw ex
            End Try

            If clientLicense.Licensed Then
                ' A licensed file always records its install date on the module, whether it is
                ' deferred or not.
                lanterexModule.SetInstalldate(clientLicense.InstallationDate)

                If clientLicense.DeferredLicense Then
                    deferredLicense = True
                    'è un rinnovo già attivato e con data calcolata in partenza
                    installationDate = clientLicense.InstallationDate
                    ' A deferred licence expires a fixed number of days after installation.
                    ' Example: installed 10 days before referenceDate with
                    ' DeferredLicenseExpiration 365 gives 355 days left and TempLicenseActive.
                    result = installationDate.Add(New TimeSpan(lanterexModule.DeferredLicenseExpiration, 0, 0, 0))

                Else
                    deferredLicense = False
                    lanterexModule.SetInstallationSerial(clientLicense.InstallationSerial)
                    ' The expiry of a normal licence comes from the server data stored inside the
                    ' licence file, not from the ClientLicense object.
                    Dim lf As New DLSCFile(clientLicense.LicenseFilePath)
                    ' If licensed, get the expiration date (from the server)
                    If lf.SuccessfulRead Then
                        If Not lf.ServerData = "" Then
                            Dim serverData As String = clientLicense.GetEncryptedServerData(clientLicense.ApplicationName, m_subiv, lf.ServerData)
                            ' Example server data:
                            '
                            ' Expiration Date: 29/04/2007
                            '
                            Try
                                Dim year, month, day As Integer
                                ' TrimStart removes any leading characters found in the label
                                ' text. The Substring calls then read fixed dd/MM/yyyy positions.
                                ' Example: "29/04/2007" gives day 29 from positions 0-1, month 4
                                ' from positions 3-4 and year 2007 from positions 6-9.
                                serverData = serverData.TrimStart("Expiration Date: ".ToCharArray)

                                year = CInt(serverData.Substring(6, 4))
                                month = CInt(serverData.Substring(3, 2))
                                day = CInt(serverData.Substring(0, 2))

                                ' Crea la nuova data di scadenza in formato dd/MM/yyyy
                                result = New Date(year, month, day)

                            Catch ex As Exception
                                ' Server data had no expiration date.
                                Throw New SubscriptionExpirationException(ex)
                            End Try
                        End If
                    End If
                End If
                ' Recorded after both licensed sub-branches, so State and IsDemoOnly can see
                ' whether any module holds a deferred licence.
                lanterexModule.SetDeferredLicense(deferredLicense)

            ElseIf clientLicense.DemoVersion Then
                Dim serverDate As Date = Nothing

                ' Asks for server time until a non-Nothing value arrives, with at most five calls.
                ' Once a value is returned, the remaining iterations do nothing.
                For i As Integer = 1 To 5 'retry up to 5 times
                    If serverDate = Nothing Then
                        serverDate = clientLicense.GetActivationServerTime(500)
                    End If
                Next



                ' If server time never arrived, serverDate stays Date.MinValue and the difference
                ' is enormous. The demo is then marked DemoNoInternet and contributes no remaining
                ' days. The same happens when the local clock runs more than one hour ahead of the
                ' server.
                If (Now - serverDate) > New TimeSpan(1, 0, 0) Then
                    lanterexModule.SetState(ModuleState.DemoNoInternet)
                    Return Nothing

                End If

                ' A demo takes its expiry from the licence itself. The tail below keeps
                ' DemoVersion if that date is still ahead and sets LicenseExpired once it has
                ' passed.
                result = clientLicense.ExpirationDate
                lanterexModule.SetState(ModuleState.DemoVersion)

            Else
                ' A failing upgrade licence checked after the base licence must not overwrite a
                ' demo state the base licence already set on the same module.
                If lanterexModule.State <> ModuleState.DemoVersion AndAlso _
                   lanterexModule.State <> ModuleState.DemoNoInternet Then
                    ' Validation code 8 maps to DemoNoInternet, code 7 to DemoExpired, and any
                    ' other code to NotInstalled.
                    If validationResult = 8 Then
                        lanterexModule.SetState(ModuleState.DemoNoInternet)
                    ElseIf validationResult = 7 Then
                        lanterexModule.SetState(ModuleState.DemoExpired)
                    Else
                        lanterexModule.SetState(ModuleState.NotInstalled)
                    End If
                End If
                Return Nothing
            End If

            ' A strictly later expiry counts as valid. An expiry equal to referenceDate falls into
            ' the expired branch.
            If result > referenceDate Then
                lanterexModule.SetExpirationDate(result)
                If deferredLicense Then
                    lanterexModule.SetState(ModuleState.TempLicenseActive)
                Else
                    If clientLicense.DemoVersion Then
                        lanterexModule.SetState(ModuleState.DemoVersion)
                    Else
                        lanterexModule.SetState(ModuleState.LicenseActive)
                    End If
                End If
                ' The difference keeps hours and minutes. DaysRemaining exposes the fraction and
                ' TimeLeft splits it into days and hours.
                Return result - referenceDate

            Else

                lanterexModule.SetExpirationDate(result)
                If deferredLicense Then
                    lanterexModule.SetState(ModuleState.TempLicenseExpired)
                Else
                    Dim limitDateDays As Integer = 30
                    ' A non-demo licence that expired up to 30 whole days ago is recently expired.
                    ' Example: 12 days ago gives LicenseRecentlyExpired, 31 days ago gives
                    ' LicenseExpired. An expired demo always gets LicenseExpired.
                    If (referenceDate - result).Days <= limitDateDays AndAlso Not clientLicense.DemoVersion Then
                        lanterexModule.SetState(ModuleState.LicenseRecentlyExpired)
                    Else
                        lanterexModule.SetState(ModuleState.LicenseExpired)
                    End If
                End If
                Return Nothing

            End If

        End Function

        ''' <summary>
        ''' Prefers internet time as the reference date, so the expiry checks do not depend only on
        ''' the local clock. It falls back to Now when the call throws or returns the default date.
        ''' </summary>
        Private Shared Function CurrentDate() As Date
            Try
                Dim internetTime As Date = m_Fatturazione_ClientLicense.GetInternetTime(250)
                If internetTime = Nothing OrElse internetTime = New Date Then
                    Return Now
                Else
                    Return internetTime
                End If
            Catch ex As Exception
                Return Now
            End Try
        End Function

#End Region

#Region " action "

        ''' <summary>
        ''' Opens the registration form on the modules tab. The verification afterwards picks up any
        ''' licence the user activated, then refreshes the panel and icon.
        ''' </summary>
        Public Shared Sub ShowStatusDialog()
            Dim form As New RegistrazioneForm
            form.tabLicenze.SelectedTab = form.tabModuli
            form.ShowDialog()
            DoVerify()
        End Sub

        ''' <summary>
        ''' Same as the parameterless overload, but modal to the given owner window.
        ''' </summary>
        Public Shared Sub ShowStatusDialog(ByVal owner As Windows.Forms.IWin32Window)
            Dim form As New RegistrazioneForm
            form.tabLicenze.SelectedTab = form.tabModuli
            form.ShowDialog(owner)
            DoVerify()
        End Sub

        ''' <summary>
        ''' Opens the form on the activation tab. This overload does not rerun verification, so
        ''' callers must call Verify to see the new licence state.
        ''' </summary>
        Public Shared Sub ShowRegistrationDialog(ByVal owner As IWin32Window)
            Dim form As New RegistrazioneForm
            form.tabLicenze.SelectedTab = form.tabAttivazione
            form.ShowDialog(owner)
        End Sub

        Public Shared Sub ShowRegistrationDialog()
            Dim form As New RegistrazioneForm
            form.tabLicenze.SelectedTab = form.tabAttivazione
            form.ShowDialog()
        End Sub

        ''' <summary>
        ''' Public entry point for a full re-verification. It rebuilds the modules, resets the
        ''' totals and refreshes the status icon.
        ''' </summary>
        Public Shared Sub Verify()
            DoVerify()
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <param name="applicationName">
        ''' Nome del modulo o pacchetto.
        ''' </param>
        ''' <returns>
        ''' Percorso pieno del file xini che contiene le informazioni di licenza.
        ''' </returns>
        ''' <remarks>
        ''' Not Applicable
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Friend Shared Function LicensePath(ByVal applicationName As String) As String
            ' Names not listed in the Select leave fileName as initialised. Every file path is
            ' combined with the Windows system folder.
            Dim fileName As String = ""
            Select Case applicationName
                Case My.Resources.LanterexFatturazione
                    fileName = My.Resources.LanterexFatturazioneAlias
                Case My.Resources.LanterexFornitori
                    fileName = My.Resources.LanterexFornitoriAlias
                Case My.Resources.LanterexImpresaPlus
                    fileName = My.Resources.LanterexImpresaPlusAlias
                Case My.Resources.LanterexMagazzino
                    fileName = My.Resources.LanterexMagazzinoAlias
                Case My.Resources.LanterexOrdiniPreventivi
                    fileName = My.Resources.LanterexOrdiniPreventiviAlias
                Case My.Resources.LanterexPiccolaImpresa
                    fileName = My.Resources.LanterexPiccolaImpresaAlias
                Case My.Resources.LanterexProfessional
                    fileName = My.Resources.LanterexProfessionalAlias
                Case My.Resources.LanterexContabilità
                    fileName = My.Resources.LanterexContabilitàAlias
                Case My.Resources.LanterexImporta
                    fileName = My.Resources.LanterexImportaAlias
                Case My.Resources.LanterexFatturazioneUpgrade
                    fileName = My.Resources.LanterexFatturazioneUpgradeAlias
                Case My.Resources.LanterexMagazzinoUpgrade
                    fileName = My.Resources.LanterexMagazzinoUpgradeAlias
                Case My.Resources.LanterexFornitoriUpgrade
                    fileName = My.Resources.LanterexFornitoriUpgradeAlias
                Case My.Resources.LanterexOrdiniPreventiviUpgrade
                    fileName = My.Resources.LanterexOrdiniPreventiviUpgradeAlias
                Case My.Resources.LanterexContabilitàUpgrade
                    fileName = My.Resources.LanterexContabilitàUpgradeAlias
                Case My.Resources.LanterexPiccolaImpresaUpgrade
                    fileName = My.Resources.LanterexPiccolaImpresaUpgradeAlias
                Case My.Resources.LanterexImpresaPlusUpgrade
                    fileName = My.Resources.LanterexImpresaPlusUpgradeAlias
                Case My.Resources.LanterexProfessionalUpgrade
                    fileName = My.Resources.LanterexProfessionalUpgradeAlias
                Case My.Resources.LanterexRinnovo
                    fileName = My.Resources.LanterexRinnovoAlias
                Case My.Resources.LanterexSDK
                    fileName = My.Resources.LanterexSDKAlias
                Case My.Resources.LanterexRinnovoBiennale
                    fileName = My.Resources.LanterexRinnovoBiennaleAlias
                Case My.Resources.miniLanterex
                    fileName = My.Resources.miniLanterexAlias
            End Select
            Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.System), fileName)
        End Function

#End Region

#Region " properties "

        'se più licenze su vecchio Lanterex usare quella con più giorni rimasti.
        ''' <summary>
        ''' Ottiene informazioni dei moduli dell’applicazione.
        ''' </summary>
        Public Shared ReadOnly Property Modules() As ApplicationModulesCollection
            Get
                ' Reflects the most recent DoVerify. Each pass replaces the whole collection, so
                ' callers should read it again after Verify.
                Return m_Modules
            End Get
        End Property

        Public Shared ReadOnly Property DaysRemaining() As Double
            Get
                ' Fractional days, so 2 days and 12 hours reads as 2.5. State compares this value
                ' against 30.
                Return m_DaysRemaining.TotalDays
            End Get
        End Property

        Public Shared ReadOnly Property TimeLeft() As String
            Get
                ' Example: a remaining time of 2 days and 12 hours formats as "2 giorni, 12 ore".
                Return String.Format("{0} giorni, {1} ore", m_DaysRemaining.Days, m_DaysRemaining.Hours)
            End Get
        End Property

        Public Shared ReadOnly Property ExpirationDate() As Date
            Get
                ' Latest expiry set on any module. The result stays Date.MinValue if no module has
                ' a later expiry.
                Dim latestDate As Date = Nothing
                For Each currentModule As ApplicationModule In Modules.Values
                    If currentModule.ExpirationDate > latestDate Then latestDate = currentModule.ExpirationDate
                Next
                Return latestDate
            End Get
        End Property

        Public Shared ReadOnly Property Active() As Boolean
            Get
                ' Both conditions are needed: at least one licence with time left, and an earliest
                ' install date that is not in the future. If no licence reported an install date,
                ' m_FirstInstallDate is Date.MaxValue and this returns False.
                If DaysRemaining > 0 AndAlso m_FirstInstallDate <= Now Then
                    Return True
                End If
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property InstallationSerial() As String
            Get
                ' A serial is exposed only while the licence is active or recently expired. In
                ' that case it returns the serial of the first module whose InstallationSerial is
                ' not String.Empty.
                If Active OrElse State = LicenseStates.RecentlyExpired Then
                    For Each currentModule As ApplicationModule In Modules.Values
                        If currentModule.InstallationSerial IsNot String.Empty Then
                            Return currentModule.InstallationSerial
                        End If
                    Next
                    Return String.Empty
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public Shared Property InfoPanel() As Janus.Windows.UI.StatusBar.UIStatusBarPanel
            Set(ByVal Value As Janus.Windows.UI.StatusBar.UIStatusBarPanel)
                ' Assigning the panel refreshes it at once, so it shows the current state without
                ' waiting for the next verification.
                m_Panel = Value
                UpdatePanel()
            End Set
            Get
                Return m_Panel
            End Get
        End Property

        Public Shared Property UICommand() As Janus.Windows.UI.CommandBars.UICommand
            Set(ByVal Value As Janus.Windows.UI.CommandBars.UICommand)
                ' Same immediate refresh as InfoPanel, applied to the command's image.
                m_Command = Value
                UpdatePanel()
            End Set
            Get
                Return m_Command
            End Get
        End Property

        Public Enum LicenseStates
            Active
            NotActive
            Expiring
            Expired
            ModuleSubscriptionNeeded
            NoInstalledModules
            RecentlyExpired
            DemoExpired
            IrremovableLicense
            NeedsRegistration
            InvalidInstallationSerial
        End Enum

        ''' <summary>
        ''' Derived on every read from Active, the module states and DaysRemaining. Nothing is
        ''' cached, so it follows the last DoVerify.
        ''' </summary>
        Public Shared ReadOnly Property State() As LicenseStates
            Get
                If Active Then
                    For Each currentModule As ApplicationModule In Modules.Values
                        ' While active, any module holding a deferred licence takes precedence
                        ' over the expiring and active checks.
                        If currentModule.DeferredLicense Then Return LicenseStates.ModuleSubscriptionNeeded
                    Next

                    ' Example: 30.0 days left gives Expiring, 30.5 days gives Active.
                    If DaysRemaining <= 30 Then
                        Return LicenseStates.Expiring
                    Else
                        Return LicenseStates.Active
                    End If

                Else
                    Dim installedModules As Boolean = False
                    For Each currentModule As ApplicationModule In Modules.Values
                        ' Any state other than NotInstalled counts as installed, including demo
                        ' and expired states.
                        If currentModule.State <> ModuleState.NotInstalled Then
                            installedModules = True : Exit For
                        End If
                    Next
                    If Not installedModules Then
                        Return LicenseStates.NoInstalledModules
                    ElseIf Modules(ApplicationModulesList.Professional).State = ModuleState.DemoExpired Then
                        Return LicenseStates.DemoExpired
                    Else
                        Return LicenseStates.Expired
                    End If
                End If

            End Get
        End Property

        Public Shared ReadOnly Property StatusMessage() As String
            Get
                Dim message As String = ""
                ' States without a case leave the message empty.
                Select Case State
                    Case LicenseStates.RecentlyExpired
                        message = My.Resources.LicenseRecentlyExpired
                    Case LicenseStates.Active
                        message = My.Resources.ActiveLicense
                    Case LicenseStates.ModuleSubscriptionNeeded
                        message = My.Resources.ModuleSubscriptionNeeded
                    Case LicenseStates.NoInstalledModules
                        message = My.Resources.NoInstalledModules
                    Case LicenseStates.Expired
                        message = My.Resources.LicenseExpired
                    Case LicenseStates.Expiring
                        message = String.Format(My.Resources.LicenseExpiring, TimeLeft)
                    Case LicenseStates.DemoExpired
                        message = My.Resources.DemoExpiredOnVerify
                End Select
                Return message
            End Get
        End Property

        ''' <summary>
        ''' Chooses an icon from State. States without a case, such as DemoExpired, leave icon as
        ''' Nothing, and then neither the panel nor the command is changed.
        ''' </summary>
        Private Shared Sub UpdatePanel()
            Dim icon As System.Drawing.Image = Nothing
            Select Case State
                Case LicenseStates.RecentlyExpired
                    icon = My.Resources.LicenseProblem
                Case LicenseStates.Active
                    icon = My.Resources.LicenseOK
                Case LicenseStates.Expiring
                    icon = My.Resources.LicenseWarning
                Case LicenseStates.ModuleSubscriptionNeeded
                    icon = My.Resources.LicenseWarning
                Case LicenseStates.Expired
                    icon = My.Resources.LicenseProblem
                Case LicenseStates.NoInstalledModules
                    icon = My.Resources.LicenseProblem
                Case LicenseStates.NotActive
                    icon = My.Resources.LicenseProblem
            End Select

            If m_Panel IsNot Nothing AndAlso icon IsNot Nothing Then
                m_Panel.Image = icon
                ' The tooltip repeats StatusMessage and adds a line from the resources.
                m_Panel.ToolTipText = StatusMessage & vbLf & My.Resources.ClickOnIcon
            End If

            If m_Command IsNot Nothing AndAlso icon IsNot Nothing Then
                m_Command.Image = icon
            End If
        End Sub

#Region " non static class member private class"
        ''' <summary>
        ''' Module definition that returns no supported features and overrides Key and Name.
        ''' </summary>
        Private Class LanterexRinnovo
            Inherits ApplicationModule

            Sub New()
            End Sub

            Overrides ReadOnly Property Key() As ApplicationModulesList
                Get
                    Return ApplicationModulesList.Contabilità
                End Get
            End Property

            Overrides ReadOnly Property Name() As String
                Get
                    Return "LanterexRinnovo"
                End Get
            End Property

            Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As System.Collections.BitArray
                Get
                    Return Nothing

                End Get

            End Property

        End Class
        ''' <summary>
        ''' Same shape as LanterexRinnovo, differing only in Name.
        ''' </summary>
        Private Class LanterexRinnovoBiennale
            Inherits ApplicationModule

            Sub New()
            End Sub

            Overrides ReadOnly Property Key() As ApplicationModulesList
                Get
                    Return ApplicationModulesList.Contabilità
                End Get
            End Property

            Overrides ReadOnly Property Name() As String
                Get
                    Return "LanterexRinnovoBiennale"
                End Get
            End Property

            Overrides ReadOnly Property SupportedFeatures(Optional ByVal ignoreInactive As Boolean = False) As System.Collections.BitArray
                Get
                    Return Nothing

                End Get

            End Property

        End Class
#End Region

        ''' <summary>
        ''' Thrown by VerifyLicenseFile when the server data cannot be parsed into a date. The
        ''' parsing error is kept as the inner exception, under a standard message from the
        ''' resources.
        ''' </summary>
        Public Class SubscriptionExpirationException
            Inherits ApplicationException
            Public Sub New(ByVal inner As Exception)

                'messaggio standard ritornato dall'eccezione
                MyBase.New(My.Resources.SubscriptionExpirationError, inner)

            End Sub
        End Class

        ''' <exclude/>
        Public Shared ReadOnly Property Supports(ByVal feature As Features.ExtendedList) As Boolean
            Get
                ' Delegates to the module collection's Supports for that feature.
                Return Modules.Supports(feature)
            End Get
        End Property

        ''' <summary>
        ''' True only when at least one module is in a demo state and no module other than SDK holds
        ''' an active full or temporary licence. Example: Professional in DemoVersion and SDK in
        ''' LicenseActive gives True. Adding Magazzino in LicenseActive gives False.
        ''' </summary>
        Public Shared ReadOnly Property IsDemoOnly() As Boolean
            Get
                Dim demo, real As Integer
                For Each currentModule As ApplicationModule In Modules.Values
                    ' Modules in expired, recently expired or not-installed states count toward
                    ' neither total.
                    If currentModule.State = ModuleState.DemoVersion Or currentModule.State = ModuleState.DemoNoInternet Or currentModule.State = ModuleState.DemoExpired Then
                        demo += 1
                    Else
                        If currentModule.State = ModuleState.LicenseActive _
                           OrElse currentModule.State = ModuleState.TempLicenseActive Then
                            If Not currentModule.Key = ApplicationModulesList.SDK Then
                                real += 1
                            End If
                        End If
                    End If
                Next
                If demo > 0 AndAlso real = 0 Then Return True

                Return False

            End Get
        End Property


        ''' <summary>
        ''' True when at least one renewal module is active and no other module counts as real. Any
        ''' module counts as real if it has an install date, is not SDK and is not in DemoExpired.
        ''' </summary>
        Public Shared ReadOnly Property IsRinnovoOnly() As Boolean
            Get
                Dim Rinnovotrue, realtrue As Integer
                For Each currentModule As ApplicationModule In Modules.Values
                    ' An active renewal is counted and skipped. A renewal that is not active falls
                    ' through and can count as real if it has an install date.
                    If currentModule.Key = ApplicationModulesList.Rinnovo Or currentModule.Key = ApplicationModulesList.RinnovoBiennale Then
                        If currentModule.State = ModuleState.LicenseActive _
                           OrElse currentModule.State = ModuleState.TempLicenseActive Then
                            Rinnovotrue += 1
                            Continue For
                        End If
                    End If
                    'ANOMALIA: facevo un if invece di && e quindi entrava anche
                    'nella condizione di SDK. torna così però. Siccome so che IsDemoOnly 
                    'standard va bene non uso lo stesso controllo che è lievemente diverso 
                    'sopra. La diversità del controllo la introduco per renoIsDemoOnly.
                    '15/01/2016 condizione aggiunta su modulo demo >> in re prima esce e poi no
                    If currentModule.InstallDate <> Nothing _
                       AndAlso Not currentModule.Key = ApplicationModulesList.SDK _
                       AndAlso Not currentModule.State = ModuleState.DemoExpired Then
                        realtrue += 1
                    End If

                Next
                ' Example: LanterexRinnovo active and every other module without an install date
                ' gives True. DoVerify then shows its warning.
                If Rinnovotrue > 0 AndAlso realtrue = 0 Then Return True

                Return False

            End Get
        End Property

#End Region

    End Class


#End Region
End Namespace
