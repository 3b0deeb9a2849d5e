Namespace Forms
	Partial Class DataBoundCombo
		Inherits Janus.Windows.EditControls.UIComboBox

		'Il metodo Dispose sostituisce Dispose per pulire l'elenco dei componenti.
		Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing Then
				If Not (components Is Nothing) Then
					components.Dispose()
				End If
			End If
			MyBase.Dispose(disposing)
		End Sub

		'Richiesto da Progettazione Windows Form
		Private components As System.ComponentModel.IContainer

		Friend WithEvents imgToolbars As System.Windows.Forms.ImageList
		Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
		Friend WithEvents cmdNewItem As Janus.Windows.UI.CommandBars.UICommand
		Friend WithEvents cmdEmpty As Janus.Windows.UI.CommandBars.UICommand
		Friend WithEvents mnuOptions As Janus.Windows.UI.CommandBars.UIContextMenu
		Friend WithEvents cmdNewItem1 As Janus.Windows.UI.CommandBars.UICommand
		Friend WithEvents cmdEmpty1 As Janus.Windows.UI.CommandBars.UICommand
		Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
		Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
		Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
		Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
		'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
		'Può essere modificata in Progettazione Windows Form.  
		'Non modificarla nell'editor del codice.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataBoundCombo))
            Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
            Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
            Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
            Me.cmdNewItem = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
            Me.cmdEmpty = New Janus.Windows.UI.CommandBars.UICommand("cmdEmpty")
            Me.mnuOptions = New Janus.Windows.UI.CommandBars.UIContextMenu
            Me.cmdEmpty1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEmpty")
            Me.cmdNewItem1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
            Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
            Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
            Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
            CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.mnuOptions, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'imgToolbars
            '
            Me.imgToolbars.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
            Me.imgToolbars.ImageSize = New System.Drawing.Size(16, 16)
            Me.imgToolbars.ImageStream = CType(resources.GetObject("imgToolbars.ImageStream"), System.Windows.Forms.ImageListStreamer)
            Me.imgToolbars.TransparentColor = System.Drawing.Color.Transparent
            '
            'cmdManager
            '
            Me.cmdManager.BottomRebar = Me.BottomRebar1
            Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem, Me.cmdEmpty})
            Me.cmdManager.ContainerControl = Nothing
            Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuOptions})
            Me.cmdManager.Id = New System.Guid("7979562a-bc3a-4461-96b6-cb6c31a1cd17")
            Me.cmdManager.ImageList = Me.imgToolbars
            Me.cmdManager.LeftRebar = Me.LeftRebar1
            Me.cmdManager.RightRebar = Me.RightRebar1
            Me.cmdManager.TopRebar = Me.TopRebar1
            '
            'BottomRebar1
            '
            Me.BottomRebar1.CommandManager = Me.cmdManager
            Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.BottomRebar1.Location = New System.Drawing.Point(456, 17)
            Me.BottomRebar1.Name = "BottomRebar1"
            Me.BottomRebar1.TabIndex = 0
            '
            'cmdNewItem
            '
            Me.cmdNewItem.ImageIndex = 2
            Me.cmdNewItem.Key = "cmdNewItem"
            Me.cmdNewItem.Name = "cmdNewItem"
            Me.cmdNewItem.Text = "&Nuovo elemento..."
            '
            'cmdEmpty
            '
            Me.cmdEmpty.Key = "cmdEmpty"
            Me.cmdEmpty.Name = "cmdEmpty"
            Me.cmdEmpty.Text = "&Vuota casella"
            '
            'mnuOptions
            '
            Me.mnuOptions.CommandManager = Me.cmdManager
            Me.mnuOptions.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdEmpty1, Me.cmdNewItem1})
            Me.mnuOptions.Key = "Options"
            '
            'cmdEmpty1
            '
            Me.cmdEmpty1.Key = "cmdEmpty"
            Me.cmdEmpty1.Name = "cmdEmpty1"
            '
            'cmdNewItem1
            '
            Me.cmdNewItem1.Key = "cmdNewItem"
            Me.cmdNewItem1.Name = "cmdNewItem1"
            '
            'LeftRebar1
            '
            Me.LeftRebar1.CommandManager = Me.cmdManager
            Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
            Me.LeftRebar1.Location = New System.Drawing.Point(238, 17)
            Me.LeftRebar1.Name = "LeftRebar1"
            Me.LeftRebar1.TabIndex = 0
            '
            'RightRebar1
            '
            Me.RightRebar1.CommandManager = Me.cmdManager
            Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
            Me.RightRebar1.Location = New System.Drawing.Point(806, 17)
            Me.RightRebar1.Name = "RightRebar1"
            Me.RightRebar1.TabIndex = 0
            '
            'TopRebar1
            '
            Me.TopRebar1.CommandManager = Me.cmdManager
            Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
            Me.TopRebar1.Location = New System.Drawing.Point(132, 17)
            Me.TopRebar1.Name = "TopRebar1"
            Me.TopRebar1.TabIndex = 0
            '
            'DataBoundCombo
            '
            Me.cmdManager.SetContextMenu(Me, Me.mnuOptions)
            Me.Sorted = True
            CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.mnuOptions, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub

	End Class
End Namespace
