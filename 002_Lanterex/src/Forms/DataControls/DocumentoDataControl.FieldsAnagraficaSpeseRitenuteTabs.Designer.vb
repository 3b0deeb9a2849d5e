Namespace Forms.DataControls
	Partial Public Class DocumentoDataControl
		Inherits DataControl

#Region " Codice generato dalla finestra di progettazione "

		Friend WithEvents gbAnagrafica As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents cboAnagrafica As AnagraficaDataPanel
		Friend WithEvents lblIndirizzo As System.Windows.Forms.Label
		Friend WithEvents chkDestinazione As Janus.Windows.EditControls.UICheckBox
		Friend WithEvents cboIndirizzi As MultiColumnDataBoundCombo
		Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents Label1 As System.Windows.Forms.Label
		Friend WithEvents cboCausaleMagazzino As MultiColumnDataBoundCombo
		Friend WithEvents Label46 As System.Windows.Forms.Label
		Friend WithEvents Label45 As System.Windows.Forms.Label
		Friend WithEvents editCambio As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents cboValuta As MultiColumnDataBoundCombo
		Friend WithEvents Label18 As System.Windows.Forms.Label
		Friend WithEvents cboData As Janus.Windows.CalendarCombo.CalendarCombo
		Friend WithEvents Label10 As System.Windows.Forms.Label
		Friend WithEvents Label9 As System.Windows.Forms.Label
		Friend WithEvents editNumDoc_Numero As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label3 As System.Windows.Forms.Label
		Friend WithEvents cboCausale As MultiColumnDataBoundCombo
		Friend WithEvents editNumDoc_Testo As Janus.Windows.GridEX.EditControls.EditBox
		Friend WithEvents gbSpese As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents UiGroupBox11 As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents grdSpese As DataGridWithViews
		Friend WithEvents UiGroupBox8 As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents Label34 As System.Windows.Forms.Label
		Friend WithEvents editAbbuono As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label31 As System.Windows.Forms.Label
		Friend WithEvents editScontoIncondizionato As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label30 As System.Windows.Forms.Label
		Friend WithEvents Label32 As System.Windows.Forms.Label
		Friend WithEvents editScontoPagamento As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label33 As System.Windows.Forms.Label
		Friend WithEvents editSconto As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents gbRitenute As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents gbEnasarco As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents Label35 As System.Windows.Forms.Label
		Friend WithEvents editEnasarcoImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label43 As System.Windows.Forms.Label
		Friend WithEvents editEnasarco As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents gbRitenuta As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents cboIVACassa As MultiColumnDataBoundCombo
		Friend WithEvents Label41 As System.Windows.Forms.Label
		Friend WithEvents editCassa As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label36 As System.Windows.Forms.Label
		Friend WithEvents chkRitenuta As Janus.Windows.EditControls.UICheckBox
		Friend WithEvents lblRitenutaSu As System.Windows.Forms.Label
		Friend WithEvents Label38 As System.Windows.Forms.Label
		Friend WithEvents editRitenutaSuImponibile As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents lblRitenuta As System.Windows.Forms.Label
		Friend WithEvents editRitenuta As Janus.Windows.GridEX.EditControls.NumericEditBox
		Friend WithEvents Label40 As System.Windows.Forms.Label
		Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
		Friend WithEvents tabDocumento As TabControlWithAutoFocus
		Friend WithEvents tabGenerale As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents grdRighe As DataGridWithViews
		Friend WithEvents tabSpedizione As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents tabDettagli As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents tabSpese As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents tabRitenuta As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents tabTotali As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
		Friend WithEvents btnDDT As Janus.Windows.EditControls.UIButton
		Friend WithEvents btnOrdini As Janus.Windows.EditControls.UIButton
		Friend WithEvents btnAcconti As Janus.Windows.EditControls.UIButton

#End Region

	End Class

End Namespace
