Namespace Forms.DataControls
Partial Class ModelloF24DataControl
    Inherits DataControl

    Friend WithEvents editCreditoErario As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents btnExport As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editUfficioErario As Janus.Windows.GridEX.EditControls.EditBox

End Class
End Namespace
