' Entering edit mode runs the base setup first, then opens tabBancaAnagrafica with the cursor in
' editNome.
Namespace Forms.DataForms
Public Class BancaDataForm
    Protected Overrides Sub StartEdition()
        MyBase.StartEdition()
        Me.BancaDataControl.tabBanca.SelectedTab = Me.BancaDataControl.tabBancaAnagrafica
        ' The tab is switched before focusing so that editNome is on the visible page.
        Me.BancaDataControl.editNome.Focus()
    End Sub
End Class
End Namespace
