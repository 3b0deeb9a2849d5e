Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticoliDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents myDataControl As Lanterex.Forms.DataControls.ArticoloDataControl
    Friend WithEvents TabControlWithAutoFocus1 As TabControlWithAutoFocus
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.myDataControl = New Lanterex.Forms.DataControls.ArticoloDataControl()
        Me.TabControlWithAutoFocus1 = New TabControlWithAutoFocus(Me.components)
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.myDataControl.SuspendLayout()
        CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlWithAutoFocus1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Location = New System.Drawing.Point(0, 26)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(632, 404)
        '
        'myDataControl
        '
        Me.myDataControl.AllowEdit = True
        Me.myDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.myDataControl.Controls.Add(Me.TabControlWithAutoFocus1)
        Me.myDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myDataControl.IsAddNew = False
        Me.myDataControl.Location = New System.Drawing.Point(0, 26)
        Me.myDataControl.Name = "myDataControl"
        Me.myDataControl.Size = New System.Drawing.Size(632, 404)
        Me.myDataControl.TabIndex = 3
        Me.myDataControl.UseTabBackground = False
        '
        'TabControlWithAutoFocus1
        '
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage1)
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage2)
        Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage3)
        Me.TabControlWithAutoFocus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlWithAutoFocus1.Location = New System.Drawing.Point(3, 3)
        Me.TabControlWithAutoFocus1.Name = "TabControlWithAutoFocus1"
        Me.TabControlWithAutoFocus1.Size = New System.Drawing.Size(626, 398)
        Me.TabControlWithAutoFocus1.TabIndex = 4
        Me.TabControlWithAutoFocus1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3})
        Me.TabControlWithAutoFocus1.TabStop = False
        Me.TabControlWithAutoFocus1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "Articolo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(624, 375)
        Me.UiTabPage1.TabIndex = 0
        Me.UiTabPage1.Text = "&Articolo"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Key = "Giacenze"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(622, 311)
        Me.UiTabPage2.TabIndex = 2
        Me.UiTabPage2.Text = "&Giacenze"
        Me.UiTabPage2.Visible = False
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "Note"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(622, 331)
        Me.UiTabPage3.TabIndex = 1
        Me.UiTabPage3.Text = "&Note"
        Me.UiTabPage3.Visible = False
        '
        'ArticoliDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 430)
        Me.Controls.Add(Me.myDataControl)
        Me.Name = "ArticoliDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.myDataControl, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.myDataControl.ResumeLayout(False)
        CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlWithAutoFocus1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
