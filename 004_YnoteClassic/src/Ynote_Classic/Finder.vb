' Picks a colour scheme by name from the drop-down and marks the matching menu item as checked on
' the main window's default form instance.
Namespace Ynote_Classic
Public Class Finder

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each test needs an exact match, and text matching none of the five names leaves every
        ' menu item unchanged.
        If ComboBox1.Text = "Ynote Classic" Then Form1.YnoteClassicToolStripMenuItem.Checked = True
        If ComboBox1.Text = "Brownberry" Then Form1.BrownberryToolStripMenuItem.Checked = True
        If ComboBox1.Text = "Ynote Ultimate" Then Form1.YnoteUltimateToolStripMenuItem.Checked = True
        If ComboBox1.Text = "Grayscale" Then Form1.GrayscaleToolStripMenuItem1.Checked = True
        If ComboBox1.Text = "Purpleistine" Then Form1.PurpleistineToolStripMenuItem.Checked = True
    End Sub
End Class
End Namespace
