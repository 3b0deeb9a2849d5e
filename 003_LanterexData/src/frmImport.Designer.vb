<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbMain As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gbSource As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnImport As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtSourcePath As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents dlgFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnSfoglia As Janus.Windows.EditControls.UIButton
    Friend WithEvents chklstAziende As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkStampe As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents tabGenerale As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tabImport As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabLog As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents edtLog As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblPassaggio As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCosto As Janus.Windows.EditControls.UIComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport))
        Me.gbMain = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabGenerale = New Janus.Windows.UI.Tab.UITab()
        Me.tabImport = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblPassaggio = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.gbSource = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCosto = New Janus.Windows.EditControls.UIComboBox()
        Me.btnImport = New Janus.Windows.EditControls.UIButton()
        Me.chkStampe = New Janus.Windows.EditControls.UICheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chklstAziende = New System.Windows.Forms.CheckedListBox()
        Me.btnSfoglia = New Janus.Windows.EditControls.UIButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.edtSourcePath = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.tabLog = New Janus.Windows.UI.Tab.UITabPage()
        Me.edtLog = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.gbMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMain.SuspendLayout()
        CType(Me.tabGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGenerale.SuspendLayout()
        Me.tabImport.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.gbSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSource.SuspendLayout()
        Me.tabLog.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbMain
        '
        Me.gbMain.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
        Me.gbMain.Controls.Add(Me.tabGenerale)
        Me.gbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbMain.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbMain.Location = New System.Drawing.Point(0, 0)
        Me.gbMain.Name = "gbMain"
        Me.gbMain.Size = New System.Drawing.Size(323, 417)
        Me.gbMain.TabIndex = 0
        Me.gbMain.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabGenerale
        '
        Me.tabGenerale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabGenerale.Location = New System.Drawing.Point(0, 0)
        Me.tabGenerale.Name = "tabGenerale"
        Me.tabGenerale.Size = New System.Drawing.Size(323, 417)
        Me.tabGenerale.TabIndex = 2
        Me.tabGenerale.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabImport, Me.tabLog})
        Me.tabGenerale.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabImport
        '
        Me.tabImport.Controls.Add(Me.UiGroupBox2)
        Me.tabImport.Controls.Add(Me.gbSource)
        Me.tabImport.Key = "tabImport"
        Me.tabImport.Location = New System.Drawing.Point(1, 21)
        Me.tabImport.Name = "tabImport"
        Me.tabImport.Size = New System.Drawing.Size(321, 395)
        Me.tabImport.TabStop = True
        Me.tabImport.Text = "Import"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
        Me.UiGroupBox2.Controls.Add(Me.lblPassaggio)
        Me.UiGroupBox2.Controls.Add(Me.lblStatus)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 304)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(322, 91)
        Me.UiGroupBox2.TabIndex = 2
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblPassaggio
        '
        Me.lblPassaggio.BackColor = System.Drawing.Color.Transparent
        Me.lblPassaggio.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblPassaggio.Location = New System.Drawing.Point(8, 15)
        Me.lblPassaggio.Name = "lblPassaggio"
        Me.lblPassaggio.Size = New System.Drawing.Size(301, 16)
        Me.lblPassaggio.TabIndex = 91
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblStatus.Location = New System.Drawing.Point(5, 28)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 13)
        Me.lblStatus.TabIndex = 90
        '
        'gbSource
        '
        Me.gbSource.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
        Me.gbSource.Controls.Add(Me.Label2)
        Me.gbSource.Controls.Add(Me.cboCosto)
        Me.gbSource.Controls.Add(Me.btnImport)
        Me.gbSource.Controls.Add(Me.chkStampe)
        Me.gbSource.Controls.Add(Me.Label1)
        Me.gbSource.Controls.Add(Me.chklstAziende)
        Me.gbSource.Controls.Add(Me.btnSfoglia)
        Me.gbSource.Controls.Add(Me.Label3)
        Me.gbSource.Controls.Add(Me.edtSourcePath)
        Me.gbSource.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbSource.FrameStyle = Janus.Windows.EditControls.FrameStyle.All
        Me.gbSource.Location = New System.Drawing.Point(0, 0)
        Me.gbSource.Name = "gbSource"
        Me.gbSource.Size = New System.Drawing.Size(321, 304)
        Me.gbSource.TabIndex = 0
        Me.gbSource.Text = "Da dove importare"
        Me.gbSource.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(11, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 29)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Valore di inventario: costo ultimo o medio."
        '
        'cboCosto
        '
        Me.cboCosto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboCosto.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Ultimo"
        UiComboBoxItem1.Value = "Ultimo"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Medio"
        UiComboBoxItem2.Value = "Medio"
        Me.cboCosto.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboCosto.Location = New System.Drawing.Point(239, 265)
        Me.cboCosto.Name = "cboCosto"
        Me.cboCosto.SelectedIndex = 0
        Me.cboCosto.Size = New System.Drawing.Size(67, 21)
        Me.cboCosto.TabIndex = 100
        Me.cboCosto.Text = "Ultimo"
        Me.cboCosto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnImport
        '
        Me.btnImport.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnImport.Location = New System.Drawing.Point(239, 221)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(67, 25)
        Me.btnImport.TabIndex = 2
        Me.btnImport.Text = "Importa"
        Me.btnImport.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkStampe
        '
        Me.chkStampe.BackColor = System.Drawing.Color.Transparent
        Me.chkStampe.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.chkStampe.Location = New System.Drawing.Point(11, 221)
        Me.chkStampe.Name = "chkStampe"
        Me.chkStampe.Size = New System.Drawing.Size(167, 35)
        Me.chkStampe.TabIndex = 99
        Me.chkStampe.Text = "Importa anche le stampe dei documenti."
        Me.chkStampe.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 16)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Elenco aziende:"
        '
        'chklstAziende
        '
        Me.chklstAziende.CheckOnClick = True
        Me.chklstAziende.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.chklstAziende.FormattingEnabled = True
        Me.chklstAziende.Location = New System.Drawing.Point(8, 83)
        Me.chklstAziende.Name = "chklstAziende"
        Me.chklstAziende.Size = New System.Drawing.Size(298, 132)
        Me.chklstAziende.TabIndex = 91
        '
        'btnSfoglia
        '
        Me.btnSfoglia.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnSfoglia.Location = New System.Drawing.Point(278, 35)
        Me.btnSfoglia.Name = "btnSfoglia"
        Me.btnSfoglia.Size = New System.Drawing.Size(28, 21)
        Me.btnSfoglia.TabIndex = 90
        Me.btnSfoglia.Text = "..."
        Me.btnSfoglia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 16)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Percorso Lanterex3:"
        '
        'edtSourcePath
        '
        Me.edtSourcePath.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.edtSourcePath.Location = New System.Drawing.Point(8, 35)
        Me.edtSourcePath.Name = "edtSourcePath"
        Me.edtSourcePath.ReadOnly = True
        Me.edtSourcePath.Size = New System.Drawing.Size(264, 21)
        Me.edtSourcePath.TabIndex = 0
        Me.edtSourcePath.Text = "c:\programmi\lanterex"
        Me.edtSourcePath.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'tabLog
        '
        Me.tabLog.Controls.Add(Me.edtLog)
        Me.tabLog.Key = "tabLog"
        Me.tabLog.Location = New System.Drawing.Point(1, 21)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Size = New System.Drawing.Size(321, 361)
        Me.tabLog.TabStop = True
        Me.tabLog.Text = "Log di import"
        '
        'edtLog
        '
        Me.edtLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edtLog.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.edtLog.Location = New System.Drawing.Point(0, 0)
        Me.edtLog.Multiline = True
        Me.edtLog.Name = "edtLog"
        Me.edtLog.ReadOnly = True
        Me.edtLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.edtLog.Size = New System.Drawing.Size(321, 361)
        Me.edtLog.TabIndex = 0
        Me.edtLog.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'dlgFolder
        '
        Me.dlgFolder.Description = "Indicare il percorso di installazione di Lanterex3."
        Me.dlgFolder.ShowNewFolderButton = False
        '
        'frmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(323, 417)
        Me.Controls.Add(Me.gbMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lanterex Import"
        CType(Me.gbMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMain.ResumeLayout(False)
        CType(Me.tabGenerale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGenerale.ResumeLayout(False)
        Me.tabImport.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.gbSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSource.ResumeLayout(False)
        Me.gbSource.PerformLayout()
        Me.tabLog.ResumeLayout(False)
        Me.tabLog.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
