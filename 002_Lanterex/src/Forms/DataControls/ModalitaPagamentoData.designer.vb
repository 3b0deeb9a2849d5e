Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModalitàPagamentoDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboPagamentoPA As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents chkRiBa As Janus.Windows.EditControls.UICheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModalitàPagamentoDataControl))
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboPagamentoPA = New Janus.Windows.EditControls.UIComboBox()
        Me.chkRiBa = New Janus.Windows.EditControls.UICheckBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.gbBackground.Controls.Add(Me.Label4)
        Me.gbBackground.Controls.Add(Me.cboPagamentoPA)
        Me.gbBackground.Controls.Add(Me.chkRiBa)
        Me.gbBackground.Controls.Add(Me.lblNome)
        Me.gbBackground.Controls.Add(Me.editNome)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(432, 80)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Codice PA:"
        '
        'cboPagamentoPA
        '
        Me.cboPagamentoPA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPagamentoPA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = ""
        UiComboBoxItem1.Value = resources.GetObject("UiComboBoxItem1.Value")
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "MP02 Assegno"
        UiComboBoxItem2.Value = "MP02"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "MP03 Assegno circolare"
        UiComboBoxItem3.Value = "MP03"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "MP07 Bollettino bancario"
        UiComboBoxItem4.Value = "MP07"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "MP18 Bollettino di cc postale"
        UiComboBoxItem5.Value = "MP18"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "MP05 Bonifico"
        UiComboBoxItem6.Value = "MP05"
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "MP08 Carta di pagamento"
        UiComboBoxItem7.Value = "MP08"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "MP01 Contanti"
        UiComboBoxItem8.Value = "MP01"
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "MP04 Contanti presso Tesoreria"
        UiComboBoxItem9.Value = "MP04"
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "MP16 Domiciliazione bancaria"
        UiComboBoxItem10.Value = "MP16"
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "MP17 Domiciliazione postale"
        UiComboBoxItem11.Value = "MP17"
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "MP15 Giroconto su conti di contabilità generale"
        UiComboBoxItem12.Value = "MP15"
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "MP13 MAV"
        UiComboBoxItem13.Value = "MP13"
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "MP14 Quietanza erario"
        UiComboBoxItem14.Value = "MP14"
        UiComboBoxItem15.FormatStyle.Alpha = 0
        UiComboBoxItem15.IsSeparator = False
        UiComboBoxItem15.Text = "MP12 RIBA"
        UiComboBoxItem15.Value = "MP12"
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "MP09 RID"
        UiComboBoxItem16.Value = "MP09"
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "MP10 RID utenze"
        UiComboBoxItem17.Value = "MP10"
        UiComboBoxItem18.FormatStyle.Alpha = 0
        UiComboBoxItem18.IsSeparator = False
        UiComboBoxItem18.Text = "MP11 RID veloce"
        UiComboBoxItem18.Value = "MP11"
        UiComboBoxItem19.FormatStyle.Alpha = 0
        UiComboBoxItem19.IsSeparator = False
        UiComboBoxItem19.Text = "MP19 SEPA Direct Debit"
        UiComboBoxItem19.Value = "MP19"
        UiComboBoxItem20.FormatStyle.Alpha = 0
        UiComboBoxItem20.IsSeparator = False
        UiComboBoxItem20.Text = "MP21 SEPA Direct Debit B2B"
        UiComboBoxItem20.Value = "MP21"
        UiComboBoxItem21.FormatStyle.Alpha = 0
        UiComboBoxItem21.IsSeparator = False
        UiComboBoxItem21.Text = "MP20 SEPA Direct Debit CORE"
        UiComboBoxItem21.Value = "MP20"
        UiComboBoxItem22.FormatStyle.Alpha = 0
        UiComboBoxItem22.IsSeparator = False
        UiComboBoxItem22.Text = "MP06 Vaglia cambiario"
        UiComboBoxItem22.Value = "MP06"
        Me.cboPagamentoPA.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12, UiComboBoxItem13, UiComboBoxItem14, UiComboBoxItem15, UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18, UiComboBoxItem19, UiComboBoxItem20, UiComboBoxItem21, UiComboBoxItem22})
        Me.cboPagamentoPA.Location = New System.Drawing.Point(86, 29)
        Me.cboPagamentoPA.Name = "cboPagamentoPA"
        Me.cboPagamentoPA.Size = New System.Drawing.Size(333, 21)
        Me.cboPagamentoPA.Sorted = True
        Me.cboPagamentoPA.TabIndex = 1
        Me.cboPagamentoPA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkRiBa
        '
        Me.chkRiBa.BackColor = System.Drawing.Color.Transparent
        Me.chkRiBa.CheckedValue = True
        Me.chkRiBa.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkRiBa.Location = New System.Drawing.Point(86, 53)
        Me.chkRiBa.Name = "chkRiBa"
        Me.chkRiBa.Size = New System.Drawing.Size(274, 23)
        Me.chkRiBa.TabIndex = 2
        Me.chkRiBa.Text = "Questa modalità di pagamento è una Ri.Ba."
        Me.chkRiBa.UncheckedValue = False
        Me.chkRiBa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Location = New System.Drawing.Point(10, 8)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(45, 13)
        Me.lblNome.TabIndex = 9
        Me.lblNome.Text = "Nome:"
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(86, 6)
        Me.editNome.MaxLength = 30
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(333, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'ModalitàPagamentoDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "ModalitàPagamentoDataControl"
        Me.Size = New System.Drawing.Size(432, 80)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
