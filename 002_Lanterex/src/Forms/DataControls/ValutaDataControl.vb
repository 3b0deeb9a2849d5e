' Written for part 002 from its callers (Features/CustomTables.vb, Forms/DataForms/ValutaDataForm): the editor of a
' currency (Valute: Nome, Sigla, Cambio, IsPredefinita), made like the other table editors (SimpleDataControl).
Namespace Forms.DataControls

    ''' <summary>
    ''' Edits one currency record: four controls bound to Nome, Sigla, Cambio and IsPredefinita, all
    ''' made read-only together through AllowEdit.
    ''' </summary>
    Public Class ValutaDataControl
        Inherits DataControl

        Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents lblNome As System.Windows.Forms.Label
        Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents lblSigla As System.Windows.Forms.Label
        Friend WithEvents editSigla As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents lblCambio As System.Windows.Forms.Label
        Friend WithEvents editCambio As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents chkPredefinita As Janus.Windows.EditControls.UICheckBox

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
            Me.lblNome = New System.Windows.Forms.Label()
            Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
            Me.lblSigla = New System.Windows.Forms.Label()
            Me.editSigla = New Janus.Windows.GridEX.EditControls.EditBox()
            Me.lblCambio = New System.Windows.Forms.Label()
            Me.editCambio = New Janus.Windows.GridEX.EditControls.NumericEditBox()
            Me.chkPredefinita = New Janus.Windows.EditControls.UICheckBox()
            Me.gbBackground.SuspendLayout()
            Me.SuspendLayout()
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
            Me.gbBackground.Controls.Add(Me.lblNome)
            Me.gbBackground.Controls.Add(Me.editNome)
            Me.gbBackground.Controls.Add(Me.lblSigla)
            Me.gbBackground.Controls.Add(Me.editSigla)
            Me.gbBackground.Controls.Add(Me.lblCambio)
            Me.gbBackground.Controls.Add(Me.editCambio)
            Me.gbBackground.Controls.Add(Me.chkPredefinita)
            Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
            Me.gbBackground.Location = New System.Drawing.Point(0, 0)
            Me.gbBackground.Name = "gbBackground"
            Me.gbBackground.Size = New System.Drawing.Size(410, 86)
            Me.lblNome.Location = New System.Drawing.Point(8, 11)
            Me.lblNome.Size = New System.Drawing.Size(80, 16)
            Me.lblNome.Text = "Nome"
            Me.editNome.Location = New System.Drawing.Point(96, 8)
            Me.editNome.MaxLength = 50
            Me.editNome.Name = "editNome"
            Me.editNome.Size = New System.Drawing.Size(300, 21)
            Me.editNome.TabIndex = 0
            Me.lblSigla.Location = New System.Drawing.Point(8, 36)
            Me.lblSigla.Size = New System.Drawing.Size(80, 16)
            Me.lblSigla.Text = "Sigla"
            Me.editSigla.Location = New System.Drawing.Point(96, 33)
            Me.editSigla.MaxLength = 3
            Me.editSigla.Name = "editSigla"
            Me.editSigla.Size = New System.Drawing.Size(60, 21)
            Me.editSigla.TabIndex = 1
            Me.lblCambio.Location = New System.Drawing.Point(180, 36)
            Me.lblCambio.Size = New System.Drawing.Size(60, 16)
            Me.lblCambio.Text = "Cambio"
            Me.editCambio.Location = New System.Drawing.Point(246, 33)
            Me.editCambio.Name = "editCambio"
            Me.editCambio.Size = New System.Drawing.Size(150, 21)
            Me.editCambio.TabIndex = 2
            Me.chkPredefinita.Location = New System.Drawing.Point(96, 60)
            Me.chkPredefinita.Name = "chkPredefinita"
            Me.chkPredefinita.Size = New System.Drawing.Size(200, 20)
            Me.chkPredefinita.TabIndex = 3
            Me.chkPredefinita.Text = "Valuta predefinita"
            Me.Controls.Add(Me.gbBackground)
            Me.Name = "ValutaDataControl"
            Me.Size = New System.Drawing.Size(410, 86)
            Me.gbBackground.ResumeLayout(False)
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>
        ''' Whenever the data source changes, each control is bound to its column before the base
        ''' class runs; the bound property depends on the control: Text, Value or Checked.
        ''' </summary>
        Protected Overrides Sub OnDataSourceChanged()
            AddBinding(Me.editNome, "Text", "Nome")
            AddBinding(Me.editSigla, "Text", "Sigla")
            AddBinding(Me.editCambio, "Value", "Cambio")
            AddBinding(Me.chkPredefinita, "Checked", "IsPredefinita")
            MyBase.OnDataSourceChanged()
        End Sub

        ''' <summary>
        ''' The check box is handled differently: turning off AutoCheck is what stops clicks from
        ''' toggling it while editing is off.
        ''' </summary>
        Protected Overrides Sub OnAllowEditChanged()
            Me.editNome.ReadOnly = Not AllowEdit
            Me.editSigla.ReadOnly = Not AllowEdit
            Me.editCambio.ReadOnly = Not AllowEdit
            Me.chkPredefinita.AutoCheck = AllowEdit
        End Sub

        Public Overrides ReadOnly Property PreferredSize As Size
            Get
                ' Same 410x86 size that InitializeComponent gives the control.
                Return New Size(410, 86)
            End Get
        End Property

        ''' <summary>
        ''' Only an empty Nome fails: a warning box appears, focus moves to the name box and False
        ''' is returned, while Sigla and Cambio pass unchecked.
        ''' </summary>
        Friend Overrides Function ValidateData() As Boolean
            If Me.editNome.Text = "" Then
                MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.editNome.Focus()
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
