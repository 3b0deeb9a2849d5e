Imports System.Reflection
Imports System.Threading

''' <summary>
''' Plays a user on the program's modal windows: each step waits for its window to be on top and acts on it
''' (fills fields, presses buttons); a step may open a further modal window, the next steps then act there.
''' Message boxes are answered by their button's text and their texts recorded.
''' </summary>
Public NotInheritable Class Ui
    Implements IDisposable

    Public Delegate Function [Step](ui As Ui, f As Form) As Boolean

    Private ReadOnly mTimer As New System.Windows.Forms.Timer With {.Interval = 150}
    Private ReadOnly mSteps As New Queue(Of [Step])
    Public ReadOnly Seen As New List(Of String)
    Public [Error] As Exception
    Private ReadOnly mDeadline As Date = Date.Now.AddSeconds(90)

    Public Sub New(ParamArray steps() As [Step])
        For Each s In steps
            mSteps.Enqueue(s)
        Next
        AddHandler mTimer.Tick, AddressOf OnTick
        mTimer.Start()
    End Sub

    Public ReadOnly Property Pending As Integer
        Get
            Return mSteps.Count
        End Get
    End Property

    Private Shared Function TopDialog() As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not f.IsDisposed)
    End Function

    ' A step's action is posted to the message loop, not run in the tick: an action that opens a modal
    ' window blocks in it, and the timer ticks there for the next steps.
    Private Sub OnTick(sender As Object, e As EventArgs)
        Dim f = TopDialog()
        If Environment.GetEnvironmentVariable("UI_TRACE") IsNot Nothing Then Console.WriteLine("tick " & If(f Is Nothing, "-", f.GetType().Name & " " & DialogText(f)))
        If f Is Nothing Then Return
        If mSteps.Count = 0 OrElse Date.Now > mDeadline Then
            ' Left over (or out of time): a message box gets No (no saving) or OK, a window is closed.
            Seen.Add("unexpected: " & DialogText(f))
            If [Error] Is Nothing Then [Error] = New TimeoutException("left open: " & DialogText(f))
            Dim b = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = "No" OrElse x.Text = "OK")
            Run(f, Sub(x) If b IsNot Nothing Then Click(b) Else x.Close())
            Return
        End If
        If mSteps.Peek()(Me, f) Then mSteps.Dequeue()
    End Sub

    ' A one-shot timer of its own: a timer does not tick again while its own tick runs.
    Private Sub Run(f As Form, action As Action(Of Form))
        Dim once As New System.Windows.Forms.Timer With {.Interval = 10}
        AddHandler once.Tick, Sub()
                                  once.Stop()
                                  once.Dispose()
                                  Try
                                      action(f)
                                  Catch ex As Exception
                                      If [Error] Is Nothing Then [Error] = ex
                                      Seen.Add("error: " & ex.Message)
                                      If Environment.GetEnvironmentVariable("UI_TRACE") IsNot Nothing Then Console.WriteLine(ex.ToString())
                                  End Try
                              End Sub
        once.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        mTimer.Dispose()
    End Sub

    Public Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

    Public Shared Function DialogText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return f.Text
    End Function

    ''' <summary>A field of a form or control of the program, by its name (the designer's Friend WithEvents).</summary>
    Public Shared Function Field(Of T)(owner As Object, name As String) As T
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim tp = owner.GetType()
        While tp IsNot Nothing
            Dim p = tp.GetProperty(name, flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return CType(p.GetValue(owner), T)
            Dim fi = tp.GetField(name, flags Or BindingFlags.DeclaredOnly)
            If fi IsNot Nothing Then Return CType(fi.GetValue(owner), T)
            tp = tp.BaseType
        End While
        Throw New MissingMemberException(owner.GetType().Name, name)
    End Function

    Public Shared Sub Click(b As Control)
        b.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Acts on the window of that type once it is on top.</summary>
    Public Shared Function [On](typeName As String, action As Action(Of Form)) As [Step]
        Return Function(u, f)
                   If f.GetType().Name <> typeName Then Return False
                   u.Run(f, action)
                   Return True
               End Function
    End Function

    ''' <summary>A message box answered with the button of that text (OK, Yes, No).</summary>
    Public Shared Function Answer(button As String) As [Step]
        Return Function(u, f)
                   Dim b = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = button)
                   If b Is Nothing Then Return False
                   u.Seen.Add(DialogText(f))
                   u.Run(f, Sub(x) Click(b))
                   Return True
               End Function
    End Function

    ''' <summary>A save or open dialog given the full path of the file.</summary>
    Public Shared Function ChooseFile(path As String) As [Step]
        Return Function(u, f)
                   Dim name = AllControls(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   Dim ok = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open" OrElse b.Text = "Save")
                   If name Is Nothing OrElse ok Is Nothing Then Return False
                   name.Text = path
                   u.Run(f, Sub(x) Click(ok))
                   Return True
               End Function
    End Function

    ''' <summary>Runs the message loop until every step is done and no window of the program is left open.</summary>
    Public Sub PumpUntilDone(Optional seconds As Integer = 60)
        Dim limit = Date.Now.AddSeconds(seconds)
        While mSteps.Count > 0 OrElse TopDialog() IsNot Nothing
            If Date.Now > limit Then Throw New TimeoutException("steps left: " & mSteps.Count & "; seen: " & String.Join(" | ", Seen))
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub
End Class
