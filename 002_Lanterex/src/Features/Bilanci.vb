' Registers the balance-sheet view as an accounting feature with its own icon and a
' BilancioDataControl that is built on first use. The constructor turns off filters, find,
' editing, the grid area and list printing. Edit is overridden with an empty body, so the base
' editing path never runs and no entry form is ever created.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Commands

Namespace Features
Public Class Bilanci
    Inherits Feature

    Public Sub New()
        ' Each indexer assignment clears one supported command for this instance only.
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.GridArea) = False
        Me(SupportedCommands.PrintList) = False
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Bilanci
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.Bilanci
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Bilanci"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_Bilanci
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
                ' The control is created on first read only, while the base property still has
                ' none.
                DataControl = New Forms.DataControls.BilancioDataControl()
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        'Disabilita l'impostazione dei datasource perchè il funzionamento del chilo può mangiarsi la memoria'
    End Sub


End Class
End Namespace
