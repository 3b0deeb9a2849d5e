Imports System.Windows.Forms
Imports BrameVan.UpdateService.WebService

Namespace UpdateService

    ''' <summary>
    ''' The update agent: asks the update service (part 008's client, whose address is its
    ''' UpdateService_UpdateService_UpdateService setting) whether a newer version of a program is
    ''' out, tells the user through a notification balloon, and keeps the network status that the
    ''' main window's status bar shows.
    ''' </summary>
    Public NotInheritable Class Agent

        Public Enum AgentMode
            Check
            Silent
        End Enum

        Public Enum AgentNetworkStatus
            Unknown
            Online
            Offline
            Unavailable
        End Enum

        Private Shared mStatus As AgentNetworkStatus = AgentNetworkStatus.Unknown
        Private Shared mStatusMessage As String = "Stato della connessione al servizio aggiornamenti non ancora verificato."
        Private Shared mNotifyIcon As NotifyIcon

        Public Shared Event NeworkStatusChanged()

        Public Shared Property WaitOnExit As Boolean
        Public Shared Property User As String
        Public Shared Property CommandLine As String
        Public Shared Property Mode As AgentMode = AgentMode.Check
        Public Shared Property ApplicationId As String
        Public Shared Property CurrentApplicationVersion As Version

        Public Shared ReadOnly Property NetworkStatus As AgentNetworkStatus
            Get
                Return mStatus
            End Get
        End Property

        Public Shared ReadOnly Property NetworkStatusMessage As String
            Get
                Return mStatusMessage
            End Get
        End Property

        ''' <summary>
        ''' Checks the service for an update of applicationId newer than the running program and
        ''' shows it in a balloon. A service that can't be reached sets the offline state and the
        ''' error goes on to the caller.
        ''' </summary>
        Public Shared Sub ShowNotifications(ByVal applicationId As String)
            Dim patch As PatchInfo
            Try
                Dim service As New WebService.UpdateService()
                patch = service.GetUpdate(applicationId, CurrentVersion(), User)
            Catch ex As System.Web.Services.Protocols.SoapException
                SetStatus(AgentNetworkStatus.Unavailable, "Il servizio aggiornamenti non è disponibile: " & ex.Message)
                Throw
            Catch ex As Exception
                SetStatus(AgentNetworkStatus.Offline, "Il servizio aggiornamenti non è raggiungibile: " & ex.Message)
                Throw
            End Try

            If patch Is Nothing OrElse Not patch.Enabled Then
                SetStatus(AgentNetworkStatus.Online, "Servizio aggiornamenti raggiungibile. Nessun aggiornamento disponibile.")
                Return
            End If
            Dim text As String = String.Format("È disponibile l'aggiornamento {0} ({1}). {2}", patch.UpdateName, VersionText(patch.Version), patch.Message)
            SetStatus(AgentNetworkStatus.Online, "Servizio aggiornamenti raggiungibile. " & text)
            Try
                If mNotifyIcon Is Nothing Then
                    mNotifyIcon = New NotifyIcon() With {.Icon = System.Drawing.SystemIcons.Information}
                    ' The icon lives as long as the program and is removed on the UI thread when it
                    ' exits, never by the finalizer thread.
                    GC.SuppressFinalize(mNotifyIcon)
                    AddHandler Application.ApplicationExit, Sub() mNotifyIcon.Dispose()
                End If
                mNotifyIcon.Text = "Aggiornamento disponibile"
                mNotifyIcon.BalloonTipTitle = If(patch.ApplicationName, applicationId)
                mNotifyIcon.BalloonTipText = text
                mNotifyIcon.Visible = True
                mNotifyIcon.ShowBalloonTip(10000)
            Catch ex As Exception
                ' Without a notification area the status message still carries the news.
            End Try
        End Sub

        ''' <summary>
        ''' Asks the service about ApplicationId at CurrentApplicationVersion (the import wizard's
        ''' accessory tools) and shows no balloon: the answer is left in NetworkStatusMessage.
        ''' A service that can't be reached sets the offline state and the error goes on to the caller.
        ''' </summary>
        Public Shared Sub ShowNotifications(ByVal mode As AgentMode)
            Dim v As Version = If(CurrentApplicationVersion, New Version(0, 0, 0, 0))
            Dim patch As PatchInfo
            Try
                Dim service As New WebService.UpdateService()
                patch = service.GetUpdate(ApplicationId, New ProgramVersion With {.Major = v.Major, .Minor = v.Minor, .Build = Math.Max(0, v.Build), .Revision = Math.Max(0, v.Revision)}, User)
            Catch ex As System.Web.Services.Protocols.SoapException
                SetStatus(AgentNetworkStatus.Unavailable, "Il servizio aggiornamenti non è disponibile: " & ex.Message)
                Throw
            Catch ex As Exception
                SetStatus(AgentNetworkStatus.Offline, "Il servizio aggiornamenti non è raggiungibile: " & ex.Message)
                Throw
            End Try
            If patch Is Nothing OrElse Not patch.Enabled Then
                SetStatus(AgentNetworkStatus.Online, "Servizio aggiornamenti raggiungibile. Nessun aggiornamento disponibile per " & ApplicationId & ".")
            Else
                SetStatus(AgentNetworkStatus.Online, String.Format("Servizio aggiornamenti raggiungibile. È disponibile {0} ({1}). {2}", patch.UpdateName, VersionText(patch.Version), patch.Message))
            End If
        End Sub

        Private Shared Function CurrentVersion() As ProgramVersion
            Dim asm = If(Reflection.Assembly.GetEntryAssembly(), Reflection.Assembly.GetExecutingAssembly())
            Dim v As Version = asm.GetName().Version
            Return New ProgramVersion With {.Major = v.Major, .Minor = v.Minor, .Build = Math.Max(0, v.Build), .Revision = Math.Max(0, v.Revision)}
        End Function

        Private Shared Function VersionText(ByVal v As ProgramVersion) As String
            If v Is Nothing Then Return String.Empty
            Return String.Format("{0}.{1}.{2}.{3}", v.Major, v.Minor, v.Build, v.Revision)
        End Function

        Private Shared Sub SetStatus(ByVal status As AgentNetworkStatus, ByVal message As String)
            mStatus = status
            mStatusMessage = message
            RaiseEvent NeworkStatusChanged()
        End Sub

    End Class

End Namespace
