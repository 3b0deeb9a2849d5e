Imports Lanterex.Features

''' <summary>
''' A user at the program's modal windows: while an action runs, each time an editor (DataForm) is on screen it gets
''' the next of the given steps; each message box is read (its text kept) and answered, Yes/No questions with
''' Answer, the others with OK. An editor still open when the steps are done is closed, answering the save question
''' with No.
''' </summary>
Public Class UserAtTheEditor
    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer to a Yes/No question.</summary>
    Public Property Answer As DialogResult = DialogResult.No
    ''' <summary>Which window gets the steps: the program's editors, unless told otherwise (e.g. the list's dialogs).</summary>
    Public Property Window As Func(Of Form, Boolean) = Function(f) TypeOf f Is Lanterex.Forms.DataForms.DataForm

    Private ReadOnly mSteps As New Queue(Of Action(Of Form))
    Private mBusy As Boolean
    Private mFault As Exception

    Public Sub New(ParamArray steps() As Action(Of Form))
        For Each s In steps
            mSteps.Enqueue(s)
        Next
    End Sub

    Public Sub Run(action As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, AddressOf OnTick
            timer.Start()
            action()
            timer.Stop()
        End Using
        ' What went wrong in a step fails the test, with the step's own trace.
        If mFault IsNot Nothing Then Throw New InvalidOperationException("A step at the editor failed", mFault)
    End Sub

    Private Sub OnTick(sender As Object, e As EventArgs)
        Dim forms = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
        Dim box = forms.LastOrDefault(Function(f) f.GetType().Name.Contains("MessageBox"))
        If box IsNot Nothing Then
            ' Mono's message box keeps its text and buttons in these fields.
            Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", flags).GetValue(box)))
            Dim buttons = CType(box.GetType().GetField("msgbox_buttons", flags).GetValue(box), MessageBoxButtons)
            Dim question = buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel
            box.DialogResult = If(question, Answer, DialogResult.OK)
            Return
        End If
        Dim editor = forms.LastOrDefault(Window)
        If editor Is Nothing OrElse mBusy Then Return
        mBusy = True
        ' Outside the tick, so the message boxes a step opens are answered by the next ticks.
        editor.BeginInvoke(New Action(
            Sub()
                Try
                    If mSteps.Count > 0 AndAlso mFault Is Nothing Then
                        mSteps.Dequeue()(editor)
                    Else
                        Answer = DialogResult.No
                        editor.Close()
                    End If
                Catch ex As Exception
                    mFault = ex
                Finally
                    mBusy = False
                End Try
            End Sub))
    End Sub

    ' ---- what the user does in an editor ----

    ''' <summary>Types a value into the named field, entering and leaving it as the keyboard does.</summary>
    Public Shared Sub Type(editor As Form, name As String, value As String)
        Dim c = editor.Controls.Find(name, True).Single()
        c.Focus()
        c.Text = value
        editor.Validate()
    End Sub

    ''' <summary>Clicks a command of the editor's toolbar (cmdSave, cmdDelete, cmdNewItem).</summary>
    Public Shared Sub Click(editor As Form, command As String)
        Dim bar = editor.Controls.Find("tbStandard", True).OfType(Of Janus.Windows.UI.CommandBars.UICommandBar)().Single()
        bar.CommandManager.Commands(command).InvokeOnClick()
    End Sub
End Class
