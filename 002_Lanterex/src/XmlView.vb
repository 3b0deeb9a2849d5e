' Shows an electronic invoice in a browser control, either as HTML made by an XSL stylesheet
' chosen in the style box or as escaped raw XML. Loading restores the saved style, clears the
' loading flag and renders. Later style changes re-render and save the choice. Printing is turned
' off while the Xml style is selected.
Imports System.IO
Imports FatturaElettronica
Imports FatturaElettronica.Extensions

Public Class XmlView
    Private fattura As FatturaBase
    ''' <summary>
    ''' Stays True until Load has set the saved style, so the SelectedIndexChanged raised by that
    ''' assignment neither renders nor saves the setting again.
    ''' </summary>
    Private isLoading As Boolean = True

    Private Sub stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            stampa.Click
        webBrowser.ShowPrintDialog()
    End Sub

    Public Property FatturaElettronica As FatturaBase
        Get
            Return fattura
        End Get
        Set(value As FatturaBase)
            fattura = value
        End Set
    End Property

    Private Sub DisplayXml()
        If fattura IsNot Nothing Then
            ' The invoice is written to a temporary file, read back and deleted, because WriteHtml
            ' and WriteXml take a file path.
            Dim tempFile As String = System.IO.Path.GetTempFileName()
            Dim foglioStile As String = Me.GetFogliodiStile
            If Not String.IsNullOrEmpty(foglioStile) Then
                fattura.WriteHtml(tempFile, foglioStile)
            Else
                fattura.WriteXml(tempFile)
            End If
            Dim contenuto As String = File.ReadAllText(tempFile)
            File.Delete(tempFile)
            If String.IsNullOrEmpty(foglioStile) Then
                ' Without a stylesheet, the XML is escaped and wrapped in pre, so the browser
                ' shows the tags as text instead of parsing them.
                contenuto = "<pre>" & System.Net.WebUtility.HtmlEncode(contenuto) & "</pre>"
            End If
            webBrowser.DocumentText = contenuto

            'se visualizzo XML non posso stampare
            If CInt(stile.SelectedValue) = Stili.Xml Then
                stampa.Enabled = False
            Else
                stampa.Enabled = True
            End If
        End If
    End Sub

    Private Function GetFogliodiStile() As String
        Dim foglio As String
        ' For Sogei the stylesheet depends on the transmission format, so "FPR12" gives
        ' FoglioStileFatturaOrdinaria.xsl. Unknown formats and the Xml style return an empty
        ' string, and DisplayXml then shows raw XML.
        Select Case CType(stile.SelectedValue, Stili)
            Case Stili.AssoSoftware
                foglio = "FoglioStileAssoSoftware.xsl"
            Case Stili.Sogei
                Dim formato As String = fattura.GetFormatoTrasmissione
                Select Case formato
                    Case "FPA12"
                        foglio = "FoglioStileFatturaPA.xsl"
                    Case "FPR12"
                        foglio = "FoglioStileFatturaOrdinaria.xsl"
                    Case "FSM10"
                        foglio = "FoglioStileFatturaSemplificata.xsl"
                    Case Else
                        foglio = String.Empty
                End Select
            Case Else
                foglio = String.Empty
        End Select

        Return foglio

    End Function

    Private Sub stile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles stile.SelectedIndexChanged
        If Not isLoading Then
            DisplayXml()
            My.Settings.XmlViewStile = stile.SelectedValue
            My.Settings.Save()
        End If
    End Sub

    Private Enum Stili
        Sogei = 1
        AssoSoftware = 2
        Xml = 3
    End Enum

    Private Sub XmlView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This assignment raises SelectedIndexChanged while isLoading is still True, so the
        ' handler skips it, and DisplayXml is called directly below.
        stile.SelectedValue = My.Settings.XmlViewStile
        isLoading = False
        DisplayXml()
    End Sub
End Class
