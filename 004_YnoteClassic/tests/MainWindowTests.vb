<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main window's default instance through its own menu and toolbar handlers.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' The field holds the My.Forms default instance, so all tests in this class share one Form1
    ''' while it stays open; text, theme, checks and the print controller left by one test carry
    ''' into the next, and the assembly attribute keeps tests from running at the same time on it.
    ''' </summary>
    Private ReadOnly main As Form1 = Global.My.MyProject.Forms.Form1

    Public Sub New()
        ' xUnit builds a new instance of the class for each test, so this runs before every test
        ' and undoes any working directory an earlier test left behind.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Show on a window that is already visible changes nothing, so only the first test pays
        ' for creating the form and running its Load handling.
        main.Show()
    End Sub

    <Fact>
    Public Sub WindowOpensWithItsResources()
        Assert.True(main.Visible)
        Assert.NotNull(main.Icon)
        Assert.NotNull(main.NewToolStripButton.Image)
        Assert.NotNull(main.MenuStrip1.BackgroundImage)
        Assert.Equal(main.Size.Height.ToString, main.ToolStripStatusLabel7.Text)
        Assert.Equal(main.Size.Width.ToString, main.ToolStripStatusLabel9.Text)
    End Sub

    <Fact>
    Public Sub ThemeItemRecoloursMenusAndMovesTheCheck()
        ' PerformClick runs the item's Click handler synchronously, so the assertions see its
        ' effect at once.
        main.BrownberryToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.Yellow, main.FileToolStripMenuItem.ForeColor)
        Assert.True(main.BrownberryToolStripMenuItem1.Checked)

        ' Picking the second theme must restore black menu text and also clear the first theme's
        ' check, so only one theme item stays checked.
        main.YnoteClassicToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.Black, main.ViewToolStripMenuItem.ForeColor)
        Assert.True(main.YnoteClassicToolStripMenuItem1.Checked)
        Assert.False(main.BrownberryToolStripMenuItem1.Checked)
    End Sub

    <Fact>
    Public Sub FindReplaceReplacesEveryOccurrence()
        ' Two occurrences show that the replacement does not stop after the first match.
        main.TextBox1.Text = "cat and cat"
        main.FindReplaceToolStripMenuItem.PerformClick()
        ' The menu handler shows Form5's default instance, so My.Forms returns the same window the
        ' handler opened.
        Dim replace As Form5 = Global.My.MyProject.Forms.Form5
        Assert.True(replace.Visible)

        replace.TextBox1.Text = "cat"
        replace.TextBox2.Text = "dog"
        replace.Button1.PerformClick()
        Assert.Equal("dog and dog", main.TextBox1.Text)
        ' Closing disposes the default instance, so the next use of My.Forms.Form5 builds a fresh
        ' window.
        replace.Close()
    End Sub

    <Fact>
    Public Sub TitleWindowNamesTheDocument()
        Dim title As Title = Global.My.MyProject.Forms.Title
        title.Show()
        title.TextBox1.Text = "Notes"
        ' The click sets the text of Form1's default instance, the same object as main, and then
        ' closes the dialog.
        title.Button1.PerformClick()
        Assert.Equal("Notes - SS Ynote Classic", main.Text)
        Assert.False(title.Visible)
    End Sub

    <Fact>
    Public Sub CalculatorComputesAndReportsWhatItCannot()
        main.SSCalculate02ToolStripMenuItem.PerformClick()
        Dim calculator As Calculator = Global.My.MyProject.Forms.Calculator
        Assert.True(calculator.Visible)

        calculator.TextBox1.Text = "2*(3+4)"
        calculator.Button1.PerformClick()
        Assert.Equal("= 14", calculator.Label1.Text)

        ' An unbalanced expression must end as a message in the label instead of an exception
        ' escaping the click.
        calculator.TextBox1.Text = "2*("
        calculator.Button1.PerformClick()
        Assert.StartsWith("Can't compute", calculator.Label1.Text)
        calculator.Close()
    End Sub

    <Fact>
    Public Sub TemplateItemReplacesTheDocument()
        main.TextBox1.Text = "old"
        ' The template discards the old text instead of inserting at the caret.
        main.BeginToolStripMenuItem2.PerformClick()
        Assert.Equal("@echo off", main.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub EncodingItemShowsInStatusBarAndMovesTheCheck()
        main.UnicodeToolStripMenuItem.PerformClick()
        Assert.Equal("Unicode", main.ToolStripStatusLabel13.Text)
        main.UTF8ToolStripMenuItem.PerformClick()
        Assert.Equal("UTF8", main.ToolStripStatusLabel13.Text)
        Assert.True(main.UTF8ToolStripMenuItem.Checked)
        Assert.False(main.UnicodeToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub StatusBarItemHidesAndShowsTheStatusBar()
        main.StatusBarToolStripMenuItem.PerformClick()
        Assert.False(main.StatusStrip1.Visible)
        main.StatusBarToolStripMenuItem.PerformClick()
        Assert.True(main.StatusStrip1.Visible)
        Assert.True(main.StatusBarToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub ZoomPanelSetsTheFontSizeAndCloses()
        main.ZoomToolStripMenuItem.PerformClick()
        Assert.True(main.Panel1.Visible)

        ' The slider value maps one to one onto the font size in points, so 30 gives 30.0.
        main.TrackBar1.Value = 30
        ' Setting Value raises no Scroll event; the slider's own OnScroll raises it as a drag does.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.TrackBar1, {EventArgs.Empty})
        Assert.Equal(30.0F, main.TextBox1.Font.Size)

        ' This Button1 is Form1's own button inside the zoom panel, not a dialog's.
        main.Button1.PerformClick()
        Assert.False(main.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub WordWrapTurnsOffAndBackOn()
        main.WordWrapToolStripMenuItem1.PerformClick()
        Assert.False(main.TextBox1.WordWrap)
        main.WordWrapToolStripMenuItem1.PerformClick()
        Assert.True(main.TextBox1.WordWrap)
    End Sub

    <Fact>
    Public Sub TimeDateIsInsertedAtTheCaret()
        main.TextBox1.Text = "at "
        main.TextBox1.SelectionStart = 3
        main.TimeDateToolStripMenuItem.PerformClick()
        ' The stamp must follow "at " with nothing after it: two-digit hour and minute, then
        ' two-digit day and month separated by any character, and a four-digit year.
        Assert.Matches("^at \d\d:\d\d \d\d.\d\d.\d{4}$", main.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub StatusBarFollowsLineAndCaretWhileTyping()
        main.TextBox1.Text = ""
        ' SelectedText inserts at the caret as typing does, so the status bar updates; label 4
        ' counts characters, "ab" giving 2 and, after a CRLF and "cd", 2 + 2 + 2 = 6.
        main.TextBox1.SelectedText = "ab"
        Assert.Equal("2", main.ToolStripStatusLabel4.Text)
        Dim firstLine As Integer = CInt(main.ToolStripStatusLabel1.Text)

        main.TextBox1.SelectedText = vbCrLf & "cd"
        Assert.Equal("6", main.ToolStripStatusLabel4.Text)
        ' The line label is compared with its first reading, so the test holds whichever number
        ' the first line gets.
        Assert.Equal(firstLine + 1, CInt(main.ToolStripStatusLabel1.Text))
    End Sub

    ''' <summary>Runs StartProbe, which shows Form1 in a process of its own, with the given arguments.</summary>
    Private Shared Function Probe(ByVal arguments As String) As String
        ' The test assembly itself runs under mono with StartProbe.Main as its entry point, giving
        ' a fresh Form1 and its own command line; the path is quoted because it may contain
        ' spaces.
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "YnoteClassic.Tests.exe") & """ " & arguments)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Using started As Process = Process.Start(start)
            ' Reading all output before waiting keeps the child from blocking on a full output
            ' pipe.
            Dim shown As String = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return shown
        End Using
    End Function

    <Fact>
    Public Sub StartWithAFileLoadsItAndShowsItsPathAndSize()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ynote start test.txt")
        IO.File.WriteAllText(file, "one" & vbLf & "two" & vbLf)
        ' The file has LF endings and holds 8 characters, so label 4 must print "8"; the text
        ' comes back with CRLF endings; the probe's WriteLine ends lines with LF under mono, and
        ' EndsWith ignores any earlier output.
        Assert.EndsWith("SS Ynote Classic - " & file & vbLf & "8" & vbLf & "one" & vbCrLf & "two" & vbCrLf, Probe("""" & file & """"))
    End Sub

    <Fact>
    Public Sub SaveWithNoStartFileAsksWhereToWrite()
        ' Deleting first ensures the text read back was written by this run.
        IO.File.Delete(StartProbe.SaveAsFile)
        ' With no argument, Command() is empty, so the probe types "typed" and saves it through
        ' the answered dialog.
        Probe("")
        Assert.Equal("typed", IO.File.ReadAllText(StartProbe.SaveAsFile))
    End Sub

    <Fact>
    Public Sub PrintPrintsEveryPageOnOkAndKeepsTheDocument()
        ' Two hundred lines are enough to need more than one page.
        main.TextBox1.Text = String.Join(vbCrLf, Enumerable.Range(1, 200).Select(Function(line) "line " & line))
        Dim document As String = main.TextBox1.Text
        ' Closing the dialog without accepting it must leave the document unchanged.
        Dialogs.AnswerNext(Sub(dialog) dialog.Close())
        main.PrintToolStripMenuItem.PerformClick()
        Assert.Equal(document, main.TextBox1.Text)

        ' The pages go to a preview in place of the printer's paper.
        Dim pages As New Printing.PreviewPrintController
        ' The preview controller keeps the printed pages in memory; it stays set on the shared
        ' PrintDocument1 for any later test.
        main.PrintDocument1.PrintController = pages
        Dialogs.AnswerNext(Sub(dialog) dialog.AcceptButton.PerformClick())
        main.PrintToolStripButton.PerformClick()
        Assert.Equal(document, main.TextBox1.Text)
        ' More than one page info shows that printing went on past the first page.
        Assert.True(pages.GetPreviewPageInfo().Length > 1)
    End Sub
End Class
