' Serves as the base for document features: it clones documents with their lines and expenses,
' builds new documents from templates, and guards deleting and saving with prompts tied to
' document state and SDI data. Clona and EditFromTemplate both copy a parent row, copy each of its
' Righe and SpeseDocumenti child rows under the new document Id, move the binding to the new row
' and open it through Edit. New rows get their defaults in NewRowCreate and their warehouse reason
' in NewRowEndEdit, which needs Classe to be set already. Edit wraps the base edit between
' suspending and resuming the DocumentoDataControl secondary binding.
Imports Lanterex.Data
Imports Lanterex.Tools

Namespace Features

  Public MustInherit Class Documenti
    Inherits Lanterex.Features.Feature

    ''' <summary>
    ''' Every document feature offers the Clone command; Clona itself then turns down purchase
    ''' documents at run time.
    ''' </summary>
    Public Sub New()
      '
      Me.SupportedCommand(SupportedCommands.Clone) = True
    End Sub

    Public Overrides Sub Clona(ByVal row As System.Data.DataRowView)
      '
      Dim _CurrentDataRow As companyDataSet.DocumentiRow = row.Row
      '
      If _CurrentDataRow.Classe = Enums.Documenti.Classe.Acquisto Then
        '
        Microsoft.VisualBasic.Beep()
        ' Purchase documents are never cloned: the user hears a beep and nothing is added.
        Exit Sub
        '
      End If
      '
      Dim _TargetTable As companyDataSet.DocumentiDataTable = GenericTools.DataProvider.CompanyDataSet.Documenti
      Dim _NewRow As companyDataSet.DocumentiRow = _TargetTable.NewDocumentiRow
      ' The new row already holds its own Id from the table. It is saved here because copying
      ' ItemArray overwrites every column, Id included, and it is put back right after.
      Dim _OldId As Integer = _NewRow.Id

      _NewRow.ItemArray = _CurrentDataRow.ItemArray
      _NewRow.Id = _OldId
      '
      _NewRow.SetXmlFileNameNull()
      _NewRow.SetStatoSdiNull()
      _NewRow.SetIdentificativoSdiNull()
      _NewRow.SetDescrizioneStatoSdiNull()
      _NewRow.SetDataConsegnaSdiNull()

      ' The parent is added before its children, so each copied line and expense points to a
      ' document row that is already in the table.
      _TargetTable.Rows.Add(_NewRow)
      '
      Dim _TargetChildTable As companyDataSet.RigheDataTable = GenericTools.DataProvider.CompanyDataSet.Righe
      '
      For Each _ChildRow As companyDataSet.RigheRow In _CurrentDataRow.GetRigheRowsByFK_Documenti_Righe
        '
        Dim _NewChildRow As companyDataSet.RigheRow = _TargetChildTable.NewRigheRow
        ' Lines use the same Id-keeping copy as the parent, then each one is pointed at the new
        ' document.
        _OldId = _NewChildRow.Id
        _NewChildRow.ItemArray = _ChildRow.ItemArray
        _NewChildRow.Id = _OldId
        _NewChildRow.IdDocumento = _NewRow.Id
        _TargetChildTable.AddRigheRow(_NewChildRow)
        '
      Next
      '
      Dim _TargetSpeseTable As companyDataSet.SpeseDocumentiDataTable = GenericTools.DataProvider.CompanyDataSet.SpeseDocumenti

      '
      For Each _ChildRow As companyDataSet.SpeseDocumentiRow In _CurrentDataRow.GetSpeseDocumentiRows
        '
        Dim _NewChildRow As companyDataSet.SpeseDocumentiRow = _TargetSpeseTable.NewSpeseDocumentiRow
        _OldId = _NewChildRow.Id
        _NewChildRow.ItemArray = _ChildRow.ItemArray
        _NewChildRow.Id = _OldId
        _NewChildRow.IdDocumento = _NewRow.Id
        _TargetSpeseTable.AddSpeseDocumentiRow(_NewChildRow)
        '
      Next
      '
      _NewRow.Stato = Enums.Documenti.Stato.NonImpostato
      ' The clone gets a fresh number for its document type, the NonImpostato state, and today's
      ' date and transport time instead of the source values.
      _NewRow.NumeroParteNumerica = CInt(NewDocumentNumber(_NewRow.IdTipoDocumento))
      _NewRow.Data = Now.Date
      _NewRow.DataTrasporto = Now.Date
      _NewRow.OraTrasporto = Now

      ' DataView.Find searches on the sort key, so the view is sorted by Id first; the index Find
      ' returns for the clone becomes the binding position passed to Edit.
      mDataView.Sort = "Id"
      Dim _Index As Integer = mDataView.Find(_NewRow.Id)
      BindingContext(mDataView).Position = _Index

      Edit(mDataView(_Index), TemplateEditMode.None, True, True)

    End Sub

    ''' <summary>
    ''' Finds the template row by IdModello, copies its other columns into a new row of the view,
    ''' copies its expenses and lines from the SpeseDocumenti and Righe tables, then opens the new
    ''' row in ItemFromTemplate mode. It throws ApplicationException when no row has that IdModello.
    ''' </summary>
    Public Overrides Sub EditFromTemplate(ByVal templateId As Integer)
      '
      Dim _currentTable As DataTable = mDataView.Table

      '
      ' Risale al codice identificativo del modello dal codice selezionato
      '
      Dim _currentRow As DataRow() = _currentTable.Select("IdModello = " & templateId)
      '
      If _currentRow.Length > 0 Then
        '
        Dim _currentId As Integer = CInt(_currentRow(0)("Id"))
        Dim _newView As DataRowView = mDataView.AddNew
        _newView.BeginEdit()
        '
        _newView("IdModello") = DBNull.Value
        '
        For Each col As DataColumn In _currentTable.Columns
          '
          If col.Caption <> "Id" AndAlso col.Caption <> "IdModello" Then
            ' Columns are compared by Caption, so Id and IdModello are skipped only while their
            ' captions equal their names; the new row keeps its own Id and the IdModello cleared
            ' above.
            _newView(col.ColumnName) = _currentRow(0)(col.ColumnName)
          End If
          '
        Next col
        '
        _newView.EndEdit()
        '
        ' Individua il nuovo codice, in quanto il codice corrispondente
        ' viene ad essere modificato dopo il salvataggio
        '
        Dim newId As Integer = CInt(_newView("Id"))
        '
        '
        ' Effettua la copia delle righe dipendenti
        '
        _currentTable = GenericTools.DataProvider.GetData(DataProvider.DataKeys.SpeseDocumenti).Table
        ' Child rows are chosen by the template's Id before any copy is added, so the loop never
        ' meets the rows it creates. Each copy gets IdDocumento = newId and every other column
        ' except Id.
        _currentRow = _currentTable.Select(String.Format("IdDocumento = {0}", _currentId))
        '
        If _currentRow.Length > 0 Then
          '
          For Each dRow As DataRow In _currentRow
            '
            Dim newRow As DataRow = _currentTable.NewRow
            '
            newRow("IdDocumento") = newId
            '
            For Each col As DataColumn In _currentTable.Columns
              '
              If col.Caption <> "Id" AndAlso col.Caption <> "IdDocumento" Then
                newRow(col) = dRow(col)
              End If
              '
            Next col
            '
            _currentTable.Rows.Add(newRow)
            '
          Next dRow
          '
        End If
        '
        '
        ' Effettua la copia delle righe dipendenti
        '
        _currentTable = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Righe).Table
        ' Lines are copied the same way as the expenses, under newId.
        _currentRow = _currentTable.Select(String.Format("IdDocumento = {0}", _currentId))
        '
        If _currentRow.Length > 0 Then
          '
          For Each drow As DataRow In _currentRow
            '
            Dim newRow As DataRow = _currentTable.NewRow
            '
            newRow("IdDocumento") = newId
            '
            For Each col As DataColumn In _currentTable.Columns
              '
              If col.Caption <> "Id" AndAlso col.Caption <> "IdDocumento" Then
                newRow(col) = drow(col)
              End If
              '
            Next col
            '
            _currentTable.Rows.Add(newRow)
            '
          Next drow
        End If

        ' Moves the binding to the last row of the view before the new row is opened for editing.
        BindingContext(mDataView).Position = mDataView.Count - 1
        '
        ' Commette l'inserimento
        '
        Edit(_newView, TemplateEditMode.ItemFromTemplate, True, True)
        Exit Sub
        '
      End If
      '
      Throw New ApplicationException("Could not find the associated template record")
      '
    End Sub

    ''' <summary>
    ''' Asks the data provider for the next number for this document type; Clona turns the returned
    ''' Object into an Integer with CInt.
    ''' </summary>
    Protected Function NewDocumentNumber(ByVal documentType As Lanterex.Enums.Documenti.Tipo) As Object
      '
      Return Me.DataSource.DataProvider.NewDocumentNumber(documentType)
      '
    End Function

    ''' <summary>
    ''' Adds document defaults to the base row: state NonImpostato, VAT exclusion taken from
    ''' preferences or True when that preference is null, today's date and transport time, and the
    ''' default currency and exchange rate.
    ''' </summary>
    Protected Overrides Function NewRowCreate() As System.Data.DataRowView
      '
      Dim oRow As DataRowView = MyBase.NewRowCreate
      oRow("Stato") = Enums.Documenti.Stato.NonImpostato
      '
      If Not GenericTools.Preferenze.IsIsIvaEsclusaNull Then
        oRow("IsIvaEsclusa") = GenericTools.Preferenze.IsIvaEsclusa
      Else
        oRow("IsIvaEsclusa") = True
      End If
      '
      oRow("Data") = Now.Date
      oRow("DataTrasporto") = Now.Date
      oRow("OraTrasporto") = Now
      oRow("IdValuta") = GenericTools.DefaultValutaId
      oRow("Cambio") = GenericTools.DefaultValutaCambio
      '
      Return oRow
      '
    End Function

    ''' <summary>
    ''' Picks the warehouse reason from preferences by Classe: purchases get the purchase reason and
    ''' sales get the sales reason, each set to DBNull when its preference is null, while any other
    ''' class leaves the column unchanged. Classe must already hold a value, since CInt is applied
    ''' to it.
    ''' </summary>
    Protected Overrides Function NewRowEndEdit(row As DataRowView) As DataRowView
      '
      If CInt(row("Classe")) = Enums.Documenti.Classe.Acquisto Then
        If Not GenericTools.Preferenze.IsIdCausaleMagazzinoAcquistoNull Then
          '
          row("IdCausaleMagazzino") = GenericTools.Preferenze.IdCausaleMagazzinoAcquisto
          '
        Else
          '
          row("IdCausaleMagazzino") = DBNull.Value
          '
        End If
        '
      ElseIf CInt(row("Classe")) = Enums.Documenti.Classe.Vendita Then
        If Not GenericTools.Preferenze.IsIdCausaleMagazzinoVenditaNull Then
          '
          row("IdCausaleMagazzino") = GenericTools.Preferenze.IdCausaleMagazzinoVendita
          '
        Else
          '
          row("IdCausaleMagazzino") = DBNull.Value
          '
        End If
        '
      End If
      '
      Return MyBase.NewRowEndEdit(row)
      '
    End Function

    ''' <summary>
    ''' Deletion goes through ValidateState, so a document in one of the states listed there is
    ''' deleted only if the user answers Yes; otherwise NotDeleted is returned and the base Delete
    ''' is not called.
    ''' </summary>
    Public Overrides Function Delete(row As System.Data.DataRowView) As DeleteResult
      '
      Dim iStato As Enums.Documenti.Stato = CInt(row("Stato"))
      '
      If ValidateState(row) Then
        '
        Return MyBase.Delete(row)
        '
      Else
        '
        Return DeleteResult.NotDeleted
        '
      End If
      '
    End Function

    Public Overrides ReadOnly Property DefaultSearchField As String
      Get
        Return "RagioneSociale"
      End Get
    End Property

    Public Overrides ReadOnly Property EditControl As Forms.DataControls.DataControl
      '
      Get
        '
        If MyBase.EditControl Is Nothing Then
          '
          DataControl = New Forms.DataControls.DocumentoDataControl
          '
        End If
        '
        Return MyBase.EditControl
        '
      End Get
      '
    End Property

    ''' <summary>
    ''' The casts below need EditControl to be a DocumentoDataControl; the getter creates one when
    ''' the base returns Nothing.
    ''' </summary>
    Public Overrides Sub Edit(ByVal row As DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
      '
      If DataForm Is Nothing Then
        '
        DataForm = New Forms.DataForms.DocumentoDataForm
        '
      End If
      '
      CType(EditControl, Forms.DataControls.DocumentoDataControl).SuspendSecondaryBinding()
      ' Secondary binding stays suspended for the whole base edit and is resumed once it returns.
      MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
      CType(EditControl, Forms.DataControls.DocumentoDataControl).ResumeSecondaryBinding()
      '
    End Sub

    ''' <summary>
    ''' Valida la possibilità di salvare un documento nella base dati sulla base
    ''' del valore del codice fornito dallo Sdi. I codici eleggibili sono quelli appartenenti
    ''' agli Errori ed agli Avvisi (e comunque distintivi di un errore).
    ''' </summary>
    ''' <param name="row">Riga dati di cui validare il valore del codice Sdi</param>
    ''' <returns>True se il documento può essere salvato, altrimenti False</returns>
    ''' <remarks>
    ''' I codici Sdi sono rappresentati dalla seguente tabella
    '''  +------------------------------------------------------------------------------------+
    '''  | Identificativo | Descrizione       | Termine nella lista
    '''  +----------------+-------------------+------------------------------------------------
    '''  | 01             | Ricevuto          | Scarto                                         |
    '''  | 02             | Consegnato        | Consegna                                       |
    '''  | 03             | Scartato          | Scarto                                         |
    '''  | 04             | Mancata Consegna  | Mancata Consegna                               |
    '''  | 05             | In elaborazione   | In Elaborazione                                |
    '''  | 06             | Rifiutato        * | Rifiuto                                        |
    '''  | 07             | Scarto Esito      | Non definito, quindi sconosciuto per la licenza|
    '''  | 08             | Accettato        ^| Accettazione                                   |
    '''  | 09             | Mancata Consegna  | Non definito.                                  |
    '''  | 10             | Errore Elaborazione| Non definito.                                  |
    '''  | 11             | Annullato         | Impossibile in sede di documento in entrata    |
    '''  +------------------------------------------------------------------------------------+
    ''' </remarks>
    Friend Function ValidateSaveOnStatoSdi(ByVal row As DataRowView) As Boolean
      '
      If CInt(row("Classe")) <> Enums.Documenti.Classe.Vendita Then

        ' Only sales documents are checked; a document of any other class can always be saved.
        Return True

      ElseIf String.IsNullOrEmpty(row("StatoSdi").ToString) = True Then

        ' A null or empty StatoSdi allows saving without any further check.
        Return True

      Else

        ' CInt parses the stored state: for example "06" gives 6, which shows the warning and
        ' returns False, while "04" gives 4 and allows saving. Codes outside 1 to 11 are refused
        ' with no message.
        Select Case CInt(row("StatoSdi"))
          Case 3, 4, 7

            Return True

          Case 1, 2, 5, 6, 8, 9, 10, 11
            '
            ' gli altri stati non consentono la modifica dei dati
            '
            MessageBox.Show("Il documento è stato importato dal Servizio di Interscambio (SDI) con uno stato SDI che non consente modifiche per non creare incongruenze tra il documento in Lanterex e quanto presente nel cassetto fiscale.", _
                            "Impossibile salvare il documento", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Return False

          Case Else
            ' Per default si vieta la modifica
            '
            Return False
        End Select

      End If
      '
    End Function

    ''' <summary>
    ''' Valida la possibilità di salvare un documento nella base dati senza modificare
    ''' il suo identificativo Sdi. 
    ''' </summary>
    ''' <param name="row">Riga dati di cui validare il valore dell'identificativo Sdi</param>
    ''' <returns>
    ''' True se il documento può essere salvato, altrimenti False. Nel caso in cui
    ''' il documento risulti essere un documento importato dal servizio di Interscambio
    ''' tra Provider e AdE, il suo identificativo dovrà rimanere invariato (a partire
    ''' dal primo salvataggio successivo all'importazione)
    ''' </returns>
    ''' <remarks>Il valore del campo è rappresentato nella pagina di Lanterex relativa ai documenti</remarks>
    Friend Function ValidateSaveOnIdentificativoSdi(ByVal row As DataRowView) As Boolean
      '
      Dim sIdentificativoSdi As String = row("IdentificativoSdi").ToString
      '
      If CInt(row("Classe")) = Enums.Documenti.Classe.Acquisto AndAlso Not String.IsNullOrEmpty(sIdentificativoSdi) Then
        '
        ' Se il documento è di tipo acquisto ed ha un identificativo SDI richiedi conferma
        ' in merito alla modifica del documento
        '
        If MessageBox.Show("Il documento è stato importato dal Servizio di Interscambio (SDI) e dovrebbe rimanere invariato. " & _
                         "Per garantire la coerenza fiscale tra il documento originale e la copia in Lanterex, le eventuali modifica " & _
                         "NON influenzeranno comunque i conteggi (totali del documento). Sei sicuro di voler modificare il documento foritore?", _
                         "Attenzione", _
                         MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
          '
          Return False
          '
        End If

      End If
      '
      Return True
      '
    End Function

    ''' <summary>
    ''' Maps the document state to an Italian word for the message. For Emesso, Fatturato,
    ''' RiscontatoInFattura, Annullato, Evaso, Chiuso and Accreditato the user must answer Yes to go
    ''' on; any other state returns True with no prompt.
    ''' </summary>
    Friend Function ValidateState(ByVal row As DataRowView) As Boolean
      '
      Dim documentoStato As Enums.Documenti.Stato = row("Stato")
      Dim operazioneContabile As String = String.Empty
      Dim stato As String = String.Empty
      '
      Select Case documentoStato
        Case Enums.Documenti.Stato.Emesso
          stato = "emesso"
        Case Enums.Documenti.Stato.Fatturato
          stato = "fatturato"
        Case Enums.Documenti.Stato.RiscontatoInFattura
          stato = "scontato in fatura"
        Case Enums.Documenti.Stato.Annullato
          stato = "annullato"
        Case Enums.Documenti.Stato.Evaso
          stato = "evaso"
        Case Enums.Documenti.Stato.Chiuso
          stato = "chiuso"
        Case Enums.Documenti.Stato.Accreditato
          stato = "accreditato"
      End Select
      '
      If Not String.IsNullOrEmpty(stato) Then
        If MessageBox.Show(String.Format("Il documento è già stato {0}. E' possibile salvare le modifiche ma ciò non " _
                                         & "influenzerà il magazzino, le eventuali scadenze e/o la contabilità." _
                                         & vbCr + vbCr & "Vuoi salvare comunque le modifiche al documento?", stato), _
                                         "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
          Return True
        Else
          Return False
        End If
      Else
        Return True
      End If
      '
    End Function

    ''' <summary>
    ''' Built once on first access and kept in mQuickProperties, so the IdAnagrafica filter follows
    ''' ApplicationFolder at that moment: Acquisti lists rows with IsFornitore, Vendite lists rows
    ''' with IsCliente, and any other folder uses no filter.
    ''' </summary>
    Friend Overrides ReadOnly Property QuickProperties As System.Collections.Hashtable
      '
      Get
        '
        If mQuickProperties Is Nothing Then
          '
          mQuickProperties = New Hashtable()
          mQuickProperties.Add("Data", New Feature.QuickProperty("Data", Nothing))
          mQuickProperties.Add("Stato", New Feature.QuickProperty("Stato", Nothing))
          '
          Dim _Filter As String
          '
          Select Case Me.ApplicationFolder
            Case ApplicationFolders.Acquisti
              '
              _Filter = "IsFornitore = True"
              '
            Case ApplicationFolders.Vendite
              '
              _Filter = "IsCliente = True"
              '
            Case Else
              '
              _Filter = String.Empty
              '
          End Select
          '
          mQuickProperties.Add("IdAnagrafica", New Feature.QuickProperty("IdAnagrafica", Nothing, "RagioneSociale1", "RagioneSociale", _Filter))
          '
        End If
        '
        Return mQuickProperties
        '
      End Get
      '
    End Property

  End Class

End Namespace
