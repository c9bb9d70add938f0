Namespace Ynote_Classic
''' <summary>
''' Form with two text boxes and a button, laid out by the designer.
''' </summary>
Public Class Form5

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every occurrence of TextBox1's text in the main window's text becomes TextBox2's text.
        Form1.TextBox1.Text = Replace(Form1.TextBox1.Text, TextBox1.Text, TextBox2.Text)
    End Sub
End Class
End Namespace
