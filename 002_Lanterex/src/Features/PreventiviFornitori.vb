' Defines the supplier quote feature in the purchasing folder, on the shared Documenti data, with
' templates enabled. RowFilter selects the PreventiviFornitori type, and NewRow stamps that same
' type with the FatturaDifferita class. Because the two match, quotes added here appear in this
' list.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class PreventiviFornitori : Inherits Documenti

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Templates) = True
    End Sub

	  Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.PreventivoFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

	  Public Overrides ReadOnly Property Name() As String
			Get
        Return "Preventivi fornitori"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
        Return ExtendedList.PreventiviFornitori
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
      Get
        Return ApplicationFolders.Acquisti
      End Get
    End Property

    Public Overrides ReadOnly Property RowFilter() As String
      Get
        ' A null IdModello is treated as '0' and kept, so rows with a model id are left out. The
        ' enum is concatenated as its number.
        Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.PreventiviFornitori
      End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      ' The fields are written before NewRowEndEdit, so the returned row already carries them.
      Dim row As DataRowView = MyBase.NewRowCreate
      row("IdTipoDocumento") = Enums.Documenti.Tipo.PreventiviFornitori
      row("Classe") = Enums.Documenti.Classe.FatturaDifferita
      Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
      Get
        Return System.Windows.Forms.Shortcut.CtrlShiftE
      End Get
    End Property

  End Class

End Namespace
