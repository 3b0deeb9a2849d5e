Namespace Forms
Partial Public Class AnagraficaMultiColumnCombo
    Inherits MultiColumnDataBoundCombo

    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdRagioneSociale2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents RagioneSociale21 As Janus.Windows.UI.CommandBars.UICommand

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents mnuOptions As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents Codice1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents RagioneSociale1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdCodice As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRagioneSociale1 As Janus.Windows.UI.CommandBars.UICommand

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnagraficaMultiColumnCombo))
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.cmdCodice = New Janus.Windows.UI.CommandBars.UICommand("Codice")
        Me.cmdRagioneSociale1 = New Janus.Windows.UI.CommandBars.UICommand("RagioneSociale")
        Me.mnuOptions = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.Codice1 = New Janus.Windows.UI.CommandBars.UICommand("Codice")
        Me.RagioneSociale1 = New Janus.Windows.UI.CommandBars.UICommand("RagioneSociale")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.cmdRagioneSociale2 = New Janus.Windows.UI.CommandBars.UICommand("RagioneSociale2")
        Me.RagioneSociale21 = New Janus.Windows.UI.CommandBars.UICommand("RagioneSociale2")
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdManager
        '
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdCodice, Me.cmdRagioneSociale1, Me.cmdRagioneSociale2})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuOptions})
        Me.cmdManager.Id = New System.Guid("1d3b0302-84e0-4250-8543-9e316721696f")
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
        'cmdCodice
        '
        Me.cmdCodice.Key = "Codice"
        Me.cmdCodice.Name = "cmdCodice"
        Me.cmdCodice.Text = "Cerca per Codice"
        '
        'cmdRagioneSociale1
        '
        Me.cmdRagioneSociale1.Checked = Janus.Windows.UI.InheritableBoolean.True
        Me.cmdRagioneSociale1.Key = "RagioneSociale"
        Me.cmdRagioneSociale1.Name = "cmdRagioneSociale1"
        Me.cmdRagioneSociale1.Text = "Cerca per Ragione Sociale 1"
        '
        'mnuOptions
        '
        Me.mnuOptions.CommandManager = Me.cmdManager
        Me.mnuOptions.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Codice1, Me.RagioneSociale1, Me.RagioneSociale21})
        Me.mnuOptions.Key = "Options"
        Me.mnuOptions.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'Codice1
        '
        Me.Codice1.Key = "Codice"
        Me.Codice1.Name = "Codice1"
        '
        'RagioneSociale1
        '
        Me.RagioneSociale1.Key = "RagioneSociale"
        Me.RagioneSociale1.Name = "RagioneSociale1"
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
        Me.TopRebar1.Location = New System.Drawing.Point(2, 1)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(97, 0)
        '
        'cmdRagioneSociale2
        '
        Me.cmdRagioneSociale2.Key = "RagioneSociale2"
        Me.cmdRagioneSociale2.Name = "cmdRagioneSociale2"
        Me.cmdRagioneSociale2.Text = "Cerca per Ragione Sociale 2"
        '
        'RagioneSociale21
        '
        Me.RagioneSociale21.Key = "RagioneSociale2"
        Me.RagioneSociale21.Name = "RagioneSociale21"
        '
        'AnagraficaMultiColumnCombo
        '
        Me.cmdManager.SetContextMenu(Me, Me.mnuOptions)
        Me.Controls.Add(Me.TopRebar1)
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.DesignTimeLayout = GridEXLayout1
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
