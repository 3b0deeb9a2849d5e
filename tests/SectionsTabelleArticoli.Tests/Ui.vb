Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' The program's windows on one thread with a message loop, as in the program. A timer plays the user in the
''' modal windows: an editor (DataForm) gets the next queued step, a message box is read and answered.
''' </summary>
Friend NotInheritable Class Ui

    Friend Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>The texts of the message boxes shown so far.</summary>
    Friend Shared ReadOnly Messages As New List(Of String)
    ''' <summary>Answers to the next questions with more than one button; without one the last (No, Cancel) is chosen.</summary>
    Friend Shared ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>What the user does in the next editors that open, one step each.</summary>
    Friend Shared ReadOnly EditorSteps As New Queue(Of Action(Of Form))

    Private Shared ReadOnly mReady As New ManualResetEvent(False)
    Private Shared mMarshal As Control
    Private Shared ReadOnly mHandled As New HashSet(Of Form)

    Private Shared ReadOnly mStart As New Object()

    ''' <summary>Starts the windows' thread once (outside the class's own initialisation, which that thread reads).</summary>
    Private Shared Sub EnsureStarted()
        SyncLock mStart
            If mMarshal IsNot Nothing Then Return
            Dim t As New Thread(Sub()
                                    mMarshal = New Control()
                                    mMarshal.CreateControl()
                                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                    AddHandler timer.Tick, AddressOf PlayUser
                                    timer.Start()
                                    mReady.Set()
                                    Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            mReady.WaitOne()
        End SyncLock
    End Sub

    ''' <summary>Runs a step on the windows' thread.</summary>
    Friend Shared Sub Run(ByVal steps As Action)
        EnsureStarted()
        Dim failure As Exception = Nothing
        mMarshal.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  steps()
                                              Catch ex As TargetInvocationException
                                                  failure = ex.InnerException
                                              Catch ex As Exception
                                                  failure = ex
                                              End Try
                                          End Sub))
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>A field of a form or control of the program (its designer's Friend fields).</summary>
    Friend Shared Function Field(Of T)(ByVal target As Object, ByVal name As String) As T
        Dim type = target.GetType()
        Do While type IsNot Nothing
            Dim f = type.GetField(name, Flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return CType(f.GetValue(target), T)
            type = type.BaseType
        Loop
        Throw New MissingFieldException(target.GetType().Name, name)
    End Function

    ''' <summary>Presses a command of an editor's toolbar (cmdSave, cmdDelete, cmdNewItem…).</summary>
    Friend Shared Sub Press(ByVal form As Form, ByVal command As String)
        Field(Of Janus.Windows.UI.CommandBars.UICommand)(form, command).PerformClick()
    End Sub

    ''' <summary>The editor's data control (the DataControl the DataForm hosts).</summary>
    Friend Shared Function EditorControl(Of T As Control)(ByVal form As Form) As T
        Return FindAll(Of T)(form).First()
    End Function

    Friend Shared Function FindAll(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        Dim found As New List(Of T)
        For Each c As Control In parent.Controls
            If TypeOf c Is T Then found.Add(CType(c, T))
            found.AddRange(FindAll(Of T)(c))
        Next
        Return found
    End Function

    Private Shared Sub PlayUser(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Environment.GetEnvironmentVariable("UI_DEBUG") IsNot Nothing Then Console.Error.WriteLine("form " & f.GetType().Name & " modal=" & f.Modal & " visible=" & f.Visible)
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                Dim answer = buttons.Last().DialogResult
                If buttons.Count > 1 AndAlso Answers.Count > 0 Then answer = Answers.Dequeue()
                buttons.First(Function(b) b.DialogResult = answer).PerformClick()
            ElseIf TypeOf f Is Lanterex.Forms.DataForms.DataForm AndAlso Not mHandled.Contains(f) Then
                mHandled.Add(f)
                If EditorSteps.Count > 0 Then
                    EditorSteps.Dequeue()(f)
                Else
                    f.Close()
                End If
                mHandled.Remove(f)
            End If
        Next
    End Sub

End Class
