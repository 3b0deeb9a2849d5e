Namespace Forms.DataControls
Partial Public Class AnagraficaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

#Region " Componenti Windows Form Designer "

    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents editNumInsolutiPrecedente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents editNumInsolutiCorrente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents editInsolutiCorrente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents gbFatturato As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents editFatturePrecedente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents editFatturatoPrecedente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents editFattureCorrente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents editFatturatoCorrente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents gbUltime As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents editUltimoInsoluto As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents editUltimoPagamento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents editUltimaFattura As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents gbPredefiniti As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents editSconto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents editFido As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboListino As DataBoundCombo
    Friend WithEvents cboCategoria As DataBoundCombo
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cboAgente As DataBoundCombo
    Friend WithEvents cboPagamento As DataBoundCombo
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents tabAcquisto As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editInsolutiPrecedenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents editNumInsolutiPrecedenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents editNumInsolutiCorrenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents editInsolutiCorrenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents editFatturePrecedenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents editFatturatoPrecedenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents editFattureCorrenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents editFatturatoCorrenteFornitore As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents editUltimoInsolutoFornitore As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents editUltimoPagamentoFornitore As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents editUltimaFatturaFornitore As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents UiGroupBox5 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox6 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editEnasarco As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editRuolo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As Label
    Friend WithEvents cboListinoFornitore As DataBoundCombo
    Friend WithEvents cboCapoArea As DataBoundCombo
#End Region

End Class
End Namespace
