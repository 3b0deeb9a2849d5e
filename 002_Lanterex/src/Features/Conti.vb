Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Commands
Imports Lanterex.Forms

Namespace Features
''' <summary>
''' Chart of accounts. It also holds the section and the id of the account chosen in the chart's
''' tree, under which NewRow creates a new account.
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
    ''' A new account of the section, under the account ActiveId: its Conto is the parent's followed
    ''' by five places, which the editor fills with the sub-account code (GetConto). The places hold
    ''' dots meanwhile: no code has them, and spaces would make it equal the parent's (trailing
    ''' spaces do not count in the table's unique Conto).
    ''' </summary>
    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim row As DataRowView = MyBase.NewRowCreate()
        Dim padre As String = String.Empty
        If mActiveId IsNot Nothing AndAlso CInt(mActiveId) <> -1 Then
            padre = Tools.GenericTools.DataProvider.CompanyDataSet.Conti.FindById(CInt(mActiveId)).Conto
        End If
        row("Conto") = padre & New String("."c, 5)
        row("Sezione") = mSezione
        Return MyBase.NewRowEndEdit(row)
    End Function

    ''' <summary>
    ''' The section of a new account (NewRow).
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
    ''' The Id of the account a new one goes under (NewRow); -1 for the root of a section.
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
