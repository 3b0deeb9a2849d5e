Namespace Forms.DataControls
Partial Public Class PreferenzeDataControl
    Inherits DataControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
    editSedeLegaleCAP.Size = New System.Drawing.Size(67, 21)
    editSedeLegaleCAP.TabIndex = 3
    editSedeLegaleCAP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeLegaleCAP.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    editSedeLegaleLocalità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeLegaleLocalità.Location = New System.Drawing.Point(109, 38)
    editSedeLegaleLocalità.MaxLength = 40
    editSedeLegaleLocalità.Name = "editSedeLegaleLocalità"
    editSedeLegaleLocalità.Size = New System.Drawing.Size(291, 21)
    editSedeLegaleLocalità.TabIndex = 1
    editSedeLegaleLocalità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeLegaleLocalità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    UiGroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    UiGroupBox7.BackColor = System.Drawing.Color.Transparent
    UiGroupBox7.Controls.Add(Me.Label55)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaTel2)
    UiGroupBox7.Controls.Add(Me.Label56)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaFax)
    UiGroupBox7.Controls.Add(Me.Label57)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaTel1)
    UiGroupBox7.Controls.Add(Me.Label59)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaIndirizzo)
    UiGroupBox7.Controls.Add(Me.Label64)
    UiGroupBox7.Controls.Add(Me.Label65)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaProvincia)
    UiGroupBox7.Controls.Add(Me.Label66)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaCAP)
    UiGroupBox7.Controls.Add(Me.editSedeOperativaLocalità)
    UiGroupBox7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    UiGroupBox7.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    UiGroupBox7.Location = New System.Drawing.Point(0, 109)
    UiGroupBox7.Name = "UiGroupBox7"
    UiGroupBox7.Size = New System.Drawing.Size(618, 112)
    UiGroupBox7.TabIndex = 4
    UiGroupBox7.Text = "Sede operativa"
    UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    Label55.AutoSize = True
    Label55.BackColor = System.Drawing.Color.Transparent
    Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label55.Location = New System.Drawing.Point(184, 64)
    Label55.Name = "Label55"
    Label55.Size = New System.Drawing.Size(12, 13)
    Label55.TabIndex = 111
    Label55.Text = "-"
    editSedeOperativaTel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaTel2.Location = New System.Drawing.Point(198, 61)
    editSedeOperativaTel2.MaxLength = 25
    editSedeOperativaTel2.Name = "editSedeOperativaTel2"
    editSedeOperativaTel2.Size = New System.Drawing.Size(75, 21)
    editSedeOperativaTel2.TabIndex = 5
    editSedeOperativaTel2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaTel2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label56.AutoSize = True
    Label56.BackColor = System.Drawing.Color.Transparent
    Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label56.Location = New System.Drawing.Point(8, 87)
    Label56.Name = "Label56"
    Label56.Size = New System.Drawing.Size(31, 13)
    Label56.TabIndex = 110
    Label56.Text = "Fax:"
    editSedeOperativaFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaFax.Location = New System.Drawing.Point(109, 84)
    editSedeOperativaFax.MaxLength = 25
    editSedeOperativaFax.Name = "editSedeOperativaFax"
    editSedeOperativaFax.Size = New System.Drawing.Size(75, 21)
    editSedeOperativaFax.TabIndex = 6
    editSedeOperativaFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaFax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label57.AutoSize = True
    Label57.BackColor = System.Drawing.Color.Transparent
    Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label57.Location = New System.Drawing.Point(8, 64)
    Label57.Name = "Label57"
    Label57.Size = New System.Drawing.Size(56, 13)
    Label57.TabIndex = 102
    Label57.Text = "Telefoni:"
    editSedeOperativaTel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaTel1.Location = New System.Drawing.Point(109, 61)
    editSedeOperativaTel1.MaxLength = 25
    editSedeOperativaTel1.Name = "editSedeOperativaTel1"
    editSedeOperativaTel1.Size = New System.Drawing.Size(75, 21)
    editSedeOperativaTel1.TabIndex = 4
    editSedeOperativaTel1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaTel1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label59.BackColor = System.Drawing.Color.Transparent
    Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label59.Location = New System.Drawing.Point(8, 18)
    Label59.Name = "Label59"
    Label59.Size = New System.Drawing.Size(97, 16)
    Label59.TabIndex = 89
    Label59.Text = "Indirizzo:"
    editSedeOperativaIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaIndirizzo.Location = New System.Drawing.Point(109, 15)
    editSedeOperativaIndirizzo.MaxLength = 60
    editSedeOperativaIndirizzo.Name = "editSedeOperativaIndirizzo"
    editSedeOperativaIndirizzo.Size = New System.Drawing.Size(484, 21)
    editSedeOperativaIndirizzo.TabIndex = 0
    editSedeOperativaIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label64.AutoSize = True
    Label64.BackColor = System.Drawing.Color.Transparent
    Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label64.Location = New System.Drawing.Point(8, 41)
    Label64.Name = "Label64"
    Label64.Size = New System.Drawing.Size(50, 13)
    Label64.TabIndex = 92
    Label64.Text = "Località"
    Label65.AutoSize = True
    Label65.BackColor = System.Drawing.Color.Transparent
    Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label65.Location = New System.Drawing.Point(407, 41)
    Label65.Name = "Label65"
    Label65.Size = New System.Drawing.Size(41, 13)
    Label65.TabIndex = 96
    Label65.Text = "Prov.:"
    editSedeOperativaProvincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaProvincia.Location = New System.Drawing.Point(451, 38)
    editSedeOperativaProvincia.MaxLength = 3
    editSedeOperativaProvincia.Name = "editSedeOperativaProvincia"
    editSedeOperativaProvincia.Size = New System.Drawing.Size(27, 21)
    editSedeOperativaProvincia.TabIndex = 2
    editSedeOperativaProvincia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaProvincia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label66.AutoSize = True
    Label66.BackColor = System.Drawing.Color.Transparent
    Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label66.Location = New System.Drawing.Point(485, 41)
    Label66.Name = "Label66"
    Label66.Size = New System.Drawing.Size(36, 13)
    Label66.TabIndex = 94
    Label66.Text = "CAP:"
    editSedeOperativaCAP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaCAP.Location = New System.Drawing.Point(526, 38)
    editSedeOperativaCAP.MaxLength = 8
    editSedeOperativaCAP.Name = "editSedeOperativaCAP"
    editSedeOperativaCAP.Size = New System.Drawing.Size(67, 21)
    editSedeOperativaCAP.TabIndex = 3
    editSedeOperativaCAP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaCAP.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    editSedeOperativaLocalità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeOperativaLocalità.Location = New System.Drawing.Point(109, 38)
    editSedeOperativaLocalità.MaxLength = 40
    editSedeOperativaLocalità.Name = "editSedeOperativaLocalità"
    editSedeOperativaLocalità.Size = New System.Drawing.Size(291, 21)
    editSedeOperativaLocalità.TabIndex = 1
    editSedeOperativaLocalità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeOperativaLocalità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    UiGroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    UiGroupBox8.BackColor = System.Drawing.Color.Transparent
    UiGroupBox8.Controls.Add(Me.Label67)
    UiGroupBox8.Controls.Add(Me.editSedeAltraTel2)
    UiGroupBox8.Controls.Add(Me.Label68)
    UiGroupBox8.Controls.Add(Me.editSedeAltraFax)
    UiGroupBox8.Controls.Add(Me.Label69)
    UiGroupBox8.Controls.Add(Me.editSedeAltraTel1)
    UiGroupBox8.Controls.Add(Me.Label70)
    UiGroupBox8.Controls.Add(Me.editSedeAltraIndirizzo)
    UiGroupBox8.Controls.Add(Me.Label71)
    UiGroupBox8.Controls.Add(Me.Label72)
    UiGroupBox8.Controls.Add(Me.editSedeAltraProvincia)
    UiGroupBox8.Controls.Add(Me.Label73)
    UiGroupBox8.Controls.Add(Me.editSedeAltraCAP)
    UiGroupBox8.Controls.Add(Me.editSedeAltraLocalità)
    UiGroupBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    UiGroupBox8.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    UiGroupBox8.Location = New System.Drawing.Point(0, 218)
    UiGroupBox8.Name = "UiGroupBox8"
    UiGroupBox8.Size = New System.Drawing.Size(618, 112)
    UiGroupBox8.TabIndex = 5
    UiGroupBox8.Text = "Altra sede"
    UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    Label67.AutoSize = True
    Label67.BackColor = System.Drawing.Color.Transparent
    Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label67.Location = New System.Drawing.Point(184, 64)
    Label67.Name = "Label67"
    Label67.Size = New System.Drawing.Size(12, 13)
    Label67.TabIndex = 111
    Label67.Text = "-"
    editSedeAltraTel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraTel2.Location = New System.Drawing.Point(198, 61)
    editSedeAltraTel2.MaxLength = 25
    editSedeAltraTel2.Name = "editSedeAltraTel2"
    editSedeAltraTel2.Size = New System.Drawing.Size(75, 21)
    editSedeAltraTel2.TabIndex = 5
    editSedeAltraTel2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraTel2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label68.AutoSize = True
    Label68.BackColor = System.Drawing.Color.Transparent
    Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label68.Location = New System.Drawing.Point(8, 87)
    Label68.Name = "Label68"
    Label68.Size = New System.Drawing.Size(31, 13)
    Label68.TabIndex = 110
    Label68.Text = "Fax:"
    editSedeAltraFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraFax.Location = New System.Drawing.Point(109, 84)
    editSedeAltraFax.MaxLength = 25
    editSedeAltraFax.Name = "editSedeAltraFax"
    editSedeAltraFax.Size = New System.Drawing.Size(75, 21)
    editSedeAltraFax.TabIndex = 6
    editSedeAltraFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraFax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label69.AutoSize = True
    Label69.BackColor = System.Drawing.Color.Transparent
    Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label69.Location = New System.Drawing.Point(8, 64)
    Label69.Name = "Label69"
    Label69.Size = New System.Drawing.Size(56, 13)
    Label69.TabIndex = 102
    Label69.Text = "Telefoni:"
    editSedeAltraTel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraTel1.Location = New System.Drawing.Point(109, 61)
    editSedeAltraTel1.MaxLength = 25
    editSedeAltraTel1.Name = "editSedeAltraTel1"
    editSedeAltraTel1.Size = New System.Drawing.Size(75, 21)
    editSedeAltraTel1.TabIndex = 4
    editSedeAltraTel1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraTel1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label70.BackColor = System.Drawing.Color.Transparent
    Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label70.Location = New System.Drawing.Point(8, 18)
    Label70.Name = "Label70"
    Label70.Size = New System.Drawing.Size(97, 16)
    Label70.TabIndex = 89
    Label70.Text = "Indirizzo:"
    editSedeAltraIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraIndirizzo.Location = New System.Drawing.Point(109, 15)
    editSedeAltraIndirizzo.MaxLength = 60
    editSedeAltraIndirizzo.Name = "editSedeAltraIndirizzo"
    editSedeAltraIndirizzo.Size = New System.Drawing.Size(484, 21)
    editSedeAltraIndirizzo.TabIndex = 0
    editSedeAltraIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label71.AutoSize = True
    Label71.BackColor = System.Drawing.Color.Transparent
    Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label71.Location = New System.Drawing.Point(8, 41)
    Label71.Name = "Label71"
    Label71.Size = New System.Drawing.Size(50, 13)
    Label71.TabIndex = 92
    Label71.Text = "Località"
    Label72.AutoSize = True
    Label72.BackColor = System.Drawing.Color.Transparent
    Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label72.Location = New System.Drawing.Point(408, 41)
    Label72.Name = "Label72"
    Label72.Size = New System.Drawing.Size(41, 13)
    Label72.TabIndex = 96
    Label72.Text = "Prov.:"
    editSedeAltraProvincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraProvincia.Location = New System.Drawing.Point(451, 38)
    editSedeAltraProvincia.MaxLength = 3
    editSedeAltraProvincia.Name = "editSedeAltraProvincia"
    editSedeAltraProvincia.Size = New System.Drawing.Size(27, 21)
    editSedeAltraProvincia.TabIndex = 2
    editSedeAltraProvincia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraProvincia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    Label73.AutoSize = True
    Label73.BackColor = System.Drawing.Color.Transparent
    Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label73.Location = New System.Drawing.Point(485, 41)
    Label73.Name = "Label73"
    Label73.Size = New System.Drawing.Size(36, 13)
    Label73.TabIndex = 94
    Label73.Text = "CAP:"
    editSedeAltraCAP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraCAP.Location = New System.Drawing.Point(526, 38)
    editSedeAltraCAP.MaxLength = 8
    editSedeAltraCAP.Name = "editSedeAltraCAP"
    editSedeAltraCAP.Size = New System.Drawing.Size(67, 21)
    editSedeAltraCAP.TabIndex = 3
    editSedeAltraCAP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraCAP.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    editSedeAltraLocalità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    editSedeAltraLocalità.Location = New System.Drawing.Point(109, 38)
    editSedeAltraLocalità.MaxLength = 40
    editSedeAltraLocalità.Name = "editSedeAltraLocalità"
    editSedeAltraLocalità.Size = New System.Drawing.Size(291, 21)
    editSedeAltraLocalità.TabIndex = 1
    editSedeAltraLocalità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    editSedeAltraLocalità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    tabPreferenze.Dock = System.Windows.Forms.DockStyle.Fill
    tabPreferenze.Location = New System.Drawing.Point(0, 0)
    tabPreferenze.Name = "tabPreferenze"
    tabPreferenze.Size = New System.Drawing.Size(626, 370)
    tabPreferenze.TabIndex = 5
    tabPreferenze.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {tabAzienda, tabRecapiti, tabPredefinizioni, tabModelli, tabMerci, tabDocumenti, tabSdi})
    tabPreferenze.TabStop = False
    tabPreferenze.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
    tabAzienda.Key = "Azienda"
    tabAzienda.Location = New System.Drawing.Point(1, 21)
    tabAzienda.Name = "tabAzienda"
    tabAzienda.Size = New System.Drawing.Size(624, 348)
    tabAzienda.TabStop = True
    tabAzienda.Text = "&Azienda"
    tabRecapiti.Key = "Recapiti"
    tabRecapiti.Location = New System.Drawing.Point(1, 21)
    tabRecapiti.Name = "tabRecapiti"
    tabRecapiti.Size = New System.Drawing.Size(624, 348)
    tabRecapiti.TabStop = True
    tabRecapiti.Text = "&Recapiti"
    tabPredefinizioni.Key = "Predefinizioni"
    tabPredefinizioni.Location = New System.Drawing.Point(1, 21)
    tabPredefinizioni.Name = "tabPredefinizioni"
    tabPredefinizioni.Size = New System.Drawing.Size(622, 346)
    tabPredefinizioni.TabStop = True
    tabPredefinizioni.Text = "&Predefinizioni"
    tabModelli.Key = "Modelli"
    tabModelli.Location = New System.Drawing.Point(1, 21)
    tabModelli.Name = "tabModelli"
    tabModelli.Size = New System.Drawing.Size(624, 348)
    tabModelli.TabStop = True
    tabModelli.Text = "&Modelli e causali contabili"
    tabMerci.Key = "Merci"
    tabMerci.Location = New System.Drawing.Point(1, 21)
    tabMerci.Name = "tabMerci"
    tabMerci.Size = New System.Drawing.Size(622, 346)
    tabMerci.TabStop = True
    tabMerci.Text = "M&erci"
    tabDocumenti.Key = "Documenti"
    tabDocumenti.Location = New System.Drawing.Point(1, 21)
    tabDocumenti.Name = "tabDocumenti"
    tabDocumenti.Size = New System.Drawing.Size(622, 346)
    tabDocumenti.TabStop = True
    tabDocumenti.Text = "&Documenti"
    tabSdi.Key = "Sdi"
    tabSdi.Location = New System.Drawing.Point(1, 21)
    tabSdi.Name = "tabSdi"
    tabSdi.Size = New System.Drawing.Size(624, 348)
    tabSdi.TabStop = True
    tabSdi.Text = "Sdi"
    Me.Controls.Add(gbBackground)

    Me.Name = "PreferenzeDataControl"
    Me.Size = New System.Drawing.Size(626, 370)
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbBackground.ResumeLayout(False)
    CType(Me.gbAzienda, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbAzienda.ResumeLayout(False)
    CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbPrincipale.ResumeLayout(False)
    Me.gbPrincipale.PerformLayout()
    CType(Me.gbDocumenti, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbDocumenti.ResumeLayout(False)
    CType(Me.UiGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox13.ResumeLayout(False)
    Me.UiGroupBox13.PerformLayout()
    CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox9.ResumeLayout(False)
    Me.UiGroupBox9.PerformLayout()
    CType(Me.cboListinoDocumenti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboMagazzinoDocumenti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboIVADocumenti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gbSdi, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbSdi.ResumeLayout(False)
    Me.gbSdi.PerformLayout()
    CType(Me.gbMerci, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbMerci.ResumeLayout(False)
    CType(Me.UiGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox11.ResumeLayout(False)
    Me.UiGroupBox11.PerformLayout()
    CType(Me.cboPagamentoMerci, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboListinoMerci, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboMagazzinoMerci, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboCausaleMerci, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox4.ResumeLayout(False)
    Me.UiGroupBox4.PerformLayout()
    CType(Me.cboCausaliAcquisto, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboCausaliVendita, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox3.ResumeLayout(False)
    Me.UiGroupBox3.PerformLayout()
    CType(Me.cboComponenti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboComposti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox1.ResumeLayout(False)
    Me.UiGroupBox1.PerformLayout()
    CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox2.ResumeLayout(False)
    Me.UiGroupBox2.PerformLayout()
    CType(Me.gbModelli, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbModelli.ResumeLayout(False)
    CType(Me.UiGroupBox14, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox14.ResumeLayout(False)
    Me.UiGroupBox14.PerformLayout()
    CType(Me.cboCausalePagamenti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboCausaleIncassi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gbDocumentiVendita, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbDocumentiVendita.ResumeLayout(False)
    Me.gbDocumentiVendita.PerformLayout()
    CType(Me.cboVenditeRicevute, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboVenditeNoteDebito, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboVenditeNoteCredito, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboVenditeAcconto, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboVenditeProfessionisti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboVenditeAccompagnatorie, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboVenditeDifferite, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gbDocumentiAcquisto, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbDocumentiAcquisto.ResumeLayout(False)
    Me.gbDocumentiAcquisto.PerformLayout()
    CType(Me.cboAcquistoAcconto, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboAcquistoNoteDebito, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboAcquistoNoteCredito, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboAcquistoPofessionisti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboAcquistoAccompagnatorie, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboAcquistoDifferite, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gbCausaliContabili, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbCausaliContabili.ResumeLayout(False)
    Me.gbCausaliContabili.PerformLayout()
    CType(Me.cboDistinteRiba, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboScadenzeFornitori, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboScadenzeClienti, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gbPredefinizioni, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbPredefinizioni.ResumeLayout(False)
    CType(Me.UiGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox12.ResumeLayout(False)
    Me.UiGroupBox12.PerformLayout()
    CType(Me.UiGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox10.ResumeLayout(False)
    Me.UiGroupBox10.PerformLayout()
    CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox5.ResumeLayout(False)
    Me.UiGroupBox5.PerformLayout()
    CType(Me.gbRecapiti, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbRecapiti.ResumeLayout(False)
    CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox6.ResumeLayout(False)
    Me.UiGroupBox6.PerformLayout()
    CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox7.ResumeLayout(False)
    Me.UiGroupBox7.PerformLayout()
    CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UiGroupBox8.ResumeLayout(False)
    Me.UiGroupBox8.PerformLayout()
    CType(Me.tabPreferenze, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabPreferenze.ResumeLayout(False)
    Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
