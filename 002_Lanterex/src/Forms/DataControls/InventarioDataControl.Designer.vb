Namespace Forms.DataControls
Partial Class InventarioDataControl
    Inherits DataControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabInventari = New TabControlWithAutoFocus(Me.components)
        Me.tabGeneale = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnElabora = New Janus.Windows.EditControls.UIButton()
        Me.chkFiscale = New Janus.Windows.EditControls.UICheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboData = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.cboMagazzino = New Janus.Windows.EditControls.UIComboBox()
        Me.tabInventario = New Janus.Windows.UI.Tab.UITabPage()
        Me.lblNumeroArticoli = New System.Windows.Forms.Label()
        Me.edtTotale = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdInventario = New Lanterex.Forms.DataGridWithViews()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabInventari, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInventari.SuspendLayout()
        Me.tabGeneale.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        Me.tabInventario.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = CType(0, Janus.Windows.EditControls.FrameStyle)
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(520, 368)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = CType(2, Janus.Windows.UI.Dock.PanelVisualStyle)
        '
        'tabInventari
        '
        Me.tabInventari.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabInventari.Location = New System.Drawing.Point(0, 0)
        Me.tabInventari.Name = "tabInventari"
        Me.tabInventari.Size = New System.Drawing.Size(520, 368)
        Me.tabInventari.TabIndex = 3
        Me.tabInventari.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabGeneale, Me.tabInventario})
        Me.tabInventari.TabStop = False
        Me.tabInventari.VisualStyle = CType(1, Janus.Windows.UI.Tab.TabVisualStyle)
        '
        'tabGeneale
        '
        Me.tabGeneale.Controls.Add(Me.btnElabora)
        Me.tabGeneale.Controls.Add(Me.chkFiscale)
        Me.tabGeneale.Controls.Add(Me.Label4)
        Me.tabGeneale.Controls.Add(Me.Label2)
        Me.tabGeneale.Controls.Add(Me.Label7)
        Me.tabGeneale.Controls.Add(Me.Label18)
        Me.tabGeneale.Controls.Add(Me.cboData)
        Me.tabGeneale.Controls.Add(Me.editNome)
        Me.tabGeneale.Controls.Add(Me.cboTipo)
        Me.tabGeneale.Controls.Add(Me.UiGroupBox2)
        Me.tabGeneale.Controls.Add(Me.cboMagazzino)
        Me.tabGeneale.Location = New System.Drawing.Point(1, 21)
        Me.tabGeneale.Name = "tabGeneale"
        Me.tabGeneale.Size = New System.Drawing.Size(518, 346)
        Me.tabGeneale.TabStop = True
        Me.tabGeneale.Text = "&Generale"
        '
        'btnElabora
        '
        Me.btnElabora.Location = New System.Drawing.Point(100, 127)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(120, 24)
        Me.btnElabora.TabIndex = 5
        Me.btnElabora.Text = "&Elabora inventario"
        Me.btnElabora.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'chkFiscale
        '
        Me.chkFiscale.BackColor = System.Drawing.Color.Transparent
        Me.chkFiscale.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFiscale.Location = New System.Drawing.Point(8, 107)
        Me.chkFiscale.Name = "chkFiscale"
        Me.chkFiscale.Size = New System.Drawing.Size(106, 16)
        Me.chkFiscale.TabIndex = 4
        Me.chkFiscale.Text = "Fiscale:"
        Me.chkFiscale.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 16)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "Nome:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 16)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Valorizzato al:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 16)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "Magazzino:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 106
        Me.Label18.Text = "Data:"
        '
        'cboData
        '
        Me.cboData.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboData.DropDownCalendar.Name = ""
        Me.cboData.DropDownCalendar.VisualStyle = CType(2, Janus.Windows.CalendarCombo.VisualStyle)
        Me.cboData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboData.Location = New System.Drawing.Point(100, 15)
        Me.cboData.MaskedValidation = CType(1, Janus.Windows.CalendarCombo.MaskedValidation)
        Me.cboData.Name = "cboData"
        Me.cboData.NullButtonText = "Nessuna"
        Me.cboData.ShowUpDown = True
        Me.cboData.Size = New System.Drawing.Size(112, 21)
        Me.cboData.TabIndex = 0
        Me.cboData.TodayButtonText = "Oggi"
        Me.cboData.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboData.VisualStyle = CType(2, Janus.Windows.CalendarCombo.VisualStyle)
        '
        'editNome
        '
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(100, 84)
        Me.editNome.MaxLength = 50
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(412, 21)
        Me.editNome.TabIndex = 3
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = CType(2, Janus.Windows.GridEX.VisualStyle)
        '
        'cboTipo
        '
        Me.cboTipo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Costo medio"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Costo ultimo"
        UiComboBoxItem2.Value = CType(2, Short)
        Me.cboTipo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboTipo.Location = New System.Drawing.Point(100, 61)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(116, 21)
        Me.cboTipo.Sorted = True
        Me.cboTipo.TabIndex = 2
        Me.cboTipo.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.editNote)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.FrameStyle = CType(1, Janus.Windows.EditControls.FrameStyle)
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 160)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(509, 177)
        Me.UiGroupBox2.TabIndex = 6
        Me.UiGroupBox2.Text = "Note"
        Me.UiGroupBox2.VisualStyle = CType(2, Janus.Windows.UI.Dock.PanelVisualStyle)
        '
        'editNote
        '
        Me.editNote.AcceptsReturn = True
        Me.editNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.editNote.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Location = New System.Drawing.Point(10, 20)
        Me.editNote.Multiline = True
        Me.editNote.Name = "editNote"
        Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNote.Size = New System.Drawing.Size(499, 157)
        Me.editNote.TabIndex = 0
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = CType(2, Janus.Windows.GridEX.VisualStyle)
        '
        'cboMagazzino
        '
        Me.cboMagazzino.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboMagazzino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Bozza"
        UiComboBoxItem3.Value = CType(1, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Chiuso"
        UiComboBoxItem4.Value = CType(5, Short)
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Emesso"
        UiComboBoxItem5.Value = CType(3, Short)
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Evaso"
        UiComboBoxItem6.Value = CType(6, Short)
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Fatturato"
        UiComboBoxItem7.Value = CType(2, Short)
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Parzialmente evaso"
        UiComboBoxItem8.Value = CType(7, Short)
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "Scontato"
        UiComboBoxItem9.Value = CType(4, Short)
        Me.cboMagazzino.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9})
        Me.cboMagazzino.Location = New System.Drawing.Point(100, 38)
        Me.cboMagazzino.Name = "cboMagazzino"
        Me.cboMagazzino.Size = New System.Drawing.Size(156, 21)
        Me.cboMagazzino.Sorted = True
        Me.cboMagazzino.TabIndex = 1
        Me.cboMagazzino.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'tabInventario
        '
        Me.tabInventario.Controls.Add(Me.lblNumeroArticoli)
        Me.tabInventario.Controls.Add(Me.edtTotale)
        Me.tabInventario.Controls.Add(Me.Label1)
        Me.tabInventario.Controls.Add(Me.grdInventario)
        Me.tabInventario.Location = New System.Drawing.Point(1, 21)
        Me.tabInventario.Name = "tabInventario"
        Me.tabInventario.Size = New System.Drawing.Size(518, 346)
        Me.tabInventario.TabStop = True
        Me.tabInventario.Text = "&Inventario"
        '
        'lblNumeroArticoli
        '
        Me.lblNumeroArticoli.AutoSize = True
        Me.lblNumeroArticoli.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroArticoli.Location = New System.Drawing.Point(219, 8)
        Me.lblNumeroArticoli.Name = "lblNumeroArticoli"
        Me.lblNumeroArticoli.Size = New System.Drawing.Size(0, 13)
        Me.lblNumeroArticoli.TabIndex = 3
        '
        'edtTotale
        '
        Me.edtTotale.Location = New System.Drawing.Point(120, 5)
        Me.edtTotale.Name = "edtTotale"
        Me.edtTotale.ReadOnly = True
        Me.edtTotale.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.edtTotale.Size = New System.Drawing.Size(96, 21)
        Me.edtTotale.TabIndex = 1
        Me.edtTotale.Text = "0,00"
        Me.edtTotale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.edtTotale.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtTotale.VisualStyle = CType(2, Janus.Windows.GridEX.VisualStyle)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Totale inventario:"
        '
        'grdInventario
        '
        Me.grdInventario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdInventario.DataSource = Nothing
        Me.grdInventario.Location = New System.Drawing.Point(0, 32)
        Me.grdInventario.Name = "grdInventario"
        Me.grdInventario.ReadOnly = False
        Me.grdInventario.Size = New System.Drawing.Size(518, 313)
        Me.grdInventario.TabIndex = 0
        Me.grdInventario.ViewsTag = Nothing
        '
        'InventarioDataControl
        '
        Me.Controls.Add(Me.tabInventari)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "InventarioDataControl"
        Me.Size = New System.Drawing.Size(520, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabInventari, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInventari.ResumeLayout(False)
        Me.tabGeneale.ResumeLayout(False)
        Me.tabGeneale.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        Me.tabInventario.ResumeLayout(False)
        Me.tabInventario.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabInventari As TabControlWithAutoFocus
    Friend WithEvents tabGeneale As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabInventario As Janus.Windows.UI.Tab.UITabPage

    Friend WithEvents grdInventario As Lanterex.Forms.DataGridWithViews
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cboMagazzino As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboTipo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkFiscale As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnElabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtTotale As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblNumeroArticoli As System.Windows.Forms.Label
End Class
End Namespace
