Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewsManagerEx
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents panelMain1 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents panelViste As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelVisteContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents cboStato As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents panelStato As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelStatoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents panelPeriodo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelPeriodoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents TopRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents tlbViste As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdNuova As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents LeftRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdDefault As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRename As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents optPeriodoDaA As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optPeriodoAnnoScorso As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optPeriodoAnnoCorrente As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optPeriodoMeseScorso As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optPeriodoMeseCorrente As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optPeriodoTutti As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents panelMainContainer As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelMainContainerContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents panelRelation As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelRelationContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents cboRelation As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents tvwViews As System.Windows.Forms.TreeView
    Friend WithEvents btnClearComboStato As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboClearComboRelation As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdUpdate As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNuova1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDefault1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRename1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdUpdate1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete1 As Janus.Windows.UI.CommandBars.UICommand

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ViewsManagerEx))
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
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.panelMain1 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.panelPeriodo = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelPeriodoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.Year = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.optPeriodoDaA = New Janus.Windows.EditControls.UIRadioButton()
        Me.optPeriodoAnnoScorso = New Janus.Windows.EditControls.UIRadioButton()
        Me.optPeriodoAnnoCorrente = New Janus.Windows.EditControls.UIRadioButton()
        Me.optPeriodoMeseScorso = New Janus.Windows.EditControls.UIRadioButton()
        Me.optPeriodoMeseCorrente = New Janus.Windows.EditControls.UIRadioButton()
        Me.optPeriodoTutti = New Janus.Windows.EditControls.UIRadioButton()
        Me.panelStato = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelStatoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.btnClearComboStato = New Janus.Windows.EditControls.UIButton()
        Me.cboStato = New Janus.Windows.EditControls.UIComboBox()
        Me.panelRelation = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelRelationContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.cboClearComboRelation = New Janus.Windows.EditControls.UIButton()
        Me.cboRelation = New Janus.Windows.EditControls.UIComboBox()
        Me.panelViste = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelVisteContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwViews = New System.Windows.Forms.TreeView()
        Me.BottomRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.tlbViste = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.cmdNuova = New Janus.Windows.UI.CommandBars.UICommand("cmdNuova")
        Me.cmdDefault = New Janus.Windows.UI.CommandBars.UICommand("cmdDefault")
        Me.cmdRename = New Janus.Windows.UI.CommandBars.UICommand("cmdRename")
        Me.cmdDelete = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.cmdUpdate = New Janus.Windows.UI.CommandBars.UICommand("cmdUpdate")
        Me.LeftRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdNuova1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNuova")
        Me.cmdDefault1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDefault")
        Me.Separator4 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdRename1 = New Janus.Windows.UI.CommandBars.UICommand("cmdRename")
        Me.cmdUpdate1 = New Janus.Windows.UI.CommandBars.UICommand("cmdUpdate")
        Me.cmdDelete1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.panelMainContainer = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelMainContainerContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuViews, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelMain1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelMain1.SuspendLayout()
        CType(Me.panelPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPeriodo.SuspendLayout()
        Me.panelPeriodoContainer.SuspendLayout()
        CType(Me.panelStato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelStato.SuspendLayout()
        Me.panelStatoContainer.SuspendLayout()
        CType(Me.panelRelation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelRelation.SuspendLayout()
        Me.panelRelationContainer.SuspendLayout()
        CType(Me.panelViste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelViste.SuspendLayout()
        Me.panelVisteContainer.SuspendLayout()
        CType(Me.BottomRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomRebar2.SuspendLayout()
        CType(Me.tlbViste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelMainContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelMainContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'imlNodes
        '
        Me.imlNodes.ImageStream = CType(resources.GetObject("imlNodes.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlNodes.TransparentColor = System.Drawing.Color.Transparent
        Me.imlNodes.Images.SetKeyName(0, "square_lock_24.png")
        Me.imlNodes.Images.SetKeyName(1, "square_24.png")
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
        '
        'Remove3
        '
        Me.Remove3.FloatingBar = Nothing
        Me.Remove3.ImageIndex = 3
        Me.Remove3.Key = "Remove"
        Me.Remove3.Name = "Remove3"
        Me.Remove3.Text = "Elimina la vista dall'elenco"
        '
        'Add3
        '
        Me.Add3.FloatingBar = Nothing
        Me.Add3.ImageIndex = 6
        Me.Add3.Key = "Add"
        Me.Add3.Name = "Add3"
        Me.Add3.Text = "Aggiungi la vista attuale all'elenco"
        '
        'Rename2
        '
        Me.Rename2.FloatingBar = Nothing
        Me.Rename2.ImageIndex = 2
        Me.Rename2.Key = "Rename"
        Me.Rename2.Name = "Rename2"
        Me.Rename2.Text = "Rinomina la vista selezionata"
        '
        'Default2
        '
        Me.Default2.FloatingBar = Nothing
        Me.Default2.ImageIndex = 5
        Me.Default2.Key = "Default"
        Me.Default2.Name = "Default2"
        Me.Default2.Text = "Imposta vista preferita"
        '
        'UpdateLayout
        '
        Me.UpdateLayout.FloatingBar = Nothing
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
        Me.Add5.FloatingBar = Nothing
        Me.Add5.Key = "Add"
        Me.Add5.Name = "Add5"
        '
        'Update1
        '
        Me.Update1.FloatingBar = Nothing
        Me.Update1.Key = "Update"
        Me.Update1.Name = "Update1"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.FloatingBar = Nothing
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'Default3
        '
        Me.Default3.FloatingBar = Nothing
        Me.Default3.Key = "Default"
        Me.Default3.Name = "Default3"
        '
        'Rename3
        '
        Me.Rename3.FloatingBar = Nothing
        Me.Rename3.Key = "Rename"
        Me.Rename3.Name = "Rename3"
        '
        'Remove4
        '
        Me.Remove4.FloatingBar = Nothing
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
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.cmdManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(209, 0)
        '
        'Add4
        '
        Me.Add4.FloatingBar = Nothing
        Me.Add4.Key = "Add"
        Me.Add4.Name = "Add4"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.FloatingBar = Nothing
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'Default1
        '
        Me.Default1.FloatingBar = Nothing
        Me.Default1.Key = "Default"
        Me.Default1.Name = "Default1"
        '
        'Remove1
        '
        Me.Remove1.FloatingBar = Nothing
        Me.Remove1.Key = "Remove"
        Me.Remove1.Name = "Remove1"
        '
        'Rename1
        '
        Me.Rename1.FloatingBar = Nothing
        Me.Rename1.Key = "Rename"
        Me.Rename1.Name = "Rename1"
        '
        'Remove2
        '
        Me.Remove2.FloatingBar = Nothing
        Me.Remove2.Key = "Remove"
        Me.Remove2.Name = "Remove2"
        Me.Remove2.Text = "Rimuovi"
        '
        'Add2
        '
        Me.Add2.FloatingBar = Nothing
        Me.Add2.Key = "Add"
        Me.Add2.Name = "Add2"
        Me.Add2.Text = "Salva vista corrente"
        '
        'Rename
        '
        Me.Rename.FloatingBar = Nothing
        Me.Rename.Key = "Rename"
        Me.Rename.Name = "Rename"
        Me.Rename.Text = "Rinomina"
        '
        'Add1
        '
        Me.Add1.FloatingBar = Nothing
        Me.Add1.Key = "Add"
        Me.Add1.Name = "Add1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.FloatingBar = Nothing
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.AllowPanelResize = False
        Me.UiPanelManager1.ContainerControl = Me
        Me.panelMain1.Id = New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093")
        Me.panelMain1.StaticGroup = True
        Me.panelPeriodo.Id = New System.Guid("f73c30d3-e556-4bec-8c10-6d442d41d18c")
        Me.panelMain1.Panels.Add(Me.panelPeriodo)
        Me.panelStato.Id = New System.Guid("beb514aa-9fcf-40ae-bea4-28c1dad9c6a0")
        Me.panelMain1.Panels.Add(Me.panelStato)
        Me.panelRelation.Id = New System.Guid("8bfdfe1a-746a-4b6f-8c39-54c0ab04c651")
        Me.panelMain1.Panels.Add(Me.panelRelation)
        Me.panelViste.Id = New System.Guid("5e489b28-4a96-4bd4-a60d-ef07db45e146")
        Me.panelMain1.Panels.Add(Me.panelViste)
        Me.UiPanelManager1.Panels.Add(Me.panelMain1)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Top, True, New System.Drawing.Size(203, 428), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("f73c30d3-e556-4bec-8c10-6d442d41d18c"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 140, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("beb514aa-9fcf-40ae-bea4-28c1dad9c6a0"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 50, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8bfdfe1a-746a-4b6f-8c39-54c0ab04c651"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 50, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("5e489b28-4a96-4bd4-a60d-ef07db45e146"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 176, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(115, 115), New System.Drawing.Size(200, 200), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("f73c30d3-e556-4bec-8c10-6d442d41d18c"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 116, False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("beb514aa-9fcf-40ae-bea4-28c1dad9c6a0"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 116, False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("5e489b28-4a96-4bd4-a60d-ef07db45e146"), New System.Guid("2abc68c3-8393-4db9-a6fa-af002e376093"), 116, False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8bfdfe1a-746a-4b6f-8c39-54c0ab04c651"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'panelMain1
        '
        Me.panelMain1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.panelMain1.FloatingLocation = New System.Drawing.Point(115, 115)
        Me.panelMain1.Location = New System.Drawing.Point(3, 3)
        Me.panelMain1.Name = "panelMain1"
        Me.panelMain1.Size = New System.Drawing.Size(203, 428)
        Me.panelMain1.TabAlignment = Janus.Windows.UI.Dock.TabAlignment.Top
        Me.panelMain1.TabIndex = 4
        Me.panelMain1.Text = "Filtri e viste"
        '
        'panelPeriodo
        '
        Me.panelPeriodo.AllowResize = Janus.Windows.UI.InheritableBoolean.False
        Me.panelPeriodo.BorderCaption = Janus.Windows.UI.InheritableBoolean.False
        Me.panelPeriodo.BorderPanel = Janus.Windows.UI.InheritableBoolean.False
        Me.panelPeriodo.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseListBoxColors
        Me.panelPeriodo.InnerContainer = Me.panelPeriodoContainer
        Me.panelPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.panelPeriodo.Name = "panelPeriodo"
        Me.panelPeriodo.Size = New System.Drawing.Size(203, 140)
        Me.panelPeriodo.TabIndex = 4
        Me.panelPeriodo.Text = "Periodo"
        '
        'panelPeriodoContainer
        '
        Me.panelPeriodoContainer.AutoScroll = True
        Me.panelPeriodoContainer.Controls.Add(Me.lblYear)
        Me.panelPeriodoContainer.Controls.Add(Me.Year)
        Me.panelPeriodoContainer.Controls.Add(Me.optPeriodoDaA)
        Me.panelPeriodoContainer.Controls.Add(Me.optPeriodoAnnoScorso)
        Me.panelPeriodoContainer.Controls.Add(Me.optPeriodoAnnoCorrente)
        Me.panelPeriodoContainer.Controls.Add(Me.optPeriodoMeseScorso)
        Me.panelPeriodoContainer.Controls.Add(Me.optPeriodoMeseCorrente)
        Me.panelPeriodoContainer.Controls.Add(Me.optPeriodoTutti)
        Me.panelPeriodoContainer.Location = New System.Drawing.Point(0, 22)
        Me.panelPeriodoContainer.Name = "panelPeriodoContainer"
        Me.panelPeriodoContainer.Size = New System.Drawing.Size(203, 118)
        Me.panelPeriodoContainer.TabIndex = 0
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.BackColor = System.Drawing.Color.Transparent
        Me.lblYear.Location = New System.Drawing.Point(5, 10)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(35, 13)
        Me.lblYear.TabIndex = 6
        Me.lblYear.Text = "Anno:"
        Me.lblYear.Visible = False
        '
        'Year
        '
        Me.Year.Location = New System.Drawing.Point(43, 6)
        Me.Year.Maximum = 9999
        Me.Year.Name = "Year"
        Me.Year.Size = New System.Drawing.Size(65, 20)
        Me.Year.TabIndex = 0
        Me.Year.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.Year.Value = 2010
        Me.Year.Visible = False
        Me.Year.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'optPeriodoDaA
        '
        Me.optPeriodoDaA.BackColor = System.Drawing.Color.Transparent
        Me.optPeriodoDaA.Location = New System.Drawing.Point(8, 94)
        Me.optPeriodoDaA.Name = "optPeriodoDaA"
        Me.optPeriodoDaA.Size = New System.Drawing.Size(175, 23)
        Me.optPeriodoDaA.TabIndex = 5
        Me.optPeriodoDaA.Text = "Da... a..."
        Me.optPeriodoDaA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optPeriodoAnnoScorso
        '
        Me.optPeriodoAnnoScorso.BackColor = System.Drawing.Color.Transparent
        Me.optPeriodoAnnoScorso.Location = New System.Drawing.Point(8, 75)
        Me.optPeriodoAnnoScorso.Name = "optPeriodoAnnoScorso"
        Me.optPeriodoAnnoScorso.Size = New System.Drawing.Size(104, 23)
        Me.optPeriodoAnnoScorso.TabIndex = 4
        Me.optPeriodoAnnoScorso.Text = "Anno scorso"
        Me.optPeriodoAnnoScorso.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optPeriodoAnnoCorrente
        '
        Me.optPeriodoAnnoCorrente.BackColor = System.Drawing.Color.Transparent
        Me.optPeriodoAnnoCorrente.Location = New System.Drawing.Point(8, 57)
        Me.optPeriodoAnnoCorrente.Name = "optPeriodoAnnoCorrente"
        Me.optPeriodoAnnoCorrente.Size = New System.Drawing.Size(104, 23)
        Me.optPeriodoAnnoCorrente.TabIndex = 3
        Me.optPeriodoAnnoCorrente.Text = "Anno corrente"
        Me.optPeriodoAnnoCorrente.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optPeriodoMeseScorso
        '
        Me.optPeriodoMeseScorso.BackColor = System.Drawing.Color.Transparent
        Me.optPeriodoMeseScorso.Location = New System.Drawing.Point(8, 39)
        Me.optPeriodoMeseScorso.Name = "optPeriodoMeseScorso"
        Me.optPeriodoMeseScorso.Size = New System.Drawing.Size(104, 23)
        Me.optPeriodoMeseScorso.TabIndex = 2
        Me.optPeriodoMeseScorso.Text = "Mese scorso"
        Me.optPeriodoMeseScorso.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optPeriodoMeseCorrente
        '
        Me.optPeriodoMeseCorrente.BackColor = System.Drawing.Color.Transparent
        Me.optPeriodoMeseCorrente.Location = New System.Drawing.Point(8, 21)
        Me.optPeriodoMeseCorrente.Name = "optPeriodoMeseCorrente"
        Me.optPeriodoMeseCorrente.Size = New System.Drawing.Size(104, 23)
        Me.optPeriodoMeseCorrente.TabIndex = 1
        Me.optPeriodoMeseCorrente.Text = "Mese corrente"
        Me.optPeriodoMeseCorrente.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optPeriodoTutti
        '
        Me.optPeriodoTutti.BackColor = System.Drawing.Color.Transparent
        Me.optPeriodoTutti.Location = New System.Drawing.Point(8, 3)
        Me.optPeriodoTutti.Name = "optPeriodoTutti"
        Me.optPeriodoTutti.Size = New System.Drawing.Size(104, 23)
        Me.optPeriodoTutti.TabIndex = 0
        Me.optPeriodoTutti.Text = "Tutti"
        Me.optPeriodoTutti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'panelStato
        '
        Me.panelStato.AllowResize = Janus.Windows.UI.InheritableBoolean.False
        Me.panelStato.BorderCaption = Janus.Windows.UI.InheritableBoolean.False
        Me.panelStato.BorderPanel = Janus.Windows.UI.InheritableBoolean.False
        Me.panelStato.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseListBoxColors
        Me.panelStato.InnerContainer = Me.panelStatoContainer
        Me.panelStato.Location = New System.Drawing.Point(0, 144)
        Me.panelStato.Name = "panelStato"
        Me.panelStato.Size = New System.Drawing.Size(203, 50)
        Me.panelStato.TabIndex = 4
        Me.panelStato.Text = "Tipo"
        '
        'panelStatoContainer
        '
        Me.panelStatoContainer.AutoScroll = True
        Me.panelStatoContainer.Controls.Add(Me.btnClearComboStato)
        Me.panelStatoContainer.Controls.Add(Me.cboStato)
        Me.panelStatoContainer.Location = New System.Drawing.Point(0, 22)
        Me.panelStatoContainer.Name = "panelStatoContainer"
        Me.panelStatoContainer.Size = New System.Drawing.Size(203, 28)
        Me.panelStatoContainer.TabIndex = 0
        '
        'btnClearComboStato
        '
        Me.btnClearComboStato.Image = CType(resources.GetObject("btnClearComboStato.Image"), System.Drawing.Image)
        Me.btnClearComboStato.Location = New System.Drawing.Point(113, 3)
        Me.btnClearComboStato.Name = "btnClearComboStato"
        Me.btnClearComboStato.Size = New System.Drawing.Size(20, 20)
        Me.btnClearComboStato.TabIndex = 1
        Me.btnClearComboStato.TabStop = False
        Me.btnClearComboStato.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboStato
        '
        Me.cboStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStato.Location = New System.Drawing.Point(8, 3)
        Me.cboStato.Name = "cboStato"
        Me.cboStato.Size = New System.Drawing.Size(104, 20)
        Me.cboStato.Sorted = True
        Me.cboStato.TabIndex = 0
        Me.cboStato.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'panelRelation
        '
        Me.panelRelation.AllowResize = Janus.Windows.UI.InheritableBoolean.False
        Me.panelRelation.BorderCaption = Janus.Windows.UI.InheritableBoolean.False
        Me.panelRelation.BorderPanel = Janus.Windows.UI.InheritableBoolean.False
        Me.panelRelation.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseListBoxColors
        Me.panelRelation.InnerContainer = Me.panelRelationContainer
        Me.panelRelation.Location = New System.Drawing.Point(0, 198)
        Me.panelRelation.Name = "panelRelation"
        Me.panelRelation.Size = New System.Drawing.Size(203, 50)
        Me.panelRelation.TabIndex = 4
        Me.panelRelation.Text = "Filtro rapido"
        '
        'panelRelationContainer
        '
        Me.panelRelationContainer.Controls.Add(Me.cboClearComboRelation)
        Me.panelRelationContainer.Controls.Add(Me.cboRelation)
        Me.panelRelationContainer.Location = New System.Drawing.Point(0, 22)
        Me.panelRelationContainer.Name = "panelRelationContainer"
        Me.panelRelationContainer.Size = New System.Drawing.Size(203, 28)
        Me.panelRelationContainer.TabIndex = 0
        '
        'cboClearComboRelation
        '
        Me.cboClearComboRelation.Image = CType(resources.GetObject("cboClearComboRelation.Image"), System.Drawing.Image)
        Me.cboClearComboRelation.Location = New System.Drawing.Point(175, 3)
        Me.cboClearComboRelation.Name = "cboClearComboRelation"
        Me.cboClearComboRelation.Size = New System.Drawing.Size(20, 20)
        Me.cboClearComboRelation.TabIndex = 2
        Me.cboClearComboRelation.TabStop = False
        Me.cboClearComboRelation.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboRelation
        '
        Me.cboRelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRelation.Location = New System.Drawing.Point(8, 3)
        Me.cboRelation.Name = "cboRelation"
        Me.cboRelation.Size = New System.Drawing.Size(166, 20)
        Me.cboRelation.Sorted = True
        Me.cboRelation.TabIndex = 0
        Me.cboRelation.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'panelViste
        '
        Me.panelViste.BorderCaption = Janus.Windows.UI.InheritableBoolean.False
        Me.panelViste.BorderPanel = Janus.Windows.UI.InheritableBoolean.False
        Me.panelViste.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseTabPageColors
        Me.panelViste.InnerContainer = Me.panelVisteContainer
        Me.panelViste.Location = New System.Drawing.Point(0, 252)
        Me.panelViste.Name = "panelViste"
        Me.panelViste.Size = New System.Drawing.Size(203, 176)
        Me.panelViste.TabIndex = 4
        Me.panelViste.Text = "Filtri salvati (Viste)"
        '
        'panelVisteContainer
        '
        Me.panelVisteContainer.AutoScroll = True
        Me.panelVisteContainer.Controls.Add(Me.tvwViews)
        Me.panelVisteContainer.Controls.Add(Me.BottomRebar2)
        Me.panelVisteContainer.Location = New System.Drawing.Point(0, 22)
        Me.panelVisteContainer.Name = "panelVisteContainer"
        Me.panelVisteContainer.Size = New System.Drawing.Size(203, 154)
        Me.panelVisteContainer.TabIndex = 0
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
        Me.tvwViews.Size = New System.Drawing.Size(203, 122)
        Me.tvwViews.Sorted = True
        Me.tvwViews.TabIndex = 4
        '
        'BottomRebar2
        '
        Me.BottomRebar2.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.tlbViste})
        Me.BottomRebar2.CommandManager = Me.UiCommandManager1
        Me.BottomRebar2.Controls.Add(Me.tlbViste)
        Me.BottomRebar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar2.Location = New System.Drawing.Point(0, 122)
        Me.BottomRebar2.Name = "BottomRebar2"
        Me.BottomRebar2.Size = New System.Drawing.Size(203, 32)
        '
        'tlbViste
        '
        Me.tlbViste.CommandManager = Me.UiCommandManager1
        Me.tlbViste.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNuova1, Me.cmdDefault1, Me.Separator4, Me.cmdRename1, Me.cmdUpdate1, Me.cmdDelete1})
        Me.tlbViste.CommandsStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.tlbViste.DockStyle = Janus.Windows.UI.CommandBars.BarsDockStyle.None
        Me.tlbViste.FloatingSize = New System.Drawing.Size(158, 44)
        Me.tlbViste.Key = "tlbViste"
        Me.tlbViste.Location = New System.Drawing.Point(0, 0)
        Me.tlbViste.LockCommandBar = Janus.Windows.UI.InheritableBoolean.True
        Me.tlbViste.Name = "tlbViste"
        Me.tlbViste.RowIndex = 0
        Me.tlbViste.ShowAddRemoveButton = Janus.Windows.UI.InheritableBoolean.False
        Me.tlbViste.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.False
        Me.tlbViste.Size = New System.Drawing.Size(163, 32)
        Me.tlbViste.Text = "CommandBar1"
        Me.tlbViste.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar2
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.tlbViste})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNuova, Me.cmdDefault, Me.cmdRename, Me.cmdDelete, Me.cmdUpdate})
        Me.UiCommandManager1.ContainerControl = Me.panelVisteContainer
        Me.UiCommandManager1.Id = New System.Guid("efaa0327-51ca-4468-afb0-df4c7b7fad36")
        Me.UiCommandManager1.LargeImageSize = New System.Drawing.Size(32, 32)
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar2
        Me.UiCommandManager1.RightRebar = Me.RightRebar2
        Me.UiCommandManager1.SmallImageSize = New System.Drawing.Size(24, 24)
        Me.UiCommandManager1.TopRebar = Me.TopRebar2
        '
        'cmdNuova
        '
        Me.cmdNuova.FloatingBar = Nothing
        Me.cmdNuova.Image = CType(resources.GetObject("cmdNuova.Image"), System.Drawing.Image)
        Me.cmdNuova.Key = "cmdNuova"
        Me.cmdNuova.Name = "cmdNuova"
        Me.cmdNuova.Text = "Nuova"
        Me.cmdNuova.ToolTipText = "Aggiunge filtri e vista corrente alle viste salvate"
        '
        'cmdDefault
        '
        Me.cmdDefault.CommandType = Janus.Windows.UI.CommandBars.CommandType.ToggleButton
        Me.cmdDefault.FloatingBar = Nothing
        Me.cmdDefault.Image = CType(resources.GetObject("cmdDefault.Image"), System.Drawing.Image)
        Me.cmdDefault.Key = "cmdDefault"
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Text = "Predef."
        Me.cmdDefault.ToolTipText = "Rende la vista selezionata quella predefinita"
        '
        'cmdRename
        '
        Me.cmdRename.FloatingBar = Nothing
        Me.cmdRename.Image = CType(resources.GetObject("cmdRename.Image"), System.Drawing.Image)
        Me.cmdRename.Key = "cmdRename"
        Me.cmdRename.Name = "cmdRename"
        Me.cmdRename.Text = "Rinomina"
        Me.cmdRename.ToolTipText = "Cambia nome della vista selezionata"
        '
        'cmdDelete
        '
        Me.cmdDelete.FloatingBar = Nothing
        Me.cmdDelete.Image = CType(resources.GetObject("cmdDelete.Image"), System.Drawing.Image)
        Me.cmdDelete.Key = "cmdDelete"
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Text = "Canc."
        Me.cmdDelete.ToolTipText = "Cancella vista selezionata"
        '
        'cmdUpdate
        '
        Me.cmdUpdate.FloatingBar = Nothing
        Me.cmdUpdate.Image = CType(resources.GetObject("cmdUpdate.Image"), System.Drawing.Image)
        Me.cmdUpdate.Key = "cmdUpdate"
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Text = "Aggiorna"
        Me.cmdUpdate.ToolTipText = "Salva vista aggiornandola con le impostazioni attuali"
        '
        'LeftRebar2
        '
        Me.LeftRebar2.CommandManager = Me.UiCommandManager1
        Me.LeftRebar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar2.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar2.Name = "LeftRebar2"
        Me.LeftRebar2.Size = New System.Drawing.Size(0, 163)
        '
        'RightRebar2
        '
        Me.RightRebar2.CommandManager = Me.UiCommandManager1
        Me.RightRebar2.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar2.Location = New System.Drawing.Point(201, 0)
        Me.RightRebar2.Name = "RightRebar2"
        Me.RightRebar2.Size = New System.Drawing.Size(0, 148)
        '
        'TopRebar2
        '
        Me.TopRebar2.CommandManager = Me.UiCommandManager1
        Me.TopRebar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar2.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar2.Name = "TopRebar2"
        Me.TopRebar2.Size = New System.Drawing.Size(201, 0)
        '
        'cmdNuova1
        '
        Me.cmdNuova1.FloatingBar = Nothing
        Me.cmdNuova1.Key = "cmdNuova"
        Me.cmdNuova1.Name = "cmdNuova1"
        '
        'cmdDefault1
        '
        Me.cmdDefault1.FloatingBar = Nothing
        Me.cmdDefault1.Key = "cmdDefault"
        Me.cmdDefault1.Name = "cmdDefault1"
        '
        'Separator4
        '
        Me.Separator4.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator4.FloatingBar = Nothing
        Me.Separator4.Key = "Separator"
        Me.Separator4.Name = "Separator4"
        '
        'cmdRename1
        '
        Me.cmdRename1.FloatingBar = Nothing
        Me.cmdRename1.Key = "cmdRename"
        Me.cmdRename1.Name = "cmdRename1"
        '
        'cmdUpdate1
        '
        Me.cmdUpdate1.FloatingBar = Nothing
        Me.cmdUpdate1.Key = "cmdUpdate"
        Me.cmdUpdate1.Name = "cmdUpdate1"
        '
        'cmdDelete1
        '
        Me.cmdDelete1.FloatingBar = Nothing
        Me.cmdDelete1.Key = "cmdDelete"
        Me.cmdDelete1.Name = "cmdDelete1"
        '
        'panelMainContainer
        '
        Me.panelMainContainer.InnerContainer = Me.panelMainContainerContainer
        Me.panelMainContainer.Location = New System.Drawing.Point(3, 3)
        Me.panelMainContainer.Name = "panelMainContainer"
        Me.panelMainContainer.Size = New System.Drawing.Size(200, 428)
        Me.panelMainContainer.TabIndex = 4
        Me.panelMainContainer.Text = "MainContainer"
        '
        'panelMainContainerContainer
        '
        Me.panelMainContainerContainer.Location = New System.Drawing.Point(0, 0)
        Me.panelMainContainerContainer.Name = "panelMainContainerContainer"
        Me.panelMainContainerContainer.Size = New System.Drawing.Size(200, 428)
        Me.panelMainContainerContainer.TabIndex = 0
        '
        'ViewsManagerEx
        '
        Me.Controls.Add(Me.panelMain1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "ViewsManagerEx"
        Me.Size = New System.Drawing.Size(209, 434)
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuViews, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelMain1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelMain1.ResumeLayout(False)
        CType(Me.panelPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPeriodo.ResumeLayout(False)
        Me.panelPeriodoContainer.ResumeLayout(False)
        Me.panelPeriodoContainer.PerformLayout()
        CType(Me.panelStato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelStato.ResumeLayout(False)
        Me.panelStatoContainer.ResumeLayout(False)
        CType(Me.panelRelation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelRelation.ResumeLayout(False)
        Me.panelRelationContainer.ResumeLayout(False)
        CType(Me.panelViste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelViste.ResumeLayout(False)
        Me.panelVisteContainer.ResumeLayout(False)
        CType(Me.BottomRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomRebar2.ResumeLayout(False)
        CType(Me.tlbViste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelMainContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelMainContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents UpdateLayout As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Update1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Add5 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Rename3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Remove4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Default3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents Year As Janus.Windows.GridEX.EditControls.IntegerUpDown
End Class
End Namespace
