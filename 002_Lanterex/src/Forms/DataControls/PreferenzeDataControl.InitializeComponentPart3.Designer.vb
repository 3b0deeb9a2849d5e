Namespace Forms.DataControls
Partial Class PreferenzeDataControl
    Inherits DataControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreferenzeDataControl))
        Dim UIComboBoxItem61 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem62 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem63 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem64 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem65 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem66 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem67 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem68 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem69 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem70 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem71 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem72 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem73 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem74 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem75 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem76 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem77 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem78 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem79 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem80 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem81 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem82 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem83 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem84 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem85 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem86 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem87 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem88 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem89 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem90 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem91 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem92 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout17 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout18 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout19 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout20 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout21 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout22 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout23 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout24 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout25 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout26 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout27 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout28 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout29 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout30 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.UiGroupBox1.Controls.Add(Me.Label20)
        Me.UiGroupBox1.Controls.Add(Me.Label18)
        Me.UiGroupBox1.Controls.Add(Me.Label17)
        Me.UiGroupBox1.Controls.Add(Me.Label23)
        Me.UiGroupBox1.Controls.Add(Me.Label24)
        Me.UiGroupBox1.Controls.Add(Me.cboArtVendite1)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(307, 144)
        Me.UiGroupBox1.TabIndex = 5
        Me.UiGroupBox1.Text = "Ricerca articoli in vendita"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboArtVendite4
        '
        Me.cboArtVendite4.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtVendite4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem61.FormatStyle.Alpha = 0
        UIComboBoxItem61.IsSeparator = False
        UIComboBoxItem61.Text = "Codice"
        UIComboBoxItem61.Value = "Codice"
        UIComboBoxItem62.FormatStyle.Alpha = 0
        UIComboBoxItem62.IsSeparator = False
        UIComboBoxItem62.Text = "Barcode"
        UIComboBoxItem62.Value = "Barcode"
        UIComboBoxItem63.FormatStyle.Alpha = 0
        UIComboBoxItem63.IsSeparator = False
        UIComboBoxItem63.Text = "Codice fornitore"
        UIComboBoxItem63.Value = "CodiceFornitore"
        UIComboBoxItem64.FormatStyle.Alpha = 0
        UIComboBoxItem64.IsSeparator = False
        UIComboBoxItem64.Text = "Codice produttore"
        UIComboBoxItem64.Value = "CodiceProduttore"
        Me.cboArtVendite4.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem61, UIComboBoxItem62, UIComboBoxItem63, UIComboBoxItem64})
        Me.cboArtVendite4.Location = New System.Drawing.Point(75, 117)
        Me.cboArtVendite4.Name = "cboArtVendite4"
        Me.cboArtVendite4.Size = New System.Drawing.Size(125, 21)
        Me.cboArtVendite4.TabIndex = 3
        Me.cboArtVendite4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboArtVendite3
        '
        Me.cboArtVendite3.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtVendite3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem65.FormatStyle.Alpha = 0
        UIComboBoxItem65.IsSeparator = False
        UIComboBoxItem65.Text = "Codice"
        UIComboBoxItem65.Value = "Codice"
        UIComboBoxItem66.FormatStyle.Alpha = 0
        UIComboBoxItem66.IsSeparator = False
        UIComboBoxItem66.Text = "Barcode"
        UIComboBoxItem66.Value = "Barcode"
        UIComboBoxItem67.FormatStyle.Alpha = 0
        UIComboBoxItem67.IsSeparator = False
        UIComboBoxItem67.Text = "Codice fornitore"
        UIComboBoxItem67.Value = "CodiceFornitore"
        UIComboBoxItem68.FormatStyle.Alpha = 0
        UIComboBoxItem68.IsSeparator = False
        UIComboBoxItem68.Text = "Codice produttore"
        UIComboBoxItem68.Value = "CodiceProduttore"
        Me.cboArtVendite3.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem65, UIComboBoxItem66, UIComboBoxItem67, UIComboBoxItem68})
        Me.cboArtVendite3.Location = New System.Drawing.Point(75, 94)
        Me.cboArtVendite3.Name = "cboArtVendite3"
        Me.cboArtVendite3.Size = New System.Drawing.Size(125, 21)
        Me.cboArtVendite3.TabIndex = 2
        Me.cboArtVendite3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboArtVendite2
        '
        Me.cboArtVendite2.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtVendite2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem69.FormatStyle.Alpha = 0
        UIComboBoxItem69.IsSeparator = False
        UIComboBoxItem69.Text = "Codice"
        UIComboBoxItem69.Value = "Codice"
        UIComboBoxItem70.FormatStyle.Alpha = 0
        UIComboBoxItem70.IsSeparator = False
        UIComboBoxItem70.Text = "Barcode"
        UIComboBoxItem70.Value = "Barcode"
        UIComboBoxItem71.FormatStyle.Alpha = 0
        UIComboBoxItem71.IsSeparator = False
        UIComboBoxItem71.Text = "Codice fornitore"
        UIComboBoxItem71.Value = "CodiceFornitore"
        UIComboBoxItem72.FormatStyle.Alpha = 0
        UIComboBoxItem72.IsSeparator = False
        UIComboBoxItem72.Text = "Codice produttore"
        UIComboBoxItem72.Value = "CodiceProduttore"
        Me.cboArtVendite2.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem69, UIComboBoxItem70, UIComboBoxItem71, UIComboBoxItem72})
        Me.cboArtVendite2.Location = New System.Drawing.Point(75, 71)
        Me.cboArtVendite2.Name = "cboArtVendite2"
        Me.cboArtVendite2.Size = New System.Drawing.Size(125, 21)
        Me.cboArtVendite2.TabIndex = 1
        Me.cboArtVendite2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Campo 4:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Campo 3:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Campo 2:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Campo 1:"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(296, 30)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Indicare l'ordine di ricerca degli articoli durante le operazioni di vendita"
        '
        'cboArtVendite1
        '
        Me.cboArtVendite1.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtVendite1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem73.FormatStyle.Alpha = 0
        UIComboBoxItem73.IsSeparator = False
        UIComboBoxItem73.Text = "Codice"
        UIComboBoxItem73.Value = "Codice"
        UIComboBoxItem74.FormatStyle.Alpha = 0
        UIComboBoxItem74.IsSeparator = False
        UIComboBoxItem74.Text = "Barcode"
        UIComboBoxItem74.Value = "Barcode"
        UIComboBoxItem75.FormatStyle.Alpha = 0
        UIComboBoxItem75.IsSeparator = False
        UIComboBoxItem75.Text = "Codice fornitore"
        UIComboBoxItem75.Value = "CodiceFornitore"
        UIComboBoxItem76.FormatStyle.Alpha = 0
        UIComboBoxItem76.IsSeparator = False
        UIComboBoxItem76.Text = "Codice produttore"
        UIComboBoxItem76.Value = "CodiceProduttore"
        Me.cboArtVendite1.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem73, UIComboBoxItem74, UIComboBoxItem75, UIComboBoxItem76})
        Me.cboArtVendite1.Location = New System.Drawing.Point(75, 48)
        Me.cboArtVendite1.Name = "cboArtVendite1"
        Me.cboArtVendite1.Size = New System.Drawing.Size(125, 21)
        Me.cboArtVendite1.TabIndex = 0
        Me.cboArtVendite1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.cboArtAcquisto4)
        Me.UiGroupBox2.Controls.Add(Me.cboArtAcquisto3)
        Me.UiGroupBox2.Controls.Add(Me.cboArtAcquisto2)
        Me.UiGroupBox2.Controls.Add(Me.cboArtAcquisto1)
        Me.UiGroupBox2.Controls.Add(Me.Label21)
        Me.UiGroupBox2.Controls.Add(Me.Label22)
        Me.UiGroupBox2.Controls.Add(Me.Label25)
        Me.UiGroupBox2.Controls.Add(Me.Label26)
        Me.UiGroupBox2.Controls.Add(Me.Label27)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox2.Location = New System.Drawing.Point(316, 0)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(306, 144)
        Me.UiGroupBox2.TabIndex = 6
        Me.UiGroupBox2.Text = "Ricerca articoli in acquisto"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboArtAcquisto4
        '
        Me.cboArtAcquisto4.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtAcquisto4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem77.FormatStyle.Alpha = 0
        UIComboBoxItem77.IsSeparator = False
        UIComboBoxItem77.Text = "Codice"
        UIComboBoxItem77.Value = "Codice"
        UIComboBoxItem78.FormatStyle.Alpha = 0
        UIComboBoxItem78.IsSeparator = False
        UIComboBoxItem78.Text = "Barcode"
        UIComboBoxItem78.Value = "Barcode"
        UIComboBoxItem79.FormatStyle.Alpha = 0
        UIComboBoxItem79.IsSeparator = False
        UIComboBoxItem79.Text = "Codice fornitore"
        UIComboBoxItem79.Value = "CodiceFornitore"
        UIComboBoxItem80.FormatStyle.Alpha = 0
        UIComboBoxItem80.IsSeparator = False
        UIComboBoxItem80.Text = "Codice produttore"
        UIComboBoxItem80.Value = "CodiceProduttore"
        Me.cboArtAcquisto4.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem77, UIComboBoxItem78, UIComboBoxItem79, UIComboBoxItem80})
        Me.cboArtAcquisto4.Location = New System.Drawing.Point(82, 117)
        Me.cboArtAcquisto4.Name = "cboArtAcquisto4"
        Me.cboArtAcquisto4.Size = New System.Drawing.Size(125, 21)
        Me.cboArtAcquisto4.TabIndex = 3
        Me.cboArtAcquisto4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboArtAcquisto3
        '
        Me.cboArtAcquisto3.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtAcquisto3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem81.FormatStyle.Alpha = 0
        UIComboBoxItem81.IsSeparator = False
        UIComboBoxItem81.Text = "Codice"
        UIComboBoxItem81.Value = "Codice"
        UIComboBoxItem82.FormatStyle.Alpha = 0
        UIComboBoxItem82.IsSeparator = False
        UIComboBoxItem82.Text = "Barcode"
        UIComboBoxItem82.Value = "Barcode"
        UIComboBoxItem83.FormatStyle.Alpha = 0
        UIComboBoxItem83.IsSeparator = False
        UIComboBoxItem83.Text = "Codice fornitore"
        UIComboBoxItem83.Value = "CodiceFornitore"
        UIComboBoxItem84.FormatStyle.Alpha = 0
        UIComboBoxItem84.IsSeparator = False
        UIComboBoxItem84.Text = "Codice produttore"
        UIComboBoxItem84.Value = "CodiceProduttore"
        Me.cboArtAcquisto3.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem81, UIComboBoxItem82, UIComboBoxItem83, UIComboBoxItem84})
        Me.cboArtAcquisto3.Location = New System.Drawing.Point(82, 94)
        Me.cboArtAcquisto3.Name = "cboArtAcquisto3"
        Me.cboArtAcquisto3.Size = New System.Drawing.Size(125, 21)
        Me.cboArtAcquisto3.TabIndex = 2
        Me.cboArtAcquisto3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboArtAcquisto2
        '
        Me.cboArtAcquisto2.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtAcquisto2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem85.FormatStyle.Alpha = 0
        UIComboBoxItem85.IsSeparator = False
        UIComboBoxItem85.Text = "Codice"
        UIComboBoxItem85.Value = "Codice"
        UIComboBoxItem86.FormatStyle.Alpha = 0
        UIComboBoxItem86.IsSeparator = False
        UIComboBoxItem86.Text = "Barcode"
        UIComboBoxItem86.Value = "Barcode"
        UIComboBoxItem87.FormatStyle.Alpha = 0
        UIComboBoxItem87.IsSeparator = False
        UIComboBoxItem87.Text = "Codice fornitore"
        UIComboBoxItem87.Value = "CodiceFornitore"
        UIComboBoxItem88.FormatStyle.Alpha = 0
        UIComboBoxItem88.IsSeparator = False
        UIComboBoxItem88.Text = "Codice produttore"
        UIComboBoxItem88.Value = "CodiceProduttore"
        Me.cboArtAcquisto2.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem85, UIComboBoxItem86, UIComboBoxItem87, UIComboBoxItem88})
        Me.cboArtAcquisto2.Location = New System.Drawing.Point(82, 71)
        Me.cboArtAcquisto2.Name = "cboArtAcquisto2"
        Me.cboArtAcquisto2.Size = New System.Drawing.Size(125, 21)
        Me.cboArtAcquisto2.TabIndex = 1
        Me.cboArtAcquisto2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboArtAcquisto1
        '
        Me.cboArtAcquisto1.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboArtAcquisto1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem89.FormatStyle.Alpha = 0
        UIComboBoxItem89.IsSeparator = False
        UIComboBoxItem89.Text = "Codice"
        UIComboBoxItem89.Value = "Codice"
        UIComboBoxItem90.FormatStyle.Alpha = 0
        UIComboBoxItem90.IsSeparator = False
        UIComboBoxItem90.Text = "Barcode"
        UIComboBoxItem90.Value = "Barcode"
        UIComboBoxItem91.FormatStyle.Alpha = 0
        UIComboBoxItem91.IsSeparator = False
        UIComboBoxItem91.Text = "Codice fornitore"
        UIComboBoxItem91.Value = "CodiceFornitore"
        UIComboBoxItem92.FormatStyle.Alpha = 0
        UIComboBoxItem92.IsSeparator = False
        UIComboBoxItem92.Text = "Codice produttore"
        UIComboBoxItem92.Value = "CodiceProduttore"
        Me.cboArtAcquisto1.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem89, UIComboBoxItem90, UIComboBoxItem91, UIComboBoxItem92})
        Me.cboArtAcquisto1.Location = New System.Drawing.Point(82, 48)
        Me.cboArtAcquisto1.Name = "cboArtAcquisto1"
        Me.cboArtAcquisto1.Size = New System.Drawing.Size(125, 21)
        Me.cboArtAcquisto1.TabIndex = 0
        Me.cboArtAcquisto1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 13)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Campo 4:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 97)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Campo 3:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Campo 2:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 51)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Campo 1:"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(296, 30)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Indicare l'ordine di ricerca degli articoli durante le operazioni di acquisto"
        '
        'gbModelli
        '
        Me.gbModelli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbModelli.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gbModelli.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlsPanelLayout
        Me.gbModelli.Controls.Add(Me.UiGroupBox14)
        Me.gbModelli.Controls.Add(Me.gbDocumentiVendita)
        Me.gbModelli.Controls.Add(Me.gbDocumentiAcquisto)
        Me.gbModelli.Controls.Add(Me.gbCausaliContabili)
        Me.gbModelli.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbModelli.Location = New System.Drawing.Point(1, 29)
        Me.gbModelli.Name = "gbModelli"
        Me.gbModelli.Size = New System.Drawing.Size(619, 335)
        Me.gbModelli.TabIndex = 3
        Me.gbModelli.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox14
        '
        Me.UiGroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox14.Controls.Add(Me.cboCausalePagamenti)
        Me.UiGroupBox14.Controls.Add(Me.Label102)
        Me.UiGroupBox14.Controls.Add(Me.cboCausaleIncassi)
        Me.UiGroupBox14.Controls.Add(Me.Label103)
        Me.UiGroupBox14.Controls.Add(Me.Label104)
        Me.UiGroupBox14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox14.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox14.Location = New System.Drawing.Point(315, 227)
        Me.UiGroupBox14.Name = "UiGroupBox14"
        Me.UiGroupBox14.Size = New System.Drawing.Size(296, 104)
        Me.UiGroupBox14.TabIndex = 7
        Me.UiGroupBox14.Text = "Causali IVA per Cassa"
        Me.UiGroupBox14.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboCausalePagamenti
        '
        GridEXLayout17.LayoutString = resources.GetString("cboCausalePagamenti_DesignTimeLayout.LayoutString")
        Me.cboCausalePagamenti.DesignTimeLayout = GridEXLayout17
        Me.cboCausalePagamenti.Feature = Nothing
        Me.cboCausalePagamenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausalePagamenti.GridEX = Nothing
        Me.cboCausalePagamenti.Location = New System.Drawing.Point(97, 54)
        Me.cboCausalePagamenti.Name = "cboCausalePagamenti"
        Me.cboCausalePagamenti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausalePagamenti.ProcessUpDownArrowKeys = True
        Me.cboCausalePagamenti.SelectedIndex = -1
        Me.cboCausalePagamenti.SelectedItem = Nothing
        Me.cboCausalePagamenti.ShouldUpdateDataBase = True
        Me.cboCausalePagamenti.ShowBorders = True
        Me.cboCausalePagamenti.ShowEditButton = True
        Me.cboCausalePagamenti.Size = New System.Drawing.Size(184, 21)
        Me.cboCausalePagamenti.TabIndex = 1
        Me.cboCausalePagamenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausalePagamenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(8, 59)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(72, 13)
        Me.Label102.TabIndex = 10
        Me.Label102.Text = "Pagamenti:"
        '
        'cboCausaleIncassi
        '
        GridEXLayout18.LayoutString = resources.GetString("cboCausaleIncassi_DesignTimeLayout.LayoutString")
        Me.cboCausaleIncassi.DesignTimeLayout = GridEXLayout18
        Me.cboCausaleIncassi.Feature = Nothing
        Me.cboCausaleIncassi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaleIncassi.GridEX = Nothing
        Me.cboCausaleIncassi.Location = New System.Drawing.Point(97, 31)
        Me.cboCausaleIncassi.Name = "cboCausaleIncassi"
        Me.cboCausaleIncassi.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausaleIncassi.ProcessUpDownArrowKeys = True
        Me.cboCausaleIncassi.SelectedIndex = -1
        Me.cboCausaleIncassi.SelectedItem = Nothing
        Me.cboCausaleIncassi.ShouldUpdateDataBase = True
        Me.cboCausaleIncassi.ShowBorders = True
        Me.cboCausaleIncassi.ShowEditButton = True
        Me.cboCausaleIncassi.Size = New System.Drawing.Size(184, 21)
        Me.cboCausaleIncassi.TabIndex = 0
        Me.cboCausaleIncassi.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausaleIncassi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(8, 36)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(52, 13)
        Me.Label103.TabIndex = 7
        Me.Label103.Text = "Incassi:"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(8, 15)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(239, 13)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "Per elaborazione chiusura IVA per cassa"
        '
        'gbDocumentiVendita
        '
        Me.gbDocumentiVendita.BackColor = System.Drawing.Color.Transparent
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeRicevute)
        Me.gbDocumentiVendita.Controls.Add(Me.Label28)
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeNoteDebito)
        Me.gbDocumentiVendita.Controls.Add(Me.Label6)
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeNoteCredito)
        Me.gbDocumentiVendita.Controls.Add(Me.Label7)
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeAcconto)
        Me.gbDocumentiVendita.Controls.Add(Me.Label4)
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeProfessionisti)
        Me.gbDocumentiVendita.Controls.Add(Me.Label5)
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeAccompagnatorie)
        Me.gbDocumentiVendita.Controls.Add(Me.Label3)
        Me.gbDocumentiVendita.Controls.Add(Me.cboVenditeDifferite)
        Me.gbDocumentiVendita.Controls.Add(Me.Label2)
        Me.gbDocumentiVendita.Controls.Add(Me.Label1)
        Me.gbDocumentiVendita.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDocumentiVendita.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbDocumentiVendita.Location = New System.Drawing.Point(0, 0)
        Me.gbDocumentiVendita.Name = "gbDocumentiVendita"
        Me.gbDocumentiVendita.Size = New System.Drawing.Size(307, 224)
        Me.gbDocumentiVendita.TabIndex = 4
        Me.gbDocumentiVendita.Text = "Documenti di vendita"
        Me.gbDocumentiVendita.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboVenditeRicevute
        '
        GridEXLayout19.LayoutString = resources.GetString("cboVenditeRicevute_DesignTimeLayout.LayoutString")
        Me.cboVenditeRicevute.DesignTimeLayout = GridEXLayout19
        Me.cboVenditeRicevute.Feature = Nothing
        Me.cboVenditeRicevute.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeRicevute.GridEX = Nothing
        Me.cboVenditeRicevute.Location = New System.Drawing.Point(108, 130)
        Me.cboVenditeRicevute.Name = "cboVenditeRicevute"
        Me.cboVenditeRicevute.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeRicevute.ProcessUpDownArrowKeys = True
        Me.cboVenditeRicevute.SelectedIndex = -1
        Me.cboVenditeRicevute.SelectedItem = Nothing
        Me.cboVenditeRicevute.ShouldUpdateDataBase = True
        Me.cboVenditeRicevute.ShowBorders = True
        Me.cboVenditeRicevute.ShowEditButton = True
        Me.cboVenditeRicevute.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeRicevute.TabIndex = 3
        Me.cboVenditeRicevute.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeRicevute.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 133)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Ricevuta fiscale:"
        '
        'cboVenditeNoteDebito
        '
        GridEXLayout20.LayoutString = resources.GetString("cboVenditeNoteDebito_DesignTimeLayout.LayoutString")
        Me.cboVenditeNoteDebito.DesignTimeLayout = GridEXLayout20
        Me.cboVenditeNoteDebito.Feature = Nothing
        Me.cboVenditeNoteDebito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeNoteDebito.GridEX = Nothing
        Me.cboVenditeNoteDebito.Location = New System.Drawing.Point(108, 199)
        Me.cboVenditeNoteDebito.Name = "cboVenditeNoteDebito"
        Me.cboVenditeNoteDebito.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeNoteDebito.ProcessUpDownArrowKeys = True
        Me.cboVenditeNoteDebito.SelectedIndex = -1
        Me.cboVenditeNoteDebito.SelectedItem = Nothing
        Me.cboVenditeNoteDebito.ShouldUpdateDataBase = True
        Me.cboVenditeNoteDebito.ShowBorders = True
        Me.cboVenditeNoteDebito.ShowEditButton = True
        Me.cboVenditeNoteDebito.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeNoteDebito.TabIndex = 6
        Me.cboVenditeNoteDebito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeNoteDebito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Note di debito:"
        '
        'cboVenditeNoteCredito
        '
        GridEXLayout21.LayoutString = resources.GetString("cboVenditeNoteCredito_DesignTimeLayout.LayoutString")
        Me.cboVenditeNoteCredito.DesignTimeLayout = GridEXLayout21
        Me.cboVenditeNoteCredito.Feature = Nothing
        Me.cboVenditeNoteCredito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeNoteCredito.GridEX = Nothing
        Me.cboVenditeNoteCredito.Location = New System.Drawing.Point(108, 176)
        Me.cboVenditeNoteCredito.Name = "cboVenditeNoteCredito"
        Me.cboVenditeNoteCredito.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeNoteCredito.ProcessUpDownArrowKeys = True
        Me.cboVenditeNoteCredito.SelectedIndex = -1
        Me.cboVenditeNoteCredito.SelectedItem = Nothing
        Me.cboVenditeNoteCredito.ShouldUpdateDataBase = True
        Me.cboVenditeNoteCredito.ShowBorders = True
        Me.cboVenditeNoteCredito.ShowEditButton = True
        Me.cboVenditeNoteCredito.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeNoteCredito.TabIndex = 5
        Me.cboVenditeNoteCredito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeNoteCredito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Note di credito:"
        '
        'cboVenditeAcconto
        '
        GridEXLayout22.LayoutString = resources.GetString("cboVenditeAcconto_DesignTimeLayout.LayoutString")
        Me.cboVenditeAcconto.DesignTimeLayout = GridEXLayout22
        Me.cboVenditeAcconto.Feature = Nothing
        Me.cboVenditeAcconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeAcconto.GridEX = Nothing
        Me.cboVenditeAcconto.Location = New System.Drawing.Point(108, 153)
        Me.cboVenditeAcconto.Name = "cboVenditeAcconto"
        Me.cboVenditeAcconto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeAcconto.ProcessUpDownArrowKeys = True
        Me.cboVenditeAcconto.SelectedIndex = -1
        Me.cboVenditeAcconto.SelectedItem = Nothing
        Me.cboVenditeAcconto.ShouldUpdateDataBase = True
        Me.cboVenditeAcconto.ShowBorders = True
        Me.cboVenditeAcconto.ShowEditButton = True
        Me.cboVenditeAcconto.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeAcconto.TabIndex = 4
        Me.cboVenditeAcconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeAcconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fattura acconto:"
        '
        'cboVenditeProfessionisti
        '
        GridEXLayout23.LayoutString = resources.GetString("cboVenditeProfessionisti_DesignTimeLayout.LayoutString")
        Me.cboVenditeProfessionisti.DesignTimeLayout = GridEXLayout23
        Me.cboVenditeProfessionisti.Feature = Nothing
        Me.cboVenditeProfessionisti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeProfessionisti.GridEX = Nothing
        Me.cboVenditeProfessionisti.Location = New System.Drawing.Point(108, 107)
        Me.cboVenditeProfessionisti.Name = "cboVenditeProfessionisti"
        Me.cboVenditeProfessionisti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeProfessionisti.ProcessUpDownArrowKeys = True
        Me.cboVenditeProfessionisti.SelectedIndex = -1
        Me.cboVenditeProfessionisti.SelectedItem = Nothing
        Me.cboVenditeProfessionisti.ShouldUpdateDataBase = True
        Me.cboVenditeProfessionisti.ShowBorders = True
        Me.cboVenditeProfessionisti.ShowEditButton = True
        Me.cboVenditeProfessionisti.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeProfessionisti.TabIndex = 2
        Me.cboVenditeProfessionisti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeProfessionisti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Fatt. profession.:"
        '
        'cboVenditeAccompagnatorie
        '
        GridEXLayout24.LayoutString = resources.GetString("cboVenditeAccompagnatorie_DesignTimeLayout.LayoutString")
        Me.cboVenditeAccompagnatorie.DesignTimeLayout = GridEXLayout24
        Me.cboVenditeAccompagnatorie.Feature = Nothing
        Me.cboVenditeAccompagnatorie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeAccompagnatorie.GridEX = Nothing
        Me.cboVenditeAccompagnatorie.Location = New System.Drawing.Point(108, 84)
        Me.cboVenditeAccompagnatorie.Name = "cboVenditeAccompagnatorie"
        Me.cboVenditeAccompagnatorie.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeAccompagnatorie.ProcessUpDownArrowKeys = True
        Me.cboVenditeAccompagnatorie.SelectedIndex = -1
        Me.cboVenditeAccompagnatorie.SelectedItem = Nothing
        Me.cboVenditeAccompagnatorie.ShouldUpdateDataBase = True
        Me.cboVenditeAccompagnatorie.ShowBorders = True
        Me.cboVenditeAccompagnatorie.ShowEditButton = True
        Me.cboVenditeAccompagnatorie.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeAccompagnatorie.TabIndex = 1
        Me.cboVenditeAccompagnatorie.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeAccompagnatorie.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Fatt. accomp.:"
        '
        'cboVenditeDifferite
        '
        GridEXLayout25.LayoutString = resources.GetString("cboVenditeDifferite_DesignTimeLayout.LayoutString")
        Me.cboVenditeDifferite.DesignTimeLayout = GridEXLayout25
        Me.cboVenditeDifferite.Feature = Nothing
        Me.cboVenditeDifferite.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVenditeDifferite.GridEX = Nothing
        Me.cboVenditeDifferite.Location = New System.Drawing.Point(108, 61)
        Me.cboVenditeDifferite.Name = "cboVenditeDifferite"
        Me.cboVenditeDifferite.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboVenditeDifferite.ProcessUpDownArrowKeys = True
        Me.cboVenditeDifferite.SelectedIndex = -1
        Me.cboVenditeDifferite.SelectedItem = Nothing
        Me.cboVenditeDifferite.ShouldUpdateDataBase = True
        Me.cboVenditeDifferite.ShowBorders = True
        Me.cboVenditeDifferite.ShowEditButton = True
        Me.cboVenditeDifferite.Size = New System.Drawing.Size(184, 21)
        Me.cboVenditeDifferite.TabIndex = 0
        Me.cboVenditeDifferite.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboVenditeDifferite.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fatture differite:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 43)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Modelli da usare all'emissione dei documenti di vendita per la creazione delle re" & _
    "gistrazioni contabili"
        '
        'gbDocumentiAcquisto
        '
        Me.gbDocumentiAcquisto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbDocumentiAcquisto.BackColor = System.Drawing.Color.Transparent
        Me.gbDocumentiAcquisto.Controls.Add(Me.cboAcquistoAcconto)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label105)
        Me.gbDocumentiAcquisto.Controls.Add(Me.cboAcquistoNoteDebito)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label8)
        Me.gbDocumentiAcquisto.Controls.Add(Me.cboAcquistoNoteCredito)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label9)
        Me.gbDocumentiAcquisto.Controls.Add(Me.cboAcquistoPofessionisti)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label11)
        Me.gbDocumentiAcquisto.Controls.Add(Me.cboAcquistoAccompagnatorie)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label12)
        Me.gbDocumentiAcquisto.Controls.Add(Me.cboAcquistoDifferite)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label13)
        Me.gbDocumentiAcquisto.Controls.Add(Me.Label14)
        Me.gbDocumentiAcquisto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDocumentiAcquisto.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbDocumentiAcquisto.Location = New System.Drawing.Point(315, 0)
        Me.gbDocumentiAcquisto.Name = "gbDocumentiAcquisto"
        Me.gbDocumentiAcquisto.Size = New System.Drawing.Size(296, 208)
        Me.gbDocumentiAcquisto.TabIndex = 5
        Me.gbDocumentiAcquisto.Text = "Documenti di acquisto"
        Me.gbDocumentiAcquisto.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboAcquistoAcconto
        '
        GridEXLayout26.LayoutString = resources.GetString("cboAcquistoAcconto_DesignTimeLayout.LayoutString")
        Me.cboAcquistoAcconto.DesignTimeLayout = GridEXLayout26
        Me.cboAcquistoAcconto.Feature = Nothing
        Me.cboAcquistoAcconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAcquistoAcconto.GridEX = Nothing
        Me.cboAcquistoAcconto.Location = New System.Drawing.Point(108, 130)
        Me.cboAcquistoAcconto.Name = "cboAcquistoAcconto"
        Me.cboAcquistoAcconto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboAcquistoAcconto.ProcessUpDownArrowKeys = True
        Me.cboAcquistoAcconto.SelectedIndex = -1
        Me.cboAcquistoAcconto.SelectedItem = Nothing
        Me.cboAcquistoAcconto.ShouldUpdateDataBase = True
        Me.cboAcquistoAcconto.ShowBorders = True
        Me.cboAcquistoAcconto.ShowEditButton = True
        Me.cboAcquistoAcconto.Size = New System.Drawing.Size(184, 21)
        Me.cboAcquistoAcconto.TabIndex = 3
        Me.cboAcquistoAcconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboAcquistoAcconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(8, 133)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(99, 13)
        Me.Label105.TabIndex = 13
        Me.Label105.Text = "Fattura acconto:"
        '
        'cboAcquistoNoteDebito
        '
        GridEXLayout27.LayoutString = resources.GetString("cboAcquistoNoteDebito_DesignTimeLayout.LayoutString")
        Me.cboAcquistoNoteDebito.DesignTimeLayout = GridEXLayout27
        Me.cboAcquistoNoteDebito.Feature = Nothing
        Me.cboAcquistoNoteDebito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAcquistoNoteDebito.GridEX = Nothing
        Me.cboAcquistoNoteDebito.Location = New System.Drawing.Point(108, 176)
        Me.cboAcquistoNoteDebito.Name = "cboAcquistoNoteDebito"
        Me.cboAcquistoNoteDebito.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboAcquistoNoteDebito.ProcessUpDownArrowKeys = True
        Me.cboAcquistoNoteDebito.SelectedIndex = -1
        Me.cboAcquistoNoteDebito.SelectedItem = Nothing
        Me.cboAcquistoNoteDebito.ShouldUpdateDataBase = True
        Me.cboAcquistoNoteDebito.ShowBorders = True
        Me.cboAcquistoNoteDebito.ShowEditButton = True
        Me.cboAcquistoNoteDebito.Size = New System.Drawing.Size(184, 21)
        Me.cboAcquistoNoteDebito.TabIndex = 5
        Me.cboAcquistoNoteDebito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboAcquistoNoteDebito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Note di debito:"
        '
        'cboAcquistoNoteCredito
        '
        GridEXLayout28.LayoutString = resources.GetString("cboAcquistoNoteCredito_DesignTimeLayout.LayoutString")
        Me.cboAcquistoNoteCredito.DesignTimeLayout = GridEXLayout28
        Me.cboAcquistoNoteCredito.Feature = Nothing
        Me.cboAcquistoNoteCredito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAcquistoNoteCredito.GridEX = Nothing
        Me.cboAcquistoNoteCredito.Location = New System.Drawing.Point(108, 153)
        Me.cboAcquistoNoteCredito.Name = "cboAcquistoNoteCredito"
        Me.cboAcquistoNoteCredito.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboAcquistoNoteCredito.ProcessUpDownArrowKeys = True
        Me.cboAcquistoNoteCredito.SelectedIndex = -1
        Me.cboAcquistoNoteCredito.SelectedItem = Nothing
        Me.cboAcquistoNoteCredito.ShouldUpdateDataBase = True
        Me.cboAcquistoNoteCredito.ShowBorders = True
        Me.cboAcquistoNoteCredito.ShowEditButton = True
        Me.cboAcquistoNoteCredito.Size = New System.Drawing.Size(184, 21)
        Me.cboAcquistoNoteCredito.TabIndex = 4
        Me.cboAcquistoNoteCredito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboAcquistoNoteCredito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Note di credito:"
        '
        'cboAcquistoPofessionisti
        '
        GridEXLayout29.LayoutString = resources.GetString("cboAcquistoPofessionisti_DesignTimeLayout.LayoutString")
        Me.cboAcquistoPofessionisti.DesignTimeLayout = GridEXLayout29
        Me.cboAcquistoPofessionisti.Feature = Nothing
        Me.cboAcquistoPofessionisti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAcquistoPofessionisti.GridEX = Nothing
        Me.cboAcquistoPofessionisti.Location = New System.Drawing.Point(108, 107)
        Me.cboAcquistoPofessionisti.Name = "cboAcquistoPofessionisti"
        Me.cboAcquistoPofessionisti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboAcquistoPofessionisti.ProcessUpDownArrowKeys = True
        Me.cboAcquistoPofessionisti.SelectedIndex = -1
        Me.cboAcquistoPofessionisti.SelectedItem = Nothing
        Me.cboAcquistoPofessionisti.ShouldUpdateDataBase = True
        Me.cboAcquistoPofessionisti.ShowBorders = True
        Me.cboAcquistoPofessionisti.ShowEditButton = True
        Me.cboAcquistoPofessionisti.Size = New System.Drawing.Size(184, 21)
        Me.cboAcquistoPofessionisti.TabIndex = 2
        Me.cboAcquistoPofessionisti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboAcquistoPofessionisti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Fatt. profession.:"
        '
        'cboAcquistoAccompagnatorie
        '
        GridEXLayout30.LayoutString = resources.GetString("cboAcquistoAccompagnatorie_DesignTimeLayout.LayoutString")
        Me.cboAcquistoAccompagnatorie.DesignTimeLayout = GridEXLayout30
        Me.cboAcquistoAccompagnatorie.Feature = Nothing
        Me.cboAcquistoAccompagnatorie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAcquistoAccompagnatorie.GridEX = Nothing
    End Sub

End Class
End Namespace
