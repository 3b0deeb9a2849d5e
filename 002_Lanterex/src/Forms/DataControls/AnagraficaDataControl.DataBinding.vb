' Binds the editors of AnagraficaDataControl to the current record and to the rows related to it.
' OnDataSourceChanged binds the record's own fields through AddBinding and then calls the base.
' CurrentRowChanged rebuilds the FK_Anagrafiche_SchedeClienti and FK_Anagrafiche_SchedeFornitori
' child views for the new row, keeps them in mDvVendite and mDvAcquisti, and rebinds the sale and
' purchase editors to them. BindRelations rebinds the address grid to the FK_Anagrafiche_Indirizzi
' child view. OnAllowEditChanged and OnUseTabBackgroundChanged only change how the controls behave
' and look; they do not change any bindings.
Imports Janus.Windows.EditControls
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.Features

Namespace Forms.DataControls

Partial Public Class AnagraficaDataControl
   Inherits DataControl

#Region "Public Methods"

   ''' <summary>
   ''' Calls the base first and then rebuilds both child views from the new row. Every editor bound
   ''' below points at mDvVendite or mDvAcquisti, so those fields must be replaced before any editor
   ''' is rebound. If they were not, the editors would keep showing the previous record's sheet.
   ''' </summary>
   Protected Overrides Sub CurrentRowChanged(row As DataRowView)
      MyBase.CurrentRowChanged(row)

      ' The child view holds only the rows of this record under the named relation. When the
      ' record has no sales sheet, AddNew appends a new row to the view. The editors below then
      ' always have a row to show and write to, so they never bind to an empty view.
      mDvVendite = row.CreateChildView("FK_Anagrafiche_SchedeClienti")
      If mDvVendite.Count = 0 Then
         mDvVendite.AddNew()
      End If

      ' Each row change adds the binding again, and DataBindings rejects a second binding to the
      ' same property. For that reason every binding in this method clears the collection before
      ' it adds.
      editIdVendita.DataBindings.Clear()
      editIdVendita.DataBindings.Add("Text", mDvVendite, "Id")

      ' For each lookup combo, SelectedValue writes the chosen Id into the child row's foreign-key
      ' column. Feature supplies the list, DisplayMember picks the column shown and ValueMember
      ' picks the column compared with the bound value. For example, picking the entry shown under
      ' RagioneSociale1 stores its Id in IdAgente.
      With cboAgente
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvVendite, "IdAgente")
         .Feature = Feature.Features(ExtendedList.CatalogoAgenti)
         .DisplayMember = "RagioneSociale1"
         .ValueMember = "Id"
      End With

      With cboPagamento
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvVendite, "IdPagamento")
         ' The Pagamenti list is also used by cboPagamentoFornitore. The two combos write to
         ' different child views, so a client payment and a supplier payment stay separate.
         .Feature = Feature.Features(ExtendedList.Pagamenti)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With

      With cboListino
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvVendite, "IdListino")
         .Feature = Feature.Features(ExtendedList.ListiniVendita)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With


      With cboCategoria
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvVendite, "IdCategoria")
         .Feature = Feature.Features(ExtendedList.CategorieAnagrafiche)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With

      With cboCausaleIVAVendita
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvVendite, "IdCausaleIVA")
         .Feature = Feature.Features(ExtendedList.CausaliIVA)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With
      ' This control is bound through its own SetBinding call instead of DataBindings. It still
      ' goes to the same sales row, in its Conto column.
      editContoVendita.SetBinding(mDvVendite, "Conto")

      With editFatturatoCorrente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "FatturatoAnnoCorrente")
      End With

      With editFatturatoPrecedente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "FatturatoAnnoPrecedente")
      End With

      With editFattureCorrente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "FattureAnnoCorrente")
      End With

      With editFatturePrecedente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "FattureAnnoPrecedente")
      End With

      With editFido.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "Fido")
      End With

      With editInsolutiCorrente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "InsolutiAnnoCorrente")
      End With

      With editInsolutiPrecedente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "InsolutiAnnoPrecedente")
      End With

      With editNumInsolutiCorrente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "NumeroInsolutiAnnoCorrente")
      End With

      With editNumInsolutiPrecedente.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "NumeroInsolutiAnnoPrecedente")
      End With

      With editSconto.DataBindings
         .Clear()
         .Add("Value", mDvVendite, "Sconto")
      End With

      ' The last-date fields bind BindableValue rather than Value. The numeric editors above all
      ' bind Value.
      With editUltimaFattura.DataBindings
         .Clear()
         .Add("BindableValue", mDvVendite, "UltimaFattura")
      End With

      With editUltimoInsoluto.DataBindings
         .Clear()
         .Add("BindableValue", mDvVendite, "UltimoInsoluto")
      End With

      With editUltimoPagamento.DataBindings
         .Clear()
         .Add("BindableValue", mDvVendite, "UltimoPagamento")
      End With

      ' The purchase side follows the same pattern as the sales side but uses the
      ' FK_Anagrafiche_SchedeFornitori relation. When the record has no supplier sheet, a new row
      ' is appended here as well, so the purchase editors always have a row.
      mDvAcquisti = row.CreateChildView("FK_Anagrafiche_SchedeFornitori")
      If mDvAcquisti.Count = 0 Then
         mDvAcquisti.AddNew()
      End If

      editIdAcquisto.DataBindings.Clear()
      editIdAcquisto.DataBindings.Add("Text", mDvAcquisti, "Id")

      With cboCapoArea
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvAcquisti, "IdCapoArea")
         .Feature = Feature.Features(ExtendedList.CatalogoCapiArea)
         .DisplayMember = "RagioneSociale1"
         .ValueMember = "Id"
      End With

      With cboPagamentoFornitore
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvAcquisti, "IdPagamento")
         .Feature = Feature.Features(ExtendedList.Pagamenti)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With

      With cboListinoFornitore
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvAcquisti, "IdListino")
         ' Uses the ListiniAcquisto list, whereas the sales combo uses ListiniVendita. Both combos
         ' write to a column named IdListino, but each in its own child view.
         .Feature = Feature.Features(ExtendedList.ListiniAcquisto)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With


      With cboCategoriaFornitore
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvAcquisti, "IdCategoria")
         ' The same CategorieAnagrafiche and CausaliIVA lists serve both sides. The chosen value
         ' goes to mDvAcquisti here and to mDvVendite in the matching sales combos.
         .Feature = Feature.Features(ExtendedList.CategorieAnagrafiche)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With

      With cboCausaleIVAAcquisto
         .DataBindings.Clear()
         .DataBindings.Add("SelectedValue", mDvAcquisti, "IdCausaleIVA")
         .Feature = Feature.Features(ExtendedList.CausaliIVA)
         .DisplayMember = "Nome"
         .ValueMember = "Id"
      End With
      editContoAcquisto.SetBinding(mDvAcquisti, "Conto")

      With editFatturatoCorrenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "FatturatoAnnoCorrente")
      End With

      With editFatturatoPrecedenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "FatturatoAnnoPrecedente")
      End With

      With editFattureCorrenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "FattureAnnoCorrente")
      End With

      With editFatturePrecedenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "FattureAnnoPrecedente")
      End With

      ' IscrizioneRuolo binds through Text. The other purchase figures bind Value, so this column
      ' is shown and edited as text.
      With editRuolo.DataBindings
         .Clear()
         .Add("Text", mDvAcquisti, "IscrizioneRuolo")
      End With

      With editInsolutiCorrenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "InsolutiAnnoCorrente")
      End With

      With editInsolutiPrecedenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "InsolutiAnnoPrecedente")
      End With

      With editNumInsolutiCorrenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "NumeroInsolutiAnnoCorrente")
      End With

      With editNumInsolutiPrecedenteFornitore.DataBindings
         .Clear()
         .Add("Value", mDvAcquisti, "NumeroInsolutiAnnoPrecedente")
      End With

      ' Enasarco, like IscrizioneRuolo, binds through Text.
      With editEnasarco.DataBindings
         .Clear()
         .Add("Text", mDvAcquisti, "Enasarco")
      End With

      With editUltimaFatturaFornitore.DataBindings
         .Clear()
         .Add("BindableValue", mDvAcquisti, "UltimaFattura")
      End With

      With editUltimoInsolutoFornitore.DataBindings
         .Clear()
         .Add("BindableValue", mDvAcquisti, "UltimoInsoluto")
      End With

      With editUltimoPagamentoFornitore.DataBindings
         .Clear()
         .Add("BindableValue", mDvAcquisti, "UltimoPagamento")
      End With

   End Sub

   ''' <summary>
   ''' Rebinds the address grid to the address rows of the given record.
   ''' </summary>
   Protected Overrides Sub BindRelations(ByVal row As DataRowView)
      Dim vRelation As DataView

      vRelation = row.CreateChildView("FK_Anagrafiche_Indirizzi")

      ' Detaches the selection handler before rebinding, so that the grid reset does not reach
      ' OnGridSelectionChanged. GridSelectionChanged(Nothing) is then called once directly, and
      ' the handler is attached again. Removing a handler that is not attached does nothing, so
      ' this remove-then-add pair leaves exactly one subscription however often the method runs.
      RemoveHandler grdIndirizzi.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
      grdIndirizzi.SetDataBinding(vRelation, "Anagrafiche_Indirizzi")
      GridSelectionChanged(Nothing)
      AddHandler grdIndirizzi.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged

   End Sub

   ''' <summary>
   ''' Turns editing on or off for the whole control from AllowEdit. Text and combo editors use
   ''' ReadOnly = Not AllowEdit. A new editor must be added here or it stays editable whatever
   ''' AllowEdit says.
   ''' </summary>
   Protected Overrides Sub OnAllowEditChanged()
      Me.DataBoundImage.ReadOnly = Not AllowEdit

      ' TextBox
      editBIC.ReadOnly = Not AllowEdit
      editABI.ReadOnly = Not AllowEdit
      editMail.ReadOnly = Not AllowEdit
      editPEC.ReadOnly = Not AllowEdit
      editBanca.ReadOnly = Not AllowEdit
      editCAB.ReadOnly = Not AllowEdit
      editCap.ReadOnly = Not AllowEdit
      editCC.ReadOnly = Not AllowEdit
      editCIN.ReadOnly = Not AllowEdit
      editCIN_EUR.ReadOnly = Not AllowEdit
      editCIN_Paese.ReadOnly = Not AllowEdit
      editCodFisc.ReadOnly = Not AllowEdit
      editCodice.ReadOnly = Not AllowEdit
      editContatto1Email.ReadOnly = Not AllowEdit
      editContatto1Fax.ReadOnly = Not AllowEdit
      editContatto1Incarico.ReadOnly = Not AllowEdit
      editContatto1Nome.ReadOnly = Not AllowEdit
      editContatto1Note.ReadOnly = Not AllowEdit
      editContatto1Telefono1.ReadOnly = Not AllowEdit
      editContatto1Telefono2.ReadOnly = Not AllowEdit
      editContatto2Email.ReadOnly = Not AllowEdit
      editContatto2Fax.ReadOnly = Not AllowEdit
      editContatto2Incarico.ReadOnly = Not AllowEdit
      editContatto2Nome.ReadOnly = Not AllowEdit
      editContatto2Note.ReadOnly = Not AllowEdit
      editContatto2Telefono1.ReadOnly = Not AllowEdit
      editContatto2Telefono2.ReadOnly = Not AllowEdit
      editFax.ReadOnly = Not AllowEdit
      editIndirizzo.ReadOnly = Not AllowEdit
      editLocalità.ReadOnly = Not AllowEdit
      editNote.ReadOnly = Not AllowEdit
      editNoteImportanti.ReadOnly = Not AllowEdit
      editPartitaIVA.ReadOnly = Not AllowEdit
      editPassword.ReadOnly = Not AllowEdit
      editProv.ReadOnly = Not AllowEdit
      editRagione1.ReadOnly = Not AllowEdit
      editRagione2.ReadOnly = Not AllowEdit
      editSito.ReadOnly = Not AllowEdit
      editTel1.ReadOnly = Not AllowEdit
      editTel2.ReadOnly = Not AllowEdit
      editUsername.ReadOnly = Not AllowEdit

      ' UICheckBox
      chkAgente.AutoCheck = AllowEdit
      chkCapoArea.AutoCheck = AllowEdit
      chkCliente.AutoCheck = AllowEdit
      chkFornitore.AutoCheck = AllowEdit

      chkAttivo.AutoCheck = AllowEdit
      chkGiuridica.AutoCheck = AllowEdit
      chkVettore.AutoCheck = AllowEdit
      chkElencoClientiFornitori.AutoCheck = AllowEdit

      ' Combo
      cboAgente.ReadOnly = Not AllowEdit
      cboCapoArea.ReadOnly = Not AllowEdit
      cboArea.ReadOnly = Not AllowEdit
      cboCategoria.ReadOnly = Not AllowEdit
      cboCategoriaFornitore.ReadOnly = Not AllowEdit
      cboDataInserimento.ReadOnly = Not AllowEdit
      cboListino.ReadOnly = Not AllowEdit
      cboListinoFornitore.ReadOnly = Not AllowEdit
      cboNazione.ReadOnly = Not AllowEdit
      cboPagamento.ReadOnly = Not AllowEdit
      cboPagamentoFornitore.ReadOnly = Not AllowEdit

      'editable
      editFatturatoCorrente.ReadOnly = Not AllowEdit
      editFatturatoCorrenteFornitore.ReadOnly = Not AllowEdit
      editFatturatoPrecedente.ReadOnly = Not AllowEdit
      editFatturatoPrecedenteFornitore.ReadOnly = Not AllowEdit
      editFattureCorrente.ReadOnly = Not AllowEdit
      editFattureCorrenteFornitore.ReadOnly = Not AllowEdit
      editFatturePrecedente.ReadOnly = Not AllowEdit
      editFatturePrecedenteFornitore.ReadOnly = Not AllowEdit
      editFido.ReadOnly = Not AllowEdit
      editInsolutiCorrente.ReadOnly = Not AllowEdit
      editInsolutiCorrenteFornitore.ReadOnly = Not AllowEdit
      editInsolutiPrecedente.ReadOnly = Not AllowEdit
      editInsolutiPrecedenteFornitore.ReadOnly = Not AllowEdit
      editNumInsolutiCorrente.ReadOnly = Not AllowEdit
      editNumInsolutiCorrenteFornitore.ReadOnly = Not AllowEdit
      editNumInsolutiPrecedente.ReadOnly = Not AllowEdit
      editNumInsolutiPrecedenteFornitore.ReadOnly = Not AllowEdit
      editUltimaFattura.ReadOnly = Not AllowEdit
      editUltimaFatturaFornitore.ReadOnly = Not AllowEdit
      editUltimoInsoluto.ReadOnly = Not AllowEdit
      editUltimoInsolutoFornitore.ReadOnly = Not AllowEdit
      editUltimoPagamento.ReadOnly = Not AllowEdit
      editUltimoPagamentoFornitore.ReadOnly = Not AllowEdit
      editContoVendita.ReadOnly = Not AllowEdit
      editContoAcquisto.ReadOnly = Not AllowEdit

      editEnasarco.ReadOnly = Not AllowEdit
      editRuolo.ReadOnly = Not AllowEdit
      editSconto.ReadOnly = Not AllowEdit

      ' The address grid is locked through its inner GridEX, the same object whose
      ' SelectionChanged event BindRelations manages.
      grdIndirizzi.GridEX.ReadOnly = Not AllowEdit

      ' Altri controlli
      cboValuta.ReadOnly = Not AllowEdit
      editIBAN.ReadOnly = Not AllowEdit

      cboCausaleIVAAcquisto.ReadOnly = Not AllowEdit
      cboCausaleIVAVendita.ReadOnly = Not AllowEdit

      editIndicePA.ReadOnly = Not AllowEdit
      editRifAmministrazione.ReadOnly = Not AllowEdit
      editDichiarazioneIntento.ReadOnly = Not AllowEdit

   End Sub

   ''' <summary>
   ''' Binds the fields that belong to the record itself, as opposed to its child views.
   ''' DataBoundImage binds straight to Feature.DataSource on the Immagine column rather than
   ''' through AddBinding.
   ''' </summary>
   Protected Overrides Sub OnDataSourceChanged()
      Me.DataBoundImage.SetDataBinding(Feature.DataSource, "Immagine")

      ' Controlli custom
      editContoVendita.TipoPartitario = Lanterex.Enums.PianoDeiConti.TipoConto.Vendite
      editContoAcquisto.TipoPartitario = Lanterex.Enums.PianoDeiConti.TipoConto.Acquisti

      ' The Nazione, Area and Valuta combos get their binding and their lookup list only when
      ' GenericTools.DataProvider is set. When it is Nothing, these three combos keep no binding
      ' from this method and no Feature list.
      If Not GenericTools.DataProvider Is Nothing Then
         With cboNazione
            AddBinding(cboNazione, "SelectedValue", "IdNazione")
            .DisplayMember = "Nome"
            .ValueMember = "Id"
            .Feature = Feature.Features(ExtendedList.Nazioni)
         End With

         With cboArea
            AddBinding(cboArea, "SelectedValue", "IdAreaGeografica")
            .DisplayMember = "Nome"
            .ValueMember = "Id"
            .Feature = Feature.Features(ExtendedList.AreeGeografiche)
         End With

         With cboValuta
            AddBinding(cboValuta, "SelectedValue", "IdValuta")
            .DisplayMember = "Nome"
            .ValueMember = "Id"
            .Feature = Feature.Features(ExtendedList.CatalogoValute)
         End With

      End If

      ' Each AddBinding call pairs one control property with a column name of the record. For
      ' example, editIBAN.Text goes with BancaIBAN.
      AddBinding(editIBAN, "Text", "BancaIBAN")
      AddBinding(editBIC, "Text", "BancaBIC")
      AddBinding(editABI, "Text", "BancaABI")
      AddBinding(editBanca, "Text", "BancaNome")
      AddBinding(editCAB, "Text", "BancaCAB")
      AddBinding(editCap, "Text", "CAP")
      AddBinding(editCC, "Text", "BancaCC")
      AddBinding(editCIN, "Text", "BancaCIN")
      AddBinding(editCIN_EUR, "Text", "CIN_EUR")
      AddBinding(editCIN_Paese, "Text", "CIN_Paese")
      AddBinding(editCodFisc, "Text", "CodiceFiscale")
      AddBinding(editCodice, "Text", "Codice")
      AddBinding(editContatto1Email, "Text", "Nominativo1Email")
      AddBinding(editContatto1Fax, "Text", "Nominativo1Fax")
      AddBinding(editContatto1Incarico, "Text", "Nominativo1Incarico")
      AddBinding(editContatto1Nome, "Text", "Nominativo1Nome")
      AddBinding(editContatto1Note, "Text", "Nominativo1Note")
      AddBinding(editContatto1Telefono1, "Text", "Nominativo1Telefono1")
      AddBinding(editContatto1Telefono2, "Text", "Nominativo1Telefono2")
      AddBinding(editContatto2Email, "Text", "Nominativo2Email")
      AddBinding(editContatto2Fax, "Text", "Nominativo2Fax")
      AddBinding(editContatto2Incarico, "Text", "Nominativo2Incarico")
      AddBinding(editContatto2Nome, "Text", "Nominativo2Nome")
      AddBinding(editContatto2Note, "Text", "Nominativo2Note")
      AddBinding(editContatto2Telefono1, "Text", "Nominativo2Telefono1")
      AddBinding(editContatto2Telefono2, "Text", "Nominativo2Telefono2")
      AddBinding(editMail, "Text", "Email")
      AddBinding(editPEC, "Text", "Pec")
      AddBinding(editFax, "Text", "Fax")
      AddBinding(editIndirizzo, "Text", "Indirizzo")
      AddBinding(editLocalità, "Text", "Località")
      AddBinding(editNote, "Text", "Note")
      AddBinding(editNoteImportanti, "Text", "NoteImportanti")
      AddBinding(editPartitaIVA, "Text", "PartitaIVA")
      AddBinding(editPassword, "Text", "Password")
      AddBinding(editProv, "Text", "Provincia")
      AddBinding(editRagione1, "Text", "RagioneSociale1")
      AddBinding(editRagione2, "Text", "RagioneSociale2")
      AddBinding(editSito, "Text", "http")
      AddBinding(editTel1, "Text", "Telefono1")
      AddBinding(editTel2, "Text", "Telefono2")
      AddBinding(editUsername, "Text", "Username")

      ' The check boxes bind BindableValue to the Is… flag columns. cboDataInserimento also binds
      ' BindableValue, to DataInserimento.
      AddBinding(chkAgente, "BindableValue", "IsAgente")
      AddBinding(chkAttivo, "BindableValue", "IsAttivo")
      AddBinding(chkCapoArea, "BindableValue", "IsCapoArea")
      AddBinding(chkCliente, "BindableValue", "IsCliente")
      AddBinding(chkFornitore, "BindableValue", "IsFornitore")
      AddBinding(chkGiuridica, "BindableValue", "IsPersonaGiuridica")
      AddBinding(chkVettore, "BindableValue", "IsVettore")
      AddBinding(chkElencoClientiFornitori, "BindableValue", "IsElencoClientiFornitori")
      AddBinding(cboDataInserimento, "BindableValue", "DataInserimento")
      ' IdIndirizzoPredefinito is bound through Value. It holds an address identifier, while the
      ' address rows themselves are shown in the grid that BindRelations fills.
      AddBinding(editIndirizzoPredefinito, "Value", "IdIndirizzoPredefinito")
      AddBinding(editIndicePA, "Text", "IndicePA")
      AddBinding(editRifAmministrazione, "Text", "RiferimentoAmministrazione")
      AddBinding(editDichiarazioneIntento, "Text", "DichiarazioneIntento")

      ' The base call comes last, after every binding in this method has been added.
      MyBase.OnDataSourceChanged()

   End Sub

   ''' <summary>
   ''' Picks the background of gbBackground from UseTabBackground: Tab when it is True,
   ''' ControlContainer otherwise.
   ''' </summary>
   Protected Overrides Sub OnUseTabBackgroundChanged()
      If UseTabBackground Then
         gbBackground.BackgroundStyle = BackgroundStyle.Tab
      Else
         gbBackground.BackgroundStyle = BackgroundStyle.ControlContainer
      End If

   End Sub

#End Region
End Class

End Namespace
