Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CausaleMagazzinoDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCarico As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboTipo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboCarico = New Janus.Windows.EditControls.UIComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.editCodice)
        Me.gbBackground.Controls.Add(Me.editNome)
        Me.gbBackground.Controls.Add(Me.Label4)
        Me.gbBackground.Controls.Add(Me.cboCarico)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Controls.Add(Me.cboTipo)
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(360, 104)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editCodice
        '
        Me.editCodice.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editCodice.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editCodice.Location = New System.Drawing.Point(113, 4)
        Me.editCodice.MaxLength = 5
        Me.editCodice.Name = "editCodice"
        Me.editCodice.Size = New System.Drawing.Size(80, 21)
        Me.editCodice.TabIndex = 0
        Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editNome
        '
        Me.editNome.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editNome.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editNome.Location = New System.Drawing.Point(113, 27)
        Me.editNome.MaxLength = 40
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(239, 21)
        Me.editNome.TabIndex = 1
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Operazione:"
        '
        'cboCarico
        '
        Me.cboCarico.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboCarico.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCarico.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.Text = "Carico merce"
        UIComboBoxItem11.Value = True
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.Text = "Scarico merce"
        UIComboBoxItem12.Value = False
        Me.cboCarico.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem11, UIComboBoxItem12})
        Me.cboCarico.Location = New System.Drawing.Point(113, 73)
        Me.cboCarico.Name = "cboCarico"
        Me.cboCarico.Size = New System.Drawing.Size(111, 21)
        Me.cboCarico.TabIndex = 3
        Me.cboCarico.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Tipo causale:"
        '
        'cboTipo
        '
        Me.cboTipo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipo.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.Text = "Acquisto"
        UIComboBoxItem13.Value = CType(1, Short)
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.Text = "Vendita"
        UIComboBoxItem14.Value = CType(2, Short)
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.Text = "Movimento merci"
        UIComboBoxItem15.Value = CType(3, Short)
        UIComboBoxItem16.FormatStyle.Alpha = 0
        UIComboBoxItem16.Text = "Produzione"
        UIComboBoxItem16.Value = CType(4, Short)
        Me.cboTipo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem13, UIComboBoxItem14, UIComboBoxItem15, UIComboBoxItem16})
        Me.cboTipo.Location = New System.Drawing.Point(113, 50)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(111, 21)
        Me.cboTipo.TabIndex = 2
        Me.cboTipo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nome causale:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Codice:"
        '
        'CausaleMagazzinoDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "CausaleMagazzinoDataControl"
        Me.Size = New System.Drawing.Size(360, 104)
        Me.Controls.SetChildIndex(Me.gbBackground, 0)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
