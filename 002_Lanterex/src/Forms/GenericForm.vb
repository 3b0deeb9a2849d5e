Imports System.ComponentModel


Namespace Forms
Public Class GenericForm

    Private mPersistForm As PersistForm

    Public Sub New()


        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

        If mPersistForm Is Nothing Then
            mPersistForm = New PersistForm(Me)
            ' Loaded after InitializeComponent so the saved position and size replace the designer
            ' defaults.
            mPersistForm.LoadFormSettings()
        End If


    End Sub

    ''' <summary>
    ''' Saves while the form still exists, before closing completes.
    ''' </summary>
    Private Sub GenericForm_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If mPersistForm IsNot Nothing Then
            mPersistForm.SaveFormSettings()
        End If
    End Sub
End Class
End Namespace
