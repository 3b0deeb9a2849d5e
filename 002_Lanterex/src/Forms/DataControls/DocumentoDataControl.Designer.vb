Namespace Forms.DataControls
Partial Class DocumentoDataControl
    Inherits DataControl

    Friend WithEvents editIVA1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editIVA4 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editIVA3 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editIVA2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboNomeArticolo As MultiColumnDataBoundCombo
    Friend WithEvents editBanca As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editIBAN As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents statusBar As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents btnProForma As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboStoricoPrezzi As NumericMultiColumnCombo
    Friend WithEvents cboPrezziDaListino As MultiColumnDataBoundCombo
    Friend WithEvents btnAnnullaFatturato As Janus.Windows.EditControls.UIButton
    Friend WithEvents editTotaleCassaPrevidenziale As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents editCassaNome As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents gbFatturaElettronica As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox13 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editCodiceCUP As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents tabFE As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents editCodiceCommessaConvenzionePA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents editCodiceCIG As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents editTotaleSplitPayment As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox9 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cboStatoSdi As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editIdentificativoSdi As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents cboDataConsegnaSdi As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents editDescrizioneStatoSdi As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents editBollo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editXmlFileName As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents lblBIC As System.Windows.Forms.Label
    Friend WithEvents editBIC As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editRiferimentoAmministrazione As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents editNumeroDocumentoPA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents gbBonusFiscale As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editBonusFiscaleCausale As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents editBonusFiscalePercentuale As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editBonusFiscaleImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents btnCollegaFatture As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents cboDataOrdinePA As Janus.Windows.CalendarCombo.CalendarCombo
End Class
End Namespace
