Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FatturazioneDDTDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboTipoDocumento = New Janus.Windows.EditControls.UIComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataFattura = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.optNoAccorpa = New Janus.Windows.EditControls.UIRadioButton()
        Me.optAccorpa = New Janus.Windows.EditControls.UIRadioButton()
        Me.optTotali = New Janus.Windows.EditControls.UIRadioButton()
        Me.causale = New Janus.Windows.EditControls.UIComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Al = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dal = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.elabora = New Janus.Windows.EditControls.UIButton()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.UiGroupBox3)
        Me.gbBackground.Controls.Add(Me.elabora)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 237)
        Me.gbBackground.TabIndex = 1
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.cboTipoDocumento)
        Me.UiGroupBox3.Controls.Add(Me.Label6)
        Me.UiGroupBox3.Controls.Add(Me.Label5)
        Me.UiGroupBox3.Controls.Add(Me.Label2)
        Me.UiGroupBox3.Controls.Add(Me.DataFattura)
        Me.UiGroupBox3.Controls.Add(Me.optNoAccorpa)
        Me.UiGroupBox3.Controls.Add(Me.optAccorpa)
        Me.UiGroupBox3.Controls.Add(Me.optTotali)
        Me.UiGroupBox3.Controls.Add(Me.causale)
        Me.UiGroupBox3.Controls.Add(Me.Label4)
        Me.UiGroupBox3.Controls.Add(Me.Label3)
        Me.UiGroupBox3.Controls.Add(Me.Al)
        Me.UiGroupBox3.Controls.Add(Me.Label1)
        Me.UiGroupBox3.Controls.Add(Me.Dal)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(606, 189)
        Me.UiGroupBox3.TabIndex = 0
        Me.UiGroupBox3.Text = "Impostazioni"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cboTipoDocumento
        '
        Me.cboTipoDocumento.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoDocumento.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboTipoDocumento.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboTipoDocumento.Location = New System.Drawing.Point(248, 99)
        Me.cboTipoDocumento.Name = "cboTipoDocumento"
        Me.cboTipoDocumento.Size = New System.Drawing.Size(259, 21)
        Me.cboTipoDocumento.TabIndex = 4
        Me.cboTipoDocumento.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(191, 13)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "Tipo di documento da generare:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "Tipo di inclusione:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "Data delle fatture:"
        '
        'DataFattura
        '
        Me.DataFattura.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.DataFattura.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.DataFattura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataFattura.Location = New System.Drawing.Point(248, 72)
        Me.DataFattura.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Full
        Me.DataFattura.Name = "DataFattura"
        Me.DataFattura.NullButtonText = "Nessuna"
        Me.DataFattura.ShowUpDown = True
        Me.DataFattura.Size = New System.Drawing.Size(112, 21)
        Me.DataFattura.TabIndex = 3
        Me.DataFattura.TodayButtonText = "Oggi"
        Me.DataFattura.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.DataFattura.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'optNoAccorpa
        '
        Me.optNoAccorpa.AutoSize = True
        Me.optNoAccorpa.BackColor = System.Drawing.Color.Transparent
        Me.optNoAccorpa.Checked = True
        Me.optNoAccorpa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNoAccorpa.Location = New System.Drawing.Point(248, 130)
        Me.optNoAccorpa.Name = "optNoAccorpa"
        Me.optNoAccorpa.Size = New System.Drawing.Size(167, 18)
        Me.optNoAccorpa.TabIndex = 5
        Me.optNoAccorpa.TabStop = True
        Me.optNoAccorpa.Text = "Non accorpare gli articoli "
        Me.optNoAccorpa.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'optAccorpa
        '
        Me.optAccorpa.AutoSize = True
        Me.optAccorpa.BackColor = System.Drawing.Color.Transparent
        Me.optAccorpa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAccorpa.Location = New System.Drawing.Point(248, 148)
        Me.optAccorpa.Name = "optAccorpa"
        Me.optAccorpa.Size = New System.Drawing.Size(109, 18)
        Me.optAccorpa.TabIndex = 6
        Me.optAccorpa.Text = "Accorpa articoli"
        Me.optAccorpa.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'optTotali
        '
        Me.optTotali.AutoSize = True
        Me.optTotali.BackColor = System.Drawing.Color.Transparent
        Me.optTotali.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTotali.Location = New System.Drawing.Point(248, 167)
        Me.optTotali.Name = "optTotali"
        Me.optTotali.Size = New System.Drawing.Size(145, 18)
        Me.optTotali.TabIndex = 7
        Me.optTotali.Text = "Solo totali documento"
        Me.optTotali.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'causale
        '
        Me.causale.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.causale.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.causale.Location = New System.Drawing.Point(248, 45)
        Me.causale.Name = "causale"
        Me.causale.Size = New System.Drawing.Size(259, 21)
        Me.causale.TabIndex = 2
        Me.causale.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(204, 13)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Solo DDT con causale documento:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(366, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "al:"
        '
        'Al
        '
        Me.Al.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.Al.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.Al.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Al.Location = New System.Drawing.Point(395, 18)
        Me.Al.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Full
        Me.Al.Name = "Al"
        Me.Al.NullButtonText = "Nessuna"
        Me.Al.ShowUpDown = True
        Me.Al.Size = New System.Drawing.Size(112, 21)
        Me.Al.TabIndex = 1
        Me.Al.TodayButtonText = "Oggi"
        Me.Al.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.Al.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 13)
        Me.Label1.TabIndex = 150
        Me.Label1.Text = "Seleziona DDT emessi nel periodo dal:"
        '
        'Dal
        '
        Me.Dal.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.Dal.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.Dal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dal.Location = New System.Drawing.Point(248, 18)
        Me.Dal.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Full
        Me.Dal.Name = "Dal"
        Me.Dal.NullButtonText = "Nessuna"
        Me.Dal.ShowUpDown = True
        Me.Dal.Size = New System.Drawing.Size(112, 21)
        Me.Dal.TabIndex = 0
        Me.Dal.TodayButtonText = "Oggi"
        Me.Dal.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.Dal.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'elabora
        '
        Me.elabora.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.elabora.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.elabora.Location = New System.Drawing.Point(19, 198)
        Me.elabora.Name = "elabora"
        Me.elabora.Size = New System.Drawing.Size(143, 25)
        Me.elabora.TabIndex = 1
        Me.elabora.Text = "Avvia Fatturazione"
        Me.elabora.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'FatturazioneDDTDataControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "FatturazioneDDTDataControl"
        Me.Size = New System.Drawing.Size(624, 237)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents elabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dal As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Al As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents causale As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents optAccorpa As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optTotali As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optNoAccorpa As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataFattura As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboTipoDocumento As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
End Namespace
