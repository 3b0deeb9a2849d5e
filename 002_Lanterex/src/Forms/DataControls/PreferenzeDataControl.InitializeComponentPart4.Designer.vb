Namespace Forms.DataControls

    Partial Public Class PreferenzeDataControl
        Inherits Lanterex.Forms.DataControls.DataControl

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponentPart4()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreferenzeDataControl))
            Dim cboAcquistoDifferite_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboDistinteRiba_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboScadenzeFornitori_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim cboScadenzeClienti_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
            Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
            Me.cboAcquistoAccompagnatorie.Location = New System.Drawing.Point(108, 84)
            Me.cboAcquistoAccompagnatorie.Name = "cboAcquistoAccompagnatorie"
            Me.cboAcquistoAccompagnatorie.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboAcquistoAccompagnatorie.ProcessUpDownArrowKeys = True
            Me.cboAcquistoAccompagnatorie.SelectedIndex = -1
            Me.cboAcquistoAccompagnatorie.SelectedItem = Nothing
            Me.cboAcquistoAccompagnatorie.ShouldUpdateDataBase = True
            Me.cboAcquistoAccompagnatorie.ShowBorders = True
            Me.cboAcquistoAccompagnatorie.ShowEditButton = True
            Me.cboAcquistoAccompagnatorie.Size = New System.Drawing.Size(184, 21)
            Me.cboAcquistoAccompagnatorie.TabIndex = 1
            Me.cboAcquistoAccompagnatorie.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboAcquistoAccompagnatorie.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label12
            '
            Me.Label12.AutoSize = True
            Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label12.Location = New System.Drawing.Point(8, 87)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(88, 13)
            Me.Label12.TabIndex = 3
            Me.Label12.Text = "Fatt. accomp.:"
            '
            'cboAcquistoDifferite
            '
            cboAcquistoDifferite_DesignTimeLayout.LayoutString = resources.GetString("cboAcquistoDifferite_DesignTimeLayout.LayoutString")
            Me.cboAcquistoDifferite.DesignTimeLayout = cboAcquistoDifferite_DesignTimeLayout
            Me.cboAcquistoDifferite.Feature = Nothing
            Me.cboAcquistoDifferite.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboAcquistoDifferite.GridEX = Nothing
            Me.cboAcquistoDifferite.Location = New System.Drawing.Point(108, 61)
            Me.cboAcquistoDifferite.Name = "cboAcquistoDifferite"
            Me.cboAcquistoDifferite.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboAcquistoDifferite.ProcessUpDownArrowKeys = True
            Me.cboAcquistoDifferite.SelectedIndex = -1
            Me.cboAcquistoDifferite.SelectedItem = Nothing
            Me.cboAcquistoDifferite.ShouldUpdateDataBase = True
            Me.cboAcquistoDifferite.ShowBorders = True
            Me.cboAcquistoDifferite.ShowEditButton = True
            Me.cboAcquistoDifferite.Size = New System.Drawing.Size(184, 21)
            Me.cboAcquistoDifferite.TabIndex = 0
            Me.cboAcquistoDifferite.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboAcquistoDifferite.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label13
            '
            Me.Label13.AutoSize = True
            Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label13.Location = New System.Drawing.Point(8, 64)
            Me.Label13.Name = "Label13"
            Me.Label13.Size = New System.Drawing.Size(99, 13)
            Me.Label13.TabIndex = 1
            Me.Label13.Text = "Fatture differite:"
            '
            'Label14
            '
            Me.Label14.BackColor = System.Drawing.Color.Transparent
            Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label14.Location = New System.Drawing.Point(8, 15)
            Me.Label14.Name = "Label14"
            Me.Label14.Size = New System.Drawing.Size(280, 41)
            Me.Label14.TabIndex = 0
            Me.Label14.Text = "Modelli da usare all'emissione dei documenti di acquisto per la creazione delle re" & _
                "gistrazioni contabili"
            '
            'gbCausaliContabili
            '
            Me.gbCausaliContabili.BackColor = System.Drawing.Color.Transparent
            Me.gbCausaliContabili.Controls.Add(Me.cboDistinteRiba)
            Me.gbCausaliContabili.Controls.Add(Me.Label10)
            Me.gbCausaliContabili.Controls.Add(Me.cboScadenzeFornitori)
            Me.gbCausaliContabili.Controls.Add(Me.Label15)
            Me.gbCausaliContabili.Controls.Add(Me.cboScadenzeClienti)
            Me.gbCausaliContabili.Controls.Add(Me.Label16)
            Me.gbCausaliContabili.Controls.Add(Me.Label19)
            Me.gbCausaliContabili.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.gbCausaliContabili.FrameStyle = Janus.Windows.EditControls.FrameStyle.Equal
            Me.gbCausaliContabili.Location = New System.Drawing.Point(0, 227)
            Me.gbCausaliContabili.Name = "gbCausaliContabili"
            Me.gbCausaliContabili.Size = New System.Drawing.Size(307, 104)
            Me.gbCausaliContabili.TabIndex = 6
            Me.gbCausaliContabili.Text = "Causali contabili"
            Me.gbCausaliContabili.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'cboDistinteRiba
            '
            cboDistinteRiba_DesignTimeLayout.LayoutString = resources.GetString("cboDistinteRiba_DesignTimeLayout.LayoutString")
            Me.cboDistinteRiba.DesignTimeLayout = cboDistinteRiba_DesignTimeLayout
            Me.cboDistinteRiba.Feature = Nothing
            Me.cboDistinteRiba.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboDistinteRiba.GridEX = Nothing
            Me.cboDistinteRiba.Location = New System.Drawing.Point(107, 77)
            Me.cboDistinteRiba.Name = "cboDistinteRiba"
            Me.cboDistinteRiba.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboDistinteRiba.ProcessUpDownArrowKeys = True
            Me.cboDistinteRiba.SelectedIndex = -1
            Me.cboDistinteRiba.SelectedItem = Nothing
            Me.cboDistinteRiba.ShouldUpdateDataBase = True
            Me.cboDistinteRiba.ShowBorders = True
            Me.cboDistinteRiba.ShowEditButton = True
            Me.cboDistinteRiba.Size = New System.Drawing.Size(184, 21)
            Me.cboDistinteRiba.TabIndex = 2
            Me.cboDistinteRiba.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboDistinteRiba.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label10
            '
            Me.Label10.AutoSize = True
            Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label10.Location = New System.Drawing.Point(8, 82)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(99, 13)
            Me.Label10.TabIndex = 11
            Me.Label10.Text = "Emissione RiBa:"
            '
            'cboScadenzeFornitori
            '
            cboScadenzeFornitori_DesignTimeLayout.LayoutString = resources.GetString("cboScadenzeFornitori_DesignTimeLayout.LayoutString")
            Me.cboScadenzeFornitori.DesignTimeLayout = cboScadenzeFornitori_DesignTimeLayout
            Me.cboScadenzeFornitori.Feature = Nothing
            Me.cboScadenzeFornitori.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboScadenzeFornitori.GridEX = Nothing
            Me.cboScadenzeFornitori.Location = New System.Drawing.Point(107, 54)
            Me.cboScadenzeFornitori.Name = "cboScadenzeFornitori"
            Me.cboScadenzeFornitori.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboScadenzeFornitori.ProcessUpDownArrowKeys = True
            Me.cboScadenzeFornitori.SelectedIndex = -1
            Me.cboScadenzeFornitori.SelectedItem = Nothing
            Me.cboScadenzeFornitori.ShouldUpdateDataBase = True
            Me.cboScadenzeFornitori.ShowBorders = True
            Me.cboScadenzeFornitori.ShowEditButton = True
            Me.cboScadenzeFornitori.Size = New System.Drawing.Size(184, 21)
            Me.cboScadenzeFornitori.TabIndex = 1
            Me.cboScadenzeFornitori.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboScadenzeFornitori.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label15
            '
            Me.Label15.AutoSize = True
            Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label15.Location = New System.Drawing.Point(8, 59)
            Me.Label15.Name = "Label15"
            Me.Label15.Size = New System.Drawing.Size(93, 13)
            Me.Label15.TabIndex = 10
            Me.Label15.Text = "Scad. fornitori:"
            '
            'cboScadenzeClienti
            '
            cboScadenzeClienti_DesignTimeLayout.LayoutString = resources.GetString("cboScadenzeClienti_DesignTimeLayout.LayoutString")
            Me.cboScadenzeClienti.DesignTimeLayout = cboScadenzeClienti_DesignTimeLayout
            Me.cboScadenzeClienti.Feature = Nothing
            Me.cboScadenzeClienti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboScadenzeClienti.GridEX = Nothing
            Me.cboScadenzeClienti.Location = New System.Drawing.Point(107, 31)
            Me.cboScadenzeClienti.Name = "cboScadenzeClienti"
            Me.cboScadenzeClienti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboScadenzeClienti.ProcessUpDownArrowKeys = True
            Me.cboScadenzeClienti.SelectedIndex = -1
            Me.cboScadenzeClienti.SelectedItem = Nothing
            Me.cboScadenzeClienti.ShouldUpdateDataBase = True
            Me.cboScadenzeClienti.ShowBorders = True
            Me.cboScadenzeClienti.ShowEditButton = True
            Me.cboScadenzeClienti.Size = New System.Drawing.Size(184, 21)
            Me.cboScadenzeClienti.TabIndex = 0
            Me.cboScadenzeClienti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboScadenzeClienti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label16
            '
            Me.Label16.AutoSize = True
            Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label16.Location = New System.Drawing.Point(8, 36)
            Me.Label16.Name = "Label16"
            Me.Label16.Size = New System.Drawing.Size(81, 13)
            Me.Label16.TabIndex = 7
            Me.Label16.Text = "Scad. clienti:"
            '
            'Label19
            '
            Me.Label19.AutoSize = True
            Me.Label19.BackColor = System.Drawing.Color.Transparent
            Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label19.Location = New System.Drawing.Point(8, 15)
            Me.Label19.Name = "Label19"
            Me.Label19.Size = New System.Drawing.Size(291, 13)
            Me.Label19.TabIndex = 0
            Me.Label19.Text = "Usate nella creazione di registrazioni automatiche"
            '
            'gbPredefinizioni
            '
            Me.gbPredefinizioni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.gbPredefinizioni.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Office2007
            Me.gbPredefinizioni.Controls.Add(Me.UiGroupBox12)
            Me.gbPredefinizioni.Controls.Add(Me.UiGroupBox10)
            Me.gbPredefinizioni.Controls.Add(Me.UiGroupBox5)
            Me.gbPredefinizioni.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
            Me.gbPredefinizioni.Location = New System.Drawing.Point(1, 29)
            Me.gbPredefinizioni.Name = "gbPredefinizioni"
            Me.gbPredefinizioni.Size = New System.Drawing.Size(619, 335)
            Me.gbPredefinizioni.TabIndex = 2
            Me.gbPredefinizioni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'UiGroupBox12
            '
            Me.UiGroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.UiGroupBox12.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox12.Controls.Add(Me.chkAutoRefetch)
            Me.UiGroupBox12.Controls.Add(Me.chkNotificaNews)
            Me.UiGroupBox12.Controls.Add(Me.chkRicordaPosizione)
            Me.UiGroupBox12.Controls.Add(Me.editPw1)
            Me.UiGroupBox12.Controls.Add(Me.Label74)
            Me.UiGroupBox12.Controls.Add(Me.editPw2)
            Me.UiGroupBox12.Controls.Add(Me.Label75)
            Me.UiGroupBox12.Controls.Add(Me.cboBarcode)
            Me.UiGroupBox12.Controls.Add(Me.Label39)
            Me.UiGroupBox12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox12.FrameStyle = Janus.Windows.EditControls.FrameStyle.Equal
            Me.UiGroupBox12.Location = New System.Drawing.Point(0, 248)
            Me.UiGroupBox12.Name = "UiGroupBox12"
            Me.UiGroupBox12.Size = New System.Drawing.Size(612, 86)
            Me.UiGroupBox12.TabIndex = 5
            Me.UiGroupBox12.Text = "Varie"
            Me.UiGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'chkAutoRefetch
            '
            Me.chkAutoRefetch.BackColor = System.Drawing.Color.Transparent
            Me.chkAutoRefetch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkAutoRefetch.Location = New System.Drawing.Point(327, 65)
            Me.chkAutoRefetch.Name = "chkAutoRefetch"
            Me.chkAutoRefetch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.chkAutoRefetch.Size = New System.Drawing.Size(210, 16)
            Me.chkAutoRefetch.TabIndex = 5
            Me.chkAutoRefetch.Text = "Sincronizzazione dati automatica"
            Me.chkAutoRefetch.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
            Me.chkAutoRefetch.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'chkNotificaNews
            '
            Me.chkNotificaNews.BackColor = System.Drawing.Color.Transparent
            Me.chkNotificaNews.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkNotificaNews.Location = New System.Drawing.Point(327, 19)
            Me.chkNotificaNews.Name = "chkNotificaNews"
            Me.chkNotificaNews.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.chkNotificaNews.Size = New System.Drawing.Size(210, 16)
            Me.chkNotificaNews.TabIndex = 3
            Me.chkNotificaNews.Text = "Notifica le Lanterex News"
            Me.chkNotificaNews.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
            Me.chkNotificaNews.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'chkRicordaPosizione
            '
            Me.chkRicordaPosizione.BackColor = System.Drawing.Color.Transparent
            Me.chkRicordaPosizione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkRicordaPosizione.Location = New System.Drawing.Point(327, 42)
            Me.chkRicordaPosizione.Name = "chkRicordaPosizione"
            Me.chkRicordaPosizione.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.chkRicordaPosizione.Size = New System.Drawing.Size(210, 16)
            Me.chkRicordaPosizione.TabIndex = 4
            Me.chkRicordaPosizione.Text = "Ricorda ultima posizione"
            Me.chkRicordaPosizione.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
            Me.chkRicordaPosizione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'editPw1
            '
            Me.editPw1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editPw1.Location = New System.Drawing.Point(189, 15)
            Me.editPw1.MaxLength = 25
            Me.editPw1.Name = "editPw1"
            Me.editPw1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
            Me.editPw1.Size = New System.Drawing.Size(104, 21)
            Me.editPw1.TabIndex = 0
            Me.editPw1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editPw1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label74
            '
            Me.Label74.AutoSize = True
            Me.Label74.BackColor = System.Drawing.Color.Transparent
            Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label74.Location = New System.Drawing.Point(8, 20)
            Me.Label74.Name = "Label74"
            Me.Label74.Size = New System.Drawing.Size(178, 13)
            Me.Label74.TabIndex = 104
            Me.Label74.Text = "Password apertura azienda 1:"
            '
            'editPw2
            '
            Me.editPw2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editPw2.Location = New System.Drawing.Point(189, 38)
            Me.editPw2.MaxLength = 25
            Me.editPw2.Name = "editPw2"
            Me.editPw2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
            Me.editPw2.Size = New System.Drawing.Size(104, 21)
            Me.editPw2.TabIndex = 1
            Me.editPw2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editPw2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label75
            '
            Me.Label75.AutoSize = True
            Me.Label75.BackColor = System.Drawing.Color.Transparent
            Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label75.Location = New System.Drawing.Point(8, 43)
            Me.Label75.Name = "Label75"
            Me.Label75.Size = New System.Drawing.Size(178, 13)
            Me.Label75.TabIndex = 106
            Me.Label75.Text = "Password apertura azienda 2:"
            '
            'cboBarcode
            '
            Me.cboBarcode.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboBarcode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboBarcode.Location = New System.Drawing.Point(189, 61)
            Me.cboBarcode.Name = "cboBarcode"
            Me.cboBarcode.Size = New System.Drawing.Size(104, 21)
            Me.cboBarcode.TabIndex = 2
            Me.cboBarcode.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label39
            '
            Me.Label39.AutoSize = True
            Me.Label39.BackColor = System.Drawing.Color.Transparent
            Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label39.Location = New System.Drawing.Point(8, 66)
            Me.Label39.Name = "Label39"
            Me.Label39.Size = New System.Drawing.Size(124, 13)
            Me.Label39.TabIndex = 22
            Me.Label39.Text = "Barcode predefinito:"
            '
            'UiGroupBox10
            '
            Me.UiGroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.UiGroupBox10.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox10.Controls.Add(Me.editDataSpeciale2)
            Me.UiGroupBox10.Controls.Add(Me.editDataSpeciale1)
            Me.UiGroupBox10.Controls.Add(Me.Label82)
            Me.UiGroupBox10.Controls.Add(Me.editGiorni2)
            Me.UiGroupBox10.Controls.Add(Me.Label81)
            Me.UiGroupBox10.Controls.Add(Me.editGiorni1)
            Me.UiGroupBox10.Controls.Add(Me.Label80)
            Me.UiGroupBox10.Controls.Add(Me.Label79)
            Me.UiGroupBox10.Controls.Add(Me.Label77)
            Me.UiGroupBox10.Controls.Add(Me.Label76)
            Me.UiGroupBox10.Controls.Add(Me.Label78)
            Me.UiGroupBox10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox10.FrameStyle = Janus.Windows.EditControls.FrameStyle.Equal
            Me.UiGroupBox10.Location = New System.Drawing.Point(0, 152)
            Me.UiGroupBox10.Name = "UiGroupBox10"
            Me.UiGroupBox10.Size = New System.Drawing.Size(612, 96)
            Me.UiGroupBox10.TabIndex = 4
            Me.UiGroupBox10.Text = "Rinvio automatico scadenze"
            Me.UiGroupBox10.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'editDataSpeciale2
            '
            Me.editDataSpeciale2.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editDataSpeciale2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editDataSpeciale2.Location = New System.Drawing.Point(97, 73)
            Me.editDataSpeciale2.Mask = "00/00"
            Me.editDataSpeciale2.Name = "editDataSpeciale2"
            Me.editDataSpeciale2.Size = New System.Drawing.Size(40, 21)
            Me.editDataSpeciale2.TabIndex = 2
            Me.editDataSpeciale2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editDataSpeciale2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'editDataSpeciale1
            '
            Me.editDataSpeciale1.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editDataSpeciale1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editDataSpeciale1.Location = New System.Drawing.Point(97, 50)
            Me.editDataSpeciale1.Mask = "00/00"
            Me.editDataSpeciale1.Name = "editDataSpeciale1"
            Me.editDataSpeciale1.Size = New System.Drawing.Size(40, 21)
            Me.editDataSpeciale1.TabIndex = 0
            Me.editDataSpeciale1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editDataSpeciale1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label82
            '
            Me.Label82.AutoSize = True
            Me.Label82.BackColor = System.Drawing.Color.Transparent
            Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label82.Location = New System.Drawing.Point(255, 77)
            Me.Label82.Name = "Label82"
            Me.Label82.Size = New System.Drawing.Size(39, 13)
            Me.Label82.TabIndex = 108
            Me.Label82.Text = "giorni"
            '
            'editGiorni2
            '
            Me.editGiorni2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editGiorni2.Location = New System.Drawing.Point(211, 73)
            Me.editGiorni2.Maximum = 360
            Me.editGiorni2.Name = "editGiorni2"
            Me.editGiorni2.Size = New System.Drawing.Size(40, 21)
            Me.editGiorni2.TabIndex = 3
            Me.editGiorni2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editGiorni2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label81
            '
            Me.Label81.AutoSize = True
            Me.Label81.BackColor = System.Drawing.Color.Transparent
            Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label81.Location = New System.Drawing.Point(255, 54)
            Me.Label81.Name = "Label81"
            Me.Label81.Size = New System.Drawing.Size(39, 13)
            Me.Label81.TabIndex = 106
            Me.Label81.Text = "giorni"
            '
            'editGiorni1
            '
            Me.editGiorni1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editGiorni1.Location = New System.Drawing.Point(211, 50)
            Me.editGiorni1.Maximum = 360
            Me.editGiorni1.Name = "editGiorni1"
            Me.editGiorni1.Size = New System.Drawing.Size(40, 21)
            Me.editGiorni1.TabIndex = 1
            Me.editGiorni1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editGiorni1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label80
            '
            Me.Label80.AutoSize = True
            Me.Label80.BackColor = System.Drawing.Color.Transparent
            Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label80.Location = New System.Drawing.Point(141, 77)
            Me.Label80.Name = "Label80"
            Me.Label80.Size = New System.Drawing.Size(69, 13)
            Me.Label80.TabIndex = 104
            Me.Label80.Text = "rinviare di "
            '
            'Label79
            '
            Me.Label79.AutoSize = True
            Me.Label79.BackColor = System.Drawing.Color.Transparent
            Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label79.Location = New System.Drawing.Point(142, 54)
            Me.Label79.Name = "Label79"
            Me.Label79.Size = New System.Drawing.Size(69, 13)
            Me.Label79.TabIndex = 103
            Me.Label79.Text = "rinviare di "
            '
            'Label77
            '
            Me.Label77.AutoSize = True
            Me.Label77.BackColor = System.Drawing.Color.Transparent
            Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label77.Location = New System.Drawing.Point(8, 77)
            Me.Label77.Name = "Label77"
            Me.Label77.Size = New System.Drawing.Size(88, 13)
            Me.Label77.TabIndex = 102
            Me.Label77.Text = "Scadenza del:"
            '
            'Label76
            '
            Me.Label76.AutoSize = True
            Me.Label76.BackColor = System.Drawing.Color.Transparent
            Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label76.Location = New System.Drawing.Point(8, 54)
            Me.Label76.Name = "Label76"
            Me.Label76.Size = New System.Drawing.Size(88, 13)
            Me.Label76.TabIndex = 100
            Me.Label76.Text = "Scadenza del:"
            '
            'Label78
            '
            Me.Label78.BackColor = System.Drawing.Color.Transparent
            Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label78.Location = New System.Drawing.Point(8, 18)
            Me.Label78.Name = "Label78"
            Me.Label78.Size = New System.Drawing.Size(592, 29)
            Me.Label78.TabIndex = 22
            Me.Label78.Text = "Eventuali scadenze elaborate automaticamente e relative a incassi che vengano a c" & _
                "adere nelle date sotto indicate verranno automaticamente rinviate del numero di " & _
                "giorni desiderato."
            '
            'UiGroupBox5
            '
            Me.UiGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox5.Controls.Add(Me.editDecimali)
            Me.UiGroupBox5.Controls.Add(Me.Label100)
            Me.UiGroupBox5.Controls.Add(Me.cboLiquidazioneIVA)
            Me.UiGroupBox5.Controls.Add(Me.Label83)
            Me.UiGroupBox5.Controls.Add(Me.chkOnEmissione)
            Me.UiGroupBox5.Controls.Add(Me.Label40)
            Me.UiGroupBox5.Controls.Add(Me.cboPagamentoScadenze)
            Me.UiGroupBox5.Controls.Add(Me.Label37)
            Me.UiGroupBox5.Controls.Add(Me.cboPeriodoIVA)
            Me.UiGroupBox5.Controls.Add(Me.Label38)
            Me.UiGroupBox5.Controls.Add(Me.Label36)
            Me.UiGroupBox5.Controls.Add(Me.Label35)
            Me.UiGroupBox5.Controls.Add(Me.cboBilancioCEE)
            Me.UiGroupBox5.Controls.Add(Me.chkIva)
            Me.UiGroupBox5.Controls.Add(Me.Label41)
            Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Equal
            Me.UiGroupBox5.Location = New System.Drawing.Point(0, 0)
            Me.UiGroupBox5.Name = "UiGroupBox5"
            Me.UiGroupBox5.Size = New System.Drawing.Size(612, 152)
            Me.UiGroupBox5.TabIndex = 3
            Me.UiGroupBox5.Text = "Amministrative"
            Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'editDecimali
            '
            Me.editDecimali.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editDecimali.Location = New System.Drawing.Point(195, 13)
            Me.editDecimali.Maximum = 5
            Me.editDecimali.Name = "editDecimali"
            Me.editDecimali.Size = New System.Drawing.Size(40, 21)
            Me.editDecimali.TabIndex = 0
            Me.editDecimali.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editDecimali.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label100
            '
            Me.Label100.AutoSize = True
            Me.Label100.BackColor = System.Drawing.Color.Transparent
            Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label100.Location = New System.Drawing.Point(289, 64)
            Me.Label100.Name = "Label100"
            Me.Label100.Size = New System.Drawing.Size(83, 13)
            Me.Label100.TabIndex = 123
            Me.Label100.Text = "liquidata per:"
            '
            'cboLiquidazioneIVA
            '
            Me.cboLiquidazioneIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboLiquidazioneIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            UiComboBoxItem1.FormatStyle.Alpha = 0
            UiComboBoxItem1.IsSeparator = False
            UiComboBoxItem1.Text = "Competenza"
            UiComboBoxItem1.Value = CType(1, Short)
            UiComboBoxItem2.FormatStyle.Alpha = 0
            UiComboBoxItem2.IsSeparator = False
            UiComboBoxItem2.Text = "Cassa"
            UiComboBoxItem2.Value = CType(2, Short)
            Me.cboLiquidazioneIVA.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
            Me.cboLiquidazioneIVA.Location = New System.Drawing.Point(373, 61)
            Me.cboLiquidazioneIVA.Name = "cboLiquidazioneIVA"
            Me.cboLiquidazioneIVA.Size = New System.Drawing.Size(107, 21)
            Me.cboLiquidazioneIVA.TabIndex = 3
            Me.cboLiquidazioneIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label83
            '
            Me.Label83.BackColor = System.Drawing.Color.Transparent
            Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label83.Location = New System.Drawing.Point(215, 130)
            Me.Label83.Name = "Label83"
            Me.Label83.Size = New System.Drawing.Size(405, 19)
            Me.Label83.TabIndex = 121
            Me.Label83.Text = "modifica la registrazione contabile alla emissione di un documento"
            '
            'chkOnEmissione
            '
            Me.chkOnEmissione.BackColor = System.Drawing.Color.Transparent
            Me.chkOnEmissione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkOnEmissione.Location = New System.Drawing.Point(12, 129)
            Me.chkOnEmissione.Name = "chkOnEmissione"
            Me.chkOnEmissione.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.chkOnEmissione.Size = New System.Drawing.Size(197, 16)
            Me.chkOnEmissione.TabIndex = 6
            Me.chkOnEmissione.Text = "Modifica registr. contabile"
            Me.chkOnEmissione.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
            Me.chkOnEmissione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label40
            '
            Me.Label40.AutoSize = True
            Me.Label40.BackColor = System.Drawing.Color.Transparent
            Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label40.Location = New System.Drawing.Point(8, 88)
            Me.Label40.Name = "Label40"
            Me.Label40.Size = New System.Drawing.Size(133, 13)
            Me.Label40.TabIndex = 119
            Me.Label40.Text = "Pagamento scadenze:"
            '
            'cboPagamentoScadenze
            '
            Me.cboPagamentoScadenze.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboPagamentoScadenze.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            UiComboBoxItem3.FormatStyle.Alpha = 0
            UiComboBoxItem3.IsSeparator = False
            UiComboBoxItem3.Text = "Automatico"
            UiComboBoxItem3.Value = CType(False, Object)
            UiComboBoxItem4.FormatStyle.Alpha = 0
            UiComboBoxItem4.IsSeparator = False
            UiComboBoxItem4.Text = "Manuale"
            UiComboBoxItem4.Value = CType(True, Object)
            Me.cboPagamentoScadenze.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem3, UiComboBoxItem4})
            Me.cboPagamentoScadenze.Location = New System.Drawing.Point(195, 85)
            Me.cboPagamentoScadenze.Name = "cboPagamentoScadenze"
            Me.cboPagamentoScadenze.Size = New System.Drawing.Size(88, 21)
            Me.cboPagamentoScadenze.TabIndex = 4
            Me.cboPagamentoScadenze.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label37
            '
            Me.Label37.AutoSize = True
            Me.Label37.BackColor = System.Drawing.Color.Transparent
            Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label37.Location = New System.Drawing.Point(8, 64)
            Me.Label37.Name = "Label37"
            Me.Label37.Size = New System.Drawing.Size(96, 13)
            Me.Label37.TabIndex = 117
            Me.Label37.Text = "Periodicità IVA:"
            '
            'cboPeriodoIVA
            '
            Me.cboPeriodoIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboPeriodoIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            UiComboBoxItem5.FormatStyle.Alpha = 0
            UiComboBoxItem5.IsSeparator = False
            UiComboBoxItem5.Text = "Mensile"
            UiComboBoxItem5.Value = CType(1, Short)
            UiComboBoxItem6.FormatStyle.Alpha = 0
            UiComboBoxItem6.IsSeparator = False
            UiComboBoxItem6.Text = "Trimestrale"
            UiComboBoxItem6.Value = CType(2, Short)
            Me.cboPeriodoIVA.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem5, UiComboBoxItem6})
            Me.cboPeriodoIVA.Location = New System.Drawing.Point(195, 61)
            Me.cboPeriodoIVA.Name = "cboPeriodoIVA"
            Me.cboPeriodoIVA.Size = New System.Drawing.Size(88, 21)
            Me.cboPeriodoIVA.TabIndex = 2
            Me.cboPeriodoIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label38
            '
            Me.Label38.AutoSize = True
            Me.Label38.BackColor = System.Drawing.Color.Transparent
            Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label38.Location = New System.Drawing.Point(215, 110)
            Me.Label38.Name = "Label38"
            Me.Label38.Size = New System.Drawing.Size(356, 13)
            Me.Label38.TabIndex = 3
            Me.Label38.Text = "i prezzi indicati nei documenti sono da intendersi IVA esclusa"
            '
            'Label36
            '
            Me.Label36.AutoSize = True
            Me.Label36.BackColor = System.Drawing.Color.Transparent
            Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label36.Location = New System.Drawing.Point(239, 18)
            Me.Label36.Name = "Label36"
            Me.Label36.Size = New System.Drawing.Size(310, 13)
            Me.Label36.TabIndex = 18
            Me.Label36.Text = "(decimali per i valori da non pagare o contabilizzare)"
            '
            'Label35
            '
            Me.Label35.AutoSize = True
            Me.Label35.BackColor = System.Drawing.Color.Transparent
            Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label35.Location = New System.Drawing.Point(8, 41)
            Me.Label35.Name = "Label35"
            Me.Label35.Size = New System.Drawing.Size(148, 13)
            Me.Label35.TabIndex = 17
            Me.Label35.Text = "Bilancio CEE predefinito:"
            '
            'cboBilancioCEE
            '
            Me.cboBilancioCEE.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboBilancioCEE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            UiComboBoxItem7.FormatStyle.Alpha = 0
            UiComboBoxItem7.IsSeparator = False
            UiComboBoxItem7.Text = "Normale"
            UiComboBoxItem7.Value = CType(2, Short)
            UiComboBoxItem8.FormatStyle.Alpha = 0
            UiComboBoxItem8.IsSeparator = False
            UiComboBoxItem8.Text = "Abbreviato"
            UiComboBoxItem8.Value = CType(1, Short)
            Me.cboBilancioCEE.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem7, UiComboBoxItem8})
            Me.cboBilancioCEE.Location = New System.Drawing.Point(195, 38)
            Me.cboBilancioCEE.Name = "cboBilancioCEE"
            Me.cboBilancioCEE.Size = New System.Drawing.Size(104, 21)
            Me.cboBilancioCEE.TabIndex = 1
            Me.cboBilancioCEE.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'chkIva
            '
            Me.chkIva.BackColor = System.Drawing.Color.Transparent
            Me.chkIva.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkIva.Location = New System.Drawing.Point(12, 109)
            Me.chkIva.Name = "chkIva"
            Me.chkIva.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.chkIva.Size = New System.Drawing.Size(197, 16)
            Me.chkIva.TabIndex = 5
            Me.chkIva.Text = "IVA Esclusa nei documenti"
            Me.chkIva.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
            Me.chkIva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
            '
            'Label41
            '
            Me.Label41.AutoSize = True
            Me.Label41.BackColor = System.Drawing.Color.Transparent
            Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label41.Location = New System.Drawing.Point(8, 18)
            Me.Label41.Name = "Label41"
            Me.Label41.Size = New System.Drawing.Size(122, 13)
            Me.Label41.TabIndex = 1
            Me.Label41.Text = "Numero di decimali:"
            '
            'gbRecapiti
            '
            Me.gbRecapiti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.gbRecapiti.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Office2007
            Me.gbRecapiti.Controls.Add(Me.UiGroupBox6)
            Me.gbRecapiti.Controls.Add(Me.UiGroupBox7)
            Me.gbRecapiti.Controls.Add(Me.UiGroupBox8)
            Me.gbRecapiti.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
            Me.gbRecapiti.Location = New System.Drawing.Point(1, 29)
            Me.gbRecapiti.Name = "gbRecapiti"
            Me.gbRecapiti.Size = New System.Drawing.Size(619, 335)
            Me.gbRecapiti.TabIndex = 1
            Me.gbRecapiti.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'UiGroupBox6
            '
            Me.UiGroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox6.Controls.Add(Me.Label53)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleTel2)
            Me.UiGroupBox6.Controls.Add(Me.Label54)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleFax)
            Me.UiGroupBox6.Controls.Add(Me.Label58)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleTel1)
            Me.UiGroupBox6.Controls.Add(Me.Label60)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleIndirizzo)
            Me.UiGroupBox6.Controls.Add(Me.Label61)
            Me.UiGroupBox6.Controls.Add(Me.Label62)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleProvincia)
            Me.UiGroupBox6.Controls.Add(Me.Label63)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleCAP)
            Me.UiGroupBox6.Controls.Add(Me.editSedeLegaleLocalità)
            Me.UiGroupBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox6.FrameStyle = Janus.Windows.EditControls.FrameStyle.Equal
            Me.UiGroupBox6.Location = New System.Drawing.Point(0, 0)
            Me.UiGroupBox6.Name = "UiGroupBox6"
            Me.UiGroupBox6.Size = New System.Drawing.Size(618, 112)
            Me.UiGroupBox6.TabIndex = 3
            Me.UiGroupBox6.Text = "Sede legale"
            Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'Label53
            '
            Me.Label53.AutoSize = True
            Me.Label53.BackColor = System.Drawing.Color.Transparent
            Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label53.Location = New System.Drawing.Point(184, 64)
            Me.Label53.Name = "Label53"
            Me.Label53.Size = New System.Drawing.Size(12, 13)
            Me.Label53.TabIndex = 111
            Me.Label53.Text = "-"
            '
            'editSedeLegaleTel2
            '
            Me.editSedeLegaleTel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editSedeLegaleTel2.Location = New System.Drawing.Point(197, 61)
            Me.editSedeLegaleTel2.MaxLength = 25
            Me.editSedeLegaleTel2.Name = "editSedeLegaleTel2"
            Me.editSedeLegaleTel2.Size = New System.Drawing.Size(75, 21)
            Me.editSedeLegaleTel2.TabIndex = 5
            Me.editSedeLegaleTel2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editSedeLegaleTel2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label54
            '
            Me.Label54.AutoSize = True
            Me.Label54.BackColor = System.Drawing.Color.Transparent
            Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label54.Location = New System.Drawing.Point(8, 87)
            Me.Label54.Name = "Label54"
            Me.Label54.Size = New System.Drawing.Size(31, 13)
            Me.Label54.TabIndex = 110
            Me.Label54.Text = "Fax:"
            '
            'editSedeLegaleFax
            '
            Me.editSedeLegaleFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editSedeLegaleFax.Location = New System.Drawing.Point(109, 84)
            Me.editSedeLegaleFax.MaxLength = 25
            Me.editSedeLegaleFax.Name = "editSedeLegaleFax"
            Me.editSedeLegaleFax.Size = New System.Drawing.Size(75, 21)
            Me.editSedeLegaleFax.TabIndex = 6
            Me.editSedeLegaleFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editSedeLegaleFax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label58
            '
            Me.Label58.AutoSize = True
            Me.Label58.BackColor = System.Drawing.Color.Transparent
            Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label58.Location = New System.Drawing.Point(8, 64)
            Me.Label58.Name = "Label58"
            Me.Label58.Size = New System.Drawing.Size(56, 13)
            Me.Label58.TabIndex = 102
            Me.Label58.Text = "Telefoni:"
            '
            'editSedeLegaleTel1
            '
            Me.editSedeLegaleTel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editSedeLegaleTel1.Location = New System.Drawing.Point(109, 61)
            Me.editSedeLegaleTel1.MaxLength = 25
            Me.editSedeLegaleTel1.Name = "editSedeLegaleTel1"
            Me.editSedeLegaleTel1.Size = New System.Drawing.Size(75, 21)
            Me.editSedeLegaleTel1.TabIndex = 4
            Me.editSedeLegaleTel1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editSedeLegaleTel1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label60
            '
            Me.Label60.BackColor = System.Drawing.Color.Transparent
            Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label60.Location = New System.Drawing.Point(8, 18)
            Me.Label60.Name = "Label60"
            Me.Label60.Size = New System.Drawing.Size(97, 16)
            Me.Label60.TabIndex = 89
            Me.Label60.Text = "Indirizzo:"
            '
            'editSedeLegaleIndirizzo
            '
            Me.editSedeLegaleIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editSedeLegaleIndirizzo.Location = New System.Drawing.Point(109, 15)
            Me.editSedeLegaleIndirizzo.MaxLength = 60
            Me.editSedeLegaleIndirizzo.Name = "editSedeLegaleIndirizzo"
            Me.editSedeLegaleIndirizzo.Size = New System.Drawing.Size(484, 21)
            Me.editSedeLegaleIndirizzo.TabIndex = 0
            Me.editSedeLegaleIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editSedeLegaleIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label61
            '
            Me.Label61.AutoSize = True
            Me.Label61.BackColor = System.Drawing.Color.Transparent
            Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label61.Location = New System.Drawing.Point(8, 41)
            Me.Label61.Name = "Label61"
            Me.Label61.Size = New System.Drawing.Size(55, 13)
            Me.Label61.TabIndex = 92
            Me.Label61.Text = "Località:"
            '
            'Label62
            '
            Me.Label62.AutoSize = True
            Me.Label62.BackColor = System.Drawing.Color.Transparent
            Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label62.Location = New System.Drawing.Point(407, 41)
            Me.Label62.Name = "Label62"
            Me.Label62.Size = New System.Drawing.Size(41, 13)
            Me.Label62.TabIndex = 96
            Me.Label62.Text = "Prov.:"
            '
            'editSedeLegaleProvincia
            '
            Me.editSedeLegaleProvincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editSedeLegaleProvincia.Location = New System.Drawing.Point(451, 38)
            Me.editSedeLegaleProvincia.MaxLength = 3
            Me.editSedeLegaleProvincia.Name = "editSedeLegaleProvincia"
            Me.editSedeLegaleProvincia.Size = New System.Drawing.Size(27, 21)
            Me.editSedeLegaleProvincia.TabIndex = 2
            Me.editSedeLegaleProvincia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editSedeLegaleProvincia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label63
            '
            Me.Label63.AutoSize = True
            Me.Label63.BackColor = System.Drawing.Color.Transparent
            Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label63.Location = New System.Drawing.Point(485, 41)
            Me.Label63.Name = "Label63"
            Me.Label63.Size = New System.Drawing.Size(36, 13)
            Me.Label63.TabIndex = 94
            Me.Label63.Text = "CAP:"
            '
            'editSedeLegaleCAP
            '
            Me.editSedeLegaleCAP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editSedeLegaleCAP.Location = New System.Drawing.Point(526, 38)
            Me.editSedeLegaleCAP.MaxLength = 8
            Me.editSedeLegaleCAP.Name = "editSedeLegaleCAP"
        End Sub

    End Class

End Namespace
