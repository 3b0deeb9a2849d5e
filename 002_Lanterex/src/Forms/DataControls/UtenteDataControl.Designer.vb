Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UtenteDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla
    'nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.tvAccessi = New System.Windows.Forms.TreeView()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnRimuoviPassword = New Janus.Windows.EditControls.UIButton()
        Me.editVerifica = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboLivello = New Janus.Windows.EditControls.UIComboBox()
        Me.editPassword = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.UiGroupBox2)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(590, 339)
        Me.gbBackground.TabIndex = 5
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox2.Controls.Add(Me.tvAccessi)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(285, 3)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(297, 336)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.Text = "Accessi"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tvAccessi
        '
        Me.tvAccessi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvAccessi.CheckBoxes = True
        Me.tvAccessi.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tvAccessi.Location = New System.Drawing.Point(11, 18)
        Me.tvAccessi.Name = "tvAccessi"
        Me.tvAccessi.Size = New System.Drawing.Size(283, 312)
        Me.tvAccessi.TabIndex = 1
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox1.Controls.Add(Me.btnRimuoviPassword)
        Me.UiGroupBox1.Controls.Add(Me.editVerifica)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.cboLivello)
        Me.UiGroupBox1.Controls.Add(Me.editPassword)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.editNome)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(290, 330)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Utente"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnRimuoviPassword
        '
        Me.btnRimuoviPassword.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRimuoviPassword.Location = New System.Drawing.Point(150, 111)
        Me.btnRimuoviPassword.Name = "btnRimuoviPassword"
        Me.btnRimuoviPassword.Size = New System.Drawing.Size(129, 23)
        Me.btnRimuoviPassword.TabIndex = 16
        Me.btnRimuoviPassword.Text = "Rimuovi password"
        Me.btnRimuoviPassword.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'editVerifica
        '
        Me.editVerifica.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editVerifica.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editVerifica.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editVerifica.Location = New System.Drawing.Point(104, 84)
        Me.editVerifica.MaxLength = 40
        Me.editVerifica.Name = "editVerifica"
        Me.editVerifica.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.editVerifica.Size = New System.Drawing.Size(176, 21)
        Me.editVerifica.TabIndex = 4
        Me.editVerifica.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editVerifica.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(8, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 16)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Verifica:"
        '
        'cboLivello
        '
        Me.cboLivello.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboLivello.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.Text = "Amministratore"
        UiComboBoxItem1.Value = CType(0, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.Text = "Utente"
        UiComboBoxItem2.Value = CType(1, Short)
        Me.cboLivello.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboLivello.Location = New System.Drawing.Point(104, 38)
        Me.cboLivello.Name = "cboLivello"
        Me.cboLivello.Size = New System.Drawing.Size(176, 21)
        Me.cboLivello.TabIndex = 1
        Me.cboLivello.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'editPassword
        '
        Me.editPassword.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editPassword.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editPassword.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editPassword.Location = New System.Drawing.Point(104, 61)
        Me.editPassword.MaxLength = 40
        Me.editPassword.Name = "editPassword"
        Me.editPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.editPassword.Size = New System.Drawing.Size(176, 21)
        Me.editPassword.TabIndex = 3
        Me.editPassword.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPassword.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Password:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Livello:"
        '
        'editNome
        '
        Me.editNome.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editNome.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editNome.Location = New System.Drawing.Point(104, 15)
        Me.editNome.MaxLength = 40
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(176, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Nome:"
        '
        'UtenteDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "UtenteDataControl"
        Me.Size = New System.Drawing.Size(590, 339)
        Me.Controls.SetChildIndex(Me.gbBackground, 0)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editPassword As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboLivello As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents tvAccessi As System.Windows.Forms.TreeView
    Friend WithEvents editVerifica As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRimuoviPassword As Janus.Windows.EditControls.UIButton
End Class
End Namespace
