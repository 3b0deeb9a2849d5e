Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistroIvaElaborazioneDataControl
    Inherits DataControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDataDal = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.cboDataAl = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabRegistri = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabRegistro = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdRegistro = New Lanterex.Forms.DataGridWithViews()
        Me.tabRiepilogo = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdRiepilogo = New Lanterex.Forms.DataGridWithViews()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboProgressivo = New Janus.Windows.EditControls.UIComboBox()
        Me.editProgressivo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboRegistroIVA = New Janus.Windows.EditControls.UIComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnElabora = New Janus.Windows.EditControls.UIButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboPeriodo = New Lanterex.Forms.PeriodoCombo()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.tabRegistri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRegistri.SuspendLayout()
        Me.tabRegistro.SuspendLayout()
        Me.tabRiepilogo.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.UiGroupBox2)
        Me.gbBackground.Controls.Add(Me.tabRegistri)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(748, 428)
        Me.gbBackground.TabIndex = 1
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox2.Controls.Add(Me.cboPeriodo)
        Me.UiGroupBox2.Controls.Add(Me.Label1)
        Me.UiGroupBox2.Controls.Add(Me.cboDataDal)
        Me.UiGroupBox2.Controls.Add(Me.cboDataAl)
        Me.UiGroupBox2.Controls.Add(Me.Label18)
        Me.UiGroupBox2.Controls.Add(Me.Label3)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(339, 3)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(405, 59)
        Me.UiGroupBox2.TabIndex = 2
        Me.UiGroupBox2.Text = "Periodo"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "Periodo:"
        '
        'cboDataDal
        '
        Me.cboDataDal.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataDal.DropDownCalendar.Name = ""
        Me.cboDataDal.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataDal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataDal.Location = New System.Drawing.Point(104, 38)
        Me.cboDataDal.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.CompleteData
        Me.cboDataDal.Name = "cboDataDal"
        Me.cboDataDal.NullButtonText = ""
        Me.cboDataDal.ShowUpDown = True
        Me.cboDataDal.Size = New System.Drawing.Size(112, 21)
        Me.cboDataDal.TabIndex = 1
        Me.cboDataDal.TodayButtonText = "Oggi"
        Me.cboDataDal.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataDal.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'cboDataAl
        '
        Me.cboDataAl.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataAl.DropDownCalendar.Name = ""
        Me.cboDataAl.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataAl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataAl.Location = New System.Drawing.Point(250, 38)
        Me.cboDataAl.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.CompleteData
        Me.cboDataAl.Name = "cboDataAl"
        Me.cboDataAl.NullButtonText = ""
        Me.cboDataAl.ShowUpDown = True
        Me.cboDataAl.Size = New System.Drawing.Size(112, 21)
        Me.cboDataAl.TabIndex = 2
        Me.cboDataAl.TodayButtonText = "Oggi"
        Me.cboDataAl.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataAl.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 17)
        Me.Label18.TabIndex = 151
        Me.Label18.Text = "Calcola dal:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(222, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 17)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "al:"
        '
        'tabRegistri
        '
        Me.tabRegistri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabRegistri.Location = New System.Drawing.Point(3, 109)
        Me.tabRegistri.Name = "tabRegistri"
        Me.tabRegistri.Size = New System.Drawing.Size(742, 316)
        Me.tabRegistri.TabIndex = 1
        Me.tabRegistri.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabRegistro, Me.tabRiepilogo})
        Me.tabRegistri.TabStop = False
        Me.tabRegistri.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabRegistro
        '
        Me.tabRegistro.Controls.Add(Me.grdRegistro)
        Me.tabRegistro.Key = "tabRegistro"
        Me.tabRegistro.Location = New System.Drawing.Point(1, 21)
        Me.tabRegistro.Name = "tabRegistro"
        Me.tabRegistro.Size = New System.Drawing.Size(740, 294)
        Me.tabRegistro.TabStop = True
        Me.tabRegistro.Text = "&Registro iva"
        '
        'grdRegistro
        '
        Me.grdRegistro.DataSource = Nothing
        Me.grdRegistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRegistro.Location = New System.Drawing.Point(0, 0)
        Me.grdRegistro.Name = "grdRegistro"
        Me.grdRegistro.ReadOnly = False
        Me.grdRegistro.Size = New System.Drawing.Size(740, 294)
        Me.grdRegistro.TabIndex = 0
        Me.grdRegistro.ViewsTag = Nothing
        '
        'tabRiepilogo
        '
        Me.tabRiepilogo.Controls.Add(Me.grdRiepilogo)
        Me.tabRiepilogo.Key = "tabRiepilogo"
        Me.tabRiepilogo.Location = New System.Drawing.Point(1, 22)
        Me.tabRiepilogo.Name = "tabRiepilogo"
        Me.tabRiepilogo.Size = New System.Drawing.Size(538, 246)
        Me.tabRiepilogo.TabStop = True
        Me.tabRiepilogo.Text = "&Riepilogo"
        '
        'grdRiepilogo
        '
        Me.grdRiepilogo.DataSource = Nothing
        Me.grdRiepilogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRiepilogo.Location = New System.Drawing.Point(0, 0)
        Me.grdRiepilogo.Name = "grdRiepilogo"
        Me.grdRiepilogo.ReadOnly = False
        Me.grdRiepilogo.Size = New System.Drawing.Size(538, 246)
        Me.grdRiepilogo.TabIndex = 2
        Me.grdRiepilogo.ViewsTag = Nothing
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox1.Controls.Add(Me.cboProgressivo)
        Me.UiGroupBox1.Controls.Add(Me.editProgressivo)
        Me.UiGroupBox1.Controls.Add(Me.cboRegistroIVA)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.btnElabora)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(338, 100)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Scelta registro"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboProgressivo
        '
        Me.cboProgressivo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboProgressivo.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem19.FormatStyle.Alpha = 0
        UiComboBoxItem19.IsSeparator = False
        UiComboBoxItem19.Text = "Automatico"
        UiComboBoxItem19.Value = CType(1S, Short)
        UiComboBoxItem20.FormatStyle.Alpha = 0
        UiComboBoxItem20.IsSeparator = False
        UiComboBoxItem20.Text = "Comincia da"
        UiComboBoxItem20.Value = CType(2S, Short)
        Me.cboProgressivo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem19, UiComboBoxItem20})
        Me.cboProgressivo.Location = New System.Drawing.Point(142, 36)
        Me.cboProgressivo.Name = "cboProgressivo"
        Me.cboProgressivo.SelectedIndex = 0
        Me.cboProgressivo.Size = New System.Drawing.Size(113, 21)
        Me.cboProgressivo.TabIndex = 1
        Me.cboProgressivo.Text = "Automatico"
        Me.cboProgressivo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'editProgressivo
        '
        Me.editProgressivo.DecimalDigits = 0
        Me.editProgressivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editProgressivo.Location = New System.Drawing.Point(261, 36)
        Me.editProgressivo.Name = "editProgressivo"
        Me.editProgressivo.NullBehavior = Janus.Windows.GridEX.NumericEditNullBehavior.ZeroValue
        Me.editProgressivo.ReadOnly = True
        Me.editProgressivo.Size = New System.Drawing.Size(54, 21)
        Me.editProgressivo.TabIndex = 2
        Me.editProgressivo.TabStop = False
        Me.editProgressivo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editProgressivo.Value = Nothing
        Me.editProgressivo.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Long]
        Me.editProgressivo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboRegistroIVA
        '
        Me.cboRegistroIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboRegistroIVA.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboRegistroIVA.Location = New System.Drawing.Point(142, 13)
        Me.cboRegistroIVA.Name = "cboRegistroIVA"
        Me.cboRegistroIVA.Size = New System.Drawing.Size(173, 21)
        Me.cboRegistroIVA.TabIndex = 0
        Me.cboRegistroIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(8, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 13)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "Numero progressivo:"
        '
        'btnElabora
        '
        Me.btnElabora.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnElabora.Location = New System.Drawing.Point(11, 72)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(94, 21)
        Me.btnElabora.TabIndex = 3
        Me.btnElabora.Text = "&Elabora"
        Me.btnElabora.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 16)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Registro IVA:"
        '
        'cboPeriodo
        '
        Me.cboPeriodo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem18.DataRow = 16
        UiComboBoxItem18.FormatStyle.Alpha = 0
        UiComboBoxItem18.IsSeparator = False
        UiComboBoxItem18.Text = "Scelta libera"
        UiComboBoxItem18.Value = 13
        UiComboBoxItem17.DataRow = 17
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "Anno"
        UiComboBoxItem17.Value = 14
        UiComboBoxItem16.DataRow = 0
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "1° Trimestre"
        UiComboBoxItem16.Value = 15
        UiComboBoxItem15.DataRow = 1
        UiComboBoxItem15.FormatStyle.Alpha = 0
        UiComboBoxItem15.IsSeparator = False
        UiComboBoxItem15.Text = "2° Trimestre"
        UiComboBoxItem15.Value = 16
        UiComboBoxItem14.DataRow = 2
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "3° Trimestre"
        UiComboBoxItem14.Value = 17
        UiComboBoxItem13.DataRow = 3
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "4° Trimestre"
        UiComboBoxItem13.Value = 18
        UiComboBoxItem12.DataRow = 4
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "Gennaio"
        UiComboBoxItem12.Value = 1
        UiComboBoxItem11.DataRow = 5
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "Febbraio"
        UiComboBoxItem11.Value = 2
        UiComboBoxItem10.DataRow = 6
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "Marzo"
        UiComboBoxItem10.Value = 3
        UiComboBoxItem9.DataRow = 7
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "Aprile"
        UiComboBoxItem9.Value = 4
        UiComboBoxItem8.DataRow = 8
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Maggio"
        UiComboBoxItem8.Value = 5
        UiComboBoxItem7.DataRow = 9
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Giugno"
        UiComboBoxItem7.Value = 6
        UiComboBoxItem6.DataRow = 10
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Luglio"
        UiComboBoxItem6.Value = 7
        UiComboBoxItem5.DataRow = 11
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Agosto"
        UiComboBoxItem5.Value = 8
        UiComboBoxItem4.DataRow = 12
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Settembre"
        UiComboBoxItem4.Value = 9
        UiComboBoxItem3.DataRow = 13
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Ottobre"
        UiComboBoxItem3.Value = 10
        UiComboBoxItem2.DataRow = 14
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Novembre"
        UiComboBoxItem2.Value = 11
        UiComboBoxItem1.DataRow = 15
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Dicembre"
        UiComboBoxItem1.Value = 12
        Me.cboPeriodo.Items.Clear()
        Me.cboPeriodo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem18, UiComboBoxItem17, UiComboBoxItem16, UiComboBoxItem15, UiComboBoxItem14, UiComboBoxItem13, UiComboBoxItem12, UiComboBoxItem11, UiComboBoxItem10, UiComboBoxItem9, UiComboBoxItem8, UiComboBoxItem7, UiComboBoxItem6, UiComboBoxItem5, UiComboBoxItem4, UiComboBoxItem3, UiComboBoxItem2, UiComboBoxItem1})
        Me.cboPeriodo.Location = New System.Drawing.Point(104, 13)
        Me.cboPeriodo.Name = "cboPeriodo"
        Me.cboPeriodo.Size = New System.Drawing.Size(140, 21)
        Me.cboPeriodo.TabIndex = 0
        Me.cboPeriodo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'RegistroIvaElaborazioneDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "RegistroIvaElaborazioneDataControl"
        Me.Size = New System.Drawing.Size(748, 428)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.tabRegistri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRegistri.ResumeLayout(False)
        Me.tabRegistro.ResumeLayout(False)
        Me.tabRiepilogo.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboDataAl As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnElabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabRegistri As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabRegistro As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdRegistro As Lanterex.Forms.DataGridWithViews
    Friend WithEvents tabRiepilogo As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdRiepilogo As Lanterex.Forms.DataGridWithViews
    Friend WithEvents cboRegistroIVA As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboDataDal As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editProgressivo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboProgressivo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboPeriodo As Lanterex.Forms.PeriodoCombo
End Class
End Namespace
