Namespace Ynote_Classic
Public Class Form2

    ''' <summary>
    ''' Replaces the whole editor text with the page source when the text set from the editor
    ''' finishes loading. A page reached by a link or a redirect leaves the editor as it is.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If e.Url.AbsoluteUri = "about:blank" Then Form1.TextBox1.Text = WebBrowser1.DocumentText
    End Sub
End Class
End Namespace
