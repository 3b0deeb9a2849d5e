' Runs the startup sequence behind the splash screen: license check, optional update notification,
' locating the data folder, then data maintenance, writing each phase to the splash Status so the
' user sees progress. Startup first calls ActivateLicenseEx, which talks to the user through
' message boxes and the License registration dialog and can route them to OrderOnline. Only a
' licensed, non-demo, active installation contacts the update agent. Maintenance progress and
' repair progress events are hooked to the splash screen only while DoMaintenance runs. Any step
' that cannot continue shows a message and ends the process with End.
Imports Lanterex.Data
Imports Lanterex.Licensing
Imports Lanterex.Tools
Imports BrameVan.UpdateService

Namespace My
    Partial Class MyApplication

        ''' <summary>
        ''' Order matters: the license is settled before anything else, because both the update
        ''' check and the expiry text read License state.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            ' The splash is cast to the concrete SplashScreen type to reach its Status and
            ' Scadenza properties.
            Dim spl As SplashScreen = CType(Me.SplashScreen, SplashScreen)

            'licenza
            spl.Status = "Attivazione licenza..."
            ' A False result ends the process at once. This happens when the user cancels
            ' activation, when registration leaves the license inactive, or when ActivateLicenseEx
            ' catches an exception and falls off its end, which yields False.
            If Not ActivateLicenseEx() Then
                End
            End If

            'licenza ok
            If License.Active Then
                ' The placeholders are used out of order: {1} (TimeLeft) comes first and {0} (the
                ' short expiration date) goes in the parentheses.
                spl.Scadenza = String.Format("Licenza valida per {1} ({0}).", License.ExpirationDate.ToShortDateString(), License.TimeLeft)
            Else
                ' This point is reached with an inactive license when ActivateLicenseEx returned
                ' True for an expired demo, an irremovable license or one needing registration.
                ' The user can then only consult the data, and the message names which of these
                ' cases applies.
                If License.State = License.LicenseStates.DemoExpired Then
                    spl.Scadenza = String.Format("Demo scaduta. Consultazione consentita.")
                Else
                    spl.Scadenza = String.Format("Licenza scaduta. Consultazione consentita.")
                End If
            End If

            ' The connection is built before the update check, but it is only tested and enabled
            ' later, in the maintenance phase.
            Dim conn As New Connection() 'determine correct db path

            'update
            If Not License.IsDemoOnly AndAlso License.Active Then
                'update service
                spl.Status = "Verifica aggiornamenti Lanterex..."
                ' Passing /NOUPDATECHECK on the command line, in any letter case, skips the agent
                ' entirely. The Command() string is upper-cased before the search.
                If Not Command().ToUpper().Contains("/NOUPDATECHECK") Then

                    ' Automatically download updates and notify for both Client and Updater form Lanterex
                    Try
                        ' The agent's properties are set before ShowNotifications so the call uses
                        ' them. The installation serial identifies the user, and an empty command
                        ' line is passed on.
                        Agent.WaitOnExit = False
                        Agent.User = License.InstallationSerial
                        Agent.CommandLine = String.Empty
                        Agent.ShowNotifications("Lanterex2007")

                    Catch ex As Exception
                        ' A failed check does not stop startup. The user is told it will be
                        ' retried on the next launch, and execution carries on to maintenance.
                        MessageBox.Show(spl, "Non è stato possibile verificare la disponibilità di aggiornamenti del programma. Verrà fatto un nuovo tentativo al prossimo avvio.", "Controllo aggiornamenti fallito", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Try
                End If
            End If

            ' MAINTENANCE
            spl.Status = "Inizializzazione dati..."
            ' Without a known data path nothing later can work, so the app beeps, warns and
            ' terminates.
            If conn.ConnectionState = ConnectionResult.NoDbPath Then
                Beep()
                MessageBox.Show(SplashScreen, "Impossibile continuare senza conoscere il percorso in cui si trovano gli archivi del programma. L'applicazione verrà terminata.", My.Application.Info.ProductName & ": impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
            Else
                ' The connection is enabled before maintenance because DoMaintenance works on the
                ' data it points to.
                conn.EnableConnection()
            End If

            spl.Status = "Manutenzione in corso. Attendere..."
            Try
                ' Handlers are attached before the call so progress reaches the splash while
                ' maintenance runs. They are detached right after, and an exception skips the
                ' removal, but the process then ends anyway.
                AddHandler GenericTools.DataProvider.MaintenanceProgress, AddressOf MaintenanceProgress
                AddHandler GenericTools.DataProvider.RepairProgress, AddressOf RepairProgress
                ' The splash screen is passed in, presumably so the call has a window for any UI
                ' it shows. Either progress event may fire while it runs.
                GenericTools.DataProvider.DoMaintenance(spl)
                RemoveHandler GenericTools.DataProvider.RepairProgress, AddressOf RepairProgress
                RemoveHandler GenericTools.DataProvider.MaintenanceProgress, AddressOf MaintenanceProgress
            Catch ex As Exception
                ' An IOException wrapped as the inner exception is reported as a missing
                ' Maintenance.xml. Any other failure gets a generic message. In both cases startup
                ' ends.
                If TypeOf ex.InnerException Is System.IO.IOException Then
                    MessageBox.Show(spl, "Non è stato possibile trovare il file Maintenance.xml: impossibile continuare. Se il problema persiste contattare il servizio di assistenza.", "Problema di manutenzione", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show(spl, "Si è verificato un problema durante la manutenzione dei dati. Non è possibile avviare il programma. Se il problema persiste contattare il servizio di assistenza.", "Problema di manutenzione", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                End
            End Try

            spl.Status = "Avvio..."

        End Sub

        ''' <summary>
        ''' Formats maintenance progress for the splash. For example, OverallProgress 40, Update 2
        ''' and UpdatesCount 5 give "Manutenzione in corso... 40% (2/5)".
        ''' </summary>
        Private Sub MaintenanceProgress(sender As Object, e As DataProvider.MaintenanceProgressEventArgs)
            CType(Me.SplashScreen, SplashScreen).Status = String.Format("Manutenzione in corso... {0}% ({1}/{2})", e.OverallProgress, e.Update, e.UpdatesCount)
        End Sub

        ''' <summary>
        ''' Shows only the overall repair percentage, because repair events carry no per-step counts
        ''' here.
        ''' </summary>
        Private Sub RepairProgress(sender As Object, e As DataProvider.RepairProgressEventArgs)
            CType(Me.SplashScreen, SplashScreen).Status = String.Format("Riparazione archivi in corso... {0}%", e.OverallProgress)
        End Sub


#Region "LICENSE"

        ''' <summary>
        ''' Does the same no-path check and enable step as Startup's maintenance phase, but for a
        ''' connection passed in by the caller.
        ''' </summary>
        Private Sub InitializeDataProvider(cn As Connection)

            If cn.ConnectionState = ConnectionResult.NoDbPath Then
                Beep()
                MessageBox.Show(SplashScreen, "Impossibile continuare senza conoscere il percorso in cui si trovano gli archivi del programma. L'applicazione verrà terminata.", My.Application.Info.ProductName & ": impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
                ' End terminates the process, so this Return is never reached.
                Return
            End If

            cn.EnableConnection()

        End Sub

        ''' <summary>
        ''' Works like ActivateLicenseEx but with fewer inactive-state branches. An expired demo
        ''' counts as success only if registration activates the license. An irremovable license
        ''' returns True without offering registration.
        ''' </summary>
        Private Function ActivateLicense() As Boolean
            Try
                Dim Caption As String
                Dim Message As String = String.Empty

                ' Licenza
                Caption = My.Application.Info.ProductName & " - " & My.Resources.LicenseVerification
                If Not License.Active Then
                    ' La licenza NON è attiva
                    If License.State = License.LicenseStates.IrremovableLicense Then
                        ' The state's own StatusMessage is shown rather than a resource string, so
                        ' the wording comes from the License component.
                        MessageBox.Show(SplashScreen, _
                                        License.StatusMessage, Caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Imposta l'ordine on-line
                        OrderOnline()
                        Return True

                    ElseIf License.State = License.LicenseStates.DemoExpired Then
                        MessageBox.Show(SplashScreen, _
                                        License.StatusMessage, Caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Imposta l'ordine on-line
                        OrderOnline()
                        ' Registrazione
                        License.ShowRegistrationDialog(SplashScreen)
                        ' Verifica attivazione
                        If License.Active Then
                            ' Attivata con successo
                            Return True
                        Else
                            ' The demo stayed expired after the registration dialog, so the caller
                            ' is told to stop.
                            Return False
                        End If

                    Else
                        ' Richiede subito un dongle o un seriale
                        If MessageBox.Show(SplashScreen, _
                                           My.Resources.LicenseRequired, _
                                           Caption, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = DialogResult.OK Then
                            ' Mostra la finestra di registrazione e attivazione licenza
                            License.ShowRegistrationDialog(SplashScreen)
                            If License.Active Then
                                ' Attivata con successo
                                Return True
                            Else
                                ' Imposta l'ordine on-line
                                OrderOnline()
                                Return False
                            End If
                        Else
                            ' L'utente ha rinunciato ad attivare il prodotto
                            MessageBox.Show(SplashScreen, _
                                            My.Resources.LicenseRequiredCancelled, _
                                            Caption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return False
                        End If
                    End If
                Else

                    'la licenza è attiva!
                    If License.State = License.LicenseStates.InvalidInstallationSerial Then
                        'titolare licenza non valido, notify user!
                        MessageBox.Show(SplashScreen, _
                                          License.StatusMessage, My.Application.Info.ProductName & " - " & _
                                          My.Resources.LicenseVerification, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        OrderOnline()
                    ElseIf License.State = License.LicenseStates.ModuleSubscriptionNeeded Then
                        ' Modulo LanterexWeb
                        If MessageBox.Show(SplashScreen, My.Resources.LicenseModuleSubscriptionNeededWarning, My.Application.Info.ProductName & " - " & My.Resources.LicenseVerification, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                            License.ShowStatusDialog(SplashScreen)
                        End If
                        OrderOnline()
                    End If

                End If

                ' An active license always returns True, even after a warning about an invalid
                ' holder or a missing module subscription.
                Return True

            Catch ex As Exception
                ' After the message, the function ends without a Return and so yields False.
                MessageBox.Show("ActivateLicense:" & ex.Message)
            End Try
        End Function

        ''' <summary>
        ''' Decides whether startup may go on, returning True to continue and False to stop. An
        ''' inactive license is sorted by State. Some states allow consultation, a NotActive key
        ''' must be registered, and any other state asks the user to register or cancel.
        ''' </summary>
        Private Function ActivateLicenseEx() As Boolean

            Try

                Dim Caption As String
                Dim Message As String = String.Empty

                ' Licenza
                Caption = My.Application.Info.ProductName & " - " & My.Resources.LicenseVerification
                If Not License.Active Then
                    ' La licenza NON è attiva
                    Select Case License.State
                        ' These three states return True even if registration fails. Startup then
                        ' continues in consultation mode and shows an expired message in place of
                        ' a validity date.
                        Case License.LicenseStates.IrremovableLicense, _
                                License.LicenseStates.NeedsRegistration, _
                                License.LicenseStates.DemoExpired

                            ' Demo scaduta è scaduta o dongle scaduto
                            MessageBox.Show(SplashScreen, _
                                            License.StatusMessage, Caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            ' Imposta l'ordine on-line
                            OrderOnline()

                            ' Registrazione
                            License.ShowRegistrationDialog(SplashScreen)
                            ' The result does not depend on License.Active after the dialog.
                            Return True

                        ' Here registration is required to continue. If it fails,
                        ' OrderOnline(True) shows the no-license-activated text instead of the
                        ' order prompt.
                        Case License.LicenseStates.NotActive
                            ' Titolare non specificato (chiavetta non autorizzata)
                            License.ShowRegistrationDialog(SplashScreen)
                            If License.Active Then
                                ' Attivata con successo
                                Return True
                            Else
                                ' Imposta l'ordine on-line
                                OrderOnline(True)
                                Return False
                            End If

                        ' This covers every other inactive state. Cancel at the first prompt stops
                        ' startup after an explanatory message, and OK opens registration, which
                        ' must succeed.
                        Case Else
                            ' Richiede subito un dongle o un seriale
                            If MessageBox.Show(SplashScreen, _
                                               My.Resources.LicenseRequired, _
                                               Caption, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = DialogResult.OK Then
                                ' Mostra la finestra di registrazione e attivazione licenza
                                License.ShowRegistrationDialog(SplashScreen)
                                If License.Active Then
                                    ' Attivata con successo
                                    Return True
                                Else
                                    ' Imposta l'ordine on-line
                                    OrderOnline()
                                    Return False
                                End If
                            Else
                                ' L'utente ha rinunciato ad attivare il prodotto
                                MessageBox.Show(SplashScreen, _
                                                My.Resources.LicenseRequiredCancelled, _
                                                Caption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Return False
                            End If

                    End Select

                Else
                    ' licenza attiva

                    If License.State = License.LicenseStates.InvalidInstallationSerial Then
                        'titolare licenza non valido, notify user!
                        MessageBox.Show(SplashScreen, _
                                          License.StatusMessage, My.Application.Info.ProductName & " - " & _
                                          My.Resources.LicenseVerification, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        OrderOnline()
                    ElseIf License.State = License.LicenseStates.ModuleSubscriptionNeeded Then
                        ' Modulo LanterexWeb
                        If MessageBox.Show(SplashScreen, My.Resources.LicenseModuleSubscriptionNeededWarning, My.Application.Info.ProductName & " - " & My.Resources.LicenseVerification, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                            License.ShowStatusDialog(SplashScreen)
                        End If
                        OrderOnline()
                    End If

                End If

                ' An active license continues in every case. The InvalidInstallationSerial and
                ' ModuleSubscriptionNeeded states only add warnings, with the status dialog
                ' offered for the latter.
                Return True

            Catch ex As Exception
                ' An exception shows its message, then the function ends without a Return and
                ' yields False, which makes Startup terminate.
                MessageBox.Show("ActivateLicense:" & ex.Message)
            End Try
        End Function

        ''' <summary>
        ''' Offers to open the order page. NoLicenseActivated only changes the prompt text, with the
        ''' NoLicenseActivated resource used when True and OrderOnline otherwise. The same resource
        ''' URL opens on Yes in both cases.
        ''' </summary>
        Private Sub OrderOnline(Optional NoLicenseActivated As Boolean = False)
            Dim message As String = ""
            If NoLicenseActivated Then
                message = My.Resources.NoLicenseActivated
            Else
                message = My.Resources.OrderOnline
            End If
            If MessageBox.Show(SplashScreen, message, My.Resources.OrderOnlineCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Process.Start on a URL string hands it to the system's default handler. The call
                ' returns immediately, so startup does not wait on the browser.
                System.Diagnostics.Process.Start(My.Resources.OrderAferDemoUrl)
            End If
        End Sub

#End Region

    End Class


End Namespace
