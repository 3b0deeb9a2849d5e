Namespace Forms.DataForms

    Partial Public Class ScadenzaDataForm
        Inherits DataForm

        'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
        Friend WithEvents ScadenzeDataControl1 As Lanterex.Forms.DataControls.ScadenzaDataControl
        Friend WithEvents TabControlWithAutoFocus1 As TabControlWithAutoFocus
        Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents TabControlWithAutoFocus2 As TabControlWithAutoFocus
        Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
        'Richiesto da Progettazione Windows Form
        Private components As System.ComponentModel.IContainer

        'NOTA: la procedura che segue è richiesta per Progettazione Windows Form
        'Può essere modificata in Progettazione Windows Form.  
        'Non modificarla mediante l'editor del codice.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Me.ScadenzeDataControl1 = New Lanterex.Forms.DataControls.ScadenzaDataControl
            Me.TabControlWithAutoFocus1 = New TabControlWithAutoFocus(Me.components)
            Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
            Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
            Me.TabControlWithAutoFocus2 = New TabControlWithAutoFocus(Me.components)
            Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
            Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
            CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.ScadenzeDataControl1.SuspendLayout()
            CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.TabControlWithAutoFocus1.SuspendLayout()
            CType(Me.TabControlWithAutoFocus2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.TabControlWithAutoFocus2.SuspendLayout()
            Me.SuspendLayout()
            '
            'uiBackground
            '
            Me.uiBackground.Name = "uiBackground"
            Me.uiBackground.Size = New System.Drawing.Size(632, 308)
            '
            'ScadenzeDataControl1
            '
            Me.ScadenzeDataControl1.AllowEdit = True
            Me.ScadenzeDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
            Me.ScadenzeDataControl1.Controls.Add(Me.TabControlWithAutoFocus1)
            Me.ScadenzeDataControl1.Controls.Add(Me.TabControlWithAutoFocus2)
            Me.ScadenzeDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ScadenzeDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ScadenzeDataControl1.IsAddNew = False
            Me.ScadenzeDataControl1.Location = New System.Drawing.Point(0, 26)
            Me.ScadenzeDataControl1.Name = "ScadenzeDataControl1"
            Me.ScadenzeDataControl1.Size = New System.Drawing.Size(632, 308)
            Me.ScadenzeDataControl1.TabIndex = 3
            Me.ScadenzeDataControl1.UseTabBackground = False
            '
            'TabControlWithAutoFocus1
            '
            Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage1)
            Me.TabControlWithAutoFocus1.Controls.Add(Me.UiTabPage2)
            Me.TabControlWithAutoFocus1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.TabControlWithAutoFocus1.Location = New System.Drawing.Point(0, 0)
            Me.TabControlWithAutoFocus1.Name = "TabControlWithAutoFocus1"
            Me.TabControlWithAutoFocus1.Size = New System.Drawing.Size(632, 308)
            Me.TabControlWithAutoFocus1.TabIndex = 6
            Me.TabControlWithAutoFocus1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2})
            Me.TabControlWithAutoFocus1.TabStop = False
            Me.TabControlWithAutoFocus1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
            '
            'UiTabPage1
            '
            Me.UiTabPage1.Key = "Scadenza"
            Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
            Me.UiTabPage1.Name = "UiTabPage1"
            Me.UiTabPage1.Size = New System.Drawing.Size(630, 285)
            Me.UiTabPage1.TabIndex = 0
            Me.UiTabPage1.Text = "&Scadenza"
            '
            'UiTabPage2
            '
            Me.UiTabPage2.Key = "Note"
            Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
            Me.UiTabPage2.Name = "UiTabPage2"
            Me.UiTabPage2.Size = New System.Drawing.Size(622, 265)
            Me.UiTabPage2.TabIndex = 1
            Me.UiTabPage2.Text = "&Note"
            Me.UiTabPage2.Visible = False
            '
            'TabControlWithAutoFocus2
            '
            Me.TabControlWithAutoFocus2.Controls.Add(Me.UiTabPage3)
            Me.TabControlWithAutoFocus2.Controls.Add(Me.UiTabPage4)
            Me.TabControlWithAutoFocus2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.TabControlWithAutoFocus2.Location = New System.Drawing.Point(0, 0)
            Me.TabControlWithAutoFocus2.Name = "TabControlWithAutoFocus2"
            Me.TabControlWithAutoFocus2.Size = New System.Drawing.Size(632, 308)
            Me.TabControlWithAutoFocus2.TabIndex = 6
            Me.TabControlWithAutoFocus2.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage3, Me.UiTabPage4})
            Me.TabControlWithAutoFocus2.TabStop = False
            Me.TabControlWithAutoFocus2.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
            '
            'UiTabPage3
            '
            Me.UiTabPage3.Key = "Scadenza"
            Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
            Me.UiTabPage3.Name = "UiTabPage3"
            Me.UiTabPage3.Size = New System.Drawing.Size(630, 285)
            Me.UiTabPage3.TabIndex = 0
            Me.UiTabPage3.Text = "&Scadenza"
            '
            'UiTabPage4
            '
            Me.UiTabPage4.Key = "Note"
            Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
            Me.UiTabPage4.Name = "UiTabPage4"
            Me.UiTabPage4.Size = New System.Drawing.Size(622, 265)
            Me.UiTabPage4.TabIndex = 1
            Me.UiTabPage4.Text = "&Note"
            Me.UiTabPage4.Visible = False
            '
            'ScadenzaDataForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(632, 334)
            Me.Controls.Add(Me.ScadenzeDataControl1)
            Me.Name = "ScadenzaDataForm"
            Me.Controls.SetChildIndex(Me.uiBackground, 0)
            Me.Controls.SetChildIndex(Me.ScadenzeDataControl1, 0)
            CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ScadenzeDataControl1.ResumeLayout(False)
            CType(Me.TabControlWithAutoFocus1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.TabControlWithAutoFocus1.ResumeLayout(False)
            CType(Me.TabControlWithAutoFocus2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.TabControlWithAutoFocus2.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

    End Class

End Namespace
