' Shows an image in picImage that is bound to a data field holding a file path, and lets the user
' pick or clear that image. SetDataBinding attaches a Binding on the PictureBox's Image property.
' Format turns the bound path into a loaded image, and Parse writes m_currentImageFile back to the
' data member. Each button and each Format call disposes the image it replaces.
Imports System.IO
Imports System.ComponentModel

Namespace Forms
Class DataBoundImage
    Public Sub New()
        InitializeComponent()
    End Sub



    ''' <summary>
    ''' WithEvents lets the Format and Parse handlers below follow whichever Binding SetDataBinding
    ''' created last.
    ''' </summary>
    Private WithEvents m_PictureBinding As Binding
    ''' <summary>
    ''' Path of the image on screen, set to an empty string when cleared or when the bound path is
    ''' blank or missing; Parse returns it to the data source.
    ''' </summary>
    Private m_currentImageFile As String

    ''' <summary>
    ''' Blocks only the select and clear buttons; images set through the binding still change.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal Value As Boolean)
            mReadOnly = Value
        End Set
    End Property
    Private mReadOnly As Boolean = False


    Public Sub SetDataBinding(ByVal dataSource As Object, _
                              ByVal dataMember As String)

        ' With no source or member, the call returns early and any earlier binding stays attached.
        If dataSource Is Nothing OrElse _
           String.IsNullOrEmpty(dataMember) Then Exit Sub

        m_PictureBinding = New Binding("Image", dataSource, dataMember)

        picImage.DataBindings.Clear()
        picImage.DataBindings.Add(m_PictureBinding)

    End Sub


    Private Sub btnSelectPhoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectPhoto.Click
        If Me.mReadOnly Then Exit Sub
        With OpenFileDialog
            .Filter = "Tutti i files|*.*|" & "file di immagine (*.bmp, *.gif, .jpg, *.jpeg, *.png, *.wmf)|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.wmf"
            .FilterIndex = 2
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    ' The copy loads before anything is replaced, so a load exception leaves the
                    ' old image and path unchanged and only shows the message.
                    Dim newImage As Image = LoadImageCopy(.FileName)
                    Dim oldImage As Image = picImage.Image
                    picImage.Image = newImage
                    ' The old image is disposed after the swap, so the PictureBox never holds a
                    ' disposed image.
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                    m_currentImageFile = .FileName
                Catch ex As Exception
                    Windows.Forms.MessageBox.Show(ex.Message)
                End Try
            End If
        End With

    End Sub

    Private Sub btnClearPhoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearPhoto.Click
        If Me.mReadOnly Then Exit Sub
        Dim oldImage As Image = picImage.Image
        picImage.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        m_currentImageFile = ""
    End Sub

    ''' <summary>
    ''' Copying into a new Bitmap and disposing the source releases the file lock that
    ''' Image.FromFile keeps.
    ''' </summary>
    Private Function LoadImageCopy(ByVal fileName As String) As Image
        Using source As Image = Image.FromFile(fileName)
            Return New Bitmap(source)
        End Using
    End Function

    Private Function EmptyBitmap() As Bitmap
        ' 32 bits ARGB: Mono's GDI+ makes no 16 bits ARGB bitmap.
        Return New Bitmap(picImage.Width, picImage.Height, Imaging.PixelFormat.Format32bppArgb)
    End Function


    ''' <summary>
    ''' For example, an existing "C:\a.jpg" loads a copy, while a blank or nonexistent path yields a
    ''' blank bitmap sized to the control.
    ''' </summary>
    Private Sub m_PictureBinding_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs) Handles m_PictureBinding.Format
        Dim oldImage As Image = picImage.Image
        If Not String.IsNullOrEmpty(e.Value.ToString) Then
            If File.Exists(e.Value.ToString) Then
                m_currentImageFile = e.Value.ToString
                e.Value = LoadImageCopy(m_currentImageFile)
            Else
                m_currentImageFile = ""
                e.Value = EmptyBitmap()
            End If
        Else
            m_currentImageFile = ""
            e.Value = EmptyBitmap()
        End If
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub
    ''' <summary>
    ''' The data member receives the path, not the image.
    ''' </summary>
    Private Sub m_PictureBinding_Parse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs) Handles m_PictureBinding.Parse
        e.Value = m_currentImageFile
    End Sub



End Class
End Namespace
