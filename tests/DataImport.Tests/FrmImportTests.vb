Imports System.Windows.Forms
Imports Lanterex.Data

''' <summary>
''' frmImport, the window of the import program, on a data folder named by DataConnection.xml.
''' </summary>
<Collection("Import folder")>
Public Class FrmImportTests

    Public Sub New(data As MaintainedFolder)
    End Sub

    ''' <summary>
    ''' Picks a folder in the folder dialog as a user does: the dialog opens on SelectedPath and OK
    ''' is pressed.
    ''' </summary>
    Private Shared Sub PickingFolder(action As Action)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        If f.Modal Then
                            Dim ok = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text = "OK")
                            If ok IsNot Nothing Then ok.PerformClick() Else f.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
    End Sub

    Private Shared Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each child In AllControls(c)
                Yield child
            Next
        Next
    End Function

    <Fact>
    Public Sub PickingAFolderWithoutAziendeMdbClearsTheCompanyList()
        Dim folder = Path.Combine(Path.GetTempPath(), "lanterex3-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Using form As New frmImport()
            form.Show()
            form.chklstAziende.Items.Add("Azienda letta in precedenza", False)
            form.dlgFolder.SelectedPath = folder

            PickingFolder(Sub() form.btnSfoglia.PerformClick())

            Assert.Equal("<file aziende.mdb non trovato>", form.edtSourcePath.Text)
            Assert.Equal(0, form.chklstAziende.Items.Count)
        End Using
    End Sub

End Class
