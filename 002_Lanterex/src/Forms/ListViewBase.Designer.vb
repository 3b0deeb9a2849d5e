Namespace Forms
Partial Class ListViewBase

#Region "Componenti form"

	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
	Friend WithEvents imgToolbars As System.Windows.Forms.ImageList
#End Region

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può mmodificare l'oggetto utilizzando Progettazione Windows Form.  
    'Non modificare con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListViewBase))
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 150
        '
        'imgToolbars
        '
        Me.imgToolbars.ImageStream = CType(resources.GetObject("imgToolbars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgToolbars.TransparentColor = System.Drawing.Color.Transparent
        Me.imgToolbars.Images.SetKeyName(0, "")
        Me.imgToolbars.Images.SetKeyName(1, "")
        Me.imgToolbars.Images.SetKeyName(2, "")
        Me.imgToolbars.Images.SetKeyName(3, "")
        Me.imgToolbars.Images.SetKeyName(4, "")
        Me.imgToolbars.Images.SetKeyName(5, "")
        Me.imgToolbars.Images.SetKeyName(6, "")
        Me.imgToolbars.Images.SetKeyName(7, "")
        Me.imgToolbars.Images.SetKeyName(8, "")
        Me.imgToolbars.Images.SetKeyName(9, "")
        Me.imgToolbars.Images.SetKeyName(10, "")
        Me.imgToolbars.Images.SetKeyName(11, "")
        Me.imgToolbars.Images.SetKeyName(12, "")
        Me.imgToolbars.Images.SetKeyName(13, "")
        Me.imgToolbars.Images.SetKeyName(14, "")
        Me.imgToolbars.Images.SetKeyName(15, "")
        Me.imgToolbars.Images.SetKeyName(16, "")
        Me.imgToolbars.Images.SetKeyName(17, "")
        Me.imgToolbars.Images.SetKeyName(18, "")
        Me.imgToolbars.Images.SetKeyName(19, "")
        Me.imgToolbars.Images.SetKeyName(20, "")
        Me.imgToolbars.Images.SetKeyName(21, "")
        Me.imgToolbars.Images.SetKeyName(22, "")
        Me.imgToolbars.Images.SetKeyName(23, "")
        Me.imgToolbars.Images.SetKeyName(24, "")
        Me.imgToolbars.Images.SetKeyName(25, "")
        Me.imgToolbars.Images.SetKeyName(26, "")
        Me.imgToolbars.Images.SetKeyName(27, "")
        Me.imgToolbars.Images.SetKeyName(28, "")
        Me.imgToolbars.Images.SetKeyName(29, "")
        Me.imgToolbars.Images.SetKeyName(30, "")
        Me.imgToolbars.Images.SetKeyName(31, "")
        Me.imgToolbars.Images.SetKeyName(32, "")
        Me.imgToolbars.Images.SetKeyName(33, "")
        Me.imgToolbars.Images.SetKeyName(34, "")
        Me.imgToolbars.Images.SetKeyName(35, "statistiche1.jpg")
        Me.imgToolbars.Images.SetKeyName(36, "stampe1.png")
        Me.imgToolbars.Images.SetKeyName(37, "utenti1.png")
        Me.imgToolbars.Images.SetKeyName(38, "scadenze1.png")
        Me.imgToolbars.Images.SetKeyName(39, "preferenze2.jpg")
        '
        'ListViewBase
        '
        Me.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullRowSelect = True
        Me.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.HideSelection = False
        Me.MultiSelect = False
        Me.Name = "ListViewBase"
        Me.SmallImageList = Me.imgToolbars
        Me.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.View = System.Windows.Forms.View.SmallIcon
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
