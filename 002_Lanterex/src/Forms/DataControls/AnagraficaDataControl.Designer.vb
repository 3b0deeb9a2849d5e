Namespace Forms.DataControls

Partial Public Class AnagraficaDataControl

    Inherits DataControl

    Friend WithEvents Label4 As Label
    Friend WithEvents editLocalità As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As Label
    Friend WithEvents editIndirizzo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editProv As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As Label
    Friend WithEvents gbRelazione As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkAttivo As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkCapoArea As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkAgente As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkFornitore As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkCliente As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkVettore As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents tabContatti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents gbContatto2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editContatto2Email As EmailEditBox
    Friend WithEvents Label26 As Label
    Friend WithEvents editContatto2Note As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label27 As Label
    Friend WithEvents editContatto2Incarico As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label28 As Label
    Friend WithEvents editContatto2Nome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents editContatto2Fax As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label31 As Label
    Friend WithEvents editContatto2Telefono2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label32 As Label
    Friend WithEvents editContatto2Telefono1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents gbContatto1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editContatto1Email As EmailEditBox
    Friend WithEvents Label33 As Label
    Friend WithEvents editContatto1Note As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label34 As Label
    Friend WithEvents editContatto1Incarico As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label35 As Label
    Friend WithEvents editContatto1Nome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents editContatto1Fax As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label38 As Label
    Friend WithEvents editContatto1Telefono2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label39 As Label
    Friend WithEvents editContatto1Telefono1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents tabBanca As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents editCIN_Paese As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label25 As Label
    Friend WithEvents editCIN_EUR As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label23 As Label
    Friend WithEvents editCIN As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label20 As Label
    Friend WithEvents editCC As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label21 As Label
    Friend WithEvents editCAB As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label22 As Label
    Friend WithEvents editABI As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label19 As Label
    Friend WithEvents editBanca As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label24 As Label
    Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents gbNoteImportanti As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editNoteImportanti As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents gbNote As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents tabIndirizzi As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdIndirizzi As DataGridWithViews
    Friend WithEvents tabVendita As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents gbInsoluti As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editInsolutiPrecedente As Janus.Windows.GridEX.EditControls.NumericEditBox
End Class

End Namespace
