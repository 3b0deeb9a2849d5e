' Registers the Ri.Ba. distinte feature in the accounting folder, with the list print command
' turned off. Its edit control and data form are each created the first time they are needed. New
' rows start in the Aperto state. QuickProperties returns a cached table of two quick-edit fields,
' keyed by column name.
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums.DistinteRiBa

Namespace Features
  Public Class DistinteRiBa : Inherits Feature
    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
      Get
        Return DataKeys.DistinteRiBa
      End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
      Get
        Return "Distinte Ri.Ba."
      End Get
    End Property

    Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
      Get
        Return ExtendedList.DistinteRiBa
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
      Get
        Return ApplicationFolders.Contabilità
      End Get
    End Property

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.PrintList) = False
    End Sub

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
      Get
        ' A new DistintaRiBaDataControl is assigned only while the base property yields Nothing.
        ' The returned value is always read back from the base.
        If MyBase.EditControl Is Nothing Then
          DataControl = New Forms.DataControls.DistintaRiBaDataControl
        End If
        Return MyBase.EditControl
      End Get
    End Property

		Public Overloads Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
			' The form is assigned once, before the base Edit runs, so the base call always finds
			' DataForm set.
			If DataForm Is Nothing Then
				DataForm = New Forms.DataForms.DistintaRiBaDataForm
			End If
			MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
		End Sub


    Public Overrides Function NewRow() As System.Data.DataRowView
      Dim row As DataRowView = MyBase.NewRowCreate
      row("StatoDistinta") = Stato.Aperto
      Return MyBase.NewRowEndEdit(row)
    End Function

    Friend Overrides ReadOnly Property QuickProperties() As System.Collections.Hashtable
      Get
        ' The table is built on first read and kept in mQuickProperties. The IdBanca entry also
        ' carries "Nome" and "NomeBanca", with its second argument left at its default.
        If mQuickProperties Is Nothing Then
          mQuickProperties = New Hashtable
          mQuickProperties.Add("DataPresentazione", New QuickProperty("DataPresentazione"))
          mQuickProperties.Add("IdBanca", New QuickProperty("IdBanca", , "Nome", "NomeBanca"))
        End If
        Return mQuickProperties
      End Get
    End Property
  End Class

End Namespace
