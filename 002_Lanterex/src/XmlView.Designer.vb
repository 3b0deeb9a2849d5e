<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XmlView
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XmlView))
        Me.uiBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.stile = New Janus.Windows.EditControls.UIComboBox()
        Me.webBrowser = New System.Windows.Forms.WebBrowser()
        Me.stampa = New Janus.Windows.EditControls.UIButton()
        Me.ok = New Janus.Windows.EditControls.UIButton()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.uiBackground.Controls.Add(Me.Label69)
        Me.uiBackground.Controls.Add(Me.stile)
        Me.uiBackground.Controls.Add(Me.webBrowser)
        Me.uiBackground.Controls.Add(Me.stampa)
        Me.uiBackground.Controls.Add(Me.ok)
        Me.uiBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uiBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.uiBackground.Location = New System.Drawing.Point(0, 0)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(1111, 646)
        Me.uiBackground.TabIndex = 2
        Me.uiBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(992, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(103, 13)
        Me.Label69.TabIndex = 123
        Me.Label69.Text = "Visualizza come:"
        '
        'stile
        '
        Me.stile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stile.AutoSize = False
        Me.stile.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Agenzia Entrate"
        UIComboBoxItem1.Value = 1
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "AssoSoftware"
        UIComboBoxItem2.Value = 2
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "XML"
        UIComboBoxItem3.Value = 3
        Me.stile.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3})
        Me.stile.Location = New System.Drawing.Point(996, 28)
        Me.stile.Name = "stile"
        Me.stile.Size = New System.Drawing.Size(103, 23)
        Me.stile.TabIndex = 0
        Me.stile.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'webBrowser
        '
        Me.webBrowser.AllowWebBrowserDrop = False
        Me.webBrowser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webBrowser.IsWebBrowserContextMenuEnabled = False
        Me.webBrowser.Location = New System.Drawing.Point(12, 12)
        Me.webBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowser.Name = "webBrowser"
        Me.webBrowser.Size = New System.Drawing.Size(970, 622)
        Me.webBrowser.TabIndex = 5
        Me.webBrowser.TabStop = False
        '
        'stampa
        '
        Me.stampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stampa.Location = New System.Drawing.Point(996, 57)
        Me.stampa.Name = "stampa"
        Me.stampa.Size = New System.Drawing.Size(103, 23)
        Me.stampa.TabIndex = 1
        Me.stampa.Text = "&Stampa"
        Me.stampa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'ok
        '
        Me.ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ok.Location = New System.Drawing.Point(995, 100)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(104, 23)
        Me.ok.TabIndex = 2
        Me.ok.Text = "&Chiudi"
        Me.ok.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'XmlView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ok
        Me.ClientSize = New System.Drawing.Size(1111, 646)
        Me.Controls.Add(Me.uiBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "XmlView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "XML"
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiBackground.ResumeLayout(False)
        Me.uiBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents uiBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents ok As Janus.Windows.EditControls.UIButton
    Friend WithEvents stampa As Janus.Windows.EditControls.UIButton
    Friend WithEvents webBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents stile As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label69 As Label
End Class
