Namespace Ynote_Classic
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleistineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YnoteClassicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YnoteUltimateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayscaleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrownberryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CalculateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSCalculate02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HTMLToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewInBrowserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginWritingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertVideoflashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JavaToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsCommandScriptToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YnoteClassicToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YnoteUltimateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleistineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayscaleToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrownberryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeginToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
End Namespace
