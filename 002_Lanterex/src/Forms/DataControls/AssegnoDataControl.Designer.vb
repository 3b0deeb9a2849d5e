Imports Lanterex.Forms.Controls
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX.EditControls
Namespace Forms.DataControls
Partial Class AssegnoDataControl
  Inherits DataControl

  'UserControl overrides dispose to clean up the component list.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboBanca_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AssegnoDataControl))
    Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
    Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.chkTrasferibile = New Janus.Windows.EditControls.UICheckBox()
    Me.cboTipoAssegno = New Janus.Windows.EditControls.UIComboBox()
    Me.editNumero = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
    Me.editLuogo = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.editImportoLettere = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.editImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
    Me.cboBanca = New Lanterex.Forms.MultiColumnDataBoundCombo()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.editIntestatoA = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.cboDataAssegno = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
    Me.editFirmatoDa = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.cboDataEmissione = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbBackground.SuspendLayout()
    CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UiGroupBox3.SuspendLayout()
    CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UiGroupBox2.SuspendLayout()
    CType(Me.cboBanca, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UiGroupBox1.SuspendLayout()
    Me.SuspendLayout()
    '
    'gbBackground
    '
    Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    Me.gbBackground.Controls.Add(Me.UiGroupBox3)
    Me.gbBackground.Controls.Add(Me.UiGroupBox2)
    Me.gbBackground.Controls.Add(Me.UiGroupBox1)
    Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
    Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    Me.gbBackground.Location = New System.Drawing.Point(0, 0)
    Me.gbBackground.Name = "gbBackground"
    Me.gbBackground.Size = New System.Drawing.Size(524, 320)
    Me.gbBackground.TabIndex = 5
    Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
    '
    'UiGroupBox3
    '
    Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UiGroupBox3.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    Me.UiGroupBox3.Controls.Add(Me.Label10)
    Me.UiGroupBox3.Controls.Add(Me.chkTrasferibile)
    Me.UiGroupBox3.Controls.Add(Me.cboTipoAssegno)
    Me.UiGroupBox3.Controls.Add(Me.editNumero)
    Me.UiGroupBox3.Controls.Add(Me.Label8)
    Me.UiGroupBox3.Controls.Add(Me.Label9)
    Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
    Me.UiGroupBox3.Location = New System.Drawing.Point(0, 228)
    Me.UiGroupBox3.Name = "UiGroupBox3"
    Me.UiGroupBox3.Size = New System.Drawing.Size(521, 88)
    Me.UiGroupBox3.TabIndex = 2
    Me.UiGroupBox3.Text = "Preferenze"
    Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.Transparent
    Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(8, 18)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(96, 17)
    Me.Label10.TabIndex = 148
    Me.Label10.Text = "Non trasf.:"
    '
    'chkTrasferibile
    '
    Me.chkTrasferibile.BackColor = System.Drawing.Color.Transparent
    Me.chkTrasferibile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkTrasferibile.CheckedValue = True
    Me.chkTrasferibile.CheckState = System.Windows.Forms.CheckState.Indeterminate
    Me.chkTrasferibile.Font = New System.Drawing.Font("Verdana", 8.25!)
    Me.chkTrasferibile.Location = New System.Drawing.Point(102, 15)
    Me.chkTrasferibile.Name = "chkTrasferibile"
    Me.chkTrasferibile.Size = New System.Drawing.Size(16, 23)
    Me.chkTrasferibile.TabIndex = 1
    Me.chkTrasferibile.UncheckedValue = False
    Me.chkTrasferibile.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'cboTipoAssegno
    '
    Me.cboTipoAssegno.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cboTipoAssegno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    UiComboBoxItem1.FormatStyle.Alpha = 0
    UiComboBoxItem1.IsSeparator = False
    UiComboBoxItem1.Text = "Circolare"
    UiComboBoxItem1.Value = CType(2, Short)
    UiComboBoxItem2.FormatStyle.Alpha = 0
    UiComboBoxItem2.IsSeparator = False
    UiComboBoxItem2.Text = "Conto corrente"
    UiComboBoxItem2.Value = CType(1, Short)
    Me.cboTipoAssegno.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
    Me.cboTipoAssegno.Location = New System.Drawing.Point(104, 38)
    Me.cboTipoAssegno.Name = "cboTipoAssegno"
    Me.cboTipoAssegno.Size = New System.Drawing.Size(168, 21)
    Me.cboTipoAssegno.TabIndex = 2
    Me.cboTipoAssegno.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'editNumero
    '
    Me.editNumero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editNumero.Location = New System.Drawing.Point(104, 61)
    Me.editNumero.MaxLength = 20
    Me.editNumero.Name = "editNumero"
    Me.editNumero.Size = New System.Drawing.Size(401, 21)
    Me.editNumero.TabIndex = 3
    Me.editNumero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editNumero.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.Color.Transparent
    Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(8, 61)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(72, 17)
    Me.Label8.TabIndex = 144
    Me.Label8.Text = "Numero:"
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.Color.Transparent
    Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(8, 41)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(96, 17)
    Me.Label9.TabIndex = 143
    Me.Label9.Text = "Tipo assegno:"
    '
    'UiGroupBox2
    '
    Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    Me.UiGroupBox2.Controls.Add(Me.editLuogo)
    Me.UiGroupBox2.Controls.Add(Me.Label11)
    Me.UiGroupBox2.Controls.Add(Me.editImportoLettere)
    Me.UiGroupBox2.Controls.Add(Me.editImporto)
    Me.UiGroupBox2.Controls.Add(Me.cboBanca)
    Me.UiGroupBox2.Controls.Add(Me.Label7)
    Me.UiGroupBox2.Controls.Add(Me.editIntestatoA)
    Me.UiGroupBox2.Controls.Add(Me.Label3)
    Me.UiGroupBox2.Controls.Add(Me.Label5)
    Me.UiGroupBox2.Controls.Add(Me.Label6)
    Me.UiGroupBox2.Controls.Add(Me.cboDataAssegno)
    Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
    Me.UiGroupBox2.Location = New System.Drawing.Point(0, 108)
    Me.UiGroupBox2.Name = "UiGroupBox2"
    Me.UiGroupBox2.Size = New System.Drawing.Size(521, 112)
    Me.UiGroupBox2.TabIndex = 1
    Me.UiGroupBox2.Text = "Assegno"
    Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
    '
    'editLuogo
    '
    Me.editLuogo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editLuogo.Location = New System.Drawing.Point(285, 14)
    Me.editLuogo.MaxLength = 40
    Me.editLuogo.Name = "editLuogo"
    Me.editLuogo.Size = New System.Drawing.Size(220, 21)
    Me.editLuogo.TabIndex = 2
    Me.editLuogo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editLuogo.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'Label11
    '
    Me.Label11.BackColor = System.Drawing.Color.Transparent
    Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.Location = New System.Drawing.Point(229, 18)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(50, 17)
    Me.Label11.TabIndex = 143
    Me.Label11.Text = "Luogo:"
    '
    'editImportoLettere
    '
    Me.editImportoLettere.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editImportoLettere.Location = New System.Drawing.Point(200, 38)
    Me.editImportoLettere.MaxLength = 60
    Me.editImportoLettere.Name = "editImportoLettere"
    Me.editImportoLettere.ReadOnly = True
    Me.editImportoLettere.Size = New System.Drawing.Size(305, 21)
    Me.editImportoLettere.TabIndex = 141
    Me.editImportoLettere.TabStop = False
    Me.editImportoLettere.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editImportoLettere.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'editImporto
    '
    Me.editImporto.DecimalDigits = 2
    Me.editImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editImporto.Location = New System.Drawing.Point(104, 38)
    Me.editImporto.Name = "editImporto"
    Me.editImporto.Size = New System.Drawing.Size(88, 21)
    Me.editImporto.TabIndex = 3
    Me.editImporto.Text = "0,00"
    Me.editImporto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
    Me.editImporto.Value = 0
    Me.editImporto.ValueType = CType(14, Janus.Windows.GridEX.NumericEditValueType)
    Me.editImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'cboBanca
    '
    cboBanca_DesignTimeLayout.LayoutString = resources.GetString("cboBanca_DesignTimeLayout.LayoutString")
    Me.cboBanca.DesignTimeLayout = cboBanca_DesignTimeLayout
    Me.cboBanca.Feature = Nothing
    Me.cboBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboBanca.GridEX = Nothing
    Me.cboBanca.Location = New System.Drawing.Point(104, 84)
    Me.cboBanca.Name = "cboBanca"
    Me.cboBanca.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
    Me.cboBanca.SelectedIndex = -1
    Me.cboBanca.SelectedItem = Nothing
    Me.cboBanca.ShouldUpdateDataBase = False
    Me.cboBanca.ShowBorders = True
    Me.cboBanca.ShowEditButton = False
    Me.cboBanca.Size = New System.Drawing.Size(401, 21)
    Me.cboBanca.TabIndex = 5
    Me.cboBanca.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.cboBanca.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(8, 87)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(72, 17)
    Me.Label7.TabIndex = 123
    Me.Label7.Text = "Banca:"
    '
    'editIntestatoA
    '
    Me.editIntestatoA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editIntestatoA.Location = New System.Drawing.Point(104, 61)
    Me.editIntestatoA.MaxLength = 60
    Me.editIntestatoA.Name = "editIntestatoA"
    Me.editIntestatoA.Size = New System.Drawing.Size(401, 21)
    Me.editIntestatoA.TabIndex = 4
    Me.editIntestatoA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editIntestatoA.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(8, 64)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(90, 17)
    Me.Label3.TabIndex = 121
    Me.Label3.Text = "Intestato a:"
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(8, 41)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(64, 17)
    Me.Label5.TabIndex = 120
    Me.Label5.Text = "Importo:"
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(8, 18)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(96, 17)
    Me.Label6.TabIndex = 119
    Me.Label6.Text = "Data assegno:"
    '
    'cboDataAssegno
    '
    Me.cboDataAssegno.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboDataAssegno.DropDownCalendar.Name = ""
    Me.cboDataAssegno.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
    Me.cboDataAssegno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboDataAssegno.Location = New System.Drawing.Point(104, 15)
    Me.cboDataAssegno.MaskedValidation = CType(1, Janus.Windows.CalendarCombo.MaskedValidation)
    Me.cboDataAssegno.Name = "cboDataAssegno"
    Me.cboDataAssegno.NullButtonText = "Nessuna"
    Me.cboDataAssegno.ShowNullButton = True
    Me.cboDataAssegno.ShowUpDown = True
    Me.cboDataAssegno.Size = New System.Drawing.Size(112, 21)
    Me.cboDataAssegno.TabIndex = 1
    Me.cboDataAssegno.TodayButtonText = "Oggi"
    Me.cboDataAssegno.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
    Me.cboDataAssegno.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
    '
    'UiGroupBox1
    '
    Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    Me.UiGroupBox1.Controls.Add(Me.editFirmatoDa)
    Me.UiGroupBox1.Controls.Add(Me.Label2)
    Me.UiGroupBox1.Controls.Add(Me.Label1)
    Me.UiGroupBox1.Controls.Add(Me.Label4)
    Me.UiGroupBox1.Controls.Add(Me.cboDataEmissione)
    Me.UiGroupBox1.Controls.Add(Me.editNome)
    Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
    Me.UiGroupBox1.Location = New System.Drawing.Point(0, 13)
    Me.UiGroupBox1.Name = "UiGroupBox1"
    Me.UiGroupBox1.Size = New System.Drawing.Size(524, 88)
    Me.UiGroupBox1.TabIndex = 0
    Me.UiGroupBox1.Text = "Intestazione"
    Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
    '
    'editFirmatoDa
    '
    Me.editFirmatoDa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editFirmatoDa.Location = New System.Drawing.Point(104, 61)
    Me.editFirmatoDa.MaxLength = 40
    Me.editFirmatoDa.Name = "editFirmatoDa"
    Me.editFirmatoDa.Size = New System.Drawing.Size(401, 21)
    Me.editFirmatoDa.TabIndex = 3
    Me.editFirmatoDa.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editFirmatoDa.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(8, 64)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(90, 17)
    Me.Label2.TabIndex = 115
    Me.Label2.Text = "Firmato da:"
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(8, 41)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(64, 17)
    Me.Label1.TabIndex = 114
    Me.Label1.Text = "Causale:"
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(8, 18)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(72, 17)
    Me.Label4.TabIndex = 113
    Me.Label4.Text = "Emesso il:"
    '
    'cboDataEmissione
    '
    Me.cboDataEmissione.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboDataEmissione.DropDownCalendar.Name = ""
    Me.cboDataEmissione.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
    Me.cboDataEmissione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboDataEmissione.Location = New System.Drawing.Point(104, 15)
    Me.cboDataEmissione.MaskedValidation = CType(1, Janus.Windows.CalendarCombo.MaskedValidation)
    Me.cboDataEmissione.Name = "cboDataEmissione"
    Me.cboDataEmissione.NullButtonText = "Nessuna"
    Me.cboDataEmissione.ShowNullButton = True
    Me.cboDataEmissione.ShowUpDown = True
    Me.cboDataEmissione.Size = New System.Drawing.Size(112, 21)
    Me.cboDataEmissione.TabIndex = 1
    Me.cboDataEmissione.TodayButtonText = "Oggi"
    Me.cboDataEmissione.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
    Me.cboDataEmissione.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
    '
    'editNome
    '
    Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editNome.Location = New System.Drawing.Point(104, 38)
    Me.editNome.MaxLength = 60
    Me.editNome.Name = "editNome"
    Me.editNome.Size = New System.Drawing.Size(401, 21)
    Me.editNome.TabIndex = 2
    Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
    '
    'AssegnoDataControl
    '
    Me.Controls.Add(Me.gbBackground)
    Me.Name = "AssegnoDataControl"
    Me.Size = New System.Drawing.Size(524, 320)
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbBackground.ResumeLayout(False)
    CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox3.ResumeLayout(False)
    Me.UiGroupBox3.PerformLayout()
    CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox2.ResumeLayout(False)
    Me.UiGroupBox2.PerformLayout()
    CType(Me.cboBanca, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox1.ResumeLayout(False)
    Me.UiGroupBox1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents cboDataEmissione As Janus.Windows.CalendarCombo.CalendarCombo
  Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents editFirmatoDa As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents editIntestatoA As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents cboBanca As Lanterex.Forms.MultiColumnDataBoundCombo
  Friend WithEvents editImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
  Friend WithEvents editImportoLettere As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents editNumero As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents cboTipoAssegno As Janus.Windows.EditControls.UIComboBox
  Friend WithEvents chkTrasferibile As Janus.Windows.EditControls.UICheckBox
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents cboDataAssegno As Janus.Windows.CalendarCombo.CalendarCombo
  Friend WithEvents editLuogo As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
End Namespace
