Namespace Forms
Partial Class ElencoDocumenti
    Inherits GenericForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EditBox1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents grdDocs As Forms.DataGridWithViews
    Friend WithEvents chkSintetico As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkSpese As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents optTotali As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optAccorpa As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents gbOpzioniDDT As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnChiudi As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnImporta As Janus.Windows.EditControls.UIButton
    Friend WithEvents gbOpzioniOrdine As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkOrdineCompleto As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkRifOrdine As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents gbOpzioniReso As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkResoCompleto As Janus.Windows.EditControls.UICheckBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grdDocs = New Lanterex.Forms.DataGridWithViews()
        Me.chkSintetico = New Janus.Windows.EditControls.UICheckBox()
        Me.chkSpese = New Janus.Windows.EditControls.UICheckBox()
        Me.gbOpzioniDDT = New Janus.Windows.EditControls.UIGroupBox()
        Me.optAccorpa = New Janus.Windows.EditControls.UIRadioButton()
        Me.optTotali = New Janus.Windows.EditControls.UIRadioButton()
        Me.btnChiudi = New Janus.Windows.EditControls.UIButton()
        Me.btnImporta = New Janus.Windows.EditControls.UIButton()
        Me.gbOpzioniOrdine = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkRifOrdine = New Janus.Windows.EditControls.UICheckBox()
        Me.chkOrdineCompleto = New Janus.Windows.EditControls.UICheckBox()
        Me.gbOpzioniReso = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkResoCompleto = New Janus.Windows.EditControls.UICheckBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.gbOpzioniDDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOpzioniDDT.SuspendLayout()
        CType(Me.gbOpzioniOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOpzioniOrdine.SuspendLayout()
        CType(Me.gbOpzioniReso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOpzioniReso.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Controls.Add(Me.gbOpzioniReso)
        Me.gbBackground.Controls.Add(Me.gbOpzioniOrdine)
        Me.gbBackground.Controls.Add(Me.btnChiudi)
        Me.gbBackground.Controls.Add(Me.btnImporta)
        Me.gbBackground.Controls.Add(Me.grdDocs)
        Me.gbBackground.Controls.Add(Me.gbOpzioniDDT)
        Me.gbBackground.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBackground.Size = New System.Drawing.Size(448, 438)
        '
        'grdDocs
        '
        Me.grdDocs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDocs.DataSource = Nothing
        Me.grdDocs.Location = New System.Drawing.Point(0, 0)
        Me.grdDocs.Name = "grdDocs"
        Me.grdDocs.ReadOnly = False
        Me.grdDocs.Size = New System.Drawing.Size(448, 284)
        Me.grdDocs.TabIndex = 0
        Me.grdDocs.ViewsTag = Nothing
        '
        'chkSintetico
        '
        Me.chkSintetico.BackColor = System.Drawing.Color.Transparent
        Me.chkSintetico.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSintetico.Location = New System.Drawing.Point(10, 35)
        Me.chkSintetico.Name = "chkSintetico"
        Me.chkSintetico.Size = New System.Drawing.Size(429, 17)
        Me.chkSintetico.TabIndex = 0
        Me.chkSintetico.Text = "Sintetizza i riferimenti ai documenti selezionati"
        Me.chkSintetico.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkSpese
        '
        Me.chkSpese.BackColor = System.Drawing.Color.Transparent
        Me.chkSpese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpese.Location = New System.Drawing.Point(10, 17)
        Me.chkSpese.Name = "chkSpese"
        Me.chkSpese.Size = New System.Drawing.Size(432, 17)
        Me.chkSpese.TabIndex = 3
        Me.chkSpese.Text = "Importa le voci di spesa presenti nei documenti selezionati"
        Me.chkSpese.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'gbOpzioniDDT
        '
        Me.gbOpzioniDDT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbOpzioniDDT.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbOpzioniDDT.Controls.Add(Me.optAccorpa)
        Me.gbOpzioniDDT.Controls.Add(Me.optTotali)
        Me.gbOpzioniDDT.Controls.Add(Me.chkSintetico)
        Me.gbOpzioniDDT.Controls.Add(Me.chkSpese)
        Me.gbOpzioniDDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOpzioniDDT.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbOpzioniDDT.Location = New System.Drawing.Point(0, 284)
        Me.gbOpzioniDDT.Name = "gbOpzioniDDT"
        Me.gbOpzioniDDT.Size = New System.Drawing.Size(442, 112)
        Me.gbOpzioniDDT.TabIndex = 1
        Me.gbOpzioniDDT.Text = "Opzioni DDT da richiamare in fattura"
        Me.gbOpzioniDDT.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'optAccorpa
        '
        Me.optAccorpa.BackColor = System.Drawing.Color.Transparent
        Me.optAccorpa.Enabled = False
        Me.optAccorpa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAccorpa.Location = New System.Drawing.Point(31, 84)
        Me.optAccorpa.Name = "optAccorpa"
        Me.optAccorpa.Size = New System.Drawing.Size(516, 17)
        Me.optAccorpa.TabIndex = 2
        Me.optAccorpa.Text = "Accorpa gli articoli presenti su più documenti"
        Me.optAccorpa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'optTotali
        '
        Me.optTotali.BackColor = System.Drawing.Color.Transparent
        Me.optTotali.Checked = True
        Me.optTotali.Enabled = False
        Me.optTotali.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTotali.Location = New System.Drawing.Point(31, 65)
        Me.optTotali.Name = "optTotali"
        Me.optTotali.Size = New System.Drawing.Size(516, 17)
        Me.optTotali.TabIndex = 1
        Me.optTotali.TabStop = True
        Me.optTotali.Text = "Riporta solo i totali di ogni documento"
        Me.optTotali.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(354, 408)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(86, 25)
        Me.btnChiudi.TabIndex = 7
        Me.btnChiudi.Text = "&Chiudi"
        Me.btnChiudi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnImporta
        '
        Me.btnImporta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImporta.Location = New System.Drawing.Point(264, 408)
        Me.btnImporta.Name = "btnImporta"
        Me.btnImporta.Size = New System.Drawing.Size(86, 25)
        Me.btnImporta.TabIndex = 6
        Me.btnImporta.Text = "&Importa"
        Me.btnImporta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'gbOpzioniOrdine
        '
        Me.gbOpzioniOrdine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbOpzioniOrdine.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbOpzioniOrdine.Controls.Add(Me.chkRifOrdine)
        Me.gbOpzioniOrdine.Controls.Add(Me.chkOrdineCompleto)
        Me.gbOpzioniOrdine.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOpzioniOrdine.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbOpzioniOrdine.Location = New System.Drawing.Point(0, 336)
        Me.gbOpzioniOrdine.Name = "gbOpzioniOrdine"
        Me.gbOpzioniOrdine.Size = New System.Drawing.Size(442, 61)
        Me.gbOpzioniOrdine.TabIndex = 4
        Me.gbOpzioniOrdine.Text = "Opzioni ordini da richiamare in fattura"
        Me.gbOpzioniOrdine.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkRifOrdine
        '
        Me.chkRifOrdine.BackColor = System.Drawing.Color.Transparent
        Me.chkRifOrdine.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRifOrdine.Location = New System.Drawing.Point(10, 43)
        Me.chkRifOrdine.Name = "chkRifOrdine"
        Me.chkRifOrdine.Size = New System.Drawing.Size(537, 17)
        Me.chkRifOrdine.TabIndex = 1
        Me.chkRifOrdine.Text = "Includi un riferimento ad ogni ordine importato"
        Me.chkRifOrdine.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkOrdineCompleto
        '
        Me.chkOrdineCompleto.BackColor = System.Drawing.Color.Transparent
        Me.chkOrdineCompleto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOrdineCompleto.Location = New System.Drawing.Point(10, 25)
        Me.chkOrdineCompleto.Name = "chkOrdineCompleto"
        Me.chkOrdineCompleto.Size = New System.Drawing.Size(537, 17)
        Me.chkOrdineCompleto.TabIndex = 0
        Me.chkOrdineCompleto.Text = "Oltre alle righe del documento richiama tutti i dettagli dell'ordine"
        Me.chkOrdineCompleto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'gbOpzioniReso
        '
        Me.gbOpzioniReso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbOpzioniReso.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbOpzioniReso.Controls.Add(Me.chkResoCompleto)
        Me.gbOpzioniReso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOpzioniReso.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbOpzioniReso.Location = New System.Drawing.Point(0, 338)
        Me.gbOpzioniReso.Name = "gbOpzioniReso"
        Me.gbOpzioniReso.Size = New System.Drawing.Size(442, 66)
        Me.gbOpzioniReso.TabIndex = 5
        Me.gbOpzioniReso.Text = "Opzioni resi da richiamare in fattura"
        Me.gbOpzioniReso.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkResoCompleto
        '
        Me.chkResoCompleto.BackColor = System.Drawing.Color.Transparent
        Me.chkResoCompleto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkResoCompleto.Location = New System.Drawing.Point(10, 25)
        Me.chkResoCompleto.Name = "chkResoCompleto"
        Me.chkResoCompleto.Size = New System.Drawing.Size(426, 17)
        Me.chkResoCompleto.TabIndex = 0
        Me.chkResoCompleto.Text = "Oltre alle righe richiama gli altri dati del documento "
        Me.chkResoCompleto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ElencoDocumenti
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(448, 438)
        Me.Name = "ElencoDocumenti"
        Me.Text = "Documenti da importare"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.gbOpzioniDDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOpzioniDDT.ResumeLayout(False)
        CType(Me.gbOpzioniOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOpzioniOrdine.ResumeLayout(False)
        CType(Me.gbOpzioniReso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOpzioniReso.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
