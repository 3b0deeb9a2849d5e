' Builds the main window with its icon and caption. On disposal it saves the panel, command and
' grid layouts through mPersistForm, stores the current section's Tag on the active user's row,
' and writes the users table back to the configuration before releasing components, ECRManager and
' the data provider.
Imports System.Windows.Forms
Imports Janus.Windows.UI.Dock
Imports Janus.Windows
Imports Argotic.Common
Imports Argotic.Syndication
Imports System.Threading.Thread
Imports ApplicationIdle
Imports Lanterex.Core
Imports Lanterex.Tools.GenericTools
Imports Lanterex.Data
Imports Lanterex.Controls
Imports Lanterex.Markup
Partial Friend Class MainFormEx : Inherits Form

    Public Sub New()
        InitializeComponent()
        Icon = My.Resources.TALDENO_Lanterex_icona32x32
        Me.Text = GetBaseFormCaption()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A failed configuration write is held here so base disposal still runs; it is rethrown
        ' only afterwards.
        Dim configError As Exception = Nothing
        If disposing Then

            If mPersistForm IsNot Nothing Then
                mPersistForm.TargetForm = Me
                mPersistForm.PanelsLayout = UiPanelManager.GetLayout.GetXmlString
                mPersistForm.CommandsLayout = cmdManager.GetLayout.GetXmlString
                mPersistForm.GridLayout = Me.advancedGrid.PanelManager.GetLayout.GetXmlString
                mPersistForm.SaveFormSettings()
                Windows.Forms.Application.DoEvents()
            End If

            ' Both a current section and a loaded user row are required; otherwise no section is
            ' saved.
            If mCurrentFeature IsNot Nothing AndAlso ActiveUser.UserDataRow IsNot Nothing Then ' memorizzo l'ultima sezione visitata
                ActiveUser.UserDataRow.Feature = mCurrentFeature.Tag.ToString
                Try
                    ' Only the users' table (holding the last section) is written back to the configuration.
                    GenericTools.DataProvider.UpdateConfig(Lanterex.Data.DataProvider.DataKeys.Utenti)
                Catch ex As Exception
                    configError = ex
                End Try
            End If
            If components IsNot Nothing Then
                components.Dispose()
            End If
            If ECRManager IsNot Nothing Then ECRManager.Dispose()
            ' The data provider is disposed only after UpdateConfig above has used it.
            If GenericTools.DataProvider IsNot Nothing Then GenericTools.DataProvider.Dispose()
        End If
        MyBase.Dispose(disposing)
        If configError IsNot Nothing Then Throw configError
    End Sub

    Private WithEvents mIdle As New ApplicationIdle.Controls.AppIdle
End Class
