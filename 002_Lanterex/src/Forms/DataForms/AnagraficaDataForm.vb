' Adapts the base data form for anagrafica records. Editing opens on the general tab with the code
' field focused, and the two child relations are the client and supplier schedule keys.
Namespace Forms.DataForms
Public Class AnagraficaDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    Protected Overrides Sub StartEdition()
        MyBase.StartEdition()
        ' Attiva primo tab
        Me.myDataControl.tabAnagrafica.SelectedTab = Me.myDataControl.tabGenerale
        Me.myDataControl.editCodice.Focus()
    End Sub

    Protected Overrides ReadOnly Property ChildRelation1() As String
        Get
            Return "FK_Anagrafiche_SchedeClienti"
        End Get
    End Property

    Protected Overrides ReadOnly Property ChildRelation2() As String
        Get
            Return "FK_Anagrafiche_SchedeFornitori"
        End Get
    End Property

End Class
End Namespace
