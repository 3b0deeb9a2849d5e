' Registers the VAT registers table as a feature in the tables folder. It is edited through a
' RegistroIvaDataForm and a RegistroIvaDataControl, each created on first use and then reused.
' List printing is the only command the constructor switches off.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core

Namespace Features
Friend Class RegistriIva
    Inherits Feature

    Public Sub New()
        Me(SupportedCommands.PrintList) = False
    End Sub


    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.RegistriIva
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Registri IVA"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_RegistriIva
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Tabelle
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If MyBase.EditControl Is Nothing Then
                ' The control is built only when the base property returns Nothing, so later reads
                ' return the same control.
                DataControl = New Forms.DataControls.RegistroIvaDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The form is assigned once, and every call then passes its arguments unchanged to the
        ' base Edit.
        If DataForm Is Nothing Then DataForm = New Forms.DataForms.RegistroIvaDataForm
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

End Class
End Namespace
