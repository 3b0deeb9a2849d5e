Partial Class Filters
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.gbxMain = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnRemove = New Janus.Windows.EditControls.UIButton()
        Me.btnProperty = New Janus.Windows.EditControls.UIButton()
        Me.btnAdd = New Janus.Windows.EditControls.UIButton()
        Me.GridEX = New Janus.Windows.GridEX.GridEX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.btnOK = New Janus.Windows.EditControls.UIButton()
        Me.cboLogical = New Janus.Windows.EditControls.UIComboBox()
        Me.cboOperator = New Janus.Windows.EditControls.UIComboBox()
        Me.cboValue1 = New Janus.Windows.EditControls.UIComboBox()
        Me.cboValue2 = New Janus.Windows.EditControls.UIComboBox()
        Me.cboData1 = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.cboData2 = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.txtValue1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.numValue2 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.numValue1 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.txtValue2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.cboBool1 = New Janus.Windows.EditControls.UIComboBox()
        Me.cboBool2 = New Janus.Windows.EditControls.UIComboBox()
        Me.cboColumn = New Janus.Windows.EditControls.UIComboBox()
        CType(Me.gbxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxMain.SuspendLayout()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxMain
        '
        Me.gbxMain.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbxMain.Controls.Add(Me.btnRemove)
        Me.gbxMain.Controls.Add(Me.btnProperty)
        Me.gbxMain.Controls.Add(Me.btnAdd)
        Me.gbxMain.Controls.Add(Me.GridEX)
        Me.gbxMain.Controls.Add(Me.Label2)
        Me.gbxMain.Controls.Add(Me.btnCancel)
        Me.gbxMain.Controls.Add(Me.btnOK)
        Me.gbxMain.Controls.Add(Me.cboLogical)
        Me.gbxMain.Controls.Add(Me.cboOperator)
        Me.gbxMain.Controls.Add(Me.cboValue1)
        Me.gbxMain.Controls.Add(Me.cboValue2)
        Me.gbxMain.Controls.Add(Me.cboData1)
        Me.gbxMain.Controls.Add(Me.cboData2)
        Me.gbxMain.Controls.Add(Me.txtValue1)
        Me.gbxMain.Controls.Add(Me.numValue2)
        Me.gbxMain.Controls.Add(Me.numValue1)
        Me.gbxMain.Controls.Add(Me.txtValue2)
        Me.gbxMain.Controls.Add(Me.cboBool1)
        Me.gbxMain.Controls.Add(Me.cboBool2)
        Me.gbxMain.Controls.Add(Me.cboColumn)
        Me.gbxMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxMain.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbxMain.Location = New System.Drawing.Point(0, 0)
        Me.gbxMain.Name = "gbxMain"
        Me.gbxMain.Size = New System.Drawing.Size(592, 238)
        Me.gbxMain.TabIndex = 0
        Me.gbxMain.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnRemove
        '
        Me.btnRemove.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.SplitButton
        Me.btnRemove.Location = New System.Drawing.Point(168, 36)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove.TabIndex = 7
        Me.btnRemove.Text = "&Rimuovi"
        Me.btnRemove.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnProperty
        '
        Me.btnProperty.Location = New System.Drawing.Point(88, 36)
        Me.btnProperty.Name = "btnProperty"
        Me.btnProperty.Size = New System.Drawing.Size(75, 23)
        Me.btnProperty.TabIndex = 6
        Me.btnProperty.Text = "&Modifica"
        Me.btnProperty.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(8, 36)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "A&ggiungi"
        Me.btnAdd.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'GridEX
        '
        Me.GridEX.AllowColumnDrag = False
        Me.GridEX.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridEX.ColumnAutoResize = True
        Me.GridEX.EmptyRows = True
        Me.GridEX.GroupByBoxVisible = False
        Me.GridEX.Location = New System.Drawing.Point(8, 65)
        Me.GridEX.Name = "GridEX"
        Me.GridEX.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX.Size = New System.Drawing.Size(576, 130)
        Me.GridEX.TabIndex = 8
        Me.GridEX.TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.NextCell
        Me.GridEX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(418, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "e"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(508, 204)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Annulla"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(428, 204)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "A&pplica"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboLogical
        '
        Me.cboLogical.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboLogical.Location = New System.Drawing.Point(548, 11)
        Me.cboLogical.Name = "cboLogical"
        Me.cboLogical.Size = New System.Drawing.Size(32, 20)
        Me.cboLogical.TabIndex = 4
        Me.cboLogical.Text = "e"
        Me.cboLogical.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboOperator
        '
        Me.cboOperator.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboOperator.Location = New System.Drawing.Point(163, 11)
        Me.cboOperator.Name = "cboOperator"
        Me.cboOperator.Size = New System.Drawing.Size(136, 20)
        Me.cboOperator.TabIndex = 1
        Me.cboOperator.Text = "operator"
        Me.cboOperator.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboValue1
        '
        Me.cboValue1.Location = New System.Drawing.Point(302, 11)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.Size = New System.Drawing.Size(114, 20)
        Me.cboValue1.Sorted = True
        Me.cboValue1.TabIndex = 2
        Me.cboValue1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboValue2
        '
        Me.cboValue2.Location = New System.Drawing.Point(432, 11)
        Me.cboValue2.Name = "cboValue2"
        Me.cboValue2.Size = New System.Drawing.Size(114, 20)
        Me.cboValue2.Sorted = True
        Me.cboValue2.TabIndex = 3
        Me.cboValue2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboData1
        '
        Me.cboData1.CustomFormat = "dd/MM/yyyy"
        Me.cboData1.DropDownCalendar.Name = ""
        Me.cboData1.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboData1.Location = New System.Drawing.Point(302, 11)
        Me.cboData1.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.ReportError
        Me.cboData1.Name = "cboData1"
        Me.cboData1.Size = New System.Drawing.Size(114, 20)
        Me.cboData1.TabIndex = 30
        Me.cboData1.TodayButtonText = "Oggi"
        Me.cboData1.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'cboData2
        '
        Me.cboData2.CustomFormat = "dd/MM/yyyy"
        Me.cboData2.DropDownCalendar.Name = ""
        Me.cboData2.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboData2.Location = New System.Drawing.Point(432, 11)
        Me.cboData2.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.ReportError
        Me.cboData2.Name = "cboData2"
        Me.cboData2.Size = New System.Drawing.Size(114, 20)
        Me.cboData2.TabIndex = 31
        Me.cboData2.TodayButtonText = "Oggi"
        Me.cboData2.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtValue1
        '
        Me.txtValue1.Location = New System.Drawing.Point(302, 11)
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.Size = New System.Drawing.Size(114, 20)
        Me.txtValue1.TabIndex = 18
        Me.txtValue1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtValue1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'numValue2
        '
        Me.numValue2.Location = New System.Drawing.Point(432, 11)
        Me.numValue2.Name = "numValue2"
        Me.numValue2.Size = New System.Drawing.Size(114, 20)
        Me.numValue2.TabIndex = 27
        Me.numValue2.Text = "0,00"
        Me.numValue2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.numValue2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numValue2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'numValue1
        '
        Me.numValue1.Location = New System.Drawing.Point(302, 11)
        Me.numValue1.Name = "numValue1"
        Me.numValue1.Size = New System.Drawing.Size(114, 20)
        Me.numValue1.TabIndex = 25
        Me.numValue1.Text = "0,00"
        Me.numValue1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.numValue1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numValue1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtValue2
        '
        Me.txtValue2.Enabled = False
        Me.txtValue2.Location = New System.Drawing.Point(432, 11)
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.Size = New System.Drawing.Size(114, 20)
        Me.txtValue2.TabIndex = 23
        Me.txtValue2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtValue2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboBool1
        '
        Me.cboBool1.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboBool1.Location = New System.Drawing.Point(302, 11)
        Me.cboBool1.Name = "cboBool1"
        Me.cboBool1.Size = New System.Drawing.Size(114, 20)
        Me.cboBool1.TabIndex = 34
        Me.cboBool1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboBool2
        '
        Me.cboBool2.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboBool2.Location = New System.Drawing.Point(432, 11)
        Me.cboBool2.Name = "cboBool2"
        Me.cboBool2.Size = New System.Drawing.Size(114, 20)
        Me.cboBool2.TabIndex = 35
        Me.cboBool2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboColumn
        '
        Me.cboColumn.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboColumn.Location = New System.Drawing.Point(8, 11)
        Me.cboColumn.Name = "cboColumn"
        Me.cboColumn.Size = New System.Drawing.Size(152, 20)
        Me.cboColumn.Sorted = True
        Me.cboColumn.TabIndex = 0
        Me.cboColumn.Text = "column"
        Me.cboColumn.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Filters
        '
        Me.AcceptButton = Me.btnAdd
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(592, 238)
        Me.Controls.Add(Me.gbxMain)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Filters"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtri"
        CType(Me.gbxMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxMain.ResumeLayout(False)
        Me.gbxMain.PerformLayout()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnRemove As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnProperty As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnAdd As Janus.Windows.EditControls.UIButton
    Friend WithEvents GridEX As Janus.Windows.GridEX.GridEX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboOperator As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboColumn As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboLogical As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboData2 As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cboData1 As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents numValue2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtValue1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtValue2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents numValue1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboBool2 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboBool1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboValue1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboValue2 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents gbxMain As Janus.Windows.EditControls.UIGroupBox
End Class
