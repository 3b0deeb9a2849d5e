' Connects the application's features and grids to a single shared PrintEngine, so that a stored
' print definition can be designed, printed, previewed or exported to PDF. Every public entry
' point first calls InitializeEngine, which loads the print record by Id and sets the engine's
' mode, project file, data source and child relations. It then calls
' InitializeAdditionalVariables, which fills the engine's extra variables for the chosen feature,
' and finally calls the engine. The rows passed to the engine come from the shared DataRow,
' GridSelectedItems or GridRows properties, or from an explicit row argument. All state is Shared:
' Features must be set before any call, and values set by one call remain for the next.
Imports Lanterex.Print
Imports Lanterex.Tools
Imports System.Windows.Forms

Namespace Print

  Public Class PrintManager

    ''' <summary>
    ''' One engine instance serves every call, so properties set on it, such as the PDF path and
    ''' file name, stay in place until they are overwritten.
    ''' </summary>
    Private Shared mPrintEngine As New PrintEngine

    ''' <summary>
    ''' Must be set before any public call, or InitializeEngine throws; it is indexed by the feature
    ''' tag to reach each feature's DataSource, CurrentRow and CurrencyManager.
    ''' </summary>
    Private Shared mFeatures As Lanterex.Features.FeaturesCollection
    ''' <summary>
    ''' Passed to the engine as its Form in every InitializeEngine call; the overloads taking a Form
    ''' argument overwrite it before the engine is initialised.
    ''' </summary>
    Private Shared mForm As Form
    ''' <summary>
    ''' Read only by GetSelectedRows, and only when DataRow is Nothing.
    ''' </summary>
    Private Shared mSelectedItems As Janus.Windows.GridEX.GridEXSelectedItemCollection
    ''' <summary>
    ''' Read by GetGridRows for List and Word prints of every feature except Conti.
    ''' </summary>
    Private Shared mGridRows As Janus.Windows.GridEX.GridEXRow()
    ''' <summary>
    ''' Checked first by GetSelectedRows; while it is non-Nothing it overrides any grid selection,
    ''' including one made after the row was set.
    ''' </summary>
    Private Shared mRow As DataRow

    ''' <summary>
    ''' Set by InitializeEngine from the print record's FeatureTag column, then read by Print,
    ''' Preview and InitializeAdditionalVariables, so InitializeEngine must run first on every call.
    ''' </summary>
    Private Shared mFeatureTag As Lanterex.Features.ExtendedList

    Public Shared Property Features() As Lanterex.Features.FeaturesCollection
      Get
        Return mFeatures
      End Get
      Set(ByVal value As Lanterex.Features.FeaturesCollection)
        mFeatures = value
      End Set
    End Property

    Public Shared Property Form() As Form
      Get
        Return mForm
      End Get
      Set(ByVal value As Form)
        mForm = value
      End Set
    End Property

    Public Shared Property DataRow() As DataRow
      Get
        Return mRow
      End Get
      Set(ByVal value As DataRow)
        mRow = value
      End Set
    End Property

    Public Shared Property GridRows() As Janus.Windows.GridEX.GridEXRow()
      Get
        Return mGridRows
      End Get
      Set(ByVal value As Janus.Windows.GridEX.GridEXRow())
        mGridRows = value
      End Set
    End Property

    Public Shared Property GridSelectedItems() As Janus.Windows.GridEX.GridEXSelectedItemCollection
      Get
        Return mSelectedItems
      End Get
      Set(ByVal value As Janus.Windows.GridEX.GridEXSelectedItemCollection)
        mSelectedItems = value
      End Set
    End Property

    ''' <summary>
    ''' Passes no rows to InitializeAdditionalVariables, so the engine gets one variable set keyed
    ''' "-1" with neutral or sample values for the designer.
    ''' </summary>
    Public Shared Sub Design(ByVal Id As Integer)
      If InitializeEngine(Id) Then
        InitializeAdditionalVariables()
        mPrintEngine.Design()
      End If
    End Sub

    Public Shared Sub Design(ByVal Id As Integer, ByVal Form As Form)
      PrintManager.Form = Form
      Design(Id)
    End Sub

    ''' <summary>
    ''' InitializeEngine is called outside the Try, so a missing Features property or an unknown Id
    ''' raises to the caller instead of showing a message. Report and Label prints use the
    ''' selection; other modes use all grid rows. For the Conti feature in those other modes,
    ''' selectedRows stays Nothing and the engine receives Nothing.
    ''' </summary>
    Public Shared Sub Print(ByVal Id As Integer)
      Dim selectedRows As DataRow()
      If InitializeEngine(Id) Then
        Try
          If (mPrintEngine.PrintMode = PrintMode.Report) OrElse _
             (mPrintEngine.PrintMode = PrintMode.Label) Then
            selectedRows = GetSelectedRows()
          ElseIf Not (TypeOf mFeatures(mFeatureTag) Is Lanterex.Features.Conti) Then
            selectedRows = GetGridRows()
          End If
          InitializeAdditionalVariables(selectedRows)
          mPrintEngine.Print(selectedRows, False)
        Catch ex As UserAbortException
          GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, False)
        Catch ex As NoDataToPrintException
          If (mPrintEngine.PrintMode = PrintMode.Report) Then
            GenericTools.ShowMessage("Nessun dato selezionato per la stampa: assicurarsi che almeno una riga sia evidenziata/selezionata.", GenericTools.MessageType.WarningMessage, True)
          Else
            GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, True)
          End If
        Catch ex As Exception
          GenericTools.ShowMessage(ex)
        End Try
      End If
    End Sub

    Public Shared Sub Print(ByVal Id As Integer, ByVal Form As Form)
      PrintManager.Form = Form
      Print(Id)
    End Sub

    ''' <summary>
    ''' Prints exactly the given row, ignoring DataRow and the grid properties.
    ''' InitializeAdditionalVariables runs before the Try, so its exceptions are not caught here. A
    ''' NoDataToPrintException reaches the general handler.
    ''' </summary>
    Public Shared Sub Print(ByVal Id As Integer, ByVal Form As Form, ByVal row As DataRow)
      PrintManager.Form = Form
      Dim selectedRows As DataRow()
      If InitializeEngine(Id) Then
        selectedRows = {row}
        InitializeAdditionalVariables(selectedRows)
        Try
          mPrintEngine.Print(selectedRows, False)
        Catch ex As UserAbortException
          GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, False)
        Catch ex As Exception
          GenericTools.ShowMessage(ex)
        End Try
      End If
    End Sub


    ''' <summary>
    ''' Same single-row path as the row overload of Print, but it sets the PDF file name and folder
    ''' on the shared engine first and passes True as the second argument of Print. No Form is set
    ''' here, so the engine keeps whatever Form was stored by an earlier call.
    ''' </summary>
    Public Shared Sub PdfExport(ByVal Id As Integer, ByVal row As DataRow, ByVal fileName As String, ByVal filePath As String)
      Dim selectedRows As DataRow()
      If InitializeEngine(Id) Then
        mPrintEngine.PdfExportPath = filePath
        mPrintEngine.PdfFileName = fileName
        selectedRows = {row}
        InitializeAdditionalVariables(selectedRows)
        Try
          mPrintEngine.Print(selectedRows, True)
        Catch ex As UserAbortException
          GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, False)
        Catch ex As Exception
          GenericTools.ShowMessage(ex)
        End Try
      End If
    End Sub

    ''' <summary>
    ''' Mirrors Print(Id) in how it chooses rows and handles NoDataToPrintException, but calls the
    ''' engine's Preview instead of Print.
    ''' </summary>
    Public Shared Sub Preview(ByVal Id As Integer)
      Dim selectedRows As DataRow()
      If InitializeEngine(Id) Then
        Try
          If (mPrintEngine.PrintMode = PrintMode.Report) OrElse _
             (mPrintEngine.PrintMode = PrintMode.Label) Then
            selectedRows = GetSelectedRows()
          ElseIf Not (TypeOf mFeatures(mFeatureTag) Is Lanterex.Features.Conti) Then
            selectedRows = GetGridRows()
          End If
          InitializeAdditionalVariables(selectedRows)
          mPrintEngine.Preview(selectedRows)
        Catch ex As NoDataToPrintException
          If (mPrintEngine.PrintMode = PrintMode.Report) Then
            GenericTools.ShowMessage("Nessun dato selezionato per la stampa: assicurarsi che almeno una riga sia evidenziata/selezionata.", GenericTools.MessageType.WarningMessage, True)
          Else
            GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, True)
          End If
        Catch ex As UserAbortException
          GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, False)
        Catch ex As Exception
          GenericTools.ShowMessage(ex)
        End Try
      End If
    End Sub

    Public Shared Sub Preview(ByVal Id As Integer, ByVal Form As Form)
      PrintManager.Form = Form
      Preview(Id)
    End Sub

    ''' <summary>
    ''' Unlike the row overload of Print, this one builds the additional variables inside the Try,
    ''' so failures there are reported through GenericTools.ShowMessage.
    ''' </summary>
    Public Shared Sub Preview(ByVal Id As Integer, ByVal Form As Form, ByVal row As DataRow)
      PrintManager.Form = Form
      Dim selectedRows As DataRow()
      If InitializeEngine(Id) Then
        selectedRows = {row}
        Try
          InitializeAdditionalVariables(selectedRows)
          mPrintEngine.Preview(selectedRows)
        Catch ex As UserAbortException
          GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.InfoMessage, False)
        Catch ex As Exception
          GenericTools.ShowMessage(ex)
        End Try
      End If
    End Sub

    ''' <summary>
    ''' Returns a one-element array when DataRow is set. Otherwise it returns one DataRow per
    ''' selected grid item, in selection order, with a zero-length array for an empty selection. It
    ''' returns Nothing when neither source is set.
    ''' </summary>
    Private Shared Function GetSelectedRows() As DataRow()
      Dim rows As DataRow()
      Dim rowsTemp As DataRow()
      Dim i As Integer
      If DataRow IsNot Nothing Then
        rows = {DataRow}
      ElseIf GridSelectedItems IsNot Nothing Then
        ReDim rowsTemp(GridSelectedItems.Count - 1)
        i = 0
        For Each item As Janus.Windows.GridEX.GridEXSelectedItem In GridSelectedItems
          ' Each grid item is bound to a DataRowView, so the underlying DataRow is taken from its
          ' Row property; this cast requires a grid bound to a DataView.
          rowsTemp(i) = CType(item.GetRow.DataRow, DataRowView).Row
          i += 1
        Next
        rows = rowsTemp
      Else
        rows = Nothing
      End If
      Return rows
    End Function

    ''' <summary>
    ''' Converts every row in GridRows to its underlying DataRow, in array order; an empty array
    ''' yields an empty result, and Nothing yields Nothing.
    ''' </summary>
    Private Shared Function GetGridRows() As DataRow()
      Dim rows As DataRow()
      Dim rowsTemp As DataRow()
      Dim i As Integer
      If GridRows IsNot Nothing Then
        ReDim rowsTemp(GridRows.Length - 1)
        For Each item As Janus.Windows.GridEX.GridEXRow In GridRows
          ' i is not assigned before the loop, so it relies on the default value 0 of an Integer
          ' local.
          rowsTemp(i) = CType(item.DataRow, DataRowView).Row
          i += 1
        Next
        rows = rowsTemp
      Else
        rows = Nothing
      End If
      Return rows
    End Function


    ''' <summary>
    ''' Rebuilds the engine's AdditionalVariables from scratch on every call. Each set is added with
    ''' a key: the row's Id as a string when rows are given, or "-1" for a single set without row
    ''' data. When rows is Nothing, only placeholder values are produced, which is the case for
    ''' Design. Features not listed in the Select get no additional variables at all.
    ''' </summary>
    Private Shared Sub InitializeAdditionalVariables(Optional ByRef rows As DataRow() = Nothing)

      Dim dv As DataView
      Dim variables As PrintEngine.PrintVariables
      Dim rowv As DataRowView
      Dim row As DataRow
      Dim dvRow As DataView
      Dim importoNetto As Double
      Dim ivaNome As String
      Dim ivaAliquota As Double

      ' Clearing first stops variables from an earlier print of a different feature or row set
      ' from leaking into this one.
      mPrintEngine.AdditionalVariables.Clear()

      Select Case mFeatureTag

        Case Lanterex.Features.ExtendedList.Distinta, _
             Lanterex.Features.ExtendedList.DistintaMultipla
          ' Nessuna variabile aggiuntiva per le distinte

        Case Lanterex.Features.ExtendedList.Documenti To Lanterex.Features.ExtendedList.DocumentiIncassi, _
             Lanterex.Features.ExtendedList.DocumentiNotaImporto, _
             Lanterex.Features.ExtendedList.DocumentiNotaIva
          ' The Case range includes every ExtendedList value that lies numerically between
          ' Documenti and DocumentiIncassi, plus the two note types listed separately.
          dv = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Spese)
          If rows Is Nothing Then
            variables = New PrintEngine.PrintVariables
            ' Without rows, each expense in Spese still gets its three variables, so templates can
            ' reference them. For an expense named X these are Documenti.Spese.X,
            ' Documenti.Spese.XIVANome and Documenti.Spese.XIVAAliquota.
            For Each rowv In dv
              variables.Add(New PrintEngine.PrintVariable("Documenti.Spese." & rowv.Item("Nome"), 0))
              variables.Add(New PrintEngine.PrintVariable("Documenti.Spese." & rowv.Item("Nome") & "IVANome", ""))
              variables.Add(New PrintEngine.PrintVariable("Documenti.Spese." & rowv.Item("Nome") & "IVAAliquota", 0))
            Next
            variables.Add(New PrintEngine.PrintVariable("Documenti.ElencoScadenze", ""))
            mPrintEngine.AdditionalVariables.Add(variables, "-1", Nothing, Nothing)
          Else
            For Each row In rows
              variables = New PrintEngine.PrintVariables
              For Each rowv In dv
                ' The child view holds this expense's links to documents; the filter narrows it to
                ' the current document, so Count is 0 when the document has no such expense.
                dvRow = rowv.CreateChildView("FK_Spese_SpeseDocumenti")
                dvRow.RowFilter = "IdDocumento = " & row.Item("Id")
                ' Values are used only when exactly one link matches. Zero or several matches both
                ' fall back to a net amount of 0, an empty VAT name and a rate of 0.
                If dvRow.Count = 1 Then
                  importoNetto = CDbl(dvRow(0)("ImportoNetto"))
                  ' A null VAT name or rate becomes "" or 0, because CStr and CDbl would fail on
                  ' DBNull.
                  If dvRow(0)("IVANome") IsNot DBNull.Value Then
                    ivaNome = CStr(dvRow(0)("IVANome"))
                  Else
                    ivaNome = ""
                  End If
                  If dvRow(0)("IVAAliquota") IsNot DBNull.Value Then
                    ivaAliquota = CDbl(dvRow(0)("IVAAliquota"))
                  Else
                    ivaAliquota = 0.0#
                  End If
                Else
                  importoNetto = 0.0#
                  ivaNome = ""
                  ivaAliquota = 0.0#
                End If
                variables.Add(New PrintEngine.PrintVariable("Documenti.Spese." & rowv.Item("Nome"), importoNetto))
                variables.Add(New PrintEngine.PrintVariable("Documenti.Spese." & rowv.Item("Nome") & "IVANome", ivaNome))
                variables.Add(New PrintEngine.PrintVariable("Documenti.Spese." & rowv.Item("Nome") & "IVAAliquota", ivaAliquota))
              Next
              ' The due-date list is built by Documenti.CreaScadenze only when the document has a
              ' payment method; otherwise the variable is still added, as an empty string, so
              ' templates always find it.
              If row("IdPagamento") IsNot DBNull.Value Then
                variables.Add(New PrintEngine.PrintVariable("Documenti.ElencoScadenze", Documenti.CreaScadenze(row, Nothing, False)))
              Else
                variables.Add(New PrintEngine.PrintVariable("Documenti.ElencoScadenze", ""))
              End If
              ' Keying by the document Id lets the engine match each variable set to the row it
              ' belongs to.
              mPrintEngine.AdditionalVariables.Add(variables, CStr(row("Id")), Nothing, Nothing)
            Next
          End If

        Case Lanterex.Features.ExtendedList.Registrazione
          Dim rowsPrec As Decimal
          Dim rowsCorr As Decimal
          variables = New PrintEngine.PrintVariables
          ' Both totals come from the whole table behind the feature's DataView, not only from the
          ' filtered or selected rows. They span from the first of January of the first row's year
          ' up to, but excluding, that row's date.
          If rows IsNot Nothing Then
            Dim d As DateTime = CDate(rows(0)("DataRegistrazione"))

            ' The # literals follow the DataColumn expression syntax; the end date is formatted
            ' month first to match the #1/1/year# start.
            Dim filtroDataPrec As String = "DataRegistrazione >= #1/1/" & d.Year.ToString & "# AND DataRegistrazione < #" & Format(d, "MM/dd/yyyy") & "#"
            Dim oSomma As Object = DirectCast(mFeatures(mFeatureTag).DataSource, DataView).Table.Compute("SUM(Dare)", filtroDataPrec)
            ' Compute returns DBNull when no row matches the filter, for example when the first
            ' row falls on the first day of the year, so the total becomes 0.
            If oSomma Is DBNull.Value Then
              rowsPrec = 0
            Else
              rowsPrec = CDec(oSomma)
            End If
            ' The Avere sum goes into rowsCorr and is published as SaldoAverePrecedente, while the
            ' Dare sum goes out as SaldoDarePrecedente.
            oSomma = DirectCast(mFeatures(mFeatureTag).DataSource, DataView).Table.Compute("SUM(Avere)", filtroDataPrec)
            If oSomma Is DBNull.Value Then
              rowsCorr = 0
            Else
              rowsCorr = CDec(oSomma)
            End If

          Else
            rowsPrec = 0
            rowsCorr = 0
          End If
          variables.Add(New PrintEngine.PrintVariable("SaldoDarePrecedente", rowsPrec))
          variables.Add(New PrintEngine.PrintVariable("SaldoAverePrecedente", rowsCorr))
          ' Requires the Registrazione feature object to be a LibroGiornale; the cast throws
          ' otherwise.
          variables.Add(New PrintEngine.PrintVariable("Periodo", CType(mFeatures(mFeatureTag), Lanterex.Features.LibroGiornale).Year.ToString))
          mPrintEngine.AdditionalVariables.Add(variables, "-1", Nothing, Nothing)

        Case Lanterex.Features.ExtendedList.Anagrafiche
          ' Variabili PrintEngine nella stampa delle Schede sia Clienti che Fornitore

          If rows IsNot Nothing Then
            ' Each person or company row gets one variable set holding both customer and supplier
            ' fields. Fields without a matching child row keep their defaults: empty strings,
            ' zeros and DBNull dates.
            For Each row In rows
              variables = New PrintEngine.PrintVariables
              Dim Categoria As String = ""
              Dim Pagamento As String = ""
              Dim Listino As String = ""
              Dim Agente As String = ""
              Dim Conto As String = ""
              Dim Fido As Double = 0.0#
              Dim Sconto As Double = 0.0#
              Dim FatturatoAnnoCorrente As Double = 0.0#
              Dim FatturatoAnnoPrecedente As Double = 0.0#
              Dim FattureAnnoPrecedente As Integer = 0
              Dim FattureAnnoCorrente As Integer = 0
              Dim DataUltimoPagamento As Object = DBNull.Value
              Dim DataUltimaFattura As Object = DBNull.Value
              Dim CategoriaF As String = ""
              Dim PagamentoF As String = ""
              Dim ListinoF As String = ""
              Dim ContoF As String = ""
              Dim FatturatoAnnoCorrenteF As Double = 0.0#
              Dim FatturatoAnnoPrecedenteF As Double = 0.0#
              Dim FattureAnnoPrecedenteF As Integer = 0
              Dim FattureAnnoCorrenteF As Integer = 0
              Dim DataUltimoPagamentoF As Object = DBNull.Value
              Dim DataUltimaFatturaF As Object = DBNull.Value
              Dim CapoArea As String = ""
              Dim IscrizioneRuolo As String = ""
              Dim Enasarco As String = ""
              ' Only the first child row of each relation is read. The conto values come from the
              ' parent row, but they are filled in only when a customer or supplier record exists.
              Dim childrenRow = row.GetChildRows("fk_anagrafiche_schedeclienti")
              If childrenRow.Length > 0 Then
                Categoria = childrenRow(0)("CategoriaNome").ToString
                Pagamento = childrenRow(0)("PagamentoNome").ToString
                Listino = childrenRow(0)("ListinoNome").ToString
                Agente = childrenRow(0)("AgenteNome").ToString
                Conto = row("ContoCliente").ToString
                ' CDbl and CInt throw if these columns hold DBNull, unlike the name columns, which
                ' pass through ToString.
                Fido = CDbl(childrenRow(0)("Fido"))
                Sconto = CDbl(childrenRow(0)("Sconto"))
                FatturatoAnnoCorrente = CDbl(childrenRow(0)("FatturatoAnnoCorrente"))
                FatturatoAnnoPrecedente = CDbl(childrenRow(0)("FatturatoAnnoPrecedente"))
                FattureAnnoPrecedente = CInt(childrenRow(0)("FattureAnnoPrecedente"))
                FattureAnnoCorrente = CInt(childrenRow(0)("FattureAnnoCorrente"))
                DataUltimoPagamento = childrenRow(0)("UltimoPagamento")
                DataUltimaFattura = childrenRow(0)("UltimaFattura")
              End If
              Dim childrenRowF = row.GetChildRows("fk_anagrafiche_schedefornitori")
              If childrenRowF.Length > 0 Then
                CategoriaF = childrenRowF(0)("CategoriaNome").ToString
                PagamentoF = childrenRowF(0)("PagamentoNome").ToString
                ListinoF = childrenRowF(0)("ListinoNome").ToString
                ContoF = row("ContoFornitore").ToString
                FatturatoAnnoCorrenteF = CDbl(childrenRowF(0)("FatturatoAnnoCorrente"))
                FatturatoAnnoPrecedenteF = CDbl(childrenRowF(0)("FatturatoAnnoPrecedente"))
                FattureAnnoPrecedenteF = CInt(childrenRowF(0)("FattureAnnoPrecedente"))
                FattureAnnoCorrenteF = CInt(childrenRowF(0)("FattureAnnoCorrente"))
                DataUltimoPagamentoF = childrenRowF(0)("UltimoPagamento")
                DataUltimaFatturaF = childrenRowF(0)("UltimaFattura")
                CapoArea = childrenRowF(0)("CapoAreaNome").ToString
                IscrizioneRuolo = childrenRowF(0)("IscrizioneRuolo").ToString
                Enasarco = childrenRowF(0)("Enasarco").ToString
              End If
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Categoria", Categoria))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Pagamento", Pagamento))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Listino", Listino))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Agente", Agente))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Conto", Conto))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Fido", Fido))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Sconto", Sconto))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FatturatoAnnoCorrente", FatturatoAnnoCorrente))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FatturatoAnnoPrecedente", FatturatoAnnoPrecedente))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FattureAnnoPrecedente", FattureAnnoPrecedente))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FattureAnnoCorrente", FattureAnnoCorrente))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.DataUltimoPagamento", DataUltimoPagamento))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.DataUltimaFattura", DataUltimaFattura))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Categoria", CategoriaF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Pagamento", PagamentoF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Listino", ListinoF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.CapoAreaAgente", CapoArea))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Conto", ContoF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FatturatoAnnoCorrente", FatturatoAnnoCorrenteF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FatturatoAnnoPrecedente", FatturatoAnnoPrecedenteF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FattureAnnoPrecedente", FattureAnnoPrecedenteF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FattureAnnoCorrente", FattureAnnoCorrenteF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.DataUltimoPagamento", DataUltimoPagamentoF))
              variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.DataUltimaFattura", DataUltimaFatturaF))
              mPrintEngine.AdditionalVariables.Add(variables, CStr(row("id")), Nothing, Nothing)
            Next
          Else
            ' The designer placeholders use the field names as text, 0 for numbers and today's
            ' date for dates, so a template can be laid out without real data.
            variables = New PrintEngine.PrintVariables
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Categoria", "Categoria"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Pagamento", "Pagamento"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Listino", "Listino"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Agente", "Agente"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Conto", "Conto"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Fido", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.Sconto", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FatturatoAnnoCorrente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FatturatoAnnoPrecedente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FattureAnnoPrecedente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.FattureAnnoCorrente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.DataUltimoPagamento", Date.Today))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaCliente.DataUltimaFattura", Date.Today))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Categoria", "Categoria"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Pagamento", "Pagamento"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Listino", "Listino"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.CapoAreaAgente", "CapoArea"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.Conto", "Conto"))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FatturatoAnnoCorrente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FatturatoAnnoPrecedente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FattureAnnoPrecedente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.FattureAnnoCorrente", 0))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.DataUltimoPagamento", Date.Today))
            variables.Add(New PrintEngine.PrintVariable("Anagrafiche.SchedaFornitore.DataUltimaFattura", Date.Today))
            mPrintEngine.AdditionalVariables.Add(variables, "-1", Nothing, Nothing)
          End If
      End Select

    End Sub

    ''' <summary>
    ''' Returns True on success and throws ApplicationException otherwise, so the callers' If only
    ''' guards the normal path. It finds the Stampe record with exactly this Id, and the record's
    ''' Tipo and FeatureTag drive all engine settings.
    ''' </summary>
    Private Shared Function InitializeEngine(ByVal Id As Integer) As Boolean
      Dim dv As Lanterex.Data.DataProvider.ADataView
      Dim rowv As DataRowView
      If mFeatures Is Nothing Then
        Throw New ApplicationException("PrintManager: è necessario impostare la proprietà Features.")
      End If
      dv = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Stampe)
      dv.RowFilter = "Id = " & Id.ToString
      ' Zero matches, or more than one, both throw, so a duplicated Id in Stampe is treated the
      ' same as a missing one.
      If dv.Count = 1 Then
        rowv = dv(0)
      Else
        rowv = Nothing
        Throw New ApplicationException("PrintManager: record di stampa richiesto non trovata.")
      End If
      Dim ext As String = ""
      ' Tipo is read as an integer and cast to PrintMode; a mode not listed below leaves the
      ' extension empty.
      Dim tipo As PrintMode = CType(CInt(rowv("Tipo")), PrintMode)
      Select Case tipo
        Case PrintMode.Report, PrintMode.List
          ext = ".lst"
        Case PrintMode.Label
          ext = ".lbl"
        Case PrintMode.Word
          ext = ".doc"
      End Select
      ' The project file name is the record Id plus the extension, so a Report with Id 12 uses
      ' 12.lst and a Label with the same Id uses 12.lbl.
      Dim k As String = rowv("Id") & ext
      mFeatureTag = CType(CInt(rowv("FeatureTag")), Lanterex.Features.ExtendedList)
      Dim c1 As String = ""
      Dim c2 As String = ""
      Dim k1 As String = ""
      Dim k2 As String = ""
      ' IgnoreTable1 and IgnoreTable2 are Shared on PrintEngine, so they are reset on every call
      ' to stop a DistinteRiBa setting from carrying over to a later print.
      PrintEngine.IgnoreTable1 = False
      PrintEngine.IgnoreTable2 = False
      ' c1 and c2 name DataRelations whose child rows the engine uses as first and second detail
      ' tables, and k1 and k2 are their sort columns. Features not listed use no child relation.
      Select Case mFeatureTag
        Case Lanterex.Features.ExtendedList.Distinta, Lanterex.Features.ExtendedList.DistintaMultipla
          c1 = "FK_Listini_ListiniArticoli"
          k1 = "Codice"
        Case Lanterex.Features.ExtendedList.GiornaleMagazzino
          c1 = "FK_Movimenti_GiornaleMagazzino"
        Case Lanterex.Features.ExtendedList.RegistrazioniContabiliGrouped
          c1 = "FK_RegistrazioniContabili_RegistrazioniContabiliDettagli"
        Case Lanterex.Features.ExtendedList.Agenti
          c1 = "FK_Anagrafiche_SchedeClienti"
        Case Lanterex.Features.ExtendedList.SchedeClientiFornitori, Lanterex.Features.ExtendedList.EstrattoContoFornitori, Lanterex.Features.ExtendedList.EstrattoContoClienti, Lanterex.Features.ExtendedList.StampaRegistroFatture
          c1 = "FK_Anagrafiche_SchedeFornitori"
        Case Lanterex.Features.ExtendedList.Servizi
          c1 = "FK_Articoli_Componenti"
        Case Lanterex.Features.ExtendedList.DatiInventario
          c1 = "FK_Inventari_DettagliInventario"
          k1 = "CodiceArticolo"
        Case Lanterex.Features.ExtendedList.Bilanci
          c1 = "FK_Bilanci_DettagliBilancio"
        Case Lanterex.Features.ExtendedList.ChiusuraIva
          c1 = "FK_ChiusuraIVA_DettagliChiusuraIVA"
        Case Lanterex.Features.ExtendedList.Anagrafiche
          ' Word documents of Anagrafiche use the due-dates relation; every other mode uses the
          ' addresses relation.
          If tipo = PrintMode.Word Then
            c1 = "FK_Anagrafiche_Scadenze"
          Else
            c1 = "FK_Anagrafiche_Indirizzi"
          End If
        Case Lanterex.Features.ExtendedList.Conti
          ' Changes the feature's own DataView, so the on-screen list also loses its filter and is
          ' sorted by Conto after printing.
          DirectCast(mFeatures(mFeatureTag).DataSource, DataView).RowFilter = ""
          DirectCast(mFeatures(mFeatureTag).DataSource, DataView).Sort = "Conto"

        Case Lanterex.Features.ExtendedList.Mastrini
          c1 = "FK_Mastrini_DettagliMastrino"
        Case Lanterex.Features.ExtendedList.RegistriIVA
          c1 = "FK_RegistriIVA_DettagliRegistroIVA"
          c2 = "FK_RegistriIVA_RiepilogoRegistroIVA"
        Case Lanterex.Features.ExtendedList.ModelliContabili
          c1 = "FK_ModelliContabili_ModelliContabiliDettagli"
        Case Lanterex.Features.ExtendedList.DistinteRiBa
          ' IgnoreTable1 is set only when the feature has a current row that is marked as grouped;
          ' if there is no CurrencyManager or no current row, the flag stays False.
          If mFeatures(mFeatureTag).CurrencyManager IsNot Nothing _
          AndAlso mFeatures(mFeatureTag).CurrentRow IsNot Nothing Then
            If CBool(mFeatures(mFeatureTag).CurrentRow.Item("IsAccorpata")) Then
              PrintEngine.IgnoreTable1 = True
            Else
              PrintEngine.IgnoreTable1 = False
            End If
          Else
            PrintEngine.IgnoreTable1 = False
          End If
          c1 = "FK_DistinteRiba_DettagliDistintaRiBa"
          k1 = "DataScadenza"
          c2 = "FK_DistinteRiba_DettagliAccorpatiDistintaRiBa"
          k2 = "DataScadenza"


        Case Lanterex.Features.ExtendedList.Documenti To Lanterex.Features.ExtendedList.DocumentiIncassi,
             Lanterex.Features.ExtendedList.DocumentiNotaImporto,
             Lanterex.Features.ExtendedList.DocumentiNotaIva

          c1 = "FK_Documenti_Righe"
          k1 = "Posizione"

        Case Else

      End Select
      With mPrintEngine
        .PrintMode = tipo
        .ProjectFile = k
        ' The engine receives the application's data provider each time.
        .DP = GenericTools.DataProvider
        'NB: modifica richiesta e decisa il 13/09/2013
        'Perciò con questa sub se l'utente fa una stampa elenco del Mastrino
        'la stampa viene fatta sui DettagliMastrino.
        If mFeatureTag = Lanterex.Features.ExtendedList.Mastrini AndAlso
           tipo = PrintMode.List Then
          .DataSource = GenericTools.DataProvider.CompanyDataSet.DettagliMastrino.DefaultView
        Else
          .DataSource = DirectCast(mFeatures(mFeatureTag).DataSource, DataView)
        End If
        .ChildRelation1 = c1
        .ChildRelation1SortBy = k1
        .ChildRelation2 = c2
        .ChildRelation2SortBy = k2
        ' Form is the shared property, so a call without a Form argument reuses the form from the
        ' last call that set one.
        .Form = Form
      End With
      Return True
    End Function

  End Class

End Namespace
