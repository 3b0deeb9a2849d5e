' Defines the supplier order feature over the Documenti data, with the usual type filter and
' template support. It also gives each new order a number from NewDocumentNumber. Before deleting
' an order, it calls Giacenze.AnnullaImpegni on the row.
Imports Lanterex.Data.DataProvider

Namespace Features
  Friend Class OrdiniFornitori : Inherits Documenti

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Templates) = True
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
      Get
        Return My.Resources.OrdineFornitori
      End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
      Get
        Return DataKeys.Documenti
      End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
      Get
        Return "Ordini fornitori"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
      Get
        Return ExtendedList.OrdiniFornitori
      End Get
    End Property


    Public Overrides Function Delete(ByVal row As System.Data.DataRowView) As DeleteResult
      ' If AnnullaImpegni throws, the error is only shown and the base Delete still runs. The row
      ' is therefore removed even when cancelling its commitments failed.
      Try
        Tools.Merci.Giacenze.AnnullaImpegni(row)
      Catch ex As Exception
        Tools.GenericTools.ShowMessage(ex)
      End Try
      Return MyBase.Delete(row)
    End Function


    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
      Get
        Return ApplicationFolders.Acquisti
      End Get
    End Property

    Public Overrides ReadOnly Property RowFilter() As String
      Get
        Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.OrdiniFornitori
      End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      Dim row As DataRowView = MyBase.NewRowCreate
      row("IdTipoDocumento") = Enums.Documenti.Tipo.OrdiniFornitori
      row("Classe") = Enums.Documenti.Classe.FatturaDifferita
      ' The numeric part is requested for the OrdiniFornitori type and written before
      ' NewRowEndEdit, so the returned row already has its number.
      row("NumeroParteNumerica") = NewDocumentNumber(Enums.Documenti.Tipo.OrdiniFornitori)
      Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
      Get
        Return System.Windows.Forms.Shortcut.CtrlShiftO
      End Get
    End Property

  End Class

End Namespace
