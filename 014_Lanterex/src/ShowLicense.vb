' Shows licenza.rtf from the executable's folder in a rich-text box, or a message instead when the
' file is missing or cannot load.
Imports System.IO

Public Class ShowLicense

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    Public Sub New()

        Me.InitializeComponent()

        Dim filename As String = Path.Combine(My.Application.Info.DirectoryPath, "licenza.rtf")

        Try
            If File.Exists(filename) Then
                ' LoadFile expects RTF content; invalid or unreadable files throw into the Catch.
                Me.editLicense.LoadFile(filename)
            Else
                Me.editLicense.Text = String.Format("Impossibile trovare il file di licenza {0}.", filename)
            End If
        Catch ex As Exception
            Me.editLicense.Text = String.Format("Impossibile caricare il file di licenza {0}.", filename)
        End Try

    End Sub
   
End Class
