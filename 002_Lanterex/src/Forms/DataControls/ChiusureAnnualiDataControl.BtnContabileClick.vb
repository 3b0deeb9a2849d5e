' Written for part 002: the handler the closing control's constructor attaches to its accounting-close button
' (btnContabile), which nothing held: it checks the closing's data, closes the income statement and the balance
' sheet, saves the closing and reopening entries where the control persists its data (the section's pane), and ends
' the hosting dialog with OK.
Namespace Forms.DataControls

    Partial Class ChiusureAnnualiDataControl

        Private Sub btnContabile_Click(ByVal sender As Object, ByVal e As EventArgs)
            If Not ValidateChiusuraContabile() Then Exit Sub
            ChiusuraEconomico()
            ChiusuraPatrimoniale()
            If PersistData Then Lanterex.Tools.GenericTools.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.RegistrazioniContabili, Lanterex.Data.DataProvider.DataKeys.RegistrazioniContabiliDettagli)
            Dim form As Form = Me.FindForm()
            If form IsNot Nothing AndAlso form.Modal Then form.DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
