' Switches the document editor between editable and view-only by pushing the inherited AllowEdit
' flag onto its child controls. The single override below is the only code here: it reads
' AllowEdit once per assignment and writes the opposite value to each listed control's ReadOnly,
' or the same value to AutoCheck for check boxes. Controls stay enabled, so their values remain
' visible and selectable while locked.
Imports Lanterex.Data

Namespace Forms.DataControls

  Partial Public Class DocumentoDataControl
    Inherits DataControl

    ''' <summary>
    ''' Overrides the base DataControl hook; it keeps no state of its own, so calling it again with
    ''' the same AllowEdit leaves the controls unchanged. A control added to the form stays editable
    ''' in view mode unless a line for it is added here.
    ''' </summary>
    Protected Overloads Overrides Sub OnAllowEditChanged()

      ' With AllowEdit False, ReadOnly becomes True, so the embedded PDF viewer is locked along
      ' with the data fields.
      Me.PdfBrowser.ReadOnly = Not Me.AllowEdit
      ' Check boxes are locked through AutoCheck instead of ReadOnly, so the flag is assigned
      ' directly rather than negated; with AutoCheck False, clicks no longer toggle the box, while
      ' code can still set Checked.
      chkDestinazione.AutoCheck = Me.AllowEdit
      cboValidità.ReadOnly = Not Me.AllowEdit
      editAbbuono.ReadOnly = Not Me.AllowEdit
      editABI.ReadOnly = Not Me.AllowEdit
      editAspetto.ReadOnly = Not Me.AllowEdit
      editAutista.ReadOnly = Not Me.AllowEdit
      editCAB.ReadOnly = Not Me.AllowEdit
      editCambio.ReadOnly = Not Me.AllowEdit
      editCassa.ReadOnly = Not Me.AllowEdit
      editCassaNome.ReadOnly = Not Me.AllowEdit
      editCC.ReadOnly = Not Me.AllowEdit
      editCIN.ReadOnly = Not Me.AllowEdit
      editCIN_EUR.ReadOnly = Not Me.AllowEdit
      editCIN_Paese.ReadOnly = Not Me.AllowEdit
      editBIC.ReadOnly = Not Me.AllowEdit
      editIBAN.ReadOnly = Not Me.AllowEdit
      editColli.ReadOnly = Not Me.AllowEdit
      editEnasarco.ReadOnly = Not Me.AllowEdit
      editEnasarcoImporto.ReadOnly = Not Me.AllowEdit
      editNote.ReadOnly = Not Me.AllowEdit
      editNumDoc_Numero.ReadOnly = Not Me.AllowEdit
      editNumDoc_Testo.ReadOnly = Not Me.AllowEdit
      editOra.ReadOnly = Not Me.AllowEdit
      editPatente.ReadOnly = Not Me.AllowEdit
      editPeso.ReadOnly = Not Me.AllowEdit
      editRitenuta.ReadOnly = Not Me.AllowEdit
      editRitenutaSuImponibile.ReadOnly = Not Me.AllowEdit
      editSconto.ReadOnly = Not Me.AllowEdit
      editScontoIncondizionato.ReadOnly = Not Me.AllowEdit
      editScontoPagamento.ReadOnly = Not Me.AllowEdit
      editScontoPagamento.ReadOnly = Not Me.AllowEdit
      editTarga.ReadOnly = Not Me.AllowEdit
      editUM.ReadOnly = Not Me.AllowEdit

      cboAgente.ReadOnly = Not Me.AllowEdit
      cboArticolo.ReadOnly = Not Me.AllowEdit
      editBanca.ReadOnly = Not Me.AllowEdit
      cboCausale.ReadOnly = Not Me.AllowEdit
      cboColore.ReadOnly = Not Me.AllowEdit
      cboContatto.ReadOnly = Not Me.AllowEdit
      cboData.ReadOnly = Not Me.AllowEdit
      cboDataOrdinePA.ReadOnly = Not Me.AllowEdit
      cboInizioScadenze.ReadOnly = Not Me.AllowEdit
      cboInizioTrasporto.ReadOnly = Not Me.AllowEdit
      cboIva.ReadOnly = Not Me.AllowEdit
      cboIVACassa.ReadOnly = Not Me.AllowEdit
      cboLotto.ReadOnly = Not Me.AllowEdit
      cboMezzo.ReadOnly = Not Me.AllowEdit
      cboPagamento.ReadOnly = Not Me.AllowEdit
      cboPorto.ReadOnly = Not Me.AllowEdit
      cboValuta.ReadOnly = Not Me.AllowEdit
      cboVettore.ReadOnly = Not Me.AllowEdit

      cboCausaleMagazzino.ReadOnly = Not Me.AllowEdit
      chkRitenuta.AutoCheck = Me.AllowEdit
      Me.cboAnagrafica.ReadOnly = Not Me.AllowEdit
      ' Making both grids read-only stops in-place cell edits in view mode.
      Me.grdRighe.ReadOnly = Not Me.AllowEdit
      Me.grdSpese.ReadOnly = Not Me.AllowEdit

      editCodiceCIG.ReadOnly = Not Me.AllowEdit
      editCodiceCUP.ReadOnly = Not Me.AllowEdit
      editCodiceCommessaConvenzionePA.ReadOnly = Not Me.AllowEdit
      editNumeroDocumentoPA.ReadOnly = Not Me.AllowEdit
      editRiferimentoAmministrazione.ReadOnly = Not Me.AllowEdit
      editBollo.ReadOnly = Not Me.AllowEdit
      editBonusFiscalePercentuale.ReadOnly = Not Me.AllowEdit
      editBonusFiscaleCausale.ReadOnly = Not Me.AllowEdit

    End Sub

  End Class

End Namespace
