' Defines the professional supplier invoice feature in the purchasing folder, on the shared
' Documenti data, with templates enabled. It filters on the FattureProfessionistiFornitori type
' and stamps the same type on new rows. This keeps added rows visible in the list.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class FattProfFornitori : Inherits Documenti

		Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Templates) = True
    End Sub

		Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.FatturaProfessionistiFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "Fatture professionisti fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.FattureProfessionistiFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

    Public Overrides ReadOnly Property RowFilter() As String
      Get
        ' Rows with a null IdModello count as '0' and stay, and rows with a model id drop out. The
        ' enum appears as its number.
        Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.FattureProfessionistiFornitori
      End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      ' The fields are set before NewRowEndEdit, so the returned row already holds them.
      Dim row As DataRowView = MyBase.NewRowCreate
      row("IdTipoDocumento") = Enums.Documenti.Tipo.FattureProfessionistiFornitori
      row("Classe") = Enums.Documenti.Classe.FatturaDifferita
      Return MyBase.NewRowEndEdit(row)
    End Function

  End Class

End Namespace
