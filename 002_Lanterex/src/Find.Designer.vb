<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Find
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboOperator As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboColumn As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboData1 As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtValue1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents numValue1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboBool1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboValue1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents gbxMain As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnFindAll As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDirezione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents btnFindNext As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnFind As Janus.Windows.EditControls.UIButton

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbxMain = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnFind = New Janus.Windows.EditControls.UIButton()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDirezione = New Janus.Windows.EditControls.UIComboBox()
        Me.btnFindAll = New Janus.Windows.EditControls.UIButton()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.btnFindNext = New Janus.Windows.EditControls.UIButton()
        Me.cboOperator = New Janus.Windows.EditControls.UIComboBox()
        Me.cboColumn = New Janus.Windows.EditControls.UIComboBox()
        Me.cboValue1 = New Janus.Windows.EditControls.UIComboBox()
        Me.cboData1 = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.txtValue1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.numValue1 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboBool1 = New Janus.Windows.EditControls.UIComboBox()
        CType(Me.gbxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxMain.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxMain
        '
        Me.gbxMain.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbxMain.Controls.Add(Me.btnFind)
        Me.gbxMain.Controls.Add(Me.UiGroupBox1)
        Me.gbxMain.Controls.Add(Me.btnFindAll)
        Me.gbxMain.Controls.Add(Me.btnCancel)
        Me.gbxMain.Controls.Add(Me.btnFindNext)
        Me.gbxMain.Controls.Add(Me.cboOperator)
        Me.gbxMain.Controls.Add(Me.cboColumn)
        Me.gbxMain.Controls.Add(Me.cboValue1)
        Me.gbxMain.Controls.Add(Me.cboData1)
        Me.gbxMain.Controls.Add(Me.txtValue1)
        Me.gbxMain.Controls.Add(Me.numValue1)
        Me.gbxMain.Controls.Add(Me.cboBool1)
        Me.gbxMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxMain.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbxMain.Location = New System.Drawing.Point(0, 0)
        Me.gbxMain.Name = "gbxMain"
        Me.gbxMain.Size = New System.Drawing.Size(426, 112)
        Me.gbxMain.TabIndex = 0
        Me.gbxMain.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnFind
        '
        Me.btnFind.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFind.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.btnFind.Location = New System.Drawing.Point(81, 37)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.TabIndex = 3
        Me.btnFind.Text = "T&rova"
        Me.btnFind.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.cboDirezione)
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 67)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(408, 40)
        Me.UiGroupBox1.TabIndex = 34
        Me.UiGroupBox1.Text = "Opzioni di ricerca"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Direzione:"
        '
        'cboDirezione
        '
        Me.cboDirezione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboDirezione.Location = New System.Drawing.Point(64, 16)
        Me.cboDirezione.Name = "cboDirezione"
        Me.cboDirezione.Size = New System.Drawing.Size(80, 20)
        Me.cboDirezione.TabIndex = 7
        Me.cboDirezione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnFindAll
        '
        Me.btnFindAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFindAll.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.btnFindAll.Location = New System.Drawing.Point(266, 37)
        Me.btnFindAll.Name = "btnFindAll"
        Me.btnFindAll.Size = New System.Drawing.Size(75, 23)
        Me.btnFindAll.TabIndex = 5
        Me.btnFindAll.Text = "Segna &tutti"
        Me.btnFindAll.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnCancel.Location = New System.Drawing.Point(344, 37)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "&Chiudi"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnFindNext
        '
        Me.btnFindNext.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFindNext.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.btnFindNext.Location = New System.Drawing.Point(159, 37)
        Me.btnFindNext.Name = "btnFindNext"
        Me.btnFindNext.Size = New System.Drawing.Size(104, 23)
        Me.btnFindNext.TabIndex = 4
        Me.btnFindNext.Text = "T&rova successivo"
        Me.btnFindNext.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboOperator
        '
        Me.cboOperator.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboOperator.Location = New System.Drawing.Point(163, 9)
        Me.cboOperator.Name = "cboOperator"
        Me.cboOperator.Size = New System.Drawing.Size(136, 20)
        Me.cboOperator.TabIndex = 1
        Me.cboOperator.Text = "operator"
        Me.cboOperator.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboColumn
        '
        Me.cboColumn.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboColumn.Location = New System.Drawing.Point(7, 9)
        Me.cboColumn.Name = "cboColumn"
        Me.cboColumn.Size = New System.Drawing.Size(152, 20)
        Me.cboColumn.Sorted = True
        Me.cboColumn.TabIndex = 0
        Me.cboColumn.Text = "column"
        Me.cboColumn.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboValue1
        '
        Me.cboValue1.Location = New System.Drawing.Point(303, 9)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.Size = New System.Drawing.Size(114, 20)
        Me.cboValue1.TabIndex = 29
        Me.cboValue1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboData1
        '
        Me.cboData1.CustomFormat = "dd/MM/yyyy"
        '
        '
        '
        Me.cboData1.DropDownCalendar.FirstMonth = New Date(2008, 3, 1, 0, 0, 0, 0)
        Me.cboData1.DropDownCalendar.Name = ""
        Me.cboData1.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboData1.Location = New System.Drawing.Point(303, 9)
        Me.cboData1.Name = "cboData1"
        Me.cboData1.Size = New System.Drawing.Size(114, 20)
        Me.cboData1.TabIndex = 28
        Me.cboData1.TodayButtonText = "Oggi"
        Me.cboData1.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtValue1
        '
        Me.txtValue1.Location = New System.Drawing.Point(303, 9)
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.Size = New System.Drawing.Size(114, 20)
        Me.txtValue1.TabIndex = 26
        Me.txtValue1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtValue1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'numValue1
        '
        Me.numValue1.Location = New System.Drawing.Point(303, 9)
        Me.numValue1.Name = "numValue1"
        Me.numValue1.Size = New System.Drawing.Size(114, 20)
        Me.numValue1.TabIndex = 27
        Me.numValue1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.numValue1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboBool1
        '
        Me.cboBool1.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboBool1.Location = New System.Drawing.Point(303, 9)
        Me.cboBool1.Name = "cboBool1"
        Me.cboBool1.Size = New System.Drawing.Size(114, 20)
        Me.cboBool1.TabIndex = 30
        Me.cboBool1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Find
        '
        Me.AcceptButton = Me.btnFind
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(426, 112)
        Me.Controls.Add(Me.gbxMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Find"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trova elemento"
        CType(Me.gbxMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxMain.ResumeLayout(False)
        Me.gbxMain.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
