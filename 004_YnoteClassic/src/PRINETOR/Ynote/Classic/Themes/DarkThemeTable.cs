using System.Drawing;
using System.Windows.Forms;

namespace PRINETOR.Ynote.Classic.Themes
{
    /// <summary>
    ///     Dark color theme
    /// </summary>
    internal class DarkThemeTable : ProfessionalColorTable
    {
        /// <summary>
        ///     Background colour for a selected button.
        /// </summary>
        public override Color ButtonSelectedHighlight
        {
            get
            {
                // Returns the themed middle gradient shade so the flat highlight matches the
                // gradient's centre; changing ButtonSelectedGradientMiddle changes both.
                return ButtonSelectedGradientMiddle;
            }
        }

        /// <summary>
        ///     Border colour for a selected button.
        /// </summary>
        public override Color ButtonSelectedHighlightBorder
        {
            get
            {
                // Delegates to ButtonSelectedBorder, which is overridden here, so the highlight
                // border always tracks the themed value and never the base table's default.
                return ButtonSelectedBorder;
            }
        }

        /// <summary>
        ///     Background color for a pressed button.
        /// </summary>
        public override Color ButtonPressedHighlight
        {
            get
            {
                // Tied to the pressed gradient middle, so the flat pressed highlight and the
                // gradient use the same light grey.
                return ButtonPressedGradientMiddle;
            }
        }

        /// <summary>
        ///     Border colour for a pressed button.
        /// </summary>
        public override Color ButtonPressedHighlightBorder
        {
            get
            {
                // Reads ButtonPressedBorder, which itself returns ButtonSelectedBorder, so this
                // also ends at the selected border colour.
                return ButtonPressedBorder;
            }
        }

        /// <summary>
        ///     Background colour for a checked button.
        /// </summary>
        public override Color ButtonCheckedHighlight
        {
            get
            {
                // Follows the checked gradient middle, which is the same light grey as the checked
                // gradient end.
                return ButtonCheckedGradientMiddle;
            }
        }

        /// <summary>
        ///     Border colour for a checked button.
        /// </summary>
        public override Color ButtonCheckedHighlightBorder
        {
            get
            {
                // A checked button reuses the selected border, so its outline matches hover and
                // press; changing ButtonSelectedBorder changes all three.
                return ButtonSelectedBorder;
            }
        }

        /// <summary>
        ///     Border colour for a pressed button.
        /// </summary>
        public override Color ButtonPressedBorder
        {
            get
            {
                // The pressed border follows the selected border, so this getter and
                // ButtonPressedHighlightBorder always give the same colour as
                // ButtonSelectedBorder.
                return ButtonSelectedBorder;
            }
        }

        /// <summary>
        ///     Border colour for a selected button.
        /// </summary>
        public override Color ButtonSelectedBorder
        {
            get
            {
                // The hex literal is an ARGB value; the cast needs unchecked because alpha 0xFF
                // sets the sign bit of an int, and FromArgb takes that int as a packed 32-bit
                // colour so the alpha stays fully opaque.
                return Color.FromArgb(unchecked((int)0xFF626262));
            }
        }

        /// <summary>
        ///     Starting colour of gradient when the button is checked.
        /// </summary>
        public override Color ButtonCheckedGradientBegin
        {
            get
            {
                // The checked gradient starts near black and runs to a light grey middle and end,
                // so a checked button shows a strong dark-to-light fade.
                return Color.FromArgb(unchecked((int)0xFF202020));
            }
        }

        /// <summary>
        ///     Middle colour of gradient when the button is checked.
        /// </summary>
        public override Color ButtonCheckedGradientMiddle
        {
            get
            {
                // Middle and end are equal, so the lower half of the checked gradient is flat.
                return Color.FromArgb(unchecked((int)0xFFAAAAAA));
            }
        }

        /// <summary>
        ///     Endig colour of gradient when the button is checked.
        /// </summary>
        public override Color ButtonCheckedGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFFAAAAAA));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for a selected button.
        /// </summary>
        public override Color ButtonSelectedGradientBegin
        {
            get
            {
                // The selected gradient rises from a darker grey to a lighter middle and falls
                // back at the end, giving a slight centre highlight.
                return Color.FromArgb(unchecked((int)0xFF4B4B4B));
            }
        }

        /// <summary>
        ///     Middle colour of gradient for a seleceted button.
        /// </summary>
        public override Color ButtonSelectedGradientMiddle
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF5C5C5C));
            }
        }

        /// <summary>
        ///     Ending colour of gradient for a selected button.
        /// </summary>
        public override Color ButtonSelectedGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF4E4E4E));
            }
        }

        /// <summary>
        ///     Gradient begin colour for a pressed button.
        /// </summary>
        public override Color ButtonPressedGradientBegin
        {
            get
            {
                // All three pressed stops are the same light grey, so a pressed button paints as a
                // flat fill rather than a gradient.
                return Color.FromArgb(unchecked((int)0xFFAAAAAA));
            }
        }

        /// <summary>
        ///     Gradient middle colour for a pressed button.
        /// </summary>
        public override Color ButtonPressedGradientMiddle
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFFAAAAAA));
            }
        }

        /// <summary>
        ///     Gradient end colour for a pressed button.
        /// </summary>
        public override Color ButtonPressedGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFFAAAAAA));
            }
        }

        /// <summary>
        ///     Backround colour for a check.
        /// </summary>
        public override Color CheckBackground
        {
            get
            {
                // The plain check background is light grey while the selected one is much darker,
                // so hovering over a checked item darkens its check area.
                return Color.FromArgb(unchecked((int)0xFFADADAD));
            }
        }

        /// <summary>
        ///     Selected background colour for a check.
        /// </summary>
        public override Color CheckSelectedBackground
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF4A4A4A));
            }
        }

        /// <summary>
        ///     Pressed background colour for a check.
        /// </summary>
        public override Color CheckPressedBackground
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF8C8C8C));
            }
        }

        /// <summary>
        ///     Dark colour for grip lines.
        /// </summary>
        public override Color GripDark
        {
            get
            {
                // GripDark and GripLight are close dark greys, so grip dots stay subtle against
                // the dark toolbar.
                return Color.FromArgb(unchecked((int)0xFF202020));
            }
        }

        /// <summary>
        ///     Light colour for grip lines.
        /// </summary>
        public override Color GripLight
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF2E2E2E));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for image background
        /// </summary>
        public override Color ImageMarginGradientBegin
        {
            get
            {
                // Begin and middle are equal, so the image margin stays flat for most of its width
                // and darkens only toward the end.
                return Color.FromArgb(unchecked((int)0xFF454545));
            }
        }

        /// <summary>
        ///     Middle colour of gradient for image background.
        /// </summary>
        public override Color ImageMarginGradientMiddle
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF454545));
            }
        }

        /// <summary>
        ///     End colour of gradient for image background.
        /// </summary>
        public override Color ImageMarginGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF333333));
            }
        }

        /// <summary>
        ///     Starting color of gradient for image margin when submenu is revealed.
        /// </summary>
        public override Color ImageMarginRevealedGradientBegin
        {
            get
            {
                // All three revealed stops are the same grey, so the margin is flat while a
                // submenu is open.
                return Color.FromArgb(unchecked((int)0xFF444444));
            }
        }

        /// <summary>
        ///     Middle color of gradient for image margin when submenu is revealed.
        /// </summary>
        public override Color ImageMarginRevealedGradientMiddle
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF444444));
            }
        }

        /// <summary>
        ///     End color of gradient for image margin when submenu is revealed.
        /// </summary>
        public override Color ImageMarginRevealedGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF444444));
            }
        }

        /// <summary>
        ///     Starting color of gradient for menu strip main background.
        /// </summary>
        public override Color MenuStripGradientBegin
        {
            get
            {
                // The menu strip fades from a lighter to a darker grey; MenuBorder uses the same
                // value as this begin colour.
                return Color.FromArgb(unchecked((int)0xFF383838));
            }
        }

        /// <summary>
        ///     Ending color of gradient for menu strip main background.
        /// </summary>
        public override Color MenuStripGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF2E2E2E));
            }
        }

        /// <summary>
        ///     Background colour for a selected MenuItem.
        /// </summary>
        public override Color MenuItemSelected
        {
            get
            {
                // The selected item background is darker than the menu strip, so the highlight
                // reads as a darker band.
                return Color.FromArgb(unchecked((int)0xFF2C2C2C));
            }
        }

        /// <summary>
        ///     Border colour of a selected MenuItem.
        /// </summary>
        public override Color MenuItemBorder
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF333333));
            }
        }

        /// <summary>
        ///     Border colour for MenuStrip.
        /// </summary>
        public override Color MenuBorder
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF383838));
            }
        }

        /// <summary>
        ///     Start colour of gradient when a top level MenuItem is selected.
        /// </summary>
        public override Color MenuItemSelectedGradientBegin
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF2D2D2D));
            }
        }

        /// <summary>
        ///     End colour of gradient for a top level MenuItem that is selected.
        /// </summary>
        public override Color MenuItemSelectedGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF272727));
            }
        }

        /// <summary>
        ///     Start colour of gradient when a top level MenuItem is pressed.
        /// </summary>
        public override Color MenuItemPressedGradientBegin
        {
            get
            {
                // The pressed top-level item rises to a lighter middle and ends between the two
                // outer shades.
                return Color.FromArgb(unchecked((int)0xFF2A2A2A));
            }
        }

        /// <summary>
        ///     Middle colour of gradient for top level MenuItem that is pressed.
        /// </summary>
        public override Color MenuItemPressedGradientMiddle
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF333333));
            }
        }

        /// <summary>
        ///     End colour of gradient for top level MenuItem that is presses.
        /// </summary>
        public override Color MenuItemPressedGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF303030));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for the Office Visual Style toolstrip container.
        /// </summary>
        public override Color RaftingContainerGradientBegin
        {
            get
            {
                // The container gradient uses mid greys that are lighter than the toolbar shades.
                return Color.FromArgb(unchecked((int)0xFF595959));
            }
        }

        /// <summary>
        ///     Ending colour of gradient for the Office Visual Style toolstrip container.
        /// </summary>
        public override Color RaftingContainerGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF5F5F5F));
            }
        }

        /// <summary>
        ///     Dark colour for separator lines.
        /// </summary>
        public override Color SeparatorDark
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF373737));
            }
        }

        /// <summary>
        ///     Light colour for separator lines.
        /// </summary>
        public override Color SeparatorLight
        {
            get
            {
                // SeparatorLight is near white against a dark SeparatorDark, so separators draw as
                // a high-contrast pair of lines.
                return Color.FromArgb(unchecked((int)0xFFEFEFEF));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for StatusStrip.
        /// </summary>
        public override Color StatusStripGradientBegin
        {
            get
            {
                // The status strip darkens from begin to end, matching the dark direction of the
                // menu strip.
                return Color.FromArgb(unchecked((int)0xFF3B3B3B));
            }
        }

        /// <summary>
        ///     Endign colour of gradient for StatusStrip.
        /// </summary>
        public override Color StatusStripGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF2D2D2D));
            }
        }

        /// <summary>
        ///     Border colour for ToolStrip.
        /// </summary>
        public override Color ToolStripBorder
        {
            get
            {
                // The toolstrip border is the darkest shade in the table, so it outlines the
                // lighter toolbar gradient.
                return Color.FromArgb(unchecked((int)0xFF161616));
            }
        }

        /// <summary>
        ///     Background colour for ToolStripDropDown.
        /// </summary>
        public override Color ToolStripDropDownBackground
        {
            get
            {
                // Drop-downs use the same grey as MenuItemBorder and ImageMarginGradientEnd, so
                // those edges blend into the background.
                return Color.FromArgb(unchecked((int)0xFF333333));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for ToolStrip.
        /// </summary>
        public override Color ToolStripGradientBegin
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF2D2D2D));
            }
        }

        /// <summary>
        ///     Middle colour of gradient for ToolStrip.
        /// </summary>
        public override Color ToolStripGradientMiddle
        {
            get
            {
                // The toolstrip gradient is lightest in the middle, so its centre band is brighter
                // than either edge.
                return Color.FromArgb(unchecked((int)0xFF3E3E3E));
            }
        }

        /// <summary>
        ///     Ending colour of gradient for Toolstrip.
        /// </summary>
        public override Color ToolStripGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF383838));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for ToolStripContentPanel.
        /// </summary>
        public override Color ToolStripContentPanelGradientBegin
        {
            get
            {
                // The content panel lightens from begin to end, the opposite direction of the menu
                // and status strips.
                return Color.FromArgb(unchecked((int)0xFF2C2C2C));
            }
        }

        /// <summary>
        ///     Ending colour of gradient for ToolStripContentPanel.
        /// </summary>
        public override Color ToolStripContentPanelGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF444444));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for ToolStripPanel.
        /// </summary>
        public override Color ToolStripPanelGradientBegin
        {
            get
            {
                // The panel gradient begins with the same grey as the image margin start.
                return Color.FromArgb(unchecked((int)0xFF454545));
            }
        }

        /// <summary>
        ///     Ending colour of gradient for ToolStripPanel.
        /// </summary>
        public override Color ToolStripPanelGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF3E3E3E));
            }
        }

        /// <summary>
        ///     Starting colour of gradient for overflow button.
        /// </summary>
        public override Color OverflowButtonGradientBegin
        {
            get
            {
                // Begin and middle are equal, so the overflow button is flat until it darkens at
                // the end.
                return Color.FromArgb(unchecked((int)0xFF676767));
            }
        }

        /// <summary>
        ///     Middle colour of ggradient for overflow button.
        /// </summary>
        public override Color OverflowButtonGradientMiddle
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF676767));
            }
        }

        /// <summary>
        ///     Ending colour of gradient for overflow button.
        /// </summary>
        public override Color OverflowButtonGradientEnd
        {
            get
            {
                return Color.FromArgb(unchecked((int)0xFF4F4F4F));
            }
        }
    }
}
