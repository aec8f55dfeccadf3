// Stand-in for the Infragistics WinForms controls, written for this program. This file:
// UltraDataSource, the in-memory data source the designers put under some grids. Its bands and
// columns become the tables and columns of a DataSet (a child band becomes a child table joined to
// its parent by a hidden key), which the grid binds to like any other data.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Text;

namespace Infragistics.Win.UltraWinDataSource
{
    public class UltraDataColumn
    {
        public UltraDataColumn(string key)
        {
            Key = key;
            DataType = typeof(string);
        }

        public string Key { get; set; }
        public Type DataType { get; set; }
    }

    public class UltraDataColumnsCollection : IEnumerable<UltraDataColumn>
    {
        private readonly List<UltraDataColumn> list = new List<UltraDataColumn>();

        public void AddRange(object[] columns)
        {
            foreach (object o in columns) list.Add((UltraDataColumn)o);
        }

        public IEnumerator<UltraDataColumn> GetEnumerator() { return list.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class UltraDataBandsCollection : IEnumerable<UltraDataBand>
    {
        private readonly List<UltraDataBand> list = new List<UltraDataBand>();

        public void AddRange(object[] bands)
        {
            foreach (object o in bands) list.Add((UltraDataBand)o);
        }

        public IEnumerator<UltraDataBand> GetEnumerator() { return list.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class UltraDataBand
    {
        private readonly UltraDataColumnsCollection columns = new UltraDataColumnsCollection();
        private readonly UltraDataBandsCollection childBands = new UltraDataBandsCollection();

        public UltraDataBand(string key) { Key = key; }

        public string Key { get; set; }
        public UltraDataColumnsCollection Columns { get { return columns; } }
        public UltraDataBandsCollection ChildBands { get { return childBands; } }
    }

    /// <summary>
    /// Rows exist only in the DataSet tables built here, which carry hidden _row and _parent key
    /// columns. Infragistics' UltraDataSource keeps its own rows under a Rows property and adds no
    /// such columns; this stub has no row collection of its own.
    /// </summary>
    public class UltraDataSource : Component, IListSource, ISupportInitialize
    {
        private const string RowKey = "_row", ParentKey = "_parent";
        private readonly UltraDataBand band = new UltraDataBand("Band 0");
        private DataSet data;
        private string shape;

        public UltraDataSource() { }

        public UltraDataSource(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        public UltraDataBand Band { get { return band; } }

        public void BeginInit() { }

        public void EndInit() { }

        bool IListSource.ContainsListCollection { get { return false; } }

        IList IListSource.GetList() { return Table.DefaultView; }

        // The table of the root band; the data set is made again only when the bands changed.
        internal DataTable Table
        {
            get
            {
                StringBuilder sb = new StringBuilder();
                Describe(band, sb);
                if (data == null || shape != sb.ToString())
                {
                    shape = sb.ToString();
                    data = new DataSet();
                    AddTable(band, null);
                }
                return data.Tables[0];
            }
        }

        private static void Describe(UltraDataBand b, StringBuilder sb)
        {
            sb.Append(b.Key).Append('(');
            foreach (UltraDataColumn c in b.Columns) sb.Append(c.Key).Append(':').Append(c.DataType).Append(',');
            foreach (UltraDataBand child in b.ChildBands) Describe(child, sb);
            sb.Append(')');
        }

        private void AddTable(UltraDataBand b, DataTable parent)
        {
            string name = b.Key;
            while (data.Tables.Contains(name)) name += "_";
            DataTable table = data.Tables.Add(name);
            foreach (UltraDataColumn c in b.Columns)
                if (!table.Columns.Contains(c.Key)) table.Columns.Add(c.Key, c.DataType ?? typeof(string));
            DataColumn key = table.Columns.Add(RowKey, typeof(int));
            key.AutoIncrement = true;
            key.ColumnMapping = MappingType.Hidden;
            if (parent != null)
            {
                DataColumn parentKey = table.Columns.Add(ParentKey, typeof(int));
                parentKey.ColumnMapping = MappingType.Hidden;
                data.Relations.Add(b.Key, parent.Columns[RowKey], parentKey, false);
            }
            foreach (UltraDataBand child in b.ChildBands) AddTable(child, table);
        }
    }
}
