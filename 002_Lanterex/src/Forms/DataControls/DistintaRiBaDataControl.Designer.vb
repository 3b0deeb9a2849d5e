Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistintaRiBaDataControl
    Inherits DataControl

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Fornito da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'È possibile modificarla in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DistintaRiBaDataControl))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox
        Me.chkContabilità = New Janus.Windows.EditControls.UICheckBox
        Me.chkAccorpa = New Janus.Windows.EditControls.UICheckBox
        Me.cboBanca = New MultiColumnDataBoundCombo
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboStatoDistinta = New Janus.Windows.EditControls.UIComboBox
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkCR = New Janus.Windows.EditControls.UICheckBox
        Me.btnEsporta = New Janus.Windows.EditControls.UIButton
        Me.Distinta = New DataGridWithViews
        Me.editTotale = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.editNumero = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnAggiungi = New Janus.Windows.EditControls.UIButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboDataPresentazione = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.Label4 = New System.Windows.Forms.Label
        Me.SalvaFile = New System.Windows.Forms.SaveFileDialog
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.cboBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.chkContabilità)
        Me.gbBackground.Controls.Add(Me.chkAccorpa)
        Me.gbBackground.Controls.Add(Me.cboBanca)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Controls.Add(Me.cboStatoDistinta)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Controls.Add(Me.Label6)
        Me.gbBackground.Controls.Add(Me.cboDataPresentazione)
        Me.gbBackground.Controls.Add(Me.Label4)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(560, 382)
        Me.gbBackground.TabIndex = 5
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkContabilità
        '
        Me.chkContabilità.AutoCheck = False
        Me.chkContabilità.BackColor = System.Drawing.Color.Transparent
        Me.chkContabilità.CheckedValue = CType(True, Object)
        Me.chkContabilità.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkContabilità.Location = New System.Drawing.Point(459, 51)
        Me.chkContabilità.Name = "chkContabilità"
        Me.chkContabilità.Size = New System.Drawing.Size(96, 23)
        Me.chkContabilità.TabIndex = 4
        Me.chkContabilità.Text = "In contabilità"
        Me.chkContabilità.UncheckedValue = CType(False, Object)
        Me.chkContabilità.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkAccorpa
        '
        Me.chkAccorpa.BackColor = System.Drawing.Color.Transparent
        Me.chkAccorpa.CheckedValue = CType(True, Object)
        Me.chkAccorpa.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkAccorpa.Location = New System.Drawing.Point(288, 51)
        Me.chkAccorpa.Name = "chkAccorpa"
        Me.chkAccorpa.Size = New System.Drawing.Size(144, 23)
        Me.chkAccorpa.TabIndex = 3
        Me.chkAccorpa.Text = "Accorpa le scadenze"
        Me.chkAccorpa.UncheckedValue = CType(False, Object)
        Me.chkAccorpa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboBanca
        '
        GridEXLayout2.LayoutString = resources.GetString("GridEXLayout2.LayoutString")
        Me.cboBanca.DesignTimeLayout = GridEXLayout2
        Me.cboBanca.Feature = Nothing
        Me.cboBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBanca.GridEX = Nothing
        Me.cboBanca.Location = New System.Drawing.Point(150, 28)
        Me.cboBanca.Name = "cboBanca"
        Me.cboBanca.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboBanca.SelectedIndex = -1
        Me.cboBanca.SelectedItem = Nothing
        Me.cboBanca.ShouldUpdateDataBase = False
        Me.cboBanca.ShowBorders = True
        Me.cboBanca.ShowEditButton = False
        Me.cboBanca.Size = New System.Drawing.Size(402, 21)
        Me.cboBanca.TabIndex = 1
        Me.cboBanca.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboBanca.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "Stato distinta:"
        '
        'cboStatoDistinta
        '
        Me.cboStatoDistinta.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboStatoDistinta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Bozza"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Presentata"
        UiComboBoxItem2.Value = CType(2, Short)
        Me.cboStatoDistinta.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboStatoDistinta.Location = New System.Drawing.Point(150, 51)
        Me.cboStatoDistinta.Name = "cboStatoDistinta"
        Me.cboStatoDistinta.Size = New System.Drawing.Size(112, 21)
        Me.cboStatoDistinta.TabIndex = 2
        Me.cboStatoDistinta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox1.Controls.Add(Me.chkCR)
        Me.UiGroupBox1.Controls.Add(Me.btnEsporta)
        Me.UiGroupBox1.Controls.Add(Me.Distinta)
        Me.UiGroupBox1.Controls.Add(Me.editTotale)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.editNumero)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Controls.Add(Me.btnAggiungi)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 92)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(560, 287)
        Me.UiGroupBox1.TabIndex = 5
        Me.UiGroupBox1.Text = "Distinta"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkCR
        '
        Me.chkCR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkCR.BackColor = System.Drawing.Color.Transparent
        Me.chkCR.CheckedValue = CType(True, Object)
        Me.chkCR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCR.Location = New System.Drawing.Point(150, 264)
        Me.chkCR.Name = "chkCR"
        Me.chkCR.Size = New System.Drawing.Size(194, 23)
        Me.chkCR.TabIndex = 144
        Me.chkCR.Text = "Esporta con separatore finale"
        Me.chkCR.ToolTipText = "esportazione con separtore finale per conmpatibilità con alcune banche"
        Me.chkCR.UncheckedValue = CType(False, Object)
        Me.chkCR.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnEsporta
        '
        Me.btnEsporta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEsporta.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnEsporta.Location = New System.Drawing.Point(11, 267)
        Me.btnEsporta.Name = "btnEsporta"
        Me.btnEsporta.Size = New System.Drawing.Size(125, 20)
        Me.btnEsporta.TabIndex = 2
        Me.btnEsporta.Text = "&Esporta la distinta"
        Me.btnEsporta.ToolTipText = "esporta la RiBa in formato elettonico"
        Me.btnEsporta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Distinta
        '
        Me.Distinta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Distinta.DataSource = Nothing
        Me.Distinta.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Distinta.Location = New System.Drawing.Point(0, 16)
        Me.Distinta.Name = "Distinta"
        Me.Distinta.ReadOnly = False
        Me.Distinta.Size = New System.Drawing.Size(560, 221)
        Me.Distinta.TabIndex = 0
        Me.Distinta.ViewsTag = Nothing
        '
        'editTotale
        '
        Me.editTotale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editTotale.DecimalDigits = 2
        Me.editTotale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotale.Location = New System.Drawing.Point(435, 264)
        Me.editTotale.Name = "editTotale"
        Me.editTotale.ReadOnly = True
        Me.editTotale.Size = New System.Drawing.Size(120, 21)
        Me.editTotale.TabIndex = 144
        Me.editTotale.TabStop = False
        Me.editTotale.Text = "0,00"
        Me.editTotale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotale.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.editTotale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(381, 269)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "Totale:"
        '
        'editNumero
        '
        Me.editNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editNumero.DecimalDigits = 0
        Me.editNumero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNumero.Location = New System.Drawing.Point(495, 239)
        Me.editNumero.Name = "editNumero"
        Me.editNumero.ReadOnly = True
        Me.editNumero.Size = New System.Drawing.Size(57, 21)
        Me.editNumero.TabIndex = 142
        Me.editNumero.TabStop = False
        Me.editNumero.Text = "0"
        Me.editNumero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editNumero.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
        Me.editNumero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(432, 243)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 17)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "Numero:"
        '
        'btnAggiungi
        '
        Me.btnAggiungi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAggiungi.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnAggiungi.Location = New System.Drawing.Point(11, 241)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(160, 20)
        Me.btnAggiungi.TabIndex = 1
        Me.btnAggiungi.Text = "&Aggiungi una scadenza"
        Me.btnAggiungi.ToolTipText = "aggiunge una scadenza alla distinza"
        Me.btnAggiungi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 15)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "Banca di appoggio:"
        '
        'cboDataPresentazione
        '
        Me.cboDataPresentazione.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataPresentazione.DropDownCalendar.Name = ""
        Me.cboDataPresentazione.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataPresentazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataPresentazione.Location = New System.Drawing.Point(150, 5)
        Me.cboDataPresentazione.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Standard
        Me.cboDataPresentazione.Name = "cboDataPresentazione"
        Me.cboDataPresentazione.NullButtonText = "Nessuna"
        Me.cboDataPresentazione.ShowNullButton = True
        Me.cboDataPresentazione.ShowUpDown = True
        Me.cboDataPresentazione.Size = New System.Drawing.Size(112, 21)
        Me.cboDataPresentazione.TabIndex = 0
        Me.cboDataPresentazione.TodayButtonText = "Oggi"
        Me.cboDataPresentazione.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataPresentazione.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 17)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Data di presentazione:"
        '
        'SalvaFile
        '
        Me.SalvaFile.DefaultExt = "arb"
        Me.SalvaFile.Filter = "File ARB|*.arb|Tutti i files|*.*"
        Me.SalvaFile.InitialDirectory = "c:\"
        '
        'DistintaRiBaDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "DistintaRiBaDataControl"
        Me.Size = New System.Drawing.Size(560, 382)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        CType(Me.cboBanca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboDataPresentazione As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents editNumero As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editTotale As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboStatoDistinta As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents btnAggiungi As Janus.Windows.EditControls.UIButton
    Friend WithEvents Distinta As DataGridWithViews
    Friend WithEvents cboBanca As MultiColumnDataBoundCombo
    Friend WithEvents chkAccorpa As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents btnEsporta As Janus.Windows.EditControls.UIButton
    Friend WithEvents SalvaFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chkCR As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkContabilità As Janus.Windows.EditControls.UICheckBox

End Class
End Namespace
