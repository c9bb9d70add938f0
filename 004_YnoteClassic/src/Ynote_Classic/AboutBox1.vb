Namespace Ynote_Classic
''' <summary>
''' Shows the product name and version of the program; OK closes it.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.ProductName
        Label1.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
End Namespace
