Imports Lanterex.Forms

Namespace Forms.DataControls
Partial Public Class DocumentoDataControl
    Inherits DataControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentoDataControl))
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.editRitenutaSuImponibile.Location = New System.Drawing.Point(185, 15)
        Me.editRitenutaSuImponibile.Name = "editRitenutaSuImponibile"
        Me.editRitenutaSuImponibile.Size = New System.Drawing.Size(57, 21)
        Me.editRitenutaSuImponibile.TabIndex = 1
        Me.editRitenutaSuImponibile.Text = "100,00%"
        Me.editRitenutaSuImponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editRitenutaSuImponibile.Value = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.editRitenutaSuImponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblRitenuta
        '
        Me.lblRitenuta.BackColor = System.Drawing.Color.Transparent
        Me.lblRitenuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRitenuta.Location = New System.Drawing.Point(8, 18)
        Me.lblRitenuta.Name = "lblRitenuta"
        Me.lblRitenuta.Size = New System.Drawing.Size(83, 16)
        Me.lblRitenuta.TabIndex = 104
        Me.lblRitenuta.Text = "Ritenuta:"
        '
        'editRitenuta
        '
        Me.editRitenuta.DecimalDigits = 2
        Me.editRitenuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRitenuta.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editRitenuta.Location = New System.Drawing.Point(101, 15)
        Me.editRitenuta.Name = "editRitenuta"
        Me.editRitenuta.Size = New System.Drawing.Size(57, 21)
        Me.editRitenuta.TabIndex = 0
        Me.editRitenuta.Text = "0,00%"
        Me.editRitenuta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editRitenuta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editRitenuta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(391, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(158, 13)
        Me.Label40.TabIndex = 116
        Me.Label40.Text = "percentuale su imponibile:"
        '
        'gbSpedizione
        '
        Me.gbSpedizione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbSpedizione.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbSpedizione.Controls.Add(Me.UiGroupBox7)
        Me.gbSpedizione.Controls.Add(Me.UiGroupBox6)
        Me.gbSpedizione.Controls.Add(Me.gbAspettoBeni)
        Me.gbSpedizione.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbSpedizione.Location = New System.Drawing.Point(1, 29)
        Me.gbSpedizione.Name = "gbSpedizione"
        Me.gbSpedizione.Size = New System.Drawing.Size(613, 326)
        Me.gbSpedizione.TabIndex = 12
        Me.gbSpedizione.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox7.Controls.Add(Me.cboVettore)
        Me.UiGroupBox7.Controls.Add(Me.editOra)
        Me.UiGroupBox7.Controls.Add(Me.Label29)
        Me.UiGroupBox7.Controls.Add(Me.Label28)
        Me.UiGroupBox7.Controls.Add(Me.cboMezzo)
        Me.UiGroupBox7.Controls.Add(Me.Label27)
        Me.UiGroupBox7.Controls.Add(Me.cboPorto)
        Me.UiGroupBox7.Controls.Add(Me.Label26)
        Me.UiGroupBox7.Controls.Add(Me.Label16)
        Me.UiGroupBox7.Controls.Add(Me.cboInizioTrasporto)
        Me.UiGroupBox7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox7.FrameStyle = Janus.Windows.EditControls.FrameStyle.Single
        Me.UiGroupBox7.Location = New System.Drawing.Point(2, 89)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Size = New System.Drawing.Size(328, 112)
        Me.UiGroupBox7.TabIndex = 4
        Me.UiGroupBox7.Text = "Trasporto"
        Me.UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cboVettore
        '
        Me.cboVettore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GridEXLayout1.LayoutString = resources.GetString("cboVettore_DesignTimeLayout.LayoutString")
        Me.cboVettore.DesignTimeLayout = GridEXLayout1
        Me.cboVettore.Feature = Nothing
        Me.cboVettore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVettore.GridEX = Nothing
        Me.cboVettore.Location = New System.Drawing.Point(98, 84)
        Me.cboVettore.Name = "cboVettore"
        Me.cboVettore.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
        Me.cboVettore.ProcessUpDownArrowKeys = True
        Me.cboVettore.SelectedIndex = -1
        Me.cboVettore.SelectedItem = Nothing
        Me.cboVettore.ShouldUpdateDataBase = True
        Me.cboVettore.ShowBorders = True
        Me.cboVettore.ShowEditButton = True
        Me.cboVettore.Size = New System.Drawing.Size(217, 21)
        Me.cboVettore.TabIndex = 4
        Me.cboVettore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVettore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editOra
        '
        Me.editOra.CustomFormat = "HH:mm"
        Me.editOra.DateFormat = Janus.Windows.CalendarCombo.DateFormat.HHmm
        Me.editOra.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.editOra.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.editOra.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editOra.Location = New System.Drawing.Point(259, 15)
        Me.editOra.MinuteIncrement = 1
        Me.editOra.Name = "editOra"
        Me.editOra.NullButtonText = "Nessuna"
        Me.editOra.ShowDropDown = False
        Me.editOra.ShowNullButton = True
        Me.editOra.ShowUpDown = True
        Me.editOra.Size = New System.Drawing.Size(58, 21)
        Me.editOra.TabIndex = 1
        Me.editOra.TodayButtonText = "Oggi"
        Me.editOra.Value = New Date(2005, 7, 28, 10, 0, 0, 0)
        Me.editOra.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(221, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 17)
        Me.Label29.TabIndex = 121
        Me.Label29.Text = "Ora:"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 87)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 16)
        Me.Label28.TabIndex = 119
        Me.Label28.Text = "Vettore:"
        '
        'cboMezzo
        '
        Me.cboMezzo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboMezzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Destinatario"
        UIComboBoxItem4.Value = CType(2, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Mittente"
        UIComboBoxItem5.Value = CType(1, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Vettore"
        UIComboBoxItem6.Value = CType(3, Short)
        Me.cboMezzo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6})
        Me.cboMezzo.Location = New System.Drawing.Point(98, 61)
        Me.cboMezzo.Name = "cboMezzo"
        Me.cboMezzo.Size = New System.Drawing.Size(112, 21)
        Me.cboMezzo.Sorted = True
        Me.cboMezzo.TabIndex = 3
        Me.cboMezzo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 16)
        Me.Label27.TabIndex = 116
        Me.Label27.Text = "Trasporto:"
        '
        'cboPorto
        '
        Me.cboPorto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPorto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Assegnato"
        UIComboBoxItem7.Value = CType(2, Short)
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Franco"
        UIComboBoxItem8.Value = CType(1, Short)
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Franco con addebito"
        UIComboBoxItem9.Value = CType(3, Short)
        Me.cboPorto.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9})
        Me.cboPorto.Location = New System.Drawing.Point(98, 38)
        Me.cboPorto.Name = "cboPorto"
        Me.cboPorto.Size = New System.Drawing.Size(112, 21)
        Me.cboPorto.Sorted = True
        Me.cboPorto.TabIndex = 2
        Me.cboPorto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 41)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 16)
        Me.Label26.TabIndex = 114
        Me.Label26.Text = "Porto:"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 17)
        Me.Label16.TabIndex = 108
        Me.Label16.Text = "Inizio:"
        '
        'cboInizioTrasporto
        '
        Me.cboInizioTrasporto.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboInizioTrasporto.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboInizioTrasporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInizioTrasporto.Location = New System.Drawing.Point(99, 15)
        Me.cboInizioTrasporto.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Date
        Me.cboInizioTrasporto.Name = "cboInizioTrasporto"
        Me.cboInizioTrasporto.NullButtonText = "Nessuna"
        Me.cboInizioTrasporto.ShowNullButton = True
        Me.cboInizioTrasporto.ShowUpDown = True
        Me.cboInizioTrasporto.Size = New System.Drawing.Size(112, 21)
        Me.cboInizioTrasporto.TabIndex = 0
        Me.cboInizioTrasporto.TodayButtonText = "Oggi"
        Me.cboInizioTrasporto.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboInizioTrasporto.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox6.Controls.Add(Me.editPatente)
        Me.UiGroupBox6.Controls.Add(Me.Label15)
        Me.UiGroupBox6.Controls.Add(Me.editAutista)
        Me.UiGroupBox6.Controls.Add(Me.Label19)
        Me.UiGroupBox6.Controls.Add(Me.editTarga)
        Me.UiGroupBox6.Controls.Add(Me.Label17)
        Me.UiGroupBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox6.FrameStyle = Janus.Windows.EditControls.FrameStyle.Single
        Me.UiGroupBox6.Location = New System.Drawing.Point(2, 205)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Size = New System.Drawing.Size(328, 88)
        Me.UiGroupBox6.TabIndex = 5
        Me.UiGroupBox6.Text = "Autista e mezzo di trasporto"
        Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'editPatente
        '
        Me.editPatente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPatente.Location = New System.Drawing.Point(99, 38)
        Me.editPatente.MaxLength = 40
        Me.editPatente.Name = "editPatente"
        Me.editPatente.Size = New System.Drawing.Size(218, 21)
        Me.editPatente.TabIndex = 1
        Me.editPatente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPatente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 109
        Me.Label15.Text = "Patente n°:"
        '
        'editAutista
        '
        Me.editAutista.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAutista.Location = New System.Drawing.Point(99, 15)
        Me.editAutista.MaxLength = 60
        Me.editAutista.Name = "editAutista"
        Me.editAutista.Size = New System.Drawing.Size(218, 21)
        Me.editAutista.TabIndex = 0
        Me.editAutista.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAutista.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 104
        Me.Label19.Text = "Nome:"
        '
        'editTarga
        '
        Me.editTarga.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTarga.Location = New System.Drawing.Point(99, 61)
        Me.editTarga.MaxLength = 20
        Me.editTarga.Name = "editTarga"
        Me.editTarga.Size = New System.Drawing.Size(133, 21)
        Me.editTarga.TabIndex = 2
        Me.editTarga.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editTarga.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 13)
        Me.Label17.TabIndex = 106
        Me.Label17.Text = "Targa:"
        '
        'gbAspettoBeni
        '
        Me.gbAspettoBeni.BackColor = System.Drawing.Color.Transparent
        Me.gbAspettoBeni.Controls.Add(Me.editAspetto)
        Me.gbAspettoBeni.Controls.Add(Me.Label14)
        Me.gbAspettoBeni.Controls.Add(Me.Label13)
        Me.gbAspettoBeni.Controls.Add(Me.editUM)
        Me.gbAspettoBeni.Controls.Add(Me.Label12)
        Me.gbAspettoBeni.Controls.Add(Me.editPeso)
        Me.gbAspettoBeni.Controls.Add(Me.Label11)
        Me.gbAspettoBeni.Controls.Add(Me.editColli)
        Me.gbAspettoBeni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAspettoBeni.FrameStyle = Janus.Windows.EditControls.FrameStyle.Single
        Me.gbAspettoBeni.Location = New System.Drawing.Point(2, 1)
        Me.gbAspettoBeni.Name = "gbAspettoBeni"
        Me.gbAspettoBeni.Size = New System.Drawing.Size(328, 88)
        Me.gbAspettoBeni.TabIndex = 3
        Me.gbAspettoBeni.Text = "Aspetto dei beni"
        Me.gbAspettoBeni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'editAspetto
        '
        Me.editAspetto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAspetto.Location = New System.Drawing.Point(99, 61)
        Me.editAspetto.MaxLength = 40
        Me.editAspetto.Name = "editAspetto"
        Me.editAspetto.Size = New System.Drawing.Size(218, 21)
        Me.editAspetto.TabIndex = 3
        Me.editAspetto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAspetto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "Aspetto beni:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(156, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 13)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "Unità di misura:"
        '
        'editUM
        '
        Me.editUM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUM.Location = New System.Drawing.Point(259, 38)
        Me.editUM.MaxLength = 15
        Me.editUM.Name = "editUM"
        Me.editUM.Size = New System.Drawing.Size(58, 21)
        Me.editUM.TabIndex = 2
        Me.editUM.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editUM.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "Peso:"
        '
        'editPeso
        '
        Me.editPeso.DecimalDigits = 2
        Me.editPeso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPeso.Location = New System.Drawing.Point(99, 38)
        Me.editPeso.Name = "editPeso"
        Me.editPeso.Size = New System.Drawing.Size(57, 21)
        Me.editPeso.TabIndex = 1
        Me.editPeso.Text = "0,00"
        Me.editPeso.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPeso.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editPeso.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Colli:"
        '
        'editColli
        '
        Me.editColli.DecimalDigits = 0
        Me.editColli.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editColli.Location = New System.Drawing.Point(99, 15)
        Me.editColli.Name = "editColli"
        Me.editColli.Size = New System.Drawing.Size(57, 21)
        Me.editColli.TabIndex = 0
        Me.editColli.Text = "0"
        Me.editColli.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editColli.Value = 0
        Me.editColli.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editColli.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'gbTotali
        '
        Me.gbTotali.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbTotali.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gbTotali.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbTotali.Controls.Add(Me.editBonusFiscaleImporto)
        Me.gbTotali.Controls.Add(Me.Label76)
        Me.gbTotali.Controls.Add(Me.editTotaleSplitPayment)
        Me.gbTotali.Controls.Add(Me.Label67)
        Me.gbTotali.Controls.Add(Me.editTotaleCassaPrevidenziale)
        Me.gbTotali.Controls.Add(Me.Label39)
        Me.gbTotali.Controls.Add(Me.editIVA1ImponibileLordo)
        Me.gbTotali.Controls.Add(Me.editIVA4ImponibileLordo)
        Me.gbTotali.Controls.Add(Me.editIVA3ImponibileLordo)
        Me.gbTotali.Controls.Add(Me.editIVA2ImponibileLordo)
        Me.gbTotali.Controls.Add(Me.Label54)
        Me.gbTotali.Controls.Add(Me.lblIVA4)
        Me.gbTotali.Controls.Add(Me.editIVA4Imposta)
        Me.gbTotali.Controls.Add(Me.editIVA4Aliquota)
        Me.gbTotali.Controls.Add(Me.editIVA4Imponibile)
        Me.gbTotali.Controls.Add(Me.lblIVA3)
        Me.gbTotali.Controls.Add(Me.editIVA3Imposta)
        Me.gbTotali.Controls.Add(Me.editIVA3Aliquota)
        Me.gbTotali.Controls.Add(Me.editIVA3Imponibile)
        Me.gbTotali.Controls.Add(Me.lblIVA2)
        Me.gbTotali.Controls.Add(Me.editIVA2Imposta)
        Me.gbTotali.Controls.Add(Me.editIVA2Aliquota)
        Me.gbTotali.Controls.Add(Me.editIVA2Imponibile)
        Me.gbTotali.Controls.Add(Me.lblIVA1)
        Me.gbTotali.Controls.Add(Me.editIVA1Imposta)
        Me.gbTotali.Controls.Add(Me.editIVA1Aliquota)
        Me.gbTotali.Controls.Add(Me.Label42)
        Me.gbTotali.Controls.Add(Me.Label47)
        Me.gbTotali.Controls.Add(Me.Label48)
        Me.gbTotali.Controls.Add(Me.editIVA1Imponibile)
        Me.gbTotali.Controls.Add(Me.lblAlert)
        Me.gbTotali.Controls.Add(Me.editTotaleSpese)
        Me.gbTotali.Controls.Add(Me.Label49)
        Me.gbTotali.Controls.Add(Me.editSpeseNonEsenti)
        Me.gbTotali.Controls.Add(Me.Label44)
        Me.gbTotali.Controls.Add(Me.editSpeseEsenti)
        Me.gbTotali.Controls.Add(Me.Label61)
        Me.gbTotali.Controls.Add(Me.editNettoPagare)
        Me.gbTotali.Controls.Add(Me.Label50)
        Me.gbTotali.Controls.Add(Me.editTotaleEnasarco)
        Me.gbTotali.Controls.Add(Me.editTotaleRitenuta)
        Me.gbTotali.Controls.Add(Me.Label57)
        Me.gbTotali.Controls.Add(Me.Label58)
        Me.gbTotali.Controls.Add(Me.Label59)
        Me.gbTotali.Controls.Add(Me.editTotaleFattura)
        Me.gbTotali.Controls.Add(Me.Label60)
        Me.gbTotali.Controls.Add(Me.editAbbuoni)
        Me.gbTotali.Controls.Add(Me.editTotaleIVA)
        Me.gbTotali.Controls.Add(Me.Label56)
        Me.gbTotali.Controls.Add(Me.editEsenteIVA)
        Me.gbTotali.Controls.Add(Me.editImponibile)
        Me.gbTotali.Controls.Add(Me.Label51)
        Me.gbTotali.Controls.Add(Me.Label53)
        Me.gbTotali.Controls.Add(Me.Label55)
        Me.gbTotali.Controls.Add(Me.editMerceScontata)
        Me.gbTotali.Controls.Add(Me.Label52)
        Me.gbTotali.Controls.Add(Me.editMerce)
        Me.gbTotali.Controls.Add(Me.editIVA1)
        Me.gbTotali.Controls.Add(Me.editIVA4)
        Me.gbTotali.Controls.Add(Me.editIVA3)
        Me.gbTotali.Controls.Add(Me.editIVA2)
        Me.gbTotali.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTotali.FrameStyle = Janus.Windows.EditControls.FrameStyle.Single
        Me.gbTotali.Location = New System.Drawing.Point(1, 29)
        Me.gbTotali.Name = "gbTotali"
        Me.gbTotali.Size = New System.Drawing.Size(613, 326)
        Me.gbTotali.TabIndex = 8
        Me.gbTotali.Text = "Totali"
        Me.gbTotali.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'editBonusFiscaleImporto
        '
        Me.editBonusFiscaleImporto.DecimalDigits = 2
        Me.editBonusFiscaleImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBonusFiscaleImporto.ForeColor = System.Drawing.Color.Red
        Me.editBonusFiscaleImporto.Location = New System.Drawing.Point(340, 282)
        Me.editBonusFiscaleImporto.Name = "editBonusFiscaleImporto"
        Me.editBonusFiscaleImporto.ReadOnly = True
        Me.editBonusFiscaleImporto.Size = New System.Drawing.Size(88, 21)
        Me.editBonusFiscaleImporto.TabIndex = 177
        Me.editBonusFiscaleImporto.TabStop = False
        Me.editBonusFiscaleImporto.Text = "0,00"
        Me.editBonusFiscaleImporto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editBonusFiscaleImporto.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editBonusFiscaleImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(220, 285)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(87, 13)
        Me.Label76.TabIndex = 178
        Me.Label76.Text = "Bonus fiscale:"
        '
        'editTotaleSplitPayment
        '
        Me.editTotaleSplitPayment.DecimalDigits = 2
        Me.editTotaleSplitPayment.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleSplitPayment.ForeColor = System.Drawing.Color.Red
        Me.editTotaleSplitPayment.Location = New System.Drawing.Point(340, 259)
        Me.editTotaleSplitPayment.Name = "editTotaleSplitPayment"
        Me.editTotaleSplitPayment.ReadOnly = True
        Me.editTotaleSplitPayment.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleSplitPayment.TabIndex = 13
        Me.editTotaleSplitPayment.TabStop = False
        Me.editTotaleSplitPayment.Text = "0,00"
        Me.editTotaleSplitPayment.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleSplitPayment.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleSplitPayment.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(220, 262)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(91, 13)
        Me.Label67.TabIndex = 176
        Me.Label67.Text = "Split Payment:"
        '
        'editTotaleCassaPrevidenziale
        '
        Me.editTotaleCassaPrevidenziale.DecimalDigits = 2
        Me.editTotaleCassaPrevidenziale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleCassaPrevidenziale.ForeColor = System.Drawing.Color.Red
        Me.editTotaleCassaPrevidenziale.Location = New System.Drawing.Point(340, 236)
        Me.editTotaleCassaPrevidenziale.Name = "editTotaleCassaPrevidenziale"
        Me.editTotaleCassaPrevidenziale.ReadOnly = True
        Me.editTotaleCassaPrevidenziale.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleCassaPrevidenziale.TabIndex = 12
        Me.editTotaleCassaPrevidenziale.TabStop = False
        Me.editTotaleCassaPrevidenziale.Text = "0,00"
        Me.editTotaleCassaPrevidenziale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleCassaPrevidenziale.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleCassaPrevidenziale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(220, 239)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 16)
        Me.Label39.TabIndex = 174
        Me.Label39.Text = "Cassa prev.:"
        '
        'editIVA1ImponibileLordo
        '
        Me.editIVA1ImponibileLordo.DecimalDigits = 2
        Me.editIVA1ImponibileLordo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA1ImponibileLordo.Location = New System.Drawing.Point(120, 36)
        Me.editIVA1ImponibileLordo.Name = "editIVA1ImponibileLordo"
        Me.editIVA1ImponibileLordo.ReadOnly = True
        Me.editIVA1ImponibileLordo.Size = New System.Drawing.Size(88, 21)
        Me.editIVA1ImponibileLordo.TabIndex = 168
        Me.editIVA1ImponibileLordo.TabStop = False
        Me.editIVA1ImponibileLordo.Text = "0,00"
        Me.editIVA1ImponibileLordo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA1ImponibileLordo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA1ImponibileLordo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA4ImponibileLordo
        '
        Me.editIVA4ImponibileLordo.DecimalDigits = 2
        Me.editIVA4ImponibileLordo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA4ImponibileLordo.Location = New System.Drawing.Point(450, 36)
        Me.editIVA4ImponibileLordo.Name = "editIVA4ImponibileLordo"
        Me.editIVA4ImponibileLordo.ReadOnly = True
        Me.editIVA4ImponibileLordo.Size = New System.Drawing.Size(88, 21)
        Me.editIVA4ImponibileLordo.TabIndex = 156
        Me.editIVA4ImponibileLordo.TabStop = False
        Me.editIVA4ImponibileLordo.Text = "0,00"
        Me.editIVA4ImponibileLordo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA4ImponibileLordo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA4ImponibileLordo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA3ImponibileLordo
        '
        Me.editIVA3ImponibileLordo.DecimalDigits = 2
        Me.editIVA3ImponibileLordo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA3ImponibileLordo.Location = New System.Drawing.Point(340, 36)
        Me.editIVA3ImponibileLordo.Name = "editIVA3ImponibileLordo"
        Me.editIVA3ImponibileLordo.ReadOnly = True
        Me.editIVA3ImponibileLordo.Size = New System.Drawing.Size(88, 21)
        Me.editIVA3ImponibileLordo.TabIndex = 152
        Me.editIVA3ImponibileLordo.TabStop = False
        Me.editIVA3ImponibileLordo.Text = "0,00"
        Me.editIVA3ImponibileLordo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA3ImponibileLordo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA3ImponibileLordo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA2ImponibileLordo
        '
        Me.editIVA2ImponibileLordo.DecimalDigits = 2
        Me.editIVA2ImponibileLordo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA2ImponibileLordo.Location = New System.Drawing.Point(230, 36)
        Me.editIVA2ImponibileLordo.Name = "editIVA2ImponibileLordo"
        Me.editIVA2ImponibileLordo.ReadOnly = True
        Me.editIVA2ImponibileLordo.Size = New System.Drawing.Size(88, 21)
        Me.editIVA2ImponibileLordo.TabIndex = 148
        Me.editIVA2ImponibileLordo.TabStop = False
        Me.editIVA2ImponibileLordo.Text = "0,00"
        Me.editIVA2ImponibileLordo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA2ImponibileLordo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA2ImponibileLordo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 39)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(105, 13)
        Me.Label54.TabIndex = 167
        Me.Label54.Text = "Imponibile lordo:"
        '
        'lblIVA4
        '
        Me.lblIVA4.BackColor = System.Drawing.Color.Transparent
        Me.lblIVA4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIVA4.Location = New System.Drawing.Point(450, 18)
        Me.lblIVA4.Name = "lblIVA4"
        Me.lblIVA4.Size = New System.Drawing.Size(88, 17)
        Me.lblIVA4.TabIndex = 166
        Me.lblIVA4.Text = "IVA 4"
        '
        'editIVA4Imposta
        '
        Me.editIVA4Imposta.DecimalDigits = 2
        Me.editIVA4Imposta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA4Imposta.Location = New System.Drawing.Point(450, 105)
        Me.editIVA4Imposta.Name = "editIVA4Imposta"
        Me.editIVA4Imposta.ReadOnly = True
        Me.editIVA4Imposta.Size = New System.Drawing.Size(88, 21)
        Me.editIVA4Imposta.TabIndex = 159
        Me.editIVA4Imposta.TabStop = False
        Me.editIVA4Imposta.Text = "0,00"
        Me.editIVA4Imposta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA4Imposta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA4Imposta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA4Aliquota
        '
        Me.editIVA4Aliquota.DecimalDigits = 2
        Me.editIVA4Aliquota.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA4Aliquota.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editIVA4Aliquota.Location = New System.Drawing.Point(450, 82)
        Me.editIVA4Aliquota.Name = "editIVA4Aliquota"
        Me.editIVA4Aliquota.ReadOnly = True
        Me.editIVA4Aliquota.Size = New System.Drawing.Size(88, 21)
        Me.editIVA4Aliquota.TabIndex = 158
        Me.editIVA4Aliquota.TabStop = False
        Me.editIVA4Aliquota.Text = "0,00%"
        Me.editIVA4Aliquota.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA4Aliquota.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA4Aliquota.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA4Imponibile
        '
        Me.editIVA4Imponibile.DecimalDigits = 2
        Me.editIVA4Imponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA4Imponibile.Location = New System.Drawing.Point(450, 59)
        Me.editIVA4Imponibile.Name = "editIVA4Imponibile"
        Me.editIVA4Imponibile.ReadOnly = True
        Me.editIVA4Imponibile.Size = New System.Drawing.Size(88, 21)
        Me.editIVA4Imponibile.TabIndex = 157
        Me.editIVA4Imponibile.TabStop = False
        Me.editIVA4Imponibile.Text = "0,00"
        Me.editIVA4Imponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA4Imponibile.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA4Imponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblIVA3
        '
        Me.lblIVA3.BackColor = System.Drawing.Color.Transparent
        Me.lblIVA3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIVA3.Location = New System.Drawing.Point(340, 18)
        Me.lblIVA3.Name = "lblIVA3"
        Me.lblIVA3.Size = New System.Drawing.Size(88, 17)
        Me.lblIVA3.TabIndex = 165
        Me.lblIVA3.Text = "IVA 3"
        '
        'editIVA3Imposta
        '
        Me.editIVA3Imposta.DecimalDigits = 2
        Me.editIVA3Imposta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA3Imposta.Location = New System.Drawing.Point(340, 105)
        Me.editIVA3Imposta.Name = "editIVA3Imposta"
        Me.editIVA3Imposta.ReadOnly = True
        Me.editIVA3Imposta.Size = New System.Drawing.Size(88, 21)
        Me.editIVA3Imposta.TabIndex = 155
        Me.editIVA3Imposta.TabStop = False
        Me.editIVA3Imposta.Text = "0,00"
        Me.editIVA3Imposta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA3Imposta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA3Imposta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA3Aliquota
        '
        Me.editIVA3Aliquota.DecimalDigits = 2
        Me.editIVA3Aliquota.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA3Aliquota.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editIVA3Aliquota.Location = New System.Drawing.Point(340, 82)
        Me.editIVA3Aliquota.Name = "editIVA3Aliquota"
        Me.editIVA3Aliquota.ReadOnly = True
        Me.editIVA3Aliquota.Size = New System.Drawing.Size(88, 21)
        Me.editIVA3Aliquota.TabIndex = 154
        Me.editIVA3Aliquota.TabStop = False
        Me.editIVA3Aliquota.Text = "0,00%"
        Me.editIVA3Aliquota.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA3Aliquota.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA3Aliquota.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA3Imponibile
        '
        Me.editIVA3Imponibile.DecimalDigits = 2
        Me.editIVA3Imponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA3Imponibile.Location = New System.Drawing.Point(340, 59)
        Me.editIVA3Imponibile.Name = "editIVA3Imponibile"
        Me.editIVA3Imponibile.ReadOnly = True
        Me.editIVA3Imponibile.Size = New System.Drawing.Size(88, 21)
        Me.editIVA3Imponibile.TabIndex = 153
        Me.editIVA3Imponibile.TabStop = False
        Me.editIVA3Imponibile.Text = "0,00"
        Me.editIVA3Imponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA3Imponibile.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA3Imponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblIVA2
        '
        Me.lblIVA2.BackColor = System.Drawing.Color.Transparent
        Me.lblIVA2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIVA2.Location = New System.Drawing.Point(230, 18)
        Me.lblIVA2.Name = "lblIVA2"
        Me.lblIVA2.Size = New System.Drawing.Size(88, 17)
        Me.lblIVA2.TabIndex = 164
        Me.lblIVA2.Text = "IVA 2"
        '
        'editIVA2Imposta
        '
        Me.editIVA2Imposta.DecimalDigits = 2
        Me.editIVA2Imposta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA2Imposta.Location = New System.Drawing.Point(230, 105)
        Me.editIVA2Imposta.Name = "editIVA2Imposta"
        Me.editIVA2Imposta.ReadOnly = True
        Me.editIVA2Imposta.Size = New System.Drawing.Size(88, 21)
        Me.editIVA2Imposta.TabIndex = 151
        Me.editIVA2Imposta.TabStop = False
        Me.editIVA2Imposta.Text = "0,00"
        Me.editIVA2Imposta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA2Imposta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA2Imposta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA2Aliquota
        '
        Me.editIVA2Aliquota.DecimalDigits = 2
        Me.editIVA2Aliquota.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA2Aliquota.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editIVA2Aliquota.Location = New System.Drawing.Point(230, 82)
        Me.editIVA2Aliquota.Name = "editIVA2Aliquota"
        Me.editIVA2Aliquota.ReadOnly = True
        Me.editIVA2Aliquota.Size = New System.Drawing.Size(88, 21)
        Me.editIVA2Aliquota.TabIndex = 150
        Me.editIVA2Aliquota.TabStop = False
        Me.editIVA2Aliquota.Text = "0,00%"
        Me.editIVA2Aliquota.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA2Aliquota.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA2Aliquota.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIVA2Imponibile
        '
        Me.editIVA2Imponibile.DecimalDigits = 2
        Me.editIVA2Imponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA2Imponibile.Location = New System.Drawing.Point(230, 59)
        Me.editIVA2Imponibile.Name = "editIVA2Imponibile"
        Me.editIVA2Imponibile.ReadOnly = True
        Me.editIVA2Imponibile.Size = New System.Drawing.Size(88, 21)
        Me.editIVA2Imponibile.TabIndex = 149
        Me.editIVA2Imponibile.TabStop = False
        Me.editIVA2Imponibile.Text = "0,00"
        Me.editIVA2Imponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA2Imponibile.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA2Imponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblIVA1
        '
        Me.lblIVA1.BackColor = System.Drawing.Color.Transparent
        Me.lblIVA1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIVA1.Location = New System.Drawing.Point(120, 18)
        Me.lblIVA1.Name = "lblIVA1"
        Me.lblIVA1.Size = New System.Drawing.Size(88, 17)
        Me.lblIVA1.TabIndex = 163
        Me.lblIVA1.Text = "IVA 1"
        '
        'editIVA1Imposta
        '
        Me.editIVA1Imposta.DecimalDigits = 2
        Me.editIVA1Imposta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA1Imposta.Location = New System.Drawing.Point(120, 105)
        Me.editIVA1Imposta.Name = "editIVA1Imposta"
        Me.editIVA1Imposta.ReadOnly = True
        Me.editIVA1Imposta.Size = New System.Drawing.Size(88, 21)
        Me.editIVA1Imposta.TabIndex = 147
    End Sub

End Class
End Namespace
