' Starting an edit selects the service tab and focuses the code field.
Namespace Forms.DataForms
Public Class PrestazioneDataForm

    Protected Overrides Sub StartEdition()
        MyBase.StartEdition()
        myDataControl.tabPrestazioni.SelectedTab = myDataControl.tabPrestazione
        myDataControl.editCodice.Focus()
    End Sub

End Class
End Namespace
