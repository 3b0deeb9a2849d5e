Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Commands
Imports Lanterex.Forms

Namespace Features
''' <summary>
''' Chart of accounts. It also holds a section and an active id as plain values, with no logic
''' attached here.
''' </summary>
Public Class Conti
    Inherits Feature

    Private mSezione As Lanterex.Enums.PianoDeiConti.Sezione
    Private mActiveId As Object

    Public Sub New()
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.PrintItem) = False
    End Sub

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.Conti
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Piano dei conti"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_Conti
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
                DataControl = New Forms.DataControls.ContoDataControl()
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' Non è possibile modificare i conti di sesto livello, la 'sottoconto' viene creata automaticamente 
        If row Is Nothing AndAlso CurrencyManager.Position <> -1 AndAlso CType(CurrencyManager.Current, DataRowView)("Livello") = 5 Then
            Beep()
            Exit Sub
        End If
        If DataForm Is Nothing Then DataForm = New Forms.DataForms.ContoDataForm
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    ''' <summary>
    ''' Stored as given. Nothing in this class reads it.
    ''' </summary>
    Public Property Section() As Enums.PianoDeiConti.Sezione
        Get
            Return mSezione
        End Get
        Set(ByVal value As Enums.PianoDeiConti.Sezione)
            mSezione = value
        End Set
    End Property

    ''' <summary>
    ''' Any object is accepted and stored as is.
    ''' </summary>
    Public Property ActiveId() As Object
        Get
            Return mActiveId
        End Get
        Set(ByVal value As Object)
            mActiveId = value
        End Set
    End Property

End Class
End Namespace
