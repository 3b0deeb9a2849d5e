' Statistics feature in the services folder, bound to the Statistiche data, with printing turned
' off. It supplies its own image index, plus a StatisticaDataControl and a StatisticaDataForm,
' each created on first use. New statistics are prefilled with a period running from the start of
' the current year to the present moment.
Imports Lanterex.Forms.DataControls

Namespace Features
Friend Class Statistiche
    Inherits Feature

#Region " Costruttore "

    Public Sub New()
        Me(SupportedCommands.Printing) = False
    End Sub

#End Region

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Statistiche
        End Get
    End Property
    Public Overrides ReadOnly Property ImageIndex() As Integer
        Get
            Return 35
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.Statistiche
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Statistiche"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.Statistiche
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Servizi
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If MyBase.EditControl Is Nothing Then
                ' The control is created only when the base property yields Nothing, and the base
                ' value is then returned.
                DataControl = New StatisticaDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The form is created on the first edit and kept in DataForm for every later one.
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.StatisticaDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim row As System.Data.DataRowView = MyBase.NewRowCreate
        With row
            .Item("TipoStatistica") = 0
            ' "01/01/" plus the current year parses as the first of January in any day/month
            ' order, since both parts are 1. The end of the period keeps the current time of day.
            .Item("InizioPeriodo") = CDate("01/01/" & DateTime.Now.Year.ToString)
            .Item("FinePeriodo") = DateTime.Now
        End With
        Return MyBase.NewRowEndEdit(row)
    End Function

End Class
End Namespace
