' Describes the annual-closing entry as a Feature in the accounting folder. The constructor turns
' off filters, find, editing, grid area and printing. The overridden properties supply its icon,
' title, tag and the RegistrazioniContabili data key. Its edit control is built on demand, and
' Edit has an empty body, so calling it here does nothing.
Option Explicit On
Option Strict On

Imports System.Data


Namespace Features
Public Class ChiusureAnnuali
    Inherits Feature

#Region " Costruttore "

    ''' <summary>
    ''' Genera una nuova istanza di ChiusureAnnuali
    ''' </summary>
    Public Sub New()
        ' Each Me(...) = False goes through the base class's default indexed property and switches
        ' that command off for this feature only.
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.GridArea) = False
        Me(SupportedCommands.Printing) = False
    End Sub

#End Region

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.ChiusureAnnuali
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.RegistrazioniContabili
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Chiusure annuali"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.ChiusureAnnuali
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' A ChiusureAnnualiDataControl is assigned only when the base property yields Nothing.
            ' The base property is then read again, so callers get whatever the base exposes.
            If MyBase.EditControl Is Nothing Then
                DataControl = New Forms.DataControls.ChiusureAnnualiDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
    End Sub

#End Region

End Class
End Namespace
