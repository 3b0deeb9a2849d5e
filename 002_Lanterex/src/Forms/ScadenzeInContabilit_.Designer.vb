Namespace Forms
Partial Class ScadenzeInContabilità
    Inherits GenericForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents cboCausale As MultiColumnDataBoundCombo
    Friend WithEvents cboConto As ContiMultiColumnCombo
    Friend WithEvents btnCreaRegistrazione As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnAnnulla As Janus.Windows.EditControls.UIButton
    Friend WithEvents editCausale As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label4 As Label
    Friend WithEvents editImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboTipoImporto As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboLiquidazione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblLiquidazione As Label
    Friend WithEvents chkAccorpaSpesa As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents editImportoSpesa As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editContoSpesa As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As Label
    Friend WithEvents cboContoSpesa As ContiMultiColumnCombo
    Friend WithEvents editConto As Janus.Windows.GridEX.EditControls.EditBox

    'Richiesto da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScadenzeInContabilità))
        Me.cboConto = New Lanterex.Forms.ContiMultiColumnCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboCausale = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.btnCreaRegistrazione = New Janus.Windows.EditControls.UIButton()
        Me.btnAnnulla = New Janus.Windows.EditControls.UIButton()
        Me.editCausale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editConto = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboTipoImporto = New Janus.Windows.EditControls.UIComboBox()
        Me.cboLiquidazione = New Janus.Windows.EditControls.UIComboBox()
        Me.lblLiquidazione = New System.Windows.Forms.Label()
        Me.editImportoSpesa = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editContoSpesa = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboContoSpesa = New Lanterex.Forms.ContiMultiColumnCombo()
        Me.chkAccorpaSpesa = New Janus.Windows.EditControls.UICheckBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.cboConto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCausale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboContoSpesa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Controls.Add(Me.chkAccorpaSpesa)
        Me.gbBackground.Controls.Add(Me.editImportoSpesa)
        Me.gbBackground.Controls.Add(Me.editContoSpesa)
        Me.gbBackground.Controls.Add(Me.Label5)
        Me.gbBackground.Controls.Add(Me.cboContoSpesa)
        Me.gbBackground.Controls.Add(Me.cboLiquidazione)
        Me.gbBackground.Controls.Add(Me.lblLiquidazione)
        Me.gbBackground.Controls.Add(Me.cboTipoImporto)
        Me.gbBackground.Controls.Add(Me.editImporto)
        Me.gbBackground.Controls.Add(Me.Label4)
        Me.gbBackground.Controls.Add(Me.editConto)
        Me.gbBackground.Controls.Add(Me.editCausale)
        Me.gbBackground.Controls.Add(Me.btnAnnulla)
        Me.gbBackground.Controls.Add(Me.btnCreaRegistrazione)
        Me.gbBackground.Controls.Add(Me.cboCausale)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Controls.Add(Me.cboConto)
        Me.gbBackground.Size = New System.Drawing.Size(424, 233)
        '
        'cboConto
        '
        GridEXLayout1.LayoutString = resources.GetString("cboConto_DesignTimeLayout.LayoutString")
        Me.cboConto.DesignTimeLayout = GridEXLayout1
        Me.cboConto.Feature = Nothing
        Me.cboConto.GridEX = Nothing
        Me.cboConto.Location = New System.Drawing.Point(128, 59)
        Me.cboConto.Name = "cboConto"
        Me.cboConto.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboConto.ProcessUpDownArrowKeys = True
        Me.cboConto.SelectedIndex = -1
        Me.cboConto.SelectedItem = Nothing
        Me.cboConto.ShouldUpdateDataBase = False
        Me.cboConto.ShowBorders = True
        Me.cboConto.ShowEditButton = False
        Me.cboConto.ShowPartitari = False
        Me.cboConto.Size = New System.Drawing.Size(104, 21)
        Me.cboConto.TabIndex = 1
        Me.cboConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "La scadenza verrà pagata e registrata in contabilità."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Causale contabile:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Banca o conto:"
        '
        'cboCausale
        '
        GridEXLayout2.LayoutString = resources.GetString("cboCausale_DesignTimeLayout.LayoutString")
        Me.cboCausale.DesignTimeLayout = GridEXLayout2
        Me.cboCausale.Feature = Nothing
        Me.cboCausale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausale.GridEX = Nothing
        Me.cboCausale.Location = New System.Drawing.Point(128, 36)
        Me.cboCausale.Name = "cboCausale"
        Me.cboCausale.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausale.ProcessUpDownArrowKeys = True
        Me.cboCausale.SelectedIndex = -1
        Me.cboCausale.SelectedItem = Nothing
        Me.cboCausale.ShouldUpdateDataBase = True
        Me.cboCausale.ShowBorders = True
        Me.cboCausale.ShowEditButton = True
        Me.cboCausale.Size = New System.Drawing.Size(104, 21)
        Me.cboCausale.TabIndex = 0
        Me.cboCausale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'btnCreaRegistrazione
        '
        Me.btnCreaRegistrazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreaRegistrazione.Location = New System.Drawing.Point(219, 202)
        Me.btnCreaRegistrazione.Name = "btnCreaRegistrazione"
        Me.btnCreaRegistrazione.Size = New System.Drawing.Size(128, 24)
        Me.btnCreaRegistrazione.TabIndex = 8
        Me.btnCreaRegistrazione.Text = "&Crea Registrazione"
        Me.btnCreaRegistrazione.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(351, 202)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(64, 24)
        Me.btnAnnulla.TabIndex = 9
        Me.btnAnnulla.Text = "&Annulla"
        Me.btnAnnulla.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'editCausale
        '
        Me.editCausale.Location = New System.Drawing.Point(234, 36)
        Me.editCausale.Name = "editCausale"
        Me.editCausale.ReadOnly = True
        Me.editCausale.Size = New System.Drawing.Size(182, 21)
        Me.editCausale.TabIndex = 4
        Me.editCausale.TabStop = False
        Me.editCausale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCausale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editConto
        '
        Me.editConto.Location = New System.Drawing.Point(234, 59)
        Me.editConto.Name = "editConto"
        Me.editConto.ReadOnly = True
        Me.editConto.Size = New System.Drawing.Size(182, 21)
        Me.editConto.TabIndex = 5
        Me.editConto.TabStop = False
        Me.editConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Importo:"
        '
        'editImporto
        '
        Me.editImporto.DecimalDigits = 2
        Me.editImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editImporto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editImporto.Location = New System.Drawing.Point(299, 82)
        Me.editImporto.Name = "editImporto"
        Me.editImporto.ReadOnly = True
        Me.editImporto.Size = New System.Drawing.Size(117, 21)
        Me.editImporto.TabIndex = 3
        Me.editImporto.TabStop = False
        Me.editImporto.Text = "0,00 €"
        Me.editImporto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editImporto.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboTipoImporto
        '
        Me.cboTipoImporto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Intero"
        UIComboBoxItem1.Value = CType(1, Short)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Indicato"
        UIComboBoxItem2.Value = CType(2, Short)
        Me.cboTipoImporto.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2})
        Me.cboTipoImporto.Location = New System.Drawing.Point(128, 82)
        Me.cboTipoImporto.Name = "cboTipoImporto"
        Me.cboTipoImporto.Size = New System.Drawing.Size(104, 21)
        Me.cboTipoImporto.TabIndex = 2
        Me.cboTipoImporto.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'cboLiquidazione
        '
        Me.cboLiquidazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboLiquidazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Competenza"
        UIComboBoxItem3.Value = CType(1, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Cassa"
        UIComboBoxItem4.Value = CType(2, Short)
        Me.cboLiquidazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem3, UIComboBoxItem4})
        Me.cboLiquidazione.Location = New System.Drawing.Point(128, 168)
        Me.cboLiquidazione.Name = "cboLiquidazione"
        Me.cboLiquidazione.Size = New System.Drawing.Size(104, 21)
        Me.cboLiquidazione.TabIndex = 7
        Me.cboLiquidazione.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblLiquidazione
        '
        Me.lblLiquidazione.AutoSize = True
        Me.lblLiquidazione.BackColor = System.Drawing.Color.Transparent
        Me.lblLiquidazione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLiquidazione.Location = New System.Drawing.Point(8, 171)
        Me.lblLiquidazione.Name = "lblLiquidazione"
        Me.lblLiquidazione.Size = New System.Drawing.Size(120, 13)
        Me.lblLiquidazione.TabIndex = 8
        Me.lblLiquidazione.Text = "Applica regime per:"
        '
        'editImportoSpesa
        '
        Me.editImportoSpesa.DecimalDigits = 2
        Me.editImportoSpesa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editImportoSpesa.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editImportoSpesa.Location = New System.Drawing.Point(299, 136)
        Me.editImportoSpesa.Name = "editImportoSpesa"
        Me.editImportoSpesa.Size = New System.Drawing.Size(117, 21)
        Me.editImportoSpesa.TabIndex = 6
        Me.editImportoSpesa.Text = "0,00 €"
        Me.editImportoSpesa.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editImportoSpesa.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editImportoSpesa.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editContoSpesa
        '
        Me.editContoSpesa.Location = New System.Drawing.Point(234, 113)
        Me.editContoSpesa.Name = "editContoSpesa"
        Me.editContoSpesa.ReadOnly = True
        Me.editContoSpesa.Size = New System.Drawing.Size(182, 21)
        Me.editContoSpesa.TabIndex = 12
        Me.editContoSpesa.TabStop = False
        Me.editContoSpesa.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContoSpesa.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Spesa:"
        '
        'cboContoSpesa
        '
        GridEXLayout3.LayoutString = resources.GetString("cboContoSpesa_DesignTimeLayout.LayoutString")
        Me.cboContoSpesa.DesignTimeLayout = GridEXLayout3
        Me.cboContoSpesa.Feature = Nothing
        Me.cboContoSpesa.GridEX = Nothing
        Me.cboContoSpesa.Location = New System.Drawing.Point(128, 113)
        Me.cboContoSpesa.Name = "cboContoSpesa"
        Me.cboContoSpesa.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboContoSpesa.ProcessUpDownArrowKeys = True
        Me.cboContoSpesa.SelectedIndex = -1
        Me.cboContoSpesa.SelectedItem = Nothing
        Me.cboContoSpesa.ShouldUpdateDataBase = False
        Me.cboContoSpesa.ShowBorders = True
        Me.cboContoSpesa.ShowEditButton = False
        Me.cboContoSpesa.ShowPartitari = False
        Me.cboContoSpesa.Size = New System.Drawing.Size(104, 21)
        Me.cboContoSpesa.TabIndex = 4
        Me.cboContoSpesa.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboContoSpesa.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'chkAccorpaSpesa
        '
        Me.chkAccorpaSpesa.BackColor = System.Drawing.Color.Transparent
        Me.chkAccorpaSpesa.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAccorpaSpesa.Location = New System.Drawing.Point(11, 134)
        Me.chkAccorpaSpesa.Name = "chkAccorpaSpesa"
        Me.chkAccorpaSpesa.Size = New System.Drawing.Size(130, 23)
        Me.chkAccorpaSpesa.TabIndex = 5
        Me.chkAccorpaSpesa.Text = "Accorpa con banca:"
        '
        'ScadenzeInContabilità
        '
        Me.AcceptButton = Me.btnCreaRegistrazione
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(424, 233)
        Me.Name = "ScadenzeInContabilità"
        Me.Text = "Registra scadenza in contabilità"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        CType(Me.cboConto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCausale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboContoSpesa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
