// Stand-in for CoreLab.MySql and CoreLab.Common (the MySQL provider the TableAdapters of ClassDatos
// were generated for, which can't be had). A working replacement: each class hands its work on to
// MySql.Data, whose classes are sealed, so they are wrapped rather than derived. The adapters' SQL
// runs as written: its `:name` parameters become MySql.Data's `@name` at execution time.
// Only the members the adapters call are here, besides the abstract members the base classes ask for.
// When the data adapter inserts a row, the Id the database generated goes back into the row's
// auto-increment column, so later updates and deletes of that row find it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Text;
using Client = MySql.Data.MySqlClient;

namespace CoreLab.Common
{
    public abstract class DbConnectionBase : DbConnection { }

    public abstract class DbCommandBase : DbCommand { }

    public abstract class DbParameterBase : DbParameter { }
}

namespace CoreLab.MySql
{
    using CoreLab.Common;

    /// <summary>Column types the adapters give their parameters (also set from plain integers:
    /// 7 Decimal, 9 Int, 15 VarChar). The value's own type decides how it is sent.</summary>
    public enum MySqlType
    {
        Binary = 1, Blob = 2, Date = 3, DateTime = 4, Double = 5, Float = 6, Decimal = 7, Image = 8,
        Int = 9, Long = 10, LongVarChar = 11, MediumInt = 12, MediumText = 13, NVarChar = 14,
        VarChar = 15, NewDecimal = 16, Number = 17, SmallInt = 18, String = 19, Text = 20,
        TinyBlob = 21, UInt = 22, VarString = 23, Int32 = 24, Char = 25
    }

    public class MySqlConnection : DbConnectionBase
    {
        internal readonly Client.MySqlConnection Inner = new Client.MySqlConnection();

        public override string ConnectionString
        {
            get { return Inner.ConnectionString; }
            set { Inner.ConnectionString = value; }
        }
        public override string Database { get { return Inner.Database; } }
        public override string DataSource { get { return Inner.DataSource; } }
        public override string ServerVersion { get { return Inner.ServerVersion; } }
        public override ConnectionState State { get { return Inner.State; } }
        public override void Open() { Inner.Open(); }
        public override void Close() { Inner.Close(); }
        public override void ChangeDatabase(string databaseName) { Inner.ChangeDatabase(databaseName); }
        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            return Inner.BeginTransaction(isolationLevel);
        }
        protected override DbCommand CreateDbCommand() { return new MySqlCommand { Connection = this }; }
        protected override void Dispose(bool disposing)
        {
            if (disposing) Inner.Dispose();
            base.Dispose(disposing);
        }
    }

    public class MySqlParameter : DbParameterBase
    {
        private DbType _dbType = DbType.String;
        private string _sourceColumn = "";

        public MySqlType MySqlType { get; set; }
        public override DbType DbType { get { return _dbType; } set { _dbType = value; } }
        public override ParameterDirection Direction { get; set; } = ParameterDirection.Input;
        public override bool IsNullable { get; set; }
        public override string ParameterName { get; set; } = "";
        public override int Size { get; set; }
        public override string SourceColumn { get { return _sourceColumn; } set { _sourceColumn = value ?? ""; } }
        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; } = DataRowVersion.Current;
        public override object Value { get; set; }
        public override void ResetDbType() { _dbType = DbType.String; }

        /// <summary>The name as MySql.Data writes it: `@name`, whatever prefix the adapter gave.</summary>
        internal string ClientName { get { return "@" + ParameterName.TrimStart(':', '@', '?'); } }

        internal Client.MySqlParameter ToClient()
        {
            // Only the name, value and direction reach the server; DbType, MySqlType and Size set
            // on this parameter are dropped here, whereas the provider's own parameter uses its
            // declared type when sending the value.
            return new Client.MySqlParameter(ClientName, Value ?? DBNull.Value) { Direction = Direction };
        }
    }

    public class MySqlParameterCollection : DbParameterCollection
    {
        private readonly List<MySqlParameter> _items = new List<MySqlParameter>();

        public override int Count { get { return _items.Count; } }
        public override object SyncRoot { get { return ((ICollection)_items).SyncRoot; } }
        public override int Add(object value) { _items.Add((MySqlParameter)value); return _items.Count - 1; }
        public override void AddRange(Array values) { foreach (object v in values) Add(v); }
        public override void Clear() { _items.Clear(); }
        public override bool Contains(object value) { return _items.Contains(value as MySqlParameter); }
        public override bool Contains(string value) { return IndexOf(value) >= 0; }
        public override void CopyTo(Array array, int index) { ((ICollection)_items).CopyTo(array, index); }
        public override IEnumerator GetEnumerator() { return _items.GetEnumerator(); }
        public override int IndexOf(object value) { return _items.IndexOf(value as MySqlParameter); }
        public override int IndexOf(string parameterName)
        {
            string name = "@" + (parameterName ?? "").TrimStart(':', '@', '?');
            return _items.FindIndex(p => string.Equals(p.ClientName, name, StringComparison.OrdinalIgnoreCase));
        }
        public override void Insert(int index, object value) { _items.Insert(index, (MySqlParameter)value); }
        public override void Remove(object value) { _items.Remove(value as MySqlParameter); }
        public override void RemoveAt(int index) { _items.RemoveAt(index); }
        public override void RemoveAt(string parameterName) { _items.RemoveAt(IndexOfOrThrow(parameterName)); }
        protected override DbParameter GetParameter(int index) { return _items[index]; }
        protected override DbParameter GetParameter(string parameterName) { return _items[IndexOfOrThrow(parameterName)]; }
        protected override void SetParameter(int index, DbParameter value) { _items[index] = (MySqlParameter)value; }
        protected override void SetParameter(string parameterName, DbParameter value)
        {
            _items[IndexOfOrThrow(parameterName)] = (MySqlParameter)value;
        }
        private int IndexOfOrThrow(string parameterName)
        {
            int i = IndexOf(parameterName);
            if (i < 0) throw new IndexOutOfRangeException("Parameter '" + parameterName + "' not found in the collection.");
            return i;
        }
    }

    public class MySqlCommand : DbCommandBase
    {
        private readonly MySqlParameterCollection _parameters = new MySqlParameterCollection();
        private Client.MySqlCommand _last;

        /// <summary>The Id that the last statement run by this command generated (0 if none).</summary>
        internal long LastInsertedId { get { return _last == null ? 0 : _last.LastInsertedId; } }

        public new MySqlConnection Connection { get; set; }
        public new MySqlParameterCollection Parameters { get { return _parameters; } }
        public override string CommandText { get; set; } = "";
        public override int CommandTimeout { get; set; } = 30;
        public override CommandType CommandType { get; set; } = CommandType.Text;
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; } = UpdateRowSource.Both;
        protected override DbConnection DbConnection
        {
            get { return Connection; }
            set { Connection = (MySqlConnection)value; }
        }
        protected override DbParameterCollection DbParameterCollection { get { return _parameters; } }
        protected override DbTransaction DbTransaction { get; set; }

        /// <summary>
        /// Cancel has an empty body in this stub, so it never stops a running statement, unlike the
        /// provider's command, which asks the server to abort it.
        /// </summary>
        public override void Cancel() { }
        /// <summary>
        /// Prepare likewise does nothing here, while the provider's command prepares the statement
        /// on the server.
        /// </summary>
        public override void Prepare() { }
        protected override DbParameter CreateDbParameter() { return new MySqlParameter(); }
        public override int ExecuteNonQuery() { using (var c = ToClient()) return c.ExecuteNonQuery(); }
        public override object ExecuteScalar() { using (var c = ToClient()) return c.ExecuteScalar(); }
        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior)
        {
            return ToClient().ExecuteReader(behavior);
        }

        /// <summary>A MySql.Data command with this one's text (`:name` turned into `@name`),
        /// connection, transaction and parameter values.</summary>
        private Client.MySqlCommand ToClient()
        {
            if (Connection == null) throw new InvalidOperationException("Connection must be set before the command runs.");
            var c = new Client.MySqlCommand(CommandType == CommandType.Text ? TranslateSql(CommandText) : CommandText,
                                            Connection.Inner, DbTransaction as Client.MySqlTransaction);
            c.CommandType = CommandType;
            c.CommandTimeout = CommandTimeout;
            foreach (MySqlParameter p in _parameters) c.Parameters.Add(p.ToClient());
            return _last = c;
        }

        /// <summary>Turns each `:name` into `@name`, leaving alone what stands inside quotes,
        /// backticks or comments, and colons that are doubled or not followed by a name.</summary>
        internal static string TranslateSql(string sql)
        {
            var sb = new StringBuilder(sql.Length);
            int i = 0;
            while (i < sql.Length)
            {
                char ch = sql[i];
                if (ch == '\'' || ch == '"' || ch == '`')
                {
                    int end = i + 1;
                    while (end < sql.Length)
                    {
                        if (sql[end] == '\\' && ch != '`') { end += 2; continue; }
                        if (sql[end] == ch)
                        {
                            if (end + 1 < sql.Length && sql[end + 1] == ch) { end += 2; continue; }
                            break;
                        }
                        end++;
                    }
                    end = Math.Min(end + 1, sql.Length);
                    sb.Append(sql, i, end - i);
                    i = end;
                }
                else if ((ch == '-' && i + 2 < sql.Length && sql[i + 1] == '-' && char.IsWhiteSpace(sql[i + 2])) || ch == '#')
                {
                    int end = sql.IndexOf('\n', i);
                    end = end < 0 ? sql.Length : end;
                    sb.Append(sql, i, end - i);
                    i = end;
                }
                else if (ch == '/' && i + 1 < sql.Length && sql[i + 1] == '*')
                {
                    int end = sql.IndexOf("*/", i + 2, StringComparison.Ordinal);
                    end = end < 0 ? sql.Length : end + 2;
                    sb.Append(sql, i, end - i);
                    i = end;
                }
                else if (ch == ':' && (i + 1 < sql.Length && sql[i + 1] == ':'))
                {
                    sb.Append("::");
                    i += 2;
                }
                else if (ch == ':' && i + 1 < sql.Length && (char.IsLetter(sql[i + 1]) || sql[i + 1] == '_')
                         && (i == 0 || sql[i - 1] != ':'))
                {
                    sb.Append('@');
                    i++;
                }
                else
                {
                    sb.Append(ch);
                    i++;
                }
            }
            return sb.ToString();
        }
    }

    public class MySqlDataAdapter : DbDataAdapter
    {
        public new MySqlCommand SelectCommand
        {
            get { return (MySqlCommand)base.SelectCommand; }
            set { base.SelectCommand = value; }
        }
        public new MySqlCommand InsertCommand
        {
            get { return (MySqlCommand)base.InsertCommand; }
            set { base.InsertCommand = value; }
        }
        public new MySqlCommand UpdateCommand
        {
            get { return (MySqlCommand)base.UpdateCommand; }
            set { base.UpdateCommand = value; }
        }
        public new MySqlCommand DeleteCommand
        {
            get { return (MySqlCommand)base.DeleteCommand; }
            set { base.DeleteCommand = value; }
        }

        /// <summary>After an INSERT, the generated Id goes into the row's auto-increment column.
        /// A pending new row of the same table that holds that value locally moves out of its way.</summary>
        protected override void OnRowUpdated(RowUpdatedEventArgs value)
        {
            base.OnRowUpdated(value);
            var command = value.Command as MySqlCommand;
            if (value.StatementType != StatementType.Insert || value.Status != UpdateStatus.Continue
                || value.Row == null || command == null || command.LastInsertedId <= 0) return;
            DataTable table = value.Row.Table;
            foreach (DataColumn column in table.Columns)
            {
                if (!column.AutoIncrement) continue;
                long min = 0;
                DataRow other = null;
                foreach (DataRow r in table.Rows)
                {
                    if (r.RowState == DataRowState.Deleted || r.RowState == DataRowState.Detached || r[column] == DBNull.Value) continue;
                    long v = Convert.ToInt64(r[column]);
                    min = Math.Min(min, v);
                    if (v == command.LastInsertedId && r != value.Row) other = r;
                }
                if (other != null && other.RowState == DataRowState.Added) other[column] = min - 1;
                value.Row[column] = command.LastInsertedId;
                return;
            }
        }
    }
}
