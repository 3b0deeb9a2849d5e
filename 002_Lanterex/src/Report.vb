' Appends the report tree view's contents to a desktop log file when salva is clicked. The file is
' named from today's date and the lowercased TipoOperazione, which defaults to Importazione if
' never set. Each save writes a time line, then each top-level node with all its descendants, then
' a blank line.
Imports System.IO
Public Class Report

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click

    End Sub

    Private Sub salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salva.Click
        ' Esportazione gives a name ending "report esportazione fatture elettronice.log".
        Dim nomefile = String.Format("{0} report {1} fatture elettronice.log", Now.ToString("yyyy-MM-dd"), TipoOperazione.ToString.ToLower)
        Dim fullpath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), nomefile)

        Cursor.Current = Cursors.WaitCursor
        Directory.CreateDirectory(Path.GetDirectoryName(fullpath))
        ' The True argument appends, so saves on the same day and operation share one file.
        Using sw As New StreamWriter(fullpath, True)
            sw.WriteLine(String.Format("{0}", Now.ToLongTimeString))
            For Each node As TreeNode In report.Nodes
                PrintNodeRecursive(node, sw)
                sw.WriteLine()
            Next
        End Using
        Cursor.Current = Cursors.Default

        MessageBox.Show(String.Format("Report aggiunto al file {0}", fullpath))
    End Sub

    ''' <summary>
    ''' Writes depth-first, a parent before its children, with no indentation, so nesting depth is
    ''' lost.
    ''' </summary>
    Private Sub PrintNodeRecursive(ByVal node As TreeNode, ByVal stream As StreamWriter)
        stream.WriteLine(node.Text)
        For Each n As TreeNode In node.Nodes
            PrintNodeRecursive(n, stream)
        Next
    End Sub

    Public Enum Operazione
        Importazione
        Esportazione
    End Enum
    Public Property TipoOperazione As Operazione

End Class
