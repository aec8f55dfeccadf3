// Stand-in for the Infragistics WinForms controls, written for this program. This file: UltraCombo,
// a drop-down over a data source (a DataTable, DataView or BindingSource) that shows the
// DisplayMember and gives the ValueMember of the chosen row as its Value. Built on a ComboBox, which
// it fills itself, so Value works whether or not the control is on screen.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraCombo : UserControl, ISupportInitialize, ILayoutOwner
    {
        private readonly ComboBox combo = new ComboBox { Dock = DockStyle.Fill, DropDownStyle = ComboBoxStyle.DropDown };
        private readonly UltraGridLayout layout;
        private readonly List<object> values = new List<object>();
        private object dataSource;
        private string displayMember = "", valueMember = "";

        public UltraCombo()
        {
            layout = new UltraGridLayout(this);
            combo.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            combo.AutoCompleteSource = AutoCompleteSource.ListItems;
            combo.DropDown += (s, e) => combo.DropDownWidth = Math.Max(combo.Width, DisplayColumnWidth());
            Controls.Add(combo);
            Height = combo.Height;
        }

        public UltraGridLayout DisplayLayout { get { return layout; } }
        /// <summary>
        /// BorderStyle, CharacterCasing, DisplayStyle and UseFlatMode are only stored and change
        /// nothing in this stub, unlike Infragistics, where they set the border, the case of typed
        /// text and how the editor is drawn.
        /// </summary>
        public UIElementBorderStyle BorderStyle { get; set; }
        public CharacterCasing CharacterCasing { get; set; }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseFlatMode { get; set; }

        public object DataSource
        {
            get { return dataSource; }
            set { dataSource = value; Fill(); }
        }

        public string DisplayMember
        {
            get { return displayMember; }
            set { displayMember = value ?? ""; Fill(); }
        }

        public string ValueMember
        {
            get { return valueMember; }
            set { valueMember = value ?? ""; Fill(); }
        }

        // The ValueMember of the chosen row; with no row chosen, the typed text (Nothing if none).
        public object Value
        {
            get
            {
                int i = combo.SelectedIndex;
                if (i >= 0 && i < values.Count) return values[i];
                return combo.Text.Length == 0 ? null : combo.Text;
            }
            set
            {
                int i = IndexOf(value);
                combo.SelectedIndex = i;
                if (i < 0) combo.Text = value == null || value is DBNull ? "" : Convert.ToString(value, CultureInfo.CurrentCulture);
            }
        }

        public override string Text
        {
            get { return combo.Text; }
            set { combo.Text = value; }
        }

        public void BeginInit() { }

        public void EndInit() { }

        void ILayoutOwner.LayoutChanged() { }

        private void Fill()
        {
            object keep = Value;
            values.Clear();
            combo.Items.Clear();
            DataView view = ViewOf(dataSource);
            layout.Bind(view == null ? null : view.Table);
            if (view == null) return;
            DataColumnCollection cols = view.Table.Columns;
            List<string> texts = new List<string>();
            foreach (DataRowView row in view)
            {
                object v = cols.Contains(valueMember) ? row[valueMember] : row;
                object t = cols.Contains(displayMember) ? row[displayMember] : v;
                values.Add(v);
                texts.Add(Convert.ToString(t, CultureInfo.CurrentCulture));
            }
            combo.Items.AddRange(texts.ToArray());
            combo.SelectedIndex = IndexOf(keep);
        }

        private static DataView ViewOf(object source)
        {
            BindingSource bs = source as BindingSource;
            if (bs != null) return bs.List as DataView;
            DataTable table = source as DataTable;
            if (table != null) return table.DefaultView;
            DataSet ds = source as DataSet;
            if (ds != null && ds.Tables.Count > 0) return ds.Tables[0].DefaultView;
            return source as DataView;
        }

        private int IndexOf(object value)
        {
            if (value == null || value is DBNull) return -1;
            int i = values.FindIndex(v => Equals(v, value));
            if (i >= 0) return i;
            string text = Convert.ToString(value, CultureInfo.InvariantCulture);
            return values.FindIndex(v => Convert.ToString(v, CultureInfo.InvariantCulture) == text);
        }

        private int DisplayColumnWidth()
        {
            if (layout.Bands.Count == 0) return 0;
            UltraGridColumn c = layout.Bands[0].Columns.FirstOrDefault(x => string.Equals(x.Key, displayMember, StringComparison.OrdinalIgnoreCase));
            return c == null || c.Hidden ? 0 : c.Width;
        }
    }
}
