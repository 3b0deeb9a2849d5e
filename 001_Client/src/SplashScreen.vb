''' <summary>
''' The start-up window: the program's name, the licence's expiry line (Scadenza) and the step
''' under way (Status). The application framework shows it on a thread of its own, so both texts
''' are set through the window's thread.
''' </summary>
Public NotInheritable Class SplashScreen

    Public Property Status As String
        Get
            Return lblStatus.Text
        End Get
        Set(ByVal value As String)
            SetText(lblStatus, value)
        End Set
    End Property

    Public Property Scadenza As String
        Get
            Return lblScadenza.Text
        End Get
        Set(ByVal value As String)
            SetText(lblScadenza, value)
        End Set
    End Property

    Private Sub SetText(ByVal label As Label, ByVal value As String)
        If label.InvokeRequired Then
            label.Invoke(New Action(Of Label, String)(AddressOf SetText), label, value)
        Else
            label.Text = value
            label.Refresh()
        End If
    End Sub

    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.ProductName
        lblVersion.Text = "Versione " & My.Application.Info.Version.ToString()
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub

End Class
