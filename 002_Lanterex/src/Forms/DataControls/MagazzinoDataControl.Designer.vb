Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MagazzinoDataControl
    Inherits DataControl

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

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabMagazzini As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editCap As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editLocalità As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editIndirizzo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editProv As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabMagazzini = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editCap = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editLocalità = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editProv = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMagazzini, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMagazzini.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlGroupBoxFill
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(480, 368)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabMagazzini
        '
        Me.tabMagazzini.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tabMagazzini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMagazzini.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMagazzini.Location = New System.Drawing.Point(0, 0)
        Me.tabMagazzini.Name = "tabMagazzini"
        Me.tabMagazzini.Size = New System.Drawing.Size(480, 368)
        Me.tabMagazzini.TabIndex = 5
        Me.tabMagazzini.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.tabMagazzini.TabStop = False
        Me.tabMagazzini.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.Label2)
        Me.UiTabPage1.Controls.Add(Me.editNote)
        Me.UiTabPage1.Controls.Add(Me.editCap)
        Me.UiTabPage1.Controls.Add(Me.Label5)
        Me.UiTabPage1.Controls.Add(Me.Label4)
        Me.UiTabPage1.Controls.Add(Me.editLocalità)
        Me.UiTabPage1.Controls.Add(Me.Label3)
        Me.UiTabPage1.Controls.Add(Me.editIndirizzo)
        Me.UiTabPage1.Controls.Add(Me.editNome)
        Me.UiTabPage1.Controls.Add(Me.editProv)
        Me.UiTabPage1.Controls.Add(Me.Label6)
        Me.UiTabPage1.Controls.Add(Me.Label1)
        Me.UiTabPage1.Key = "Magazzino"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(478, 346)
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Tag = ""
        Me.UiTabPage1.Text = "&Magazzino"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Note:"
        '
        'editNote
        '
        Me.editNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Location = New System.Drawing.Point(112, 84)
        Me.editNote.MaxLength = 0
        Me.editNote.Multiline = True
        Me.editNote.Name = "editNote"
        Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNote.Size = New System.Drawing.Size(358, 251)
        Me.editNote.TabIndex = 5
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCap
        '
        Me.editCap.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCap.Location = New System.Drawing.Point(405, 61)
        Me.editCap.MaxLength = 8
        Me.editCap.Name = "editCap"
        Me.editCap.Size = New System.Drawing.Size(65, 21)
        Me.editCap.TabIndex = 4
        Me.editCap.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCap.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(362, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "CAP:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Località:"
        '
        'editLocalità
        '
        Me.editLocalità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLocalità.Location = New System.Drawing.Point(112, 61)
        Me.editLocalità.MaxLength = 40
        Me.editLocalità.Name = "editLocalità"
        Me.editLocalità.Size = New System.Drawing.Size(163, 21)
        Me.editLocalità.TabIndex = 2
        Me.editLocalità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editLocalità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 16)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Via, Piazza:"
        '
        'editIndirizzo
        '
        Me.editIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIndirizzo.Location = New System.Drawing.Point(112, 38)
        Me.editIndirizzo.MaxLength = 60
        Me.editIndirizzo.Name = "editIndirizzo"
        Me.editIndirizzo.Size = New System.Drawing.Size(358, 21)
        Me.editIndirizzo.TabIndex = 1
        Me.editIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(112, 15)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(358, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editProv
        '
        Me.editProv.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editProv.Location = New System.Drawing.Point(326, 61)
        Me.editProv.MaxLength = 3
        Me.editProv.Name = "editProv"
        Me.editProv.Size = New System.Drawing.Size(24, 21)
        Me.editProv.TabIndex = 3
        Me.editProv.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editProv.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(280, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 17)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "Prov.:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 16)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Nome:"
        '
        'MagazzinoDataControl
        '
        Me.Controls.Add(Me.tabMagazzini)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "MagazzinoDataControl"
        Me.Size = New System.Drawing.Size(480, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMagazzini, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMagazzini.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
