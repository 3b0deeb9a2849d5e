Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' The program's windows live on one thread with a message loop for the whole run, as in the
''' program: the steps of a test run there, and a timer answers the dialogs they open (message boxes
''' are read and closed, input boxes get the queued text).
''' </summary>
Friend NotInheritable Class Ui

    Friend Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>The texts of the message boxes shown so far.</summary>
    Friend Shared ReadOnly Messages As New List(Of String)
    ''' <summary>Answers to the next Yes/No or OK/Cancel questions; without one the last button (No, Cancel) is clicked.</summary>
    Friend Shared ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Texts typed into the next input boxes; without one the box is cancelled.</summary>
    Friend Shared ReadOnly Inputs As New Queue(Of String)

    Private Shared ReadOnly mReady As New ManualResetEvent(False)
    Private Shared ReadOnly mLock As New Object
    Private Shared mMarshal As Control
    Private Shared mThread As Thread
    Private Shared ReadOnly mAnswered As New HashSet(Of Form)

    ''' <summary>Starts the windows' thread at the first step.</summary>
    Private Shared Sub EnsureThread()
        SyncLock mLock
            If mMarshal IsNot Nothing Then Return
            Dim t As New Thread(Sub()
                                    mMarshal = New Control()
                                    mMarshal.CreateControl()
                                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                    AddHandler timer.Tick, AddressOf AnswerDialogs
                                    timer.Start()
                                    mReady.Set()
                                    Application.Run()
                            End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            mReady.WaitOne()
            mThread = t
        End SyncLock
    End Sub

    ''' <summary>
    ''' Ends the windows' thread (its windows closed, its message loop ended), so that the test domain's unload, which
    ''' aborts the threads left, does not abort it midway and wait on the exit that its window's error then calls.
    ''' </summary>
    Friend Shared Sub [Stop]()
        SyncLock mLock
            If mThread Is Nothing Then Return
            mMarshal.Invoke(New MethodInvoker(AddressOf Application.ExitThread))
            mThread.Join()
            mThread = Nothing
        End SyncLock
    End Sub

    ''' <summary>Runs a step on the windows' thread.</summary>
    Friend Shared Sub Run(ByVal steps As Action)
        EnsureThread()
        Dim failure As Exception = Nothing
        mMarshal.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  ' Under the windows' own context, as a click in the program (the invoke brings the test thread's), so
                                                  ' that what the steps await goes on in this thread.
                                                  SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                                  steps()
                                              Catch ex As TargetInvocationException
                                                  failure = ex.InnerException
                                              Catch ex As Exception
                                                  failure = ex
                                              End Try
                                          End Sub))
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the windows' thread work until the condition holds.</summary>
    Friend Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do
            Dim done As Boolean
            Run(Sub() done = condition())
            If done Then Return
            Thread.Sleep(50)
        Loop While Now < limit
        Throw New TimeoutException("Condizione non raggiunta entro " & seconds & " secondi.")
    End Sub

    ''' <summary>A private field of the program's window.</summary>
    Friend Shared Function Field(Of T)(ByVal target As Object, ByVal name As String) As T
        Return CType(target.GetType().GetField(name, Flags).GetValue(target), T)
    End Function

    Private Shared Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Modal OrElse Not mAnswered.Add(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                ' Its buttons set the result when clicked: the one named as the queued answer, else the last.
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                Dim choice As Button = buttons.Last()
                If buttons.Count > 1 AndAlso Answers.Count > 0 Then
                    Dim answer As String = Answers.Dequeue().ToString()
                    choice = buttons.First(Function(b) b.Text.Replace("&", "") = answer)
                End If
                choice.PerformClick()
            ElseIf f.GetType().Name = "FatturaElettronicaForm" Then
                ' The e-invoice header confirmed; when its checks keep it open, its errors are read and it is cancelled.
                Dim ok As Button = AllControls(f).OfType(Of Button)().First(Function(b) b.Name = "btnOk")
                GetType(Button).GetMethod("OnClick", Flags).Invoke(ok, {EventArgs.Empty})
                If f.DialogResult <> DialogResult.OK Then
                    Messages.AddRange(AllControls(f).OfType(Of ListBox)().First(Function(l) l.Name = "lstErrori").Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                    f.Close()
                End If
            ElseIf f.Controls.OfType(Of TextBox)().Count() = 1 AndAlso f.AcceptButton IsNot Nothing Then
                If Inputs.Count > 0 Then
                    f.Controls.OfType(Of TextBox)().Single().Text = Inputs.Dequeue()
                    f.AcceptButton.PerformClick()
                Else
                    f.CancelButton.PerformClick()
                End If
            Else
                f.Close()
            End If
        Next
    End Sub

    Private Shared Iterator Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

End Class
