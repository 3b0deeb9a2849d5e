Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CausaleContabileDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents chkContabile As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkPagamentoSospensione As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkSospensioneAcquisti As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkSospensioneVendite As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkCorrispettivi As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkAcquisto As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkVendita As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label2 As Label

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkVendita = New Janus.Windows.EditControls.UICheckBox()
        Me.chkAcquisto = New Janus.Windows.EditControls.UICheckBox()
        Me.chkCorrispettivi = New Janus.Windows.EditControls.UICheckBox()
        Me.chkSospensioneVendite = New Janus.Windows.EditControls.UICheckBox()
        Me.chkSospensioneAcquisti = New Janus.Windows.EditControls.UICheckBox()
        Me.chkPagamentoSospensione = New Janus.Windows.EditControls.UICheckBox()
        Me.chkContabile = New Janus.Windows.EditControls.UICheckBox()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.chkVendita)
        Me.gbBackground.Controls.Add(Me.chkAcquisto)
        Me.gbBackground.Controls.Add(Me.chkCorrispettivi)
        Me.gbBackground.Controls.Add(Me.chkSospensioneVendite)
        Me.gbBackground.Controls.Add(Me.chkSospensioneAcquisti)
        Me.gbBackground.Controls.Add(Me.chkPagamentoSospensione)
        Me.gbBackground.Controls.Add(Me.chkContabile)
        Me.gbBackground.Controls.Add(Me.editNome)
        Me.gbBackground.Controls.Add(Me.editCodice)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(344, 216)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Tipo:"
        '
        'chkVendita
        '
        Me.chkVendita.BackColor = System.Drawing.Color.Transparent
        Me.chkVendita.CheckedValue = True
        Me.chkVendita.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkVendita.Location = New System.Drawing.Point(104, 73)
        Me.chkVendita.Name = "chkVendita"
        Me.chkVendita.Size = New System.Drawing.Size(88, 23)
        Me.chkVendita.TabIndex = 4
        Me.chkVendita.Text = "Vendita"
        Me.chkVendita.UncheckedValue = False
        Me.chkVendita.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkAcquisto
        '
        Me.chkAcquisto.BackColor = System.Drawing.Color.Transparent
        Me.chkAcquisto.CheckedValue = True
        Me.chkAcquisto.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkAcquisto.Location = New System.Drawing.Point(104, 96)
        Me.chkAcquisto.Name = "chkAcquisto"
        Me.chkAcquisto.Size = New System.Drawing.Size(120, 23)
        Me.chkAcquisto.TabIndex = 5
        Me.chkAcquisto.Text = "Acquisto"
        Me.chkAcquisto.UncheckedValue = False
        Me.chkAcquisto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkCorrispettivi
        '
        Me.chkCorrispettivi.BackColor = System.Drawing.Color.Transparent
        Me.chkCorrispettivi.CheckedValue = True
        Me.chkCorrispettivi.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkCorrispettivi.Location = New System.Drawing.Point(104, 119)
        Me.chkCorrispettivi.Name = "chkCorrispettivi"
        Me.chkCorrispettivi.Size = New System.Drawing.Size(120, 23)
        Me.chkCorrispettivi.TabIndex = 6
        Me.chkCorrispettivi.Text = "Corrispettivi"
        Me.chkCorrispettivi.UncheckedValue = False
        Me.chkCorrispettivi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkSospensioneVendite
        '
        Me.chkSospensioneVendite.BackColor = System.Drawing.Color.Transparent
        Me.chkSospensioneVendite.CheckedValue = True
        Me.chkSospensioneVendite.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkSospensioneVendite.Location = New System.Drawing.Point(104, 142)
        Me.chkSospensioneVendite.Name = "chkSospensioneVendite"
        Me.chkSospensioneVendite.Size = New System.Drawing.Size(160, 23)
        Me.chkSospensioneVendite.TabIndex = 7
        Me.chkSospensioneVendite.Text = "Sospensione vendite"
        Me.chkSospensioneVendite.UncheckedValue = False
        Me.chkSospensioneVendite.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkSospensioneAcquisti
        '
        Me.chkSospensioneAcquisti.BackColor = System.Drawing.Color.Transparent
        Me.chkSospensioneAcquisti.CheckedValue = True
        Me.chkSospensioneAcquisti.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkSospensioneAcquisti.Location = New System.Drawing.Point(104, 165)
        Me.chkSospensioneAcquisti.Name = "chkSospensioneAcquisti"
        Me.chkSospensioneAcquisti.Size = New System.Drawing.Size(168, 23)
        Me.chkSospensioneAcquisti.TabIndex = 8
        Me.chkSospensioneAcquisti.Text = "Sospensione acquisti"
        Me.chkSospensioneAcquisti.UncheckedValue = False
        Me.chkSospensioneAcquisti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkPagamentoSospensione
        '
        Me.chkPagamentoSospensione.BackColor = System.Drawing.Color.Transparent
        Me.chkPagamentoSospensione.CheckedValue = True
        Me.chkPagamentoSospensione.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkPagamentoSospensione.Location = New System.Drawing.Point(104, 188)
        Me.chkPagamentoSospensione.Name = "chkPagamentoSospensione"
        Me.chkPagamentoSospensione.Size = New System.Drawing.Size(200, 23)
        Me.chkPagamentoSospensione.TabIndex = 9
        Me.chkPagamentoSospensione.Text = "Pagamento in sospensione"
        Me.chkPagamentoSospensione.UncheckedValue = False
        Me.chkPagamentoSospensione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkContabile
        '
        Me.chkContabile.BackColor = System.Drawing.Color.Transparent
        Me.chkContabile.CheckedValue = True
        Me.chkContabile.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkContabile.Location = New System.Drawing.Point(104, 50)
        Me.chkContabile.Name = "chkContabile"
        Me.chkContabile.Size = New System.Drawing.Size(96, 23)
        Me.chkContabile.TabIndex = 3
        Me.chkContabile.Text = "Contabile"
        Me.chkContabile.UncheckedValue = False
        Me.chkContabile.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(104, 27)
        Me.editNome.MaxLength = 50
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(216, 21)
        Me.editNome.TabIndex = 2
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editCodice
        '
        Me.editCodice.Location = New System.Drawing.Point(104, 4)
        Me.editCodice.MaxLength = 10
        Me.editCodice.Name = "editCodice"
        Me.editCodice.Size = New System.Drawing.Size(80, 21)
        Me.editCodice.TabIndex = 1
        Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Nome:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Codice:"
        '
        'CausaleContabileDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "CausaleContabileDataControl"
        Me.Size = New System.Drawing.Size(344, 216)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
