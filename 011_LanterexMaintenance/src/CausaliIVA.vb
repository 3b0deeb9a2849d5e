Imports System.Windows.Forms

''' <summary>
''' Classe per la gestione della form di sostituzione causali IVA
''' </summary>
Public Class CausaliIVA

    ''' <summary>
    ''' Subroutine fired when the form is being closed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CausaliIVA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including Annulla and the window's close box, so the dialog
        ' stays open until at least one table is checked.
        If Not (Me.anagrafiche.Checked Or _
           Me.articoli.Checked Or _
           Me.preferenze.Checked) Then
            MessageBox.Show("Seleziona almeno una tabella su cui compiere l'aggiornento", _
                            "Attenzione", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
            e.Cancel = True
        End If
    End Sub
End Class
