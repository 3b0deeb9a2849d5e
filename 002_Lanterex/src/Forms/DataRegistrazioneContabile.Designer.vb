Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataRegistrazioneContabile
    Inherits Lanterex.Forms.GenericForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.optDataOdierna = New Janus.Windows.EditControls.UIRadioButton()
        Me.optDataDocumento = New Janus.Windows.EditControls.UIRadioButton()
        Me.optDataIndicata = New Janus.Windows.EditControls.UIRadioButton()
        Me.cboData = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.btnApplica = New Janus.Windows.EditControls.UIButton()
        Me.cboCompetenza = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.lblCompetenza = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Controls.Add(Me.cboCompetenza)
        Me.gbBackground.Controls.Add(Me.btnApplica)
        Me.gbBackground.Controls.Add(Me.cboData)
        Me.gbBackground.Controls.Add(Me.optDataIndicata)
        Me.gbBackground.Controls.Add(Me.optDataDocumento)
        Me.gbBackground.Controls.Add(Me.optDataOdierna)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Controls.Add(Me.lblCompetenza)
        Me.gbBackground.Size = New System.Drawing.Size(337, 175)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data della registrazione contabile:"
        '
        'optDataOdierna
        '
        Me.optDataOdierna.BackColor = System.Drawing.Color.Transparent
        Me.optDataOdierna.Checked = True
        Me.optDataOdierna.Location = New System.Drawing.Point(32, 30)
        Me.optDataOdierna.Name = "optDataOdierna"
        Me.optDataOdierna.Size = New System.Drawing.Size(239, 18)
        Me.optDataOdierna.TabIndex = 0
        Me.optDataOdierna.TabStop = True
        Me.optDataOdierna.Text = "Oggi"
        Me.optDataOdierna.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'optDataDocumento
        '
        Me.optDataDocumento.BackColor = System.Drawing.Color.Transparent
        Me.optDataDocumento.Location = New System.Drawing.Point(32, 51)
        Me.optDataDocumento.Name = "optDataDocumento"
        Me.optDataDocumento.Size = New System.Drawing.Size(239, 18)
        Me.optDataDocumento.TabIndex = 1
        Me.optDataDocumento.Text = "Data documento"
        Me.optDataDocumento.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'optDataIndicata
        '
        Me.optDataIndicata.BackColor = System.Drawing.Color.Transparent
        Me.optDataIndicata.Location = New System.Drawing.Point(32, 72)
        Me.optDataIndicata.Name = "optDataIndicata"
        Me.optDataIndicata.Size = New System.Drawing.Size(108, 18)
        Me.optDataIndicata.TabIndex = 2
        Me.optDataIndicata.Text = "Personalizzata:"
        Me.optDataIndicata.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'cboData
        '
        Me.cboData.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboData.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboData.Location = New System.Drawing.Point(159, 70)
        Me.cboData.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.DateTime
        Me.cboData.Name = "cboData"
        Me.cboData.NullButtonText = "Nessuna"
        Me.cboData.ReadOnly = True
        Me.cboData.ShowUpDown = True
        Me.cboData.Size = New System.Drawing.Size(112, 21)
        Me.cboData.TabIndex = 3
        Me.cboData.TodayButtonText = "Oggi"
        Me.cboData.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboData.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'btnApplica
        '
        Me.btnApplica.Location = New System.Drawing.Point(196, 140)
        Me.btnApplica.Name = "btnApplica"
        Me.btnApplica.Size = New System.Drawing.Size(75, 23)
        Me.btnApplica.TabIndex = 5
        Me.btnApplica.Text = "&Applica"
        Me.btnApplica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'cboCompetenza
        '
        Me.cboCompetenza.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboCompetenza.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboCompetenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCompetenza.Location = New System.Drawing.Point(159, 106)
        Me.cboCompetenza.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.DateTime
        Me.cboCompetenza.Name = "cboCompetenza"
        Me.cboCompetenza.NullButtonText = "Nessuna"
        Me.cboCompetenza.ShowUpDown = True
        Me.cboCompetenza.Size = New System.Drawing.Size(112, 21)
        Me.cboCompetenza.TabIndex = 4
        Me.cboCompetenza.TodayButtonText = "Oggi"
        Me.cboCompetenza.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboCompetenza.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblCompetenza
        '
        Me.lblCompetenza.AutoSize = True
        Me.lblCompetenza.BackColor = System.Drawing.Color.Transparent
        Me.lblCompetenza.Location = New System.Drawing.Point(11, 111)
        Me.lblCompetenza.Name = "lblCompetenza"
        Me.lblCompetenza.Size = New System.Drawing.Size(126, 13)
        Me.lblCompetenza.TabIndex = 7
        Me.lblCompetenza.Text = "Data di competenza:"
        '
        'DataRegistrazioneContabile
        '
        Me.AcceptButton = Me.btnApplica
        Me.ClientSize = New System.Drawing.Size(337, 175)
        Me.Name = "DataRegistrazioneContabile"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Data Registrazione"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optDataOdierna As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optDataIndicata As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optDataDocumento As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents cboData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents btnApplica As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboCompetenza As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblCompetenza As System.Windows.Forms.Label
End Class
End Namespace
