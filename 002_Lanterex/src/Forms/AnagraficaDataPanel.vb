' Wraps the cboAnagrafica lookup combo and shows a multi-line summary of its selected row in
' lblDati, with a button that displays the row's notes. Each change coming from the combo (value
' change, find-method change, item edit) and each new Feature runs FillData. FillData rebuilds the
' summary and the shared mNote text, shows btnNote only when mNote is not empty, and then usually
' raises ValueChanged. mNote is written only by FillData and read by btnNote_Click, so the notes
' dialog shows whatever the last refill produced.
Option Explicit On

Imports Lanterex.Features

Namespace Forms
Public Class AnagraficaDataPanel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The ReadOnly property sets the combo directly without updating this field, so whichever of
    ''' ReadOnly or AllowEdit was set last decides the combo's state.
    ''' </summary>
    Private mAllowEdit As Boolean = True
    Private mFeature As Feature
    ''' <summary>
    ''' Raised by FillData with the combo's current row, or Nothing when no item is selected.
    ''' </summary>
    Public Event ValueChanged(ByRef row As System.Data.DataRowView)

    ''' <summary>
    ''' Holds the "NOTE IMPORTANTI" and "NOTE" text of the current row, separated by a blank line;
    ''' it stays empty when the row has neither.
    ''' </summary>
    Private mNote As String = String.Empty

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property [ReadOnly]() As Boolean
        Get
            Return cboAnagrafica.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            cboAnagrafica.ReadOnly = Value
        End Set
    End Property

    Public Property Feature() As Feature
        Get
            Return mFeature
        End Get
        Set(ByVal Value As Feature)
            ' Assigning the same instance again returns here, so the combo is not refilled and
            ' ValueChanged is not raised.
            If Value Is mFeature Then Exit Property
            mFeature = Value
            cboAnagrafica.Feature = mFeature
            Me.FillData()
        End Set
    End Property

    Public Property BindableValue As Object
        Get
            Return cboAnagrafica.Value
        End Get
        Set(value As Object)
            cboAnagrafica.Value = value
        End Set
    End Property

    Public Property AllowEdit() As Boolean
        Get
            Return mAllowEdit
        End Get
        Set(ByVal Value As Boolean)
            mAllowEdit = Value
            cboAnagrafica.ReadOnly = Not mAllowEdit
        End Set
    End Property

    Public ReadOnly Property CurrentRow() As System.Data.DataRowView
        Get
            Return cboAnagrafica.CurrentRow
        End Get
    End Property

    ''' <summary>
    ''' Passing raise = False rebuilds the display without notifying listeners.
    ''' </summary>
    Private Sub FillData(Optional ByVal raise As Boolean = True)
        mNote = String.Empty
        Dim txt As String
        Dim r As DataRowView = Nothing
        If Not cboAnagrafica.SelectedItem Is Nothing Then
            Dim row As System.Data.DataRowView = cboAnagrafica.CurrentRow
            If Not row Is Nothing Then
                r = row

                Dim value As Object
                ' The first summary line is the code when the combo displays the first name, and
                ' the trimmed pair of names otherwise. For example, "Rossi " and "" give "Rossi".
                If cboAnagrafica.DisplayMember = "RagioneSociale1" Then
                    value = row("Codice").ToString
                    If Not String.IsNullOrEmpty(CStr(value)) Then
                        txt &= value & vbLf
                    End If
                ElseIf cboAnagrafica.DisplayMember = "RagioneSociale2" Then
                    value = (row("RagioneSociale1").ToString.Trim & " " & row("RagioneSociale2").ToString.Trim).ToString.Trim
                    If Not IsDBNull(value) Then
                        txt &= value & vbLf
                    End If
                ElseIf cboAnagrafica.DisplayMember = "Codice" Then
                    value = (row("RagioneSociale1").ToString.Trim & " " & row("RagioneSociale2").ToString.Trim).ToString.Trim
                    If Not IsDBNull(value) Then
                        txt &= value & vbLf
                    End If
                End If
                ' Address line, then "Cap Località (Provincia)" on one line, for example "20100
                ' Milano (MI)". A blank field is simply left out.
                value = row("Indirizzo").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    txt &= value & vbLf
                End If

                value = row("Cap").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    txt &= value & " "
                End If
                value = row("Località").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    txt &= value & " "
                End If
                value = row("Provincia").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    txt &= "(" & value & ")"
                End If

                value = row("PartitaIVA").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    txt &= vbLf & "P. IVA: " & value
                End If

                value = row("NoteImportanti").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    ' This reset also clears any notes left from the previous row.
                    mNote = "NOTE IMPORTANTI: " & value
                Else
                    mNote = String.Empty
                End If

                value = row("Note").ToString
                If Not String.IsNullOrEmpty(CStr(value)) Then
                    ' A blank line separates the two notes only when both are present.
                    If Not String.IsNullOrEmpty(mNote) Then mNote &= vbLf & vbLf
                    mNote &= "NOTE: " & value
                End If

                ' The notes also appear at the end of the label, after a blank line.
                If Not String.IsNullOrEmpty(mNote) Then txt &= vbLf & vbLf & mNote
                lblDati.Text = txt
            Else
                lblDati.Text = String.Empty
            End If
        Else
            lblDati.Text = String.Empty
            r = Nothing
        End If

        ' The button is hidden when nothing is selected, because mNote was cleared at the start.
        If Not String.IsNullOrEmpty(mNote) Then
            btnNote.Visible = True
        Else
            btnNote.Visible = False
        End If

        If raise Then RaiseEvent ValueChanged(r)
    End Sub

    Private Sub cboAnagrafica_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAnagrafica.ValueChanged
        FillData()
    End Sub

    Private Sub cboAnagrafica_FindMethodChanged() Handles cboAnagrafica.FindMethodChanged
        ' Only the display is refreshed; listeners get no ValueChanged because the value is
        ' unchanged.
        FillData(False)
    End Sub

    Private Sub cboAnagrafica_ItemEditCompleted() Handles cboAnagrafica.ItemEditCompleted
        FillData()
    End Sub

    Private Sub btnNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNote.Click
        ' While the combo is read-only, the click shows nothing.
        If cboAnagrafica.ReadOnly Then Exit Sub
        System.Windows.Forms.MessageBox.Show(Me, mNote, "Note", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
End Namespace
