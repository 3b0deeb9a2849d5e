' Declares the fields behind the ModelloF24 data control: Janus group boxes, tab pages, calendar
' combos, edit, numeric and check boxes, plus plain labels. Every control field is declared
' WithEvents, so Visual Basic rewires any Handles-clause event handlers automatically whenever a
' field is assigned a new control instance.
Imports System.ComponentModel
Namespace Forms.DataControls
    Partial Public Class ModelloF24DataControl
        Inherits DataControl

        ''' <summary>
        ''' Typed as the IContainer interface from System.ComponentModel, which the Imports above
        ''' lets it name without qualification.
        ''' </summary>
        Private components As IContainer
        ''' <summary>
        ''' Friend access lets any code in the same assembly reach these controls, not only this
        ''' class.
        ''' </summary>
        Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents Label4 As Label
        Friend WithEvents Label5 As Label
        Friend WithEvents Label1 As Label
        Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
        ''' <summary>
        ''' CalendarCombo fields hold date values, used here and again for cboDataNascita further
        ''' down.
        ''' </summary>
        Friend WithEvents cboDataVersamento As Janus.Windows.CalendarCombo.CalendarCombo
        Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
        ''' <summary>
        ''' NumericEditBox fields, like editDetrazionePrimaCasaICI below, take numeric input, unlike
        ''' the text EditBox fields such as editNome.
        ''' </summary>
        Friend WithEvents editSaldo As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents chkVersamentoTerzi As Janus.Windows.EditControls.UICheckBox
        Friend WithEvents tabModelloF24 As TabControlWithAutoFocus
        Friend WithEvents tabErario As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabRegioni As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabICI As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabINAIL As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabAltriEnti As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabContribuente As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabDelega As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents Label9 As Label
        Friend WithEvents Label10 As Label
        Friend WithEvents Label11 As Label
        Friend WithEvents tabINPS As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents Label36 As Label
        Friend WithEvents editDetrazionePrimaCasaICI As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents editCodiceFiscale As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label52 As Label
        ''' <summary>
        ''' A UICheckBox holds a checked state, as chkVersamentoTerzi does above.
        ''' </summary>
        Friend WithEvents chkAnnoSolare As Janus.Windows.EditControls.UICheckBox
        Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents editRagioneSociale As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label53 As Label
        Friend WithEvents Label54 As Label
        Friend WithEvents cboDataNascita As Janus.Windows.CalendarCombo.CalendarCombo
        Friend WithEvents Label55 As Label
        Friend WithEvents cboSesso As Janus.Windows.EditControls.UIComboBox
        Friend WithEvents editComune As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label56 As Label
        Friend WithEvents editProvincia As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label57 As Label
        ''' <summary>
        ''' The fiscal address fields are separate controls from editComune and editProvincia, so
        ''' each pair is read and written independently.
        ''' </summary>
        Friend WithEvents editProvinciaFiscale As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label58 As Label
        Friend WithEvents editComuneFiscale As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label59 As Label
        Friend WithEvents editIndirizzoFiscale As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label60 As Label
        Friend WithEvents Label61 As Label
        ''' <summary>
        ''' The bank field uses the MultiColumnDataBoundCombo type rather than a Janus control,
        ''' while the agency, province and ABI fields that follow are plain EditBox text fields.
        ''' </summary>
        Friend WithEvents cboDelegaBanca As MultiColumnDataBoundCombo
        Friend WithEvents editDelegaProvincia As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label62 As Label
        Friend WithEvents editDelegaAgenzia As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label63 As Label
        Friend WithEvents editDelegaABI As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label65 As Label
    End Class
End Namespace
