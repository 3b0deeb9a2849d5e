' Written for part 002 from its callers (ArticoloDataControl, DocumentoDataControl): a PDF document kept in a
' column of the current row (byte array): attach one from a file, open it, remove it.
Imports System.IO

''' <summary>
''' The control keeps no copy of the document. Each read goes back to the bound row through
''' Document, so the label and buttons always show the row that is current.
''' </summary>
Public Class PdfBrowser
    Inherits UserControl

    Private mReadOnly As Boolean
    ''' <summary>
    ''' SetDataBinding sets this. Until then CurrentRow returns Nothing, so all three buttons stay
    ''' disabled.
    ''' </summary>
    Private mManager As BindingManagerBase
    Private mDataMember As String

    Private WithEvents lblStato As Label
    Private WithEvents btnAllega As Button
    Private WithEvents btnApri As Button
    Private WithEvents btnRimuovi As Button
    Private WithEvents dlgApri As OpenFileDialog

    Public Sub New()
        lblStato = New Label With {.AutoSize = False, .Location = New Point(4, 6), .Size = New Size(200, 18), .Text = "Nessun documento"}
        btnAllega = New Button With {.Location = New Point(210, 2), .Size = New Size(80, 24), .Text = "Allega..."}
        btnApri = New Button With {.Location = New Point(294, 2), .Size = New Size(80, 24), .Text = "Apri"}
        btnRimuovi = New Button With {.Location = New Point(378, 2), .Size = New Size(80, 24), .Text = "Rimuovi"}
        dlgApri = New OpenFileDialog With {.Filter = "Documenti PDF (*.pdf)|*.pdf|Tutti i files|*.*"}
        Controls.AddRange(New Control() {lblStato, btnAllega, btnApri, btnRimuovi})
        Size = New Size(462, 30)
        UpdateState()
    End Sub

    Public Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal value As Boolean)
            mReadOnly = value
            UpdateState()
        End Set
    End Property

    ''' <summary>Binds the control to the column dataMember of dataSource's current row.</summary>
    Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
        ' A missing source or empty column name leaves any earlier binding in place.
        If dataSource Is Nothing OrElse String.IsNullOrEmpty(dataMember) Then Exit Sub
        ' The handler is detached from the old manager first, so rebinding does not leave a second
        ' source refreshing this control.
        If mManager IsNot Nothing Then RemoveHandler mManager.CurrentChanged, AddressOf OnCurrentChanged
        mManager = BindingContext(dataSource)
        mDataMember = dataMember
        AddHandler mManager.CurrentChanged, AddressOf OnCurrentChanged
        UpdateState()
    End Sub

    Private Function CurrentRow() As DataRowView
        ' A position of -1 or an empty list means there is no current row.
        If mManager Is Nothing OrElse mManager.Position < 0 OrElse mManager.Count = 0 Then Return Nothing
        Dim row As DataRowView = TryCast(mManager.Current, DataRowView)
        ' A row that is not a DataRowView, or a table without the bound column, counts as no row.
        ' Document and SetDocument then do nothing instead of throwing.
        If row Is Nothing OrElse Not row.Row.Table.Columns.Contains(mDataMember) Then Return Nothing
        Return row
    End Function

    ''' <summary>The document of the current row, or Nothing.</summary>
    Public ReadOnly Property Document() As Byte()
        Get
            Dim row As DataRowView = CurrentRow()
            ' DBNull is the empty state that Rimuovi writes. A value that is not a byte array also
            ' reads as Nothing through TryCast.
            If row Is Nothing OrElse row(mDataMember) Is DBNull.Value Then Return Nothing
            Return TryCast(row(mDataMember), Byte())
        End Get
    End Property

    Private Sub OnCurrentChanged(ByVal sender As Object, ByVal e As EventArgs)
        UpdateState()
    End Sub

    Private Sub UpdateState()
        Dim hasDoc As Boolean = Document IsNot Nothing
        ' N0 uses the current culture's digit grouping. Under Italian settings a 12345-byte
        ' document shows "Documento PDF (12.345 byte)".
        lblStato.Text = If(hasDoc, String.Format("Documento PDF ({0:N0} byte)", Document.Length), "Nessun documento")
        ' Attaching needs a bound row and write access. Opening needs only a document, so it stays
        ' available when ReadOnly is set.
        btnAllega.Enabled = Not mReadOnly AndAlso CurrentRow() IsNot Nothing
        btnApri.Enabled = hasDoc
        btnRimuovi.Enabled = hasDoc AndAlso Not mReadOnly
    End Sub

    Private Sub SetDocument(ByVal value As Object)
        Dim row As DataRowView = CurrentRow()
        If row Is Nothing Then Exit Sub
        row(mDataMember) = value
        UpdateState()
    End Sub

    Private Sub btnAllega_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAllega.Click
        If mReadOnly Then Exit Sub
        If dlgApri.ShowDialog(Me) = DialogResult.OK Then
            ' The whole file is read into memory with no check that it is a PDF, since the filter
            ' also offers all files.
            SetDocument(File.ReadAllBytes(dlgApri.FileName))
        End If
    End Sub

    Private Sub btnApri_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnApri.Click
        Dim doc As Byte() = Document
        If doc Is Nothing Then Exit Sub
        ' A new GUID-named file in the temp folder is written on each open, so two opens never
        ' write to the same path.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        File.WriteAllBytes(path, doc)
        ' Starting a file path opens it with the program associated with .pdf.
        Process.Start(path)
    End Sub

    Private Sub btnRimuovi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRimuovi.Click
        If mReadOnly Then Exit Sub
        ' DBNull, not Nothing, is stored, so the column holds a real null.
        SetDocument(DBNull.Value)
    End Sub

End Class
