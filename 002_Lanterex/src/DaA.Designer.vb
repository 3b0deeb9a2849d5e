<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DaA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DaA))
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblDa = New System.Windows.Forms.Label()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.btnOK = New Janus.Windows.EditControls.UIButton()
        Me.A = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Da = New Janus.Windows.CalendarCombo.CalendarCombo()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Group2010
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.lblDa)
        Me.gbBackground.Controls.Add(Me.btnCancel)
        Me.gbBackground.Controls.Add(Me.btnOK)
        Me.gbBackground.Controls.Add(Me.A)
        Me.gbBackground.Controls.Add(Me.Da)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(167, 110)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(10, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "A..."
        '
        'lblDa
        '
        Me.lblDa.AutoSize = True
        Me.lblDa.BackColor = System.Drawing.Color.Transparent
        Me.lblDa.Location = New System.Drawing.Point(10, 17)
        Me.lblDa.Name = "lblDa"
        Me.lblDa.Size = New System.Drawing.Size(35, 13)
        Me.lblDa.TabIndex = 4
        Me.lblDa.Text = "Da..."
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(89, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(64, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Annulla"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(19, 78)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(64, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'A
        '
        '
        '
        '
        Me.A.DropDownCalendar.FirstMonth = New Date(2009, 2, 1, 0, 0, 0, 0)
        Me.A.DropDownCalendar.Name = ""
        Me.A.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.A.Location = New System.Drawing.Point(55, 39)
        Me.A.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.ShowErrorAsTooltip
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(98, 21)
        Me.A.TabIndex = 1
        Me.A.TodayButtonText = "&Oggi"
        Me.A.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Da
        '
        '
        '
        '
        Me.Da.DropDownCalendar.FirstMonth = New Date(2009, 2, 1, 0, 0, 0, 0)
        Me.Da.DropDownCalendar.Name = ""
        Me.Da.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.Da.Location = New System.Drawing.Point(55, 12)
        Me.Da.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.ShowErrorAsTooltip
        Me.Da.Name = "Da"
        Me.Da.Size = New System.Drawing.Size(98, 21)
        Me.Da.TabIndex = 0
        Me.Da.TodayButtonText = "&Oggi"
        Me.Da.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'DaA
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(167, 110)
        Me.Controls.Add(Me.gbBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DaA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtro rapido date"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDa As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents A As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Da As Janus.Windows.CalendarCombo.CalendarCombo
End Class
