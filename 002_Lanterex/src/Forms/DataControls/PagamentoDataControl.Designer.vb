Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PagamentoDataControl
    Inherits DataControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gbRate As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents editGiorniExtra As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkFineMese As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents editPeriodo As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents editInizioScadenze As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboPeriodoPrimaRata As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editRate As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTipoPrimaRata As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents gbPagamento As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboModalità As DataBoundCombo
    Friend WithEvents chkInternet As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents gbCondizioni As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboBanca As DataBoundCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboSpese As DataBoundCombo
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editSconto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents gbNote As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents chkGiorniEsatti As Janus.Windows.EditControls.UICheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbNote = New Janus.Windows.EditControls.UIGroupBox()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.gbCondizioni = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboBanca = New Lanterex.Forms.DataBoundCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboSpese = New Lanterex.Forms.DataBoundCombo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editSconto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboTipoPrimaRata = New Janus.Windows.EditControls.UIComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.gbRate = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.editGiorniExtra = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkFineMese = New Janus.Windows.EditControls.UICheckBox()
        Me.editPeriodo = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.editInizioScadenze = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboPeriodoPrimaRata = New Janus.Windows.EditControls.UIComboBox()
        Me.editRate = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbPagamento = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkGiorniEsatti = New Janus.Windows.EditControls.UICheckBox()
        Me.cboModalità = New Lanterex.Forms.DataBoundCombo()
        Me.chkInternet = New Janus.Windows.EditControls.UICheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.gbNote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNote.SuspendLayout()
        CType(Me.gbCondizioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCondizioni.SuspendLayout()
        CType(Me.gbRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRate.SuspendLayout()
        CType(Me.gbPagamento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPagamento.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.gbNote)
        Me.gbBackground.Controls.Add(Me.gbCondizioni)
        Me.gbBackground.Controls.Add(Me.gbRate)
        Me.gbBackground.Controls.Add(Me.gbPagamento)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(514, 409)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gbNote
        '
        Me.gbNote.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbNote.Controls.Add(Me.editNote)
        Me.gbNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbNote.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNote.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbNote.Location = New System.Drawing.Point(0, 286)
        Me.gbNote.Name = "gbNote"
        Me.gbNote.Size = New System.Drawing.Size(514, 123)
        Me.gbNote.TabIndex = 3
        Me.gbNote.Text = "Note:"
        Me.gbNote.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editNote
        '
        Me.editNote.AcceptsReturn = True
        Me.editNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editNote.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Location = New System.Drawing.Point(11, 21)
        Me.editNote.Multiline = True
        Me.editNote.Name = "editNote"
        Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNote.Size = New System.Drawing.Size(493, 88)
        Me.editNote.TabIndex = 0
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbCondizioni
        '
        Me.gbCondizioni.BackColor = System.Drawing.SystemColors.Control
        Me.gbCondizioni.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbCondizioni.Controls.Add(Me.cboBanca)
        Me.gbCondizioni.Controls.Add(Me.Label11)
        Me.gbCondizioni.Controls.Add(Me.cboSpese)
        Me.gbCondizioni.Controls.Add(Me.Label10)
        Me.gbCondizioni.Controls.Add(Me.editSconto)
        Me.gbCondizioni.Controls.Add(Me.cboTipoPrimaRata)
        Me.gbCondizioni.Controls.Add(Me.Label3)
        Me.gbCondizioni.Controls.Add(Me.Label9)
        Me.gbCondizioni.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbCondizioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCondizioni.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbCondizioni.Location = New System.Drawing.Point(0, 198)
        Me.gbCondizioni.Name = "gbCondizioni"
        Me.gbCondizioni.Size = New System.Drawing.Size(514, 88)
        Me.gbCondizioni.TabIndex = 2
        Me.gbCondizioni.Text = "Condizioni:"
        Me.gbCondizioni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboBanca
        '
        Me.cboBanca.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBanca.Feature = Nothing
        Me.cboBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBanca.Location = New System.Drawing.Point(162, 61)
        Me.cboBanca.Name = "cboBanca"
        Me.cboBanca.Size = New System.Drawing.Size(342, 21)
        Me.cboBanca.Sorted = True
        Me.cboBanca.TabIndex = 2
        Me.cboBanca.UpdateDataBase = True
        Me.cboBanca.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Banca di appoggio:"
        '
        'cboSpese
        '
        Me.cboSpese.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSpese.Feature = Nothing
        Me.cboSpese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSpese.Location = New System.Drawing.Point(162, 15)
        Me.cboSpese.Name = "cboSpese"
        Me.cboSpese.Size = New System.Drawing.Size(126, 21)
        Me.cboSpese.Sorted = True
        Me.cboSpese.TabIndex = 0
        Me.cboSpese.UpdateDataBase = True
        Me.cboSpese.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 16)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "Sconto:"
        '
        'editSconto
        '
        Me.editSconto.DecimalDigits = 2
        Me.editSconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSconto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percentage
        Me.editSconto.Location = New System.Drawing.Point(162, 38)
        Me.editSconto.Name = "editSconto"
        Me.editSconto.Size = New System.Drawing.Size(80, 21)
        Me.editSconto.TabIndex = 1
        Me.editSconto.Text = "0,00%"
        Me.editSconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSconto.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editSconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboTipoPrimaRata
        '
        Me.cboTipoPrimaRata.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoPrimaRata.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "con IVA"
        UIComboBoxItem1.Value = CType(2, Short)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "con spese"
        UIComboBoxItem2.Value = CType(4, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Normale"
        UIComboBoxItem3.Value = CType(1, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "solo IVA"
        UIComboBoxItem4.Value = CType(3, Short)
        Me.cboTipoPrimaRata.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4})
        Me.cboTipoPrimaRata.Location = New System.Drawing.Point(408, 15)
        Me.cboTipoPrimaRata.Name = "cboTipoPrimaRata"
        Me.cboTipoPrimaRata.Size = New System.Drawing.Size(96, 21)
        Me.cboTipoPrimaRata.Sorted = True
        Me.cboTipoPrimaRata.TabIndex = 3
        Me.cboTipoPrimaRata.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(330, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Prima rata:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "Spesa:"
        '
        'gbRate
        '
        Me.gbRate.BackColor = System.Drawing.SystemColors.Control
        Me.gbRate.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbRate.Controls.Add(Me.Label13)
        Me.gbRate.Controls.Add(Me.editGiorniExtra)
        Me.gbRate.Controls.Add(Me.Label12)
        Me.gbRate.Controls.Add(Me.chkFineMese)
        Me.gbRate.Controls.Add(Me.editPeriodo)
        Me.gbRate.Controls.Add(Me.editInizioScadenze)
        Me.gbRate.Controls.Add(Me.Label7)
        Me.gbRate.Controls.Add(Me.Label6)
        Me.gbRate.Controls.Add(Me.Label5)
        Me.gbRate.Controls.Add(Me.cboPeriodoPrimaRata)
        Me.gbRate.Controls.Add(Me.editRate)
        Me.gbRate.Controls.Add(Me.Label4)
        Me.gbRate.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRate.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbRate.Location = New System.Drawing.Point(0, 72)
        Me.gbRate.Name = "gbRate"
        Me.gbRate.Size = New System.Drawing.Size(514, 126)
        Me.gbRate.TabIndex = 1
        Me.gbRate.Text = "Rate:"
        Me.gbRate.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(204, 103)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 13)
        Me.Label13.TabIndex = 84
        Me.Label13.Text = "ad ogni scadenza"
        '
        'editGiorniExtra
        '
        Me.editGiorniExtra.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editGiorniExtra.Location = New System.Drawing.Point(162, 100)
        Me.editGiorniExtra.Maximum = 30
        Me.editGiorniExtra.Name = "editGiorniExtra"
        Me.editGiorniExtra.Size = New System.Drawing.Size(40, 21)
        Me.editGiorniExtra.TabIndex = 5
        Me.editGiorniExtra.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editGiorniExtra.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 103)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(129, 13)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "Giorni extra aggiunti:"
        '
        'chkFineMese
        '
        Me.chkFineMese.BackColor = System.Drawing.Color.Transparent
        Me.chkFineMese.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFineMese.CheckedValue = True
        Me.chkFineMese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFineMese.Location = New System.Drawing.Point(8, 82)
        Me.chkFineMese.Name = "chkFineMese"
        Me.chkFineMese.Size = New System.Drawing.Size(168, 18)
        Me.chkFineMese.TabIndex = 4
        Me.chkFineMese.Text = "Scadenze a fine mese:"
        Me.chkFineMese.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Center
        Me.chkFineMese.UncheckedValue = False
        Me.chkFineMese.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'editPeriodo
        '
        Me.editPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPeriodo.Increment = 30
        Me.editPeriodo.Location = New System.Drawing.Point(278, 61)
        Me.editPeriodo.Maximum = 360
        Me.editPeriodo.Minimum = 30
        Me.editPeriodo.Name = "editPeriodo"
        Me.editPeriodo.Size = New System.Drawing.Size(40, 21)
        Me.editPeriodo.TabIndex = 3
        Me.editPeriodo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPeriodo.Value = 30
        Me.editPeriodo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editInizioScadenze
        '
        Me.editInizioScadenze.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editInizioScadenze.Increment = 15
        Me.editInizioScadenze.Location = New System.Drawing.Point(162, 61)
        Me.editInizioScadenze.Maximum = 360
        Me.editInizioScadenze.Name = "editInizioScadenze"
        Me.editInizioScadenze.Size = New System.Drawing.Size(40, 21)
        Me.editInizioScadenze.TabIndex = 2
        Me.editInizioScadenze.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editInizioScadenze.Value = 15
        Me.editInizioScadenze.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(204, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "quindi ogni:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 13)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "Giorni prima rata:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 13)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Calcolo giorni parte da:"
        '
        'cboPeriodoPrimaRata
        '
        Me.cboPeriodoPrimaRata.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPeriodoPrimaRata.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Data documento"
        UIComboBoxItem5.Value = CType(1, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Data indicata"
        UIComboBoxItem6.Value = CType(4, Short)
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Fine mese data documento"
        UIComboBoxItem7.Value = CType(2, Short)
        Me.cboPeriodoPrimaRata.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7})
        Me.cboPeriodoPrimaRata.Location = New System.Drawing.Point(162, 38)
        Me.cboPeriodoPrimaRata.Name = "cboPeriodoPrimaRata"
        Me.cboPeriodoPrimaRata.Size = New System.Drawing.Size(258, 21)
        Me.cboPeriodoPrimaRata.Sorted = True
        Me.cboPeriodoPrimaRata.TabIndex = 1
        Me.cboPeriodoPrimaRata.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'editRate
        '
        Me.editRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRate.Location = New System.Drawing.Point(162, 15)
        Me.editRate.Maximum = 24
        Me.editRate.Minimum = 1
        Me.editRate.Name = "editRate"
        Me.editRate.Size = New System.Drawing.Size(40, 21)
        Me.editRate.TabIndex = 0
        Me.editRate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editRate.Value = 1
        Me.editRate.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Numero di rate:"
        '
        'gbPagamento
        '
        Me.gbPagamento.BackColor = System.Drawing.SystemColors.Control
        Me.gbPagamento.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbPagamento.BorderColor = System.Drawing.Color.White
        Me.gbPagamento.Controls.Add(Me.chkGiorniEsatti)
        Me.gbPagamento.Controls.Add(Me.cboModalità)
        Me.gbPagamento.Controls.Add(Me.chkInternet)
        Me.gbPagamento.Controls.Add(Me.Label2)
        Me.gbPagamento.Controls.Add(Me.Label1)
        Me.gbPagamento.Controls.Add(Me.editNome)
        Me.gbPagamento.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbPagamento.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbPagamento.Location = New System.Drawing.Point(0, 0)
        Me.gbPagamento.Name = "gbPagamento"
        Me.gbPagamento.Size = New System.Drawing.Size(514, 72)
        Me.gbPagamento.TabIndex = 0
        Me.gbPagamento.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkGiorniEsatti
        '
        Me.chkGiorniEsatti.BackColor = System.Drawing.Color.Transparent
        Me.chkGiorniEsatti.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGiorniEsatti.CheckedValue = True
        Me.chkGiorniEsatti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGiorniEsatti.Location = New System.Drawing.Point(194, 51)
        Me.chkGiorniEsatti.Name = "chkGiorniEsatti"
        Me.chkGiorniEsatti.Size = New System.Drawing.Size(169, 18)
        Me.chkGiorniEsatti.TabIndex = 3
        Me.chkGiorniEsatti.Text = "Art. 62 prodotti alimentari"
        Me.chkGiorniEsatti.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Center
        Me.chkGiorniEsatti.UncheckedValue = False
        Me.chkGiorniEsatti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboModalità
        '
        Me.cboModalità.Feature = Nothing
        Me.cboModalità.Location = New System.Drawing.Point(162, 27)
        Me.cboModalità.Name = "cboModalità"
        Me.cboModalità.Size = New System.Drawing.Size(152, 21)
        Me.cboModalità.Sorted = True
        Me.cboModalità.TabIndex = 1
        Me.cboModalità.UpdateDataBase = True
        Me.cboModalità.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkInternet
        '
        Me.chkInternet.BackColor = System.Drawing.Color.Transparent
        Me.chkInternet.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkInternet.CheckedValue = True
        Me.chkInternet.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkInternet.Location = New System.Drawing.Point(9, 46)
        Me.chkInternet.Name = "chkInternet"
        Me.chkInternet.Size = New System.Drawing.Size(168, 23)
        Me.chkInternet.TabIndex = 2
        Me.chkInternet.Text = "Internet:"
        Me.chkInternet.UncheckedValue = False
        Me.chkInternet.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Modalità di pagamento:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Nome pagamento:"
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(162, 4)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(342, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PagamentoDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "PagamentoDataControl"
        Me.Size = New System.Drawing.Size(514, 409)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.gbNote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNote.ResumeLayout(False)
        Me.gbNote.PerformLayout()
        CType(Me.gbCondizioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCondizioni.ResumeLayout(False)
        Me.gbCondizioni.PerformLayout()
        CType(Me.gbRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRate.ResumeLayout(False)
        Me.gbRate.PerformLayout()
        CType(Me.gbPagamento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPagamento.ResumeLayout(False)
        Me.gbPagamento.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
