Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MovimentoMerceDataForm
    Inherits DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MovimentoMerceDataControl1 As Lanterex.Forms.DataControls.MovimentoMerceDataControl

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MovimentoMerceDataControl1 = New Lanterex.Forms.DataControls.MovimentoMerceDataControl()
        Me.TabControlWithAutoFocus1 = New TabControlWithAutoFocus(Me.components)
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MovimentoMerceDataControl1.SuspendLayout()
        CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlWithAutoFocus1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Location = New System.Drawing.Point(0, 26)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(632, 236)
        '
        'MovimentoMerceDataControl1
        '
        Me.MovimentoMerceDataControl1.AllowEdit = True
        Me.MovimentoMerceDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MovimentoMerceDataControl1.Controls.Add(Me.TabControlWithAutoFocus1)
        Me.MovimentoMerceDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MovimentoMerceDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovimentoMerceDataControl1.IsAddNew = False
        Me.MovimentoMerceDataControl1.Location = New System.Drawing.Point(0, 26)
        Me.MovimentoMerceDataControl1.Name = "MovimentoMerceDataControl1"
        Me.MovimentoMerceDataControl1.Size = New System.Drawing.Size(632, 236)
        Me.MovimentoMerceDataControl1.TabIndex = 3
        Me.MovimentoMerceDataControl1.UseTabBackground = False
        '
        'TabControlWithAutoFocus1
        '
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage1)
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage2)
        Me.TabControlWithAutoFocus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlWithAutoFocus1.Location = New System.Drawing.Point(0, 0)
        Me.TabControlWithAutoFocus1.Name = "TabControlWithAutoFocus1"
        Me.TabControlWithAutoFocus1.Size = New System.Drawing.Size(632, 236)
        Me.TabControlWithAutoFocus1.TabIndex = 2
        Me.TabControlWithAutoFocus1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2})
        Me.TabControlWithAutoFocus1.TabStop = False
        Me.TabControlWithAutoFocus1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "Generale"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(630, 213)
        Me.UiTabPage1.TabIndex = 0
        Me.UiTabPage1.Text = "&Generale"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Key = "Note"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(622, 345)
        Me.UiTabPage2.TabIndex = 1
        Me.UiTabPage2.Text = "&Note"
        Me.UiTabPage2.Visible = False
        '
        'MovimentoMerceDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 262)
        Me.Controls.Add(Me.MovimentoMerceDataControl1)
        Me.Name = "MovimentoMerceDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.MovimentoMerceDataControl1, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MovimentoMerceDataControl1.ResumeLayout(False)
        CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlWithAutoFocus1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlWithAutoFocus1 As TabControlWithAutoFocus
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
End Class
End Namespace
