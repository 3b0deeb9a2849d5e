' Registers the VAT closing view as an accounting feature, with no icon override and a
' ChiusuraIVADataControl built on first read. The constructor clears filters, find, editing, the
' grid area and list printing. Edit is empty, so opening an entry does nothing and no entry form
' is ever assigned.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core

Namespace Features
Friend Class ChiusuraIVA
    Inherits Feature


    Public Sub New()
        ' Each assignment turns off one supported command for this instance only.
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.GridArea) = False
        Me(SupportedCommands.PrintList) = False
    End Sub

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.ChiusuraIVA
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Chiusura IVA"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_ChiusuraIVA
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
                ' The control is built only while the base property is still Nothing and is then
                ' reused.
                DataControl = New Forms.DataControls.ChiusuraIVADataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
    End Sub

End Class
End Namespace
