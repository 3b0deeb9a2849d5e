Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContoDataControl
    Inherits DataControl

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Può essere modificato utilizzando il Windows Form Designer.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnBanca = New Janus.Windows.EditControls.UIButton()
        Me.editConto = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboTipoConto = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnScollegaNegativo = New Janus.Windows.EditControls.UIButton()
        Me.btnCollegaNegativo = New Janus.Windows.EditControls.UIButton()
        Me.btnScollegaPositivo = New Janus.Windows.EditControls.UIButton()
        Me.btnCollegaPositivo = New Janus.Windows.EditControls.UIButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editNegativo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editPositivo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editIdCEEPositivo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editIdCEENegativo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Me.gbBackground.Controls.Add(Me.UiGroupBox3)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(488, 168)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.btnBanca)
        Me.UiGroupBox3.Controls.Add(Me.editConto)
        Me.UiGroupBox3.Controls.Add(Me.Label1)
        Me.UiGroupBox3.Controls.Add(Me.Label3)
        Me.UiGroupBox3.Controls.Add(Me.cboTipoConto)
        Me.UiGroupBox3.Controls.Add(Me.Label2)
        Me.UiGroupBox3.Controls.Add(Me.editNome)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(0, 16)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(480, 88)
        Me.UiGroupBox3.TabIndex = 0
        Me.UiGroupBox3.Text = "Dettaglio conto"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnBanca
        '
        Me.btnBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBanca.Location = New System.Drawing.Point(303, 61)
        Me.btnBanca.Name = "btnBanca"
        Me.btnBanca.Size = New System.Drawing.Size(103, 21)
        Me.btnBanca.TabIndex = 103
        Me.btnBanca.Text = "Collega &banca"
        Me.btnBanca.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'editConto
        '
        Me.editConto.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editConto.Location = New System.Drawing.Point(112, 15)
        Me.editConto.MaxLength = 5
        Me.editConto.Name = "editConto"
        Me.editConto.Size = New System.Drawing.Size(80, 21)
        Me.editConto.TabIndex = 0
        Me.editConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Nome:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Conto:"
        '
        'cboTipoConto
        '
        Me.cboTipoConto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoConto.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Contabile"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Partitario clienti"
        UiComboBoxItem2.Value = CType(2, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Partitario fornitori"
        UiComboBoxItem3.Value = CType(3, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Bancario"
        UiComboBoxItem4.Value = CType(4, Short)
        Me.cboTipoConto.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4})
        Me.cboTipoConto.Location = New System.Drawing.Point(112, 61)
        Me.cboTipoConto.Name = "cboTipoConto"
        Me.cboTipoConto.Size = New System.Drawing.Size(141, 21)
        Me.cboTipoConto.TabIndex = 2
        Me.cboTipoConto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Tipo:"
        '
        'editNome
        '
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editNome.Location = New System.Drawing.Point(112, 38)
        Me.editNome.MaxLength = 80
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(294, 21)
        Me.editNome.TabIndex = 1
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.btnScollegaNegativo)
        Me.UiGroupBox1.Controls.Add(Me.btnCollegaNegativo)
        Me.UiGroupBox1.Controls.Add(Me.btnScollegaPositivo)
        Me.UiGroupBox1.Controls.Add(Me.btnCollegaPositivo)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Controls.Add(Me.editNegativo)
        Me.UiGroupBox1.Controls.Add(Me.editPositivo)
        Me.UiGroupBox1.Controls.Add(Me.editIdCEEPositivo)
        Me.UiGroupBox1.Controls.Add(Me.editIdCEENegativo)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 104)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(480, 72)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Bilancio CEE"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnScollegaNegativo
        '
        Me.btnScollegaNegativo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScollegaNegativo.Location = New System.Drawing.Point(424, 38)
        Me.btnScollegaNegativo.Name = "btnScollegaNegativo"
        Me.btnScollegaNegativo.Size = New System.Drawing.Size(56, 21)
        Me.btnScollegaNegativo.TabIndex = 5
        Me.btnScollegaNegativo.Text = "&Scollega"
        Me.btnScollegaNegativo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnCollegaNegativo
        '
        Me.btnCollegaNegativo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollegaNegativo.Location = New System.Drawing.Point(366, 38)
        Me.btnCollegaNegativo.Name = "btnCollegaNegativo"
        Me.btnCollegaNegativo.Size = New System.Drawing.Size(56, 21)
        Me.btnCollegaNegativo.TabIndex = 4
        Me.btnCollegaNegativo.Text = "&Collega"
        Me.btnCollegaNegativo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnScollegaPositivo
        '
        Me.btnScollegaPositivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScollegaPositivo.Location = New System.Drawing.Point(424, 15)
        Me.btnScollegaPositivo.Name = "btnScollegaPositivo"
        Me.btnScollegaPositivo.Size = New System.Drawing.Size(56, 21)
        Me.btnScollegaPositivo.TabIndex = 2
        Me.btnScollegaPositivo.Text = "&Scollega"
        Me.btnScollegaPositivo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnCollegaPositivo
        '
        Me.btnCollegaPositivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollegaPositivo.Location = New System.Drawing.Point(366, 15)
        Me.btnCollegaPositivo.Name = "btnCollegaPositivo"
        Me.btnCollegaPositivo.Size = New System.Drawing.Size(56, 21)
        Me.btnCollegaPositivo.TabIndex = 1
        Me.btnCollegaPositivo.Text = "&Collega"
        Me.btnCollegaPositivo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(121, 16)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Conto CEE positivo:"
        '
        'editNegativo
        '
        Me.editNegativo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editNegativo.Location = New System.Drawing.Point(129, 38)
        Me.editNegativo.MaxLength = 5
        Me.editNegativo.Name = "editNegativo"
        Me.editNegativo.ReadOnly = True
        Me.editNegativo.Size = New System.Drawing.Size(235, 21)
        Me.editNegativo.TabIndex = 3
        Me.editNegativo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editNegativo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editPositivo
        '
        Me.editPositivo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editPositivo.Location = New System.Drawing.Point(129, 15)
        Me.editPositivo.MaxLength = 5
        Me.editPositivo.Name = "editPositivo"
        Me.editPositivo.ReadOnly = True
        Me.editPositivo.Size = New System.Drawing.Size(235, 21)
        Me.editPositivo.TabIndex = 0
        Me.editPositivo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPositivo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIdCEEPositivo
        '
        Me.editIdCEEPositivo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editIdCEEPositivo.Location = New System.Drawing.Point(132, 15)
        Me.editIdCEEPositivo.MaxLength = 50
        Me.editIdCEEPositivo.Name = "editIdCEEPositivo"
        Me.editIdCEEPositivo.Size = New System.Drawing.Size(24, 21)
        Me.editIdCEEPositivo.TabIndex = 90
        Me.editIdCEEPositivo.TabStop = False
        Me.editIdCEEPositivo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIdCEEPositivo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIdCEENegativo
        '
        Me.editIdCEENegativo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editIdCEENegativo.Location = New System.Drawing.Point(132, 38)
        Me.editIdCEENegativo.MaxLength = 50
        Me.editIdCEENegativo.Name = "editIdCEENegativo"
        Me.editIdCEENegativo.Size = New System.Drawing.Size(24, 21)
        Me.editIdCEENegativo.TabIndex = 91
        Me.editIdCEENegativo.TabStop = False
        Me.editIdCEENegativo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIdCEENegativo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(8, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Conto CEE negativo:"
        '
        'ContoDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "ContoDataControl"
        Me.Size = New System.Drawing.Size(488, 168)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTipoConto As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editConto As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCollegaPositivo As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnScollegaPositivo As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnScollegaNegativo As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCollegaNegativo As Janus.Windows.EditControls.UIButton
    Friend WithEvents editNegativo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editPositivo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editIdCEENegativo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnBanca As Janus.Windows.EditControls.UIButton
    Friend WithEvents editIdCEEPositivo As Janus.Windows.GridEX.EditControls.EditBox

End Class
End Namespace
