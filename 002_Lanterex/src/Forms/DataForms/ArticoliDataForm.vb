' Adapts the base data form for articles. Editing opens on the general tab with the code field
' focused. The two child relations are the component and stock keys. Before closing, pending edits
' in both grids are committed.
Imports Lanterex.Forms.DataControls
Imports System.ComponentModel
Imports Lanterex.Forms.DataControls.ArticoloDataControl

Namespace Forms.DataForms
Public Class ArticoliDataForm
    Inherits Lanterex.Forms.DataForms.DataForm
    '---------------------------------------------------------------------------
    Protected Overrides Sub StartEdition()
        MyBase.StartEdition()
        ' Attiva primo tab
        Me.myDataControl.tabArticoli.SelectedTab = Me.myDataControl.TabGenerale
        Me.myDataControl.editCodice.Focus()
    End Sub
    '---------------------------------------------------------------------------
    Protected Overrides ReadOnly Property ChildRelation1() As String
        Get
            Return "FK_Articoli_Componenti"
        End Get
    End Property

    Protected Overrides ReadOnly Property ChildRelation2() As String
        Get
            Return "FK_Articoli_Giacenze"
        End Get
    End Property

    '---------------------------------------------------------------------------
    ' Ovverride per chiusura grid giacenze 
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)

        Dim ArticoloControl As ArticoloDataControl
        ' The assignment only works if mDataControl holds an ArticoloDataControl, and it fails at
        ' runtime otherwise.
        ArticoloControl = mDataControl

        ' Both grids commit their pending edits before MyBase.OnClosing runs, so the base closing
        ' logic sees current data.
        ArticoloControl.grdComponenti.GridEX.UpdateData()
        ArticoloControl.grdGiacenze.GridEX.UpdateData()

        MyBase.OnClosing(e)
    End Sub


End Class
End Namespace
