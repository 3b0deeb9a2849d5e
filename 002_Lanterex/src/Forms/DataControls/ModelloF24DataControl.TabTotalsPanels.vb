' Keeps one totals group box per tax tab of the F24 tab control in view near the control's bottom
' edge while that tab is selected. The selection handler picks the box from the selected page's
' key, moves it and brings it to the front, and sends the other five behind. The size handler fits
' only the selected tab's box to that page's current width and height. Both handlers work only on
' control properties of the six group boxes and tab pages.
Imports Janus.Windows.UI.Tab

Namespace Forms.DataControls
Partial Public Class ModelloF24DataControl
    Inherits DataControl

    Private Sub tabModelloF24_SelectedTabChanged(sender As Object, e As TabEventArgs) Handles tabModelloF24.SelectedTabChanged
        ' Pages are matched by Key, so each tax tab needs a distinct key for the right box to be
        ' picked.
        Select Case e.Page.Key
            Case tabErario.Key
                ' Suspending layout groups the move and the z-order changes so the control lays
                ' out once, at ResumeLayout.
                SuspendLayout()
                ' The vertical offset differs per tab (45, 55, 52 or 51 pixels above the bottom).
                ' For example, a control 500 pixels high puts this box at y = 455.
                gbErario.Location = New Point(1, Height - 45)
                gbErario.BringToFront()
                gbAltri.SendToBack()
                gbICI.SendToBack()
                gbINAIL.SendToBack()
                gbINPS.SendToBack()
                gbRegioni.SendToBack()
                ResumeLayout()
            Case tabICI.Key
                SuspendLayout()
                gbICI.Location = New Point(1, Height - 45)
                gbICI.BringToFront()
                gbAltri.SendToBack()
                gbErario.SendToBack()
                gbINAIL.SendToBack()
                gbINPS.SendToBack()
                gbRegioni.SendToBack()
                ResumeLayout()
            Case tabRegioni.Key
                SuspendLayout()
                gbRegioni.Location = New Point(1, Height - 55)
                gbRegioni.BringToFront()
                gbAltri.SendToBack()
                gbICI.SendToBack()
                gbINAIL.SendToBack()
                gbINPS.SendToBack()
                gbErario.SendToBack()
                ResumeLayout()
            Case tabINAIL.Key
                SuspendLayout()
                gbINAIL.Location = New Point(1, Height - 52)
                gbINAIL.BringToFront()
                gbAltri.SendToBack()
                gbICI.SendToBack()
                gbErario.SendToBack()
                gbINPS.SendToBack()
                gbRegioni.SendToBack()
                ResumeLayout()
            Case tabINPS.Key
                SuspendLayout()
                gbINPS.Location = New Point(1, Height - 51)
                gbINPS.BringToFront()
                gbAltri.SendToBack()
                gbICI.SendToBack()
                gbINAIL.SendToBack()
                gbErario.SendToBack()
                gbRegioni.SendToBack()
                ResumeLayout()
            Case tabAltriEnti.Key
                SuspendLayout()
                gbAltri.Location = New Point(1, Height - 51)
                gbAltri.BringToFront()
                gbErario.SendToBack()
                gbICI.SendToBack()
                gbINAIL.SendToBack()
                gbINPS.SendToBack()
                gbRegioni.SendToBack()
                ResumeLayout()
            Case Else
                ' A page outside the six tax tabs hides every box only when leaving a tax tab.
                ' Moving between non-tax pages, or a first selection with no previous page, leaves
                ' the z-order as it is.
                If e.PreviousPage IsNot Nothing AndAlso (e.PreviousPage.Key = tabErario.Key _
                OrElse e.PreviousPage.Key = tabINPS.Key _
                OrElse e.PreviousPage.Key = tabICI.Key _
                OrElse e.PreviousPage.Key = tabRegioni.Key _
                OrElse e.PreviousPage.Key = tabINAIL.Key _
                OrElse e.PreviousPage.Key = tabAltriEnti.Key) Then
                    SuspendLayout()
                    gbErario.SendToBack()
                    gbICI.SendToBack()
                    gbINAIL.SendToBack()
                    gbINPS.SendToBack()
                    gbRegioni.SendToBack()
                    gbAltri.SendToBack()
                    ResumeLayout()
                End If
        End Select
    End Sub

    Private Sub tabModelloF24_SizeChanged(sender As Object, e As EventArgs) Handles tabModelloF24.SizeChanged
        ' With no selected tab nothing is resized.
        If tabModelloF24.SelectedTab IsNot Nothing Then
            Select Case tabModelloF24.SelectedTab.Key
                Case tabErario.Key
                    ' The width is one pixel less than the page, matching the x offset of 1 used
                    ' for every box.
                    gbErario.Size = New Size(tabErario.Width - 1, 45)
                    ' The y position follows the page height. For a 300-pixel page this gives 371.
                    ' Boxes 45 high add 71 and boxes 54 high add 61.
                    gbErario.Location = New Point(1, tabErario.Height + 71)
                Case tabICI.Key
                    gbICI.Size = New Size(tabICI.Width - 1, 45)
                    gbICI.Location = New Point(1, tabICI.Height + 71)
                Case tabINAIL.Key
                    gbINAIL.Size = New Size(tabINAIL.Width - 1, 54)
                    gbINAIL.Location = New Point(1, tabINAIL.Height + 61)
                Case tabAltriEnti.Key
                    gbAltri.Size = New Size(tabAltriEnti.Width - 1, 54)
                    gbAltri.Location = New Point(1, tabAltriEnti.Height + 61)
                Case tabRegioni.Key
                    gbRegioni.Size = New Size(tabRegioni.Width - 1, 54)
                    gbRegioni.Location = New Point(1, tabRegioni.Height + 61)
                ' Boxes of unselected tabs keep their last size, since only the selected tab's box
                ' is updated here.
                Case tabINPS.Key
                    gbINPS.Size = New Size(tabINPS.Width - 1, 54)
                    gbINPS.Location = New Point(1, tabINPS.Height + 61)
            End Select
        End If
    End Sub

End Class
End Namespace
