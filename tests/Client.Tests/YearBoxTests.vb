''' <summary>The main window's year box on the Comandi bar, at the designer's width.</summary>
Public Class YearBoxTests

    <Fact>
    Public Sub YearBox_ShowsItsFourDigitsBesideTheSpinner()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   Dim box = s.Main.cmdYear
                   Dim text = box.Controls.OfType(Of TextBox)().Single()
                   Dim spinner = box.Controls.Cast(Of Control)().Single(Function(c) c IsNot text)
                   Assert.Equal(50, box.Width)
                   Assert.Equal(4, box.Text.Length)
                   ' The year is drawn at the text area's right edge: that edge must not lie under the spinner.
                   Assert.False(text.Bounds.IntersectsWith(spinner.Bounds))
                   Assert.InRange(TextRenderer.MeasureText(box.Text, text.Font, Drawing.Size.Empty, TextFormatFlags.NoPadding).Width, 1, text.Width)
               End Sub)
    End Sub

End Class
