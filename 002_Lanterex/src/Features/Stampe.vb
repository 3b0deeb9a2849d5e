Imports Lanterex.Forms.DataControls
Namespace Features
''' <summary>
''' External print definitions in the Servizi folder, edited through StampaDataControl and
''' StampaDataForm.
''' </summary>
Public Class Stampe
    Inherits Feature

    ''' <summary>
    ''' Only Printing is changed here. Every other command keeps the value that Feature gives it, so
    ''' unlike Preferenze, adding, deleting and searching are left as the base class sets them.
    ''' </summary>
    Public Sub New()
        ' The Printing command is off for the print definitions themselves.
        Me(SupportedCommands.Printing) = False
    End Sub

    Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.Stampe
        End Get
    End Property

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Stampe
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Stampe"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.Stampe
        End Get
    End Property
    Public Overrides ReadOnly Property ImageIndex() As Integer
        Get
            Return 36
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Servizi
        End Get
    End Property
    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' On the first read, a StampaDataControl is stored in DataControl and then reused. It
            ' is assigned before the base getter is called, so the base getter works with this
            ' control.
            If DataControl Is Nothing Then
                DataControl = New StampaDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' StampaDataForm is created once and kept in DataForm for later edits. The flags and
        ' template mode go to the base Edit as they are.
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.StampaDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        ' Defaults are assigned between NewRowCreate and NewRowEndEdit, so the row that is
        ' returned already carries them. Setting them after NewRowEndEdit would leave the returned
        ' row without these values.
        Dim row As System.Data.DataRowView = MyBase.NewRowCreate
        With row
            ' Every new print definition starts with Tipo set to 1, whatever values the base class
            ' placed in the row.
            .Item("Tipo") = 1
            ' FeatureTag is stored as text, so the value is the string "0" rather than the number.
            .Item("FeatureTag") = 0.ToString
        End With
        Return MyBase.NewRowEndEdit(row)
    End Function
End Class
End Namespace
