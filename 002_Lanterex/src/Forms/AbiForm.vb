' Written for part 002 from its callers (AnagraficaDataControl, BancaDataControl, DocumentoDataControl): the dialog
' that finds a bank branch by ABI and CAB in the branch archive (BrameVan.AbiControl, part 004) and returns it.

''' <summary>Finds a bank branch; ShowDialog returns the one chosen, or an empty AbiInfo when cancelled.</summary>
Public Class AbiForm
    Inherits Form

    Private WithEvents mAbi As BrameVan.AbiControl
    Private WithEvents btnOk As Button
    Private WithEvents btnAnnulla As Button

    Public Sub New()
        mAbi = New BrameVan.AbiControl() With {.Dock = DockStyle.Fill}
        Dim buttons As New FlowLayoutPanel() With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 34}
        btnAnnulla = New Button() With {.Text = "Annulla", .DialogResult = DialogResult.Cancel}
        btnOk = New Button() With {.Text = "OK", .DialogResult = DialogResult.OK}
        buttons.Controls.Add(btnAnnulla)
        buttons.Controls.Add(btnOk)
        Controls.Add(mAbi)
        Controls.Add(buttons)
        AcceptButton = btnOk
        CancelButton = btnAnnulla
        Text = "Ricerca sportello bancario (ABI/CAB)"
        ClientSize = New Size(620, 400)
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
    End Sub

    Public Overloads Function ShowDialog(ByVal owner As IWin32Window, ByVal abi As String, ByVal cab As String) As BrameVan.AbiControl.AbiInfo
        mAbi.Find(abi, cab)
        If MyBase.ShowDialog(owner) = DialogResult.OK Then Return mAbi.SelectedInfo
        Return New BrameVan.AbiControl.AbiInfo()
    End Function

End Class
