Namespace Forms

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Class ToolbarGridEX
        Inherits System.Windows.Forms.UserControl

        'UserControl overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToolbarGridEX))
            Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
            Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
            Me.tlbMain = New Janus.Windows.UI.CommandBars.UICommandBar()
            Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
            Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
            Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
            Me.internalGridEX = New Janus.Windows.GridEX.GridEX()
            Me.Colonne = New Janus.Windows.UI.CommandBars.UICommand("Colonne")
            Me.Colonne1 = New Janus.Windows.UI.CommandBars.UICommand("Colonne")
            CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.tlbMain, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.TopRebar1.SuspendLayout()
            CType(Me.internalGridEX, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'cmdManager
            '
            Me.cmdManager.BottomRebar = Me.BottomRebar1
            Me.cmdManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.tlbMain})
            Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Colonne})
            Me.cmdManager.ContainerControl = Me
            Me.cmdManager.Id = New System.Guid("4f43f1c8-b8b7-46c9-9a35-57cce52ed9c6")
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
            'tlbMain
            '
            Me.tlbMain.AllowClose = Janus.Windows.UI.InheritableBoolean.[False]
            Me.tlbMain.AllowCustomize = Janus.Windows.UI.InheritableBoolean.[False]
            Me.tlbMain.Animation = Janus.Windows.UI.DropDownAnimation.System
            Me.tlbMain.CommandManager = Me.cmdManager
            Me.tlbMain.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Colonne1})
            Me.tlbMain.FullRow = True
            Me.tlbMain.Key = "CommandBar1"
            Me.tlbMain.Location = New System.Drawing.Point(0, 0)
            Me.tlbMain.LockCommandBar = Janus.Windows.UI.InheritableBoolean.[False]
            Me.tlbMain.Name = "tlbMain"
            Me.tlbMain.RowIndex = 0
            Me.tlbMain.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.[False]
            Me.tlbMain.Size = New System.Drawing.Size(580, 28)
            Me.tlbMain.Text = "CommandBar1"
            Me.tlbMain.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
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
            Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.tlbMain})
            Me.TopRebar1.CommandManager = Me.cmdManager
            Me.TopRebar1.Controls.Add(Me.tlbMain)
            Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
            Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
            Me.TopRebar1.Name = "TopRebar1"
            Me.TopRebar1.Size = New System.Drawing.Size(580, 28)
            '
            'internalGridEX
            '
            Me.internalGridEX.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
            Me.internalGridEX.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
            Me.internalGridEX.AllowInsert = False
            Me.internalGridEX.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
            Me.internalGridEX.AlternatingColors = True
            Me.internalGridEX.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            Me.internalGridEX.BuiltInTextsData = resources.GetString("internalGridEX.BuiltInTextsData")
            Me.internalGridEX.DataMember = Nothing
            Me.internalGridEX.DefaultSearchField = Nothing
            Me.internalGridEX.DelayEditionOnClick = True
            Me.internalGridEX.Dock = System.Windows.Forms.DockStyle.Fill
            Me.internalGridEX.EmptyRows = True
            Me.internalGridEX.Location = New System.Drawing.Point(0, 28)
            Me.internalGridEX.Name = "internalGridEX"
            Me.internalGridEX.ReadOnly = False
            Me.internalGridEX.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
            Me.internalGridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
            Me.internalGridEX.Size = New System.Drawing.Size(580, 336)
            Me.internalGridEX.TabIndex = 0
            Me.internalGridEX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Colonne
            '
            Me.Colonne.CommandType = Janus.Windows.UI.CommandBars.CommandType.ContainerMenu
            Me.Colonne.Key = "Colonne"
            Me.Colonne.Name = "Colonne"
            Me.Colonne.Text = "Colonne"
            '
            'Colonne1
            '
            Me.Colonne1.Key = "Colonne"
            Me.Colonne1.Name = "Colonne1"
            '
            'ToolbarGridEX
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.Controls.Add(Me.internalGridEX)
            Me.Controls.Add(Me.TopRebar1)
            Me.Name = "ToolbarGridEX"
            Me.Size = New System.Drawing.Size(580, 364)
            CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.tlbMain, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.TopRebar1.ResumeLayout(False)
            CType(Me.internalGridEX, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
        Private WithEvents internalGridEX As Janus.Windows.GridEX.GridEX
        Friend WithEvents tlbMain As Janus.Windows.UI.CommandBars.UICommandBar
        Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
        Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
        Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
        Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
        Friend WithEvents Colonne1 As Janus.Windows.UI.CommandBars.UICommand
        Friend WithEvents Colonne As Janus.Windows.UI.CommandBars.UICommand

    End Class

End Namespace
