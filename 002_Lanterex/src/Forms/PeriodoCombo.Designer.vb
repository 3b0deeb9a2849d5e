Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PeriodoCombo
	Inherits Janus.Windows.EditControls.UIComboBox

	'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
	'Non modificarla nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
		Me.SuspendLayout()
		'
		'PeriodoCombo
		'
		Me.Font = New System.Drawing.Font("Verdana", 8.25!)
		UiComboBoxItem1.DataRow = CType(16, Integer)
		UiComboBoxItem1.FormatStyle.Alpha = 0
		UiComboBoxItem1.Text = "Scelta libera"
		UiComboBoxItem1.Value = CType(13, Integer)
		UiComboBoxItem2.DataRow = CType(17, Integer)
		UiComboBoxItem2.FormatStyle.Alpha = 0
		UiComboBoxItem2.Text = "Anno"
		UiComboBoxItem2.Value = CType(14, Integer)
		UiComboBoxItem3.DataRow = CType(0, Integer)
		UiComboBoxItem3.FormatStyle.Alpha = 0
		UiComboBoxItem3.Text = "1° Trimestre"
		UiComboBoxItem3.Value = CType(15, Integer)
		UiComboBoxItem4.DataRow = CType(1, Integer)
		UiComboBoxItem4.FormatStyle.Alpha = 0
		UiComboBoxItem4.Text = "2° Trimestre"
		UiComboBoxItem4.Value = CType(16, Integer)
		UiComboBoxItem5.DataRow = CType(2, Integer)
		UiComboBoxItem5.FormatStyle.Alpha = 0
		UiComboBoxItem5.Text = "3° Trimestre"
		UiComboBoxItem5.Value = CType(17, Integer)
		UiComboBoxItem6.DataRow = CType(3, Integer)
		UiComboBoxItem6.FormatStyle.Alpha = 0
		UiComboBoxItem6.Text = "4° Trimestre"
		UiComboBoxItem6.Value = CType(18, Integer)
		UiComboBoxItem7.DataRow = CType(4, Integer)
		UiComboBoxItem7.FormatStyle.Alpha = 0
		UiComboBoxItem7.Text = "Gennaio"
		UiComboBoxItem7.Value = CType(1, Integer)
		UiComboBoxItem8.DataRow = CType(5, Integer)
		UiComboBoxItem8.FormatStyle.Alpha = 0
		UiComboBoxItem8.Text = "Febbraio"
		UiComboBoxItem8.Value = CType(2, Integer)
		UiComboBoxItem9.DataRow = CType(6, Integer)
		UiComboBoxItem9.FormatStyle.Alpha = 0
		UiComboBoxItem9.Text = "Marzo"
		UiComboBoxItem9.Value = CType(3, Integer)
		UiComboBoxItem10.DataRow = CType(7, Integer)
		UiComboBoxItem10.FormatStyle.Alpha = 0
		UiComboBoxItem10.Text = "Aprile"
		UiComboBoxItem10.Value = CType(4, Integer)
		UiComboBoxItem11.DataRow = CType(8, Integer)
		UiComboBoxItem11.FormatStyle.Alpha = 0
		UiComboBoxItem11.Text = "Maggio"
		UiComboBoxItem11.Value = CType(5, Integer)
		UiComboBoxItem12.DataRow = CType(9, Integer)
		UiComboBoxItem12.FormatStyle.Alpha = 0
		UiComboBoxItem12.Text = "Giugno"
		UiComboBoxItem12.Value = CType(6, Integer)
		UiComboBoxItem13.DataRow = CType(10, Integer)
		UiComboBoxItem13.FormatStyle.Alpha = 0
		UiComboBoxItem13.Text = "Luglio"
		UiComboBoxItem13.Value = CType(7, Integer)
		UiComboBoxItem14.DataRow = CType(11, Integer)
		UiComboBoxItem14.FormatStyle.Alpha = 0
		UiComboBoxItem14.Text = "Agosto"
		UiComboBoxItem14.Value = CType(8, Integer)
		UiComboBoxItem15.DataRow = CType(12, Integer)
		UiComboBoxItem15.FormatStyle.Alpha = 0
		UiComboBoxItem15.Text = "Settembre"
		UiComboBoxItem15.Value = CType(9, Integer)
		UiComboBoxItem16.DataRow = CType(13, Integer)
		UiComboBoxItem16.FormatStyle.Alpha = 0
		UiComboBoxItem16.Text = "Ottobre"
		UiComboBoxItem16.Value = CType(10, Integer)
		UiComboBoxItem17.DataRow = CType(14, Integer)
		UiComboBoxItem17.FormatStyle.Alpha = 0
		UiComboBoxItem17.Text = "Novembre"
		UiComboBoxItem17.Value = CType(11, Integer)
		UiComboBoxItem18.DataRow = CType(15, Integer)
		UiComboBoxItem18.FormatStyle.Alpha = 0
		UiComboBoxItem18.Text = "Dicembre"
		UiComboBoxItem18.Value = CType(12, Integer)
		Me.Items.Clear()
		Me.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12, UiComboBoxItem13, UiComboBoxItem14, UiComboBoxItem15, UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18})
		Me.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
		Me.ResumeLayout(False)

	End Sub

End Class
End Namespace
