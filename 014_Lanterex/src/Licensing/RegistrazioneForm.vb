' Registers machine licenses for the application's modules and shows their state. On load the form
' builds the module grid, pre-fills the registration fields from the first module whose license
' verifies, and adapts the activation tab to the global License.State. An install click either
' requests a demo (when no code is entered) or validates the fields and offers the code to
' DoInstall, one resource after another. The InstallStates result then goes to ManageInstall,
' which refreshes or counts retries. ClientLicense1 is one shared instance: each call sets its
' ResourceName and LicenseFilePath again and binds CodeEntryControl to it, and ManageInstall
' unbinds it afterwards. The same form also exports and imports temporary license files as .dlsc
' files.
Namespace Licensing
Public Class RegistrazioneForm
    ''' <summary>
    ''' Outcome of one install attempt. btnInstalla_Click treats NoAction as "try the next
    ''' resource", and any other value stops the chain. UserAbort stops it without counting a retry.
    ''' </summary>
    Public Enum InstallStates
        NoAction
        Success
        NoSuccess
        AlreadyUsedCode
        ErrorDuringInstallation
        UserAbort
    End Enum
    ''' <summary>
    ''' Failed-attempt counter used by ManageInstall. The first and second failures raise it from 0
    ''' to 1 and then to 2. The third failure finds it at 2, so the form shows the maximum-attempts
    ''' warning and closes.
    ''' </summary>
    Private m_Retries As Integer
    ''' <summary>
    ''' Backing table for gridModuli. InitializeGrid creates it once, and ShowLicenseTable clears
    ''' and refills it every time license state changes.
    ''' </summary>
    Private m_Table As System.Data.DataTable
    Private m_SuccessMessage As String

    Private Sub RegistrazioneForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Uses Cursor.Current rather than the form's Cursor, so the wait cursor lasts only while
        ' this handler runs. It is reset to the default at the end.
        Cursor.Current = Cursors.WaitCursor

        Posta.Image = My.Resources.Posta
        Email.Image = My.Resources.Email
        Internet.Image = My.Resources.Internet

        Me.Text = My.Resources.FormCaption & Application.ProductName

        ' InitializeGrid has to run before anything else touches m_Table, because it creates the
        ' table, fills it through ShowLicenseTable and binds it to the grid. Every later refresh
        ' assumes the table already exists.
        InitializeGrid()
        ShowLicenseData()

        ' This is the single ClientLicense1 that every verify, install and demo call on the form
        ' reuses. Properties set here, such as the server timeout and the demo Internet
        ' requirement, carry over to those later calls unless a call sets them again.
        ClientLicense1 = New Desaware.MachineLicense40.ClientLicense
        ClientLicense1.ServerTimeout = 20000
        ClientLicense1.DemoRequireInternet = True

        ' Looks for the first module whose license verifies as Validated or Deferred and copies
        ' its stored registration data into the edit fields. Exit For means only that one module's
        ' data is used. If no module verifies, the fields keep their designer values.
        For Each module1 As ApplicationModule In License.Modules.Values
            ' CustomData is reset before each check, so the value read after a successful
            ' verification belongs to this resource and not to one checked in an earlier
            ' iteration.
            ClientLicense1.CustomData = Nothing
            ClientLicense1.ResourceName = module1.Name
            ' The file path is built from ClientLicense1.ApplicationName, which the loop does not
            ' change. Only ResourceName varies from one module to the next.
            ClientLicense1.LicenseFilePath = License.LicensePath(ClientLicense1.ApplicationName)
            Dim valStatus As Desaware.MachineLicense40.ValidationStatus = ClientLicense1.VerifyLicense(True)
            If valStatus = Desaware.MachineLicense40.ValidationStatus.Validated Or valStatus = Desaware.MachineLicense40.ValidationStatus.Deferred Then
                AddCustomData(ClientLicense1.CustomData)
                Exit For
            End If
        Next

        ' With no module installed, the tab activates the main license: an empty code means a
        ' demo, and the reseller fields are not marked as required, which matches
        ' ValidateData(True). Otherwise the tab activates an extra module, the demo button is
        ' hidden, and the reseller labels show as required.
        If License.State = License.LicenseStates.NoInstalledModules Then
            tabAttivazione.Text = "Attivazione Licenza"
            btnDemo.Visible = True
            btnInstalla.Text = "&Attiva Licenza"
            lblRivenditoreObbligatorio.Visible = False
            lblPivaRivenditoreObbligatoria.Visible = False
            lblCodiceAttivazione.Text = "Codice di Attivazione (lasciare vuoto per la DEMO):"
        Else
            tabAttivazione.Text = "Attivazione Modulo"
            btnDemo.Visible = False
            btnInstalla.Text = "Attiva Modulo"
            lblRivenditoreObbligatorio.Visible = True
            lblPivaRivenditoreObbligatoria.Visible = True
            lblCodiceAttivazione.Text = "Codice di Attivazione:"
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the edit fields from a StringDictionary produced earlier by RegInfo. StringDictionary
    ''' stores keys in lower case and looks them up case-insensitively. So each enumerated key is
    ''' lower case, and it selects a field only when it equals one of the CustomData resource
    ''' strings exactly.
    ''' </summary>
    Private Sub AddCustomData(ByVal customdata As Specialized.StringDictionary)

        ' A Nothing dictionary, which happens when the license holds no custom data, leaves every
        ' field untouched.
        If Not customdata Is Nothing Then
            For Each key As String In customdata.Keys
                Select Case key
                    Case My.Resources.CustomDataNome
                        editNome.Text = customdata("name")
                    Case My.Resources.CustomDataAzienda
                        editAzienda.Text = customdata("azienda")
                    Case My.Resources.CustomDataIndirizzo
                        editIndirizzo.Text = customdata("indirizzo")
                    Case My.Resources.CustomDataCittà
                        editCittà.Text = customdata("città")
                    Case My.Resources.CustomDataProvincia
                        editProvincia.Text = customdata("provincia")
                    Case My.Resources.CustomDataPaese
                        editPaese.Text = customdata("paese")
                    Case My.Resources.CustomDataCAP
                        editCAP.Text = customdata("cap")
                    Case My.Resources.CustomDataTelefono
                        editTelefono.Text = customdata("telefono")
                    Case My.Resources.CustomDataFax
                        editFax.Text = customdata("fax")
                    Case My.Resources.CustomDataEmail
                        editEmail.Text = customdata("email")
                    Case My.Resources.CustomDataRivenditore
                        editRivenditore.Text = customdata("rivenditore")
                    Case My.Resources.CustomDataPartitaIVARivenditore
                        editPartitaIVARivenditore.Text = customdata("partitaIvaRivenditore")
                    Case My.Resources.CustomDataPartitaIVA
                        editPartitaIVA.Text = customdata("partitaIva")
                End Select
            Next
        End If
    End Sub

    ''' <summary>
    ''' An empty code means a demo request. Otherwise the code is offered to each resource in a
    ''' fixed order. The first resource that does not return NoAction decides the result, so moving
    ''' a resource up the list changes which one a code is installed under. miniLanterex is tried last,
    ''' and only when no module is installed or the demo has expired.
    ''' </summary>
    Private Sub btnInstalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstalla.Click
        ' An empty code sends the click to DoDemo, which checks emptiness again because
        ' btnDemo_Click also calls it. A non-empty code must first pass full validation, including
        ' the reseller fields.
        If String.IsNullOrEmpty(CodeEntryControl.InstallCode) Then
            DoDemo()
        Else
            If ValidateData() Then
                Dim result As InstallStates
                ' Every DoInstall call first rebinds CodeEntryControl to ClientLicense1 with the
                ' next resource name and only then reads InstallCode. An empty InstallCode for a
                ' resource returns NoAction and moves the chain to the next one.
                result = DoInstall(License.Modules(ApplicationModulesList.Fatturazione).Name)
                If result = InstallStates.NoAction Then
                    result = DoInstall(License.Modules(ApplicationModulesList.Magazzino).Name)
                    If result = InstallStates.NoAction Then
                        result = DoInstall(License.Modules(ApplicationModulesList.Fornitori).Name)
                        If result = InstallStates.NoAction Then
                            result = DoInstall(License.Modules(ApplicationModulesList.OrdiniPreventivi).Name)
                            If result = InstallStates.NoAction Then
                                result = DoInstall(License.Modules(ApplicationModulesList.Contabilità).Name)
                                If result = InstallStates.NoAction Then
                                    result = DoInstall(License.Modules(ApplicationModulesList.ImportazioneDati).Name)
                                    If result = InstallStates.NoAction Then
                                        result = DoInstall(License.Modules(ApplicationModulesList.PiccolaImpresa).Name)
                                        If result = InstallStates.NoAction Then
                                            result = DoInstall(License.Modules(ApplicationModulesList.ImpresaPlus).Name)
                                            If result = InstallStates.NoAction Then
                                                result = DoInstall(License.Modules(ApplicationModulesList.Professional).Name)
                                                If result = InstallStates.NoAction Then
                                                    result = DoInstall(License.Modules(ApplicationModulesList.SDK).Name)
                                                    If result = InstallStates.NoAction Then
                                                        ' For resources whose name contains "Upgrade",
                                                        ' DoInstall also asks for an older serial through
                                                        ' GetA3Serial before installing. Cancelling that
                                                        ' dialog gives NoSuccess and ends the chain.
                                                        result = DoInstall(My.Resources.LanterexFatturazioneUpgrade)
                                                        If result = InstallStates.NoAction Then
                                                            result = DoInstall(My.Resources.LanterexMagazzinoUpgrade)
                                                            If result = InstallStates.NoAction Then
                                                                result = DoInstall(My.Resources.LanterexFornitoriUpgrade)
                                                                If result = InstallStates.NoAction Then
                                                                    result = DoInstall(My.Resources.LanterexOrdiniPreventiviUpgrade)
                                                                    If result = InstallStates.NoAction Then
                                                                        result = DoInstall(My.Resources.LanterexContabilitàUpgrade)
                                                                        If result = InstallStates.NoAction Then
                                                                            result = DoInstall(My.Resources.LanterexPiccolaImpresaUpgrade)
                                                                            If result = InstallStates.NoAction Then
                                                                                result = DoInstall(My.Resources.LanterexImpresaPlusUpgrade)
                                                                                If result = InstallStates.NoAction Then
                                                                                    result = DoInstall(My.Resources.LanterexProfessionalUpgrade)
                                                                                    If result = InstallStates.NoAction Then
                                                                                        ' The two renewal resources always go through the
                                                                                        ' early-renewal check in DoInstall, even when
                                                                                        ' ClientLicense1 is not yet licensed for them.
                                                                                        ' Depending on License.State, that check can return
                                                                                        ' UserAbort.
                                                                                        result = DoInstall(My.Resources.LanterexRinnovo)
                                                                                        If result = InstallStates.NoAction Then
                                                                                            result = DoInstall(My.Resources.LanterexRinnovoBiennale)
                                                                                            If result = InstallStates.NoAction Then
                                                                                                If License.State = License.LicenseStates.NoInstalledModules OrElse License.State = License.LicenseStates.DemoExpired Then
                                                                                                    result = DoInstall(My.Resources.miniLanterex)
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                ' Gets NoAction when no resource accepted the code, and ManageInstall then reports
                ' an invalid code.
                ManageInstall(result)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns an install result into UI feedback: on failure it counts retries, and on success it
    ''' refreshes the license display. It always unbinds CodeEntryControl at the end.
    ''' </summary>
    Private Sub ManageInstall(ByVal result As InstallStates)
        Select Case result

            ' Only NoAction shows the "try again" message here, because the NoSuccess paths in
            ' DoInstall and DoDemoInstall have already shown their own message.
            Case InstallStates.NoAction, InstallStates.NoSuccess, InstallStates.AlreadyUsedCode
                ' When the counter is already 2 the form closes. The second check below then
                ' fails, so the counter is not raised past 2.
                If m_Retries = 2 Then
                    MessageBox.Show(Me, My.Resources.LicenseVerificationMaxAttempts, My.Resources.LicenseVerification, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Close()
                End If
                If m_Retries < 2 Then
                    If result = InstallStates.NoAction Then
                        MessageBox.Show(My.Resources.InvalidCodeEntered_TryAgain, My.Application.Info.ProductName & "- " & My.Resources.ActivationFailed)
                    End If
                    m_Retries += 1
                End If

            Case InstallStates.ErrorDuringInstallation

            Case InstallStates.Success
                ' Clears the code and disables the install button;
                ' CodeEntryControl_LicenseCodeEntered enables it again when a new code is typed.
                ' License.Verify runs before the two Show calls, so they read the newly installed
                ' state. Selecting tabModuli then shows the updated grid.
                CodeEntryControl.ClearText()
                btnInstalla.Enabled = False
                License.Verify()
                ShowLicenseData()
                ShowLicenseTable()
                tabLicenze.SelectedTab = tabModuli

            Case InstallStates.UserAbort
                'Do nothing

        End Select

        ' Unbinds the control from ClientLicense1 whatever the result. The next DoInstall or
        ' DoDemoInstall binds it again to its own resource.
        CodeEntryControl.License = Nothing

    End Sub

    ''' <summary>
    ''' Builds the custom data stored with a license, using the CustomData resource strings as keys.
    ''' Empty fields are left out, so AddCustomData later leaves those fields alone. The serial is
    ''' added only when it is non-empty: DoDemoInstall passes "DEMO", and DoInstall passes the
    ''' upgrade serial or an empty string. StringDictionary.Add throws on a duplicate key, so the
    ''' resource key strings must all differ.
    ''' </summary>
    Private Function RegInfo(ByVal serialNumber As String) As Specialized.StringDictionary
        Dim customData As New Specialized.StringDictionary
        If editNome.Text <> "" Then customData.Add(My.Resources.CustomDataNome, editNome.Text)
        If editAzienda.Text <> "" Then customData.Add(My.Resources.CustomDataAzienda, editAzienda.Text)
        If editIndirizzo.Text <> "" Then customData.Add(My.Resources.CustomDataIndirizzo, editIndirizzo.Text)
        If editCittà.Text <> "" Then customData.Add(My.Resources.CustomDataCittà, editCittà.Text)
        If editProvincia.Text <> "" Then customData.Add(My.Resources.CustomDataProvincia, editProvincia.Text)
        If editCAP.Text <> "" Then customData.Add(My.Resources.CustomDataCAP, editCAP.Text)
        If editPaese.Text <> "" Then customData.Add(My.Resources.CustomDataPaese, editPaese.Text)
        If editTelefono.Text <> "" Then customData.Add(My.Resources.CustomDataTelefono, editTelefono.Text)
        If editFax.Text <> "" Then customData.Add(My.Resources.CustomDataFax, editFax.Text)
        If editEmail.Text <> "" Then customData.Add(My.Resources.CustomDataEmail, editEmail.Text)
        If editRivenditore.Text <> "" Then customData.Add(My.Resources.CustomDataRivenditore, editRivenditore.Text)
        If editPartitaIVARivenditore.Text <> "" Then customData.Add(My.Resources.CustomDataPartitaIVARivenditore, editPartitaIVARivenditore.Text)
        If editPartitaIVA.Text <> "" Then customData.Add(My.Resources.CustomDataPartitaIVA, editPartitaIVA.Text)
        If serialNumber <> "" Then customData.Add(My.Resources.CustomDataSerialNumber, serialNumber)

        Return customData
    End Function

    ''' <summary>
    ''' Installs a demo license for one resource in StandAlone mode, with Internet required, and
    ''' maps the result to a message. Only NoError gives Success; every other result, including an
    ''' expired demo, a previously registered system or a failed connection, gives NoSuccess.
    ''' </summary>
    Private Function DoDemoInstall(ByVal resourceName As String) As InstallStates
        Dim eres As Desaware.MachineLicense40.InstallErrorResults
        Dim success As Boolean = False
        ClientLicense1.ResourceName = resourceName
        ' The control is bound here as well, so the unbinding in ManageInstall applies equally to
        ' demo attempts.
        CodeEntryControl.License = ClientLicense1
        ClientLicense1.LicenseFilePath = License.LicensePath(ClientLicense1.ApplicationName)
        ClientLicense1.DemoRequireInternet = True

        Cursor = Cursors.WaitCursor
        ClientLicense1.CustomData = RegInfo("DEMO")
        eres = ClientLicense1.InstallDemo(Desaware.MachineLicense40.InstallationModes.StandAlone)
        Cursor = Cursors.Arrow
        If eres = Desaware.MachineLicense40.InstallErrorResults.DemoExpired Then
            ' The expiration date in the message always comes from the Professional module,
            ' whatever resourceName is; DoDemo, the only caller, passes that module.
            MessageBox.Show(String.Format(My.Resources.DemoExpiredOnInstall, License.Modules(ApplicationModulesList.Professional).DemoExpiration), My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            success = False

        ElseIf eres = Desaware.MachineLicense40.InstallErrorResults.PreviouslyInstalledSystem Then
            MessageBox.Show(My.Resources.DemoInstallOnPrevRegisteredSystem, My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            success = False

        ElseIf eres = Desaware.MachineLicense40.InstallErrorResults.ServerConnectionFailed Then
            MessageBox.Show(My.Resources.InternetRequired, My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            success = False

        ElseIf eres = Desaware.MachineLicense40.InstallErrorResults.NoError Then
            MessageBox.Show(My.Resources.DemoInstallSuccess, My.Application.Info.ProductName & " - " & My.Resources.ActivationSuccess, MessageBoxButtons.OK, MessageBoxIcon.Information)
            success = True

        Else
            ' Codes without a specific branch fall back to the library's own description of the
            ' result.
            MessageBox.Show(My.Resources.ErrorDuringInstallation & ": " & ClientLicense1.GetResultDescription(eres), My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed)
            success = False
        End If

        If Not success Then Return InstallStates.NoSuccess

        Return InstallStates.Success
    End Function

    ''' <summary>
    ''' Tries to install the entered code under one resource. It returns NoAction when the control
    ''' gives no code for this resource, and UserAbort when the early-renewal check stops it.
    ''' Otherwise it returns Success or NoSuccess, depending on the serial prompt for upgrades and
    ''' on the InstallLicense result.
    ''' </summary>
    Private Function DoInstall(ByVal resourceName As String) As InstallStates
        Dim sb As New Text.StringBuilder
        Dim installRes As Desaware.MachineLicense40.InstallErrorResults
        Dim serial As String = ""
        Dim previouslyInstalled As Boolean = False
        Dim res As DialogResult



        m_SuccessMessage = ""
        ClientLicense1.ResourceName = resourceName
        CodeEntryControl.License = ClientLicense1

        ' This check comes after the control is bound to this resource. That ordering lets the
        ' chain in btnInstalla_Click use NoAction to skip resources.
        If CodeEntryControl.InstallCode = "" Then
            Return InstallStates.NoAction
        End If

        ClientLicense1.LicenseFilePath = License.LicensePath(ClientLicense1.ApplicationName)
        ' Refreshes ClientLicense1.Licensed for this resource before the renewal check below reads
        ' it.
        ClientLicense1.VerifyLicense(False)

        ' ************************************************************************************
        ' Le licenze di rinnovo possono esere attivate solo quando il modulo è in scadenza
        ' oppure scaduto. 
        ' ************************************************************************************
        If ClientLicense1.Licensed OrElse ClientLicense1.ResourceName = My.Resources.LanterexRinnovo OrElse ClientLicense1.ResourceName = My.Resources.LanterexRinnovoBiennale Then
            ' Only the global License.State decides. Expiring asks with OK/Cancel, and Cancel is
            ' the default button. Active always stops with an information box. Any other state
            ' falls through to installation. UserAbort ends the chain in btnInstalla_Click,
            ' because it is not NoAction, and ManageInstall does nothing for it.
            Select Case License.State
                Case License.LicenseStates.Expiring
                    res = MessageBox.Show("Il modulo che si sta tentando di registrare rinnoverebbe la licenza a partire" & _
                                                " da oggi. Manca poco alla scadenza della licenza, tuttavia" & _
                                                " si potrebbe attenderne la naturale scadenza prima di" & _
                                                " rinnovarla. In questo modo si sfrutterebbe al meglio la" & _
                                                " durata della licenza. Se si desidera rinviare l'attivazione della nuova licenza premere Annulla; se si vuole procedere ugualmente premere OK.", _
                                                                                            "Rinnovo licenza anticipato", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                    If res = DialogResult.Cancel Then
                        Return InstallStates.UserAbort
                    End If


                Case License.LicenseStates.Active
                    MessageBox.Show("Il modulo che si sta tentando di registrare rinnoverebbe la licenza a partire" & _
                                                 " da oggi. Poichè la licenza già in uso è ancora valida consigliamo," & _
                                                 " prima di rinnovarla, di attenderne la sua scadenza naturale. In" & _
                                                 " questo modo si sfrutterà al meglio la durata della licenza.", _
                                                 "Rinnovo licenza anticipato", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return InstallStates.UserAbort
            End Select


        End If

        ' From here on previouslyInstalled works as a "go on with installation" flag. It starts
        ' True, so resources that are not upgrades go straight to InstallLicense.
        previouslyInstalled = True

        ' Upgrade resources need the older serial. An empty result, including a cancelled dialog,
        ' shows a message and skips installation, which gives NoSuccess. For other resources
        ' serial stays empty, so RegInfo adds no serial entry.
        If ClientLicense1.ResourceName.IndexOf("Upgrade") <> -1 Then
            serial = GetA3Serial()
            If Not String.IsNullOrEmpty(serial) Then
                previouslyInstalled = True
            Else
                MessageBox.Show(My.Resources.OldSerialNumberNotFound, My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed)
                previouslyInstalled = False
            End If

        End If

        If previouslyInstalled Then
            Cursor = Cursors.WaitCursor
            ClientLicense1.CustomData = RegInfo(serial)
            ' Installs in Modify mode, with the current edit fields stored as custom data.
            installRes = ClientLicense1.InstallLicense(CodeEntryControl.InstallCode, Desaware.MachineLicense40.InstallationModes.Modify)
            Cursor = Cursors.Arrow
            If installRes = Desaware.MachineLicense40.InstallErrorResults.NoError OrElse installRes = CType(1, Desaware.MachineLicense40.InstallErrorResults) Then
                MessageBox.Show(My.Resources.ActivationSuccess, My.Application.Info.ProductName & " - " & My.Resources.ActivationSuccess, MessageBoxButtons.OK, MessageBoxIcon.Information)
                previouslyInstalled = True

            ElseIf installRes = Desaware.MachineLicense40.InstallErrorResults.UserAbort OrElse installRes = Desaware.MachineLicense40.InstallErrorResults.ServerConnectionFailed Then

                Select Case ClientLicense1.ApplicationName
                    Case My.Resources.LanterexRinnovo, My.Resources.LanterexRinnovoBiennale
                        MessageBox.Show(My.Resources.TemporaryRinnovoActivated, My.Application.Info.ProductName & " - " & My.Resources.ActivationSuccess, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Case Else
                        MessageBox.Show(My.Resources.TemporaryActivationSucceded, My.Application.Info.ProductName & " - " & My.Resources.ActivationSuccess, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Select
                previouslyInstalled = True
            ElseIf installRes = Desaware.MachineLicense40.InstallErrorResults.CodeReuseProhibited Then
                MessageBox.Show(My.Resources.CodeReuseBlocked, My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return InstallStates.NoSuccess

            Else
                MessageBox.Show(My.Resources.ErrorDuringInstallation & ": " & ClientLicense1.GetResultDescription(installRes), My.Application.Info.ProductName & " - " & My.Resources.ActivationFailed, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                previouslyInstalled = False
            End If
        End If

        If previouslyInstalled Then
            Return InstallStates.Success
        Else
            Return InstallStates.NoSuccess
        End If

    End Function


    ''' <summary>
    ''' Checks the registration fields in a fixed order and stops at the first failure, after a
    ''' beep, a warning and focus on the field. Required fields are editAzienda, editTelefono,
    ''' editEmail (non-blank and matching ValidateEmail) and editPartitaIVA. The reseller fields are
    ''' also required and checked unless demo is True.
    ''' </summary>
    Private Function ValidateData(Optional ByVal demo As Boolean = False) As Boolean
        ' Unbinds the code control before any validation, the same way ManageInstall does after an
        ' attempt.
        CodeEntryControl.License = Nothing

        If String.IsNullOrEmpty(editAzienda.Text.Trim()) Then
            Beep()
            MessageBox.Show(My.Resources.FieldMissingAzienda, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editAzienda.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(editTelefono.Text.Trim()) Then
            Beep()
            MessageBox.Show(My.Resources.FieldMissingTelefono, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editTelefono.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(editEmail.Text.Trim()) Then
            Beep()
            MessageBox.Show(My.Resources.FieldMissingEmail, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editEmail.Focus()
            Return False
        End If

        ' The untrimmed text is passed here, so a blank check on trimmed text can pass while
        ' surrounding spaces still fail the anchored pattern.
        If Not ValidateEmail(editEmail.Text) Then
            Beep()
            MessageBox.Show(My.Resources.EmailValidationFailed, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editEmail.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(editPartitaIVA.Text.Trim()) Then
            Beep()
            MessageBox.Show(My.Resources.FieldMissingPartitaIVA, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editPartitaIVA.Focus()
            Return False
        End If

        If Not demo AndAlso String.IsNullOrEmpty(editRivenditore.Text.Trim()) Then
            Beep()
            MessageBox.Show(My.Resources.FieldMissingRivenditore, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editRivenditore.Focus()
            Return False
        End If

        If Not demo AndAlso String.IsNullOrEmpty(editPartitaIVARivenditore.Text.Trim()) Then
            Beep()
            MessageBox.Show(My.Resources.FieldMissingPartitaIVARivenditore, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editPartitaIVARivenditore.Focus()
            Return False
        End If

        ' The value passes if either PartitaIva check accepts it, so a value that fails
        ' ControllaPartitaIVA can still be valid through ControllaCodiceFiscale.
        If Not PartitaIva.ControllaPartitaIVA(editPartitaIVA.Text) AndAlso Not PartitaIva.ControllaCodiceFiscale(editPartitaIVA.Text, True) Then
            Beep()
            MessageBox.Show(My.Resources.BadPartitaIva, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editPartitaIVA.Focus()
            Return False
        End If

        ' In demo mode the reseller number is not checked at all, in line with the blank checks
        ' above being skipped.
        If Not demo AndAlso Not PartitaIva.ControllaPartitaIVA(editPartitaIVARivenditore.Text) AndAlso Not PartitaIva.ControllaCodiceFiscale(editPartitaIVARivenditore.Text, True) Then
            Beep()
            MessageBox.Show(My.Resources.BadPartitaIva, My.Resources.ValidateError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editPartitaIVARivenditore.Focus()
            Return False
        End If

        Return True
    End Function

    Private Function ValidateEmail(ByVal emailAddress As String) As Boolean
        If Not String.IsNullOrEmpty(emailAddress) Then
            ' check for valid / Not valid email 
            If System.Text.RegularExpressions.Regex.Match(emailAddress, "^[A-Z0-9._%+-]+@[A-Z0-9.-]+\.[A-Z]{2,4}$", System.Text.RegularExpressions.RegexOptions.IgnoreCase).Success Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Defines the m_Table columns, fills them through ShowLicenseTable, binds the grid and styles
    ''' it. RetrieveStructure builds the grid columns from the table, so the column names used below
    ''' must match the table's columns. Giorni, InstallationDate, ModuleExpirationDate and
    ''' DeleteLicense start hidden, and btnDettagli_Click toggles them together.
    ''' </summary>
    Private Sub InitializeGrid()
        m_Table = New DataTable

        With m_Table.Columns
            .Add("Modulo", GetType(String))
            .Add("Licenza", GetType(String))
            .Add("InstallationSerial", GetType(String))
            .Add("Deferred", GetType(Boolean))
            .Add("ExpirationDate", GetType(DateTime))
            .Add("InstallationDate", GetType(DateTime))
            .Add("ModuleExpirationDate", GetType(DateTime))
            .Add("Giorni", GetType(Integer))
            .Add("DeleteLicense", GetType(Boolean))
        End With

        ShowLicenseTable()

        With gridModuli
            .DataSource = m_Table
            .RetrieveStructure()
            .RootTable.Columns("Modulo").AutoSize()
            .RootTable.Columns("Licenza").AutoSize()
            With .RootTable.Columns("Deferred")
                .Caption = "Da attivare"
                .AutoSize()
            End With
            With .RootTable.Columns("ExpirationDate")
                .Caption = "Scadenza"
                .TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
            End With
            With .RootTable.Columns("InstallationDate")
                .Caption = "Installato"
                .TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Visible = False
            End With
            With .RootTable.Columns("InstallationSerial")
                .Caption = "Numero di serie"
                .TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
                .AutoSize()
                .Visible = True
            End With
            With .RootTable.Columns("ModuleExpirationDate")
                .Caption = "Scadenza Modulo"
                .TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Visible = False
            End With
            With .RootTable.Columns("Giorni")
                .TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                .Visible = False
            End With
            With .RootTable.Columns("DeleteLicense")
                .Caption = "Rimuovibile"
                ' Shows a "Rimuovi" drop-down button while the pointer is over the cell.
                ' gridModuli_SelectionChanged turns the button on or off for each row, and
                ' gridModuli_ColumnButtonClick handles the click.
                .ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.CurrentCellOvered
                .ButtonStyle = Janus.Windows.GridEX.ButtonStyle.DropDownList
                .ButtonText = "Rimuovi"
                .Visible = False
                .AutoSize()
            End With

            Dim fc1 As Janus.Windows.GridEX.GridEXFormatCondition
            ' Rows whose license is still deferred are drawn in red.
            fc1 = New Janus.Windows.GridEX.GridEXFormatCondition(.RootTable.Columns("Deferred"), Janus.Windows.GridEX.ConditionOperator.Equal, True)
            fc1.FormatStyle.ForeColor = Color.Red
            .RootTable.FormatConditions.Add(fc1)

            .HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
            .RootTable.TableHeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            ' Sorting Deferred descending puts True rows first. Within each group, the latest
            ' expiration date comes first.
            .RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.RootTable.Columns("Deferred"), Janus.Windows.GridEX.SortOrder.Descending))
            .RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.RootTable.Columns("ExpirationDate"), Janus.Windows.GridEX.SortOrder.Descending))
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds m_Table with one row per module in License.Modules. Callers must run License.Verify
    ''' first if they want the current state.
    ''' </summary>
    Private Sub ShowLicenseTable()
        Dim row As DataRow
        m_Table.Clear()

        For Each module1 As ApplicationModule In License.Modules.Values
            row = m_Table.NewRow

            row("Modulo") = module1.Name
            row("InstallationDate") = module1.InstallDate
            row("ModuleExpirationDate") = module1.ExpirationDate
            row("Giorni") = module1.DaysRemaining
            row("Deferred") = module1.DeferredLicense
            ' When a module has no serial, the cell stays DBNull and shows blank.
            If module1.InstallationSerial IsNot Nothing Then row("InstallationSerial") = module1.InstallationSerial.ToUpper
            Select Case module1.State
                ' For the listed states the module's own description is shown. Any other state
                ' shows the global license text instead, active or expired according to
                ' License.Active. Both branches take the expiration date from the module.
                Case Lanterex.Licensing.ModuleState.TempLicenseActive, Lanterex.Licensing.ModuleState.TempLicenseExpired, Lanterex.Licensing.ModuleState.LicenseActive, Lanterex.Licensing.ModuleState.LicenseExpired, Lanterex.Licensing.ModuleState.DemoVersion, Lanterex.Licensing.ModuleState.DemoExpired, Lanterex.Licensing.ModuleState.DemoNoInternet
                    row("Licenza") = module1.StateDescription
                    row("ExpirationDate") = module1.ExpirationDate
                Case Else
                    If License.Active Then
                        row("Licenza") = My.Resources.LicenseActiveModuleState
                    Else
                        row("Licenza") = My.Resources.LicenseExpiredModuleState
                    End If
                    row("ExpirationDate") = module1.ExpirationDate
            End Select
            ' Only a module with a serial whose license is not deferred can be removed.
            ' gridModuli_SelectionChanged reads this flag to show or hide the remove button.
            If Not module1.DeferredLicense AndAlso module1.InstallationSerial IsNot Nothing Then
                row("DeleteLicense") = True
            Else
                row("DeleteLicense") = False
            End If
            m_Table.Rows.Add(row)
        Next

    End Sub

    ''' <summary>
    ''' Copies the global license summary (active flag, expiration, time left, status) into the
    ''' read-only fields on the form.
    ''' </summary>
    Private Sub ShowLicenseData()
        If License.Active Then
            editAttiva.Text = My.Resources.Yes
        Else
            editAttiva.Text = My.Resources.No
        End If
        editScadenza.Text = License.ExpirationDate.ToShortDateString
        editGiorni.Text = License.TimeLeft
        editStato.Text = License.StatusMessage
    End Sub

    ''' <summary>
    ''' Asks for the older serial in a modal dialog. Any result other than OK gives an empty string,
    ''' which DoInstall treats as "serial not found".
    ''' </summary>
    Private Function GetA3Serial() As String
        Dim win As NumeroSerieA3Form = New NumeroSerieA3Form
        If win.ShowDialog() = DialogResult.OK Then
            Return win.Serial
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' This returns True if the "Nome" value exists under either the Lanterex or the Lanterex3 key, in
    ''' either the native or the Wow6432Node registry view.
    ''' </summary>
    Private Function VerifyA3Installation() As Boolean
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Ixsalia Software\Lanterex", "Nome", Nothing) Is Nothing AndAlso My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Wow6432Node\Ixsalia Software\Lanterex", "Nome", Nothing) Is Nothing Then
            If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Ixsalia Software\Lanterex3", "Nome", Nothing) Is Nothing AndAlso My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Wow6432Node\Ixsalia Software\Lanterex3", "Nome", Nothing) Is Nothing Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Flips each detail column on its own. They stay in step because InitializeGrid starts all
    ''' four hidden.
    ''' </summary>
    Private Sub btnDettagli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDettagli.Click
        With gridModuli.RootTable
            .Columns("Giorni").Visible = Not .Columns("Giorni").Visible
            .Columns("InstallationDate").Visible = Not .Columns("InstallationDate").Visible
            .Columns("ModuleExpirationDate").Visible = Not .Columns("ModuleExpirationDate").Visible
            .Columns("DeleteLicense").Visible = Not .Columns("DeleteLicense").Visible
        End With
    End Sub

    ''' <summary>
    ''' Removes the license file of the current grid row, not of the column argument. The plain
    ''' module path is tried first, then the path with "Upgrade" appended. Nothing is deleted unless
    ''' the user confirms and the file exists. The grid is not refreshed afterwards; the user is
    ''' told to restart instead.
    ''' </summary>
    Private Sub gridModuli_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gridModuli.ColumnButtonClick
        Dim row As Janus.Windows.GridEX.GridEXRow
        Dim moduleName As String
        Dim licenseFilePath As String
        row = gridModuli.GetRow

        If row Is Nothing Then Exit Sub

        moduleName = row.Cells("Modulo").Value.ToString
        licenseFilePath = License.LicensePath(moduleName)
        If Not IO.File.Exists(licenseFilePath) Then
            licenseFilePath = License.LicensePath(moduleName & "Upgrade")
        End If


        If MessageBox.Show(My.Resources.DeleteLicenseConfirm, "ATTENZIONE!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            If IO.File.Exists(licenseFilePath) Then
                IO.File.Delete(licenseFilePath)
                MessageBox.Show(My.Resources.DeleteLicenseReboot, "Chiusura programma", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub gridModuli_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gridModuli.FormattingRow
        ' The VB literal #12:00:00 AM# is the default Date value (year 1, midnight). Dates left
        ' unset on a module therefore show as an empty cell rather than that date.
        If CDate(e.Row.Cells("ExpirationDate").Value) = #12:00:00 AM# Then
            e.Row.Cells("ExpirationDate").Text = ""
        End If

        If CDate(e.Row.Cells("ModuleExpirationDate").Value) = #12:00:00 AM# Then
            e.Row.Cells("ModuleExpirationDate").Text = ""
        End If

        If CDate(e.Row.Cells("InstallationDate").Value) = #12:00:00 AM# Then
            e.Row.Cells("InstallationDate").Text = ""
        End If
    End Sub

    Private Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick
        ' Dispatches the command bar: the Posta command exports, Import imports, and Internet
        ' checks licenses again.
        Select Case e.Command.Key
            Case Posta.Key
                ExportLicenses()
            Case Email.Key
            Case Import.Key
                ImportLicenses()
            Case Internet.Key
                VerifyLicenses()
        End Select
    End Sub

    Private Sub tabLicenze_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabLicenze.SelectedTabChanged
        ' The code entry control is visible only on the activation tab. There it is moved to a
        ' fixed spot, brought in front of the other controls and given focus.
        If tabLicenze.SelectedTab Is tabModuli Then
            gridModuli.Select()
            CodeEntryControl.Visible = False
        ElseIf tabLicenze.SelectedTab Is tabAttivazione Then
            CodeEntryControl.Location = New Point(20, 50)
            CodeEntryControl.BringToFront()
            CodeEntryControl.Visible = True
            CodeEntryControl.Select()
            CodeEntryControl.Focus()
        End If
    End Sub

    Private Sub CodeEntryControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CodeEntryControl.Leave
        ' Leaving the code entry always moves focus to editAzienda, the first field that
        ' ValidateData checks.
        editAzienda.Focus()
    End Sub

    Private Sub VerifyLicenses()
        ' License.Verify runs first so that both displays show the state it has just refreshed.
        Cursor.Current = Cursors.WaitCursor
        License.Verify()
        ShowLicenseTable()
        ShowLicenseData()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ImportLicenses()
        FolderBrowserDialog.Description = My.Resources.SelectImportLicensePath
        If FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim importedFiles As Integer
            importedFiles = ImportSignedLicenseFiles(FolderBrowserDialog.SelectedPath)
            ' The license state is refreshed only when at least one file was imported. Otherwise
            ' ImportSignedLicenseFiles has already reported the missing files.
            If importedFiles > 0 Then
                MessageBox.Show(String.Format(My.Resources.LicensesImported, importedFiles.ToString), _
                                My.Resources.LicensesImportExportDialogTitle, _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Cursor.Current = Cursors.WaitCursor
                License.Verify()
                ShowLicenseData()
                ShowLicenseTable()
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' With no path given, the overload below asks for a folder.
    ''' </summary>
    Private Function ExportLicenses() As Collections.Specialized.StringCollection
        Return ExportLicenses("")
    End Function

    Private Function ExportLicenses(ByVal destinationPath As String) As Collections.Specialized.StringCollection
        If destinationPath = "" Then
            FolderBrowserDialog.Description = My.Resources.SelectExportLicensePath
            If FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                destinationPath = FolderBrowserDialog.SelectedPath
            End If
        End If

        Dim files As Collections.Specialized.StringCollection = ExportTempLicenseFiles(destinationPath)
        Dim exportedFiles As Integer = files.Count
        ' Builds the report from a header with the file count and folder, one "-- name" line per
        ' exported file and a closing text, using Chr(10) as the line break. For example, two
        ' exported files give the header, two lines and the footer.
        Dim msg As String = String.Format(My.Resources.LicensesExported1, exportedFiles.ToString, destinationPath) + Chr(10)
        For Each file As String In files
            msg &= "-- " & IO.Path.GetFileName(file) & Chr(10)
        Next
        msg &= My.Resources.LicensesExported2
        MessageBox.Show(msg, _
                        My.Resources.LicensesImportExportDialogTitle, _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return files
    End Function

    ''' <summary>
    ''' Copies the license file of each module that holds a temporary license, active or expired,
    ''' into destinationPath. The copy is named Name.dlsc, or NameUpgrade.dlsc when only the Upgrade
    ''' license exists, which is the naming ImportSignedLicenseFiles looks for. A failed copy shows
    ''' a warning and leaves that file out of the returned list.
    ''' </summary>
    Private Function ExportTempLicenseFiles(ByVal destinationPath As String) As Collections.Specialized.StringCollection
        Dim exportedFiles As Collections.Specialized.StringCollection = New Collections.Specialized.StringCollection
        Cursor.Current = Cursors.WaitCursor
        For Each module1 As ApplicationModule In License.Modules.Values
            If module1.State = Lanterex.Licensing.ModuleState.TempLicenseActive OrElse module1.State = Lanterex.Licensing.ModuleState.TempLicenseExpired Then
                Dim licenseFilename As String
                Dim upgradeLicense As Boolean = False
                licenseFilename = License.LicensePath(module1.Name)
                If Not IO.File.Exists(licenseFilename) Then
                    licenseFilename = License.LicensePath(module1.Name & "Upgrade")
                    If Not IO.File.Exists(licenseFilename) Then
                        ' A temporary module whose license file is missing under both names raises
                        ' an ApplicationException. It is not caught here or in ExportLicenses.
                        Throw New ApplicationException("Licenza temporanea non trovata.")
                    Else
                        upgradeLicense = True
                    End If
                End If

                Dim destinationFilePath As String
                If upgradeLicense Then
                    destinationFilePath = IO.Path.Combine(destinationPath, module1.Name & "Upgrade.dlsc")
                Else
                    destinationFilePath = IO.Path.Combine(destinationPath, module1.Name & ".dlsc")
                End If

                Try
                    ' Overwrites any file already at the destination.
                    IO.File.Copy(licenseFilename, destinationFilePath, True)
                    exportedFiles.Add(destinationFilePath)
                Catch ex As Exception
                    Beep()
                    MessageBox.Show(My.Resources.ErrorCopyingFiles, My.Resources.LicensesImportExportDialogTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Try
            End If
        Next
        Cursor.Current = Cursors.Default
        Return exportedFiles
    End Function

    ''' <summary>
    ''' Moves signed .dlsc files from importPath back into place for every module with a temporary
    ''' license. Name.dlsc goes to the plain license path, and otherwise NameUpgrade.dlsc goes to
    ''' the Upgrade path. Each source is deleted after it is copied, and the return value counts the
    ''' successful moves. Example: modules A and B are temporary and the folder holds only A.dlsc.
    ''' The result is 1, and the warning lists the missing BUpgrade.dlsc path, because the fallback
    ''' name is the one recorded.
    ''' </summary>
    Private Function ImportSignedLicenseFiles(ByVal importPath As String) As Integer
        Dim errorList As Collections.Specialized.StringCollection = New Collections.Specialized.StringCollection
        Dim importedFiles As Integer
        Cursor.Current = Cursors.WaitCursor
        For Each module1 As ApplicationModule In License.Modules.Values
            If module1.State = Lanterex.Licensing.ModuleState.TempLicenseActive OrElse module1.State = Lanterex.Licensing.ModuleState.TempLicenseExpired Then
                Dim upgradeLicense As Boolean = False
                Dim installationFilename As String
                Dim sourceFile As String
                installationFilename = IO.Path.Combine(importPath, module1.Name & ".dlsc")
                If Not IO.File.Exists(installationFilename) Then
                    sourceFile = IO.Path.Combine(importPath, module1.Name & "Upgrade.dlsc")
                    upgradeLicense = True
                Else
                    sourceFile = installationFilename
                End If

                Dim licenseFile As String
                If upgradeLicense Then
                    licenseFile = License.LicensePath(module1.Name & "Upgrade")
                Else
                    licenseFile = License.LicensePath(module1.Name)
                End If

                If IO.File.Exists(sourceFile) Then
                    Try
                        ' The source is deleted only after the copy succeeds. If either step
                        ' throws, the count is not raised and a warning is shown.
                        IO.File.Copy(sourceFile, licenseFile, True)
                        IO.File.Delete(sourceFile)
                        importedFiles += 1
                    Catch ex As Exception
                        Beep()
                        MessageBox.Show(My.Resources.ErrorCopyingFiles, My.Resources.LicensesImportExportDialogTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                Else
                    errorList.Add(sourceFile)
                End If
            End If

        Next
        ' All missing files are reported in one warning, one path per line, after the whole loop
        ' has run.
        If errorList.Count > 0 Then
            Beep()
            Dim msg As String = My.Resources.ImportLicenseFilesNotFound & Chr(10) & Chr(10)
            For Each filename As String In errorList
                msg &= filename & Chr(10)
            Next
            MessageBox.Show(msg, My.Resources.LicensesImportExportDialogTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        Cursor.Current = Cursors.Default
        Return importedFiles
    End Function

    ''' <summary>
    ''' ButtonStyle is a setting of the whole column, so it is reset at every selection change to
    ''' match the DeleteLicense flag of the newly selected row.
    ''' </summary>
    Private Sub gridModuli_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridModuli.SelectionChanged
        Dim row As Janus.Windows.GridEX.GridEXRow
        row = gridModuli.GetRow
        If row IsNot Nothing Then
            If CBool(row.Cells("DeleteLicense").Value) Then
                gridModuli.RootTable.Columns("DeleteLicense").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.DropDownList
            Else
                gridModuli.RootTable.Columns("DeleteLicense").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.NoButton
            End If
        End If
    End Sub

    ''' <summary>
    ''' Demo requests need an empty code and an inactive license, and they use validation in demo
    ''' mode. After confirmation the reseller fields are cleared, so RegInfo stores no reseller data
    ''' with the demo. The demo is always installed for the Professional module, and its result goes
    ''' through ManageInstall like a normal activation.
    ''' </summary>
    Private Sub DoDemo()
        If String.IsNullOrEmpty(CodeEntryControl.InstallCode) Then
            If Not License.Active Then
                If ValidateData(True) Then
                    If MessageBox.Show(My.Resources.RequestDemoLicense, "Richiesta demo", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                        ' Non richieidamo rivenditore e piva rivenditore per la DEMO
                        editRivenditore.Clear()
                        editPartitaIVARivenditore.Clear()

                        Dim result As InstallStates
                        result = DoDemoInstall(License.Modules(ApplicationModulesList.Professional).Name)
                        ManageInstall(result)
                        ' Once a demo succeeds, the demo button stays disabled until
                        ' CodeEntryControl_LicenseCodeEntered sets it again.
                        If result = InstallStates.Success Then btnDemo.Enabled = False
                    End If
                End If
            Else
                MessageBox.Show(My.Resources.DemoDisabledLicenseAlreadyActive, My.Resources.ActivationFailed, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show(My.Resources.CantRequestDemo, "Richiesta demo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnContratto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContratto.Click
        Dim win As ShowLicense = New ShowLicense
        win.ShowDialog(Me)
    End Sub

    Private Sub btnDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDemo.Click
        ' Unbinds the control and clears any entered code before DoDemo checks that the code is
        ' empty.
        CodeEntryControl.License = Nothing
        CodeEntryControl.ClearText()
        DoDemo()
    End Sub

    Private Sub CodeEntryControl_LicenseCodeEntered(ByVal Sender As Object, ByVal e As Desaware.MachineLicense40.CodeEntryEventArgs) Handles CodeEntryControl.LicenseCodeEntered
        ' The install button is enabled only when the control reports a code, and the demo button
        ' only when it reports none. The reseller labels follow the install button, because
        ' reseller data is required only for code activations.
        btnInstalla.Enabled = Not CodeEntryControl.InstallCode Is Nothing
        btnDemo.Enabled = CodeEntryControl.InstallCode Is Nothing
        lblRivenditoreObbligatorio.Visible = btnInstalla.Enabled
        lblPivaRivenditoreObbligatoria.Visible = btnInstalla.Enabled
    End Sub
End Class
End Namespace
