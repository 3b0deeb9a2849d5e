Namespace Forms
Partial Class PianoContiControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tabConti As TabControlWithAutoFocus

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabConti = New TabControlWithAutoFocus(Me.components)
        Me.tabAttività = New Janus.Windows.UI.Tab.UITabPage()
        Me.tvAttività = New System.Windows.Forms.TreeView()
        Me.tabPassività = New Janus.Windows.UI.Tab.UITabPage()
        Me.tvPassività = New System.Windows.Forms.TreeView()
        Me.tabCosti = New Janus.Windows.UI.Tab.UITabPage()
        Me.tvCosti = New System.Windows.Forms.TreeView()
        Me.tabRicavi = New Janus.Windows.UI.Tab.UITabPage()
        Me.tvRicavi = New System.Windows.Forms.TreeView()
        Me.tabOrdine = New Janus.Windows.UI.Tab.UITabPage()
        Me.tvOrdine = New System.Windows.Forms.TreeView()
        CType(Me.tabConti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabConti.SuspendLayout()
        Me.tabAttività.SuspendLayout()
        Me.tabPassività.SuspendLayout()
        Me.tabCosti.SuspendLayout()
        Me.tabRicavi.SuspendLayout()
        Me.tabOrdine.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabConti
        '
        Me.tabConti.Controls.Add(Me.tabAttività)
        Me.tabConti.Controls.Add(Me.tabPassività)
        Me.tabConti.Controls.Add(Me.tabCosti)
        Me.tabConti.Controls.Add(Me.tabRicavi)
        Me.tabConti.Controls.Add(Me.tabOrdine)
        Me.tabConti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabConti.Location = New System.Drawing.Point(0, 0)
        Me.tabConti.Name = "tabConti"
        Me.tabConti.Size = New System.Drawing.Size(560, 376)
        Me.tabConti.TabIndex = 0
        Me.tabConti.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabAttività, Me.tabPassività, Me.tabCosti, Me.tabRicavi, Me.tabOrdine})
        Me.tabConti.TabStop = False
        Me.tabConti.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        '
        'tabAttività
        '
        Me.tabAttività.Controls.Add(Me.tvAttività)
        Me.tabAttività.Location = New System.Drawing.Point(1, 22)
        Me.tabAttività.Name = "tabAttività"
        Me.tabAttività.Size = New System.Drawing.Size(558, 353)
        Me.tabAttività.TabIndex = 0
        Me.tabAttività.Text = "&Attività"
        '
        'tvAttività
        '
        Me.tvAttività.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvAttività.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvAttività.HideSelection = False
        Me.tvAttività.ImageIndex = -1
        Me.tvAttività.Location = New System.Drawing.Point(0, 0)
        Me.tvAttività.Name = "tvAttività"
        Me.tvAttività.SelectedImageIndex = -1
        Me.tvAttività.Size = New System.Drawing.Size(558, 353)
        Me.tvAttività.TabIndex = 0
        '
        'tabPassività
        '
        Me.tabPassività.Controls.Add(Me.tvPassività)
        Me.tabPassività.Location = New System.Drawing.Point(1, 22)
        Me.tabPassività.Name = "tabPassività"
        Me.tabPassività.Size = New System.Drawing.Size(558, 353)
        Me.tabPassività.TabIndex = 1
        Me.tabPassività.Text = "&Passività"
        '
        'tvPassività
        '
        Me.tvPassività.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvPassività.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvPassività.HideSelection = False
        Me.tvPassività.ImageIndex = -1
        Me.tvPassività.Location = New System.Drawing.Point(0, 0)
        Me.tvPassività.Name = "tvPassività"
        Me.tvPassività.SelectedImageIndex = -1
        Me.tvPassività.Size = New System.Drawing.Size(558, 353)
        Me.tvPassività.TabIndex = 1
        '
        'tabCosti
        '
        Me.tabCosti.Controls.Add(Me.tvCosti)
        Me.tabCosti.Location = New System.Drawing.Point(1, 22)
        Me.tabCosti.Name = "tabCosti"
        Me.tabCosti.Size = New System.Drawing.Size(558, 353)
        Me.tabCosti.TabIndex = 2
        Me.tabCosti.Text = "&Costi"
        '
        'tvCosti
        '
        Me.tvCosti.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvCosti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvCosti.HideSelection = False
        Me.tvCosti.ImageIndex = -1
        Me.tvCosti.Location = New System.Drawing.Point(0, 0)
        Me.tvCosti.Name = "tvCosti"
        Me.tvCosti.SelectedImageIndex = -1
        Me.tvCosti.Size = New System.Drawing.Size(558, 353)
        Me.tvCosti.TabIndex = 1
        '
        'tabRicavi
        '
        Me.tabRicavi.Controls.Add(Me.tvRicavi)
        Me.tabRicavi.Location = New System.Drawing.Point(1, 22)
        Me.tabRicavi.Name = "tabRicavi"
        Me.tabRicavi.Size = New System.Drawing.Size(558, 353)
        Me.tabRicavi.TabIndex = 3
        Me.tabRicavi.Text = "&Ricavi"
        '
        'tvRicavi
        '
        Me.tvRicavi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvRicavi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvRicavi.HideSelection = False
        Me.tvRicavi.ImageIndex = -1
        Me.tvRicavi.Location = New System.Drawing.Point(0, 0)
        Me.tvRicavi.Name = "tvRicavi"
        Me.tvRicavi.SelectedImageIndex = -1
        Me.tvRicavi.Size = New System.Drawing.Size(558, 353)
        Me.tvRicavi.TabIndex = 2
        '
        'tabOrdine
        '
        Me.tabOrdine.Controls.Add(Me.tvOrdine)
        Me.tabOrdine.Location = New System.Drawing.Point(1, 22)
        Me.tabOrdine.Name = "tabOrdine"
        Me.tabOrdine.Size = New System.Drawing.Size(558, 353)
        Me.tabOrdine.TabIndex = 4
        Me.tabOrdine.Text = "&Conti di ordine"
        '
        'tvOrdine
        '
        Me.tvOrdine.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvOrdine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvOrdine.HideSelection = False
        Me.tvOrdine.ImageIndex = -1
        Me.tvOrdine.Location = New System.Drawing.Point(0, 0)
        Me.tvOrdine.Name = "tvOrdine"
        Me.tvOrdine.SelectedImageIndex = -1
        Me.tvOrdine.Size = New System.Drawing.Size(558, 353)
        Me.tvOrdine.TabIndex = 2
        '
        'PianoContiControl
        '
        Me.Controls.Add(Me.tabConti)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PianoContiControl"
        Me.Size = New System.Drawing.Size(560, 376)
        CType(Me.tabConti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabConti.ResumeLayout(False)
        Me.tabAttività.ResumeLayout(False)
        Me.tabPassività.ResumeLayout(False)
        Me.tabCosti.ResumeLayout(False)
        Me.tabRicavi.ResumeLayout(False)
        Me.tabOrdine.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabAttività As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tvAttività As System.Windows.Forms.TreeView
    Friend WithEvents tabPassività As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tvPassività As System.Windows.Forms.TreeView
    Friend WithEvents tabCosti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tvCosti As System.Windows.Forms.TreeView
    Friend WithEvents tabRicavi As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabOrdine As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tvRicavi As System.Windows.Forms.TreeView
    Friend WithEvents tvOrdine As System.Windows.Forms.TreeView

End Class
End Namespace
