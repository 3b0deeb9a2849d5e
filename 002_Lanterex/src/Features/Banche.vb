Imports Lanterex.Data.DataProvider
Imports Lanterex.Classes

Namespace Features
  ''' <summary>
  ''' Banks and other resources, with printing switched off.
  ''' </summary>
  Friend Class Banche : Inherits Feature

    ''' <summary>
    ''' Switches off the Printing command through the default property keyed by SupportedCommands,
    ''' after the base constructor has run.
    ''' </summary>
    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Printing) = False
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
      Get
        Return My.Resources.Banche
      End Get
    End Property

    ''' <summary>
    ''' Uses the Banche member of DataKeys, which is unqualified here because DataProvider is
    ''' imported.
    ''' </summary>
    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
      Get
        Return DataKeys.Banche
      End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
      Get
        Return "Banche e altre risorse"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
      Get
        Return ExtendedList.Banche
      End Get
    End Property

		''' <summary>
		''' Files this feature under the Contabilità application folder.
		''' </summary>
		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Contabilità
			End Get
		End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
      Get
        ' Uses the base EditControl as the test, assigns a BancaDataControl to DataControl when it
        ' is Nothing, then reads the base property again for the result.
        If MyBase.EditControl Is Nothing Then
          ' Created on first access and reused afterwards.
          DataControl = New Forms.DataControls.BancaDataControl
        End If
        Return MyBase.EditControl
      End Get
    End Property

		''' <summary>
		''' Passes the row and all three options unchanged to the base Edit; by default, adding and
		''' deleting are allowed and no template mode is used.
		''' </summary>
		Public Overloads Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
			If DataForm Is Nothing Then
				' Created once, before MyBase.Edit needs it.
				DataForm = New Forms.DataForms.BancaDataForm
			End If
			MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
		End Sub

	End Class

End Namespace
