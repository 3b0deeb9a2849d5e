Namespace Forms.DataControls
Partial Class RegistrazioneContabileDataControl
    Inherits DataControl

    Friend WithEvents cboScadenza As MultiColumnDataBoundCombo
    Friend WithEvents gbGenerale As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboRegistroIva As DataBoundCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboSegnoIVA As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboDataDocumento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editNumDoc_Numero As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editNumDoc_Testo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPagamento As MultiColumnDataBoundCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editProtocollo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox5 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboTipoRegistrazione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTipoOperazione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editNumeroRegistrazione As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboAnagrafica As AnagraficaDataPanel
    Friend WithEvents cboModello As MultiColumnDataBoundCombo
    Friend WithEvents gbDettagli As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editScoAvere As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Dettagli As DataGridWithViews
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents editTotaleDare As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editScoDare As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editTotaleAvere As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents gbNote As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gbIVA As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabDettagli As Janus.Windows.UI.Tab.UITabPage
End Class
End Namespace
