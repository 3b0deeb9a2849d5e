Namespace Forms.DataControls
Partial Class AnagraficaDataControl
    Inherits DataControl

    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents cboPagamentoFornitore As DataBoundCombo
    Friend WithEvents cboCategoriaFornitore As DataBoundCombo
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents cboValuta As DataBoundCombo
    Friend WithEvents Label76 As Label
    Friend WithEvents editContoVendita As ContoPartitario
    Friend WithEvents editContoAcquisto As ContoPartitario
End Class
End Namespace
