Imports Lanterex.Licensing

''' <summary>
''' The registration dialog as the start opens it (License.ShowRegistrationDialog), under Xvfb: the
''' registration data and an activation code are entered and Attiva is pressed. The licensing
''' stand-in accepts no code, so the activation is refused and the licence stays inactive.
''' </summary>
Public Class RegistrationDialogTests

    <Fact>
    Public Sub CodeEntered_ActivationRefused()
        Dim step1 As Integer = 0
        Dim ticks As Integer = 0
        Dim failure As Exception = Nothing
        Dim activationTab As Boolean, codeBoxShown As Boolean, installEnabled As Boolean
        Dim refusedCaption As String = Nothing
        Dim activeAfter As Boolean = True

        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                Try
                    Dim form As RegistrazioneForm = Application.OpenForms.OfType(Of RegistrazioneForm)().FirstOrDefault()
                    If ticks > 100 Then
                        ' Give up: close whatever is open so the test ends.
                        timer.Stop()
                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            f.Close()
                        Next
                        Return
                    End If
                    Select Case step1
                        Case 0
                            If form Is Nothing OrElse Not form.Visible Then Return
                            step1 = 1
                            activationTab = form.tabLicenze.SelectedTab Is form.tabAttivazione
                            codeBoxShown = form.CodeEntryControl.Visible
                            form.editAzienda.Text = "Rossi Forniture srl"
                            form.editTelefono.Text = "02 1234567"
                            form.editEmail.Text = "info@example.com"
                            form.editPartitaIVA.Text = "12345678903"
                            form.editRivenditore.Text = "Rivendita Bianchi"
                            form.editPartitaIVARivenditore.Text = "00743110157"
                            form.CodeEntryControl.Text = "ABCD-EFGH-IJKL-MNOP"
                            installEnabled = form.btnInstalla.Enabled
                            step1 = 2
                            ' Blocks in the refusal message box until a later tick closes it.
                            form.btnInstalla.PerformClick()
                            activeAfter = License.Active
                            step1 = 4
                            form.Close()
                        Case 4
                            timer.Stop()
                    End Select
                Catch ex As Exception
                    failure = ex
                    timer.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Close()
                    Next
                End Try
            End Sub
        ' A second timer closes the message box: a timer does not tick again while its own tick runs.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                If step1 <> 2 Then Return
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is RegistrazioneForm AndAlso f.Visible)
                If box Is Nothing Then Return
                refusedCaption = box.Text
                step1 = 3
                box.Close()
            End Sub
        timer.Start()
        closer.Start()

        License.ShowRegistrationDialog()
        timer.Stop()
        timer.Dispose()
        closer.Stop()
        closer.Dispose()

        If failure IsNot Nothing Then Throw New Exception("Dialog step failed", failure)
        Assert.True(activationTab)
        Assert.True(codeBoxShown)
        Assert.True(installEnabled)
        Assert.NotNull(refusedCaption)
        Assert.EndsWith("Attivazione non riuscita", refusedCaption)
        Assert.False(activeAfter)
        Assert.Equal(License.LicenseStates.NoInstalledModules, License.State)
    End Sub

End Class
