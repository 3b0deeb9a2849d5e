Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewsManager
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents imlNodes As System.Windows.Forms.ImageList
    Friend WithEvents Remove2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Add2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Rename As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Add1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Remove3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Add3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Rename2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents mnuViews As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents Add4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Remove1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Rename1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents Default2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Default1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents tvwViews As System.Windows.Forms.TreeView
    Friend WithEvents UpdateLayout As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Update1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Add5 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Rename3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Remove4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Default3 As Janus.Windows.UI.CommandBars.UICommand

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ViewsManager))
        Me.imlNodes = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Remove3 = New Janus.Windows.UI.CommandBars.UICommand("Remove")
        Me.Add3 = New Janus.Windows.UI.CommandBars.UICommand("Add")
        Me.Rename2 = New Janus.Windows.UI.CommandBars.UICommand("Rename")
        Me.Default2 = New Janus.Windows.UI.CommandBars.UICommand("Default")
        Me.UpdateLayout = New Janus.Windows.UI.CommandBars.UICommand("Update")
        Me.mnuViews = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.Add5 = New Janus.Windows.UI.CommandBars.UICommand("Add")
        Me.Update1 = New Janus.Windows.UI.CommandBars.UICommand("Update")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Default3 = New Janus.Windows.UI.CommandBars.UICommand("Default")
        Me.Rename3 = New Janus.Windows.UI.CommandBars.UICommand("Rename")
        Me.Remove4 = New Janus.Windows.UI.CommandBars.UICommand("Remove")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.tvwViews = New System.Windows.Forms.TreeView()
        Me.Add4 = New Janus.Windows.UI.CommandBars.UICommand("Add")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Default1 = New Janus.Windows.UI.CommandBars.UICommand("Default")
        Me.Remove1 = New Janus.Windows.UI.CommandBars.UICommand("Remove")
        Me.Rename1 = New Janus.Windows.UI.CommandBars.UICommand("Rename")
        Me.Remove2 = New Janus.Windows.UI.CommandBars.UICommand("Remove")
        Me.Add2 = New Janus.Windows.UI.CommandBars.UICommand("Add")
        Me.Rename = New Janus.Windows.UI.CommandBars.UICommand("Rename")
        Me.Add1 = New Janus.Windows.UI.CommandBars.UICommand("Add")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuViews, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imlNodes
        '
        Me.imlNodes.ImageStream = CType(resources.GetObject("imlNodes.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlNodes.TransparentColor = System.Drawing.Color.Transparent
        Me.imlNodes.Images.SetKeyName(0, "")
        Me.imlNodes.Images.SetKeyName(1, "")
        Me.imlNodes.Images.SetKeyName(2, "")
        Me.imlNodes.Images.SetKeyName(3, "")
        Me.imlNodes.Images.SetKeyName(4, "")
        Me.imlNodes.Images.SetKeyName(5, "")
        Me.imlNodes.Images.SetKeyName(6, "")
        Me.imlNodes.Images.SetKeyName(7, "")
        '
        'cmdManager
        '
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Remove3, Me.Add3, Me.Rename2, Me.Default2, Me.UpdateLayout})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuViews})
        Me.cmdManager.Id = New System.Guid("d57da90d-7673-44fb-93ae-2a4a549cb127")
        Me.cmdManager.ImageList = Me.imlNodes
        Me.cmdManager.LeftRebar = Me.LeftRebar1
        Me.cmdManager.RightRebar = Me.RightRebar1
        Me.cmdManager.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.cmdManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        Me.BottomRebar1.TabIndex = 0
        '
        'Remove3
        '
        Me.Remove3.ImageIndex = 3
        Me.Remove3.Key = "Remove"
        Me.Remove3.Name = "Remove3"
        Me.Remove3.Text = "Elimina la vista dall'elenco"
        '
        'Add3
        '
        Me.Add3.ImageIndex = 6
        Me.Add3.Key = "Add"
        Me.Add3.Name = "Add3"
        Me.Add3.Text = "Aggiungi la vista attuale all'elenco"
        '
        'Rename2
        '
        Me.Rename2.ImageIndex = 2
        Me.Rename2.Key = "Rename"
        Me.Rename2.Name = "Rename2"
        Me.Rename2.Text = "Rinomina la vista selezionata"
        '
        'Default2
        '
        Me.Default2.ImageIndex = 5
        Me.Default2.Key = "Default"
        Me.Default2.Name = "Default2"
        Me.Default2.Text = "Imposta vista preferita"
        '
        'UpdateLayout
        '
        Me.UpdateLayout.ImageIndex = 4
        Me.UpdateLayout.Key = "Update"
        Me.UpdateLayout.Name = "UpdateLayout"
        Me.UpdateLayout.Text = "Salva la vista attuale"
        '
        'mnuViews
        '
        Me.mnuViews.CommandManager = Me.cmdManager
        Me.mnuViews.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Add5, Me.Update1, Me.Separator3, Me.Default3, Me.Rename3, Me.Remove4})
        Me.mnuViews.Key = "Views"
        '
        'Add5
        '
        Me.Add5.Key = "Add"
        Me.Add5.Name = "Add5"
        '
        'Update1
        '
        Me.Update1.Key = "Update"
        Me.Update1.Name = "Update1"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'Default3
        '
        Me.Default3.Key = "Default"
        Me.Default3.Name = "Default3"
        '
        'Rename3
        '
        Me.Rename3.Key = "Rename"
        Me.Rename3.Name = "Rename3"
        '
        'Remove4
        '
        Me.Remove4.Key = "Remove"
        Me.Remove4.Name = "Remove4"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.cmdManager
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        Me.LeftRebar1.TabIndex = 0
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.cmdManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        Me.RightRebar1.TabIndex = 0
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(150, 0)
        Me.TopRebar1.TabIndex = 0
        '
        'tvwViews
        '
        Me.tvwViews.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvwViews.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwViews.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwViews.HideSelection = False
        Me.tvwViews.ImageIndex = 0
        Me.tvwViews.ImageList = Me.imlNodes
        Me.tvwViews.Location = New System.Drawing.Point(0, 0)
        Me.tvwViews.Name = "tvwViews"
        Me.tvwViews.SelectedImageIndex = 0
        Me.tvwViews.ShowLines = False
        Me.tvwViews.ShowPlusMinus = False
        Me.tvwViews.Size = New System.Drawing.Size(150, 150)
        Me.tvwViews.Sorted = True
        Me.tvwViews.TabIndex = 0
        '
        'Add4
        '
        Me.Add4.Key = "Add"
        Me.Add4.Name = "Add4"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'Default1
        '
        Me.Default1.Key = "Default"
        Me.Default1.Name = "Default1"
        '
        'Remove1
        '
        Me.Remove1.Key = "Remove"
        Me.Remove1.Name = "Remove1"
        '
        'Rename1
        '
        Me.Rename1.Key = "Rename"
        Me.Rename1.Name = "Rename1"
        '
        'Remove2
        '
        Me.Remove2.Key = "Remove"
        Me.Remove2.Name = "Remove2"
        Me.Remove2.Text = "Rimuovi"
        '
        'Add2
        '
        Me.Add2.Key = "Add"
        Me.Add2.Name = "Add2"
        Me.Add2.Text = "Salva vista corrente"
        '
        'Rename
        '
        Me.Rename.Key = "Rename"
        Me.Rename.Name = "Rename"
        Me.Rename.Text = "Rinomina"
        '
        'Add1
        '
        Me.Add1.Key = "Add"
        Me.Add1.Name = "Add1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'ViewsManager
        '
        Me.Controls.Add(Me.tvwViews)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "ViewsManager"
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuViews, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
