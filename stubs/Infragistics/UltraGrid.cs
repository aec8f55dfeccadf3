// Stand-in for the Infragistics WinForms controls, written for this program. This file: UltraGrid,
// the data grid. It binds to a DataTable, a DataView, a DataSet with DataMember, a BindingSource
// (over any of these) or an UltraDataSource, keeps the active row and cell and the edit state, and
// raises the events the forms handle. On screen it is one DataGridView for band 0 and, below it, one
// for the child rows of the active row (see GridView.cs).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.UltraWinDataSource;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraGrid : UserControl, ISupportInitialize, ILayoutOwner
    {
        private readonly UltraGridLayout layout;
        private readonly Dictionary<DataRow, UltraGridRow> rowMap = new Dictionary<DataRow, UltraGridRow>();
        private readonly List<DataTable> hookedTables = new List<DataTable>();
        private readonly List<BandView> views = new List<BandView>();
        private readonly Label caption = new Label { Dock = DockStyle.Top, Height = 20, TextAlign = ContentAlignment.MiddleLeft };
        private object dataSource;
        private string dataMember = "";
        private bool initializing, bindPending, syncQueued, syncFocus, exiting;
        private DataView rootView;
        private BindingSource boundSource;
        private RowsCollection rows;
        private UltraGridRow activeRow;
        private UltraGridCell activeCell, editCell;

        public UltraGrid()
        {
            layout = new UltraGridLayout(this);
            rows = new RowsCollection(this, null, null);
            RebuildViews();
        }

        public event EventHandler AfterEnterEditMode;
        public event EventHandler AfterExitEditMode;
        public event EventHandler<BeforeRowsDeletedEventArgs> BeforeRowsDeleted;
        public event EventHandler<CellEventArgs> ClickCellButton;
        public event EventHandler<CellDataErrorEventArgs> CellDataError;
        public event EventHandler<DoubleClickRowEventArgs> DoubleClickRow;
        public event EventHandler<InitializeLayoutEventArgs> InitializeLayout;
        public event EventHandler<RowEventArgs> AfterRowExpanded;
        public event EventHandler<CancelablePrintPreviewEventArgs> InitializePrintPreview;
        public event EventHandler<ErrorEventArgs> Error;

        public UltraGridLayout DisplayLayout { get { return layout; } }
        /// <summary>
        /// UpdateMode, UseFlatMode and UseOsThemes are only stored. In this stub a new row goes
        /// into its table when another row becomes active, or on UpdateData and CommitRow, whatever
        /// UpdateMode says. In Infragistics, UpdateMode picks when changes are written to the data
        /// source, and the other two change how the grid is drawn.
        /// </summary>
        public UpdateMode UpdateMode { get; set; }
        public DefaultableBoolean UseFlatMode { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }

        public object DataSource
        {
            get { return dataSource; }
            set
            {
                dataSource = value;
                Bind();
            }
        }

        public string DataMember
        {
            get { return dataMember; }
            set
            {
                dataMember = value ?? "";
                Bind();
            }
        }

        public RowsCollection Rows { get { return rows; } }

        public UltraGridRow ActiveRow
        {
            get
            {
                CheckActive();
                return activeRow;
            }
            set { SetActive(value, activeCell != null && activeCell.Row == value ? activeCell : null); }
        }

        public UltraGridCell ActiveCell
        {
            get
            {
                CheckActive();
                return activeCell;
            }
            set { SetActive(value == null ? activeRow : value.Row, value); }
        }

        internal int DataVersion { get; private set; }
        internal DataView RootView { get { return rootView; } }
        internal UltraGridRow ActiveRowInternal { get { return activeRow; } }
        internal UltraGridCell ActiveCellInternal { get { return activeCell; } }
        internal UltraGridCell EditCellInternal { get { return editCell; } }

        public bool PerformAction(UltraGridAction action)
        {
            // Only EnterEditMode, ExitEditMode and CommitRow do anything here; every other action
            // returns false with no effect, unlike Infragistics, which carries out the rest of
            // UltraGridAction, such as moving between rows and cells.
            switch (action)
            {
                case UltraGridAction.EnterEditMode:
                    return EnterEdit();
                case UltraGridAction.ExitEditMode:
                    ExitEdit();
                    return true;
                case UltraGridAction.CommitRow:
                    ExitEdit();
                    return activeRow == null || CommitPending(activeRow, true);
            }
            return false;
        }

        // Writes what is being typed into its cell and adds to their tables the rows added here.
        public void UpdateData()
        {
            foreach (BandView v in views) v.CommitEdit();
            foreach (UltraGridRow r in rowMap.Values.Where(x => x.IsPending).ToList()) CommitPending(r, true);
        }

        public void PrintPreview(RowPropertyCategories categories)
        {
            UpdateData();
            using (UltraGridPrintDocument document = new UltraGridPrintDocument { Grid = this })
            {
                CancelablePrintPreviewEventArgs e = new CancelablePrintPreviewEventArgs(document);
                if (InitializePrintPreview != null) InitializePrintPreview(this, e);
                if (e.Cancel) return;
                using (Printing.UltraPrintPreviewDialog dialog = new Printing.UltraPrintPreviewDialog { Document = document })
                    dialog.ShowDialog(FindForm());
            }
        }

        public void BeginInit() { initializing = true; }

        public void EndInit()
        {
            initializing = false;
            if (bindPending) Bind();
        }

        void ILayoutOwner.LayoutChanged() { Bind(); }

        // ---- binding ----

        private void Bind()
        {
            if (initializing)
            {
                bindPending = true;
                return;
            }
            bindPending = false;
            Unhook();
            rowMap.Clear();
            activeRow = null;
            activeCell = editCell = null;
            DataVersion++;
            boundSource = dataSource as BindingSource;
            rootView = Resolve(dataSource, dataMember);
            layout.Bind(rootView == null ? null : rootView.Table);
            rows = new RowsCollection(this, layout.Bands.Count > 0 ? layout.Bands[0] : null, null);
            Hook();
            if (dataSource != null && InitializeLayout != null) InitializeLayout(this, new InitializeLayoutEventArgs(layout));
            RebuildViews();
        }

        private DataView Resolve(object source, string member)
        {
            BindingSource bs = source as BindingSource;
            if (bs != null)
            {
                DataView list = null;
                try { list = bs.List as DataView; }
                catch (Exception) { }
                if (list != null && string.IsNullOrEmpty(member)) return list;
                DataView inner = Resolve(bs.DataSource, bs.DataMember);
                if (inner == null) return null;
                return string.IsNullOrEmpty(member) ? inner : FromDataSet(inner.Table.DataSet, member) ?? inner;
            }
            DataView view = source as DataView;
            if (view != null) return string.IsNullOrEmpty(member) ? view : FromDataSet(view.Table.DataSet, member) ?? view;
            DataTable table = source as DataTable;
            if (table != null) return string.IsNullOrEmpty(member) ? table.DefaultView : FromDataSet(table.DataSet, member) ?? table.DefaultView;
            UltraDataSource uds = source as UltraDataSource;
            if (uds != null) return uds.Table.DefaultView;
            Type type = source as Type;
            if (type != null && typeof(DataSet).IsAssignableFrom(type))
            {
                try { source = Activator.CreateInstance(type); }
                catch (Exception) { return null; }
            }
            DataSet ds = source as DataSet;
            if (ds == null || ds.Tables.Count == 0) return null;
            if (!string.IsNullOrEmpty(member)) return FromDataSet(ds, member);
            // A data set with no member shows the table the designer's band 0 is named after.
            UltraGridBand first = layout.BandsSerializer.List.Find(b => b.ParentIndex < 0);
            if (first != null && first.DesignKey.Length > 0 && ds.Tables.Contains(first.DesignKey)) return ds.Tables[first.DesignKey].DefaultView;
            return ds.Tables[0].DefaultView;
        }

        private static DataView FromDataSet(DataSet ds, string member)
        {
            if (ds == null) return null;
            // Only the last name of a dotted member is used, so "Table.Relation" gives every row
            // of the child table. Infragistics binds through the form's BindingContext, where such
            // a member gives only the children of the current parent row.
            string last = member.Split('.').Last();
            if (ds.Tables.Contains(last)) return ds.Tables[last].DefaultView;
            if (ds.Relations.Contains(last)) return ds.Relations[last].ChildTable.DefaultView;
            return null;
        }

        private void Hook()
        {
            if (rootView != null) rootView.ListChanged += OnListChanged;
            foreach (UltraGridBand b in layout.Bands)
            {
                if (b.Table == null || hookedTables.Contains(b.Table)) continue;
                hookedTables.Add(b.Table);
                b.Table.RowChanged += OnRowChanged;
                b.Table.RowDeleted += OnRowChanged;
                b.Table.TableCleared += OnTableCleared;
            }
            if (boundSource != null)
            {
                boundSource.DataSourceChanged += OnSourceChanged;
                boundSource.DataMemberChanged += OnSourceChanged;
            }
        }

        private void Unhook()
        {
            if (rootView != null) rootView.ListChanged -= OnListChanged;
            foreach (DataTable t in hookedTables)
            {
                t.RowChanged -= OnRowChanged;
                t.RowDeleted -= OnRowChanged;
                t.TableCleared -= OnTableCleared;
            }
            hookedTables.Clear();
            if (boundSource != null)
            {
                boundSource.DataSourceChanged -= OnSourceChanged;
                boundSource.DataMemberChanged -= OnSourceChanged;
            }
        }

        private void OnSourceChanged(object sender, EventArgs e) { Bind(); }

        private void OnListChanged(object sender, ListChangedEventArgs e) { Touch(); }

        private void OnRowChanged(object sender, DataRowChangeEventArgs e) { Touch(); }

        private void OnTableCleared(object sender, DataTableClearEventArgs e) { Touch(); }

        // The data changed: row lists are read again, and rows no longer there stop being active.
        internal void Touch()
        {
            DataVersion++;
            CheckActive();
            QueueSync(false);
        }

        private void CheckActive()
        {
            if (editCell != null && editCell.Row.IsStale) editCell = null;
            if (activeRow != null && activeRow.IsStale)
            {
                activeRow = null;
                activeCell = null;
            }
        }

        internal UltraGridRow RowFor(DataRow dr, RowsCollection collection)
        {
            UltraGridRow row;
            if (!rowMap.TryGetValue(dr, out row) || row.ParentCollection != collection)
                rowMap[dr] = row = new UltraGridRow(this, collection, dr, false);
            return row;
        }

        internal void Register(DataRow dr, UltraGridRow row) { rowMap[dr] = row; }

        // ---- active row and cell, edit mode ----

        private void SetActive(UltraGridRow row, UltraGridCell cell)
        {
            CheckActive();
            if (row == activeRow && cell == activeCell) return;
            if (editCell != null && editCell != cell) ExitEdit();
            // A handler of AfterExitEditMode may have gone into edit mode again elsewhere; the cell
            // asked for here wins, and that edit ends without events.
            if (editCell != null && editCell != cell) editCell = null;
            UltraGridRow old = activeRow;
            if (old != null && old != row && old.IsPending) CommitPending(old, false);
            activeRow = row;
            activeCell = cell;
            if (row != null && row.ParentRow == null && !row.IsTemplateAddRow && boundSource != null && rootView != null)
            {
                int i = boundSource.IndexOf(FindRowView(row.DataRow));
                if (i >= 0 && boundSource.Position != i) boundSource.Position = i;
            }
            QueueSync(false);
        }

        private DataRowView FindRowView(DataRow dr)
        {
            foreach (DataRowView drv in rootView)
                if (drv.Row == dr) return drv;
            return null;
        }

        internal bool CanEdit(UltraGridCell cell)
        {
            UltraGridColumn c = cell.Column;
            if (c.CellActivation != Activation.AllowEdit || c.Style == ColumnStyle.Button) return false;
            if (cell.Row.IsAddRow) return true;
            if (c.Band != null && !c.Band.AllowUpdateResolved) return false;
            return !(c.IsBound && c.BoundColumn.ReadOnly);
        }

        private bool EnterEdit()
        {
            UltraGridCell cell = ActiveCell;
            if (cell == null) return false;
            if (editCell == cell) return true;
            if (editCell != null) ExitEdit();
            // The handler of AfterExitEditMode may have moved the active cell or gone into edit mode.
            if (editCell != null || cell != activeCell) return editCell != null;
            if (!CanEdit(cell)) return false;
            editCell = cell;
            QueueSync(true);
            if (AfterEnterEditMode != null) AfterEnterEditMode(this, EventArgs.Empty);
            return true;
        }

        // Leaves edit mode: what is typed goes into the cell first, then AfterExitEditMode is raised
        // with the edited cell still the active cell.
        private void ExitEdit()
        {
            if (editCell == null || exiting) return;
            exiting = true;
            try
            {
                foreach (BandView v in views) v.EndEdit();
                editCell = null;
            }
            finally
            {
                exiting = false;
            }
            if (AfterExitEditMode != null) AfterExitEditMode(this, EventArgs.Empty);
        }

        internal void BeginEditFromView(UltraGridCell cell)
        {
            if (editCell == cell) return;
            SetActive(cell.Row, cell);
            editCell = cell;
            if (AfterEnterEditMode != null) AfterEnterEditMode(this, EventArgs.Empty);
        }

        internal void EndEditFromView() { ExitEdit(); }

        // The edit a handler of AfterExitEditMode began on the row just added ends without events.
        internal void EditAddRow(UltraGridCell cell)
        {
            editCell = null;
            SetActive(cell.Row, cell);
            EnterEdit();
        }

        internal void ActivateFromView(UltraGridCell cell)
        {
            if (cell != activeCell) SetActive(cell.Row, cell);
        }

        // ---- adding and deleting rows ----

        internal UltraGridRow AddNewRow(UltraGridBand band)
        {
            RowsCollection target;
            if (band.ParentBand == null)
            {
                target = rows;
            }
            else
            {
                UltraGridRow parent = ActiveRow;
                while (parent != null && parent.Band != band.ParentBand) parent = parent.ParentRow;
                if (parent == null || parent.IsTemplateAddRow)
                    throw new InvalidOperationException("There is no active row of band '" + band.ParentBand.Key + "' to add a row of band '" + band.Key + "' to.");
                target = parent.ChildBands[band].Rows;
            }
            ExitEdit();
            UltraGridRow row = target.AddNewRow();
            SetActive(row, null);
            return row;
        }

        internal UltraGridRow MaterializeTemplate(UltraGridRow template)
        {
            UltraGridRow row = template.ParentCollection.AddNewRow();
            if (activeRow == template)
            {
                activeRow = row;
                if (activeCell != null && activeCell.Row == template) activeCell = row.Cells[activeCell.Column];
            }
            if (editCell != null && editCell.Row == template) editCell = row.Cells[editCell.Column];
            QueueSync(false);
            return row;
        }

        internal bool CommitPending(UltraGridRow row, bool raiseError)
        {
            if (!row.IsPending) return true;
            if (row.DataRow.RowState != DataRowState.Detached)
            {
                row.IsPending = false;
                return true;
            }
            if (row.ParentRow != null && !CommitPending(row.ParentRow, raiseError)) return false;
            try
            {
                row.DataRow.Table.Rows.Add(row.DataRow);
                row.IsPending = false;
                row.ParentCollection.Pending.Remove(row);
                Touch();
                return true;
            }
            catch (Exception ex)
            {
                if (raiseError) RaiseError(ex);
                return false;
            }
        }

        internal bool DeleteRows(UltraGridRow[] list, bool displayPrompt)
        {
            list = list.Where(r => r != null && !r.IsTemplateAddRow && !r.IsStale).ToArray();
            if (list.Length == 0) return false;
            BeforeRowsDeletedEventArgs e = new BeforeRowsDeletedEventArgs(list, displayPrompt);
            if (BeforeRowsDeleted != null) BeforeRowsDeleted(this, e);
            if (e.Cancel) return false;
            if (e.DisplayPromptMsg)
            {
                string text = list.Length == 1 ? "Se va a eliminar la fila seleccionada. ¿Desea continuar?"
                    : "Se van a eliminar " + list.Length + " filas. ¿Desea continuar?";
                if (MessageBox.Show(FindForm(), text, "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) != DialogResult.Yes)
                    return false;
            }
            foreach (UltraGridRow r in list)
            {
                if (editCell != null && IsWithin(editCell.Row, r)) editCell = null;
                if (activeRow != null && IsWithin(activeRow, r))
                {
                    activeRow = null;
                    activeCell = null;
                }
                r.Selected = false;
                if (r.IsPending)
                {
                    r.IsPending = false;
                    r.ParentCollection.Pending.Remove(r);
                }
                else if (r.DataRow.RowState == DataRowState.Detached)
                {
                    DataRowView drv = rootView == null ? null : FindRowView(r.DataRow);
                    if (drv != null) drv.Delete();
                }
                else if (r.DataRow.RowState != DataRowState.Deleted)
                {
                    r.DataRow.Delete();
                }
            }
            Touch();
            return true;
        }

        private static bool IsWithin(UltraGridRow row, UltraGridRow ancestor)
        {
            for (UltraGridRow r = row; r != null; r = r.ParentRow)
                if (r == ancestor) return true;
            return false;
        }

        // ---- events raised from the rows and the views ----

        internal void RaiseAfterRowExpanded(UltraGridRow row)
        {
            if (AfterRowExpanded != null) AfterRowExpanded(this, new RowEventArgs(row));
        }

        internal void RaiseClickCellButton(UltraGridCell cell)
        {
            if (ClickCellButton != null) ClickCellButton(this, new CellEventArgs(cell));
        }

        internal void RaiseDoubleClickRow(UltraGridRow row)
        {
            if (DoubleClickRow != null) DoubleClickRow(this, new DoubleClickRowEventArgs(row));
        }

        internal void RaiseCellDataError(UltraGridCell cell, Exception ex)
        {
            if (CellDataError != null) CellDataError(this, new CellDataErrorEventArgs(cell, ex));
            RaiseError(ex);
        }

        private void RaiseError(Exception ex)
        {
            if (Error != null) Error(this, new ErrorEventArgs(ex.Message, ex));
        }

        internal void RaiseKeyDown(KeyEventArgs e) { OnKeyDown(e); }

        internal void DeleteSelectedFromView(BandView view)
        {
            if (!view.Band.AllowDeleteResolved) return;
            UltraGridRow[] selected = view.SelectedRows();
            if (selected.Length == 0 && activeRow != null && activeRow.Band == view.Band) selected = new[] { activeRow };
            DeleteRows(selected, true);
        }

        // ---- the views ----

        private void RebuildViews()
        {
            SuspendLayout();
            foreach (BandView v in views) v.Dispose();
            Controls.Clear();
            views.Clear();
            // Infragistics draws child rows nested and indented under their expandable parent
            // rows. This stub gives each band its own DataGridView, stacked below band 0's, and
            // follows only the first child band of each band, so a second child band of the same
            // parent gets no view.
            UltraGridBand band = layout.Bands.Count > 0 ? layout.Bands[0] : null;
            while (true)
            {
                views.Add(new BandView(this, band, views.Count));
                if (band == null) break;
                UltraGridBand parent = band;
                band = layout.Bands.FirstOrDefault(b => b.ParentBand == parent);
                if (band == null) break;
            }
            views[0].Dgv.Dock = DockStyle.Fill;
            Controls.Add(views[0].Dgv);
            ShowCaption();
            for (int i = 1; i < views.Count; i++)
            {
                views[i].Dgv.Dock = DockStyle.Bottom;
                views[i].Dgv.Height = Math.Max(80, Height * 2 / 5);
                Controls.Add(new Splitter { Dock = DockStyle.Bottom, Height = 4 });
                Controls.Add(views[i].Dgv);
            }
            ResumeLayout();
            QueueSync(false);
        }

        // The grid's Text as a caption above the rows, unless the layout hides it.
        private void ShowCaption()
        {
            caption.Text = Text;
            caption.Visible = !string.IsNullOrEmpty(Text) && layout.CaptionVisible != DefaultableBoolean.False;
            Appearance a = layout.Find("CaptionAppearance");
            if (a != null) a.ApplyTo(caption, Font);
            if (!Controls.Contains(caption)) Controls.Add(caption);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            ShowCaption();
        }

        internal void QueueSync(bool focus)
        {
            syncFocus |= focus;
            if (syncQueued || !IsHandleCreated || IsDisposed) return;
            syncQueued = true;
            BeginInvoke(new Action(SyncViews));
        }

        private void SyncViews()
        {
            syncQueued = false;
            bool focus = syncFocus && Visible;
            syncFocus = false;
            if (IsDisposed) return;
            CheckActive();
            views[0].Show(rows);
            for (int i = 1; i < views.Count; i++)
            {
                UltraGridRow parent = activeRow;
                while (parent != null && parent.Band != views[i].Band.ParentBand) parent = parent.ParentRow;
                if (parent == null && views[i].ShownParent != null && !views[i].ShownParent.IsStale
                    && (activeRow == null || activeRow.Band.Index < views[i].Band.ParentBand.Index))
                    parent = views[i].ShownParent;
                // AfterRowExpanded is raised here when the children of a new parent come into the
                // lower view, not when a user expands a row, as in Infragistics.
                if (parent != null && parent != views[i].ShownParent && !parent.IsTemplateAddRow) RaiseAfterRowExpanded(parent);
                views[i].ShownParent = parent;
                views[i].Show(parent == null || parent.IsTemplateAddRow ? null : parent.ChildBands[views[i].Band].Rows);
            }
            foreach (BandView v in views) v.ShowActive(focus);
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            QueueSync(false);
        }

        protected override void OnLeave(EventArgs e)
        {
            ExitEdit();
            base.OnLeave(e);
        }

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            BandView v = views.FirstOrDefault(x => activeRow != null && x.Band == activeRow.Band) ?? views[0];
            v.Dgv.Focus();
        }

        // The text a cell shows: the value list's text, the column's format, a date without a
        // midnight time.
        internal static string FormatValue(UltraGridColumn column, object value)
        {
            if (value == null || value is DBNull) return "";
            if (column.ValueList != null)
            {
                ValueListItem item = column.ValueList.FindByDataValue(value);
                if (item != null) return item.DisplayText;
            }
            IFormattable f = value as IFormattable;
            if (f != null && !string.IsNullOrEmpty(column.Format))
            {
                try { return f.ToString(column.Format, CultureInfo.CurrentCulture); }
                catch (FormatException) { }
            }
            if (value is DateTime)
            {
                DateTime d = (DateTime)value;
                return d.ToString(d.TimeOfDay == TimeSpan.Zero ? "d" : "g", CultureInfo.CurrentCulture);
            }
            if (f != null && (column.Style == ColumnStyle.Currency || column.Style == ColumnStyle.CurrencyPositive)
                && (value is decimal || value is double || value is float))
                return f.ToString("N2", CultureInfo.CurrentCulture);
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Unhook();
            base.Dispose(disposing);
        }
    }
}
