' Defines the supplier credit note feature in the purchasing folder, on the shared Documenti data,
' with templates enabled. It lists only the NoteCreditoFornitori type and writes that same type
' into new rows. Because of that, a note added here shows up in this list.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class NoteCreditoFornitori : Inherits Documenti

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Templates) = True
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.NotaCreditoFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "Note credito fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.NoteCreditoFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

    Public Overrides ReadOnly Property RowFilter() As String
      Get
        ' A null IdModello is read as '0' and kept, so only rows without a model id are listed.
        ' The enum becomes its number in the text.
        Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.NoteCreditoFornitori
      End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      ' The type and Classe are set before NewRowEndEdit, so the returned row already carries
      ' them.
      Dim row As DataRowView = MyBase.NewRowCreate
      row("IdTipoDocumento") = Enums.Documenti.Tipo.NoteCreditoFornitori
      row("Classe") = Enums.Documenti.Classe.FatturaDifferita
      Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
      Get
        Return System.Windows.Forms.Shortcut.CtrlShiftN
      End Get
    End Property

  End Class

End Namespace
