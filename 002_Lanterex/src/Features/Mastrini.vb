' Registers the ledger view as an accounting feature with its own icon, the Ctrl+M shortcut and a
' MastrinoDataControl built on first read. The constructor clears filters, find, editing and the
' grid area, but turns list printing on. Edit is empty, so the base editing path and any entry
' form are never used here.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core

Namespace Features
Friend Class Mastrini
    Inherits Feature


    Public Sub New()
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.GridArea) = False
        ' List printing is set explicitly to True, while the other four commands are switched off.
        Me(SupportedCommands.PrintList) = True
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Mastrini
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.Mastrini
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Mastrini"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_RegistrazioniContabiliMastrini
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If MyBase.EditControl Is Nothing Then
                ' The control is created only while the base property has none and is reused on
                ' later reads.
                DataControl = New Forms.DataControls.MastrinoDataControl()
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        'Disabilita l'impostazione dei datasource perchè il funzionamento del chilo può mangiarsi la memoria'
    End Sub

    Public Overrides ReadOnly Property Shortcut As Shortcut
        Get
            Return Shortcut.CtrlM
        End Get
    End Property

End Class
End Namespace
