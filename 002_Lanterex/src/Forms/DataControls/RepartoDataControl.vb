' Provides the edit panel for one reparto record. OnDataSourceChanged binds the number, price and
' discount editors to the current row, and binds the VAT-cause combo only when a data provider
' exists, before passing control to the base class. OnAllowEditChanged switches every editor
' between editable and read-only together. CurrentRowChanged sets the price precision before the
' base row handling runs. ValidateData blocks saving until a number and a VAT cause are filled in.
Imports Lanterex.Tools
Imports Lanterex.Features

Namespace Forms.DataControls
Public Class RepartoDataControl
    Inherits DataControl

#Region " Codice generato dalla Progettazione Windows Form "

    Public Sub New()
        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub

#End Region

    Protected Overrides Sub OnDataSourceChanged()
        If GenericTools.DataProvider IsNot Nothing Then
            ' The combo's SelectedValue is bound to IdCausaleIVA, and its items show Nome and
            ' carry Id, so the selected item's Id is what gets written to the row.
            AddBinding(cboCausaleIVA, "SelectedValue", "IdCausaleIVA")
            cboCausaleIVA.DisplayMember = "Nome"
            cboCausaleIVA.ValueMember = "Id"
            cboCausaleIVA.Feature = Me.Feature.Features(ExtendedList.CausaleIva)
        End If

        AddBinding(editReparto, "Text", "Numero")
        AddBinding(editPrezzo, "Value", "Prezzo")
        AddBinding(editSconto, "Value", "Sconto")

        MyBase.OnDataSourceChanged()

    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        editReparto.ReadOnly = Not (Me.AllowEdit)
        editPrezzo.ReadOnly = Not (Me.AllowEdit)
        editSconto.ReadOnly = Not (Me.AllowEdit)
        editSconto.ReadOnly = Not (Me.AllowEdit)
        cboCausaleIVA.ReadOnly = Not (Me.AllowEdit)
    End Sub

    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        If GenericTools.Preferenze Is Nothing = False Then
            ' Preferences are read again on every row change, so a new decimal setting applies
            ' from the next row shown.
            editPrezzo.DecimalDigits = GenericTools.Preferenze.Decimali
        End If

        MyBase.CurrentRowChanged(row)

    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    ''' <summary>
    ''' Checks stop at the first failure, which shows a warning, moves focus to the offending
    ''' control and returns False; True is returned only when both fields are set.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        Dim result As Boolean

        If editReparto.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            editReparto.Focus()
            result = False
        ElseIf cboCausaleIVA.SelectedValue Is DBNull.Value Or cboCausaleIVA.SelectedValue Is Nothing Then

            MessageBox.Show("E' necessario indicare un valore per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboCausaleIVA.Focus()
            result = False
        Else
            result = True
        End If

        Return result
    End Function

    Public Overrides ReadOnly Property DisplayField As String
        Get
            Return "Numero"
        End Get
    End Property

End Class
End Namespace
