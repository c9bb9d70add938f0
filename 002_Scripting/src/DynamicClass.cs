/*
 * Builds a WinForms context menu for a FastColoredTextBox, wiring each item's Click to the
 * matching editor command on the given box.
 */
using System;
using System.Windows.Forms;
using FastColoredTextBoxNS;

namespace Scripting
{
    public class DynamicClass
    {
        /// <summary>
        /// Each call creates new MenuItem objects whose handlers capture codebox, so the returned
        /// items act only on that editor.
        /// </summary>
        public static MenuItem[] BuildContextMenu(FastColoredTextBox codebox) {
            //create context menu for codebox
            var cut = new MenuItem { Index = 0, Text = @"Cut" };
            cut.Click += (sender, args) => codebox.Cut();
            var copy = new MenuItem { Index = 1, Text = @"Copy" };
            copy.Click += (sender, args) => codebox.Copy();
            var paste = new MenuItem { Index = 2, Text = @"Paste" };
            paste.Click += (sender, args) => codebox.Paste();
            // WinForms draws a MenuItem whose text is a single hyphen as a separator line, so it
            // needs no Click handler.
            var separator = new MenuItem(@"-") { Index = 3 };
            var undo = new MenuItem { Index = 4, Text = @"Undo" };
            undo.Click += (sender, args) => codebox.Undo();
            var redo = new MenuItem { Index = 5, Text = @"Redo" };
            redo.Click += (sender, args) => codebox.Redo();
            var separator2 = new MenuItem(@"-") { Index = 6 };
            var selectAll = new MenuItem { Index = 7, Text = @"Select All" };
            selectAll.Click += (sender, args) => codebox.SelectAll();
            var fold = new MenuItem { Index = 8, Text = @"Fold Selected", Shortcut =  System.Windows.Forms.Shortcut.F4 };
            fold.Click += (sender, args) =>
                {
                    // Collapses from the selection's start line to its end line, e.g. a selection
                    // spanning line indexes 3 to 10 folds that range.
                    codebox.CollapseBlock(codebox.Selection.Start.iLine,codebox.Selection.End.iLine);
                };



            // Array order matches the Index values 0 to 8 set above.
            return new[]
                {
                    cut,copy,paste,separator,undo,redo,separator2,selectAll,fold
                };
        }

       
    }
}
