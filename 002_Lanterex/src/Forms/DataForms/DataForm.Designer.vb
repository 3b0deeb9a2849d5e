Namespace Forms.DataForms
Partial Class DataForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Protected WithEvents uiBackground As Janus.Windows.EditControls.UIGroupBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataForm))
        Me.uiBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.tbStandard = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.cmdSave1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSave")
        Me.cmdNewItem1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.cmdDelete1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdNewItem = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.cmdSave = New Janus.Windows.UI.CommandBars.UICommand("cmdSave")
        Me.cmdDelete = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.cmdPrint = New Janus.Windows.UI.CommandBars.UICommand("cmdPrint")
        Me.cmdEmetti = New Janus.Windows.UI.CommandBars.UICommand("cmdEmetti")
        Me.cmdChiudi = New Janus.Windows.UI.CommandBars.UICommand("cmdChiudi")
        Me.cmdEvadi = New Janus.Windows.UI.CommandBars.UICommand("cmdEvadi")
        Me.cmdPreview = New Janus.Windows.UI.CommandBars.UICommand("cmdPreview")
        Me.cmdPrintOnly = New Janus.Windows.UI.CommandBars.UICommand("cmdPrintOnly")
        Me.cmdPagamento = New Janus.Windows.UI.CommandBars.UICommand("cmdPagamento")
        Me.cmdPaga1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPaga")
        Me.cmdPagaRegistra1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPagaRegistra")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdRimuoviPagamento1 = New Janus.Windows.UI.CommandBars.UICommand("cmdRimuoviPagamento")
        Me.cmdAssegno1 = New Janus.Windows.UI.CommandBars.UICommand("cmdAssegno")
        Me.cmdPaga = New Janus.Windows.UI.CommandBars.UICommand("cmdPaga")
        Me.cmdPagaRegistra = New Janus.Windows.UI.CommandBars.UICommand("cmdPagaRegistra")
        Me.cmdRimuoviPagamento = New Janus.Windows.UI.CommandBars.UICommand("cmdRimuoviPagamento")
        Me.cmdAssegno = New Janus.Windows.UI.CommandBars.UICommand("cmdAssegno")
        Me.cmdContabilità = New Janus.Windows.UI.CommandBars.UICommand("cmdContabilità")
        Me.cmdAnnulla = New Janus.Windows.UI.CommandBars.UICommand("cmdAnnulla")
        Me.cmdEmettiPrint = New Janus.Windows.UI.CommandBars.UICommand("cmdEmettiPrint")
        Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdPagamento1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPagamento")
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbStandard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.uiBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uiBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.DropSunken
        Me.uiBackground.Location = New System.Drawing.Point(0, 28)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(632, 370)
        Me.uiBackground.TabIndex = 1
        Me.uiBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.OfficeXP
        '
        'cmdManager
        '
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.tbStandard})
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem, Me.cmdSave, Me.cmdDelete, Me.cmdPrint, Me.cmdEmetti, Me.cmdChiudi, Me.cmdEvadi, Me.cmdPreview, Me.cmdPrintOnly, Me.cmdPagamento, Me.cmdPaga, Me.cmdPagaRegistra, Me.cmdRimuoviPagamento, Me.cmdAssegno, Me.cmdContabilità, Me.cmdAnnulla, Me.cmdEmettiPrint})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.Id = New System.Guid("4876bdcd-0a0d-46ae-92c3-bc5e5293f8e6")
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
        '
        'tbStandard
        '
        Me.tbStandard.AllowClose = Janus.Windows.UI.InheritableBoolean.[False]
        Me.tbStandard.AllowCustomize = Janus.Windows.UI.InheritableBoolean.[False]
        Me.tbStandard.AllowMerge = Janus.Windows.UI.InheritableBoolean.[False]
        Me.tbStandard.CommandManager = Me.cmdManager
        Me.tbStandard.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSave1, Me.cmdNewItem1, Me.cmdDelete1, Me.Separator1})
        Me.tbStandard.Key = "tbStandard"
        Me.tbStandard.Location = New System.Drawing.Point(0, 0)
        Me.tbStandard.LockCommandBar = Janus.Windows.UI.InheritableBoolean.[False]
        Me.tbStandard.Name = "tbStandard"
        Me.tbStandard.RowIndex = 0
        Me.tbStandard.ShowAddRemoveButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.tbStandard.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.[True]
        Me.tbStandard.Size = New System.Drawing.Size(223, 28)
        Me.tbStandard.Text = "Barra dei comandi"
        Me.tbStandard.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdSave1
        '
        Me.cmdSave1.Key = "cmdSave"
        Me.cmdSave1.Name = "cmdSave1"
        '
        'cmdNewItem1
        '
        Me.cmdNewItem1.Key = "cmdNewItem"
        Me.cmdNewItem1.Name = "cmdNewItem1"
        '
        'cmdDelete1
        '
        Me.cmdDelete1.Key = "cmdDelete"
        Me.cmdDelete1.Name = "cmdDelete1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'cmdNewItem
        '
        Me.cmdNewItem.ImageIndex = 4
        Me.cmdNewItem.Key = "cmdNewItem"
        Me.cmdNewItem.Name = "cmdNewItem"
        Me.cmdNewItem.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.cmdNewItem.Text = "&Nuovo"
        Me.cmdNewItem.ToolTipText = "salva e nuovo (F1 o ALT-N)"
        '
        'cmdSave
        '
        Me.cmdSave.ImageIndex = 5
        Me.cmdSave.Key = "cmdSave"
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Shortcut = System.Windows.Forms.Shortcut.F10
        Me.cmdSave.Text = "&Salva"
        Me.cmdSave.ToolTipText = "salva e chiudi (F10 o ALT-S)"
        '
        'cmdDelete
        '
        Me.cmdDelete.ImageIndex = 3
        Me.cmdDelete.Key = "cmdDelete"
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Text = "&Elimina"
        Me.cmdDelete.ToolTipText = "elimina elemento corrente "
        '
        'cmdPrint
        '
        Me.cmdPrint.ImageIndex = 0
        Me.cmdPrint.Key = "cmdPrint"
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Text = "S&tampa ed emetti"
        Me.cmdPrint.ToolTipText = "stampa"
        '
        'cmdEmetti
        '
        Me.cmdEmetti.Key = "cmdEmetti"
        Me.cmdEmetti.Name = "cmdEmetti"
        Me.cmdEmetti.Shortcut = System.Windows.Forms.Shortcut.AltF12
        Me.cmdEmetti.Text = "Emissione"
        Me.cmdEmetti.ToolTipText = "crea automaticamente eventuali scadenze, movimenti merce, registrazioni contabili" & _
    " relativi al documento (ALT+F12)"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Key = "cmdChiudi"
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Text = "Chiudi preventivo"
        Me.cmdChiudi.ToolTipText = "chiude il preventivo"
        '
        'cmdEvadi
        '
        Me.cmdEvadi.Key = "cmdEvadi"
        Me.cmdEvadi.Name = "cmdEvadi"
        Me.cmdEvadi.Text = "&Evadi ordine"
        Me.cmdEvadi.ToolTipText = "l'ordine non comparirà più nella lista di quelli fatturabili"
        '
        'cmdPreview
        '
        Me.cmdPreview.CommandType = Janus.Windows.UI.CommandBars.CommandType.PopupContainer
        Me.cmdPreview.ImageIndex = 1
        Me.cmdPreview.Key = "cmdPreview"
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Shortcut = System.Windows.Forms.Shortcut.F11
        Me.cmdPreview.Text = "Anteprima"
        Me.cmdPreview.ToolTipText = "anteprima di stampa (F11)"
        '
        'cmdPrintOnly
        '
        Me.cmdPrintOnly.CommandType = Janus.Windows.UI.CommandBars.CommandType.PopupContainer
        Me.cmdPrintOnly.ImageIndex = 0
        Me.cmdPrintOnly.Key = "cmdPrintOnly"
        Me.cmdPrintOnly.Name = "cmdPrintOnly"
        Me.cmdPrintOnly.Shortcut = System.Windows.Forms.Shortcut.F12
        Me.cmdPrintOnly.Text = "S&tampa"
        Me.cmdPrintOnly.ToolTipText = "stampa elemento (F12)"
        '
        'cmdPagamento
        '
        Me.cmdPagamento.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdPaga1, Me.cmdPagaRegistra1, Me.Separator2, Me.cmdRimuoviPagamento1, Me.cmdAssegno1})
        Me.cmdPagamento.ImageIndex = 4
        Me.cmdPagamento.Key = "cmdPagamento"
        Me.cmdPagamento.Name = "cmdPagamento"
        Me.cmdPagamento.Text = "&Pagamento"
        Me.cmdPagamento.ToolTipText = "crea registrazione contabile relativa al pagamento della scadenza"
        '
        'cmdPaga1
        '
        Me.cmdPaga1.Key = "cmdPaga"
        Me.cmdPaga1.Name = "cmdPaga1"
        '
        'cmdPagaRegistra1
        '
        Me.cmdPagaRegistra1.Key = "cmdPagaRegistra"
        Me.cmdPagaRegistra1.Name = "cmdPagaRegistra1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'cmdRimuoviPagamento1
        '
        Me.cmdRimuoviPagamento1.Key = "cmdRimuoviPagamento"
        Me.cmdRimuoviPagamento1.Name = "cmdRimuoviPagamento1"
        '
        'cmdAssegno1
        '
        Me.cmdAssegno1.Key = "cmdAssegno"
        Me.cmdAssegno1.Name = "cmdAssegno1"
        '
        'cmdPaga
        '
        Me.cmdPaga.Key = "cmdPaga"
        Me.cmdPaga.Name = "cmdPaga"
        Me.cmdPaga.Text = "&1 Paga la scadenza"
        '
        'cmdPagaRegistra
        '
        Me.cmdPagaRegistra.Key = "cmdPagaRegistra"
        Me.cmdPagaRegistra.Name = "cmdPagaRegistra"
        Me.cmdPagaRegistra.Text = "&2 Paga e registra in contabilità"
        '
        'cmdRimuoviPagamento
        '
        Me.cmdRimuoviPagamento.Key = "cmdRimuoviPagamento"
        Me.cmdRimuoviPagamento.Name = "cmdRimuoviPagamento"
        Me.cmdRimuoviPagamento.Text = "&3 Annulla pagamento"
        '
        'cmdAssegno
        '
        Me.cmdAssegno.Key = "cmdAssegno"
        Me.cmdAssegno.Name = "cmdAssegno"
        Me.cmdAssegno.Text = "&4 Crea assegno"
        '
        'cmdContabilità
        '
        Me.cmdContabilità.ImageIndex = 4
        Me.cmdContabilità.Key = "cmdContabilità"
        Me.cmdContabilità.Name = "cmdContabilità"
        Me.cmdContabilità.Text = "&Registra in contabilità"
        Me.cmdContabilità.ToolTipText = "registra in contabilità queta distinta"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Key = "cmdAnnulla"
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Text = "&Annulla ordine"
        Me.cmdAnnulla.ToolTipText = "l'ordine non comparirà più nella lista di quelli fatturabili"
        '
        'cmdEmettiPrint
        '
        Me.cmdEmettiPrint.Key = "cmdEmettiPrint"
        Me.cmdEmettiPrint.Name = "cmdEmettiPrint"
        Me.cmdEmettiPrint.Shortcut = System.Windows.Forms.Shortcut.ShiftF12
        Me.cmdEmettiPrint.Text = "Emetti e stampa"
        Me.cmdEmettiPrint.ToolTipText = "stampa e crea automaticamente eventuali scadenze, movimenti merce, registrazioni " & _
    "contabili relativi al documento (MAIUSC+F12)"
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
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.tbStandard})
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Controls.Add(Me.tbStandard)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(632, 28)
        '
        'cmdPagamento1
        '
        Me.cmdPagamento1.Key = "cmdPagamento"
        Me.cmdPagamento1.Name = "cmdPagamento1"
        '
        'DataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 398)
        Me.Controls.Add(Me.uiBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "DataForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbStandard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents imgToolbars As System.Windows.Forms.ImageList
    Friend WithEvents cmdNewItem As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSave As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents tbStandard As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdSave1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNewItem1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdEmetti As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdChiudi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEvadi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreview As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrintOnly As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPagamento As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPaga As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPagaRegistra As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRimuoviPagamento As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPaga1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPagaRegistra1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRimuoviPagamento1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPagamento1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdAssegno As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdAssegno1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdContabilità As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdAnnulla As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEmettiPrint As Janus.Windows.UI.CommandBars.UICommand
End Class
End Namespace
