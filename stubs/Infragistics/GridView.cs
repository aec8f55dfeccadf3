// Stand-in for the Infragistics WinForms controls, written for this program. This file: how the grid
// is drawn. Each band shown gets a DataGridView in virtual mode that reads and writes the cells of
// the grid's row model; typing, clicking and keys on it go back to the grid as edits, activation,
// button clicks, double clicks and KeyDown. The template add-row, where the band has one, is shown
// as an extra row on top or at the bottom.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    internal sealed class BandView : IDisposable
    {
        private readonly UltraGrid grid;
        private readonly List<UltraGridColumn> columns = new List<UltraGridColumn>();
        private readonly ViewGrid dgv;
        private RowsCollection rows;
        private bool templateShown, templateOnTop, editOnClick;
        private int syncing;
        private UltraGridCell editing;
        private string editText;
        private int editRow = -1, editColumn = -1;
        private string shape;

        internal BandView(UltraGrid grid, UltraGridBand band, int level)
        {
            this.grid = grid;
            Band = band;
            dgv = new ViewGrid(this)
            {
                VirtualMode = true,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                AllowUserToResizeRows = false,
                BackgroundColor = SystemColors.Window,
                BorderStyle = BorderStyle.None,
                RowHeadersWidth = 24,
            };
            dgv.CellValueNeeded += OnCellValueNeeded;
            dgv.CellValuePushed += OnCellValuePushed;
            dgv.CellBeginEdit += OnCellBeginEdit;
            dgv.CellEndEdit += OnCellEndEdit;
            dgv.CurrentCellChanged += OnCurrentCellChanged;
            dgv.CellClick += OnCellClick;
            dgv.CellDoubleClick += OnCellDoubleClick;
            dgv.CellFormatting += OnCellFormatting;
            dgv.SelectionChanged += OnSelectionChanged;
            dgv.KeyDown += OnKeyDown;
            dgv.EditingControlShowing += OnEditingControlShowing;
            dgv.DataError += (s, e) => e.ThrowException = false;
            if (band != null) Setup();
        }

        internal DataGridView Dgv { get { return dgv; } }
        internal UltraGridBand Band { get; private set; }
        internal UltraGridRow ShownParent { get; set; }

        // What the columns look like; the code changes captions, widths, hidden columns and value
        // lists after binding, and the columns are made again when this changes.
        private string Shape()
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();
            foreach (UltraGridColumn c in Band.Columns)
                sb.Append(c.Key).Append('|').Append(c.Hidden).Append('|').Append(c.Header.Caption).Append('|').Append(c.Header.VisiblePosition)
                  .Append('|').Append(c.Width).Append('|').Append(c.ValueList == null ? 0 : c.ValueList.GetHashCode()).Append('|').Append(c.Format)
                  .Append('|').Append(c.CellAppearanceIfSet == null ? "" : c.CellAppearanceIfSet.TextHAlign.ToString()).Append(';');
            return sb.ToString();
        }

        private void Setup()
        {
            UltraGridBand band = Band;
            shape = Shape();
            if (dgv.IsCurrentCellInEditMode) dgv.CancelEdit();
            dgv.RowCount = 0;
            dgv.Columns.Clear();
            columns.Clear();
            AllowAddNew add = band.AllowAddNewResolved;
            templateShown = add != AllowAddNew.Default && add != AllowAddNew.No;
            templateOnTop = add == AllowAddNew.TemplateOnTop || add == AllowAddNew.TemplateOnTopWithTabRepeat || add == AllowAddNew.FixedAddRowOnTop;
            dgv.RowHeadersVisible = band.RowSelectorsResolved;
            dgv.ColumnHeadersVisible = band.ColHeadersVisible;
            bool rowSelect = band.CellClickActionResolved == CellClickAction.RowSelect;
            dgv.SelectionMode = rowSelect ? DataGridViewSelectionMode.FullRowSelect : DataGridViewSelectionMode.RowHeaderSelect;
            dgv.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2;
            editOnClick = !rowSelect && band.CellClickActionResolved != CellClickAction.CellSelect;
            UltraGridLayout layout = grid.DisplayLayout;
            if (layout.AutoFitStyle == AutoFitStyle.ResizeAllColumns) dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
            Appearance back = layout.Find("Appearance");
            if (back != null && !back.BackColor.IsEmpty) dgv.BackgroundColor = back.BackColor;
            Appearance header = band.OverrideAppearance("HeaderAppearance");
            if (header != null)
            {
                dgv.EnableHeadersVisualStyles = false;
                header.ApplyTo(dgv.ColumnHeadersDefaultCellStyle, grid.Font);
            }
            Appearance cell = band.OverrideAppearance("CellAppearance");
            if (cell != null) cell.ApplyTo(dgv.DefaultCellStyle, grid.Font);
            Appearance row = band.OverrideAppearance("RowAppearance");
            if (row != null) row.ApplyTo(dgv.DefaultCellStyle, grid.Font);
            Appearance selected = band.OverrideAppearance("SelectedRowAppearance");
            if (selected != null && !selected.BackColor.IsEmpty)
            {
                dgv.DefaultCellStyle.SelectionBackColor = selected.BackColor;
                dgv.DefaultCellStyle.SelectionForeColor = selected.ForeColor.IsEmpty ? SystemColors.ControlText : selected.ForeColor;
            }
            foreach (UltraGridColumn c in band.Columns.Where(x => !x.Hidden && !x.IsChapter && !(band.OtherTable && !x.IsBound)).OrderBy(x => x.Header.VisiblePosition))
            {
                DataGridViewColumn dc = MakeColumn(c);
                columns.Add(c);
                dgv.Columns.Add(dc);
            }
        }

        private DataGridViewColumn MakeColumn(UltraGridColumn c)
        {
            DataGridViewColumn dc;
            if (c.Style == ColumnStyle.Button)
            {
                dc = new DataGridViewButtonColumn { Text = "...", UseColumnTextForButtonValue = true };
            }
            else if (c.ValueList != null)
            {
                DataGridViewComboBoxColumn combo = new DataGridViewComboBoxColumn
                {
                    DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing,
                    ValueType = typeof(string),
                };
                foreach (ValueListItem item in c.ValueList.ValueListItems) combo.Items.Add(item.DisplayText);
                dc = combo;
            }
            else if (c.DataType == typeof(bool))
            {
                dc = new DataGridViewCheckBoxColumn();
            }
            else
            {
                dc = new DataGridViewTextBoxColumn { ValueType = typeof(string) };
            }
            dc.Name = c.Key;
            dc.HeaderText = c.Header.Caption;
            dc.Width = Math.Max(c.Width, 20);
            dc.FillWeight = Math.Max(c.Width, 20);
            dc.SortMode = DataGridViewColumnSortMode.NotSortable;
            dc.ReadOnly = c.CellActivation != Activation.AllowEdit;
            Type t = Nullable.GetUnderlyingType(c.DataType) ?? c.DataType;
            if (t.IsPrimitive && t != typeof(bool) || t == typeof(decimal)) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            if (c.CellAppearanceIfSet != null) c.CellAppearanceIfSet.ApplyTo(dc.DefaultCellStyle, grid.Font);
            return dc;
        }

        // ---- model to screen ----

        internal void Show(RowsCollection shown)
        {
            if (syncing > 0) return;
            rows = shown;
            syncing++;
            try
            {
                if (Band != null && !dgv.IsCurrentCellInEditMode && Shape() != shape) Setup();
                ShowEditedValue();
                int count = rows == null || rows.Band == null || dgv.Columns.Count == 0 ? 0 : rows.Count + (templateShown ? 1 : 0);
                if (dgv.RowCount != count) dgv.RowCount = count;
                if (count > 0 && rows.Items.Exists(r => r.Selected))
                    for (int i = 0; i < count; i++)
                    {
                        UltraGridRow r = RowAt(i);
                        if (r != null && r.Selected && !dgv.Rows[i].Selected) dgv.Rows[i].Selected = true;
                    }
                dgv.Invalidate();
            }
            catch (InvalidOperationException) { }
            finally { syncing--; }
        }

        // The code may write the cell being edited (a date on entering it, a new row taking the place
        // of the template): the editor shows that value as long as the user typed nothing.
        private void ShowEditedValue()
        {
            if (editing == null || !dgv.IsCurrentCellInEditMode || dgv.IsCurrentCellDirty || dgv.EditingControl == null) return;
            UltraGridCell cell = EditedCell();
            string text = UltraGrid.FormatValue(cell.Column, cell.Value);
            if (dgv.EditingControl.Text == text) return;
            dgv.EditingControl.Text = text;
            editText = text;
        }

        // Puts the current cell where the grid's active cell is, and starts typing there when the
        // grid is in edit mode. Not while Mono ends an edit (the editor is still there): taking the
        // editor away hands the focus back to this grid, and an edit begun then would lose its editor
        // and leave the cell in edit mode for good.
        internal void ShowActive(bool focus)
        {
            if (rows == null || dgv.IsCurrentCellInEditMode || dgv.EditingControl != null) return;
            syncing++;
            try
            {
                UltraGridRow row = grid.ActiveRowInternal;
                int r = row == null ? -1 : ViewIndexOf(row);
                if (r < 0) return;
                UltraGridCell active = grid.ActiveCellInternal;
                int c = active != null ? columns.IndexOf(active.Column) : -1;
                if (c < 0) c = dgv.CurrentCell != null ? dgv.CurrentCell.ColumnIndex : 0;
                if (c >= dgv.ColumnCount || r >= dgv.RowCount) return;
                if (dgv.CurrentCell == null || dgv.CurrentCell.RowIndex != r || dgv.CurrentCell.ColumnIndex != c)
                    dgv.CurrentCell = dgv[c, r];
                UltraGridCell edit = grid.EditCellInternal;
                if (edit != null && edit == active && columns.IndexOf(edit.Column) == c)
                {
                    if (focus) dgv.Focus();
                    dgv.BeginEdit(true);
                }
            }
            catch (InvalidOperationException) { }
            finally { syncing--; }
        }

        internal void EndEdit()
        {
            if (!dgv.IsCurrentCellInEditMode) return;
            bool focused = dgv.ContainsFocus;
            try { dgv.EndEdit(); }
            catch (InvalidOperationException) { }
            if (focused && !dgv.ContainsFocus && grid.ContainsFocus) dgv.Focus();
        }

        // Enter on the fixed add-row: the row typed there is added, and the add-row takes the next one.
        private void EnterKey()
        {
            UltraGridCell added = editing != null && editing.Row.IsTemplateAddRow && Band.AllowAddNewResolved == AllowAddNew.FixedAddRowOnTop ? editing : null;
            EndEdit();
            if (added != null && grid.ActiveRowInternal != added.Row) grid.EditAddRow(added);
        }

        internal void CommitEdit()
        {
            if (!dgv.IsCurrentCellInEditMode || editing == null) return;
            try
            {
                object value = dgv.CurrentCell.EditedFormattedValue;
                if (value as string == editText) return;
                Push(EditedCell(), value);
                editText = value as string;
            }
            catch (InvalidOperationException) { }
        }

        internal UltraGridRow[] SelectedRows()
        {
            return dgv.SelectedRows.Cast<DataGridViewRow>().Select(r => RowAt(r.Index)).Where(r => r != null && !r.IsTemplateAddRow).ToArray();
        }

        private int TemplateIndex { get { return templateShown ? (templateOnTop ? 0 : rows.Count) : -1; } }

        private UltraGridRow RowAt(int index)
        {
            if (rows == null || rows.Band == null) return null;
            if (templateShown)
            {
                if (index == TemplateIndex) return rows.TemplateAddRow;
                if (templateOnTop) index--;
            }
            return index >= 0 && index < rows.Count ? rows[index] : null;
        }

        private int ViewIndexOf(UltraGridRow row)
        {
            if (row.IsTemplateAddRow) return row.ParentCollection == rows ? TemplateIndex : -1;
            if (row.ParentCollection != rows) return -1;
            int i = rows.IndexOf(row);
            return i < 0 ? -1 : templateShown && templateOnTop ? i + 1 : i;
        }

        private UltraGridCell CellAt(int row, int column)
        {
            UltraGridRow r = RowAt(row);
            return r == null || column < 0 || column >= columns.Count ? null : r.Cells[columns[column]];
        }

        // ---- screen to model ----

        private void OnCellValueNeeded(object sender, DataGridViewCellValueEventArgs e)
        {
            UltraGridCell cell = CellAt(e.RowIndex, e.ColumnIndex);
            if (cell == null) return;
            object value = cell.Value;
            if (dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) e.Value = value is bool && (bool)value;
            else e.Value = UltraGrid.FormatValue(cell.Column, value);
        }

        private void OnCellValuePushed(object sender, DataGridViewCellValueEventArgs e)
        {
            bool edited = editing != null && e.RowIndex == editRow && e.ColumnIndex == editColumn;
            // What the editor still shows unchanged is not the user's: the code may have written the
            // cell since the edit began.
            if (edited && e.Value as string == editText) return;
            UltraGridCell cell = edited ? EditedCell() : CellAt(e.RowIndex, e.ColumnIndex);
            if (cell != null) Push(cell, e.Value);
        }

        // The cell being edited: the grid's, when a new row took the place of the template row.
        private UltraGridCell EditedCell()
        {
            UltraGridCell cell = grid.EditCellInternal;
            return cell != null && cell.Column == editing.Column ? cell : editing;
        }

        private void Push(UltraGridCell cell, object value)
        {
            string text = value as string;
            if (cell.Column.ValueList != null && text != null)
            {
                ValueListItem item = cell.Column.ValueList.FindByText(text);
                if (item != null) value = item.DataValue;
            }
            if (text != null && UltraGrid.FormatValue(cell.Column, cell.Value) == text) return;
            try { cell.Value = value; }
            catch (Exception ex) { grid.RaiseCellDataError(cell, ex); }
        }

        private void OnCellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            UltraGridCell cell = CellAt(e.RowIndex, e.ColumnIndex);
            if (cell == null || !grid.CanEdit(cell))
            {
                e.Cancel = true;
                return;
            }
            UltraGridCell edit = grid.EditCellInternal;
            editing = edit != null && edit.Column == cell.Column && ViewIndexOf(edit.Row) == e.RowIndex ? edit : cell;
            editText = UltraGrid.FormatValue(editing.Column, editing.Value);
            editRow = e.RowIndex;
            editColumn = e.ColumnIndex;
            grid.BeginEditFromView(editing);
        }

        private void OnCellEndEdit(object sender, DataGridViewCellEventArgs e)
        {
            editing = null;
            editRow = editColumn = -1;
            grid.EndEditFromView();
            grid.QueueSync(false);
        }

        private void OnCurrentCellChanged(object sender, EventArgs e)
        {
            if (syncing > 0 || dgv.CurrentCell == null) return;
            UltraGridCell cell = CellAt(dgv.CurrentCell.RowIndex, dgv.CurrentCell.ColumnIndex);
            if (cell != null) grid.ActivateFromView(cell);
        }

        private void OnCellClick(object sender, DataGridViewCellEventArgs e)
        {
            if (e.RowIndex >= 0 && e.ColumnIndex >= 0 && dgv.Columns[e.ColumnIndex] is DataGridViewButtonColumn)
            {
                UltraGridCell cell = CellAt(e.RowIndex, e.ColumnIndex);
                if (cell == null) return;
                grid.ActivateFromView(cell);
                grid.RaiseClickCellButton(cell);
                return;
            }
            if (editOnClick && e.RowIndex >= 0 && e.ColumnIndex >= 0 && !dgv.IsCurrentCellInEditMode
                && dgv.CurrentCell != null && dgv.CurrentCell.RowIndex == e.RowIndex && dgv.CurrentCell.ColumnIndex == e.ColumnIndex)
                dgv.BeginEdit(true);
        }

        private void OnCellDoubleClick(object sender, DataGridViewCellEventArgs e)
        {
            UltraGridRow row = RowAt(e.RowIndex);
            if (row == null || row.IsTemplateAddRow) return;
            if (grid.ActiveRowInternal != row) grid.ActiveRow = row;
            grid.RaiseDoubleClickRow(row);
        }

        private void OnCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            if (!templateShown || rows == null || e.RowIndex != TemplateIndex) return;
            Appearance a = Band.OverrideAppearance("TemplateAddRowAppearance");
            e.CellStyle.BackColor = a != null && !a.BackColor.IsEmpty ? a.BackColor : Color.Ivory;
        }

        private void OnSelectionChanged(object sender, EventArgs e)
        {
            if (syncing > 0 || rows == null) return;
            syncing++;
            try
            {
                for (int i = 0; i < dgv.RowCount; i++)
                {
                    UltraGridRow r = RowAt(i);
                    if (r != null && !r.IsTemplateAddRow && r.Selected != dgv.Rows[i].Selected) r.Selected = dgv.Rows[i].Selected;
                }
            }
            finally { syncing--; }
        }

        private void OnKeyDown(object sender, KeyEventArgs e)
        {
            grid.RaiseKeyDown(e);
            if (!e.Handled && e.KeyCode == Keys.Delete && !dgv.IsCurrentCellInEditMode && Band != null)
            {
                grid.DeleteSelectedFromView(this);
                e.Handled = true;
            }
        }

        private void OnEditingKeyDown(object sender, KeyEventArgs e) { grid.RaiseKeyDown(e); }

        private void OnEditingControlShowing(object sender, DataGridViewEditingControlShowingEventArgs e)
        {
            // Mono shows no editing control for a combo cell of the add row.
            if (e.Control == null) return;
            e.Control.KeyDown -= OnEditingKeyDown;
            e.Control.KeyDown += OnEditingKeyDown;
        }

        // Disposing the DataGridView clears its selection and may paint it; the rows shown stop being
        // read first, as a new binding may have given their band another relation.
        public void Dispose()
        {
            rows = null;
            dgv.Dispose();
        }

        // The DataGridView of a band. Taking the focus makes its first cell current; that is not
        // a choice of the user, so it does not change the grid's active row.
        private sealed class ViewGrid : DataGridView
        {
            private readonly BandView view;

            internal ViewGrid(BandView view) { this.view = view; }

            protected override void OnEnter(EventArgs e)
            {
                view.syncing++;
                try { base.OnEnter(e); }
                finally { view.syncing--; }
                view.ShowActive(false);
            }

            // Under Mono, ending an edit hands the focus on to the next control when the editor
            // goes away; a key or a click on this grid keeps it here.
            // Enter ends the edit and stays on the cell, as the handlers of AfterExitEditMode
            // choose the next active cell themselves.
            protected override bool ProcessDialogKey(Keys keyData)
            {
                if (keyData == Keys.Enter && IsCurrentCellInEditMode)
                {
                    view.EnterKey();
                    return true;
                }
                bool focused = ContainsFocus;
                bool done = base.ProcessDialogKey(keyData);
                if (focused && !ContainsFocus && CanFocus) Focus();
                return done;
            }

            protected override bool ProcessDataGridViewKey(KeyEventArgs e)
            {
                if (e.KeyData == Keys.Enter && IsCurrentCellInEditMode)
                {
                    view.EnterKey();
                    return true;
                }
                bool focused = ContainsFocus;
                bool done = base.ProcessDataGridViewKey(e);
                if (focused && !ContainsFocus && CanFocus) Focus();
                return done;
            }

            protected override void OnMouseDown(MouseEventArgs e)
            {
                base.OnMouseDown(e);
                if (!ContainsFocus && CanFocus) Focus();
            }
        }
    }
}
