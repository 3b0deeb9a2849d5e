<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report))
        Me.uiBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.salva = New Janus.Windows.EditControls.UIButton()
        Me.ok = New Janus.Windows.EditControls.UIButton()
        Me.report = New System.Windows.Forms.TreeView()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.uiBackground.Controls.Add(Me.salva)
        Me.uiBackground.Controls.Add(Me.ok)
        Me.uiBackground.Controls.Add(Me.report)
        Me.uiBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uiBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.uiBackground.Location = New System.Drawing.Point(0, 0)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(653, 358)
        Me.uiBackground.TabIndex = 2
        Me.uiBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'salva
        '
        Me.salva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.salva.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.salva.Location = New System.Drawing.Point(488, 326)
        Me.salva.Name = "salva"
        Me.salva.Size = New System.Drawing.Size(84, 23)
        Me.salva.TabIndex = 4
        Me.salva.Text = "&Salva report"
        Me.salva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ok
        '
        Me.ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ok.Location = New System.Drawing.Point(578, 326)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(63, 23)
        Me.ok.TabIndex = 0
        Me.ok.Text = "&OK"
        Me.ok.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'report
        '
        Me.report.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.report.FullRowSelect = True
        Me.report.Location = New System.Drawing.Point(12, 26)
        Me.report.Name = "report"
        Me.report.Size = New System.Drawing.Size(629, 291)
        Me.report.TabIndex = 0
        '
        'ImportReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ok
        Me.ClientSize = New System.Drawing.Size(653, 358)
        Me.Controls.Add(Me.uiBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ImportReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rapporto operazione su fatture elettroniche"
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiBackground.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents uiBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents report As System.Windows.Forms.TreeView
    Friend WithEvents ok As Janus.Windows.EditControls.UIButton
    Friend WithEvents salva As Janus.Windows.EditControls.UIButton
End Class
