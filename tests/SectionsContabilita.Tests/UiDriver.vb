Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user would: reaches a form's controls by their names, works in a modal editor
''' while it is shown, and answers the message boxes the program asks (recording their texts).
''' </summary>
Public Class UiDriver

    ''' <summary>The texts of the message boxes shown so far.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to a message box, from its text; Yes when not set.</summary>
    Public Answer As Func(Of String, DialogResult) = Function(text) DialogResult.Yes

    ''' <summary>A control or component of a form or user control, by its field name (as the designer declares it).</summary>
    Public Shared Function Ctl(Of T)(owner As Object, name As String) As T
        Dim type = owner.GetType()
        While type IsNot Nothing
            Dim f = type.GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return CType(f.GetValue(owner), T)
            Dim p = type.GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return CType(p.GetValue(owner), T)
            type = type.BaseType
        End While
        Throw New MissingMemberException(owner.GetType().Name, name)
    End Function

    ''' <summary>Runs open (which shows a modal form of type TForm, named formName when given) and, once that form is shown, act on it.</summary>
    Public Sub WhileShowing(Of TForm As Form)(open As Action, act As Action(Of TForm), Optional formName As String = Nothing)
        Dim failure As Exception = Nothing
        Dim done As Boolean = False
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        If f.GetType().FullName.Contains("MessageBox") Then
                            Dim text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                            Messages.Add(text)
                            f.DialogResult = Answer(text)
                            Return
                        End If
                    Next
                    If done Then Return
                    Dim target = Application.OpenForms.OfType(Of TForm)().FirstOrDefault(Function(x) x.Visible AndAlso (formName Is Nothing OrElse x.Name = formName))
                    If target Is Nothing Then Return
                    done = True
                    ' Run the user's steps from the form's message loop, not inside this tick, so that this timer
                    ' goes on answering the message boxes they raise.
                    target.BeginInvoke(New Action(
                        Sub()
                            Try
                                act(target)
                            Catch ex As Exception
                                failure = ex
                            End Try
                            If target.Visible AndAlso target.DialogResult = DialogResult.None Then
                                ' The editor did not close: give up on it, refusing its prompts.
                                If failure Is Nothing Then failure = New Exception("the form stayed open; messages: " & String.Join(" | ", Messages))
                                Answer = Function(text) DialogResult.No
                                target.BeginInvoke(New Action(Sub() target.Close()))
                            End If
                        End Sub))
                End Sub
            timer.Start()
            open()
            timer.Stop()
        End Using
        If failure IsNot Nothing Then Throw New Exception("In the form: " & failure.Message, failure)
        Assert.True(done, "The form " & GetType(TForm).Name & " was not shown.")
    End Sub

    ''' <summary>Runs an action answering the message boxes it shows.</summary>
    Public Sub Answering(action As Action)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        If f.GetType().FullName.Contains("MessageBox") Then
                            Dim text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                            Messages.Add(text)
                            f.DialogResult = Answer(text)
                        End If
                    Next
                End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
    End Sub

    ''' <summary>Clicks a command of a form's command manager, as the toolbar button does.</summary>
    Public Shared Sub ClickCommand(form As Form, commandField As String)
        Ctl(Of Janus.Windows.UI.CommandBars.UICommand)(form, commandField).PerformClick()
    End Sub
End Class
