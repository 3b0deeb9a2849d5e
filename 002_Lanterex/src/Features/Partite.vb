' Builds the partite list on refresh instead of editing it. Refetch empties the Partite table and
' refills it with one row per distinct Partita found in the accounting entry details. Add, delete,
' edit and item print are turned off, and Edit does nothing. RowFilter hides rows whose Importo is
' within a cent of zero. The filtered detail view is kept in a field and reused across refreshes.
Imports Lanterex.Data.DataProvider


Namespace Features

  ''' <summary>
  ''' Partite Aperte e Saldate
  ''' </summary>
  Public Class Partite : Inherits Feature

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.AddNew) = False
      Me(SupportedCommands.Delete) = False
      Me(SupportedCommands.Edit) = False
      Me(SupportedCommands.PrintItem) = False
    End Sub

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
      Get
        Return DataKeys.Partite
      End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
      Get
        Return "Partite"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
      Get
        Return ExtendedList.Partite
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
      Get
        Return ApplicationFolders.Contabilità
      End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
      Get
        If MyBase.EditControl Is Nothing Then
          DataControl = New Forms.DataControls.PartitaDataControl
        End If
        Return MyBase.EditControl
      End Get
    End Property

    ''' <summary>
    ''' Created on the first Refetch and reused afterwards; its filter and sort are set only at that
    ''' point.
    ''' </summary>
    Private mRegistrazioneDettaglioDataView As DataView
    ''' <summary>
    ''' Aggiorna lo stato della partita in base alle registrazioni contabili di tipo partita
    ''' </summary>
    Public Overrides Sub Refetch()
      If Tools.GenericTools.Preferenze.AutoRefetch Then
        Tools.GenericTools.DataProvider.Refetch()
      End If

      If mRegistrazioneDettaglioDataView Is Nothing Then
        mRegistrazioneDettaglioDataView = New DataView
        mRegistrazioneDettaglioDataView.Table = Tools.GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli
        mRegistrazioneDettaglioDataView.RowFilter = "(IsNull(Partita,'') <> '') AND PartitaNumero <> 0 AND PartitaAnno <> 0"
        mRegistrazioneDettaglioDataView.Sort = "Partita ASC" ' ordina sul campo partita, che è composto da "anno e numero" e quindi in ordine cronologico.
      End If

      Dim partite As DataTable = Tools.GenericTools.DataProvider.CompanyDataSet.Partite
      ' Every Refetch starts from an empty table, so rows never accumulate across calls.
      partite.Rows.Clear()

      Dim ExpressionDt As New DataTable
      ExpressionDt.Columns.Add("Column", GetType(Int32))
      ExpressionDt.Columns.Add("Expression", GetType(String))

      Dim dr As DataRow
      Dim r As DataRow
      For Each partc As DataColumn In partite.Columns
        ' Each computed column's Expression is recorded by ordinal and then cleared, so rows are
        ' added with no expressions active. The loop after the fill restores each expression on
        ' the same ordinal.
        If Not String.IsNullOrEmpty(partc.Expression) Then 'cycle to save expression in a datatable to restore them later
          dr = ExpressionDt.NewRow
          dr("Column") = partc.Ordinal
          dr("Expression") = partc.Expression
          ExpressionDt.Rows.Add(dr)
          partc.Expression = ""
        End If
      Next

      partite.BeginLoadData()
      Dim currPartita As String = ""
      Dim drv As DataRowView
      ' Because the view is sorted on Partita, equal values sit next to each other. Comparing each
      ' value with the previous one therefore yields one row per distinct value: details A, A, B
      ' give two rows. PartitaAnno 5 and PartitaNumero 12 are written as "5/12".
      For Each drv In mRegistrazioneDettaglioDataView
        If CStr(drv("Partita")) <> currPartita Then
          currPartita = CStr(drv("Partita"))
          r = partite.NewRow
          r.BeginEdit()
          r("Partita") = drv("PartitaAnno") & "/" & drv("PartitaNumero")
          r.EndEdit()
          partite.Rows.Add(r)
        End If
      Next
      For Each dr In ExpressionDt.Rows
        partite.Columns.Item(dr("Column")).expression = dr("Expression")
      Next
      ExpressionDt.Dispose()
      partite.EndLoadData()

    End Sub

    ''' <summary>
    ''' Open items only: the base DataSource applies this filter to the list the main window shows.
    ''' </summary>
    Public Overrides ReadOnly Property RowFilter() As String
      Get
        ' For example, Importo 0.005 is dropped, while -0.01 and 0.02 are kept.
        Return "Importo >=0.01 or Importo <=-0.01"
      End Get
    End Property

    ''' <summary>
    ''' Overridden with an empty body, so a call opens no form and changes no data.
    ''' </summary>
    Public Overloads Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
      'no edit on db
    End Sub

  End Class

End Namespace
