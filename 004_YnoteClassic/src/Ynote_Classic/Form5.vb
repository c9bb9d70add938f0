Namespace Ynote_Classic
''' <summary>
''' Form with two text boxes and a button, laid out by the designer.
''' </summary>
Public Class Form5

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    End Sub
End Class
End Namespace
