Namespace Ynote_Classic
Public Class Form2

    ''' <summary>
    ''' Replaces the whole editor text with the page source each time a document finishes loading.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Form1.TextBox1.Text = WebBrowser1.DocumentText
    End Sub
End Class
End Namespace
