''' <summary>
''' Test helper, run as its own process with a file argument: shows the main window as the
''' program's start does and prints its title, the status bar's document size and the text.
''' </summary>
Module StartProbe
    Sub Main()
        Dim main As Form1 = Global.My.MyProject.Forms.Form1
        main.Show()
        Console.WriteLine(main.Text)
        Console.WriteLine(main.ToolStripStatusLabel4.Text)
        Console.Write(main.TextBox1.Text)
        main.Close()
    End Sub
End Module
