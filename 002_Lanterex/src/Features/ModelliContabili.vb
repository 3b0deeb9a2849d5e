' Registers the accounting templates table as a feature in the tables folder and marks it as
' rarely used for the command bars. Editing goes through a ModelloContabileDataForm and a
' ModelloContabileDataControl, each built on first use and kept afterwards. No constructor is
' declared, so all supported commands keep the base settings.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core

Namespace Features
Friend Class ModelliContabili
    Inherits Feature


    Public Overrides ReadOnly Property Frequency As Janus.Windows.UI.CommandBars.FrequencyMode
        Get
            ' Reports the Janus command-bar frequency Rare for this feature.
            Return Janus.Windows.UI.CommandBars.FrequencyMode.Rare
        End Get
    End Property


    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.ModelliContabili
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Modelli contabili"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_ModelliContabili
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
                ' The control is built only while the base property is still Nothing.
                DataControl = New Forms.DataControls.ModelloContabileDataControl()
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The form is created once, and the base Edit then runs with the row and flags passed
        ' through unchanged.
        If DataForm Is Nothing Then DataForm = New Forms.DataForms.ModelloContabileDataForm()
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

End Class
End Namespace
