' Form that beeps when first shown and closes itself when UiButton1 is clicked.
Namespace Licensing
Friend Class DemoNoInternet

    Private Sub UiButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton1.Click
        Me.Close()
    End Sub

    Private Sub DemoNoInternet_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Beep()
    End Sub

End Class
End Namespace
