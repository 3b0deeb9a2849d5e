<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CausaliIVA
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbCausaleIVA = New Janus.Windows.EditControls.UIGroupBox()
        Me.Annulla = New System.Windows.Forms.Button()
        Me.Applica = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.preferenze = New System.Windows.Forms.CheckBox()
        Me.articoli = New System.Windows.Forms.CheckBox()
        Me.anagrafiche = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.IvaNuova = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.IvaVecchia = New System.Windows.Forms.ComboBox()
        CType(Me.gbCausaleIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCausaleIVA.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCausaleIVA
        '
        Me.gbCausaleIVA.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.gbCausaleIVA.Controls.Add(Me.Annulla)
        Me.gbCausaleIVA.Controls.Add(Me.Applica)
        Me.gbCausaleIVA.Controls.Add(Me.Label9)
        Me.gbCausaleIVA.Controls.Add(Me.preferenze)
        Me.gbCausaleIVA.Controls.Add(Me.articoli)
        Me.gbCausaleIVA.Controls.Add(Me.anagrafiche)
        Me.gbCausaleIVA.Controls.Add(Me.Label13)
        Me.gbCausaleIVA.Controls.Add(Me.IvaNuova)
        Me.gbCausaleIVA.Controls.Add(Me.Label14)
        Me.gbCausaleIVA.Controls.Add(Me.IvaVecchia)
        Me.gbCausaleIVA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbCausaleIVA.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbCausaleIVA.Location = New System.Drawing.Point(0, 0)
        Me.gbCausaleIVA.Name = "gbCausaleIVA"
        Me.gbCausaleIVA.Size = New System.Drawing.Size(305, 180)
        Me.gbCausaleIVA.TabIndex = 2
        Me.gbCausaleIVA.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Annulla
        '
        Me.Annulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annulla.Location = New System.Drawing.Point(210, 143)
        Me.Annulla.Name = "Annulla"
        Me.Annulla.Size = New System.Drawing.Size(75, 23)
        Me.Annulla.TabIndex = 6
        Me.Annulla.Text = "&Annulla"
        Me.Annulla.UseVisualStyleBackColor = True
        '
        'Applica
        '
        Me.Applica.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Applica.Location = New System.Drawing.Point(129, 143)
        Me.Applica.Name = "Applica"
        Me.Applica.Size = New System.Drawing.Size(75, 23)
        Me.Applica.TabIndex = 5
        Me.Applica.Text = "&Applica"
        Me.Applica.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(13, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Applica a:"
        '
        'preferenze
        '
        Me.preferenze.AutoSize = True
        Me.preferenze.BackColor = System.Drawing.Color.Transparent
        Me.preferenze.Checked = True
        Me.preferenze.CheckState = System.Windows.Forms.CheckState.Checked
        Me.preferenze.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.preferenze.Location = New System.Drawing.Point(210, 92)
        Me.preferenze.Name = "preferenze"
        Me.preferenze.Size = New System.Drawing.Size(79, 17)
        Me.preferenze.TabIndex = 3
        Me.preferenze.Text = "Preferenze"
        Me.preferenze.UseVisualStyleBackColor = False
        '
        'articoli
        '
        Me.articoli.AutoSize = True
        Me.articoli.BackColor = System.Drawing.Color.Transparent
        Me.articoli.Checked = True
        Me.articoli.CheckState = System.Windows.Forms.CheckState.Checked
        Me.articoli.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.articoli.Location = New System.Drawing.Point(120, 115)
        Me.articoli.Name = "articoli"
        Me.articoli.Size = New System.Drawing.Size(58, 17)
        Me.articoli.TabIndex = 4
        Me.articoli.Text = "Articoli"
        Me.articoli.UseVisualStyleBackColor = False
        '
        'anagrafiche
        '
        Me.anagrafiche.AutoSize = True
        Me.anagrafiche.BackColor = System.Drawing.Color.Transparent
        Me.anagrafiche.Checked = True
        Me.anagrafiche.CheckState = System.Windows.Forms.CheckState.Checked
        Me.anagrafiche.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anagrafiche.Location = New System.Drawing.Point(120, 92)
        Me.anagrafiche.Name = "anagrafiche"
        Me.anagrafiche.Size = New System.Drawing.Size(84, 17)
        Me.anagrafiche.TabIndex = 2
        Me.anagrafiche.Text = "Anagrafiche"
        Me.anagrafiche.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(8, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "Sostituire con:"
        '
        'IvaNuova
        '
        Me.IvaNuova.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IvaNuova.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IvaNuova.FormattingEnabled = True
        Me.IvaNuova.Location = New System.Drawing.Point(120, 48)
        Me.IvaNuova.Name = "IvaNuova"
        Me.IvaNuova.Size = New System.Drawing.Size(166, 21)
        Me.IvaNuova.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(8, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 13)
        Me.Label14.TabIndex = 115
        Me.Label14.Text = "Vecchia causale:"
        '
        'IvaVecchia
        '
        Me.IvaVecchia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IvaVecchia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IvaVecchia.FormattingEnabled = True
        Me.IvaVecchia.Location = New System.Drawing.Point(120, 21)
        Me.IvaVecchia.Name = "IvaVecchia"
        Me.IvaVecchia.Size = New System.Drawing.Size(166, 21)
        Me.IvaVecchia.TabIndex = 0
        '
        'CausaliIVA
        '
        Me.AcceptButton = Me.Applica
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Annulla
        Me.ClientSize = New System.Drawing.Size(305, 180)
        Me.Controls.Add(Me.gbCausaleIVA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CausaliIVA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sostituzione Causale IVA"
        CType(Me.gbCausaleIVA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCausaleIVA.ResumeLayout(False)
        Me.gbCausaleIVA.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCausaleIVA As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Annulla As System.Windows.Forms.Button
    Friend WithEvents Applica As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents preferenze As System.Windows.Forms.CheckBox
    Friend WithEvents articoli As System.Windows.Forms.CheckBox
    Friend WithEvents anagrafiche As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents IvaNuova As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents IvaVecchia As System.Windows.Forms.ComboBox

End Class
