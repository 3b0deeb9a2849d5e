Imports System.Reflection
Imports System.Threading

''' <summary>
''' Answers the program's modal dialogs as a user would, one scripted step a dialog, and records
''' what they said (message box texts, report lines, header-dialog errors).
''' </summary>
Public NotInheritable Class Dialogs
    Implements IDisposable

    Private ReadOnly mTimer As New System.Windows.Forms.Timer With {.Interval = 100}
    ''' <summary>One answer: True when it handled (closed) the dialog.</summary>
    Public Delegate Function [Step](d As Dialogs, f As Form) As Boolean

    Private ReadOnly mSteps As New Queue(Of [Step])
    Private mLast As Form

    ''' <summary>Texts of the dialogs answered, in order (message boxes, report lines, header errors).</summary>
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(ParamArray steps() As [Step])
        For Each s In steps
            mSteps.Enqueue(s)
        Next
        AddHandler mTimer.Tick, AddressOf OnTick
        mTimer.Start()
    End Sub

    ''' <summary>All steps done and no dialog open any more.</summary>
    Public ReadOnly Property Done As Boolean
        Get
            Return mSteps.Count = 0 AndAlso TopDialog() Is Nothing
        End Get
    End Property

    Private Shared Function TopDialog() As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
    End Function

    Private Sub OnTick(sender As Object, e As EventArgs)
        Dim f = TopDialog()
        If f Is Nothing OrElse f Is mLast Then Return
        mTimer.Stop()
        Try
            If mSteps.Count = 0 Then
                Seen.Add("inatteso: " & DialogText(f))
                f.Close()
            ElseIf mSteps.Peek()(Me, f) Then
                mSteps.Dequeue()
                mLast = f
            End If
        Finally
            mTimer.Start()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        mTimer.Dispose()
    End Sub

    ''' <summary>Runs the message loop until the condition holds (async jobs resume on it).</summary>
    Public Shared Sub PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 60)
        Dim limit = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > limit Then Throw New TimeoutException("job not finished")
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Private Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

    ''' <summary>The text of a message box (Mono keeps it in a field), else the form's title.</summary>
    Private Shared Function DialogText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return f.Text
    End Function

    Private Shared Sub Click(b As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A message box answered with the button of that text (OK, Yes, No).</summary>
    Public Shared Function Answer(button As String) As [Step]
        Return Function(d, f)
                   Dim b = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = button)
                   If b Is Nothing Then Return False
                   d.Seen.Add(DialogText(f))
                   Click(b)
                   Return True
               End Function
    End Function

    ''' <summary>An open or save dialog given the full path of the file.</summary>
    Public Shared Function ChooseFile(path As String) As [Step]
        Return Function(d, f)
                   Dim name = AllControls(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   Dim ok = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open" OrElse b.Text = "Save")
                   If name Is Nothing OrElse ok Is Nothing Then Return False
                   d.Seen.Add(f.Text & ": " & path)
                   name.Text = path
                   Click(ok)
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' The e-invoice header dialog confirmed with OK; when it stays open (the invoice does not pass
    ''' its checks) its error list is recorded and the dialog is cancelled.
    ''' </summary>
    Public Shared Function ConfirmHeader() As [Step]
        Return Function(d, f)
                   If f.GetType().Name <> "FatturaElettronicaForm" Then Return False
                   Click(AllControls(f).OfType(Of Button)().First(Function(b) b.Name = "btnOk"))
                   If f.DialogResult <> DialogResult.OK Then
                       For Each item In AllControls(f).OfType(Of ListBox)().First(Function(l) l.Name = "lstErrori").Items
                           d.Seen.Add(item.ToString())
                       Next
                       Click(AllControls(f).OfType(Of Button)().First(Function(b) b.Name = "btnAnnulla"))
                   End If
                   Return True
               End Function
    End Function

    ''' <summary>The program's report window read (every line) and closed.</summary>
    Public Shared Function ReadReport() As [Step]
        Return Function(d, f)
                   Dim tree = AllControls(f).OfType(Of TreeView)().FirstOrDefault()
                   If tree Is Nothing Then Return False
                   d.AddNodes(tree.Nodes)
                   f.Close()
                   Return True
               End Function
    End Function

    Private Sub AddNodes(nodes As TreeNodeCollection)
        For Each n As TreeNode In nodes
            Seen.Add(n.Text)
            AddNodes(n.Nodes)
        Next
    End Sub

End Class
