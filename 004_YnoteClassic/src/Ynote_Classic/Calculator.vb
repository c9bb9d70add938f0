Namespace Ynote_Classic
''' <summary>
''' Computes the expression typed in TextBox1 and shows its value in Label1.
''' </summary>
Public Class Calculator

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Label1.Text = "= " & New DataTable().Compute(TextBox1.Text, "").ToString
        Catch ex As Exception
            ' An expression that can't be computed is reported here instead of ending the program.
            Label1.Text = "Can't compute: " & ex.Message
        End Try
    End Sub
End Class
End Namespace
