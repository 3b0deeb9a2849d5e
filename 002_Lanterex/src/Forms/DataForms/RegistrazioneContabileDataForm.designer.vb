Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrazioneContabileDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabControlWithAutoFocus1 As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents TabControlWithAutoFocus2 As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents TabControlWithAutoFocus3 As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents TabControlWithAutoFocus4 As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents UiTabPage6 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage7 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage8 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents RegistrazioneContabileDataControl As Lanterex.Forms.DataControls.RegistrazioneContabileDataControl
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RegistrazioneContabileDataControl = New Lanterex.Forms.DataControls.RegistrazioneContabileDataControl()
        Me.TabControlWithAutoFocus1 = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.TabControlWithAutoFocus2 = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage()
        Me.TabControlWithAutoFocus3 = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage()
        Me.TabControlWithAutoFocus4 = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.UiTabPage6 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage7 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage8 = New Janus.Windows.UI.Tab.UITabPage()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RegistrazioneContabileDataControl.SuspendLayout()
        CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlWithAutoFocus1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.TabControlWithAutoFocus2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlWithAutoFocus2.SuspendLayout()
        CType(Me.TabControlWithAutoFocus3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlWithAutoFocus3.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        CType(Me.TabControlWithAutoFocus4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlWithAutoFocus4.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Location = New System.Drawing.Point(0, 26)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(632, 372)
        '
        'RegistrazioneContabileDataControl
        '
        Me.RegistrazioneContabileDataControl.AllowEdit = True
        Me.RegistrazioneContabileDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RegistrazioneContabileDataControl.Controls.Add(Me.TabControlWithAutoFocus1)
        Me.RegistrazioneContabileDataControl.Controls.Add(Me.TabControlWithAutoFocus3)
        Me.RegistrazioneContabileDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RegistrazioneContabileDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistrazioneContabileDataControl.IsAddNew = False
        Me.RegistrazioneContabileDataControl.Location = New System.Drawing.Point(0, 26)
        Me.RegistrazioneContabileDataControl.Name = "RegistrazioneContabileDataControl"
        Me.RegistrazioneContabileDataControl.Size = New System.Drawing.Size(632, 372)
        Me.RegistrazioneContabileDataControl.TabIndex = 3
        Me.RegistrazioneContabileDataControl.UseTabBackground = False
        '
        'TabControlWithAutoFocus1
        '
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage1)
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage4)
        Me.TabControlWithAutoFocus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlWithAutoFocus1.Location = New System.Drawing.Point(0, 0)
        Me.TabControlWithAutoFocus1.MultiLine = True
        Me.TabControlWithAutoFocus1.Name = "TabControlWithAutoFocus1"
        Me.TabControlWithAutoFocus1.Size = New System.Drawing.Size(632, 372)
        Me.TabControlWithAutoFocus1.TabIndex = 135
        Me.TabControlWithAutoFocus1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage4})
        Me.TabControlWithAutoFocus1.TabStop = False
        Me.TabControlWithAutoFocus1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.TabControlWithAutoFocus2)
        Me.UiTabPage1.Key = "Generale"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(630, 349)
        Me.UiTabPage1.TabIndex = 1
        Me.UiTabPage1.Text = "&Generale"
        '
        'TabControlWithAutoFocus2
        '
        Me.TabControlWithAutoFocus2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlWithAutoFocus2.Controls.Add(Me.UiTabPage2)
        Me.TabControlWithAutoFocus2.Controls.Add(Me.UiTabPage3)
        Me.TabControlWithAutoFocus2.Location = New System.Drawing.Point(0, 152)
        Me.TabControlWithAutoFocus2.Name = "TabControlWithAutoFocus2"
        Me.TabControlWithAutoFocus2.Size = New System.Drawing.Size(624, 192)
        Me.TabControlWithAutoFocus2.TabIndex = 139
        Me.TabControlWithAutoFocus2.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2, Me.UiTabPage3})
        Me.TabControlWithAutoFocus2.TabStop = False
        Me.TabControlWithAutoFocus2.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Key = "Dettagli"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(622, 169)
        Me.UiTabPage2.TabIndex = 0
        Me.UiTabPage2.Text = "&Dettagli"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "IVA"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(614, 169)
        Me.UiTabPage3.TabIndex = 1
        Me.UiTabPage3.Text = "&IVA"
        Me.UiTabPage3.Visible = False
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Key = "Note"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(622, 345)
        Me.UiTabPage4.TabIndex = 2
        Me.UiTabPage4.Text = "&Note"
        Me.UiTabPage4.Visible = False
        '
        'TabControlWithAutoFocus3
        '
        Me.TabControlWithAutoFocus3.Controls.Add(Me.UiTabPage5)
        Me.TabControlWithAutoFocus3.Controls.Add(Me.UiTabPage8)
        Me.TabControlWithAutoFocus3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlWithAutoFocus3.Location = New System.Drawing.Point(0, 0)
        Me.TabControlWithAutoFocus3.MultiLine = True
        Me.TabControlWithAutoFocus3.Name = "TabControlWithAutoFocus3"
        Me.TabControlWithAutoFocus3.Size = New System.Drawing.Size(632, 372)
        Me.TabControlWithAutoFocus3.TabIndex = 135
        Me.TabControlWithAutoFocus3.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage5, Me.UiTabPage8})
        Me.TabControlWithAutoFocus3.TabStop = False
        Me.TabControlWithAutoFocus3.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.TabControlWithAutoFocus4)
        Me.UiTabPage5.Key = "Generale"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(630, 349)
        Me.UiTabPage5.TabIndex = 1
        Me.UiTabPage5.Text = "&Generale"
        '
        'TabControlWithAutoFocus4
        '
        Me.TabControlWithAutoFocus4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlWithAutoFocus4.Controls.Add(Me.UiTabPage6)
        Me.TabControlWithAutoFocus4.Controls.Add(Me.UiTabPage7)
        Me.TabControlWithAutoFocus4.Location = New System.Drawing.Point(0, 152)
        Me.TabControlWithAutoFocus4.Name = "TabControlWithAutoFocus4"
        Me.TabControlWithAutoFocus4.Size = New System.Drawing.Size(624, 192)
        Me.TabControlWithAutoFocus4.TabIndex = 139
        Me.TabControlWithAutoFocus4.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage6, Me.UiTabPage7})
        Me.TabControlWithAutoFocus4.TabStop = False
        Me.TabControlWithAutoFocus4.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Key = "Dettagli"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(622, 169)
        Me.UiTabPage6.TabIndex = 0
        Me.UiTabPage6.Text = "&Dettagli"
        '
        'UiTabPage7
        '
        Me.UiTabPage7.Key = "IVA"
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.Size = New System.Drawing.Size(614, 169)
        Me.UiTabPage7.TabIndex = 1
        Me.UiTabPage7.Text = "&IVA"
        Me.UiTabPage7.Visible = False
        '
        'UiTabPage8
        '
        Me.UiTabPage8.Key = "Note"
        Me.UiTabPage8.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage8.Name = "UiTabPage8"
        Me.UiTabPage8.Size = New System.Drawing.Size(622, 345)
        Me.UiTabPage8.TabIndex = 2
        Me.UiTabPage8.Text = "&Note"
        Me.UiTabPage8.Visible = False
        '
        'RegistrazioneContabileDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 398)
        Me.Controls.Add(Me.RegistrazioneContabileDataControl)
        Me.Name = "RegistrazioneContabileDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.RegistrazioneContabileDataControl, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RegistrazioneContabileDataControl.ResumeLayout(False)
        CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlWithAutoFocus1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        CType(Me.TabControlWithAutoFocus2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlWithAutoFocus2.ResumeLayout(False)
        CType(Me.TabControlWithAutoFocus3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlWithAutoFocus3.ResumeLayout(False)
        Me.UiTabPage5.ResumeLayout(False)
        CType(Me.TabControlWithAutoFocus4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlWithAutoFocus4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
