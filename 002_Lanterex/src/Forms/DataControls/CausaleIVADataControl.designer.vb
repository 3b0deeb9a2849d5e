Namespace Forms.DataControls
Partial Class CausaleIVADataControl
	Inherits DataControl

	'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

	'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

	Friend WithEvents gbBackGround As Janus.Windows.EditControls.UIGroupBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents editIndeducibilità As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
	Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents chkIntracomunitaria As Janus.Windows.EditControls.UICheckBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents cboNatura As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents chkNonImponibile As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkSplitPayment As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkFatturaElettronica As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents editAliquota As Janus.Windows.GridEX.EditControls.NumericEditBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CausaleIVADataControl))
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem23 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem24 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem25 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackGround = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkFatturaElettronica = New Janus.Windows.EditControls.UICheckBox()
        Me.chkSplitPayment = New Janus.Windows.EditControls.UICheckBox()
        Me.chkNonImponibile = New Janus.Windows.EditControls.UICheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboNatura = New Janus.Windows.EditControls.UIComboBox()
        Me.chkIntracomunitaria = New Janus.Windows.EditControls.UICheckBox()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editAliquota = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editIndeducibilità = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackGround
        '
        Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackGround.Controls.Add(Me.chkFatturaElettronica)
        Me.gbBackGround.Controls.Add(Me.chkSplitPayment)
        Me.gbBackGround.Controls.Add(Me.chkNonImponibile)
        Me.gbBackGround.Controls.Add(Me.Label4)
        Me.gbBackGround.Controls.Add(Me.cboNatura)
        Me.gbBackGround.Controls.Add(Me.chkIntracomunitaria)
        Me.gbBackGround.Controls.Add(Me.editNome)
        Me.gbBackGround.Controls.Add(Me.Label3)
        Me.gbBackGround.Controls.Add(Me.Label2)
        Me.gbBackGround.Controls.Add(Me.Label9)
        Me.gbBackGround.Controls.Add(Me.editAliquota)
        Me.gbBackGround.Controls.Add(Me.Label1)
        Me.gbBackGround.Controls.Add(Me.editCodice)
        Me.gbBackGround.Controls.Add(Me.editIndeducibilità)
        Me.gbBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackGround.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackGround.Location = New System.Drawing.Point(0, 0)
        Me.gbBackGround.Name = "gbBackGround"
        Me.gbBackGround.Size = New System.Drawing.Size(350, 144)
        Me.gbBackGround.TabIndex = 0
        Me.gbBackGround.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkFatturaElettronica
        '
        Me.chkFatturaElettronica.BackColor = System.Drawing.Color.Transparent
        Me.chkFatturaElettronica.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFatturaElettronica.CheckedValue = CType(True, Object)
        Me.chkFatturaElettronica.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkFatturaElettronica.Location = New System.Drawing.Point(211, 94)
        Me.chkFatturaElettronica.Name = "chkFatturaElettronica"
        Me.chkFatturaElettronica.Size = New System.Drawing.Size(122, 23)
        Me.chkFatturaElettronica.TabIndex = 9
        Me.chkFatturaElettronica.Text = "Fattura Elettronica"
        Me.chkFatturaElettronica.UncheckedValue = CType(False, Object)
        Me.chkFatturaElettronica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkSplitPayment
        '
        Me.chkSplitPayment.BackColor = System.Drawing.Color.Transparent
        Me.chkSplitPayment.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSplitPayment.CheckedValue = CType(True, Object)
        Me.chkSplitPayment.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkSplitPayment.Location = New System.Drawing.Point(211, 71)
        Me.chkSplitPayment.Name = "chkSplitPayment"
        Me.chkSplitPayment.Size = New System.Drawing.Size(122, 23)
        Me.chkSplitPayment.TabIndex = 8
        Me.chkSplitPayment.Text = "Split Payment"
        Me.chkSplitPayment.UncheckedValue = CType(False, Object)
        Me.chkSplitPayment.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkNonImponibile
        '
        Me.chkNonImponibile.BackColor = System.Drawing.Color.Transparent
        Me.chkNonImponibile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkNonImponibile.CheckedValue = CType(True, Object)
        Me.chkNonImponibile.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkNonImponibile.Location = New System.Drawing.Point(211, 50)
        Me.chkNonImponibile.Name = "chkNonImponibile"
        Me.chkNonImponibile.Size = New System.Drawing.Size(122, 23)
        Me.chkNonImponibile.TabIndex = 7
        Me.chkNonImponibile.Text = "Non Imponibile"
        Me.chkNonImponibile.UncheckedValue = CType(False, Object)
        Me.chkNonImponibile.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 26)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Natura:"
        '
        'cboNatura
        '
        Me.cboNatura.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboNatura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = ""
        UiComboBoxItem1.Value = resources.GetObject("UiComboBoxItem1.Value")
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "N1 escluse ex art. 15"
        UiComboBoxItem2.Value = "N1"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "N2 non soggette"
        UiComboBoxItem3.Value = "N2"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "N2.1 non soggette ad IVA ai sensi degli artt. da 7 a 7-septies del DPR 633/72"
        UiComboBoxItem4.Value = "N2.1"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "N2.2 non soggette - altri casi"
        UiComboBoxItem5.Value = "N2.2"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "N3 non imponibili"
        UiComboBoxItem6.Value = "N3"
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "N3.1 non imponibili - esportazioni"
        UiComboBoxItem7.Value = "N3.1"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "N3.2 non imponibili - cessioni intracomunitarie"
        UiComboBoxItem8.Value = "N3.2"
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "N3.3 non imponibili - cessioni verso San Marino"
        UiComboBoxItem9.Value = "N3.3"
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "N3.4 non imponibili - operazioni assimilate alle cessioni all'esportazione"
        UiComboBoxItem10.Value = "N3.4"
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "N3.5 non imponibili - a seguito di dichiarazioni d'intento"
        UiComboBoxItem11.Value = "N3.5"
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "N3.6 non imponibili - altre operazioni che non concorrono alla formazione del ple" &
    "afond"
        UiComboBoxItem12.Value = "N3.6"
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "N4 esenti"
        UiComboBoxItem13.Value = "N4"
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "N5 regime del margine"
        UiComboBoxItem14.Value = "N5"
        UiComboBoxItem15.FormatStyle.Alpha = 0
        UiComboBoxItem15.IsSeparator = False
        UiComboBoxItem15.Text = "N6 inversione contabile - reverse charge"
        UiComboBoxItem15.Value = "N6"
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "N6.1 inversione contabile - cessione di rottami e altri materiali di recupero"
        UiComboBoxItem16.Value = "N6.1"
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "N6.2 inversione contabile - cessione di oro e argento puro"
        UiComboBoxItem17.Value = "N6.2"
        UiComboBoxItem18.FormatStyle.Alpha = 0
        UiComboBoxItem18.IsSeparator = False
        UiComboBoxItem18.Text = "N6.3 inversione contabile - subappalto nel settore edile"
        UiComboBoxItem18.Value = "N6.3"
        UiComboBoxItem19.FormatStyle.Alpha = 0
        UiComboBoxItem19.IsSeparator = False
        UiComboBoxItem19.Text = "N6.4 inversione contabile - cessione di fabbricati"
        UiComboBoxItem19.Value = "N6.4"
        UiComboBoxItem20.FormatStyle.Alpha = 0
        UiComboBoxItem20.IsSeparator = False
        UiComboBoxItem20.Text = "N6.5 inversione contabile - cessione di telefoni cellulari"
        UiComboBoxItem20.Value = "N6.5"
        UiComboBoxItem21.FormatStyle.Alpha = 0
        UiComboBoxItem21.IsSeparator = False
        UiComboBoxItem21.Text = "N6.6 inversione contabile - cessione di prodotti elettronici"
        UiComboBoxItem21.Value = "N6.6"
        UiComboBoxItem22.FormatStyle.Alpha = 0
        UiComboBoxItem22.IsSeparator = False
        UiComboBoxItem22.Text = "N6.7 inversione contabile - prestazioni comparto edile e settori connessi"
        UiComboBoxItem22.Value = "N6.7"
        UiComboBoxItem23.FormatStyle.Alpha = 0
        UiComboBoxItem23.IsSeparator = False
        UiComboBoxItem23.Text = "N6.8 inversione contabile - operazioni settore energetico"
        UiComboBoxItem23.Value = "N6.8"
        UiComboBoxItem24.FormatStyle.Alpha = 0
        UiComboBoxItem24.IsSeparator = False
        UiComboBoxItem24.Text = "N6.9 inversione contabile - altri casi"
        UiComboBoxItem24.Value = "N6.9"
        UiComboBoxItem25.FormatStyle.Alpha = 0
        UiComboBoxItem25.IsSeparator = False
        UiComboBoxItem25.Text = "N7 IVA assolta in altro stato UE"
        UiComboBoxItem25.Value = "N7"
        Me.cboNatura.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12, UiComboBoxItem13, UiComboBoxItem14, UiComboBoxItem15, UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18, UiComboBoxItem19, UiComboBoxItem20, UiComboBoxItem21, UiComboBoxItem22, UiComboBoxItem23, UiComboBoxItem24, UiComboBoxItem25})
        Me.cboNatura.Location = New System.Drawing.Point(117, 118)
        Me.cboNatura.Name = "cboNatura"
        Me.cboNatura.Size = New System.Drawing.Size(216, 34)
        Me.cboNatura.Sorted = True
        Me.cboNatura.TabIndex = 6
        Me.cboNatura.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkIntracomunitaria
        '
        Me.chkIntracomunitaria.BackColor = System.Drawing.Color.Transparent
        Me.chkIntracomunitaria.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIntracomunitaria.CheckedValue = CType(True, Object)
        Me.chkIntracomunitaria.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkIntracomunitaria.Location = New System.Drawing.Point(9, 94)
        Me.chkIntracomunitaria.Name = "chkIntracomunitaria"
        Me.chkIntracomunitaria.Size = New System.Drawing.Size(122, 23)
        Me.chkIntracomunitaria.TabIndex = 5
        Me.chkIntracomunitaria.Text = "Intracomunitaria:"
        Me.chkIntracomunitaria.UncheckedValue = CType(False, Object)
        Me.chkIntracomunitaria.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(117, 27)
        Me.editNome.MaxLength = 50
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(216, 34)
        Me.editNome.TabIndex = 1
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 16)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "Codice:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Nome causale:"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 16)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "Indeducibilità:"
        '
        'editAliquota
        '
        Me.editAliquota.DecimalDigits = 2
        Me.editAliquota.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAliquota.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editAliquota.Location = New System.Drawing.Point(117, 50)
        Me.editAliquota.Name = "editAliquota"
        Me.editAliquota.Size = New System.Drawing.Size(80, 34)
        Me.editAliquota.TabIndex = 2
        Me.editAliquota.Text = "0,00%"
        Me.editAliquota.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editAliquota.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editAliquota.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Percentuale:"
        '
        'editCodice
        '
        Me.editCodice.Location = New System.Drawing.Point(117, 4)
        Me.editCodice.MaxLength = 5
        Me.editCodice.Name = "editCodice"
        Me.editCodice.Size = New System.Drawing.Size(80, 34)
        Me.editCodice.TabIndex = 0
        Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIndeducibilità
        '
        Me.editIndeducibilità.DecimalDigits = 2
        Me.editIndeducibilità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIndeducibilità.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editIndeducibilità.Location = New System.Drawing.Point(117, 73)
        Me.editIndeducibilità.Name = "editIndeducibilità"
        Me.editIndeducibilità.Size = New System.Drawing.Size(80, 34)
        Me.editIndeducibilità.TabIndex = 4
        Me.editIndeducibilità.Text = "0,00%"
        Me.editIndeducibilità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIndeducibilità.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIndeducibilità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'CausaleIVADataControl
        '
        Me.Controls.Add(Me.gbBackGround)
        Me.Name = "CausaleIVADataControl"
        Me.Size = New System.Drawing.Size(350, 144)
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackGround.ResumeLayout(False)
        Me.gbBackGround.PerformLayout()
        Me.ResumeLayout(False)

End Sub

End Class
End Namespace
