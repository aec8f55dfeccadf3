// Stand-in for the Infragistics WinForms controls (grid, combo, calendar combo), written for this
// program because the real library can't be had. This file: the shared look settings of
// Infragistics.Win (Appearance, FontData) and the enums the designers name. An Appearance keeps
// what the designer sets; the grid applies colours, alignment and font to its cells and headers.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }

    public enum HAlign { Default, Left, Center, Right }

    public enum VAlign { Default, Top, Middle, Bottom }

    public enum UIElementBorderStyle { Default, None, Solid, Dotted, Raised }

    public enum GradientStyle { Default, None, Vertical, Horizontal, ForwardDiagonal, BackwardDiagonal }

    public enum GradientAlignment { Default, Element }

    public enum HeaderStyle { Default, Standard, WindowsXPCommand }

    public enum Alpha { Default, Opaque, Transparent }

    public enum TextTrimming { Default, None, EllipsisCharacter }

    public enum EmbeddableElementDisplayStyle { Default }

    public class FontData
    {
        public string Name { get; set; }
        public float SizeInPoints { get; set; }
        public DefaultableBoolean Bold { get; set; }

        public string BoldAsString
        {
            get { return Bold.ToString(); }
            set { Bold = Parse(value); }
        }

        internal static DefaultableBoolean Parse(string text)
        {
            DefaultableBoolean result;
            return Enum.TryParse(text, true, out result) ? result : DefaultableBoolean.Default;
        }

        /// <summary>
        /// Only the name, size and bold setting reach the new font. Infragistics FontData also
        /// carries italic, underline and strikeout, but this stub has none of those, so a font
        /// built here keeps the base font's italic, underline and strikeout style.
        /// </summary>
        internal Font Apply(Font baseFont)
        {
            if (baseFont == null || (Name == null && SizeInPoints <= 0 && Bold == DefaultableBoolean.Default))
                return baseFont;
            FontStyle style = baseFont.Style;
            if (Bold == DefaultableBoolean.True) style |= FontStyle.Bold;
            if (Bold == DefaultableBoolean.False) style &= ~FontStyle.Bold;
            return new Font(Name ?? baseFont.FontFamily.Name, SizeInPoints > 0 ? SizeInPoints : baseFont.SizeInPoints, style);
        }
    }

    public class Appearance
    {
        private FontData fontData;

        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
        public GradientStyle BackGradientStyle { get; set; }
        public GradientAlignment BackGradientAlignment { get; set; }
        public Color BorderColor { get; set; }
        public Color BorderColor2 { get; set; }
        public Color ForeColor { get; set; }
        public Cursor Cursor { get; set; }
        public object Image { get; set; }
        public HAlign ImageHAlign { get; set; }
        public VAlign ImageVAlign { get; set; }
        public HAlign TextHAlign { get; set; }
        public VAlign TextVAlign { get; set; }
        public TextTrimming TextTrimming { get; set; }
        public Alpha ThemedElementAlpha { get; set; }

        public FontData FontData
        {
            get { return fontData ?? (fontData = new FontData()); }
        }

        public string TextHAlignAsString
        {
            get { return TextHAlign.ToString(); }
            set { HAlign a; TextHAlign = Enum.TryParse(value, true, out a) ? a : HAlign.Default; }
        }

        public string TextVAlignAsString
        {
            get { return TextVAlign.ToString(); }
            set { VAlign a; TextVAlign = Enum.TryParse(value, true, out a) ? a : VAlign.Default; }
        }

        // Copies what is set here onto a cell style of the DataGridView that draws the grid.
        internal void ApplyTo(DataGridViewCellStyle style, Font baseFont)
        {
            // Only the back and fore colours, the text alignment and the font reach the cell. This
            // stub keeps the gradient, border, image, cursor and trimming settings but never draws
            // them, whereas Infragistics draws a BackColor2 gradient, borders and images from an
            // Appearance.
            if (!BackColor.IsEmpty) style.BackColor = BackColor;
            if (!ForeColor.IsEmpty) style.ForeColor = ForeColor;
            if (TextHAlign != HAlign.Default || TextVAlign != VAlign.Default)
                style.Alignment = Alignment(TextHAlign, TextVAlign);
            if (fontData != null)
            {
                Font f = fontData.Apply(style.Font ?? baseFont);
                if (f != null && f != baseFont) style.Font = f;
            }
        }

        internal void ApplyTo(Label label, Font baseFont)
        {
            if (!BackColor.IsEmpty) label.BackColor = BackColor;
            if (!ForeColor.IsEmpty) label.ForeColor = ForeColor;
            if (fontData != null) label.Font = fontData.Apply(baseFont);
        }

        private static DataGridViewContentAlignment Alignment(HAlign h, VAlign v)
        {
            int col = h == HAlign.Center ? 1 : h == HAlign.Right ? 2 : 0;
            int row = v == VAlign.Top ? 0 : v == VAlign.Bottom ? 2 : 1;
            DataGridViewContentAlignment[] all =
            {
                DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.TopRight,
                DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleRight,
                DataGridViewContentAlignment.BottomLeft, DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.BottomRight,
            };
            return all[row * 3 + col];
        }
    }
}
