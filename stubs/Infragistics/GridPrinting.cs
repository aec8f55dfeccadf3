// Stand-in for the Infragistics WinForms controls, written for this program. This file: printing a
// grid. UltraGridPrintDocument prints the grid's rows as a table (the visible columns of each band,
// with their captions, the child rows indented under their parent row), page after page;
// UltraGrid.PrintPreview shows it in the preview dialog of Infragistics.Win.Printing.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Configuration;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>
    /// OnBeginPrint flattens the grid depth-first into a list of lines: a header line with no row
    /// goes ahead of the root rows and ahead of each non-empty child band of a row. OnPrintPage
    /// draws lines from the shared cursor next until one would cross the bottom margin, and asks
    /// for another page while any lines remain. Each line scales its columns, each at least 20
    /// wide, to the width left after 30 per band level, and right-aligns numeric and decimal
    /// values.
    /// </summary>
    public class UltraGridPrintDocument : PrintDocument, IPersistComponentSettings
    {
        private const int Indent = 30;
        private readonly List<KeyValuePair<UltraGridBand, UltraGridRow>> lines = new List<KeyValuePair<UltraGridBand, UltraGridRow>>();
        private int next;

        public UltraGridPrintDocument() { }

        public UltraGridPrintDocument(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        public UltraGrid Grid { get; set; }

        // The page settings are not kept between runs: there is nothing to load or save.
        public bool SaveSettings { get; set; }
        public string SettingsKey { get; set; }

        public void LoadComponentSettings() { }

        public void SaveComponentSettings() { }

        public void ResetComponentSettings() { }

        protected override void OnBeginPrint(PrintEventArgs e)
        {
            base.OnBeginPrint(e);
            lines.Clear();
            next = 0;
            if (Grid == null || Grid.Rows.Band == null) return;
            lines.Add(new KeyValuePair<UltraGridBand, UltraGridRow>(Grid.Rows.Band, null));
            foreach (UltraGridRow row in Grid.Rows) AddRow(row);
        }

        private void AddRow(UltraGridRow row)
        {
            lines.Add(new KeyValuePair<UltraGridBand, UltraGridRow>(row.Band, row));
            foreach (UltraGridChildBand child in row.ChildBands)
            {
                if (child.Rows.Count == 0) continue;
                lines.Add(new KeyValuePair<UltraGridBand, UltraGridRow>(child.Band, null));
                foreach (UltraGridRow r in child.Rows) AddRow(r);
            }
        }

        protected override void OnPrintPage(PrintPageEventArgs e)
        {
            base.OnPrintPage(e);
            Rectangle area = e.MarginBounds;
            Font baseFont = Grid != null ? Grid.Font : SystemFonts.DefaultFont;
            using (Font font = new Font(baseFont.FontFamily, 8f))
            using (Font bold = new Font(baseFont.FontFamily, 8f, FontStyle.Bold))
            {
                float height = font.GetHeight(e.Graphics) + 4;
                float y = area.Top;
                while (next < lines.Count && y + height <= area.Bottom)
                {
                    KeyValuePair<UltraGridBand, UltraGridRow> line = lines[next++];
                    DrawLine(e.Graphics, line.Key, line.Value, line.Value == null ? bold : font, area, y, height);
                    y += height;
                }
            }
            e.HasMorePages = next < lines.Count;
        }

        private static void DrawLine(Graphics g, UltraGridBand band, UltraGridRow row, Font font, Rectangle area, float y, float height)
        {
            int level = 0;
            for (UltraGridBand b = band.ParentBand; b != null; b = b.ParentBand) level++;
            float left = area.Left + level * Indent;
            List<UltraGridColumn> columns = band.Columns.Where(c => !c.Hidden && !c.IsChapter && c.Style != ColumnStyle.Button)
                .OrderBy(c => c.Header.VisiblePosition).ToList();
            float total = columns.Sum(c => Math.Max(c.Width, 20));
            if (total <= 0) return;
            float scale = (area.Right - left) / total;
            using (StringFormat format = new StringFormat(StringFormatFlags.NoWrap) { Trimming = StringTrimming.EllipsisCharacter })
            {
                foreach (UltraGridColumn c in columns)
                {
                    float w = Math.Max(c.Width, 20) * scale;
                    RectangleF cell = new RectangleF(left + 3, y, Math.Max(w - 6, 1), height);
                    string text = row == null ? c.Header.Caption : row.Cells[c].Text;
                    Type t = Nullable.GetUnderlyingType(c.DataType) ?? c.DataType;
                    format.Alignment = t.IsPrimitive && t != typeof(bool) || t == typeof(decimal) ? StringAlignment.Far : StringAlignment.Near;
                    g.DrawString(text, font, Brushes.Black, cell, format);
                    left += w;
                }
            }
            if (row == null) g.DrawLine(Pens.Black, area.Left + level * Indent, y + height - 1, area.Right, y + height - 1);
        }
    }
}

namespace Infragistics.Win.Printing
{
    // The preview window a grid's PrintPreview opens.
    public class UltraPrintPreviewDialog : PrintPreviewDialog
    {
        public UltraPrintPreviewDialog()
        {
            WindowState = FormWindowState.Maximized;
            UseAntiAlias = true;
        }
    }
}
