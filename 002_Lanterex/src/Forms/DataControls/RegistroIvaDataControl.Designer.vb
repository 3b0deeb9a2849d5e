Namespace Forms.DataControls
Partial Class RegistroIvaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTipoRegistro As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents chkEsclusoProRata As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkIntracomunitaria As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox
        Me.chkEsclusoProRata = New Janus.Windows.EditControls.UICheckBox
        Me.chkIntracomunitaria = New Janus.Windows.EditControls.UICheckBox
        Me.cboTipoRegistro = New Janus.Windows.EditControls.UIComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox
        Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.chkEsclusoProRata)
        Me.gbBackground.Controls.Add(Me.chkIntracomunitaria)
        Me.gbBackground.Controls.Add(Me.cboTipoRegistro)
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.editNome)
        Me.gbBackground.Controls.Add(Me.editCodice)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(384, 120)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkEsclusoProRata
        '
        Me.chkEsclusoProRata.BackColor = System.Drawing.Color.Transparent
        Me.chkEsclusoProRata.CheckedValue = True
        Me.chkEsclusoProRata.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkEsclusoProRata.Location = New System.Drawing.Point(113, 96)
        Me.chkEsclusoProRata.Name = "chkEsclusoProRata"
        Me.chkEsclusoProRata.Size = New System.Drawing.Size(120, 23)
        Me.chkEsclusoProRata.TabIndex = 5
        Me.chkEsclusoProRata.Text = "Escluso ProRata"
        Me.chkEsclusoProRata.UncheckedValue = False
        Me.chkEsclusoProRata.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkIntracomunitaria
        '
        Me.chkIntracomunitaria.BackColor = System.Drawing.Color.Transparent
        Me.chkIntracomunitaria.CheckedValue = True
        Me.chkIntracomunitaria.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkIntracomunitaria.Location = New System.Drawing.Point(113, 73)
        Me.chkIntracomunitaria.Name = "chkIntracomunitaria"
        Me.chkIntracomunitaria.Size = New System.Drawing.Size(128, 23)
        Me.chkIntracomunitaria.TabIndex = 4
        Me.chkIntracomunitaria.Text = "Intracomunitario"
        Me.chkIntracomunitaria.UncheckedValue = False
        Me.chkIntracomunitaria.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboTipoRegistro
        '
        Me.cboTipoRegistro.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Vendite"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Vendite in sospensione"
        UiComboBoxItem2.Value = CType(2, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Acquisti"
        UiComboBoxItem3.Value = CType(3, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Acquisti in sospensione"
        UiComboBoxItem4.Value = CType(4, Short)
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Corrispettivi"
        UiComboBoxItem5.Value = CType(5, Short)
        Me.cboTipoRegistro.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5})
        Me.cboTipoRegistro.Location = New System.Drawing.Point(113, 50)
        Me.cboTipoRegistro.Name = "cboTipoRegistro"
        Me.cboTipoRegistro.Size = New System.Drawing.Size(141, 21)
        Me.cboTipoRegistro.TabIndex = 3
        Me.cboTipoRegistro.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Tipo registro:"
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(113, 27)
        Me.editNome.MaxLength = 50
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(216, 21)
        Me.editNome.TabIndex = 2
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCodice
        '
        Me.editCodice.Location = New System.Drawing.Point(113, 4)
        Me.editCodice.MaxLength = 10
        Me.editCodice.Name = "editCodice"
        Me.editCodice.Size = New System.Drawing.Size(80, 21)
        Me.editCodice.TabIndex = 1
        Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Nome:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 16)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Codice:"
        '
        'RegistroIvaDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "RegistroIvaDataControl"
        Me.Size = New System.Drawing.Size(384, 120)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
