Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PreferenzeDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PreferenzeDataControl1 As Lanterex.Forms.DataControls.PreferenzeDataControl
    Friend WithEvents TabControlWithAutoFocus1 As TabControlWithAutoFocus
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        PreferenzeDataControl1 = New Lanterex.Forms.DataControls.PreferenzeDataControl()
        TabControlWithAutoFocus1 = New TabControlWithAutoFocus(components)
        UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        CType(uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        PreferenzeDataControl1.SuspendLayout()
        CType(TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).BeginInit()
        TabControlWithAutoFocus1.SuspendLayout()
        SuspendLayout()
        ' 
        ' uiBackground
        ' 
        uiBackground.Location = New Point(0, 26)
        uiBackground.Name = "uiBackground"
        uiBackground.Size = New Size(632, 372)
        ' 
        ' PreferenzeDataControl1
        ' 
        PreferenzeDataControl1.AllowEdit = True
        PreferenzeDataControl1.BackColor = SystemColors.ControlLight
        PreferenzeDataControl1.Controls.Add(TabControlWithAutoFocus1)
        PreferenzeDataControl1.Dock = DockStyle.Fill
        PreferenzeDataControl1.Font = New Font("Verdana", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PreferenzeDataControl1.IsAddNew = False
        PreferenzeDataControl1.Location = New Point(0, 26)
        PreferenzeDataControl1.Name = "PreferenzeDataControl1"
        PreferenzeDataControl1.Size = New Size(632, 372)
        PreferenzeDataControl1.TabIndex = 3
        PreferenzeDataControl1.UseTabBackground = False
        ' 
        ' TabControlWithAutoFocus1
        ' 
        TabControlWithAutoFocus1.Controls.Add(UiTabPage1)
        TabControlWithAutoFocus1.Controls.Add(UiTabPage2)
        TabControlWithAutoFocus1.Controls.Add(UiTabPage3)
        TabControlWithAutoFocus1.Dock = DockStyle.Fill
        TabControlWithAutoFocus1.Location = New Point(0, 0)
        TabControlWithAutoFocus1.Name = "TabControlWithAutoFocus1"
        TabControlWithAutoFocus1.Size = New Size(632, 372)
        TabControlWithAutoFocus1.TabIndex = 5
        TabControlWithAutoFocus1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {UiTabPage1, UiTabPage2, UiTabPage3})
        TabControlWithAutoFocus1.TabStop = False
        TabControlWithAutoFocus1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        ' 
        ' UiTabPage1
        ' 
        UiTabPage1.Location = New Point(1, 22)
        UiTabPage1.Name = "UiTabPage1"
        UiTabPage1.Size = New Size(630, 349)
        UiTabPage1.TabIndex = 0
        UiTabPage1.Text = "&Generale"
        ' 
        ' UiTabPage2
        ' 
        UiTabPage2.Location = New Point(1, 22)
        UiTabPage2.Name = "UiTabPage2"
        UiTabPage2.Size = New Size(630, 349)
        UiTabPage2.TabIndex = 1
        UiTabPage2.Text = "&Modelli e causali contabili"
        UiTabPage2.Visible = False
        ' 
        ' UiTabPage3
        ' 
        UiTabPage3.Location = New Point(1, 22)
        UiTabPage3.Name = "UiTabPage3"
        UiTabPage3.Size = New Size(630, 349)
        UiTabPage3.TabIndex = 3
        UiTabPage3.Text = "M&erci: ricerca, movimentazione, produzione"
        UiTabPage3.Visible = False
        ' 
        ' PreferenzeDataForm
        ' 
        AutoScaleBaseSize = New Size(5, 13)
        ClientSize = New Size(632, 398)
        Controls.Add(PreferenzeDataControl1)
        Name = "PreferenzeDataForm"
        Controls.SetChildIndex(uiBackground, 0)
        Controls.SetChildIndex(PreferenzeDataControl1, 0)
        CType(uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        PreferenzeDataControl1.ResumeLayout(False)
        CType(TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).EndInit()
        TabControlWithAutoFocus1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub
End Class
End Namespace
