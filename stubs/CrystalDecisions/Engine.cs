// Stand-in for the report engine the invoices, quotes and listings are printed through (the
// real one can't be had here and no layout file is in the tree). A report document only keeps
// what the code hands it (file name, data set, parameter values); CrystalReportViewer lists it.
// Written from this project's callers: only the members they use.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        private string _fileName;
        private readonly ReportDefinition _definition = new ReportDefinition();
        private readonly DataDefinition _dataDefinition = new DataDefinition();
        private readonly Dictionary<string, ReportDocument> _subreports = new Dictionary<string, ReportDocument>();

        /// <summary>The path given to Load (kept even when no such file exists), else the
        /// resource name of a generated report class.</summary>
        public string FileName
        {
            get { return _fileName ?? (this is ReportClass rc ? rc.ResourceName : null); }
        }

        /// <summary>The data set last given to SetDataSource.</summary>
        public DataSet DataSource { get; private set; }

        public ReportDefinition ReportDefinition { get { return _definition; } }

        public DataDefinition DataDefinition { get { return _dataDefinition; } }

        /// <summary>There is no layout to read: the path is kept and nothing else happens.</summary>
        public void Load(string filename)
        {
            _fileName = filename;
        }

        public void SetDataSource(DataSet dataSet)
        {
            DataSource = dataSet;
        }

        /// <summary>Lets go of the data set; there is no open layout to close.</summary>
        public void Close()
        {
            DataSource = null;
        }

        /// <summary>Sets (or adds) the named parameter's value.</summary>
        public void SetParameterValue(string name, object val)
        {
            _dataDefinition.ParameterFields.Set(name, val);
        }

        public ReportDocument OpenSubreport(string subreportName)
        {
            ReportDocument sub;
            if (!_subreports.TryGetValue(subreportName, out sub))
            {
                sub = new ReportDocument();
                sub._fileName = subreportName;
                _subreports[subreportName] = sub;
            }
            return sub;
        }
    }

    /// <summary>Base of the report classes generated next to a layout.</summary>
    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
    }

    public class ReportDefinition
    {
        private readonly Sections _sections = new Sections();
        private readonly ReportObjects _objects = new ReportObjects();

        /// <summary>Empty: without a layout there are no sections.</summary>
        public Sections Sections { get { return _sections; } }

        /// <summary>Empty: without a layout there are no report objects (nor subreports).</summary>
        public ReportObjects ReportObjects { get { return _objects; } }
    }

    public class Section
    {
        public string Name { get; set; }
    }

    public class Sections : IEnumerable
    {
        private readonly List<Section> _items = new List<Section>();
        public int Count { get { return _items.Count; } }
        public Section this[int index] { get { return _items[index]; } }
        public IEnumerator GetEnumerator() { return _items.GetEnumerator(); }
    }

    public class ReportObject
    {
        public string Name { get; set; }
    }

    public class SubreportObject : ReportObject
    {
        public string SubreportName { get; set; }
    }

    public class ReportObjects : IEnumerable
    {
        private readonly List<ReportObject> _items = new List<ReportObject>();
        public int Count { get { return _items.Count; } }
        public ReportObject this[int index] { get { return _items[index]; } }
        public IEnumerator GetEnumerator() { return _items.GetEnumerator(); }
    }

    public class DataDefinition
    {
        private readonly ParameterFieldDefinitions _parameterFields = new ParameterFieldDefinitions();

        /// <summary>The parameters set through SetParameterValue, in the order first set.</summary>
        public ParameterFieldDefinitions ParameterFields { get { return _parameterFields; } }
    }

    public class ParameterFieldDefinition : IParameterField
    {
        public string Name { get; internal set; }
        public object Value { get; internal set; }
    }

    public class ParameterFieldDefinitions : IEnumerable
    {
        private readonly List<ParameterFieldDefinition> _items = new List<ParameterFieldDefinition>();

        public int Count { get { return _items.Count; } }
        public ParameterFieldDefinition this[int index] { get { return _items[index]; } }

        /// <summary>The named parameter, or null when it was never set.</summary>
        public ParameterFieldDefinition this[string name]
        {
            get { return _items.Find(p => string.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase)); }
        }

        internal void Set(string name, object value)
        {
            var field = this[name];
            if (field == null)
            {
                field = new ParameterFieldDefinition { Name = name };
                _items.Add(field);
            }
            field.Value = value;
        }

        public IEnumerator GetEnumerator() { return _items.GetEnumerator(); }
    }
}
