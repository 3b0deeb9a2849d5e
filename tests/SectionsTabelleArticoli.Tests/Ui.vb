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
    ''' <summary>What the user does in the next modal windows that open (editors, dialogs), one step each.</summary>
    Friend Shared ReadOnly EditorSteps As New Queue(Of Action(Of Form))

    ''' <summary>Exceptions the windows' message loop caught (the program's handlers that failed).</summary>
    Friend Shared ReadOnly Errors As New List(Of Exception)

    Private Shared ReadOnly mReady As New ManualResetEvent(False)
    Private Shared mMarshal As Control
    Private Shared ReadOnly mHandled As New HashSet(Of Form)

    Private Shared ReadOnly mStart As New Object()

    ''' <summary>Starts the windows' thread once (outside the class's own initialisation, which that thread reads).</summary>
    Private Shared Sub EnsureStarted()
        SyncLock mStart
            If mMarshal IsNot Nothing Then Return
            Dim t As New Thread(Sub()
                                    AddHandler Application.ThreadException, Sub(o, e) Errors.Add(e.Exception)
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
        If failure Is Nothing AndAlso Errors.Count > 0 Then failure = Errors(0)
        Errors.Clear()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>A field of a form or control of the program (its designer's Friend fields).</summary>
    Friend Shared Function Field(Of T)(ByVal target As Object, ByVal name As String) As T
        Dim type = target.GetType()
        Do While type IsNot Nothing
            ' A WithEvents field is a property over the field _name.
            Dim p = type.GetProperty(name, Flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing AndAlso p.GetIndexParameters().Length = 0 Then Return CType(p.GetValue(target), T)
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
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                If buttons.Count > 1 AndAlso Answers.Count > 0 Then
                    f.DialogResult = Answers.Dequeue()
                Else
                    buttons.Last().PerformClick()
                End If
            ElseIf Not mHandled.Contains(f) Then
                mHandled.Add(f)
                ' The step runs after this tick (a timer does not tick again inside its own handler, and the
                ' step's message boxes need it).
                Dim stepOnForm As Action(Of Form) = If(EditorSteps.Count > 0, EditorSteps.Dequeue(), Sub(x) x.Close())
                mMarshal.BeginInvoke(New MethodInvoker(Sub()
                                                           Try
                                                               stepOnForm(f)
                                                           Catch ex As Exception
                                                               Errors.Add(ex)
                                                               Answers.Clear()
                                                               Answers.Enqueue(DialogResult.No)
                                                               f.Close()
                                                           Finally
                                                               mHandled.Remove(f)
                                                           End Try
                                                       End Sub))
            End If
        Next
    End Sub

End Class
