Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StampaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim uiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim uiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim uiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkPredefinita = New Janus.Windows.EditControls.UICheckBox()
        Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
        Me.cboModello = New Janus.Windows.EditControls.UIComboBox()
        Me.cboFeature = New Janus.Windows.EditControls.UIComboBox()
        Me.lblModello = New System.Windows.Forms.Label()
        Me.btnDesign = New Janus.Windows.EditControls.UIButton()
        Me.btnExtras = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdEsporta = New Janus.Windows.UI.CommandBars.UICommand("cmdEsporta")
        Me.cmdImporta = New Janus.Windows.UI.CommandBars.UICommand("cmdImporta")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdRipristina1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEsporta")
        Me.cmdImporta1 = New Janus.Windows.UI.CommandBars.UICommand("cmdImporta")
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editFeatureNome = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.btnExtras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ExplorerBarBackground
        Me.gbBackground.Controls.Add(Me.Label4)
        Me.gbBackground.Controls.Add(Me.chkPredefinita)
        Me.gbBackground.Controls.Add(Me.cboTipo)
        Me.gbBackground.Controls.Add(Me.cboModello)
        Me.gbBackground.Controls.Add(Me.cboFeature)
        Me.gbBackground.Controls.Add(Me.lblModello)
        Me.gbBackground.Controls.Add(Me.btnDesign)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Controls.Add(Me.editNome)
        Me.gbBackground.Controls.Add(Me.editFeatureNome)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(519, 276)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Predefinita:"
        '
        'chkPredefinita
        '
        Me.chkPredefinita.BackColor = System.Drawing.Color.Transparent
        Me.chkPredefinita.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPredefinita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPredefinita.Location = New System.Drawing.Point(83, 84)
        Me.chkPredefinita.Name = "chkPredefinita"
        Me.chkPredefinita.Size = New System.Drawing.Size(21, 18)
        Me.chkPredefinita.TabIndex = 4
        Me.chkPredefinita.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboTipo
        '
        Me.cboTipo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        uiComboBoxItem1.FormatStyle.Alpha = 0
        uiComboBoxItem1.IsSeparator = False
        uiComboBoxItem1.Text = "Scheda"
        uiComboBoxItem1.Value = CType(1, Short)
        uiComboBoxItem2.FormatStyle.Alpha = 0
        uiComboBoxItem2.IsSeparator = False
        uiComboBoxItem2.Text = "Elenco"
        uiComboBoxItem2.Value = CType(2, Short)
        uiComboBoxItem3.FormatStyle.Alpha = 0
        uiComboBoxItem3.IsSeparator = False
        uiComboBoxItem3.Text = "Etichette"
        uiComboBoxItem3.Value = CType(3, Short)
        Me.cboTipo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {uiComboBoxItem1, uiComboBoxItem2, uiComboBoxItem3})
        Me.cboTipo.Location = New System.Drawing.Point(90, 61)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(91, 21)
        Me.cboTipo.TabIndex = 3
        Me.cboTipo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboModello
        '
        Me.cboModello.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboModello.Location = New System.Drawing.Point(363, 38)
        Me.cboModello.Name = "cboModello"
        Me.cboModello.Size = New System.Drawing.Size(140, 21)
        Me.cboModello.Sorted = True
        Me.cboModello.TabIndex = 2
        Me.cboModello.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboFeature
        '
        Me.cboFeature.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboFeature.Location = New System.Drawing.Point(90, 38)
        Me.cboFeature.Name = "cboFeature"
        Me.cboFeature.Size = New System.Drawing.Size(210, 21)
        Me.cboFeature.Sorted = True
        Me.cboFeature.TabIndex = 1
        Me.cboFeature.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblModello
        '
        Me.lblModello.AutoSize = True
        Me.lblModello.BackColor = System.Drawing.Color.Transparent
        Me.lblModello.Location = New System.Drawing.Point(306, 41)
        Me.lblModello.Name = "lblModello"
        Me.lblModello.Size = New System.Drawing.Size(55, 13)
        Me.lblModello.TabIndex = 16
        Me.lblModello.Text = "Modello:"
        '
        'btnDesign
        '
        Me.btnDesign.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.DropDown
        Me.btnDesign.DropDownContextMenu = Me.btnExtras
        Me.btnDesign.Location = New System.Drawing.Point(90, 122)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Size = New System.Drawing.Size(134, 23)
        Me.btnDesign.TabIndex = 4
        Me.btnDesign.Text = "Progetta stampa"
        Me.btnDesign.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnExtras
        '
        Me.btnExtras.CommandManager = Me.UiCommandManager1
        Me.btnExtras.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdRipristina1, Me.cmdImporta1})
        Me.btnExtras.Key = "Extras"
        Me.btnExtras.UseThemes = Janus.Windows.UI.InheritableBoolean.[True]
        Me.btnExtras.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdEsporta, Me.cmdImporta})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.btnExtras})
        Me.UiCommandManager1.EditContextMenu.Key = ""
        Me.UiCommandManager1.Id = New System.Guid("17d85fc6-28af-44f3-8660-4d33a31bd897")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 276)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(519, 0)
        '
        'cmdEsporta
        '
        Me.cmdEsporta.Key = "cmdEsporta"
        Me.cmdEsporta.Name = "cmdEsporta"
        Me.cmdEsporta.Text = "&Esporta stampa in un file"
        '
        'cmdImporta
        '
        Me.cmdImporta.Key = "cmdImporta"
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Text = "&Importa stampa da un file"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.UiCommandManager1
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 276)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(519, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 276)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(519, 0)
        '
        'cmdRipristina1
        '
        Me.cmdRipristina1.Key = "cmdEsporta"
        Me.cmdRipristina1.Name = "cmdRipristina1"
        '
        'cmdImporta1
        '
        Me.cmdImporta1.Key = "cmdImporta"
        Me.cmdImporta1.Name = "cmdImporta1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Tipo stampa:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Relativa a:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Nome:"
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(90, 15)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(414, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editFeatureNome
        '
        Me.editFeatureNome.Location = New System.Drawing.Point(100, 15)
        Me.editFeatureNome.Name = "editFeatureNome"
        Me.editFeatureNome.Size = New System.Drawing.Size(124, 21)
        Me.editFeatureNome.TabIndex = 20
        Me.editFeatureNome.TabStop = False
        Me.editFeatureNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'StampaDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.LeftRebar1)
        Me.Controls.Add(Me.RightRebar1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Controls.Add(Me.BottomRebar1)
        Me.Name = "StampaDataControl"
        Me.Size = New System.Drawing.Size(519, 276)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        CType(Me.btnExtras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnDesign As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblModello As System.Windows.Forms.Label
    Friend WithEvents cboTipo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboModello As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboFeature As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editFeatureNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnExtras As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdEsporta As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdRipristina1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImporta As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImporta1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkPredefinita As Janus.Windows.EditControls.UICheckBox

End Class
End Namespace
