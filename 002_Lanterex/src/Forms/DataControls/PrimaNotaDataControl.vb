' Edits one prima nota row and can fill it from an open scadenza of the chosen subject.
' OnDataSourceChanged binds the editors to the row's columns and fills the lookup lists.
' btnScadenza_Click lists the subject's unpaid scadenze in a picker dialog, and ImportaScadenza
' copies the chosen one into the editors and keeps it in myScadenza. On save, ValidateData checks
' the edited fields against that scadenza before the mandatory-field checks, and UpdateChanges
' then marks it as paid. Moving to another row clears myScadenza, so an import only counts for the
' row it was made on.
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums
Imports Lanterex.Enums.PrimaNota
Imports Lanterex.Features
Imports Lanterex.Tools

Imports Janus.Windows.CalendarCombo
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock

Namespace Forms.DataControls

  Public Class PrimaNotaDataControl
    Inherits DataControl

    ''' <summary>
    ''' Scadenza imported for the current row, or Nothing. It switches on the mismatch check in
    ''' ValidateData and the paid marking in UpdateChanges, and is reset by CurrentRowChanged and at
    ''' the start of ImportaScadenza.
    ''' </summary>
    Private myScadenza As companyDataSet.ScadenzeRow

#Region " Windows Form Designer generated code "

    Public Sub New()
      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()

      'Add any initialization after the InitializeComponent() call
      editScadenzaId.Visible = False
      ' The two Id boxes stay bound to IdScadenza and IdDocumento but are never shown;
      ' ImportaScadenza fills them.
      editDocumentoId.Visible = False
    End Sub

#End Region


    ''' <summary>
    ''' Each editor is tied to a column of the bound row, and the combos get their item lists from
    ''' company dataset tables. The base call comes last, after every binding and list source is
    ''' set.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()

      AddBinding(editNote, "Text", "Note")
      AddBinding(editRifPagamento, "Text", "RifPagamento")
      AddBinding(editImportoEntrata, "Value", "ImportoEntrata")
      AddBinding(editImportoUscita, "Value", "ImportoUscita")
      AddBinding(editNumero, "Value", "DocumentoNumero")
      AddBinding(editNumeroTesto, "Text", "DocumentoNumeroTesto")
      AddBinding(cboDataDocumento, "BindableValue", "DocumentoData")
      AddBinding(cboData, "BindableValue", "Data")
      AddBinding(cboTipo, "SelectedValue", "TipoPrimaNota")
      AddBinding(editScadenzaId, "Text", "IdScadenza")
      AddBinding(editDocumentoId, "Text", "IdDocumento")

      'Caricamento della check list dei soggetti
      AddBinding(cboSoggetto, "Value", "IdAnagrafica")
      cboSoggetto.Feature = Feature.Features(ExtendedList.Anagrafiche)

      AddBinding(cboRisorsa, "SelectedValue", "IdRisorsa")
      cboRisorsa.DisplayMember = "Nome"
      cboRisorsa.ValueMember = "Id"
      ' The resource list is the Banche table: Nome is shown and Id is written to IdRisorsa.
      cboRisorsa.DataSource = GenericTools.DataProvider.CompanyDataSet.Banche

      AddBinding(cboModalita, "SelectedValue", "IdModalitaPagamento")
      cboModalita.DisplayMember = "Nome"
      cboModalita.ValueMember = "Id"
      cboModalita.DataSource = GenericTools.DataProvider.CompanyDataSet.ModalitàPagamento

      MyBase.OnDataSourceChanged()

    End Sub

    ''' <summary>
    ''' Every visible editor follows AllowEdit. btnScadenza is not locked here; its click handler
    ''' checks AllowEdit itself and beeps.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()

      cboTipo.ReadOnly = Not AllowEdit
      cboData.ReadOnly = Not AllowEdit
      cboRisorsa.ReadOnly = Not AllowEdit
      cboSoggetto.ReadOnly = Not AllowEdit
      cboModalita.ReadOnly = Not AllowEdit
      editNote.ReadOnly = Not AllowEdit
      editRifPagamento.ReadOnly = Not AllowEdit
      editImportoEntrata.ReadOnly = Not AllowEdit
      editImportoUscita.ReadOnly = Not AllowEdit
      editNumero.ReadOnly = Not AllowEdit
      editNumeroTesto.ReadOnly = Not AllowEdit
      cboDataDocumento.ReadOnly = Not AllowEdit

    End Sub

    Public Overrides ReadOnly Property PreferredSize() As System.Drawing.Size
      Get
        ' Fixed layout size of 462 by 290 pixels.
        Return New Size(462, 290)
      End Get
    End Property

    ''' <summary>
    ''' ControlContainer style when the control sits on a tab background, Panel style otherwise.
    ''' </summary>
    Protected Overrides Sub OnUseTabBackgroundChanged()

      If (UseTabBackground) Then
        gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
      Else
        gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
      End If

    End Sub

    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)

      MyBase.CurrentRowChanged(row)

      ' Forgetting the scadenza here stops one row's import from being checked against, or marked
      ' paid by, a different row.
      myScadenza = Nothing

    End Sub

    ''' <summary>
    ''' Two phases. If a scadenza was imported, the first field that differs from it raises a Yes/No
    ''' warning, and Yes cancels the save. Then the mandatory fields are checked in a fixed order;
    ''' the first failure shows a message, focuses that editor and returns False.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean

      ' Fields are compared in order: subject, payment mode, amount, date. Only the first mismatch
      ' is reported, so Campo holds one field name at most.
      If myScadenza IsNot Nothing Then
        Dim Campo As String = String.Empty
        Dim ControlloFocus As Control
        With myScadenza
          Dim tipo As Enums.Scadenze.Tipo = .TipoScadenza
          ' A missing subject also counts as a mismatch. Example: the scadenza has IdAnagrafica 12
          ' and the user picked subject 15, so Campo becomes "Soggetto" and focus goes to
          ' cboSoggetto.
          If cboSoggetto.Value Is Nothing OrElse cboSoggetto.Value Is DBNull.Value OrElse Not .IdAnagrafica = cboSoggetto.Value Then
            Campo = "Soggetto"
            ControlloFocus = cboSoggetto
          ElseIf Not .IsIdModalitàPagamentoNull AndAlso Not .IdModalitàPagamento = cboModalita.SelectedValue Then
            Campo = "Modalità di pagamento"
            ControlloFocus = cboModalita
          ElseIf (tipo = Enums.Scadenze.Tipo.Cliente OrElse tipo = Enums.Scadenze.Tipo.PresoAReddito) AndAlso Not .ImportoDaPagare = editImportoEntrata.Value Then
            Campo = "Importo da pagare"
            ControlloFocus = editImportoEntrata
          ElseIf (tipo = Enums.Scadenze.Tipo.Fornitore OrElse tipo = Enums.Scadenze.Tipo.AltroFornitore) AndAlso Not .ImportoDaPagare = editImportoUscita.Value Then
            Campo = "Importo da pagare"
            ControlloFocus = editImportoUscita
          ElseIf cboData.BindableValue Is Nothing OrElse cboData.BindableValue Is DBNull.Value OrElse Not cboData.BindableValue = myScadenza.DataScadenza Then
            Campo = "Data scadenza"
            ControlloFocus = cboData
          End If
        End With

        ' An empty Campo means every compared field matched. Answering No falls through to the
        ' mandatory checks below.
        If Not String.IsNullOrEmpty(Campo) Then
          If MessageBox.Show(String.Format("Attenzione! Il campo '{0}' non corrisponde a quello della scadenza originale." +
                                           " Annullare il salvataggio per verificare la congruità dei dati (risposta consigliata)?" +
                                           " Rispondendo No si proseguirà comunque col salvataggio.", Campo), "Dati con congrui", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            If ControlloFocus IsNot Nothing Then ControlloFocus.Focus()
            Return False
          End If
        End If

      End If

      If cboTipo.SelectedValue Is Nothing Then
        MessageBox.Show("E' necessario indicare il tipo di registrazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        cboTipo.Focus()
        Return False
      ElseIf cboData.BindableValue Is Nothing OrElse cboData.BindableValue Is DBNull.Value Then
        MessageBox.Show("E' necessario indicare la data di registrazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        cboData.Focus()
        Return False
      ElseIf cboRisorsa.SelectedValue Is Nothing OrElse cboRisorsa.SelectedValue Is DBNull.Value Then
        MessageBox.Show("E' necessario indicare la risorsa impiegata nella registrazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        cboRisorsa.Focus()
        Return False
      ElseIf cboSoggetto.Value Is DBNull.Value AndAlso (CInt(cboTipo.SelectedValue) = TipoNota.Entrata OrElse CInt(cboTipo.SelectedValue) = TipoNota.Uscita) Then
        MessageBox.Show("E' necessario indicare il soggetto della registrazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        cboSoggetto.Focus()
        Return False
      ElseIf cboModalita.SelectedValue Is Nothing OrElse cboModalita.SelectedValue Is DBNull.Value Then
        MessageBox.Show("E' necessario indicare la modalità di pagamento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        cboModalita.Focus()
        Return False
      ElseIf CInt(cboTipo.SelectedValue) = TipoNota.Entrata AndAlso editImportoEntrata.Value = 0 Then
        MessageBox.Show("E' necessario indicare un importo.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        editImportoEntrata.Focus()
        Return False
      ElseIf CInt(cboTipo.SelectedValue) = TipoNota.Uscita AndAlso editImportoUscita.Value = 0 Then
        MessageBox.Show("E' necessario indicare un importo.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        editImportoUscita.Focus()
        Return False
      Else
        Return True
      End If

    End Function

    Public Overrides ReadOnly Property DisplayField() As String
      Get
        ' Empty string: no field is named as this control's display field.
        Return String.Empty
      End Get
    End Property

    ''' <summary>
    ''' Only one amount box is in use at a time. The box for the selected type is brought to the
    ''' front and the other is set to 0. Example: switching to Uscita sets ImportoEntrata to 0.
    ''' SaldoIniziale uses the uscita box and SaldoFinale the entrata box. Nothing changes while the
    ''' typed text is not in the list or the value is DBNull.
    ''' </summary>
    Private Sub cboTipo_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipo.SelectedValueChanged

      If Not cboTipo.NotInList AndAlso Not cboTipo.SelectedValue Is DBNull.Value Then
        Select Case CType(cboTipo.SelectedValue, TipoNota)
          Case TipoNota.GirocontoInUscita, TipoNota.SaldoIniziale, TipoNota.Uscita
            editImportoUscita.BringToFront()
            editImportoEntrata.Value = 0
          Case TipoNota.Entrata, TipoNota.GirocontoInEntrata, TipoNota.SaldoFinale
            editImportoEntrata.BringToFront()
            editImportoUscita.Value = 0
        End Select

      End If

    End Sub

    ''' <summary>
    ''' Scadenze can only be looked up once a subject is chosen.
    ''' </summary>
    Private Sub cboSoggetto_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSoggetto.ValueChanged

      If Not cboSoggetto.Value Is Nothing AndAlso Not cboSoggetto.Value Is DBNull.Value Then
        btnScadenza.Enabled = True
      Else
        btnScadenza.Enabled = False
      End If

    End Sub

    ''' <summary>
    ''' Looks up the subject's unpaid scadenze, lets the user pick one in PrimaNotaImportaScadenza,
    ''' then hands its Id to ImportaScadenza.
    ''' </summary>
    Private Sub btnScadenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScadenza.Click

      If Not AllowEdit Then
        Beep()
        Return
      End If

      If cboSoggetto.Value Is DBNull.Value Then
        MessageBox.Show("E' necessario selezionare un soggetto prima di poter richiamare una scadenza.", "Soggetto mancante", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        cboSoggetto.Focus()
        Return
      End If

      ' Effettua una ricerca delle scadenze del soggetto selezionato
      Cursor.Current = Cursors.WaitCursor

      Dim AnagraficaId As Integer = CInt(cboSoggetto.Value)
      ' The view is filtered and sorted in place. Sorting by DataScadenza puts the earliest due
      ' date first, and that is the row SelectedIndex 0 selects below.
      Dim scadenze As Data.DataProvider.ADataView = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Scadenze)

      ' Example: for subject 42 the filter is "IdAnagrafica = 42 AND IsPagata = False".
      scadenze.RowFilter = String.Format("IdAnagrafica = {0} AND IsPagata = False", AnagraficaId)
      scadenze.Sort = "DataScadenza"

      Cursor.Current = Cursors.Default

      ' Se non ci sono scadenze aperte per il soggetto segnala e termina
      ' la procedura di ricerca.
      If scadenze.Count = 0 Then
        Beep()
        MessageBox.Show("Non ci sono scadenze sospese per il soggetto selezionato", "Scadenze non trovate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return
      End If

      'Chiede quale scadenza utilizzare
      Dim frm As New PrimaNotaImportaScadenza()
      frm.lblSoggetto.Text = cboSoggetto.Text
      With frm.cboScadenze

        With .DropDownList
          .SetDataBinding(scadenze, "")
          .ValueMember = "Id"
          .DisplayMember = "DataScadenza"

          'Prende una struttura classica
          .RetrieveStructure()
          'Seleziona le colonne da mostrare
          Dim colDataScadeza As GridEXColumn = .Columns("DataScadenza")
          Dim colImporto As GridEXColumn = .Columns("Importo")
          Dim colImportoDaPagare As GridEXColumn = .Columns("ImportoDaPagare")
          Dim colDocumento As GridEXColumn = .Columns("DocumentoNumero")
          Dim colDataDocumento As GridEXColumn = .Columns("DocumentoData")
          .Columns.Clear()
          .Columns.Add(colDataScadeza)
          .Columns.Add(colImporto)
          .Columns.Add(colImportoDaPagare)
          .Columns.Add(colDocumento)
          .Columns.Add(colDataDocumento)

          'Imposta le colonne
          colDataScadeza.TextAlignment = TextAlignment.Center
          colDataScadeza.HeaderAlignment = TextAlignment.Center
          colDataScadeza.FormatString = "d"
          colDataScadeza.Caption = "Scadenza"

          colImporto.FormatString = "n2"
          colImporto.TextAlignment = TextAlignment.Far
          colImporto.HeaderAlignment = TextAlignment.Center

          colImportoDaPagare.TextAlignment = TextAlignment.Far
          colImportoDaPagare.HeaderAlignment = TextAlignment.Center
          colImportoDaPagare.FormatString = "n2"
          colImportoDaPagare.Caption = "Da pagare"

          colDocumento.HeaderAlignment = TextAlignment.Center
          colDocumento.TextAlignment = TextAlignment.Far
          colDocumento.Caption = "Documento"

          colDataDocumento.HeaderAlignment = TextAlignment.Center
          colDataDocumento.TextAlignment = TextAlignment.Center
          colDataDocumento.Caption = "Data Documento"
          colDataDocumento.FormatString = "d"


        End With

        .SelectedIndex = 0

      End With

      ' Without a parent form the dialog is not shown and nothing is imported; the form is
      ' disposed either way.
      If Not ParentForm Is Nothing Then
        'Importa la scadenza scelta
        If frm.ShowDialog(ParentForm) = Windows.Forms.DialogResult.OK AndAlso Not frm.cboScadenze.Value Is DBNull.Value Then
          ImportaScadenza(CInt(frm.cboScadenze.Value))
        End If
      End If

      frm.Dispose()

    End Sub

    ''' <summary>
    ''' Copies the chosen scadenza into the editors and, for the two Id columns, directly into the
    ''' current row. Because the registration date is set to the due date and the amount to
    ''' ImportoDaPagare, ValidateData finds no mismatch unless the user edits them afterwards.
    ''' </summary>
    Private Sub ImportaScadenza(ByVal IdScadenza As Integer)

      myScadenza = Nothing

      ' A failed lookup is ignored: myScadenza stays Nothing and the else branch clears the Id
      ' boxes.
      Try
        myScadenza = GenericTools.DataProvider.CompanyDataSet.Scadenze.FindById(IdScadenza)
      Catch ex As Exception
      End Try

      If myScadenza IsNot Nothing Then
        ' prima nota
        Select Case myScadenza.TipoScadenza
          Case Enums.Scadenze.Tipo.Cliente, Enums.Scadenze.Tipo.PresoAReddito
            cboTipo.SelectedValue = 1
            editImportoEntrata.Value = myScadenza.ImportoDaPagare
          Case Else
            cboTipo.SelectedValue = 2
            editImportoUscita.Value = myScadenza.ImportoDaPagare
        End Select
        'numero data soggetto modalita e data scadenza
        cboData.BindableValue = myScadenza.DataScadenza
        If myScadenza.ModalitàPagamentoRow IsNot Nothing Then
          cboModalita.SelectedValue = myScadenza.ModalitàPagamentoRow.Id
        End If
        ' The hidden boxes show the Ids, and the row is given them here: Mono gives a hidden box no handle, so its
        ' binding never writes to the row.
        editScadenzaId.Text = myScadenza.Id
        Feature.CurrentRow("IdScadenza") = myScadenza.Id

        'documento riferimento
        If Not myScadenza.IsIdDocumentoNull() Then
          editDocumentoId.Text = myScadenza.IdDocumento
        Else
          editDocumentoId.Text = String.Empty
        End If
        ' The raw column value is copied, so a null IdDocumento stays DBNull in the row.
        Feature.CurrentRow("IdDocumento") = myScadenza("IdDocumento")

        'numero
        If Not myScadenza.IsDocumentoNumeroParteNumericaNull Then
          editNumero.Value = myScadenza.DocumentoNumeroParteNumerica
        Else
          editNumero.Text = String.Empty
        End If

        'altro numero
        If Not myScadenza.IsDocumentoNumeroParteTestoNull Then
          editNumeroTesto.Text = myScadenza.DocumentoNumeroParteTesto
        Else
          editNumeroTesto.Text = String.Empty
        End If

        'data
        If Not myScadenza.IsDocumentoDataNull Then
          cboDataDocumento.BindableValue = myScadenza.DocumentoData
        Else
          ' No document date: the calendar is cleared instead of keeping an old date.
          cboDataDocumento.IsNullDate = True
        End If

      Else
        editScadenzaId.Text = String.Empty
        editDocumentoId.Text = String.Empty
      End If

    End Sub
    ''' <summary>
    ''' After the base save, the imported scadenza is flagged as paid by hand with the registration
    ''' date as payment date, and the Scadenze table is saved on its own.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)

      MyBase.UpdateChanges(deleting)

      If myScadenza IsNot Nothing Then
        myScadenza.IsPagataManualmente = True
        myScadenza.DataPagamento = cboData.BindableValue
        GenericTools.UpdateCompany(Data.DataProvider.DataKeys.Scadenze)
      End If

    End Sub

  End Class

End Namespace
