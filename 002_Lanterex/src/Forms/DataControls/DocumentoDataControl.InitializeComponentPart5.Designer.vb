Imports Lanterex.Licensing
Imports Lanterex.Licensing.Interfaces
Imports Janus.Windows.GridEX
Imports System.Drawing
Namespace Forms.DataControls
Partial Public Class DocumentoDataControl
	Inherits DataControl

    '    NOTA: alla procedura che segue è necessario Windows Form Designer.
    '    Il metodo può essere modificato mediante Windows Form Designer. 
    '    Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim StatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel3 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel4 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(10, 77)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(93, 13)
        Me.Label74.TabIndex = 126
        Me.Label74.Text = "Nome file XML:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(10, 51)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(97, 13)
        Me.Label69.TabIndex = 122
        Me.Label69.Text = "Data consegna:"
        '
        'cboDataConsegnaSdi
        '
        Me.cboDataConsegnaSdi.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboDataConsegnaSdi.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataConsegnaSdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataConsegnaSdi.Location = New System.Drawing.Point(220, 49)
        Me.cboDataConsegnaSdi.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Full
        Me.cboDataConsegnaSdi.Name = "cboDataConsegnaSdi"
        Me.cboDataConsegnaSdi.NullButtonText = "Nessuna"
        Me.cboDataConsegnaSdi.ReadOnly = True
        Me.cboDataConsegnaSdi.ShowDropDown = False
        Me.cboDataConsegnaSdi.Size = New System.Drawing.Size(86, 21)
        Me.cboDataConsegnaSdi.TabIndex = 1
        Me.cboDataConsegnaSdi.TodayButtonText = "Oggi"
        Me.cboDataConsegnaSdi.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataConsegnaSdi.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'editDescrizioneStatoSdi
        '
        Me.editDescrizioneStatoSdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDescrizioneStatoSdi.Location = New System.Drawing.Point(220, 121)
        Me.editDescrizioneStatoSdi.MaxLength = 0
        Me.editDescrizioneStatoSdi.Multiline = True
        Me.editDescrizioneStatoSdi.Name = "editDescrizioneStatoSdi"
        Me.editDescrizioneStatoSdi.ReadOnly = True
        Me.editDescrizioneStatoSdi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editDescrizioneStatoSdi.Size = New System.Drawing.Size(382, 64)
        Me.editDescrizioneStatoSdi.TabIndex = 4
        Me.editDescrizioneStatoSdi.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editDescrizioneStatoSdi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 122)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(182, 13)
        Me.Label68.TabIndex = 120
        Me.Label68.Text = "Ultimo messaggio dal sistema:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(10, 102)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(198, 13)
        Me.Label70.TabIndex = 118
        Me.Label70.Text = "Stato del documento sul sistema:"
        '
        'cboStatoSdi
        '
        Me.cboStatoSdi.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboStatoSdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Accettato dal destinatario"
        UiComboBoxItem1.Value = CType(8, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Consegnato"
        UiComboBoxItem2.Value = CType(5, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Decorrenza termini"
        UiComboBoxItem3.Value = CType(11, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Impossibile recapitarlo"
        UiComboBoxItem4.Value = CType(10, Short)
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Inviato"
        UiComboBoxItem5.Value = CType(2, Short)
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Non consegnato"
        UiComboBoxItem6.Value = CType(6, Short)
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Preso in carico"
        UiComboBoxItem7.Value = CType(1, Short)
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Rifiutato dal destinatario"
        UiComboBoxItem8.Value = CType(9, Short)
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "Scartato"
        UiComboBoxItem9.Value = CType(7, Short)
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "Servizio non disponibile"
        UiComboBoxItem10.Value = CType(3, Short)
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "Utente non abilitato"
        UiComboBoxItem11.Value = CType(4, Short)
        Me.cboStatoSdi.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11})
        Me.cboStatoSdi.Location = New System.Drawing.Point(220, 97)
        Me.cboStatoSdi.Name = "cboStatoSdi"
        Me.cboStatoSdi.ReadOnly = True
        Me.cboStatoSdi.Size = New System.Drawing.Size(296, 21)
        Me.cboStatoSdi.Sorted = True
        Me.cboStatoSdi.TabIndex = 3
        Me.cboStatoSdi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'editIdentificativoSdi
        '
        Me.editIdentificativoSdi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editIdentificativoSdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIdentificativoSdi.Location = New System.Drawing.Point(220, 25)
        Me.editIdentificativoSdi.MaxLength = 20
        Me.editIdentificativoSdi.Name = "editIdentificativoSdi"
        Me.editIdentificativoSdi.ReadOnly = True
        Me.editIdentificativoSdi.Size = New System.Drawing.Size(163, 21)
        Me.editIdentificativoSdi.TabIndex = 0
        Me.editIdentificativoSdi.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIdentificativoSdi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(10, 30)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(108, 13)
        Me.Label71.TabIndex = 117
        Me.Label71.Text = "Identificativo Sdi:"
        '
        'UiGroupBox13
        '
        Me.UiGroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox13.Controls.Add(Me.Label78)
        Me.UiGroupBox13.Controls.Add(Me.cboDataOrdinePA)
        Me.UiGroupBox13.Controls.Add(Me.editRiferimentoAmministrazione)
        Me.UiGroupBox13.Controls.Add(Me.Label75)
        Me.UiGroupBox13.Controls.Add(Me.Label73)
        Me.UiGroupBox13.Controls.Add(Me.editBollo)
        Me.UiGroupBox13.Controls.Add(Me.editNumeroDocumentoPA)
        Me.UiGroupBox13.Controls.Add(Me.Label66)
        Me.UiGroupBox13.Controls.Add(Me.editCodiceCommessaConvenzionePA)
        Me.UiGroupBox13.Controls.Add(Me.Label65)
        Me.UiGroupBox13.Controls.Add(Me.editCodiceCIG)
        Me.UiGroupBox13.Controls.Add(Me.Label64)
        Me.UiGroupBox13.Controls.Add(Me.editCodiceCUP)
        Me.UiGroupBox13.Controls.Add(Me.Label72)
        Me.UiGroupBox13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox13.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox13.Location = New System.Drawing.Point(2, 196)
        Me.UiGroupBox13.Name = "UiGroupBox13"
        Me.UiGroupBox13.Size = New System.Drawing.Size(616, 138)
        Me.UiGroupBox13.TabIndex = 1
        Me.UiGroupBox13.Text = "Fattura elettronica"
        Me.UiGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(387, 89)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(106, 13)
        Me.Label78.TabIndex = 128
        Me.Label78.Text = "Data documento:"
        '
        'cboDataOrdinePA
        '
        Me.cboDataOrdinePA.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboDataOrdinePA.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataOrdinePA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataOrdinePA.Location = New System.Drawing.Point(495, 86)
        Me.cboDataOrdinePA.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Full
        Me.cboDataOrdinePA.Name = "cboDataOrdinePA"
        Me.cboDataOrdinePA.NullButtonText = "Nessuna"
        Me.cboDataOrdinePA.ShowNullButton = True
        Me.cboDataOrdinePA.ShowUpDown = True
        Me.cboDataOrdinePA.Size = New System.Drawing.Size(107, 21)
        Me.cboDataOrdinePA.TabIndex = 6
        Me.cboDataOrdinePA.TodayButtonText = "Oggi"
        Me.cboDataOrdinePA.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataOrdinePA.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'editRiferimentoAmministrazione
        '
        Me.editRiferimentoAmministrazione.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editRiferimentoAmministrazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRiferimentoAmministrazione.Location = New System.Drawing.Point(220, 110)
        Me.editRiferimentoAmministrazione.MaxLength = 20
        Me.editRiferimentoAmministrazione.Name = "editRiferimentoAmministrazione"
        Me.editRiferimentoAmministrazione.Size = New System.Drawing.Size(161, 21)
        Me.editRiferimentoAmministrazione.TabIndex = 5
        Me.editRiferimentoAmministrazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editRiferimentoAmministrazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(10, 115)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(177, 13)
        Me.Label75.TabIndex = 126
        Me.Label75.Text = "Riferimento Amministrazione:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(10, 19)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(89, 13)
        Me.Label73.TabIndex = 124
        Me.Label73.Text = "Importo bollo:"
        '
        'editBollo
        '
        Me.editBollo.DecimalDigits = 2
        Me.editBollo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBollo.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editBollo.Location = New System.Drawing.Point(220, 14)
        Me.editBollo.Name = "editBollo"
        Me.editBollo.Size = New System.Drawing.Size(57, 21)
        Me.editBollo.TabIndex = 0
        Me.editBollo.Text = "0,00 €"
        Me.editBollo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editBollo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editBollo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editNumeroDocumentoPA
        '
        Me.editNumeroDocumentoPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editNumeroDocumentoPA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNumeroDocumentoPA.Location = New System.Drawing.Point(220, 86)
        Me.editNumeroDocumentoPA.MaxLength = 20
        Me.editNumeroDocumentoPA.Name = "editNumeroDocumentoPA"
        Me.editNumeroDocumentoPA.Size = New System.Drawing.Size(161, 21)
        Me.editNumeroDocumentoPA.TabIndex = 4
        Me.editNumeroDocumentoPA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNumeroDocumentoPA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(10, 91)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(145, 13)
        Me.Label66.TabIndex = 115
        Me.Label66.Text = "Numero del documento:"
        '
        'editCodiceCommessaConvenzionePA
        '
        Me.editCodiceCommessaConvenzionePA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCodiceCommessaConvenzionePA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCodiceCommessaConvenzionePA.Location = New System.Drawing.Point(220, 62)
        Me.editCodiceCommessaConvenzionePA.MaxLength = 100
        Me.editCodiceCommessaConvenzionePA.Name = "editCodiceCommessaConvenzionePA"
        Me.editCodiceCommessaConvenzionePA.Size = New System.Drawing.Size(382, 21)
        Me.editCodiceCommessaConvenzionePA.TabIndex = 3
        Me.editCodiceCommessaConvenzionePA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodiceCommessaConvenzionePA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(10, 67)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(208, 13)
        Me.Label65.TabIndex = 113
        Me.Label65.Text = "Codice Commessa o Convenzione:"
        '
        'editCodiceCIG
        '
        Me.editCodiceCIG.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCodiceCIG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCodiceCIG.Location = New System.Drawing.Point(472, 38)
        Me.editCodiceCIG.MaxLength = 15
        Me.editCodiceCIG.Name = "editCodiceCIG"
        Me.editCodiceCIG.Size = New System.Drawing.Size(130, 21)
        Me.editCodiceCIG.TabIndex = 2
        Me.editCodiceCIG.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodiceCIG.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(392, 42)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(78, 13)
        Me.Label64.TabIndex = 111
        Me.Label64.Text = "Codice CIG:"
        '
        'editCodiceCUP
        '
        Me.editCodiceCUP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCodiceCUP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCodiceCUP.Location = New System.Drawing.Point(220, 38)
        Me.editCodiceCUP.MaxLength = 15
        Me.editCodiceCUP.Name = "editCodiceCUP"
        Me.editCodiceCUP.Size = New System.Drawing.Size(130, 21)
        Me.editCodiceCUP.TabIndex = 1
        Me.editCodiceCUP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodiceCUP.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(10, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 13)
        Me.Label72.TabIndex = 109
        Me.Label72.Text = "Codice CUP:"
        '
        'statusBar
        '
        Me.statusBar.Location = New System.Drawing.Point(0, 369)
        Me.statusBar.Name = "statusBar"
        StatusBarPanel1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        StatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel1.Key = "Numero"
        StatusBarPanel1.ProgressBarValue = 0
        StatusBarPanel1.ToolTipText = "Numero documento"
        StatusBarPanel1.Width = 10
        StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        StatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel2.Key = "Data"
        StatusBarPanel2.ProgressBarValue = 0
        StatusBarPanel2.ToolTipText = "Data documento"
        StatusBarPanel2.Width = 10
        StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        StatusBarPanel3.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel3.Key = "Anagrafica"
        StatusBarPanel3.ProgressBarValue = 0
        StatusBarPanel3.ToolTipText = "Anagrafica"
        StatusBarPanel3.Width = 582
        StatusBarPanel4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        StatusBarPanel4.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        StatusBarPanel4.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel4.FormatStyle.FontBold = Janus.Windows.UI.TriState.True
        StatusBarPanel4.Key = "NettoPagare"
        StatusBarPanel4.ProgressBarValue = 0
        StatusBarPanel4.ToolTipText = "Netto a Pagare"
        StatusBarPanel4.Width = 10
        Me.statusBar.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {StatusBarPanel1, StatusBarPanel2, StatusBarPanel3, StatusBarPanel4})
        Me.statusBar.Size = New System.Drawing.Size(624, 23)
        Me.statusBar.TabIndex = 1
        Me.statusBar.TabStop = False
        '
        'DocumentoDataControl
        '
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "DocumentoDataControl"
        Me.Size = New System.Drawing.Size(624, 392)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        CType(Me.tabDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDocumento.ResumeLayout(False)
        Me.tabDettagli.ResumeLayout(False)
        CType(Me.mnuDDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNote.ResumeLayout(False)
        Me.tabNote.PerformLayout()
        Me.tabPDF.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.cboStoricoPrezzi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNomeArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbRitenute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRitenute.ResumeLayout(False)
        CType(Me.gbEnasarco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEnasarco.ResumeLayout(False)
        Me.gbEnasarco.PerformLayout()
        CType(Me.gbRitenuta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRitenuta.ResumeLayout(False)
        Me.gbRitenuta.PerformLayout()
        CType(Me.cboIVACassa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbSpedizione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSpedizione.ResumeLayout(False)
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        CType(Me.cboVettore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        CType(Me.gbAspettoBeni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAspettoBeni.ResumeLayout(False)
        Me.gbAspettoBeni.PerformLayout()
        CType(Me.gbTotali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTotali.ResumeLayout(False)
        Me.gbTotali.PerformLayout()
        CType(Me.gbSpese, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSpese.ResumeLayout(False)
        CType(Me.gbBonusFiscale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBonusFiscale.ResumeLayout(False)
        Me.gbBonusFiscale.PerformLayout()
        CType(Me.UiGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox11.ResumeLayout(False)
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox8.ResumeLayout(False)
        Me.UiGroupBox8.PerformLayout()
        CType(Me.gbGenerale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbGenerale.ResumeLayout(False)
        Me.gbGenerale.PerformLayout()
        CType(Me.gbBanca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBanca.ResumeLayout(False)
        Me.gbBanca.PerformLayout()
        CType(Me.gbValidità, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbValidità.ResumeLayout(False)
        Me.gbValidità.PerformLayout()
        CType(Me.cboPrezziDaListino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPrestazione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLotto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboColore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.cboAgente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPagamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbAnagrafica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAnagrafica.ResumeLayout(False)
        Me.gbAnagrafica.PerformLayout()
        CType(Me.cboIndirizzi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.cboCausaleMagazzino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboValuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCausale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        CType(Me.gbFatturaElettronica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFatturaElettronica.ResumeLayout(False)
        CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox9.ResumeLayout(False)
        Me.UiGroupBox9.PerformLayout()
        CType(Me.UiGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox13.ResumeLayout(False)
        Me.UiGroupBox13.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
