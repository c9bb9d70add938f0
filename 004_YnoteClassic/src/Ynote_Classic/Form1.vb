' Handles the menu commands of a single-window text editor whose whole document lives in TextBox1.
' Opening a file, loading the command-line file at startup and saving all use the Visual Basic
' file-number API on file number 1. Each handler opens and closes that number within one call, so
' between calls the text box is the only copy of the document. Printing works in two steps:
' BeginPrint copies the text into the toPrint field, and each PrintPage call draws the part that
' fits and removes it. The theme handlers repaint the menu strip with a resource image and a fore
' colour and uncheck the other items in their group, and Form1_Load applies whichever theme items
' are checked when the form loads.
Imports System.IO
Namespace Ynote_Classic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets these menu items be named in Handles clauses.
    ''' </summary>
    Friend WithEvents BeginToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JoinSSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Asks first because the current text is dropped without being saved. Only a Yes answer
    ''' empties the box; the help style just adds a Help button to the prompt.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Dim response As MsgBoxResult = MsgBox("Would you like to start a new document?", MsgBoxStyle.YesNo Or MsgBoxStyle.MsgBoxHelp)
        If response = MsgBoxResult.Yes Then
            TextBox1.Clear()
            TextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Reads the chosen file line by line into the text box and puts its path in the window title.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dialog As New OpenFileDialog
        Dim strread As String
        Dim contents As String = ""
        dialog.Filter = "Text Documents (*.txt)|*.txt|XML Document|*.xml|HTML Document|*.html|Qbasic coding|*.bas|VBscript|*.vb|CSS style sheet|*.css|C coding|*.C|C++ Coding|*.cpp|All files|*.*"
        ' The dialog's result is not checked. A cancelled dialog leaves FileName empty, and the
        ' test below relies on that to skip reading.
        dialog.ShowDialog()

        If dialog.FileName <> "" Then
            Try
                ' File number 1 is also used by the save handler and Form1_Load. Each of them
                ' opens and closes it within one call, so only one file is open through this API
                ' at a time.
                FileOpen(1, dialog.FileName, OpenMode.Input)
                While Not EOF(1)
                    ' LineInput drops the line ending, and the next line adds CRLF back after
                    ' every line. A file holding a, LF, b with no final break therefore loads as
                    ' a, CRLF, b, CRLF.
                    strread = LineInput(1)
                    contents = contents & strread & vbCrLf
                End While
                ' The text box is replaced only after the whole file has been read. Any error in
                ' FileOpen or the loop is shown and leaves the current text and title as they were.
                TextBox1.Text = contents
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            Finally
                ' Runs after both success and error, including after the Exit Sub above, so number
                ' 1 is free again for the next open or save.
                FileClose(1)
            End Try
        End If
        ' Reached after a successful read or a cancelled dialog. When the dialog was cancelled,
        ' FileName is empty and the title shows only the prefix.
        Me.Text = "SS Ynote Classic - " & dialog.FileName
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim dialog As New SaveFileDialog
        ' The chosen type only picks the extension offered; the text is written as it is for every
        ' type.
        dialog.Filter = "Text Document (*.txt)|*.txt |HTML Document (*.html)|*.html|Java file (*.java)|*.java|Visual Basic file (*.vb)|*.vb|Configuration file (*.ini)|*.ini|C file (*.c)|*.c|C++ File|*.cpp|All files (*.*)|*.*"

        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            ' Output mode creates the file or replaces everything already in it.
            FileOpen(1, dialog.FileName, OpenMode.Output)
            ' Print writes the text alone, so a loaded text, which ends with a line break, is saved
            ' with no line added.
            Print(1, TextBox1.Text)
            FileClose(1)
        End If
        ' As in the open handler, a cancelled dialog leaves only the prefix in the title.
        Me.Text = "SS Ynote Classic - " & dialog.FileName
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            ' Only OK prints. The dialog's choices go to PrintDocument1, whose PrintPage handler
            ' draws the text.
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                PrintDocument1.Print()
            End If

        Catch ex As Exception
            ' Errors from the dialog or from printing are shown in a message box and not passed
            ' on.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ' The part of the document that is still to be printed.
    Private toPrint As String

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Refilled at the start of every print job, so each job starts again from the top of the
        ' current text.
        toPrint = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Draws as much of the rest of the document as fits within the page's margins.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fitted, lines As Integer
        ' fitted receives the number of characters that fit in the margin rectangle, and lines
        ' receives the number of lines. The same font, rectangle and format are used for drawing,
        ' so the part drawn matches the count removed below.
        e.Graphics.MeasureString(toPrint, TextBox1.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, fitted, lines)
        e.Graphics.DrawString(toPrint, TextBox1.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        ' With 5000 characters of which 1800 fit, the next page starts at character 1800 with 3200
        ' left. When the rest fits whole, Substring leaves an empty string and printing stops.
        toPrint = toPrint.Substring(fitted)
        ' A page that takes nothing ends the print, so it cannot go on without end.
        e.HasMorePages = fitted > 0 AndAlso toPrint <> ""
    End Sub

    Private Sub TextToSpeechToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextToSpeechToolStripMenuItem.Click
        ' vc has no type, so it is an Object and speak is bound at run time to the voice object
        ' created from its ProgID.
        Dim vc
        vc = CreateObject("sapi.spvoice")
        ' Speaks the whole text, not just the selection.
        vc.speak(TextBox1.Text)

    End Sub

    ''' <summary>
    ''' End stops the program at once. No form closing events are raised, and nothing is asked or
    ''' saved.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        TextBox1.Undo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        TextBox1.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        TextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        ' Paste puts the clipboard text in place of the current selection.
        TextBox1.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub TypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeToolStripMenuItem.Click

        ' Unlike the background dialog below, this one starts on its own default font rather than
        ' the text box's current font.
        Dim font As New FontDialog
        ' Any error from the dialog is swallowed and the font stays as it was.
        Try
            If font.ShowDialog() = DialogResult.OK Then
                TextBox1.Font = font.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColourToolStripMenuItem.Click
        Dim colour As New ColorDialog
        ' As with the font, errors are swallowed and the fore colour is left unchanged.
        Try
            If colour.ShowDialog() = DialogResult.OK Then
                TextBox1.ForeColor = colour.Color
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundToolStripMenuItem.Click
        Try
            Dim cBackground As ColorDialog = New ColorDialog()

            ' Starts the dialog on the current back colour, so OK with no change keeps the same
            ' colour.
            cBackground.Color = TextBox1.BackColor
            If cBackground.ShowDialog() = DialogResult.OK Then
                TextBox1.BackColor = cBackground.Color
            End If
        Catch ex As Exception

        End Try
    End Sub



    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        Process.Start("http://help.example/ynote")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modally, so the editor waits until the box is closed.
        AboutBox1.ShowDialog()
    End Sub

    Private Sub PreviewInBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewInBrowserToolStripMenuItem.Click
        ' Form2 is the default instance. Setting DocumentText renders the current text as HTML,
        ' and each preview replaces the previous one in the same window.
        Form2.WebBrowser1.DocumentText = TextBox1.Text
        Form2.Show()
    End Sub

    Private Sub BeginWritingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeginWritingToolStripMenuItem1.Click
        ' Replaces the whole document with an HTML skeleton. The current text is not kept, and
        ' there is no prompt as there is with New.
        TextBox1.Text = "<html><head><title>Enter title here</title><head><body bgcolor = desired colour> all formatting to be done here</body></html>"
    End Sub

    Private Sub BeginWritingWithBackgroundImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeginWritingWithBackgroundImageToolStripMenuItem.Click
        ' Same as the template above, but with placeholders for a background image and a font
        ' size.
        TextBox1.Text = "<html><head><title>Enter title here</title><head><body background = image path><font size = font size>all formatting to be done here</font> </body></html>"

    End Sub

    Private Sub InsertVideoOrFlashMovieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertVideoOrFlashMovieToolStripMenuItem.Click
        ' Adds an embed element with placeholders for the media path, width and height to the
        ' background-image template.
        TextBox1.Text = "<html><head><title>Enter title here</title><head><body background = image path><font size = font size><embed src = insert video or flash movie path here width = set width height = set height></embed>Further formatting to be done here</font> </body></html>"

    End Sub

    Private Sub BeginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeginToolStripMenuItem.Click
        ' Also replaces the whole document; the placeholder text is meant to be edited by hand.
        TextBox1.Text = "@author Your name <leave a line>Public Class Application name"

    End Sub

    Private Sub WordWrapToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordWrapToolStripMenuItem1.Click
        ' Copies the item's Checked state into WordWrap, so a click changes the wrapping only if
        ' the item toggles its own check. The ElseIf covers the only remaining case.
        If WordWrapToolStripMenuItem1.Checked = True Then
            TextBox1.WordWrap = True

        ElseIf WordWrapToolStripMenuItem1.Checked = False Then
            TextBox1.WordWrap = False

        End If
    End Sub

    ''' <summary>
    ''' Loads the file named on the command line, applies the startup theme and fills the size
    ''' labels in the status strip.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        YnoteClassicToolStripMenuItem1.Checked = True
        ' The size is read once here, so these labels show the window size at load.
        ToolStripStatusLabel7.Text = Me.Size.Height
        ToolStripStatusLabel9.Text = Me.Size.Width
        Dim strread As String
        Dim contents As String = ""
        ' Command returns the raw argument string, and a path with spaces arrives in quotes: "my
        ' notes.txt" becomes my notes.txt after the Replace. The whole string is treated as one
        ' file name.
        Dim filename As String = Command()
        filename = Replace(filename, """", "")
        If filename <> "" Then
            ' Unlike the open handler, a failure here is silent. The editor starts empty, with the
            ' name still in the title.
            Try
                FileOpen(1, filename, OpenMode.Input)
                While Not EOF(1)
                    strread = LineInput(1)
                    contents = contents & strread & vbCrLf
                End While
                TextBox1.Text = contents
            Catch
            Finally
                FileClose(1)

            End Try
        End If
        ' Set even when no argument was given, which leaves the prefix alone in the title.
        Me.Text = "SS Ynote Classic - " & filename
        ' Checked again here, so the classic block below always runs after the ultimate block and
        ' replaces what that block sets.
        YnoteClassicToolStripMenuItem1.Checked = True
        ' These blocks run in order and each overwrites the one before, so the last block whose
        ' item is checked decides the theme. Each block reads the suffixed items and sets the
        ' matching checks on the second theme group.
        If YnoteUltimateToolStripMenuItem1.Checked = True Then
            MenuStrip1.BackgroundImage = My.Resources.Rising_sun
            FileToolStripMenuItem.ForeColor = Color.Black
            EditToolStripMenuItem.ForeColor = Color.Black
            WordwrapToolStripMenuItem.ForeColor = Color.Black
            HelpToolStripMenuItem.ForeColor = Color.Black
            ThemesToolStripMenuItem.ForeColor = Color.Black
            CodingToolStripMenuItem.ForeColor = Color.Black
            TranslateToolStripMenuItem.ForeColor = Color.Black
            CalculateToolStripMenuItem.ForeColor = Color.Black
            ViewToolStripMenuItem.ForeColor = Color.Black
            GrayscaleToolStripMenuItem1.Checked = False
            PurpleistineToolStripMenuItem.Checked = False
            BrownberryToolStripMenuItem.Checked = False
            YnoteUltimateToolStripMenuItem.Checked = True
            YnoteClassicToolStripMenuItem.Checked = False
        End If
        If YnoteClassicToolStripMenuItem1.Checked = True Then
            MenuStrip1.BackgroundImage = My.Resources.ThemeMAIN
            FileToolStripMenuItem.ForeColor = Color.Black
            EditToolStripMenuItem.ForeColor = Color.Black
            WordwrapToolStripMenuItem.ForeColor = Color.Black
            HelpToolStripMenuItem.ForeColor = Color.Black
            ThemesToolStripMenuItem.ForeColor = Color.Black
            CodingToolStripMenuItem.ForeColor = Color.Black
            TranslateToolStripMenuItem.ForeColor = Color.Black
            CalculateToolStripMenuItem.ForeColor = Color.Black
            ViewToolStripMenuItem.ForeColor = Color.Black
            GrayscaleToolStripMenuItem1.Checked = False
            PurpleistineToolStripMenuItem.Checked = False
            BrownberryToolStripMenuItem.Checked = False
            YnoteUltimateToolStripMenuItem.Checked = False
            YnoteClassicToolStripMenuItem.Checked = True
        End If
        ' This block and the two after it take effect only when their item is already checked as
        ' the form loads, because nothing earlier in this method checks them.
        If PurpleistineToolStripMenuItem1.Checked = True Then
            MenuStrip1.BackgroundImage = My.Resources.file
            FileToolStripMenuItem.ForeColor = Color.Yellow
            EditToolStripMenuItem.ForeColor = Color.Yellow
            WordwrapToolStripMenuItem.ForeColor = Color.Yellow
            HelpToolStripMenuItem.ForeColor = Color.Yellow
            ThemesToolStripMenuItem.ForeColor = Color.Yellow
            CodingToolStripMenuItem.ForeColor = Color.Yellow
            TranslateToolStripMenuItem.ForeColor = Color.Yellow
            CalculateToolStripMenuItem.ForeColor = Color.Yellow
            ViewToolStripMenuItem.ForeColor = Color.Yellow
            GrayscaleToolStripMenuItem1.Checked = False
            PurpleistineToolStripMenuItem.Checked = True
            BrownberryToolStripMenuItem.Checked = False
            YnoteUltimateToolStripMenuItem.Checked = False
            YnoteClassicToolStripMenuItem.Checked = False
        End If
        If BrownberryToolStripMenuItem1.Checked = True Then
            MenuStrip1.BackgroundImage = My.Resources.Theme
            FileToolStripMenuItem.ForeColor = Color.Yellow
            EditToolStripMenuItem.ForeColor = Color.Yellow
            WordwrapToolStripMenuItem.ForeColor = Color.Yellow
            HelpToolStripMenuItem.ForeColor = Color.Yellow
            ThemesToolStripMenuItem.ForeColor = Color.Yellow
            CodingToolStripMenuItem.ForeColor = Color.Yellow
            TranslateToolStripMenuItem.ForeColor = Color.Yellow
            CalculateToolStripMenuItem.ForeColor = Color.Yellow
            ViewToolStripMenuItem.ForeColor = Color.Yellow
            GrayscaleToolStripMenuItem1.Checked = False
            PurpleistineToolStripMenuItem.Checked = False
            BrownberryToolStripMenuItem.Checked = True
            YnoteUltimateToolStripMenuItem.Checked = False
            YnoteClassicToolStripMenuItem.Checked = False
        End If
        If GrayscaleToolStripMenuItem2.Checked = True Then
            MenuStrip1.BackgroundImage = My.Resources.Theme2
            FileToolStripMenuItem.ForeColor = Color.Yellow
            EditToolStripMenuItem.ForeColor = Color.Yellow
            WordwrapToolStripMenuItem.ForeColor = Color.Yellow
            HelpToolStripMenuItem.ForeColor = Color.Yellow
            ThemesToolStripMenuItem.ForeColor = Color.Yellow
            CodingToolStripMenuItem.ForeColor = Color.Yellow
            TranslateToolStripMenuItem.ForeColor = Color.Yellow
            CalculateToolStripMenuItem.ForeColor = Color.Yellow
            ViewToolStripMenuItem.ForeColor = Color.Yellow
            GrayscaleToolStripMenuItem1.Checked = True
            PurpleistineToolStripMenuItem.Checked = False
            BrownberryToolStripMenuItem.Checked = False
            YnoteUltimateToolStripMenuItem.Checked = False
            YnoteClassicToolStripMenuItem.Checked = False
        End If

        ' The size is read only when the startup file produced text. An empty file, or no
        ' argument, leaves the document size label (ToolStripStatusLabel4) as designed.
        If TextBox1.Text <> "" Then
            ' The length is the file's size in bytes, looked up by name, so it can differ from the
            ' number of characters in the box.
            Dim di As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filename)
            Console.WriteLine(di.Length)
            ' The Long is converted to its decimal string for the label.
            ToolStripStatusLabel4.Text = di.Length
        End If
    End Sub

    Private Sub SSTranslatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTranslatorToolStripMenuItem.Click
        ' The path is taken from the program's folder, whatever the current working directory.
        Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Translate\SS Translate.exe"))
    End Sub

    Private Sub TimeDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeDateToolStripMenuItem.Click
        ' Inserts at the caret, replacing any selection, as 24-hour time followed by the day,
        ' month and four-digit year.
        TextBox1.SelectedText = Format(Now, "HH:mm dd/MM/yyyy")

    End Sub

    ''' <summary>
    ''' This handler and the next four make up one theme group. Each sets the image and colours and
    ''' then checks only itself. Calculate and View keep their current colours.
    ''' </summary>
    Private Sub GrayscaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrayscaleToolStripMenuItem.Click
        MenuStrip1.BackgroundImage = My.Resources.Theme2
        FileToolStripMenuItem.ForeColor = Color.Yellow
        EditToolStripMenuItem.ForeColor = Color.Yellow
        WordwrapToolStripMenuItem.ForeColor = Color.Yellow
        HelpToolStripMenuItem.ForeColor = Color.Yellow
        ThemesToolStripMenuItem.ForeColor = Color.Yellow
        CodingToolStripMenuItem.ForeColor = Color.Yellow
        TranslateToolStripMenuItem.ForeColor = Color.Yellow
        GrayscaleToolStripMenuItem.Checked = True
        PToolStripMenuItem.Checked = False
        BrowndadToolStripMenuItem.Checked = False
        RisingSunToolStripMenuItem.Checked = False
        YnoteToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Uses the same image as Purpleistine in the other group, but leaves that group's checks as
    ''' they were.
    ''' </summary>
    Private Sub PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PToolStripMenuItem.Click
        MenuStrip1.BackgroundImage = My.Resources.file
        FileToolStripMenuItem.ForeColor = Color.Yellow
        EditToolStripMenuItem.ForeColor = Color.Yellow
        WordwrapToolStripMenuItem.ForeColor = Color.Yellow
        HelpToolStripMenuItem.ForeColor = Color.Yellow
        ThemesToolStripMenuItem.ForeColor = Color.Yellow
        CodingToolStripMenuItem.ForeColor = Color.Yellow
        TranslateToolStripMenuItem.ForeColor = Color.Yellow
        GrayscaleToolStripMenuItem.Checked = False
        PToolStripMenuItem.Checked = True
        BrowndadToolStripMenuItem.Checked = False
        RisingSunToolStripMenuItem.Checked = False
        YnoteToolStripMenuItem.Checked = False

    End Sub

    Private Sub BrowndadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowndadToolStripMenuItem.Click
        ' Checked again further down; the second assignment leaves the same state.
        BrowndadToolStripMenuItem.Checked = True
        MenuStrip1.BackgroundImage = My.Resources.Theme
        FileToolStripMenuItem.ForeColor = Color.Yellow
        EditToolStripMenuItem.ForeColor = Color.Yellow
        WordwrapToolStripMenuItem.ForeColor = Color.Yellow
        HelpToolStripMenuItem.ForeColor = Color.Yellow
        ThemesToolStripMenuItem.ForeColor = Color.Yellow
        CodingToolStripMenuItem.ForeColor = Color.Yellow
        TranslateToolStripMenuItem.ForeColor = Color.Yellow
        GrayscaleToolStripMenuItem.Checked = False
        PToolStripMenuItem.Checked = False
        BrowndadToolStripMenuItem.Checked = True
        RisingSunToolStripMenuItem.Checked = False
        YnoteToolStripMenuItem.Checked = False
    End Sub

    Private Sub RisingSunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RisingSunToolStripMenuItem.Click
        RisingSunToolStripMenuItem.Checked = True
        ' Black text here matches the lighter image, as in the Ynote and classic themes.
        MenuStrip1.BackgroundImage = My.Resources.Rising_sun
        FileToolStripMenuItem.ForeColor = Color.Black
        EditToolStripMenuItem.ForeColor = Color.Black
        WordwrapToolStripMenuItem.ForeColor = Color.Black
        HelpToolStripMenuItem.ForeColor = Color.Black
        ThemesToolStripMenuItem.ForeColor = Color.Black
        CodingToolStripMenuItem.ForeColor = Color.Black
        TranslateToolStripMenuItem.ForeColor = Color.Black
        GrayscaleToolStripMenuItem.Checked = False
        PToolStripMenuItem.Checked = False
        BrowndadToolStripMenuItem.Checked = False
        RisingSunToolStripMenuItem.Checked = True
        YnoteToolStripMenuItem.Checked = False
    End Sub

    Private Sub YnoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YnoteToolStripMenuItem.Click
        ' Same image and colours as the classic handler in the other group, which also colours
        ' Calculate.
        MenuStrip1.BackgroundImage = My.Resources.ThemeMAIN
        FileToolStripMenuItem.ForeColor = Color.Black
        EditToolStripMenuItem.ForeColor = Color.Black
        WordwrapToolStripMenuItem.ForeColor = Color.Black
        HelpToolStripMenuItem.ForeColor = Color.Black
        ThemesToolStripMenuItem.ForeColor = Color.Black
        CodingToolStripMenuItem.ForeColor = Color.Black
        TranslateToolStripMenuItem.ForeColor = Color.Black
        GrayscaleToolStripMenuItem.Checked = False
        PToolStripMenuItem.Checked = False
        BrowndadToolStripMenuItem.Checked = False
        RisingSunToolStripMenuItem.Checked = False
        YnoteToolStripMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' This handler and the next two belong to the second theme group, whose checks Form1_Load also
    ''' sets. They colour Calculate as well, but not View.
    ''' </summary>
    Private Sub PurpleistineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurpleistineToolStripMenuItem.Click
        MenuStrip1.BackgroundImage = My.Resources.file
        FileToolStripMenuItem.ForeColor = Color.Yellow
        EditToolStripMenuItem.ForeColor = Color.Yellow
        WordwrapToolStripMenuItem.ForeColor = Color.Yellow
        HelpToolStripMenuItem.ForeColor = Color.Yellow
        ThemesToolStripMenuItem.ForeColor = Color.Yellow
        CodingToolStripMenuItem.ForeColor = Color.Yellow
        TranslateToolStripMenuItem.ForeColor = Color.Yellow
        CalculateToolStripMenuItem.ForeColor = Color.Yellow
        GrayscaleToolStripMenuItem1.Checked = False
        PurpleistineToolStripMenuItem.Checked = True
        BrownberryToolStripMenuItem.Checked = False
        YnoteUltimateToolStripMenuItem.Checked = False
        YnoteClassicToolStripMenuItem.Checked = False
    End Sub

    Private Sub YnoteClassicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YnoteClassicToolStripMenuItem.Click
        ' Same appearance as the classic block that Form1_Load always runs at startup.
        MenuStrip1.BackgroundImage = My.Resources.ThemeMAIN
        FileToolStripMenuItem.ForeColor = Color.Black
        EditToolStripMenuItem.ForeColor = Color.Black
        WordwrapToolStripMenuItem.ForeColor = Color.Black
        HelpToolStripMenuItem.ForeColor = Color.Black
        ThemesToolStripMenuItem.ForeColor = Color.Black
        CodingToolStripMenuItem.ForeColor = Color.Black
        TranslateToolStripMenuItem.ForeColor = Color.Black
        CalculateToolStripMenuItem.ForeColor = Color.Black
        GrayscaleToolStripMenuItem1.Checked = False
        PurpleistineToolStripMenuItem.Checked = False
        BrownberryToolStripMenuItem.Checked = False
        YnoteUltimateToolStripMenuItem.Checked = False
        YnoteClassicToolStripMenuItem.Checked = True
    End Sub


    Private Sub YnoteUltimateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YnoteUltimateToolStripMenuItem.Click
        ' Also checks RisingSun in the first group, which uses the same image, but leaves that
        ' group's other checks as they were.
        RisingSunToolStripMenuItem.Checked = True
        MenuStrip1.BackgroundImage = My.Resources.Rising_sun
        FileToolStripMenuItem.ForeColor = Color.Black
        EditToolStripMenuItem.ForeColor = Color.Black
        WordwrapToolStripMenuItem.ForeColor = Color.Black
        HelpToolStripMenuItem.ForeColor = Color.Black
        ThemesToolStripMenuItem.ForeColor = Color.Black
        CodingToolStripMenuItem.ForeColor = Color.Black
        TranslateToolStripMenuItem.ForeColor = Color.Black
        CalculateToolStripMenuItem.ForeColor = Color.Black
        GrayscaleToolStripMenuItem1.Checked = False
        PurpleistineToolStripMenuItem.Checked = False
        BrownberryToolStripMenuItem.Checked = False
        YnoteUltimateToolStripMenuItem.Checked = True
        YnoteClassicToolStripMenuItem.Checked = False
    End Sub
End Class
End Namespace
