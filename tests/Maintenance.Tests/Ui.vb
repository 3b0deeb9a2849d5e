Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives frmMain as its user does: runs the steps on a thread of their own with a message
''' loop, answers the message boxes the program opens and keeps their texts.
''' </summary>
Friend Class Ui
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly m_Answers As New Queue(Of DialogResult)

    ''' <summary>
    ''' Answers given in turn to the Yes/No and OK/Cancel questions; OK boxes are just closed.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray answers() As DialogResult)
        For Each a As DialogResult In answers
            m_Answers.Enqueue(a)
        Next
    End Sub

    ''' <summary>
    ''' Runs steps on an STA thread, with a timer that closes each message box as it opens.
    ''' </summary>
    Public Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, AddressOf CloseMessageBoxes
                                timer.Start()
                                Try
                                    steps()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    timer.Stop()
                                    timer.Dispose()
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f)))
                Dim buttons = f.Controls.OfType(Of Button)().Select(Function(b) b.DialogResult).ToList()
                If buttons.Count > 1 AndAlso m_Answers.Count > 0 Then
                    f.DialogResult = m_Answers.Dequeue()
                Else
                    f.Close()
                End If
            End If
        Next
    End Sub

    Public Shared Function Ctl(Of T)(ByVal form As Object, ByVal name As String) As T
        Return CType(form.GetType().GetProperty(name, Flags).GetValue(form, Nothing), T)
    End Function

    Public Shared Sub SetField(ByVal form As Object, ByVal name As String, ByVal value As Object)
        form.GetType().GetField(name, Flags).SetValue(form, value)
    End Sub

    ''' <summary>
    ''' Calls the form's own event handler, as a click on the control does.
    ''' </summary>
    Public Shared Sub Click(ByVal form As Object, ByVal handler As String)
        Try
            form.GetType().GetMethod(handler, Flags).Invoke(form, New Object() {form, EventArgs.Empty})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub
End Class
