Imports System.Windows.Forms

''' <summary>
''' Runs an action that may show modal message boxes, closes each one as a user pressing OK would,
''' and returns the captions and texts it showed.
''' </summary>
Friend Module Dialogs

    Friend Function AnsweringDialogs(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal Then
                                               shown.Add(f.Text & ": " & MessageText(f))
                                               f.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
        Return shown
    End Function

    ''' <summary>The message of a message box (Mono's message box form keeps it in a field).</summary>
    Private Function MessageText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return If(field Is Nothing, "", CStr(field.GetValue(f)))
    End Function

End Module
