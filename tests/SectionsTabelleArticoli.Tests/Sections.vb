Imports Lanterex.Features
Imports Lanterex.Forms

''' <summary>
''' A section as the main window shows it: the features FeaturesCollection makes, the chosen one's list in an
''' AdvancedGridEx (the main window's grid with its views), and the feature sharing that grid's BindingContext, as
''' MainForm.SetupReadingPane sets it. Editing starts where the main window goes on behind its licence check:
''' Feature.Edit(Nothing, Normal) for New, Feature.Edit(CurrentRow, Edit) for Edit.
''' </summary>
Friend Class Section
    Implements IDisposable

    Friend ReadOnly Features As FeaturesCollection
    Friend ReadOnly Feature As Feature
    Friend ReadOnly Window As Form
    Friend ReadOnly List As AdvancedGridEx

    ''' <summary>Opens the section on the windows' thread.</summary>
    Friend Sub New(ByVal tag As ExtendedList)
        Dim features As FeaturesCollection = Nothing
        Dim window As Form = Nothing
        Dim list As AdvancedGridEx = Nothing
        Ui.Run(Sub()
                   features = New FeaturesCollection()
                   window = New Form With {.Text = "Lanterex", .Size = New Drawing.Size(1000, 700)}
                   list = New AdvancedGridEx With {.Dock = DockStyle.Fill}
                   window.Controls.Add(list)
                   window.ActiveControl = list.GridEX
                   window.Show()
                   list.Feature = features(tag)
                   features(tag).BindingContext = list.GridEX.BindingContext
               End Sub)
        Me.Features = features
        Me.Window = window
        Me.List = list
        Me.Feature = features(tag)
    End Sub

    ''' <summary>New, as the main window's New command: the editor opens on a new row.</summary>
    Friend Sub NewItem(ByVal ParamArray steps() As Action(Of Form))
        For Each s In steps : Ui.EditorSteps.Enqueue(s) : Next
        Ui.Run(Sub() Feature.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True))
    End Sub

    ''' <summary>Edit, as the main window's Edit command, on the list's row whose field holds the value.</summary>
    Friend Sub EditItem(ByVal field As String, ByVal value As Object, ByVal ParamArray steps() As Action(Of Form))
        For Each s In steps : Ui.EditorSteps.Enqueue(s) : Next
        Ui.Run(Sub()
                   Dim cm = Feature.CurrencyManager
                   Dim found = -1
                   For i = 0 To cm.Count - 1
                       If Object.Equals(CType(cm.List(i), DataRowView)(field), value) Then found = i
                   Next
                   Assert.True(found >= 0, "row not in the list: " & value.ToString)
                   cm.Position = found
                   Feature.Edit(Feature.CurrentRow, Lanterex.TemplateEditMode.Edit, True, True)
               End Sub)
    End Sub

    ''' <summary>The rows the list shows now.</summary>
    Friend Function ListCount() As Integer
        Dim n As Integer
        Ui.Run(Sub() n = Feature.CurrencyManager.Count)
        Return n
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() Window.Dispose())
    End Sub
End Class
