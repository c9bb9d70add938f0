Namespace Ynote_Classic
''' <summary>
''' Asks for the new document's title and puts it in the main window's title bar.
''' </summary>
Public Class Title

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Text = TextBox1.Text & " - SS Ynote Classic"
        Me.Close()
    End Sub
End Class
End Namespace
