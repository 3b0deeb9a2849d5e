<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AziendeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AziendeForm))
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.cmdOpen1 = New Janus.Windows.UI.CommandBars.UICommand("cmdOpen")
        Me.cmdNew1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNew")
        Me.cmdProperties1 = New Janus.Windows.UI.CommandBars.UICommand("cmdProperties")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdClone1 = New Janus.Windows.UI.CommandBars.UICommand("cmdClone")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdDelete1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.cmdOpen = New Janus.Windows.UI.CommandBars.UICommand("cmdOpen")
        Me.cmdNew = New Janus.Windows.UI.CommandBars.UICommand("cmdNew")
        Me.cmdProperties = New Janus.Windows.UI.CommandBars.UICommand("cmdProperties")
        Me.cmdDelete = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.cmdClone = New Janus.Windows.UI.CommandBars.UICommand("cmdClone")
        Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkRicordaAzienda = New Janus.Windows.EditControls.UICheckBox()
        Me.GridEX = New Janus.Windows.GridEX.GridEX()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdManager
        '
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdOpen, Me.cmdNew, Me.cmdProperties, Me.cmdDelete, Me.cmdClone})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.Id = New System.Guid("3bcaac07-530c-418b-9e07-73cbde1731e6")
        Me.cmdManager.ImageList = Me.imgToolbars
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
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.cmdManager
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdOpen1, Me.cmdNew1, Me.cmdProperties1, Me.Separator1, Me.cmdClone1, Me.Separator2, Me.cmdDelete1})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(336, 26)
        Me.UiCommandBar1.TabIndex = 0
        Me.UiCommandBar1.Text = "CommandBar1"
        '
        'cmdOpen1
        '
        Me.cmdOpen1.Key = "cmdOpen"
        Me.cmdOpen1.Name = "cmdOpen1"
        '
        'cmdNew1
        '
        Me.cmdNew1.Key = "cmdNew"
        Me.cmdNew1.Name = "cmdNew1"
        '
        'cmdProperties1
        '
        Me.cmdProperties1.Key = "cmdProperties"
        Me.cmdProperties1.Name = "cmdProperties1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'cmdClone1
        '
        Me.cmdClone1.Key = "cmdClone"
        Me.cmdClone1.Name = "cmdClone1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'cmdDelete1
        '
        Me.cmdDelete1.Key = "cmdDelete"
        Me.cmdDelete1.Name = "cmdDelete1"
        '
        'cmdOpen
        '
        Me.cmdOpen.ImageIndex = 9
        Me.cmdOpen.Key = "cmdOpen"
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Text = "&Apri"
        '
        'cmdNew
        '
        Me.cmdNew.ImageIndex = 25
        Me.cmdNew.Key = "cmdNew"
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Text = "&Nuova"
        '
        'cmdProperties
        '
        Me.cmdProperties.ImageIndex = 37
        Me.cmdProperties.Key = "cmdProperties"
        Me.cmdProperties.Name = "cmdProperties"
        Me.cmdProperties.Text = "&Modifica"
        '
        'cmdDelete
        '
        Me.cmdDelete.ImageIndex = 3
        Me.cmdDelete.Key = "cmdDelete"
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Text = "&Elimina"
        '
        'cmdClone
        '
        Me.cmdClone.ImageIndex = 38
        Me.cmdClone.Key = "cmdClone"
        Me.cmdClone.Name = "cmdClone"
        Me.cmdClone.Text = "&Duplica"
        '
        'imgToolbars
        '
        Me.imgToolbars.ImageStream = CType(resources.GetObject("imgToolbars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgToolbars.TransparentColor = System.Drawing.Color.Transparent
        Me.imgToolbars.Images.SetKeyName(0, "")
        Me.imgToolbars.Images.SetKeyName(1, "")
        Me.imgToolbars.Images.SetKeyName(2, "")
        Me.imgToolbars.Images.SetKeyName(3, "")
        Me.imgToolbars.Images.SetKeyName(4, "")
        Me.imgToolbars.Images.SetKeyName(5, "")
        Me.imgToolbars.Images.SetKeyName(6, "")
        Me.imgToolbars.Images.SetKeyName(7, "")
        Me.imgToolbars.Images.SetKeyName(8, "")
        Me.imgToolbars.Images.SetKeyName(9, "")
        Me.imgToolbars.Images.SetKeyName(10, "")
        Me.imgToolbars.Images.SetKeyName(11, "")
        Me.imgToolbars.Images.SetKeyName(12, "")
        Me.imgToolbars.Images.SetKeyName(13, "")
        Me.imgToolbars.Images.SetKeyName(14, "")
        Me.imgToolbars.Images.SetKeyName(15, "")
        Me.imgToolbars.Images.SetKeyName(16, "")
        Me.imgToolbars.Images.SetKeyName(17, "")
        Me.imgToolbars.Images.SetKeyName(18, "")
        Me.imgToolbars.Images.SetKeyName(19, "")
        Me.imgToolbars.Images.SetKeyName(20, "")
        Me.imgToolbars.Images.SetKeyName(21, "")
        Me.imgToolbars.Images.SetKeyName(22, "")
        Me.imgToolbars.Images.SetKeyName(23, "")
        Me.imgToolbars.Images.SetKeyName(24, "")
        Me.imgToolbars.Images.SetKeyName(25, "")
        Me.imgToolbars.Images.SetKeyName(26, "")
        Me.imgToolbars.Images.SetKeyName(27, "")
        Me.imgToolbars.Images.SetKeyName(28, "")
        Me.imgToolbars.Images.SetKeyName(29, "")
        Me.imgToolbars.Images.SetKeyName(30, "")
        Me.imgToolbars.Images.SetKeyName(31, "")
        Me.imgToolbars.Images.SetKeyName(32, "")
        Me.imgToolbars.Images.SetKeyName(33, "")
        Me.imgToolbars.Images.SetKeyName(34, "")
        Me.imgToolbars.Images.SetKeyName(35, "")
        Me.imgToolbars.Images.SetKeyName(36, "")
        Me.imgToolbars.Images.SetKeyName(37, "Image2.png")
        Me.imgToolbars.Images.SetKeyName(38, "Image2.png")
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
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(435, 26)
        Me.TopRebar1.TabIndex = 0
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Me.gbBackground.Controls.Add(Me.chkRicordaAzienda)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 26)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(435, 289)
        Me.gbBackground.TabIndex = 3
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkRicordaAzienda
        '
        Me.chkRicordaAzienda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkRicordaAzienda.BackColor = System.Drawing.Color.Transparent
        Me.chkRicordaAzienda.Location = New System.Drawing.Point(4, 265)
        Me.chkRicordaAzienda.Name = "chkRicordaAzienda"
        Me.chkRicordaAzienda.Size = New System.Drawing.Size(181, 20)
        Me.chkRicordaAzienda.TabIndex = 1
        Me.chkRicordaAzienda.Text = "Ricorda ultima azienda aperta"
        Me.chkRicordaAzienda.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'GridEX
        '
        Me.GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEX.AllowInsert = False
        Me.GridEX.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX.AlternatingColors = True
        Me.GridEX.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridEX.BuiltInTextsData = resources.GetString("GridEX.BuiltInTextsData")
        Me.GridEX.DataMember = Nothing
        Me.GridEX.DelayEditionOnClick = True
        Me.GridEX.EmptyRows = True
        Me.GridEX.GroupByBoxVisible = False
        Me.GridEX.Location = New System.Drawing.Point(3, 26)
        Me.GridEX.Name = "GridEX"
        Me.GridEX.ReadOnly = True
        Me.GridEX.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.GridEX.Size = New System.Drawing.Size(429, 263)
        Me.GridEX.TabIndex = 0
        Me.GridEX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'AziendeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.GridEX)
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AziendeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aziende"
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents imgToolbars As System.Windows.Forms.ImageList
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdOpen1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNew1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdProperties1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdOpen As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNew As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdProperties As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents GridEX As Janus.Windows.GridEX.GridEX
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkRicordaAzienda As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdClone1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdClone As Janus.Windows.UI.CommandBars.UICommand
End Class
