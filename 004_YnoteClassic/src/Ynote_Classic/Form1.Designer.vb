Namespace Ynote_Classic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.JavaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YnoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RisingSunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayscaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BrowndadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel16 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel15 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel13 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel14 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.HtmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviewInBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginWritingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginWritingWithBackgroundImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertVideoOrFlashMovieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JavaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsCommandScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.RunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleistineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YnoteClassicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YnoteUltimateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayscaleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BrownberryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANSIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnicodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnicodeBigEndianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UTF8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextToSpeechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WordwrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WordWrapToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TranslateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SSTranslatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SSCalculate02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicrosoftCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HTMLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviewInBrowserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginWritingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertVideoflashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsCommandScriptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.JavaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BeginToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YnoteClassicToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.YnoteUltimateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurpleistineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayscaleToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BrownberryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewHelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JoinSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JavaToolStripMenuItem
        '
        Me.JavaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeginToolStripMenuItem})
        Me.JavaToolStripMenuItem.Name = "JavaToolStripMenuItem"
        Me.JavaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JavaToolStripMenuItem.Text = "Java"
        '
        'BeginToolStripMenuItem
        '
        Me.BeginToolStripMenuItem.Name = "BeginToolStripMenuItem"
        Me.BeginToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
        Me.BeginToolStripMenuItem.Text = "Begin"
        '
        'YnoteToolStripMenuItem
        '
        Me.YnoteToolStripMenuItem.Checked = True
        Me.YnoteToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.YnoteToolStripMenuItem.Name = "YnoteToolStripMenuItem"
        Me.YnoteToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.YnoteToolStripMenuItem.Text = "Ynote Classic"
        '
        'RisingSunToolStripMenuItem
        '
        Me.RisingSunToolStripMenuItem.Name = "RisingSunToolStripMenuItem"
        Me.RisingSunToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.RisingSunToolStripMenuItem.Text = "Ynote Ultimate"
        '
        'PToolStripMenuItem
        '
        Me.PToolStripMenuItem.Name = "PToolStripMenuItem"
        Me.PToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PToolStripMenuItem.Text = "Purplispink"
        '
        'GrayscaleToolStripMenuItem
        '
        Me.GrayscaleToolStripMenuItem.Name = "GrayscaleToolStripMenuItem"
        Me.GrayscaleToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.GrayscaleToolStripMenuItem.Text = "Grayscale"
        '
        'BrowndadToolStripMenuItem
        '
        Me.BrowndadToolStripMenuItem.Name = "BrowndadToolStripMenuItem"
        Me.BrowndadToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.BrowndadToolStripMenuItem.Text = "Browndad"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Online Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel11, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel12, Me.ToolStripStatusLabel16, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel15, Me.ToolStripStatusLabel13, Me.ToolStripStatusLabel14, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 474)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1032, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(46, 17)
        Me.ToolStripStatusLabel2.Text = "Line  = "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = "1"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(83, 17)
        Me.ToolStripStatusLabel8.Text = "          Width = "
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(17, 17)
        Me.ToolStripStatusLabel9.Text = "--"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(78, 17)
        Me.ToolStripStatusLabel6.Text = "       Height = "
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(17, 17)
        Me.ToolStripStatusLabel7.Text = "--"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(103, 17)
        Me.ToolStripStatusLabel10.Text = "                                "
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(96, 17)
        Me.ToolStripStatusLabel11.Text = "Document size - "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel4.Text = "0"
        '
        'ToolStripStatusLabel12
        '
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(49, 17)
        Me.ToolStripStatusLabel12.Text = "  byte(s)"
        '
        'ToolStripStatusLabel16
        '
        Me.ToolStripStatusLabel16.Name = "ToolStripStatusLabel16"
        Me.ToolStripStatusLabel16.Size = New System.Drawing.Size(37, 17)
        Me.ToolStripStatusLabel16.Text = "          "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(69, 17)
        Me.ToolStripStatusLabel3.Text = "Encoding :  "
        '
        'ToolStripStatusLabel15
        '
        Me.ToolStripStatusLabel15.Name = "ToolStripStatusLabel15"
        Me.ToolStripStatusLabel15.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel13
        '
        Me.ToolStripStatusLabel13.Name = "ToolStripStatusLabel13"
        Me.ToolStripStatusLabel13.Size = New System.Drawing.Size(27, 17)
        Me.ToolStripStatusLabel13.Text = "ASII"
        '
        'ToolStripStatusLabel14
        '
        Me.ToolStripStatusLabel14.Name = "ToolStripStatusLabel14"
        Me.ToolStripStatusLabel14.Size = New System.Drawing.Size(91, 17)
        Me.ToolStripStatusLabel14.Text = "                            "
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(88, 17)
        Me.ToolStripStatusLabel5.Text = "Text Document"
        '
        'HtmlToolStripMenuItem
        '
        Me.HtmlToolStripMenuItem.Name = "HtmlToolStripMenuItem"
        Me.HtmlToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.HtmlToolStripMenuItem.Text = "Html"
        '
        'PreviewInBrowserToolStripMenuItem
        '
        Me.PreviewInBrowserToolStripMenuItem.Name = "PreviewInBrowserToolStripMenuItem"
        Me.PreviewInBrowserToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.PreviewInBrowserToolStripMenuItem.Text = "Preview in browser"
        '
        'BeginWritingToolStripMenuItem1
        '
        Me.BeginWritingToolStripMenuItem1.Name = "BeginWritingToolStripMenuItem1"
        Me.BeginWritingToolStripMenuItem1.Size = New System.Drawing.Size(285, 22)
        Me.BeginWritingToolStripMenuItem1.Text = "Begin Writing with backcolour"
        '
        'BeginWritingWithBackgroundImageToolStripMenuItem
        '
        Me.BeginWritingWithBackgroundImageToolStripMenuItem.Name = "BeginWritingWithBackgroundImageToolStripMenuItem"
        Me.BeginWritingWithBackgroundImageToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.BeginWritingWithBackgroundImageToolStripMenuItem.Text = "Begin Writing with background image"
        '
        'InsertVideoOrFlashMovieToolStripMenuItem
        '
        Me.InsertVideoOrFlashMovieToolStripMenuItem.Name = "InsertVideoOrFlashMovieToolStripMenuItem"
        Me.InsertVideoOrFlashMovieToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.InsertVideoOrFlashMovieToolStripMenuItem.Text = "Insert Video or Flash movie"
        '
        'JavaToolStripMenuItem1
        '
        Me.JavaToolStripMenuItem1.Name = "JavaToolStripMenuItem1"
        Me.JavaToolStripMenuItem1.Size = New System.Drawing.Size(217, 22)
        Me.JavaToolStripMenuItem1.Text = "Java"
        '
        'BeginToolStripMenuItem1
        '
        Me.BeginToolStripMenuItem1.Name = "BeginToolStripMenuItem1"
        Me.BeginToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.BeginToolStripMenuItem1.Text = "Begin"
        '
        'WindowsCommandScriptToolStripMenuItem
        '
        Me.WindowsCommandScriptToolStripMenuItem.Name = "WindowsCommandScriptToolStripMenuItem"
        Me.WindowsCommandScriptToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.WindowsCommandScriptToolStripMenuItem.Text = "Windows command script"
        '
        'BeginToolStripMenuItem2
        '
        Me.BeginToolStripMenuItem2.Name = "BeginToolStripMenuItem2"
        Me.BeginToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.BeginToolStripMenuItem2.Text = "Begin"
        '
        'RunToolStripMenuItem
        '
        Me.RunToolStripMenuItem.Name = "RunToolStripMenuItem"
        Me.RunToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RunToolStripMenuItem.Text = "Test"
        '
        'PurpleistineToolStripMenuItem
        '
        Me.PurpleistineToolStripMenuItem.Name = "PurpleistineToolStripMenuItem"
        Me.PurpleistineToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PurpleistineToolStripMenuItem.Text = "Purpleistine"
        '
        'YnoteClassicToolStripMenuItem
        '
        Me.YnoteClassicToolStripMenuItem.Name = "YnoteClassicToolStripMenuItem"
        Me.YnoteClassicToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.YnoteClassicToolStripMenuItem.Text = "Ynote Classic"
        '
        'YnoteUltimateToolStripMenuItem
        '
        Me.YnoteUltimateToolStripMenuItem.Name = "YnoteUltimateToolStripMenuItem"
        Me.YnoteUltimateToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.YnoteUltimateToolStripMenuItem.Text = "Ynote Ultimate"
        '
        'GrayscaleToolStripMenuItem1
        '
        Me.GrayscaleToolStripMenuItem1.Name = "GrayscaleToolStripMenuItem1"
        Me.GrayscaleToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.GrayscaleToolStripMenuItem1.Text = "Grayscale"
        '
        'BrownberryToolStripMenuItem
        '
        Me.BrownberryToolStripMenuItem.Name = "BrownberryToolStripMenuItem"
        Me.BrownberryToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.BrownberryToolStripMenuItem.Text = "Brownberry"
        '
        'ViewHelpToolStripMenuItem
        '
        Me.ViewHelpToolStripMenuItem.Name = "ViewHelpToolStripMenuItem"
        Me.ViewHelpToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ViewHelpToolStripMenuItem.Text = "View help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator4, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator5, Me.ToolStripButton9, Me.ToolStripSeparator6, Me.ToolStripButton11, Me.ToolStripSeparator9, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripSeparator7})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1032, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "--->"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Undo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Bold"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Italics"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Underline"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButton5.Text = "Regular"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(120, 22)
        Me.ToolStripButton9.Text = "Find and replace text"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripButton11.Text = "Adjust Zoom"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(89, 22)
        Me.ToolStripLabel1.Text = "Document type"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Text Document", "SS Text Document", "XML Document", "HTML Document", "ASP.net coding", "Visual Basic coding", "C# Coding", "C Coding", "C++ Coding", "JAVA Coding", "Configuration files", "QBASIC coding", "DIFF file", "PHP Coding"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Text = "Text Document"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Lucida Console", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.HideSelection = False
        Me.TextBox1.Location = New System.Drawing.Point(0, 49)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(1032, 425)
        Me.TextBox1.TabIndex = 7
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.PrintToFile = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.WordwrapToolStripMenuItem, Me.TranslateToolStripMenuItem, Me.CalculateToolStripMenuItem, Me.CodingToolStripMenuItem, Me.ThemesToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1032, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.SaveAsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ZoomToolStripMenuItem, Me.FindReplaceToolStripMenuItem, Me.EncodingToolStripMenuItem, Me.TextToSpeechToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save as"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'FindReplaceToolStripMenuItem
        '
        Me.FindReplaceToolStripMenuItem.Name = "FindReplaceToolStripMenuItem"
        Me.FindReplaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindReplaceToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.FindReplaceToolStripMenuItem.Text = "Find/Replace"
        '
        'EncodingToolStripMenuItem
        '
        Me.EncodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANSIIToolStripMenuItem, Me.UnicodeToolStripMenuItem, Me.UnicodeBigEndianToolStripMenuItem, Me.UTF8ToolStripMenuItem})
        Me.EncodingToolStripMenuItem.Name = "EncodingToolStripMenuItem"
        Me.EncodingToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.EncodingToolStripMenuItem.Text = "Encoding"
        '
        'ANSIIToolStripMenuItem
        '
        Me.ANSIIToolStripMenuItem.Checked = True
        Me.ANSIIToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ANSIIToolStripMenuItem.Name = "ANSIIToolStripMenuItem"
        Me.ANSIIToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ANSIIToolStripMenuItem.Text = "ANSI"
        '
        'UnicodeToolStripMenuItem
        '
        Me.UnicodeToolStripMenuItem.Name = "UnicodeToolStripMenuItem"
        Me.UnicodeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UnicodeToolStripMenuItem.Text = "Unicode"
        '
        'UnicodeBigEndianToolStripMenuItem
        '
        Me.UnicodeBigEndianToolStripMenuItem.Name = "UnicodeBigEndianToolStripMenuItem"
        Me.UnicodeBigEndianToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UnicodeBigEndianToolStripMenuItem.Text = "Unicode big endian"
        '
        'UTF8ToolStripMenuItem
        '
        Me.UTF8ToolStripMenuItem.Name = "UTF8ToolStripMenuItem"
        Me.UTF8ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UTF8ToolStripMenuItem.Text = "UTF -8"
        '
        'TextToSpeechToolStripMenuItem
        '
        Me.TextToSpeechToolStripMenuItem.Name = "TextToSpeechToolStripMenuItem"
        Me.TextToSpeechToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.TextToSpeechToolStripMenuItem.Text = "Text to speech"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.GoToToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.ClearAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EditToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'GoToToolStripMenuItem
        '
        Me.GoToToolStripMenuItem.Enabled = False
        Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
        Me.GoToToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.GoToToolStripMenuItem.Text = "Go to.."
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select all"
        '
        'ClearAllToolStripMenuItem
        '
        Me.ClearAllToolStripMenuItem.Name = "ClearAllToolStripMenuItem"
        Me.ClearAllToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ClearAllToolStripMenuItem.Text = "Clear all"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarToolStripMenuItem, Me.ToolbarToolStripMenuItem})
        Me.ViewToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ViewToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.StatusBarToolStripMenuItem.Text = "Status Bar"
        '
        'ToolbarToolStripMenuItem
        '
        Me.ToolbarToolStripMenuItem.Checked = True
        Me.ToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        Me.ToolbarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ToolbarToolStripMenuItem.Text = "Toolbar"
        '
        'WordwrapToolStripMenuItem
        '
        Me.WordwrapToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.BackgroundToolStripMenuItem, Me.WordWrapToolStripMenuItem1, Me.TimeDateToolStripMenuItem})
        Me.WordwrapToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.WordwrapToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.WordwrapToolStripMenuItem.Name = "WordwrapToolStripMenuItem"
        Me.WordwrapToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.WordwrapToolStripMenuItem.Text = "Format"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypeToolStripMenuItem, Me.ColourToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.TypeToolStripMenuItem.Text = "Type"
        '
        'ColourToolStripMenuItem
        '
        Me.ColourToolStripMenuItem.Name = "ColourToolStripMenuItem"
        Me.ColourToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ColourToolStripMenuItem.Text = "Colour"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'WordWrapToolStripMenuItem1
        '
        Me.WordWrapToolStripMenuItem1.Checked = True
        Me.WordWrapToolStripMenuItem1.CheckOnClick = True
        Me.WordWrapToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WordWrapToolStripMenuItem1.Name = "WordWrapToolStripMenuItem1"
        Me.WordWrapToolStripMenuItem1.Size = New System.Drawing.Size(141, 22)
        Me.WordWrapToolStripMenuItem1.Text = "Word wrap"
        '
        'TimeDateToolStripMenuItem
        '
        Me.TimeDateToolStripMenuItem.Name = "TimeDateToolStripMenuItem"
        Me.TimeDateToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.TimeDateToolStripMenuItem.Text = "Time/Date"
        '
        'TranslateToolStripMenuItem
        '
        Me.TranslateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSTranslatorToolStripMenuItem})
        Me.TranslateToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TranslateToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.TranslateToolStripMenuItem.Name = "TranslateToolStripMenuItem"
        Me.TranslateToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.TranslateToolStripMenuItem.Text = "Translate"
        '
        'SSTranslatorToolStripMenuItem
        '
        Me.SSTranslatorToolStripMenuItem.Name = "SSTranslatorToolStripMenuItem"
        Me.SSTranslatorToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SSTranslatorToolStripMenuItem.Text = "SS Translator"
        '
        'CalculateToolStripMenuItem
        '
        Me.CalculateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSCalculate02ToolStripMenuItem, Me.MicrosoftCalculatorToolStripMenuItem})
        Me.CalculateToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CalculateToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.CalculateToolStripMenuItem.Name = "CalculateToolStripMenuItem"
        Me.CalculateToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.CalculateToolStripMenuItem.Text = "Calculate"
        '
        'SSCalculate02ToolStripMenuItem
        '
        Me.SSCalculate02ToolStripMenuItem.Name = "SSCalculate02ToolStripMenuItem"
        Me.SSCalculate02ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SSCalculate02ToolStripMenuItem.Text = "SS Calculate 0.2"
        '
        'MicrosoftCalculatorToolStripMenuItem
        '
        Me.MicrosoftCalculatorToolStripMenuItem.Name = "MicrosoftCalculatorToolStripMenuItem"
        Me.MicrosoftCalculatorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.MicrosoftCalculatorToolStripMenuItem.Text = "Calculator"
        '
        'CodingToolStripMenuItem
        '
        Me.CodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLToolStripMenuItem1, Me.WindowsCommandScriptToolStripMenuItem1, Me.CToolStripMenuItem, Me.CToolStripMenuItem1, Me.JavaToolStripMenuItem2})
        Me.CodingToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodingToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.CodingToolStripMenuItem.Name = "CodingToolStripMenuItem"
        Me.CodingToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.CodingToolStripMenuItem.Text = "Coding"
        '
        'HTMLToolStripMenuItem1
        '
        Me.HTMLToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewInBrowserToolStripMenuItem1, Me.BeginWritingToolStripMenuItem, Me.InsertVideoflashToolStripMenuItem})
        Me.HTMLToolStripMenuItem1.Name = "HTMLToolStripMenuItem1"
        Me.HTMLToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.HTMLToolStripMenuItem1.Text = "HTML"
        '
        'PreviewInBrowserToolStripMenuItem1
        '
        Me.PreviewInBrowserToolStripMenuItem1.Name = "PreviewInBrowserToolStripMenuItem1"
        Me.PreviewInBrowserToolStripMenuItem1.Size = New System.Drawing.Size(183, 22)
        Me.PreviewInBrowserToolStripMenuItem1.Text = "Preview in Browser"
        '
        'BeginWritingToolStripMenuItem
        '
        Me.BeginWritingToolStripMenuItem.Name = "BeginWritingToolStripMenuItem"
        Me.BeginWritingToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BeginWritingToolStripMenuItem.Text = "Begin Writing "
        '
        'InsertVideoflashToolStripMenuItem
        '
        Me.InsertVideoflashToolStripMenuItem.Name = "InsertVideoflashToolStripMenuItem"
        Me.InsertVideoflashToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.InsertVideoflashToolStripMenuItem.Text = "insert video/flash"
        '
        'WindowsCommandScriptToolStripMenuItem1
        '
        Me.WindowsCommandScriptToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeginToolStripMenuItem3, Me.TestToolStripMenuItem})
        Me.WindowsCommandScriptToolStripMenuItem1.Name = "WindowsCommandScriptToolStripMenuItem1"
        Me.WindowsCommandScriptToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.WindowsCommandScriptToolStripMenuItem1.Text = "Windows Command Script"
        '
        'BeginToolStripMenuItem3
        '
        Me.BeginToolStripMenuItem3.Name = "BeginToolStripMenuItem3"
        Me.BeginToolStripMenuItem3.Size = New System.Drawing.Size(106, 22)
        Me.BeginToolStripMenuItem3.Text = "Begin"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.TestToolStripMenuItem.Text = "Test"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeginToolStripMenuItem5, Me.BuildToolStripMenuItem})
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CToolStripMenuItem.Text = "C++"
        '
        'BeginToolStripMenuItem5
        '
        Me.BeginToolStripMenuItem5.Name = "BeginToolStripMenuItem5"
        Me.BeginToolStripMenuItem5.Size = New System.Drawing.Size(106, 22)
        Me.BeginToolStripMenuItem5.Text = "Begin"
        '
        'BuildToolStripMenuItem
        '
        Me.BuildToolStripMenuItem.Name = "BuildToolStripMenuItem"
        Me.BuildToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.BuildToolStripMenuItem.Text = "Build"
        '
        'CToolStripMenuItem1
        '
        Me.CToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuildToolStripMenuItem1, Me.BeginToolStripMenuItem6})
        Me.CToolStripMenuItem1.Name = "CToolStripMenuItem1"
        Me.CToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.CToolStripMenuItem1.Text = "C"
        '
        'BuildToolStripMenuItem1
        '
        Me.BuildToolStripMenuItem1.Name = "BuildToolStripMenuItem1"
        Me.BuildToolStripMenuItem1.Size = New System.Drawing.Size(106, 22)
        Me.BuildToolStripMenuItem1.Text = "Build"
        '
        'BeginToolStripMenuItem6
        '
        Me.BeginToolStripMenuItem6.Name = "BeginToolStripMenuItem6"
        Me.BeginToolStripMenuItem6.Size = New System.Drawing.Size(106, 22)
        Me.BeginToolStripMenuItem6.Text = "Begin"
        '
        'JavaToolStripMenuItem2
        '
        Me.JavaToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeginToolStripMenuItem4, Me.SaveToolStripMenuItem})
        Me.JavaToolStripMenuItem2.Name = "JavaToolStripMenuItem2"
        Me.JavaToolStripMenuItem2.Size = New System.Drawing.Size(220, 22)
        Me.JavaToolStripMenuItem2.Text = "Java"
        '
        'BeginToolStripMenuItem4
        '
        Me.BeginToolStripMenuItem4.Name = "BeginToolStripMenuItem4"
        Me.BeginToolStripMenuItem4.Size = New System.Drawing.Size(106, 22)
        Me.BeginToolStripMenuItem4.Text = "Begin"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YnoteClassicToolStripMenuItem1, Me.YnoteUltimateToolStripMenuItem1, Me.PurpleistineToolStripMenuItem1, Me.GrayscaleToolStripMenuItem2, Me.BrownberryToolStripMenuItem1})
        Me.ThemesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ThemesToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ThemesToolStripMenuItem.Text = "Themes"
        '
        'YnoteClassicToolStripMenuItem1
        '
        Me.YnoteClassicToolStripMenuItem1.Name = "YnoteClassicToolStripMenuItem1"
        Me.YnoteClassicToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.YnoteClassicToolStripMenuItem1.Text = "Ynote Classic"
        '
        'YnoteUltimateToolStripMenuItem1
        '
        Me.YnoteUltimateToolStripMenuItem1.Name = "YnoteUltimateToolStripMenuItem1"
        Me.YnoteUltimateToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.YnoteUltimateToolStripMenuItem1.Text = "Ynote Ultimate"
        '
        'PurpleistineToolStripMenuItem1
        '
        Me.PurpleistineToolStripMenuItem1.Name = "PurpleistineToolStripMenuItem1"
        Me.PurpleistineToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.PurpleistineToolStripMenuItem1.Text = "Purpleistine"
        '
        'GrayscaleToolStripMenuItem2
        '
        Me.GrayscaleToolStripMenuItem2.Name = "GrayscaleToolStripMenuItem2"
        Me.GrayscaleToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.GrayscaleToolStripMenuItem2.Text = "Grayscale"
        '
        'BrownberryToolStripMenuItem1
        '
        Me.BrownberryToolStripMenuItem1.Name = "BrownberryToolStripMenuItem1"
        Me.BrownberryToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.BrownberryToolStripMenuItem1.Text = "Brownberry"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewHelpToolStripMenuItem1, Me.AboutToolStripMenuItem2, Me.UpdatesToolStripMenuItem, Me.JoinSSToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ViewHelpToolStripMenuItem1
        '
        Me.ViewHelpToolStripMenuItem1.Name = "ViewHelpToolStripMenuItem1"
        Me.ViewHelpToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ViewHelpToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.ViewHelpToolStripMenuItem1.Text = "View help"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(150, 22)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.UpdatesToolStripMenuItem.Text = "Updates"
        '
        'JoinSSToolStripMenuItem
        '
        Me.JoinSSToolStripMenuItem.Name = "JoinSSToolStripMenuItem"
        Me.JoinSSToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.JoinSSToolStripMenuItem.Text = "Join SS online"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(421, 39)
        Me.Panel1.TabIndex = 8
        Me.Panel1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(398, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 21)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "x"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(3, 0)
        Me.TrackBar1.Maximum = 50
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(396, 45)
        Me.TrackBar1.TabIndex = 0
        Me.TrackBar1.Value = 15
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 496)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Untitled - SS Ynote Classic"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents JavaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YnoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RisingSunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayscaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowndadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel11 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel12 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel16 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel15 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel13 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel14 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HtmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewInBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginWritingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginWritingWithBackgroundImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertVideoOrFlashMovieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JavaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsCommandScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncodingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANSIIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnicodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnicodeBigEndianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UTF8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextToSpeechToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordwrapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordWrapToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranslateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSTranslatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CodingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
End Class
End Namespace
