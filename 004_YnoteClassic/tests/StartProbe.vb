''' <summary>
''' Test helper, run as its own process with a file argument: shows the main window as the
''' program's start does and prints its title, the status bar's document size and the text.
''' Run with no argument, it types a line and saves it with File > Save into SaveAsFile.
''' </summary>
Module StartProbe
    Public ReadOnly SaveAsFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "ynote save test.txt")

    Sub Main()
        Dim main As Form1 = Global.My.MyProject.Forms.Form1
        main.Show()
        If Command() = "" Then
            main.TextBox1.Text = "typed"
            Dialogs.AnswerNext(Sub(dialog)
                                   dialog.ActiveControl.Text = SaveAsFile
                                   dialog.AcceptButton.PerformClick()
                               End Sub)
            main.SaveToolStripMenuItem1.PerformClick()
        End If
        Console.WriteLine(main.Text)
        Console.WriteLine(main.ToolStripStatusLabel4.Text)
        Console.Write(main.TextBox1.Text)
        main.Close()
    End Sub
End Module
