// Stand-in for the Infragistics WinForms controls, written for this program. This file: the layout
// of a grid (bands, columns, headers, overrides) as the designers build it. The designer's bands
// (added through BandsSerializer) are matched to the bound data when a data source is set: band 0
// to the table, child bands to the table's relations by name, columns to table columns by key
// (case-insensitive). Designer columns that no table holds stay as unbound columns (unless band 0 is
// named after another table and shares no column with the bound one); table columns
// that the designer left out are added after the designer's ones.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Runtime.CompilerServices;

namespace Infragistics.Win.UltraWinGrid
{
    // Holds the Appearance-typed settings of an owner; reading one that was never set creates it,
    // as the callers write through such getters (Columns("x").CellAppearance.TextHAlign = ...).
    public abstract class AppearanceHolder
    {
        private readonly Dictionary<string, Appearance> appearances = new Dictionary<string, Appearance>();

        protected Appearance GetAppearance([CallerMemberName] string name = null)
        {
            Appearance a;
            if (!appearances.TryGetValue(name, out a)) appearances[name] = a = new Appearance();
            return a;
        }

        protected void SetAppearance(Appearance value, [CallerMemberName] string name = null)
        {
            appearances[name] = value;
        }

        internal Appearance Find(string name)
        {
            Appearance a;
            return appearances.TryGetValue(name, out a) ? a : null;
        }
    }

    public class UltraGridOverride : AppearanceHolder
    {
        public Appearance ActiveCellAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance ActiveRowAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance CardAreaAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance CellAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance GroupByRowAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance HeaderAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance RowAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance RowSelectorAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance RowSelectorHeaderAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance SelectedRowAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance TemplateAddRowAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }

        public AllowAddNew AllowAddNew { get; set; }
        public DefaultableBoolean AllowDelete { get; set; }
        public DefaultableBoolean AllowGroupBy { get; set; }
        public DefaultableBoolean AllowUpdate { get; set; }
        public UIElementBorderStyle BorderStyleCell { get; set; }
        public UIElementBorderStyle BorderStyleRow { get; set; }
        public UIElementBorderStyle BorderStyleRowSelector { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public int CellPadding { get; set; }
        public HeaderClickAction HeaderClickAction { get; set; }
        public HeaderStyle HeaderStyle { get; set; }
        public RowSelectorHeaderStyle RowSelectorHeaderStyle { get; set; }
        public RowSelectorNumberStyle RowSelectorNumberStyle { get; set; }
        public HeaderStyle RowSelectorStyle { get; set; }
        public int RowSelectorWidth { get; set; }
        public DefaultableBoolean RowSelectors { get; set; }
        public RowSizing RowSizing { get; set; }
        public RowSizingArea RowSizingArea { get; set; }
        public int RowSpacingBefore { get; set; }
        public SelectType SelectTypeCell { get; set; }
        public SelectType SelectTypeCol { get; set; }
        public SelectType SelectTypeGroupByRow { get; set; }
        public SelectType SelectTypeRow { get; set; }
        public SummaryDisplayAreas SummaryDisplayArea { get; set; }
        public DefaultableBoolean SummaryFooterCaptionVisible { get; set; }
    }

    public class GroupByBox
    {
        private Appearance appearance, bandLabelAppearance, promptAppearance;

        public Appearance Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value; } }
        public Appearance BandLabelAppearance { get { return bandLabelAppearance ?? (bandLabelAppearance = new Appearance()); } set { bandLabelAppearance = value; } }
        public Appearance PromptAppearance { get { return promptAppearance ?? (promptAppearance = new Appearance()); } set { promptAppearance = value; } }
        public UIElementBorderStyle BorderStyle { get; set; }
        public bool Hidden { get; set; }
        public string Prompt { get; set; }
    }

    // The control a layout belongs to: told when the designer adds bands, so it can bind again.
    internal interface ILayoutOwner
    {
        void LayoutChanged();
    }

    public class UltraGridLayout : AppearanceHolder
    {
        private readonly BandsCollection bands = new BandsCollection();
        private readonly BandsSerializer serializer;
        private readonly Dictionary<string, UltraGridBand> autoBands = new Dictionary<string, UltraGridBand>(StringComparer.OrdinalIgnoreCase);
        private readonly UltraGridOverride over = new UltraGridOverride();
        private readonly GroupByBox groupByBox = new GroupByBox();
        private readonly ILayoutOwner owner;

        internal UltraGridLayout(ILayoutOwner owner)
        {
            this.owner = owner;
            serializer = new BandsSerializer(this);
        }

        internal UltraGrid Grid { get { return owner as UltraGrid; } }

        public Appearance Appearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public Appearance CaptionAppearance { get { return GetAppearance(); } set { SetAppearance(value); } }
        public AutoFitStyle AutoFitStyle { get; set; }
        public BandsCollection Bands { get { return bands; } }
        public BandsSerializer BandsSerializer { get { return serializer; } }
        public UIElementBorderStyle BorderStyle { get; set; }
        public UIElementBorderStyle BorderStyleCaption { get; set; }
        public DefaultableBoolean CaptionVisible { get; set; }
        public GroupByBox GroupByBox { get { return groupByBox; } }
        public int InterBandSpacing { get; set; }
        public int MaxColScrollRegions { get; set; }
        public int MaxRowScrollRegions { get; set; }
        public UltraGridOverride Override { get { return over; } }
        public Color RowConnectorColor { get; set; }
        public RowConnectorStyle RowConnectorStyle { get; set; }
        public ScrollBounds ScrollBounds { get; set; }
        public ScrollStyle ScrollStyle { get; set; }
        public ViewStyle ViewStyle { get; set; }
        public ViewStyleBand ViewStyleBand { get; set; }

        internal void SerializerChanged()
        {
            if (bands.Count == 0 || bands.List.TrueForAll(b => b.Table == null)) Bind(null);
            if (owner != null) owner.LayoutChanged();
        }

        // Rebuilds the live bands for a table (null: the designer's bands alone, with no data).
        internal void Bind(DataTable table)
        {
            List<UltraGridBand> designed = serializer.List;
            bands.List.Clear();
            int rootIndex = designed.FindIndex(b => b.ParentIndex < 0);
            // A designer band named after another table, with none of this table's columns: its columns are not shown.
            if (rootIndex >= 0) designed[rootIndex].OtherTable = table != null && designed[rootIndex].DesignKey.Length > 0
                && !string.Equals(designed[rootIndex].DesignKey, table.TableName, StringComparison.OrdinalIgnoreCase)
                && !designed[rootIndex].Columns.Any(c => !c.FromData && table.Columns.Contains(c.Key));
            UltraGridBand root = rootIndex >= 0 ? designed[rootIndex] : table != null ? AutoBand(table.TableName) : null;
            if (root != null) AddBand(root, null, table, null, rootIndex);
        }

        private void AddBand(UltraGridBand band, UltraGridBand parent, DataTable table, DataRelation relation, int designIndex)
        {
            band.Attach(this, parent, bands.Count, table, relation);
            bands.List.Add(band);
            List<UltraGridBand> designed = serializer.List;
            if (table == null)
            {
                if (designIndex < 0) return;
                for (int i = 0; i < designed.Count; i++)
                    if (designed[i].ParentIndex == designIndex && !bands.List.Contains(designed[i]))
                        AddBand(designed[i], band, null, null, i);
                return;
            }
            foreach (DataRelation rel in table.ChildRelations)
            {
                if (bands.List.Exists(b => b.Table == rel.ChildTable)) continue;
                int index = designIndex < 0 ? -1 : designed.FindIndex(b => b.ParentIndex == designIndex
                    && string.Equals(b.DesignKey, rel.RelationName, StringComparison.OrdinalIgnoreCase));
                UltraGridBand child = index >= 0 ? designed[index] : AutoBand(rel.RelationName);
                if (bands.List.Contains(child)) continue;
                AddBand(child, band, rel.ChildTable, rel, index);
            }
        }

        private UltraGridBand AutoBand(string key)
        {
            UltraGridBand band;
            if (!autoBands.TryGetValue(key, out band)) autoBands[key] = band = new UltraGridBand(key, -1);
            return band;
        }
    }

    public class BandsSerializer
    {
        private readonly UltraGridLayout layout;
        internal readonly List<UltraGridBand> List = new List<UltraGridBand>();

        internal BandsSerializer(UltraGridLayout layout) { this.layout = layout; }

        public void Add(UltraGridBand band)
        {
            List.Add(band);
            layout.SerializerChanged();
        }
    }

    public class BandsCollection : IEnumerable<UltraGridBand>
    {
        internal readonly List<UltraGridBand> List = new List<UltraGridBand>();

        public int Count { get { return List.Count; } }

        public UltraGridBand this[int index] { get { return List[index]; } }

        public UltraGridBand this[string key]
        {
            get
            {
                UltraGridBand band = List.Find(b => string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase));
                if (band == null) throw new ArgumentException("No band with key '" + key + "'.", "key");
                return band;
            }
        }

        internal bool Exists(string key) { return List.Exists(b => string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase)); }

        public IEnumerator<UltraGridBand> GetEnumerator() { return List.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class BandHeader
    {
        private Appearance appearance;

        public string Caption { get; set; }
        public Appearance Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value; } }
    }

    public class UltraGridBand
    {
        private readonly string key;
        private readonly ColumnsCollection columns;
        private readonly UltraGridOverride over = new UltraGridOverride();
        private readonly BandHeader header = new BandHeader();

        public UltraGridBand(string key, int parentIndex)
        {
            this.key = key ?? "";
            ParentIndex = parentIndex;
            columns = new ColumnsCollection(this);
            ColHeadersVisible = true;
        }

        internal int ParentIndex { get; private set; }
        internal string DesignKey { get { return key; } }
        internal DataTable Table { get; private set; }
        internal DataRelation Relation { get; private set; }
        internal bool OtherTable { get; set; }

        // The designer's key, or the table's name for a band the designer left unnamed.
        public string Key { get { return key.Length > 0 || Table == null ? key : Table.TableName; } }
        internal int Index { get; private set; }
        internal UltraGridLayout Layout { get; private set; }
        internal UltraGridBand ParentBand { get; private set; }
        public ColumnsCollection Columns { get { return columns; } }
        public UltraGridOverride Override { get { return over; } }
        public BandHeader Header { get { return header; } }
        public bool HeaderVisible { get; set; }
        public bool ColHeadersVisible { get; set; }
        public int Indentation { get; set; }
        public bool UseRowLayout { get; set; }
        public string SummaryFooterCaption { get; set; }

        // Adds a row to this band: under the active row's ancestor of the parent band for a child
        // band. The new row becomes the active row and is in the data once a cell of it is set.
        public UltraGridRow AddNew()
        {
            UltraGrid grid = Layout == null ? null : Layout.Grid;
            if (grid == null) throw new InvalidOperationException("The band is not part of a grid.");
            return grid.AddNewRow(this);
        }

        internal void Attach(UltraGridLayout layout, UltraGridBand parent, int index, DataTable table, DataRelation relation)
        {
            Layout = layout;
            ParentBand = parent;
            Index = index;
            Table = table;
            Relation = relation;
            columns.Bind(table);
        }

        internal AllowAddNew AllowAddNewResolved
        {
            get
            {
                if (over.AllowAddNew != AllowAddNew.Default || Layout == null) return over.AllowAddNew;
                return Layout.Override.AllowAddNew;
            }
        }

        internal bool AllowDeleteResolved { get { return Resolve(over.AllowDelete, Layout == null ? DefaultableBoolean.Default : Layout.Override.AllowDelete); } }

        internal bool AllowUpdateResolved { get { return Resolve(over.AllowUpdate, Layout == null ? DefaultableBoolean.Default : Layout.Override.AllowUpdate); } }

        internal bool RowSelectorsResolved { get { return Resolve(over.RowSelectors, Layout == null ? DefaultableBoolean.Default : Layout.Override.RowSelectors); } }

        internal CellClickAction CellClickActionResolved
        {
            get { return over.CellClickAction != CellClickAction.Default || Layout == null ? over.CellClickAction : Layout.Override.CellClickAction; }
        }

        internal Appearance OverrideAppearance(string name)
        {
            return over.Find(name) ?? (Layout == null ? null : Layout.Override.Find(name));
        }

        private static bool Resolve(DefaultableBoolean own, DefaultableBoolean layout)
        {
            DefaultableBoolean v = own != DefaultableBoolean.Default ? own : layout;
            return v != DefaultableBoolean.False;
        }
    }

    public class ColumnsCollection : IEnumerable<UltraGridColumn>
    {
        private readonly UltraGridBand band;
        private readonly List<UltraGridColumn> list = new List<UltraGridColumn>();

        internal ColumnsCollection(UltraGridBand band) { this.band = band; }

        public int Count { get { return list.Count; } }

        public UltraGridColumn this[int index] { get { return list[index]; } }

        public UltraGridColumn this[string key]
        {
            get
            {
                UltraGridColumn c = Find(key);
                if (c == null) throw new ArgumentException("No column with key '" + key + "' in band '" + band.Key + "'.", "key");
                return c;
            }
        }

        internal bool Exists(string key) { return Find(key) != null; }

        public void AddRange(object[] columns)
        {
            foreach (UltraGridColumn c in columns)
            {
                if (!c.HeaderSet) c.Header.VisiblePosition = list.Count;
                list.Add(c);
            }
            Renumber();
        }

        internal UltraGridColumn Find(string key)
        {
            return list.Find(c => string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase));
        }

        internal void Bind(DataTable table)
        {
            list.RemoveAll(c => c.FromData);
            foreach (UltraGridColumn c in list) c.BoundColumn = null;
            if (table != null)
            {
                int next = 0;
                foreach (UltraGridColumn c in list) next = Math.Max(next, c.Header.VisiblePosition + 1);
                foreach (DataColumn dc in table.Columns)
                {
                    if (dc.ColumnMapping == MappingType.Hidden) continue;
                    UltraGridColumn c = Find(dc.ColumnName);
                    if (c == null)
                    {
                        c = new UltraGridColumn(dc.ColumnName) { FromData = true };
                        c.Header.VisiblePosition = next++;
                        list.Add(c);
                    }
                    c.BoundColumn = dc;
                }
            }
            Renumber();
        }

        private void Renumber()
        {
            for (int i = 0; i < list.Count; i++)
            {
                list[i].Band = band;
                list[i].Index = i;
            }
        }

        public IEnumerator<UltraGridColumn> GetEnumerator() { return list.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class ColumnHeader
    {
        private readonly UltraGridColumn column;
        private Appearance appearance;
        private string caption;
        private int visiblePosition;

        internal ColumnHeader(UltraGridColumn column) { this.column = column; }

        public string Caption { get { return caption ?? column.Key; } set { caption = value; } }
        public Appearance Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value; } }

        public int VisiblePosition
        {
            get { return visiblePosition; }
            set { visiblePosition = value; column.HeaderSet = true; }
        }
    }

    public class RowLayoutColumnInfo
    {
        public int OriginX { get; set; }
        public int OriginY { get; set; }
        public int SpanX { get; set; }
        public int SpanY { get; set; }
        public Size ActualCellSize { get; set; }
        public Size ActualLabelSize { get; set; }
        public Size PreferredCellSize { get; set; }
        public Size PreferredLabelSize { get; set; }
    }

    public class UltraGridColumn
    {
        private readonly ColumnHeader header;
        private RowLayoutColumnInfo rowLayoutColumnInfo;
        private Appearance cellAppearance, cellButtonAppearance;
        private Type dataType;

        public UltraGridColumn(string key) : this(key, -1) { }

        public UltraGridColumn(string key, int index)
        {
            Key = key;
            header = new ColumnHeader(this);
            Width = 100;
        }

        // The designer's form for a column it sorts by; the rows keep the data's order here.
        public UltraGridColumn(string key, int index, object valueList, int sortIndex, SortIndicator sortIndicator, bool flag)
            : this(key, index)
        {
            ValueList = valueList as ValueList;
            SortIndicator = sortIndicator;
        }

        internal bool FromData { get; set; }
        internal bool HeaderSet { get; set; }
        internal DataColumn BoundColumn { get; set; }

        public string Key { get; set; }
        internal int Index { get; set; }
        public UltraGridBand Band { get; internal set; }
        internal bool IsBound { get { return BoundColumn != null; } }
        public ColumnHeader Header { get { return header; } }
        public RowLayoutColumnInfo RowLayoutColumnInfo { get { return rowLayoutColumnInfo ?? (rowLayoutColumnInfo = new RowLayoutColumnInfo()); } }
        public Appearance CellAppearance { get { return cellAppearance ?? (cellAppearance = new Appearance()); } set { cellAppearance = value; } }
        public Appearance CellButtonAppearance { get { return cellButtonAppearance ?? (cellButtonAppearance = new Appearance()); } set { cellButtonAppearance = value; } }
        public bool Hidden { get; set; }
        public int Width { get; set; }
        public object DefaultCellValue { get; set; }
        public ColumnStyle Style { get; set; }
        public ButtonDisplayStyle ButtonDisplayStyle { get; set; }
        public Activation CellActivation { get; set; }
        public string Format { get; set; }
        public DefaultableBoolean AllowRowFiltering { get; set; }
        public AllowRowSummaries AllowRowSummaries { get; set; }
        public DefaultableBoolean CellMultiLine { get; set; }
        public DefaultableBoolean ShowCalculatingText { get; set; }
        public int TabIndex { get; set; }
        public bool TabStop { get; set; }
        public SortIndicator SortIndicator { get; set; }
        public ValueList ValueList { get; set; }

        // A bound column has its table column's type; an unbound one the type the designer gave.
        public Type DataType
        {
            get { return BoundColumn != null ? BoundColumn.DataType : dataType ?? typeof(object); }
            set { dataType = value; }
        }

        internal Appearance CellAppearanceIfSet { get { return cellAppearance; } }

        // The designer's stand-in column for a child band (named after it): it holds no value.
        internal bool IsChapter
        {
            get { return !IsBound && Band != null && Band.Layout != null && Band.Layout.Bands.Exists(Key); }
        }
    }

    public class SummarySettings
    {
        public UltraGridColumn SourceColumn { get; internal set; }
    }

    public interface ICustomSummaryCalculator
    {
        void BeginCustomSummary(SummarySettings summarySettings, RowsCollection rows);
        void AggregateCustomSummary(SummarySettings summarySettings, UltraGridRow row);
        object EndCustomSummary(SummarySettings summarySettings, RowsCollection rows);
    }
}
