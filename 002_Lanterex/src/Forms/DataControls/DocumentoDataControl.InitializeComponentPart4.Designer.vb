Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports ComboBox = System.Windows.Forms.ComboBox
Imports Janus.Windows.EditControls
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.UI
Imports MultiColumnDataBoundCombo
Imports Lanterex.Data

Namespace Forms.DataControls
	Partial Public Class DocumentoDataControl
		Inherits DataControl

#Region " Codice generato da Progettazione Windows Form "

		<DebuggerStepThrough()> Private Sub InitializeComponentPart4()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentoDataControl))
            Dim cboPrezziDaListino_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboPrestazione_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboArticolo_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboLotto_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboColore_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboAgente_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboPagamento_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim cboIndirizzi_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboCausaleMagazzino_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboValuta_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboCausale_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
            'E' possibile modificarla usando Progettazione Windows Form.  
            'Non modificarla mediante l'editor del codice.
            Me.Label23.TabIndex = 70
            Me.Label23.Text = "CIN:"
            Me.editCIN.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
            Me.editCIN.ButtonText = "E"
            Me.editCIN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.editCIN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editCIN.Location = New System.Drawing.Point(191, 59)
            Me.editCIN.MaxLength = 1
            Me.editCIN.Name = "editCIN"
            Me.editCIN.Size = New System.Drawing.Size(40, 21)
            Me.editCIN.TabIndex = 5
            Me.editCIN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editCIN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label20
            '
            Me.Label20.BackColor = System.Drawing.Color.Transparent
            Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label20.Location = New System.Drawing.Point(8, 64)
            Me.Label20.Name = "Label20"
            Me.Label20.Size = New System.Drawing.Size(40, 17)
            Me.Label20.TabIndex = 69
            Me.Label20.Text = "C/C"
            '
            'editCC
            '
            Me.editCC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editCC.Location = New System.Drawing.Point(59, 59)
            Me.editCC.MaxLength = 20
            Me.editCC.Name = "editCC"
            Me.editCC.Size = New System.Drawing.Size(93, 21)
            Me.editCC.TabIndex = 4
            Me.editCC.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editCC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'editCAB
            '
            Me.editCAB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editCAB.Location = New System.Drawing.Point(155, 36)
            Me.editCAB.MaxLength = 10
            Me.editCAB.Name = "editCAB"
            Me.editCAB.Size = New System.Drawing.Size(45, 21)
            Me.editCAB.TabIndex = 2
            Me.editCAB.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editCAB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label22
            '
            Me.Label22.AutoSize = True
            Me.Label22.BackColor = System.Drawing.Color.Transparent
            Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label22.Location = New System.Drawing.Point(8, 39)
            Me.Label22.Name = "Label22"
            Me.Label22.Size = New System.Drawing.Size(33, 13)
            Me.Label22.TabIndex = 67
            Me.Label22.Text = "ABI:"
            '
            'Label24
            '
            Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.Label24.AutoSize = True
            Me.Label24.BackColor = System.Drawing.Color.Transparent
            Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label24.Location = New System.Drawing.Point(235, 63)
            Me.Label24.Name = "Label24"
            Me.Label24.Size = New System.Drawing.Size(35, 13)
            Me.Label24.TabIndex = 71
            Me.Label24.Text = "EUR:"
            '
            'editBanca
            '
            Me.editBanca.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Combo
            Me.editBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editBanca.Location = New System.Drawing.Point(59, 13)
            Me.editBanca.MaxLength = 60
            Me.editBanca.Name = "editBanca"
            Me.editBanca.Size = New System.Drawing.Size(232, 21)
            Me.editBanca.TabIndex = 0
            Me.editBanca.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editBanca.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label21
            '
            Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.Label21.AutoSize = True
            Me.Label21.BackColor = System.Drawing.Color.Transparent
            Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label21.Location = New System.Drawing.Point(118, 41)
            Me.Label21.Name = "Label21"
            Me.Label21.Size = New System.Drawing.Size(37, 13)
            Me.Label21.TabIndex = 68
            Me.Label21.Text = "CAB:"
            '
            'gbValidità
            '
            Me.gbValidità.BackColor = System.Drawing.Color.Transparent
            Me.gbValidità.Controls.Add(Me.cboValidità)
            Me.gbValidità.Controls.Add(Me.Label62)
            Me.gbValidità.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.gbValidità.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
            Me.gbValidità.Location = New System.Drawing.Point(318, 289)
            Me.gbValidità.Name = "gbValidità"
            Me.gbValidità.Size = New System.Drawing.Size(297, 36)
            Me.gbValidità.TabIndex = 4
            Me.gbValidità.Visible = False
            Me.gbValidità.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'cboValidità
            '
            Me.cboValidità.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
            Me.cboValidità.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            Me.cboValidità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboValidità.Location = New System.Drawing.Point(179, 12)
            Me.cboValidità.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Loose
            Me.cboValidità.Name = "cboValidità"
            Me.cboValidità.NullButtonText = "Nessuna"
            Me.cboValidità.ShowNullButton = True
            Me.cboValidità.ShowUpDown = True
            Me.cboValidità.Size = New System.Drawing.Size(112, 21)
            Me.cboValidità.TabIndex = 0
            Me.cboValidità.TodayButtonText = "Oggi"
            Me.cboValidità.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
            Me.cboValidità.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            '
            'Label62
            '
            Me.Label62.AutoSize = True
            Me.Label62.BackColor = System.Drawing.Color.Transparent
            Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label62.Location = New System.Drawing.Point(8, 15)
            Me.Label62.Name = "Label62"
            Me.Label62.Size = New System.Drawing.Size(150, 13)
            Me.Label62.TabIndex = 107
            Me.Label62.Text = "Preventivo valido fino al:"
            '
            'cboPrezziDaListino
            '
            Me.cboPrezziDaListino.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboPrezziDaListino.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            cboPrezziDaListino_DesignTimeLayout.LayoutString = resources.GetString("cboPrezziDaListino_DesignTimeLayout.LayoutString")
            Me.cboPrezziDaListino.DesignTimeLayout = cboPrezziDaListino_DesignTimeLayout
            Me.cboPrezziDaListino.Feature = Nothing
            Me.cboPrezziDaListino.GridEX = Nothing
            Me.cboPrezziDaListino.Location = New System.Drawing.Point(264, 154)
            Me.cboPrezziDaListino.Name = "cboPrezziDaListino"
            Me.cboPrezziDaListino.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
            Me.cboPrezziDaListino.ProcessUpDownArrowKeys = True
            Me.cboPrezziDaListino.SelectedIndex = -1
            Me.cboPrezziDaListino.SelectedItem = Nothing
            Me.cboPrezziDaListino.ShouldUpdateDataBase = True
            Me.cboPrezziDaListino.ShowBorders = False
            Me.cboPrezziDaListino.ShowEditButton = False
            Me.cboPrezziDaListino.Size = New System.Drawing.Size(85, 19)
            Me.cboPrezziDaListino.TabIndex = 150
            Me.cboPrezziDaListino.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboPrezziDaListino.Visible = False
            Me.cboPrezziDaListino.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboPrestazione
            '
            Me.cboPrestazione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboPrestazione.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            cboPrestazione_DesignTimeLayout.LayoutString = resources.GetString("cboPrestazione_DesignTimeLayout.LayoutString")
            Me.cboPrestazione.DesignTimeLayout = cboPrestazione_DesignTimeLayout
            Me.cboPrestazione.Feature = Nothing
            Me.cboPrestazione.GridEX = Nothing
            Me.cboPrestazione.Location = New System.Drawing.Point(518, 294)
            Me.cboPrestazione.Name = "cboPrestazione"
            Me.cboPrestazione.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
            Me.cboPrestazione.ProcessUpDownArrowKeys = True
            Me.cboPrestazione.SelectedIndex = -1
            Me.cboPrestazione.SelectedItem = Nothing
            Me.cboPrestazione.ShouldUpdateDataBase = True
            Me.cboPrestazione.ShowBorders = False
            Me.cboPrestazione.ShowEditButton = True
            Me.cboPrestazione.Size = New System.Drawing.Size(97, 19)
            Me.cboPrestazione.TabIndex = 149
            Me.cboPrestazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboPrestazione.Visible = False
            Me.cboPrestazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboArticolo
            '
            Me.cboArticolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboArticolo.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            cboArticolo_DesignTimeLayout.LayoutString = resources.GetString("cboArticolo_DesignTimeLayout.LayoutString")
            Me.cboArticolo.DesignTimeLayout = cboArticolo_DesignTimeLayout
            Me.cboArticolo.Feature = Nothing
            Me.cboArticolo.GridEX = Nothing
            Me.cboArticolo.Location = New System.Drawing.Point(526, 310)
            Me.cboArticolo.Name = "cboArticolo"
            Me.cboArticolo.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
            Me.cboArticolo.ProcessUpDownArrowKeys = True
            Me.cboArticolo.SelectedIndex = -1
            Me.cboArticolo.SelectedItem = Nothing
            Me.cboArticolo.ShouldUpdateDataBase = True
            Me.cboArticolo.ShowBorders = False
            Me.cboArticolo.ShowEditButton = True
            Me.cboArticolo.Size = New System.Drawing.Size(85, 19)
            Me.cboArticolo.TabIndex = 148
            Me.cboArticolo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboArticolo.Visible = False
            Me.cboArticolo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboLotto
            '
            Me.cboLotto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboLotto.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            cboLotto_DesignTimeLayout.LayoutString = resources.GetString("cboLotto_DesignTimeLayout.LayoutString")
            Me.cboLotto.DesignTimeLayout = cboLotto_DesignTimeLayout
            Me.cboLotto.Feature = Nothing
            Me.cboLotto.GridEX = Nothing
            Me.cboLotto.Location = New System.Drawing.Point(334, 310)
            Me.cboLotto.Name = "cboLotto"
            Me.cboLotto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
            Me.cboLotto.ProcessUpDownArrowKeys = True
            Me.cboLotto.SelectedIndex = -1
            Me.cboLotto.SelectedItem = Nothing
            Me.cboLotto.ShouldUpdateDataBase = True
            Me.cboLotto.ShowBorders = False
            Me.cboLotto.ShowEditButton = False
            Me.cboLotto.Size = New System.Drawing.Size(85, 19)
            Me.cboLotto.TabIndex = 147
            Me.cboLotto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboLotto.Visible = False
            Me.cboLotto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboColore
            '
            Me.cboColore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboColore.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            cboColore_DesignTimeLayout.LayoutString = resources.GetString("cboColore_DesignTimeLayout.LayoutString")
            Me.cboColore.DesignTimeLayout = cboColore_DesignTimeLayout
            Me.cboColore.Feature = Nothing
            Me.cboColore.GridEX = Nothing
            Me.cboColore.Location = New System.Drawing.Point(430, 310)
            Me.cboColore.Name = "cboColore"
            Me.cboColore.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
            Me.cboColore.ProcessUpDownArrowKeys = True
            Me.cboColore.SelectedIndex = -1
            Me.cboColore.SelectedItem = Nothing
            Me.cboColore.ShouldUpdateDataBase = True
            Me.cboColore.ShowBorders = False
            Me.cboColore.ShowEditButton = False
            Me.cboColore.Size = New System.Drawing.Size(85, 19)
            Me.cboColore.TabIndex = 146
            Me.cboColore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboColore.Visible = False
            Me.cboColore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'UiGroupBox5
            '
            Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox5.Controls.Add(Me.cboAgente)
            Me.UiGroupBox5.Controls.Add(Me.cboPagamento)
            Me.UiGroupBox5.Controls.Add(Me.Label8)
            Me.UiGroupBox5.Controls.Add(Me.cboIva)
            Me.UiGroupBox5.Controls.Add(Me.Label2)
            Me.UiGroupBox5.Controls.Add(Me.cboContatto)
            Me.UiGroupBox5.Controls.Add(Me.Label5)
            Me.UiGroupBox5.Controls.Add(Me.Label4)
            Me.UiGroupBox5.Controls.Add(Me.cboInizioScadenze)
            Me.UiGroupBox5.Controls.Add(Me.lblInizioScadenze)
            Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
            Me.UiGroupBox5.Location = New System.Drawing.Point(-2, 196)
            Me.UiGroupBox5.Name = "UiGroupBox5"
            Me.UiGroupBox5.Size = New System.Drawing.Size(312, 130)
            Me.UiGroupBox5.TabIndex = 1
            Me.UiGroupBox5.Text = "Condizioni e riferimenti"
            Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'cboAgente
            '
            cboAgente_DesignTimeLayout.LayoutString = resources.GetString("cboAgente_DesignTimeLayout.LayoutString")
            Me.cboAgente.DesignTimeLayout = cboAgente_DesignTimeLayout
            Me.cboAgente.Feature = Nothing
            Me.cboAgente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboAgente.GridEX = Nothing
            Me.cboAgente.Location = New System.Drawing.Point(96, 38)
            Me.cboAgente.Name = "cboAgente"
            Me.cboAgente.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboAgente.ProcessUpDownArrowKeys = True
            Me.cboAgente.SelectedIndex = -1
            Me.cboAgente.SelectedItem = Nothing
            Me.cboAgente.ShouldUpdateDataBase = True
            Me.cboAgente.ShowBorders = True
            Me.cboAgente.ShowEditButton = True
            Me.cboAgente.Size = New System.Drawing.Size(208, 21)
            Me.cboAgente.TabIndex = 1
            Me.cboAgente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboAgente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboPagamento
            '
            cboPagamento_DesignTimeLayout.LayoutString = resources.GetString("cboPagamento_DesignTimeLayout.LayoutString")
            Me.cboPagamento.DesignTimeLayout = cboPagamento_DesignTimeLayout
            Me.cboPagamento.Feature = Nothing
            Me.cboPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboPagamento.GridEX = Nothing
            Me.cboPagamento.Location = New System.Drawing.Point(96, 15)
            Me.cboPagamento.Name = "cboPagamento"
            Me.cboPagamento.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboPagamento.ProcessUpDownArrowKeys = True
            Me.cboPagamento.SelectedIndex = -1
            Me.cboPagamento.SelectedItem = Nothing
            Me.cboPagamento.ShouldUpdateDataBase = True
            Me.cboPagamento.ShowBorders = True
            Me.cboPagamento.ShowEditButton = True
            Me.cboPagamento.Size = New System.Drawing.Size(208, 21)
            Me.cboPagamento.TabIndex = 0
            Me.cboPagamento.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboPagamento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label8
            '
            Me.Label8.AutoSize = True
            Me.Label8.BackColor = System.Drawing.Color.Transparent
            Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label8.Location = New System.Drawing.Point(8, 87)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(33, 13)
            Me.Label8.TabIndex = 122
            Me.Label8.Text = "IVA:"
            '
            'cboIva
            '
            Me.cboIva.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboIva.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            UIComboBoxItem1.FormatStyle.Alpha = 0
            UIComboBoxItem1.IsSeparator = False
            UIComboBoxItem1.Text = "Inclusa"
            UIComboBoxItem1.Value = False
            UIComboBoxItem2.FormatStyle.Alpha = 0
            UIComboBoxItem2.IsSeparator = False
            UIComboBoxItem2.Text = "Esclusa"
            UIComboBoxItem2.Value = True
            Me.cboIva.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2})
            Me.cboIva.Location = New System.Drawing.Point(96, 84)
            Me.cboIva.Name = "cboIva"
            Me.cboIva.SelectedIndex = 0
            Me.cboIva.Size = New System.Drawing.Size(112, 21)
            Me.cboIva.TabIndex = 3
            Me.cboIva.Text = "Inclusa"
            Me.cboIva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label2
            '
            Me.Label2.AutoSize = True
            Me.Label2.BackColor = System.Drawing.Color.Transparent
            Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2.Location = New System.Drawing.Point(8, 64)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(61, 13)
            Me.Label2.TabIndex = 120
            Me.Label2.Text = "Contatto:"
            '
            'cboContatto
            '
            Me.cboContatto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboContatto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboContatto.Location = New System.Drawing.Point(96, 61)
            Me.cboContatto.Name = "cboContatto"
            Me.cboContatto.Size = New System.Drawing.Size(208, 21)
            Me.cboContatto.TabIndex = 2
            Me.cboContatto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label5
            '
            Me.Label5.BackColor = System.Drawing.Color.Transparent
            Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label5.Location = New System.Drawing.Point(8, 41)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(80, 16)
            Me.Label5.TabIndex = 118
            Me.Label5.Text = "Agente:"
            '
            'Label4
            '
            Me.Label4.BackColor = System.Drawing.Color.Transparent
            Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label4.Location = New System.Drawing.Point(8, 18)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(80, 17)
            Me.Label4.TabIndex = 0
            Me.Label4.Text = "Pagamento:"
            '
            'cboInizioScadenze
            '
            Me.cboInizioScadenze.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
            Me.cboInizioScadenze.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            Me.cboInizioScadenze.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboInizioScadenze.Location = New System.Drawing.Point(96, 107)
            Me.cboInizioScadenze.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Loose
            Me.cboInizioScadenze.Name = "cboInizioScadenze"
            Me.cboInizioScadenze.Nullable = True
            Me.cboInizioScadenze.NullButtonText = "Nessuna"
            Me.cboInizioScadenze.ReadOnly = True
            Me.cboInizioScadenze.ShowNullButton = True
            Me.cboInizioScadenze.ShowUpDown = True
            Me.cboInizioScadenze.Size = New System.Drawing.Size(112, 21)
            Me.cboInizioScadenze.TabIndex = 4
            Me.cboInizioScadenze.TodayButtonText = "Oggi"
            Me.cboInizioScadenze.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
            Me.cboInizioScadenze.Visible = False
            Me.cboInizioScadenze.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            '
            'lblInizioScadenze
            '
            Me.lblInizioScadenze.AutoSize = True
            Me.lblInizioScadenze.BackColor = System.Drawing.Color.Transparent
            Me.lblInizioScadenze.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lblInizioScadenze.Location = New System.Drawing.Point(8, 110)
            Me.lblInizioScadenze.Name = "lblInizioScadenze"
            Me.lblInizioScadenze.Size = New System.Drawing.Size(72, 13)
            Me.lblInizioScadenze.TabIndex = 124
            Me.lblInizioScadenze.Text = "Prima rata:"
            Me.lblInizioScadenze.Visible = False
            '
            'gbAnagrafica
            '
            Me.gbAnagrafica.BackColor = System.Drawing.Color.Transparent
            Me.gbAnagrafica.Controls.Add(Me.cboAnagrafica)
            Me.gbAnagrafica.Controls.Add(Me.lblIndirizzo)
            Me.gbAnagrafica.Controls.Add(Me.chkDestinazione)
            Me.gbAnagrafica.Controls.Add(Me.cboIndirizzi)
            Me.gbAnagrafica.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.gbAnagrafica.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
            Me.gbAnagrafica.Location = New System.Drawing.Point(318, -2)
            Me.gbAnagrafica.Name = "gbAnagrafica"
            Me.gbAnagrafica.Size = New System.Drawing.Size(294, 176)
            Me.gbAnagrafica.TabIndex = 2
            Me.gbAnagrafica.Text = "Cliente"
            Me.gbAnagrafica.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'cboAnagrafica
            '
            Me.cboAnagrafica.AllowEdit = True
            Me.cboAnagrafica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboAnagrafica.BackColor = System.Drawing.SystemColors.Control
            Me.cboAnagrafica.BindableValue = Nothing
            Me.cboAnagrafica.Feature = Nothing
            Me.cboAnagrafica.Location = New System.Drawing.Point(8, 16)
            Me.cboAnagrafica.Name = "cboAnagrafica"
            Me.cboAnagrafica.ReadOnly = False
            Me.cboAnagrafica.Size = New System.Drawing.Size(283, 80)
            Me.cboAnagrafica.TabIndex = 0
            '
            'lblIndirizzo
            '
            Me.lblIndirizzo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblIndirizzo.BackColor = System.Drawing.SystemColors.Info
            Me.lblIndirizzo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.lblIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lblIndirizzo.Location = New System.Drawing.Point(8, 137)
            Me.lblIndirizzo.Name = "lblIndirizzo"
            Me.lblIndirizzo.Size = New System.Drawing.Size(283, 36)
            Me.lblIndirizzo.TabIndex = 107
            '
            'chkDestinazione
            '
            Me.chkDestinazione.BackColor = System.Drawing.Color.Transparent
            Me.chkDestinazione.CheckedValue = True
            Me.chkDestinazione.CheckState = System.Windows.Forms.CheckState.Indeterminate
            Me.chkDestinazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkDestinazione.Location = New System.Drawing.Point(8, 99)
            Me.chkDestinazione.Name = "chkDestinazione"
            Me.chkDestinazione.Size = New System.Drawing.Size(144, 16)
            Me.chkDestinazione.TabIndex = 1
            Me.chkDestinazione.Text = "Destinazione diversa:"
            Me.chkDestinazione.UncheckedValue = False
            Me.chkDestinazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'cboIndirizzi
            '
            Me.cboIndirizzi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            cboIndirizzi_DesignTimeLayout.LayoutString = resources.GetString("cboIndirizzi_DesignTimeLayout.LayoutString")
            Me.cboIndirizzi.DesignTimeLayout = cboIndirizzi_DesignTimeLayout
            Me.cboIndirizzi.Feature = Nothing
            Me.cboIndirizzi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboIndirizzi.GridEX = Nothing
            Me.cboIndirizzi.Location = New System.Drawing.Point(8, 115)
            Me.cboIndirizzi.Name = "cboIndirizzi"
            Me.cboIndirizzi.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
            Me.cboIndirizzi.ProcessUpDownArrowKeys = True
            Me.cboIndirizzi.ReadOnly = True
            Me.cboIndirizzi.SelectedIndex = -1
            Me.cboIndirizzi.SelectedItem = Nothing
            Me.cboIndirizzi.ShouldUpdateDataBase = False
            Me.cboIndirizzi.ShowBorders = True
            Me.cboIndirizzi.ShowEditButton = False
            Me.cboIndirizzi.Size = New System.Drawing.Size(283, 21)
            Me.cboIndirizzi.TabIndex = 2
            Me.cboIndirizzi.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboIndirizzi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'UiGroupBox2
            '
            Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox2.Controls.Add(Me.Label1)
            Me.UiGroupBox2.Controls.Add(Me.cboCausaleMagazzino)
            Me.UiGroupBox2.Controls.Add(Me.Label46)
            Me.UiGroupBox2.Controls.Add(Me.Label45)
            Me.UiGroupBox2.Controls.Add(Me.editCambio)
            Me.UiGroupBox2.Controls.Add(Me.cboValuta)
            Me.UiGroupBox2.Controls.Add(Me.Label18)
            Me.UiGroupBox2.Controls.Add(Me.cboData)
            Me.UiGroupBox2.Controls.Add(Me.Label10)
            Me.UiGroupBox2.Controls.Add(Me.Label9)
            Me.UiGroupBox2.Controls.Add(Me.editNumDoc_Numero)
            Me.UiGroupBox2.Controls.Add(Me.editNumDoc_Testo)
            Me.UiGroupBox2.Controls.Add(Me.Label3)
            Me.UiGroupBox2.Controls.Add(Me.cboCausale)
            Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
            Me.UiGroupBox2.Location = New System.Drawing.Point(-2, 60)
            Me.UiGroupBox2.Name = "UiGroupBox2"
            Me.UiGroupBox2.Size = New System.Drawing.Size(312, 137)
            Me.UiGroupBox2.TabIndex = 0
            Me.UiGroupBox2.Text = "Dati generali"
            Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.BackColor = System.Drawing.Color.Transparent
            Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.Location = New System.Drawing.Point(7, 91)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(78, 13)
            Me.Label1.TabIndex = 114
            Me.Label1.Text = "Caus. mag.:"
            '
            'cboCausaleMagazzino
            '
            cboCausaleMagazzino_DesignTimeLayout.LayoutString = resources.GetString("cboCausaleMagazzino_DesignTimeLayout.LayoutString")
            Me.cboCausaleMagazzino.DesignTimeLayout = cboCausaleMagazzino_DesignTimeLayout
            Me.cboCausaleMagazzino.Feature = Nothing
            Me.cboCausaleMagazzino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboCausaleMagazzino.GridEX = Nothing
            Me.cboCausaleMagazzino.Location = New System.Drawing.Point(96, 88)
            Me.cboCausaleMagazzino.MaxLength = 40
            Me.cboCausaleMagazzino.Name = "cboCausaleMagazzino"
            Me.cboCausaleMagazzino.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboCausaleMagazzino.ProcessUpDownArrowKeys = True
            Me.cboCausaleMagazzino.SelectedIndex = -1
            Me.cboCausaleMagazzino.SelectedItem = Nothing
            Me.cboCausaleMagazzino.ShouldUpdateDataBase = True
            Me.cboCausaleMagazzino.ShowBorders = True
            Me.cboCausaleMagazzino.ShowEditButton = True
            Me.cboCausaleMagazzino.Size = New System.Drawing.Size(208, 21)
            Me.cboCausaleMagazzino.TabIndex = 4
            Me.cboCausaleMagazzino.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboCausaleMagazzino.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label46
            '
            Me.Label46.BackColor = System.Drawing.Color.Transparent
            Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label46.Location = New System.Drawing.Point(8, 114)
            Me.Label46.Name = "Label46"
            Me.Label46.Size = New System.Drawing.Size(80, 17)
            Me.Label46.TabIndex = 111
            Me.Label46.Text = "Valuta:"
            '
            'Label45
            '
            Me.Label45.AutoSize = True
            Me.Label45.BackColor = System.Drawing.Color.Transparent
            Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label45.Location = New System.Drawing.Point(211, 114)
            Me.Label45.Name = "Label45"
            Me.Label45.Size = New System.Drawing.Size(56, 13)
            Me.Label45.TabIndex = 110
            Me.Label45.Text = "Cambio:"
            '
            'editCambio
            '
            Me.editCambio.DecimalDigits = 2
            Me.editCambio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editCambio.Location = New System.Drawing.Point(267, 111)
            Me.editCambio.Name = "editCambio"
            Me.editCambio.Size = New System.Drawing.Size(37, 21)
            Me.editCambio.TabIndex = 6
            Me.editCambio.Text = "0,00"
            Me.editCambio.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editCambio.Value = CType(0, Decimal)
            Me.editCambio.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboValuta
            '
            cboValuta_DesignTimeLayout.LayoutString = resources.GetString("cboValuta_DesignTimeLayout.LayoutString")
            Me.cboValuta.DesignTimeLayout = cboValuta_DesignTimeLayout
            Me.cboValuta.Feature = Nothing
            Me.cboValuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboValuta.GridEX = Nothing
            Me.cboValuta.Location = New System.Drawing.Point(96, 111)
            Me.cboValuta.MaxLength = 40
            Me.cboValuta.Name = "cboValuta"
            Me.cboValuta.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
            Me.cboValuta.ProcessUpDownArrowKeys = True
            Me.cboValuta.SelectedIndex = -1
            Me.cboValuta.SelectedItem = Nothing
            Me.cboValuta.ShouldUpdateDataBase = True
            Me.cboValuta.ShowBorders = True
            Me.cboValuta.ShowEditButton = True
            Me.cboValuta.Size = New System.Drawing.Size(112, 21)
            Me.cboValuta.TabIndex = 5
            Me.cboValuta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboValuta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label18
            '
            Me.Label18.BackColor = System.Drawing.Color.Transparent
            Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label18.Location = New System.Drawing.Point(8, 45)
            Me.Label18.Name = "Label18"
            Me.Label18.Size = New System.Drawing.Size(80, 17)
            Me.Label18.TabIndex = 106
            Me.Label18.Text = "Data:"
            '
            'cboData
            '
            Me.cboData.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
            Me.cboData.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            Me.cboData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboData.Location = New System.Drawing.Point(96, 42)
            Me.cboData.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Loose
            Me.cboData.Name = "cboData"
            Me.cboData.NullButtonText = "Nessuna"
            Me.cboData.ShowUpDown = True
            Me.cboData.Size = New System.Drawing.Size(112, 21)
            Me.cboData.TabIndex = 2
            Me.cboData.TodayButtonText = "Oggi"
            Me.cboData.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
            Me.cboData.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            '
            'Label10
            '
            Me.Label10.AutoSize = True
            Me.Label10.BackColor = System.Drawing.Color.Transparent
            Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label10.Location = New System.Drawing.Point(153, 22)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(12, 13)
            Me.Label10.TabIndex = 103
            Me.Label10.Text = "/"
            '
            'Label9
            '
            Me.Label9.BackColor = System.Drawing.Color.Transparent
            Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label9.Location = New System.Drawing.Point(8, 22)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(83, 16)
            Me.Label9.TabIndex = 102
            Me.Label9.Text = "Numero:"
            '
            'editNumDoc_Numero
            '
            Me.editNumDoc_Numero.DecimalDigits = 0
            Me.editNumDoc_Numero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editNumDoc_Numero.Location = New System.Drawing.Point(96, 19)
            Me.editNumDoc_Numero.Name = "editNumDoc_Numero"
            Me.editNumDoc_Numero.Size = New System.Drawing.Size(57, 21)
            Me.editNumDoc_Numero.TabIndex = 0
            Me.editNumDoc_Numero.Text = "0"
            Me.editNumDoc_Numero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editNumDoc_Numero.Value = 0
            Me.editNumDoc_Numero.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int64
            Me.editNumDoc_Numero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'editNumDoc_Testo
            '
            Me.editNumDoc_Testo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editNumDoc_Testo.Location = New System.Drawing.Point(165, 19)
            Me.editNumDoc_Testo.MaxLength = 40
            Me.editNumDoc_Testo.Name = "editNumDoc_Testo"
            Me.editNumDoc_Testo.Size = New System.Drawing.Size(140, 21)
            Me.editNumDoc_Testo.TabIndex = 1
            Me.editNumDoc_Testo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editNumDoc_Testo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label3
            '
            Me.Label3.BackColor = System.Drawing.Color.Transparent
            Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label3.Location = New System.Drawing.Point(8, 68)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(86, 17)
            Me.Label3.TabIndex = 107
            Me.Label3.Text = "Causale doc:"
            '
            'cboCausale
            '
            cboCausale_DesignTimeLayout.LayoutString = resources.GetString("cboCausale_DesignTimeLayout.LayoutString")
            Me.cboCausale.DesignTimeLayout = cboCausale_DesignTimeLayout
            Me.cboCausale.Feature = Nothing
            Me.cboCausale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboCausale.GridEX = Nothing
            Me.cboCausale.Location = New System.Drawing.Point(96, 65)
            Me.cboCausale.MaxLength = 40
            Me.cboCausale.Name = "cboCausale"
            Me.cboCausale.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
            Me.cboCausale.ProcessUpDownArrowKeys = True
            Me.cboCausale.SelectedIndex = -1
            Me.cboCausale.SelectedItem = Nothing
            Me.cboCausale.ShouldUpdateDataBase = True
            Me.cboCausale.ShowBorders = True
            Me.cboCausale.ShowEditButton = True
            Me.cboCausale.Size = New System.Drawing.Size(208, 21)
            Me.cboCausale.TabIndex = 3
            Me.cboCausale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboCausale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'UiGroupBox4
            '
            Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox4.Controls.Add(Me.btnAnnullaFatturato)
            Me.UiGroupBox4.Controls.Add(Me.cboStato)
            Me.UiGroupBox4.Controls.Add(Me.cboTipo)
            Me.UiGroupBox4.Controls.Add(Me.Label7)
            Me.UiGroupBox4.Controls.Add(Me.Label6)
            Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
            Me.UiGroupBox4.Location = New System.Drawing.Point(-2, -2)
            Me.UiGroupBox4.Name = "UiGroupBox4"
            Me.UiGroupBox4.Size = New System.Drawing.Size(311, 64)
            Me.UiGroupBox4.TabIndex = 140
            Me.UiGroupBox4.Text = "Documento"
            Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'btnAnnullaFatturato
            '
            Me.btnAnnullaFatturato.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.btnAnnullaFatturato.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnAnnullaFatturato.Location = New System.Drawing.Point(228, 38)
            Me.btnAnnullaFatturato.Name = "btnAnnullaFatturato"
            Me.btnAnnullaFatturato.Size = New System.Drawing.Size(77, 21)
            Me.btnAnnullaFatturato.TabIndex = 112
            Me.btnAnnullaFatturato.Text = "'Emesso'"
            Me.btnAnnullaFatturato.ToolTipText = "ripristina stato 'Emesso' per questo documento"
            Me.btnAnnullaFatturato.Visible = False
            Me.btnAnnullaFatturato.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'cboStato
            '
            Me.cboStato.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboStato.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            UIComboBoxItem3.FormatStyle.Alpha = 0
            UIComboBoxItem3.IsSeparator = False
            UIComboBoxItem3.Text = "Accreditato"
            UIComboBoxItem3.Value = CType(9, Short)
            UIComboBoxItem4.FormatStyle.Alpha = 0
            UIComboBoxItem4.IsSeparator = False
            UIComboBoxItem4.Text = "Bozza"
            UIComboBoxItem4.Value = CType(1, Short)
            UIComboBoxItem5.FormatStyle.Alpha = 0
            UIComboBoxItem5.IsSeparator = False
            UIComboBoxItem5.Text = "Chiuso"
            UIComboBoxItem5.Value = CType(5, Short)
            UIComboBoxItem6.FormatStyle.Alpha = 0
            UIComboBoxItem6.IsSeparator = False
            UIComboBoxItem6.Text = "Emesso"
            UIComboBoxItem6.Value = CType(3, Short)
            UIComboBoxItem7.FormatStyle.Alpha = 0
            UIComboBoxItem7.IsSeparator = False
            UIComboBoxItem7.Text = "Evaso"
            UIComboBoxItem7.Value = CType(6, Short)
            UIComboBoxItem8.FormatStyle.Alpha = 0
            UIComboBoxItem8.IsSeparator = False
            UIComboBoxItem8.Text = "Fatturato"
            UIComboBoxItem8.Value = CType(2, Short)
            UIComboBoxItem9.FormatStyle.Alpha = 0
            UIComboBoxItem9.IsSeparator = False
            UIComboBoxItem9.Text = "Non fatturare"
            UIComboBoxItem9.Value = CType(10, Short)
            UIComboBoxItem10.FormatStyle.Alpha = 0
            UIComboBoxItem10.IsSeparator = False
            UIComboBoxItem10.Text = "Parzialmente evaso"
            UIComboBoxItem10.Value = CType(7, Short)
            UIComboBoxItem11.FormatStyle.Alpha = 0
            UIComboBoxItem11.IsSeparator = False
            UIComboBoxItem11.Text = "Scontato"
            UIComboBoxItem11.Value = CType(4, Short)
            Me.cboStato.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11})
            Me.cboStato.Location = New System.Drawing.Point(96, 38)
            Me.cboStato.Name = "cboStato"
            Me.cboStato.ReadOnly = True
            Me.cboStato.Size = New System.Drawing.Size(102, 21)
            Me.cboStato.Sorted = True
            Me.cboStato.TabIndex = 1
            Me.cboStato.TabStop = False
            Me.cboStato.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'cboTipo
            '
            Me.cboTipo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboTipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboTipo.Location = New System.Drawing.Point(96, 15)
            Me.cboTipo.Name = "cboTipo"
            Me.cboTipo.ReadOnly = True
            Me.cboTipo.Size = New System.Drawing.Size(208, 21)
            Me.cboTipo.Sorted = True
            Me.cboTipo.TabIndex = 0
            Me.cboTipo.TabStop = False
            Me.cboTipo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label7
            '
            Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
            Me.Label7.BackColor = System.Drawing.Color.Transparent
            Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label7.Location = New System.Drawing.Point(8, 41)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(89, 16)
            Me.Label7.TabIndex = 111
            Me.Label7.Text = "Stato:"
            '
            'Label6
            '
            Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
            Me.Label6.BackColor = System.Drawing.Color.Transparent
            Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label6.Location = New System.Drawing.Point(8, 18)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(101, 14)
            Me.Label6.TabIndex = 109
            Me.Label6.Text = "Tipo:"
            '
            'gbFatturaElettronica
            '
            Me.gbFatturaElettronica.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.gbFatturaElettronica.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
            Me.gbFatturaElettronica.Controls.Add(Me.UiGroupBox9)
            Me.gbFatturaElettronica.Controls.Add(Me.UiGroupBox13)
            Me.gbFatturaElettronica.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
            Me.gbFatturaElettronica.Location = New System.Drawing.Point(1, 29)
            Me.gbFatturaElettronica.Name = "gbFatturaElettronica"
            Me.gbFatturaElettronica.Size = New System.Drawing.Size(613, 335)
            Me.gbFatturaElettronica.TabIndex = 13
            Me.gbFatturaElettronica.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'UiGroupBox9
            '
            Me.UiGroupBox9.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox9.Controls.Add(Me.editXmlFileName)
            Me.UiGroupBox9.Controls.Add(Me.Label74)
            Me.UiGroupBox9.Controls.Add(Me.Label69)
            Me.UiGroupBox9.Controls.Add(Me.cboDataConsegnaSdi)
            Me.UiGroupBox9.Controls.Add(Me.editDescrizioneStatoSdi)
            Me.UiGroupBox9.Controls.Add(Me.Label68)
            Me.UiGroupBox9.Controls.Add(Me.Label70)
            Me.UiGroupBox9.Controls.Add(Me.cboStatoSdi)
            Me.UiGroupBox9.Controls.Add(Me.editIdentificativoSdi)
            Me.UiGroupBox9.Controls.Add(Me.Label71)
            Me.UiGroupBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox9.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
            Me.UiGroupBox9.Location = New System.Drawing.Point(2, 1)
            Me.UiGroupBox9.Name = "UiGroupBox9"
            Me.UiGroupBox9.Size = New System.Drawing.Size(616, 198)
            Me.UiGroupBox9.TabIndex = 0
            Me.UiGroupBox9.Text = "Sistema di interscambio (Sdi)"
            Me.UiGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'editXmlFileName
            '
            Me.editXmlFileName.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
            Me.editXmlFileName.ButtonText = "Apri"
            Me.editXmlFileName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.editXmlFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editXmlFileName.Location = New System.Drawing.Point(220, 73)
            Me.editXmlFileName.MaxLength = 20
            Me.editXmlFileName.Name = "editXmlFileName"
            Me.editXmlFileName.ReadOnly = True
            Me.editXmlFileName.Size = New System.Drawing.Size(296, 21)
            Me.editXmlFileName.TabIndex = 2
            Me.editXmlFileName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editXmlFileName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label74
            '
            Me.Label74.AutoSize = True
	End Sub

#End Region


	End Class

End Namespace
