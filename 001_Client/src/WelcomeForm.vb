' Written for part 001 from its caller (MainFormEx.Initialize: New, Initialize): the welcome page of a
' data path that holds no company yet.
Imports Lanterex.Data
Imports Lanterex.Tools

''' <summary>
''' The welcome page: Initialize shows it beside the main window while the data path has no company,
''' with the first step (create a company in the company list that opens next); otherwise it is
''' released at once.
''' </summary>
Friend Class WelcomeForm
    Inherits Form

    Friend Sub Initialize()
        If GenericTools.DataProvider.GetData(DataProvider.DataKeys.Aziende).Count > 0 Then
            Dispose()
            Return
        End If

        Text = "Benvenuti in " & My.Application.Info.ProductName
        Icon = My.Resources.TALDENO_Lanterex_icona32x32
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(420, 150)

        Dim message As New Label With {
            .Location = New Point(12, 12), .Size = New Size(396, 90),
            .Text = "Per iniziare, create la vostra azienda: nella finestra Aziende che si apre ora scegliete Nuovo e indicate il nome dell'azienda." & vbCrLf & vbCrLf &
                    "Potrete poi completarne i dati (ragione sociale, Partita IVA...) nelle Preferenze."}
        Dim ok As New Button With {.Text = "OK", .Location = New Point(333, 115), .DialogResult = DialogResult.OK}
        AddHandler ok.Click, Sub() Close()
        Controls.Add(message)
        Controls.Add(ok)
        AcceptButton = ok
        Show()
    End Sub

End Class
