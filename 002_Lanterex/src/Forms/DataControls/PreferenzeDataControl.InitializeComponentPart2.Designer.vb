Namespace Forms.DataControls
Partial Public Class PreferenzeDataControl
    Inherits DataControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim UiComboBoxItem37 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem38 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem39 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem40 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem41 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem42 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem43 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem44 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem45 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem46 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem47 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem48 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem49 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem50 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem51 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem52 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem53 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem54 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem55 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem56 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem57 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem58 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem59 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem60 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem61 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem62 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem63 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem64 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem65 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout18 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreferenzeDataControl))
        Dim GridEXLayout19 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout20 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim UiComboBoxItem66 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem67 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem68 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem69 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem70 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem71 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem72 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem73 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem74 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem75 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout21 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout22 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout23 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout24 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout25 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout26 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout27 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout28 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        '
        'editEmailBody
        '
        Me.editEmailBody.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editEmailBody.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(8, 20)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(128, 13)
        Me.Label96.TabIndex = 108
        Me.Label96.Text = "Testo del messaggio:"
        '
        'UiGroupBox9
        '
        Me.UiGroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox9.Controls.Add(Me.cboCausalePagamentoRitenuta)
        Me.UiGroupBox9.Controls.Add(Me.Label101)
        Me.UiGroupBox9.Controls.Add(Me.chkCambioStato)
        Me.UiGroupBox9.Controls.Add(Me.chkNumeroDocConAnno)
        Me.UiGroupBox9.Controls.Add(Me.chkOttimizzaEmissioneOrdini)
        Me.UiGroupBox9.Controls.Add(Me.Label99)
        Me.UiGroupBox9.Controls.Add(Me.editUM)
        Me.UiGroupBox9.Controls.Add(Me.cboListinoDocumenti)
        Me.UiGroupBox9.Controls.Add(Me.cboMagazzinoDocumenti)
        Me.UiGroupBox9.Controls.Add(Me.cboIVADocumenti)
        Me.UiGroupBox9.Controls.Add(Me.Label93)
        Me.UiGroupBox9.Controls.Add(Me.Label92)
        Me.UiGroupBox9.Controls.Add(Me.Label91)
        Me.UiGroupBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox9.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox9.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox9.Name = "UiGroupBox9"
        Me.UiGroupBox9.Size = New System.Drawing.Size(615, 136)
        Me.UiGroupBox9.TabIndex = 2
        Me.UiGroupBox9.Text = "Compilazione"
        Me.UiGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboCausalePagamentoRitenuta
        '
        Me.cboCausalePagamentoRitenuta.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboCausalePagamentoRitenuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem37.FormatStyle.Alpha = 0
        UiComboBoxItem37.IsSeparator = False
        UiComboBoxItem37.Text = "A"
        UiComboBoxItem37.Value = "A"
        UiComboBoxItem38.FormatStyle.Alpha = 0
        UiComboBoxItem38.IsSeparator = False
        UiComboBoxItem38.Text = "B"
        UiComboBoxItem38.Value = "B"
        UiComboBoxItem39.FormatStyle.Alpha = 0
        UiComboBoxItem39.IsSeparator = False
        UiComboBoxItem39.Text = "C"
        UiComboBoxItem39.Value = "C"
        UiComboBoxItem40.FormatStyle.Alpha = 0
        UiComboBoxItem40.IsSeparator = False
        UiComboBoxItem40.Text = "D"
        UiComboBoxItem40.Value = "D"
        UiComboBoxItem41.FormatStyle.Alpha = 0
        UiComboBoxItem41.IsSeparator = False
        UiComboBoxItem41.Text = "E"
        UiComboBoxItem41.Value = "E"
        UiComboBoxItem42.FormatStyle.Alpha = 0
        UiComboBoxItem42.IsSeparator = False
        UiComboBoxItem42.Text = "F"
        UiComboBoxItem42.Value = "F"
        UiComboBoxItem43.FormatStyle.Alpha = 0
        UiComboBoxItem43.IsSeparator = False
        UiComboBoxItem43.Text = "G"
        UiComboBoxItem43.Value = "G"
        UiComboBoxItem44.FormatStyle.Alpha = 0
        UiComboBoxItem44.IsSeparator = False
        UiComboBoxItem44.Text = "H"
        UiComboBoxItem44.Value = "H"
        UiComboBoxItem45.FormatStyle.Alpha = 0
        UiComboBoxItem45.IsSeparator = False
        UiComboBoxItem45.Text = "I"
        UiComboBoxItem45.Value = "I"
        UiComboBoxItem46.FormatStyle.Alpha = 0
        UiComboBoxItem46.IsSeparator = False
        UiComboBoxItem46.Text = "L"
        UiComboBoxItem46.Value = "L"
        UiComboBoxItem47.FormatStyle.Alpha = 0
        UiComboBoxItem47.IsSeparator = False
        UiComboBoxItem47.Text = "L1"
        UiComboBoxItem47.Value = "L1"
        UiComboBoxItem48.FormatStyle.Alpha = 0
        UiComboBoxItem48.IsSeparator = False
        UiComboBoxItem48.Text = "M"
        UiComboBoxItem48.Value = "M"
        UiComboBoxItem49.FormatStyle.Alpha = 0
        UiComboBoxItem49.IsSeparator = False
        UiComboBoxItem49.Text = "M1"
        UiComboBoxItem49.Value = "M1"
        UiComboBoxItem50.FormatStyle.Alpha = 0
        UiComboBoxItem50.IsSeparator = False
        UiComboBoxItem50.Text = "M2"
        UiComboBoxItem50.Value = "M2"
        UiComboBoxItem51.FormatStyle.Alpha = 0
        UiComboBoxItem51.IsSeparator = False
        UiComboBoxItem51.Text = "N"
        UiComboBoxItem51.Value = "N"
        UiComboBoxItem52.FormatStyle.Alpha = 0
        UiComboBoxItem52.IsSeparator = False
        UiComboBoxItem52.Text = "O"
        UiComboBoxItem52.Value = "O"
        UiComboBoxItem53.FormatStyle.Alpha = 0
        UiComboBoxItem53.IsSeparator = False
        UiComboBoxItem53.Text = "O1"
        UiComboBoxItem53.Value = "O1"
        UiComboBoxItem54.FormatStyle.Alpha = 0
        UiComboBoxItem54.IsSeparator = False
        UiComboBoxItem54.Text = "P"
        UiComboBoxItem54.Value = "P"
        UiComboBoxItem55.FormatStyle.Alpha = 0
        UiComboBoxItem55.IsSeparator = False
        UiComboBoxItem55.Text = "Q"
        UiComboBoxItem55.Value = "Q"
        UiComboBoxItem56.FormatStyle.Alpha = 0
        UiComboBoxItem56.IsSeparator = False
        UiComboBoxItem56.Text = "R"
        UiComboBoxItem56.Value = "R"
        UiComboBoxItem57.FormatStyle.Alpha = 0
        UiComboBoxItem57.IsSeparator = False
        UiComboBoxItem57.Text = "S"
        UiComboBoxItem57.Value = "S"
        UiComboBoxItem58.FormatStyle.Alpha = 0
        UiComboBoxItem58.IsSeparator = False
        UiComboBoxItem58.Text = "T"
        UiComboBoxItem58.Value = "T"
        UiComboBoxItem59.FormatStyle.Alpha = 0
        UiComboBoxItem59.IsSeparator = False
        UiComboBoxItem59.Text = "U"
        UiComboBoxItem59.Value = "U"
        UiComboBoxItem60.FormatStyle.Alpha = 0
        UiComboBoxItem60.IsSeparator = False
        UiComboBoxItem60.Text = "V"
        UiComboBoxItem60.Value = "V"
        UiComboBoxItem61.FormatStyle.Alpha = 0
        UiComboBoxItem61.IsSeparator = False
        UiComboBoxItem61.Text = "V1"
        UiComboBoxItem61.Value = "V1"
        UiComboBoxItem62.FormatStyle.Alpha = 0
        UiComboBoxItem62.IsSeparator = False
        UiComboBoxItem62.Text = "W"
        UiComboBoxItem62.Value = "W"
        UiComboBoxItem63.FormatStyle.Alpha = 0
        UiComboBoxItem63.IsSeparator = False
        UiComboBoxItem63.Text = "X"
        UiComboBoxItem63.Value = "X"
        UiComboBoxItem64.FormatStyle.Alpha = 0
        UiComboBoxItem64.IsSeparator = False
        UiComboBoxItem64.Text = "Y"
        UiComboBoxItem64.Value = "Y"
        UiComboBoxItem65.FormatStyle.Alpha = 0
        UiComboBoxItem65.IsSeparator = False
        UiComboBoxItem65.Text = "ZO"
        UiComboBoxItem65.Value = "ZO"
        Me.cboCausalePagamentoRitenuta.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem37, UiComboBoxItem38, UiComboBoxItem39, UiComboBoxItem40, UiComboBoxItem41, UiComboBoxItem42, UiComboBoxItem43, UiComboBoxItem44, UiComboBoxItem45, UiComboBoxItem46, UiComboBoxItem47, UiComboBoxItem48, UiComboBoxItem49, UiComboBoxItem50, UiComboBoxItem51, UiComboBoxItem52, UiComboBoxItem53, UiComboBoxItem54, UiComboBoxItem55, UiComboBoxItem56, UiComboBoxItem57, UiComboBoxItem58, UiComboBoxItem59, UiComboBoxItem60, UiComboBoxItem61, UiComboBoxItem62, UiComboBoxItem63, UiComboBoxItem64, UiComboBoxItem65})
        Me.cboCausalePagamentoRitenuta.Location = New System.Drawing.Point(162, 85)
        Me.cboCausalePagamentoRitenuta.Name = "cboCausalePagamentoRitenuta"
        Me.cboCausalePagamentoRitenuta.Size = New System.Drawing.Size(45, 21)
        Me.cboCausalePagamentoRitenuta.TabIndex = 3
        Me.cboCausalePagamentoRitenuta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 90)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(128, 13)
        Me.Label101.TabIndex = 120
        Me.Label101.Text = "Causale modello CU:"
        '
        'chkCambioStato
        '
        Me.chkCambioStato.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkCambioStato.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCambioStato.Location = New System.Drawing.Point(352, 101)
        Me.chkCambioStato.Name = "chkCambioStato"
        Me.chkCambioStato.Size = New System.Drawing.Size(259, 29)
        Me.chkCambioStato.TabIndex = 7
        Me.chkCambioStato.Text = "Consenti cambio manuale dello Stato dei DDT"
        Me.chkCambioStato.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkCambioStato.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkNumeroDocConAnno
        '
        Me.chkNumeroDocConAnno.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkNumeroDocConAnno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNumeroDocConAnno.Location = New System.Drawing.Point(352, 72)
        Me.chkNumeroDocConAnno.Name = "chkNumeroDocConAnno"
        Me.chkNumeroDocConAnno.Size = New System.Drawing.Size(259, 38)
        Me.chkNumeroDocConAnno.TabIndex = 6
        Me.chkNumeroDocConAnno.Text = "Aggiungi anno in corso al numero documento (1/2013)"
        Me.chkNumeroDocConAnno.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkNumeroDocConAnno.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkOttimizzaEmissioneOrdini
        '
        Me.chkOttimizzaEmissioneOrdini.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkOttimizzaEmissioneOrdini.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOttimizzaEmissioneOrdini.Location = New System.Drawing.Point(352, 43)
        Me.chkOttimizzaEmissioneOrdini.Name = "chkOttimizzaEmissioneOrdini"
        Me.chkOttimizzaEmissioneOrdini.Size = New System.Drawing.Size(259, 43)
        Me.chkOttimizzaEmissioneOrdini.TabIndex = 5
        Me.chkOttimizzaEmissioneOrdini.Text = "Ottimizza emissione di documenti con ordini importati (aziende grandi)"
        Me.chkOttimizzaEmissioneOrdini.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkOttimizzaEmissioneOrdini.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(349, 20)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(163, 13)
        Me.Label99.TabIndex = 117
        Me.Label99.Text = "Unità di misura predefinita:"
        '
        'editUM
        '
        Me.editUM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUM.Location = New System.Drawing.Point(540, 15)
        Me.editUM.MaxLength = 15
        Me.editUM.Name = "editUM"
        Me.editUM.Size = New System.Drawing.Size(71, 21)
        Me.editUM.TabIndex = 4
        Me.editUM.Text = "N."
        Me.editUM.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editUM.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboListinoDocumenti
        '
        GridEXLayout18.LayoutString = resources.GetString("cboListinoDocumenti_DesignTimeLayout.LayoutString")
        Me.cboListinoDocumenti.DesignTimeLayout = GridEXLayout18
        Me.cboListinoDocumenti.Feature = Nothing
        Me.cboListinoDocumenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboListinoDocumenti.GridEX = Nothing
        Me.cboListinoDocumenti.Location = New System.Drawing.Point(162, 61)
        Me.cboListinoDocumenti.Name = "cboListinoDocumenti"
        Me.cboListinoDocumenti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboListinoDocumenti.ProcessUpDownArrowKeys = True
        Me.cboListinoDocumenti.SelectedIndex = -1
        Me.cboListinoDocumenti.SelectedItem = Nothing
        Me.cboListinoDocumenti.ShouldUpdateDataBase = True
        Me.cboListinoDocumenti.ShowBorders = True
        Me.cboListinoDocumenti.ShowEditButton = True
        Me.cboListinoDocumenti.Size = New System.Drawing.Size(174, 21)
        Me.cboListinoDocumenti.TabIndex = 2
        Me.cboListinoDocumenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboListinoDocumenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboMagazzinoDocumenti
        '
        GridEXLayout19.LayoutString = resources.GetString("cboMagazzinoDocumenti_DesignTimeLayout.LayoutString")
        Me.cboMagazzinoDocumenti.DesignTimeLayout = GridEXLayout19
        Me.cboMagazzinoDocumenti.Feature = Nothing
        Me.cboMagazzinoDocumenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMagazzinoDocumenti.GridEX = Nothing
        Me.cboMagazzinoDocumenti.Location = New System.Drawing.Point(162, 38)
        Me.cboMagazzinoDocumenti.Name = "cboMagazzinoDocumenti"
        Me.cboMagazzinoDocumenti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboMagazzinoDocumenti.ProcessUpDownArrowKeys = True
        Me.cboMagazzinoDocumenti.SelectedIndex = -1
        Me.cboMagazzinoDocumenti.SelectedItem = Nothing
        Me.cboMagazzinoDocumenti.ShouldUpdateDataBase = True
        Me.cboMagazzinoDocumenti.ShowBorders = True
        Me.cboMagazzinoDocumenti.ShowEditButton = True
        Me.cboMagazzinoDocumenti.Size = New System.Drawing.Size(174, 21)
        Me.cboMagazzinoDocumenti.TabIndex = 1
        Me.cboMagazzinoDocumenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboMagazzinoDocumenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboIVADocumenti
        '
        GridEXLayout20.LayoutString = resources.GetString("cboIVADocumenti_DesignTimeLayout.LayoutString")
        Me.cboIVADocumenti.DesignTimeLayout = GridEXLayout20
        Me.cboIVADocumenti.Feature = Nothing
        Me.cboIVADocumenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIVADocumenti.GridEX = Nothing
        Me.cboIVADocumenti.Location = New System.Drawing.Point(162, 15)
        Me.cboIVADocumenti.Name = "cboIVADocumenti"
        Me.cboIVADocumenti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboIVADocumenti.ProcessUpDownArrowKeys = True
        Me.cboIVADocumenti.SelectedIndex = -1
        Me.cboIVADocumenti.SelectedItem = Nothing
        Me.cboIVADocumenti.ShouldUpdateDataBase = True
        Me.cboIVADocumenti.ShowBorders = True
        Me.cboIVADocumenti.ShowEditButton = True
        Me.cboIVADocumenti.Size = New System.Drawing.Size(174, 21)
        Me.cboIVADocumenti.TabIndex = 0
        Me.cboIVADocumenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboIVADocumenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(8, 66)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(113, 13)
        Me.Label93.TabIndex = 112
        Me.Label93.Text = "Listino predefinito:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(8, 43)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(136, 13)
        Me.Label92.TabIndex = 110
        Me.Label92.Text = "Magazzino predefinito:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(8, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(148, 13)
        Me.Label91.TabIndex = 108
        Me.Label91.Text = "Causale IVA predefinita:"
        '
        'gbSdi
        '
        Me.gbSdi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSdi.BackColor = System.Drawing.SystemColors.Control
        Me.gbSdi.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbSdi.Controls.Add(Me.sdiAbbinaArticoli)
        Me.gbSdi.Controls.Add(Me.sdiExportAsPdf)
        Me.gbSdi.Controls.Add(Me.sdiApiKey)
        Me.gbSdi.Controls.Add(Me.Label116)
        Me.gbSdi.Controls.Add(Me.sdiUltimoDownload)
        Me.gbSdi.Controls.Add(Me.Label117)
        Me.gbSdi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSdi.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbSdi.Location = New System.Drawing.Point(1, 29)
        Me.gbSdi.Name = "gbSdi"
        Me.gbSdi.Size = New System.Drawing.Size(615, 335)
        Me.gbSdi.TabIndex = 122
        Me.gbSdi.Text = "Servizio interscambio fatture (Sdi)"
        Me.gbSdi.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'sdiAbbinaArticoli
        '
        Me.sdiAbbinaArticoli.BackColor = System.Drawing.Color.Transparent
        Me.sdiAbbinaArticoli.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sdiAbbinaArticoli.CheckedValue = True
        Me.sdiAbbinaArticoli.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.sdiAbbinaArticoli.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sdiAbbinaArticoli.Location = New System.Drawing.Point(12, 98)
        Me.sdiAbbinaArticoli.Name = "sdiAbbinaArticoli"
        Me.sdiAbbinaArticoli.Size = New System.Drawing.Size(223, 18)
        Me.sdiAbbinaArticoli.TabIndex = 3
        Me.sdiAbbinaArticoli.Text = "Abbina articoli fatture di acquisto:"
        Me.sdiAbbinaArticoli.UncheckedValue = False
        Me.sdiAbbinaArticoli.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'sdiExportAsPdf
        '
        Me.sdiExportAsPdf.BackColor = System.Drawing.Color.Transparent
        Me.sdiExportAsPdf.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sdiExportAsPdf.CheckedValue = True
        Me.sdiExportAsPdf.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.sdiExportAsPdf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sdiExportAsPdf.Location = New System.Drawing.Point(11, 75)
        Me.sdiExportAsPdf.Name = "sdiExportAsPdf"
        Me.sdiExportAsPdf.Size = New System.Drawing.Size(224, 21)
        Me.sdiExportAsPdf.TabIndex = 2
        Me.sdiExportAsPdf.Text = "Allega PDF fattura:"
        Me.sdiExportAsPdf.UncheckedValue = False
        Me.sdiExportAsPdf.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'sdiApiKey
        '
        Me.sdiApiKey.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sdiApiKey.Location = New System.Drawing.Point(222, 23)
        Me.sdiApiKey.Mask = "AAAAAAAA-AAAA-AAAA-AAAA-AAAAAAAAAAAA"
        Me.sdiApiKey.Name = "sdiApiKey"
        Me.sdiApiKey.Size = New System.Drawing.Size(259, 21)
        Me.sdiApiKey.TabIndex = 0
        Me.sdiApiKey.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(9, 53)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(138, 13)
        Me.Label116.TabIndex = 98
        Me.Label116.Text = "Ultimo aggiornamento:"
        '
        'sdiUltimoDownload
        '
        Me.sdiUltimoDownload.DateFormat = Janus.Windows.CalendarCombo.DateFormat.DayMonthYear
        Me.sdiUltimoDownload.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.sdiUltimoDownload.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.sdiUltimoDownload.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sdiUltimoDownload.Location = New System.Drawing.Point(222, 50)
        Me.sdiUltimoDownload.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.HighlightInvalidField
        Me.sdiUltimoDownload.Name = "sdiUltimoDownload"
        Me.sdiUltimoDownload.NullButtonText = "Nessuna"
        Me.sdiUltimoDownload.ShowNullButton = True
        Me.sdiUltimoDownload.ShowUpDown = True
        Me.sdiUltimoDownload.Size = New System.Drawing.Size(170, 21)
        Me.sdiUltimoDownload.TabIndex = 1
        Me.sdiUltimoDownload.TodayButtonText = "Oggi"
        Me.sdiUltimoDownload.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(8, 29)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(132, 13)
        Me.Label117.TabIndex = 89
        Me.Label117.Text = "Chiave di attivazione:"
        '
        'gbMerci
        '
        Me.gbMerci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbMerci.BackColor = System.Drawing.SystemColors.Control
        Me.gbMerci.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbMerci.Controls.Add(Me.UiGroupBox11)
        Me.gbMerci.Controls.Add(Me.UiGroupBox4)
        Me.gbMerci.Controls.Add(Me.UiGroupBox3)
        Me.gbMerci.Controls.Add(Me.UiGroupBox1)
        Me.gbMerci.Controls.Add(Me.UiGroupBox2)
        Me.gbMerci.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbMerci.Location = New System.Drawing.Point(1, 29)
        Me.gbMerci.Name = "gbMerci"
        Me.gbMerci.Size = New System.Drawing.Size(619, 335)
        Me.gbMerci.TabIndex = 4
        Me.gbMerci.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox11
        '
        Me.UiGroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox11.Controls.Add(Me.Label89)
        Me.UiGroupBox11.Controls.Add(Me.cboPortaECR)
        Me.UiGroupBox11.Controls.Add(Me.Label90)
        Me.UiGroupBox11.Controls.Add(Me.chkScontrino)
        Me.UiGroupBox11.Controls.Add(Me.cboPagamentoMerci)
        Me.UiGroupBox11.Controls.Add(Me.Label88)
        Me.UiGroupBox11.Controls.Add(Me.cboListinoMerci)
        Me.UiGroupBox11.Controls.Add(Me.Label87)
        Me.UiGroupBox11.Controls.Add(Me.cboMagazzinoMerci)
        Me.UiGroupBox11.Controls.Add(Me.Label84)
        Me.UiGroupBox11.Controls.Add(Me.cboCausaleMerci)
        Me.UiGroupBox11.Controls.Add(Me.Label85)
        Me.UiGroupBox11.Controls.Add(Me.Label86)
        Me.UiGroupBox11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox11.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox11.Location = New System.Drawing.Point(315, 149)
        Me.UiGroupBox11.Name = "UiGroupBox11"
        Me.UiGroupBox11.Size = New System.Drawing.Size(306, 185)
        Me.UiGroupBox11.TabIndex = 9
        Me.UiGroupBox11.Text = "Movimentazione manuale merci"
        Me.UiGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(219, 158)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(113, 35)
        Me.Label89.TabIndex = 17
        Me.Label89.Text = "Registratore di cassa (ECR)"
        '
        'cboPortaECR
        '
        Me.cboPortaECR.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPortaECR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem66.FormatStyle.Alpha = 0
        UiComboBoxItem66.IsSeparator = False
        UiComboBoxItem66.Text = "COM1"
        UiComboBoxItem66.Value = CType(1, Short)
        UiComboBoxItem67.FormatStyle.Alpha = 0
        UiComboBoxItem67.IsSeparator = False
        UiComboBoxItem67.Text = "COM2"
        UiComboBoxItem67.Value = CType(2, Short)
        UiComboBoxItem68.FormatStyle.Alpha = 0
        UiComboBoxItem68.IsSeparator = False
        UiComboBoxItem68.Text = "COM3"
        UiComboBoxItem68.Value = CType(3, Short)
        UiComboBoxItem69.FormatStyle.Alpha = 0
        UiComboBoxItem69.IsSeparator = False
        UiComboBoxItem69.Text = "COM4"
        UiComboBoxItem69.Value = CType(4, Short)
        UiComboBoxItem70.FormatStyle.Alpha = 0
        UiComboBoxItem70.IsSeparator = False
        UiComboBoxItem70.Text = "COM5"
        UiComboBoxItem70.Value = CType(5, Short)
        UiComboBoxItem71.FormatStyle.Alpha = 0
        UiComboBoxItem71.IsSeparator = False
        UiComboBoxItem71.Text = "COM6"
        UiComboBoxItem71.Value = CType(6, Short)
        UiComboBoxItem72.FormatStyle.Alpha = 0
        UiComboBoxItem72.IsSeparator = False
        UiComboBoxItem72.Text = "COM7"
        UiComboBoxItem72.Value = CType(7, Short)
        UiComboBoxItem73.FormatStyle.Alpha = 0
        UiComboBoxItem73.IsSeparator = False
        UiComboBoxItem73.Text = "COM8"
        UiComboBoxItem73.Value = CType(8, Short)
        UiComboBoxItem74.FormatStyle.Alpha = 0
        UiComboBoxItem74.IsSeparator = False
        UiComboBoxItem74.Text = "COM9"
        UiComboBoxItem74.Value = CType(9, Short)
        UiComboBoxItem75.FormatStyle.Alpha = 0
        UiComboBoxItem75.IsSeparator = False
        UiComboBoxItem75.Text = "USB"
        UiComboBoxItem75.Value = CType(10, Short)
        Me.cboPortaECR.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem66, UiComboBoxItem67, UiComboBoxItem68, UiComboBoxItem69, UiComboBoxItem70, UiComboBoxItem71, UiComboBoxItem72, UiComboBoxItem73, UiComboBoxItem74, UiComboBoxItem75})
        Me.cboPortaECR.Location = New System.Drawing.Point(121, 155)
        Me.cboPortaECR.Name = "cboPortaECR"
        Me.cboPortaECR.Size = New System.Drawing.Size(97, 21)
        Me.cboPortaECR.TabIndex = 5
        Me.cboPortaECR.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(9, 158)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(113, 13)
        Me.Label90.TabIndex = 16
        Me.Label90.Text = "Porta seriale/USB:"
        '
        'chkScontrino
        '
        Me.chkScontrino.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkScontrino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScontrino.Location = New System.Drawing.Point(9, 136)
        Me.chkScontrino.Name = "chkScontrino"
        Me.chkScontrino.Size = New System.Drawing.Size(126, 16)
        Me.chkScontrino.TabIndex = 4
        Me.chkScontrino.Text = "Default scontrini:"
        Me.chkScontrino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboPagamentoMerci
        '
        GridEXLayout21.LayoutString = resources.GetString("cboPagamentoMerci_DesignTimeLayout.LayoutString")
        Me.cboPagamentoMerci.DesignTimeLayout = GridEXLayout21
        Me.cboPagamentoMerci.Feature = Nothing
        Me.cboPagamentoMerci.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPagamentoMerci.GridEX = Nothing
        Me.cboPagamentoMerci.Location = New System.Drawing.Point(121, 104)
        Me.cboPagamentoMerci.Name = "cboPagamentoMerci"
        Me.cboPagamentoMerci.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboPagamentoMerci.ProcessUpDownArrowKeys = True
        Me.cboPagamentoMerci.SelectedIndex = -1
        Me.cboPagamentoMerci.SelectedItem = Nothing
        Me.cboPagamentoMerci.ShouldUpdateDataBase = True
        Me.cboPagamentoMerci.ShowBorders = True
        Me.cboPagamentoMerci.ShowEditButton = True
        Me.cboPagamentoMerci.Size = New System.Drawing.Size(174, 21)
        Me.cboPagamentoMerci.TabIndex = 3
        Me.cboPagamentoMerci.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboPagamentoMerci.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 107)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(76, 13)
        Me.Label88.TabIndex = 14
        Me.Label88.Text = "Pagamento:"
        '
        'cboListinoMerci
        '
        GridEXLayout22.LayoutString = resources.GetString("cboListinoMerci_DesignTimeLayout.LayoutString")
        Me.cboListinoMerci.DesignTimeLayout = GridEXLayout22
        Me.cboListinoMerci.Feature = Nothing
        Me.cboListinoMerci.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboListinoMerci.GridEX = Nothing
        Me.cboListinoMerci.Location = New System.Drawing.Point(121, 81)
        Me.cboListinoMerci.Name = "cboListinoMerci"
        Me.cboListinoMerci.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboListinoMerci.ProcessUpDownArrowKeys = True
        Me.cboListinoMerci.SelectedIndex = -1
        Me.cboListinoMerci.SelectedItem = Nothing
        Me.cboListinoMerci.ShouldUpdateDataBase = True
        Me.cboListinoMerci.ShowBorders = True
        Me.cboListinoMerci.ShowEditButton = True
        Me.cboListinoMerci.Size = New System.Drawing.Size(174, 21)
        Me.cboListinoMerci.TabIndex = 2
        Me.cboListinoMerci.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboListinoMerci.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(9, 84)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(48, 13)
        Me.Label87.TabIndex = 12
        Me.Label87.Text = "Listino:"
        '
        'cboMagazzinoMerci
        '
        GridEXLayout23.LayoutString = resources.GetString("cboMagazzinoMerci_DesignTimeLayout.LayoutString")
        Me.cboMagazzinoMerci.DesignTimeLayout = GridEXLayout23
        Me.cboMagazzinoMerci.Feature = Nothing
        Me.cboMagazzinoMerci.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMagazzinoMerci.GridEX = Nothing
        Me.cboMagazzinoMerci.Location = New System.Drawing.Point(121, 58)
        Me.cboMagazzinoMerci.Name = "cboMagazzinoMerci"
        Me.cboMagazzinoMerci.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboMagazzinoMerci.ProcessUpDownArrowKeys = True
        Me.cboMagazzinoMerci.SelectedIndex = -1
        Me.cboMagazzinoMerci.SelectedItem = Nothing
        Me.cboMagazzinoMerci.ShouldUpdateDataBase = True
        Me.cboMagazzinoMerci.ShowBorders = True
        Me.cboMagazzinoMerci.ShowEditButton = True
        Me.cboMagazzinoMerci.Size = New System.Drawing.Size(174, 21)
        Me.cboMagazzinoMerci.TabIndex = 1
        Me.cboMagazzinoMerci.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboMagazzinoMerci.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(8, 61)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(71, 13)
        Me.Label84.TabIndex = 10
        Me.Label84.Text = "Magazzino:"
        '
        'cboCausaleMerci
        '
        GridEXLayout24.LayoutString = resources.GetString("cboCausaleMerci_DesignTimeLayout.LayoutString")
        Me.cboCausaleMerci.DesignTimeLayout = GridEXLayout24
        Me.cboCausaleMerci.Feature = Nothing
        Me.cboCausaleMerci.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaleMerci.GridEX = Nothing
        Me.cboCausaleMerci.Location = New System.Drawing.Point(121, 35)
        Me.cboCausaleMerci.Name = "cboCausaleMerci"
        Me.cboCausaleMerci.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausaleMerci.ProcessUpDownArrowKeys = True
        Me.cboCausaleMerci.SelectedIndex = -1
        Me.cboCausaleMerci.SelectedItem = Nothing
        Me.cboCausaleMerci.ShouldUpdateDataBase = True
        Me.cboCausaleMerci.ShowBorders = True
        Me.cboCausaleMerci.ShowEditButton = True
        Me.cboCausaleMerci.Size = New System.Drawing.Size(174, 21)
        Me.cboCausaleMerci.TabIndex = 0
        Me.cboCausaleMerci.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausaleMerci.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(8, 38)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(104, 13)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "Causale magaz.:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(8, 18)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(273, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Predefinizioni per scontrini e movimenti merce"
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.cboCausaliAcquisto)
        Me.UiGroupBox4.Controls.Add(Me.Label32)
        Me.UiGroupBox4.Controls.Add(Me.cboCausaliVendita)
        Me.UiGroupBox4.Controls.Add(Me.Label33)
        Me.UiGroupBox4.Controls.Add(Me.Label34)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox4.Location = New System.Drawing.Point(0, 144)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(307, 81)
        Me.UiGroupBox4.TabIndex = 7
        Me.UiGroupBox4.Text = "Movimentazione merci ad emissione documenti"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboCausaliAcquisto
        '
        GridEXLayout25.LayoutString = resources.GetString("cboCausaliAcquisto_DesignTimeLayout.LayoutString")
        Me.cboCausaliAcquisto.DesignTimeLayout = GridEXLayout25
        Me.cboCausaliAcquisto.Feature = Nothing
        Me.cboCausaliAcquisto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaliAcquisto.GridEX = Nothing
        Me.cboCausaliAcquisto.Location = New System.Drawing.Point(75, 58)
        Me.cboCausaliAcquisto.Name = "cboCausaliAcquisto"
        Me.cboCausaliAcquisto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausaliAcquisto.ProcessUpDownArrowKeys = True
        Me.cboCausaliAcquisto.SelectedIndex = -1
        Me.cboCausaliAcquisto.SelectedItem = Nothing
        Me.cboCausaliAcquisto.ShouldUpdateDataBase = True
        Me.cboCausaliAcquisto.ShowBorders = True
        Me.cboCausaliAcquisto.ShowEditButton = True
        Me.cboCausaliAcquisto.Size = New System.Drawing.Size(184, 21)
        Me.cboCausaliAcquisto.TabIndex = 1
        Me.cboCausaliAcquisto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausaliAcquisto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 61)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 13)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Acquisto:"
        '
        'cboCausaliVendita
        '
        GridEXLayout26.LayoutString = resources.GetString("cboCausaliVendita_DesignTimeLayout.LayoutString")
        Me.cboCausaliVendita.DesignTimeLayout = GridEXLayout26
        Me.cboCausaliVendita.Feature = Nothing
        Me.cboCausaliVendita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaliVendita.GridEX = Nothing
        Me.cboCausaliVendita.Location = New System.Drawing.Point(75, 35)
        Me.cboCausaliVendita.Name = "cboCausaliVendita"
        Me.cboCausaliVendita.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausaliVendita.ProcessUpDownArrowKeys = True
        Me.cboCausaliVendita.SelectedIndex = -1
        Me.cboCausaliVendita.SelectedItem = Nothing
        Me.cboCausaliVendita.ShouldUpdateDataBase = True
        Me.cboCausaliVendita.ShowBorders = True
        Me.cboCausaliVendita.ShowEditButton = True
        Me.cboCausaliVendita.Size = New System.Drawing.Size(184, 21)
        Me.cboCausaliVendita.TabIndex = 0
        Me.cboCausaliVendita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausaliVendita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 38)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 13)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Vendita:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(287, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Causali magazzino usate in emissione documenti"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.chkAutoProduzione)
        Me.UiGroupBox3.Controls.Add(Me.cboComponenti)
        Me.UiGroupBox3.Controls.Add(Me.Label29)
        Me.UiGroupBox3.Controls.Add(Me.cboComposti)
        Me.UiGroupBox3.Controls.Add(Me.Label30)
        Me.UiGroupBox3.Controls.Add(Me.Label31)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox3.Location = New System.Drawing.Point(0, 231)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(307, 103)
        Me.UiGroupBox3.TabIndex = 8
        Me.UiGroupBox3.Text = "Produzione automatica"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkAutoProduzione
        '
        Me.chkAutoProduzione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoProduzione.Location = New System.Drawing.Point(8, 19)
        Me.chkAutoProduzione.Name = "chkAutoProduzione"
        Me.chkAutoProduzione.Size = New System.Drawing.Size(216, 16)
        Me.chkAutoProduzione.TabIndex = 0
        Me.chkAutoProduzione.Text = "Produzione automatica abilitata"
        Me.chkAutoProduzione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboComponenti
        '
        GridEXLayout27.LayoutString = resources.GetString("cboComponenti_DesignTimeLayout.LayoutString")
        Me.cboComponenti.DesignTimeLayout = GridEXLayout27
        Me.cboComponenti.Feature = Nothing
        Me.cboComponenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboComponenti.GridEX = Nothing
        Me.cboComponenti.Location = New System.Drawing.Point(85, 75)
        Me.cboComponenti.Name = "cboComponenti"
        Me.cboComponenti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboComponenti.ProcessUpDownArrowKeys = True
        Me.cboComponenti.SelectedIndex = -1
        Me.cboComponenti.SelectedItem = Nothing
        Me.cboComponenti.ShouldUpdateDataBase = True
        Me.cboComponenti.ShowBorders = True
        Me.cboComponenti.ShowEditButton = True
        Me.cboComponenti.Size = New System.Drawing.Size(184, 21)
        Me.cboComponenti.TabIndex = 2
        Me.cboComponenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboComponenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 13)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Componenti"
        '
        'cboComposti
        '
        GridEXLayout28.LayoutString = resources.GetString("cboComposti_DesignTimeLayout.LayoutString")
        Me.cboComposti.DesignTimeLayout = GridEXLayout28
        Me.cboComposti.Feature = Nothing
        Me.cboComposti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboComposti.GridEX = Nothing
        Me.cboComposti.Location = New System.Drawing.Point(85, 52)
        Me.cboComposti.Name = "cboComposti"
        Me.cboComposti.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboComposti.ProcessUpDownArrowKeys = True
        Me.cboComposti.SelectedIndex = -1
        Me.cboComposti.SelectedItem = Nothing
        Me.cboComposti.ShouldUpdateDataBase = True
        Me.cboComposti.ShowBorders = True
        Me.cboComposti.ShowEditButton = True
        Me.cboComposti.Size = New System.Drawing.Size(184, 21)
        Me.cboComposti.TabIndex = 1
        Me.cboComposti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboComposti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 57)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Composti:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 37)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(229, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Causali magazzino per autoproduzione"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.cboArtVendite4)
        Me.UiGroupBox1.Controls.Add(Me.cboArtVendite3)
        Me.UiGroupBox1.Controls.Add(Me.cboArtVendite2)
    End Sub

End Class
End Namespace
