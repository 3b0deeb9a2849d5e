' Inventory feature in the warehouse folder, bound to the Inventari data key, with no commands
' switched off. The edit control and the edit form are each created on first use. NewRow fills in
' defaults between the base NewRowCreate and NewRowEndEdit calls.
Option Explicit On
Option Strict On


Namespace Features
Friend Class Inventari
    Inherits Feature

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Inventari
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.Inventari
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Inventari"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.Inventari
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Magazzino
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' This test is on DataControl directly, while the value returned is the base
            ' EditControl.
            If DataControl Is Nothing Then
                DataControl = New Forms.DataControls.InventarioDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The InventarioDataForm is created once and kept in DataForm, so every later edit reuses
        ' it before the base Edit runs.
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.InventarioDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim row As System.Data.DataRowView = MyBase.NewRowCreate
        With row
            ' Defaults are today's date without time, average-purchase-price valuation and a
            ' non-fiscal flag. The name uses the current culture's short date and time, so two
            ' inventories created on the same day differ by their time of creation.
            .Item("Data") = Now.Date
            .Item("Tipo") = Lanterex.Enums.Inventari.Valorizzazione.Prezzo_di_acquisto_medio
            .Item("Nome") = String.Format("Inventario del {0} alle {1}", Now.ToShortDateString, Now.ToShortTimeString)
            .Item("IsFiscale") = False
        End With
        Return MyBase.NewRowEndEdit(row)
    End Function

#End Region

End Class
End Namespace
