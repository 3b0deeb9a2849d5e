' A dialog for choosing a row's Data value (today, the document date, or a typed date) and its
' DataCompetenza value, and writing both back into the row.
Namespace Forms
Public Class DataRegistrazioneContabile
    Inherits Lanterex.Forms.GenericForm

    ''' <summary>
    ''' The row is edited in place: the constructor reads from it and btnApplica_Click writes to it.
    ''' </summary>
    Private mReg As DataRowView

    ''' <summary>
    ''' The typed date can be edited only while its option is selected.
    ''' </summary>
    Private Sub optDataIndicata_CheckedChanged(sender As Object, e As EventArgs) Handles optDataIndicata.CheckedChanged
        If optDataIndicata.Checked Then
            cboData.ReadOnly = False
            cboData.Focus()
        Else
            cboData.ReadOnly = True
        End If
    End Sub

    Public Sub New(ByRef reg As DataRowView)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mReg = reg
        optDataOdierna.Text = String.Format("Data di oggi ({0})", Now.ToShortDateString())
        Dim DocumentoData As Date = CDate(mReg("DocumentoData"))
        optDataDocumento.Text = String.Format("Data del documento ({0})", DocumentoData.ToShortDateString())
        ' The typed date defaults to the last day of the document's year, so a document dated in
        ' March of year Y gives 31 December of year Y.
        cboData.Value = New Date(DocumentoData.Year, 12, 31)
        cboCompetenza.Value = CDate(mReg("DataCompetenza"))
    End Sub

    Private Sub btnApplica_Click(sender As Object, e As EventArgs) Handles btnApplica.Click

        ' If no option is checked, Data keeps its old value, but DataCompetenza is still
        ' overwritten.
        If optDataOdierna.Checked Then
            mReg("Data") = Now.Date
        ElseIf optDataDocumento.Checked Then
            mReg("Data") = mReg("DocumentoData")
        ElseIf optDataIndicata.Checked Then
            mReg("Data") = cboData.Value
        End If
        mReg("DataCompetenza") = cboCompetenza.Value
        Close()
    End Sub

End Class
End Namespace
