// Stand-in for the Infragistics WinForms controls, written for this program. This file: the row and
// cell model of the grid, kept over the bound data itself so that it works whether or not the grid
// is on screen. Band 0's rows are the rows of the bound view; a child band's rows are the child
// rows of their parent through the band's relation. A row added through the grid (AddNew, or a
// value written into the template add-row) stays outside the table until it can be added to it:
// after each value written to it, when another row becomes active, on UpdateData or CommitRow.
// Unbound columns keep their values in the row object.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>
    /// Rows, cells and child bands are objects that are made on first use and then cached, and they
    /// sit over the DataRows of the bound data. Items rebuilds a collection's list only when the
    /// grid's DataVersion has changed: it takes row objects from grid.RowFor, then appends the
    /// pending rows whose DataRow is still detached. AddNewRow makes such a row with the band's
    /// default values and the parent row's relation key values. A value written to the template row
    /// goes to the row that grid.MaterializeTemplate returns. A bound value written to a pending
    /// row is followed by grid.CommitPending. Reads fall back to the column's DefaultCellValue.
    /// </summary>
    public class RowsCollection : IEnumerable<UltraGridRow>
    {
        private readonly UltraGrid grid;
        private readonly UltraGridBand band;
        private readonly UltraGridRow parentRow;
        internal readonly List<UltraGridRow> Pending = new List<UltraGridRow>();
        private List<UltraGridRow> items;
        private int itemsVersion = -1;
        private UltraGridRow templateAddRow;

        internal RowsCollection(UltraGrid grid, UltraGridBand band, UltraGridRow parentRow)
        {
            this.grid = grid;
            this.band = band;
            this.parentRow = parentRow;
        }

        internal UltraGridBand Band { get { return band; } }
        internal UltraGridRow ParentRow { get { return parentRow; } }
        public int Count { get { return Items.Count; } }

        public UltraGridRow this[int index] { get { return Items[index]; } }

        // The row that stands for a new row: writing a value into one of its cells adds the row.
        public UltraGridRow TemplateAddRow
        {
            get
            {
                if (band == null) return null;
                return templateAddRow ?? (templateAddRow = new UltraGridRow(grid, this, null, true));
            }
        }

        internal int IndexOf(UltraGridRow row) { return Items.IndexOf(row); }

        internal UltraGrid Grid { get { return grid; } }

        internal List<UltraGridRow> Items
        {
            get
            {
                if (items != null && itemsVersion == grid.DataVersion) return items;
                List<UltraGridRow> list = new List<UltraGridRow>();
                foreach (DataRow dr in SourceRows()) list.Add(grid.RowFor(dr, this));
                Pending.RemoveAll(r => !r.IsPending || r.DataRow.RowState != DataRowState.Detached);
                foreach (UltraGridRow r in Pending)
                    if (!list.Contains(r)) list.Add(r);
                items = list;
                itemsVersion = grid.DataVersion;
                return list;
            }
        }

        private List<DataRow> SourceRows()
        {
            List<DataRow> list = new List<DataRow>();
            if (band == null) return list;
            if (parentRow == null)
            {
                DataView view = grid.RootView;
                if (view != null && view.Table == band.Table)
                    foreach (DataRowView drv in view) list.Add(drv.Row);
            }
            else if (band.Relation != null && parentRow.DataRow != null)
            {
                DataRowState state = parentRow.DataRow.RowState;
                if (state != DataRowState.Detached && state != DataRowState.Deleted)
                    list.AddRange(parentRow.DataRow.GetChildRows(band.Relation));
            }
            return list;
        }

        // A new row of this collection: the band's default values, the parent's key values, kept
        // outside the table until it is committed.
        internal UltraGridRow AddNewRow()
        {
            DataTable table = band == null ? null : band.Table;
            if (table == null) throw new InvalidOperationException("The grid has no data to add a row to.");
            if (parentRow != null) grid.CommitPending(parentRow, false);
            DataRow dr = table.NewRow();
            foreach (UltraGridColumn c in band.Columns)
            {
                if (!c.IsBound || c.DefaultCellValue == null) continue;
                try { dr[c.BoundColumn.ColumnName] = UltraGridRow.ToData(c.DefaultCellValue, dr.Table.Columns[c.BoundColumn.ColumnName]); }
                catch (Exception) { }
            }
            if (parentRow != null && band.Relation != null && parentRow.DataRow != null)
            {
                DataColumn[] parents = band.Relation.ParentColumns, children = band.Relation.ChildColumns;
                for (int i = 0; i < parents.Length; i++) dr[children[i]] = parentRow.DataRow[parents[i]];
            }
            UltraGridRow row = new UltraGridRow(grid, this, dr, false) { IsPending = true };
            grid.Register(dr, row);
            Pending.Add(row);
            grid.Touch();
            return row;
        }

        public IEnumerator<UltraGridRow> GetEnumerator() { return Items.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return Items.GetEnumerator(); }
    }

    public class UltraGridRow
    {
        private readonly UltraGrid grid;
        private readonly RowsCollection collection;
        private readonly DataRow dataRow;
        private readonly bool template;
        private readonly Dictionary<string, object> unbound = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        private CellsCollection cells;
        private ChildBandsCollection childBands;
        private bool selected;

        internal UltraGridRow(UltraGrid grid, RowsCollection collection, DataRow dataRow, bool template)
        {
            this.grid = grid;
            this.collection = collection;
            this.dataRow = dataRow;
            this.template = template;
        }

        internal bool IsPending { get; set; }
        internal DataRow DataRow { get { return dataRow; } }
        internal RowsCollection ParentCollection { get { return collection; } }
        internal UltraGrid Grid { get { return grid; } }

        public UltraGridBand Band { get { return collection.Band; } }
        public UltraGridRow ParentRow { get { return collection.ParentRow; } }
        public CellsCollection Cells { get { return cells ?? (cells = new CellsCollection(this)); } }
        public ChildBandsCollection ChildBands { get { return childBands ?? (childBands = new ChildBandsCollection(this)); } }
        public int Index { get { return template ? -1 : collection.IndexOf(this); } }
        public bool IsAddRow { get { return template || IsPending; } }
        public bool IsTemplateAddRow { get { return template; } }

        public bool Selected
        {
            get { return selected; }
            set
            {
                if (selected == value) return;
                selected = value;
                grid.QueueSync(false);
            }
        }


        // Deletes the row, after BeforeRowsDeleted and, unless that turns it off, a confirmation.
        public bool Delete() { return Delete(true); }

        public bool Delete(bool displayPrompt) { return grid.DeleteRows(new[] { this }, displayPrompt); }

        public object GetCellValue(UltraGridColumn column) { return GetValue(column); }

        // The DataRowView the row stands for in its bound view; null for the add row.
        public object ListObject
        {
            get
            {
                if (template || dataRow == null) return null;
                DataView view = ParentRow == null && grid.RootView != null ? grid.RootView : dataRow.Table.DefaultView;
                foreach (DataRowView drv in view) if (drv.Row == dataRow) return drv;
                return null;
            }
        }

        internal bool IsStale
        {
            get
            {
                if (template) return ParentRow != null && ParentRow.IsStale;
                DataRowState state = dataRow.RowState;
                if (state == DataRowState.Deleted) return true;
                // A detached row is still there while it is being added: by the grid, or by the
                // bound view (a BindingNavigator's new row).
                if (state == DataRowState.Detached && !IsPending && !collection.Items.Contains(this)) return true;
                return ParentRow != null && ParentRow.IsStale;
            }
        }

        internal object GetValue(UltraGridColumn column)
        {
            if (column.IsBound && !template)
            {
                DataColumn dc = dataRow.Table.Columns[column.BoundColumn.ColumnName];
                if (dc == null || dataRow.RowState == DataRowState.Deleted) return DBNull.Value;
                return dataRow[dc];
            }
            object value;
            if (!template && unbound.TryGetValue(column.Key, out value)) return value;
            if (column.DefaultCellValue != null) return column.DefaultCellValue;
            return column.IsBound ? DBNull.Value : null;
        }

        internal void SetValue(UltraGridColumn column, object value)
        {
            if (template)
            {
                grid.MaterializeTemplate(this).SetValue(column, value);
                return;
            }
            if (column.IsBound)
            {
                DataColumn dc = dataRow.Table.Columns[column.BoundColumn.ColumnName];
                dataRow[dc] = ToData(value, dc);
                if (IsPending) grid.CommitPending(this, false);
            }
            else
            {
                unbound[column.Key] = ToType(value, column.DataType);
            }
            grid.Touch();
        }

        // Null and an empty text become DBNull in a column that is not of text.
        internal static object ToData(object value, DataColumn dc)
        {
            if (value == null) return DBNull.Value;
            string s = value as string;
            if (s != null && s.Length == 0 && dc.DataType != typeof(string)) return DBNull.Value;
            return value;
        }

        internal static object ToType(object value, Type type)
        {
            if (value == null || value is DBNull || type == null || type == typeof(object) || type.IsInstanceOfType(value)) return value;
            string s = value as string;
            if (s != null && s.Length == 0) return null;
            try { return Convert.ChangeType(value, Nullable.GetUnderlyingType(type) ?? type, CultureInfo.CurrentCulture); }
            catch (Exception) { return value; }
        }
    }

    public class CellsCollection : IEnumerable<UltraGridCell>
    {
        private readonly UltraGridRow row;
        private readonly Dictionary<UltraGridColumn, UltraGridCell> cells = new Dictionary<UltraGridColumn, UltraGridCell>();

        internal CellsCollection(UltraGridRow row) { this.row = row; }

        public UltraGridCell this[string key] { get { return this[row.Band.Columns[key]]; } }

        internal UltraGridCell this[UltraGridColumn column]
        {
            get
            {
                UltraGridCell cell;
                if (!cells.TryGetValue(column, out cell)) cells[column] = cell = new UltraGridCell(row, column);
                return cell;
            }
        }

        public bool Exists(string key) { return row.Band.Columns.Exists(key); }

        public IEnumerator<UltraGridCell> GetEnumerator()
        {
            foreach (UltraGridColumn c in row.Band.Columns) yield return this[c];
        }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class UltraGridCell
    {
        private readonly UltraGridRow row;
        private readonly UltraGridColumn column;

        internal UltraGridCell(UltraGridRow row, UltraGridColumn column)
        {
            this.row = row;
            this.column = column;
        }

        public UltraGridRow Row { get { return row; } }
        public UltraGridColumn Column { get { return column; } }

        // DBNull for an empty bound cell; an unbound cell holds what was written to it.
        public object Value
        {
            get { return row.GetValue(column); }
            set { row.SetValue(column, value); }
        }

        internal string Text { get { return UltraGrid.FormatValue(column, Value); } }

        public void Activate() { row.Grid.ActiveCell = this; }
    }

    public class UltraGridChildBand
    {
        private readonly UltraGridRow parentRow;
        private readonly UltraGridBand band;
        private RowsCollection rows;

        internal UltraGridChildBand(UltraGridRow parentRow, UltraGridBand band)
        {
            this.parentRow = parentRow;
            this.band = band;
        }

        internal UltraGridBand Band { get { return band; } }
        public RowsCollection Rows { get { return rows ?? (rows = new RowsCollection(parentRow.Grid, band, parentRow)); } }
    }

    public class ChildBandsCollection : IEnumerable<UltraGridChildBand>
    {
        private readonly UltraGridRow row;
        private readonly Dictionary<UltraGridBand, UltraGridChildBand> made = new Dictionary<UltraGridBand, UltraGridChildBand>();

        internal ChildBandsCollection(UltraGridRow row) { this.row = row; }

        private List<UltraGridChildBand> List
        {
            get
            {
                List<UltraGridChildBand> list = new List<UltraGridChildBand>();
                UltraGridLayout layout = row.Band == null ? null : row.Band.Layout;
                if (layout == null) return list;
                foreach (UltraGridBand b in layout.Bands)
                    if (b.ParentBand == row.Band) list.Add(this[b]);
                return list;
            }
        }

        public UltraGridChildBand this[int index] { get { return List[index]; } }

        internal UltraGridChildBand this[UltraGridBand band]
        {
            get
            {
                UltraGridChildBand cb;
                if (!made.TryGetValue(band, out cb)) made[band] = cb = new UltraGridChildBand(row, band);
                return cb;
            }
        }

        public bool HasChildRows
        {
            get
            {
                if (row.IsTemplateAddRow) return false;
                foreach (UltraGridChildBand cb in List)
                    if (cb.Rows.Count > 0) return true;
                return false;
            }
        }

        public IEnumerator<UltraGridChildBand> GetEnumerator() { return List.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }
}
