Namespace Forms.DataControls
Partial Public Class AnagraficaDataControl
    Inherits DataControl

    Private mDvVendite As System.Data.DataView
    Friend WithEvents editIdVendita As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editIdAcquisto As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents lblIndirizzoPredefinito As System.Windows.Forms.Label
    Friend WithEvents editIndirizzoPredefinito As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents btnSvuotaIndirizzo As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents editIBAN As Janus.Windows.GridEX.EditControls.EditBox

    Private mDvAcquisti As System.Data.DataView
    Friend WithEvents UiGroupBox7 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox8 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkElencoClientiFornitori As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboCausaleIVAVendita As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents cboCausaleIVAAcquisto As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents editPEC As Lanterex.Forms.EmailEditBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox9 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editIndicePA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents editBIC As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editRifAmministrazione As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents editDichiarazioneIntento As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents dataDichiarazione As System.Windows.Forms.Label

    'Richiesto da Progettazione Controlli.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabAnagrafica As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabGenerale As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents DataBoundImage As Lanterex.Forms.DataBoundImage
    Friend WithEvents gbPrincipale As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkGiuridica As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboDataInserimento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents editRagione2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editRagione1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editCodFisc As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editPartitaIVA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents gbTelefoni As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editSito As Lanterex.Forms.URLEditBox
    Friend WithEvents editMail As Lanterex.Forms.EmailEditBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents editPassword As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents editUsername As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents editFax As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents editTel2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editTel1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents gbIndirizzo As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboNazione As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboArea As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editCap As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
End Namespace
