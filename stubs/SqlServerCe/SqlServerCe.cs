// Stand-in for SQL Server Compact (System.Data.SqlServerCe) over SQLite, through Mono.Data.Sqlite.
// Only the members LordeTra's table adapters and database setup call. The .sdf file named in the
// connection string is an SQLite database; |DataDirectory| is AppDomain's "DataDirectory" when set,
// else the application's base directory.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeConnection : DbConnection
    {
        private SqliteConnection inner;

        public SqlCeConnection() { }
        public SqlCeConnection(string connectionString) { ConnectionString = connectionString; }

        public override string ConnectionString { get; set; }

        // The real file path of the database.
        public override string DataSource
        {
            get
            {
                var builder = new DbConnectionStringBuilder { ConnectionString = ConnectionString };
                string source = Convert.ToString(builder["Data Source"]);
                const string Token = "|DataDirectory|";
                if (source.StartsWith(Token, StringComparison.OrdinalIgnoreCase))
                {
                    string dir = AppDomain.CurrentDomain.GetData("DataDirectory") as string;
                    if (string.IsNullOrEmpty(dir)) dir = AppDomain.CurrentDomain.BaseDirectory;
                    source = dir.TrimEnd('/', '\\') + "\\" + source.Substring(Token.Length).TrimStart('/', '\\');
                }
                return source.Replace('\\', Path.DirectorySeparatorChar);
            }
        }

        public override string Database => "";
        /// <summary>
        /// Empty in this stub, where the real connection reports the version of the database
        /// engine.
        /// </summary>
        public override string ServerVersion => "";
        public override ConnectionState State => inner == null ? ConnectionState.Closed : inner.State;
        internal SqliteConnection Inner => inner;

        public override void Open()
        {
            // Only the data source is carried over from the connection string; other keywords that
            // SQL Server Compact applies, such as Password, are ignored in this stub.
            var builder = new SqliteConnectionStringBuilder { DataSource = DataSource };
            inner = new SqliteConnection(builder.ConnectionString);
            inner.Open();
        }

        public override void Close()
        {
            if (inner == null) return;
            inner.Dispose();
            inner = null;
        }

        public override void ChangeDatabase(string databaseName) => throw new NotSupportedException();
        /// <summary>
        /// Beginning a transaction throws NotSupportedException in this stub, unlike SQL Server
        /// Compact, whose connection can start one.
        /// </summary>
        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel) => throw new NotSupportedException();
        protected override DbCommand CreateDbCommand() => new SqlCeCommand { Connection = this };

        protected override void Dispose(bool disposing)
        {
            if (disposing) Close();
            base.Dispose(disposing);
        }
    }

    public sealed class SqlCeCommand : DbCommand
    {
        private readonly SqlCeParameterCollection parameters = new SqlCeParameterCollection();

        public new SqlCeConnection Connection { get; set; }
        public new SqlCeParameterCollection Parameters => parameters;
        public override string CommandText { get; set; }
        public override int CommandTimeout { get; set; }
        public override CommandType CommandType { get; set; } = CommandType.Text;
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; } = UpdateRowSource.None;

        protected override DbConnection DbConnection
        {
            get => Connection;
            set => Connection = (SqlCeConnection)value;
        }

        protected override DbParameterCollection DbParameterCollection => parameters;
        /// <summary>
        /// Always null here, and the setter drops its value, unlike the real command, which keeps
        /// the transaction it is given.
        /// </summary>
        protected override DbTransaction DbTransaction { get => null; set { } }

        public override void Cancel() { }
        public override void Prepare() { }
        protected override DbParameter CreateDbParameter() => new SqlCeParameter();

        public override int ExecuteNonQuery()
        {
            using (var command = Build()) return command.ExecuteNonQuery();
        }

        public override object ExecuteScalar()
        {
            using (var command = Build()) return command.ExecuteScalar();
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) => Build().ExecuteReader(behavior);

        private SqliteCommand Build()
        {
            if (Connection == null || Connection.State != ConnectionState.Open)
                throw new InvalidOperationException("The connection is not open.");
            var command = new SqliteCommand(CommandText, Connection.Inner);
            foreach (SqlCeParameter p in parameters)
            {
                object value = p.Value ?? DBNull.Value;
                DbType type = p.DbType;
                // Decimals go as doubles: SQLite keeps NUMERIC as REAL, and this way no culture formats the number.
                if (type == DbType.Decimal && value != DBNull.Value)
                {
                    type = DbType.Double;
                    value = Convert.ToDouble(value);
                }
                command.Parameters.Add(new SqliteParameter(p.ParameterName, type) { Value = value });
            }
            return command;
        }
    }

    public sealed class SqlCeParameter : DbParameter
    {
        private SqlDbType sqlDbType = SqlDbType.NVarChar;

        public SqlCeParameter() { }

        public SqlCeParameter(string parameterName, SqlDbType dbType, int size, ParameterDirection direction, bool isNullable,
            byte precision, byte scale, string sourceColumn, DataRowVersion sourceVersion, object value)
        {
            ParameterName = parameterName;
            SqlDbType = dbType;
            Size = size;
            Direction = direction;
            IsNullable = isNullable;
            SourceColumn = sourceColumn;
            SourceVersion = sourceVersion;
            Value = value;
        }

        public SqlDbType SqlDbType
        {
            get => sqlDbType;
            set => sqlDbType = value;
        }

        public override DbType DbType
        {
            get
            {
                switch (sqlDbType)
                {
                    case SqlDbType.Int: return DbType.Int32;
                    case SqlDbType.SmallInt: return DbType.Int16;
                    case SqlDbType.BigInt: return DbType.Int64;
                    case SqlDbType.Bit: return DbType.Boolean;
                    case SqlDbType.Real: return DbType.Single;
                    case SqlDbType.Float: return DbType.Double;
                    case SqlDbType.Money:
                    case SqlDbType.Decimal: return DbType.Decimal;
                    case SqlDbType.DateTime: return DbType.DateTime;
                    // Types not listed, such as Image or UniqueIdentifier, come out as String in
                    // this stub, where the real parameter maps them to Binary or Guid.
                    default: return DbType.String;
                }
            }
            // Setting DbType throws in this stub, while the real parameter accepts it and sets the
            // matching SqlDbType.
            set => throw new NotSupportedException();
        }

        public override ParameterDirection Direction { get; set; } = ParameterDirection.Input;
        public override bool IsNullable { get; set; }
        public override string ParameterName { get; set; }
        public override int Size { get; set; }
        public override string SourceColumn { get; set; }
        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; } = DataRowVersion.Current;
        public override object Value { get; set; }
        public override void ResetDbType() => sqlDbType = SqlDbType.NVarChar;
    }

    public sealed class SqlCeParameterCollection : DbParameterCollection
    {
        private readonly List<SqlCeParameter> items = new List<SqlCeParameter>();

        public new SqlCeParameter this[int index] => items[index];

        public SqlCeParameter Add(SqlCeParameter value)
        {
            items.Add(value);
            return value;
        }

        public override int Add(object value)
        {
            items.Add((SqlCeParameter)value);
            return items.Count - 1;
        }

        public override void AddRange(Array values)
        {
            foreach (object value in values) Add(value);
        }

        public override int Count => items.Count;
        public override object SyncRoot => ((ICollection)items).SyncRoot;
        public override void Clear() => items.Clear();
        public override bool Contains(object value) => items.Contains(value as SqlCeParameter);
        public override bool Contains(string value) => IndexOf(value) >= 0;
        public override void CopyTo(Array array, int index) => ((ICollection)items).CopyTo(array, index);
        public override IEnumerator GetEnumerator() => items.GetEnumerator();
        public override int IndexOf(object value) => items.IndexOf(value as SqlCeParameter);
        public override int IndexOf(string parameterName) => items.FindIndex(p => p.ParameterName == parameterName);
        public override void Insert(int index, object value) => items.Insert(index, (SqlCeParameter)value);
        public override void Remove(object value) => items.Remove(value as SqlCeParameter);
        public override void RemoveAt(int index) => items.RemoveAt(index);
        public override void RemoveAt(string parameterName) => items.RemoveAt(IndexOf(parameterName));
        protected override DbParameter GetParameter(int index) => items[index];
        protected override DbParameter GetParameter(string parameterName) => items[IndexOf(parameterName)];
        protected override void SetParameter(int index, DbParameter value) => items[index] = (SqlCeParameter)value;
        protected override void SetParameter(string parameterName, DbParameter value) => items[IndexOf(parameterName)] = (SqlCeParameter)value;
    }

    [DesignerCategory("code")]
    public sealed class SqlCeDataAdapter : DbDataAdapter
    {
        public new SqlCeCommand SelectCommand
        {
            get => (SqlCeCommand)base.SelectCommand;
            set => base.SelectCommand = value;
        }

        public new SqlCeCommand InsertCommand
        {
            get => (SqlCeCommand)base.InsertCommand;
            set => base.InsertCommand = value;
        }

        public new SqlCeCommand UpdateCommand
        {
            get => (SqlCeCommand)base.UpdateCommand;
            set => base.UpdateCommand = value;
        }

        public new SqlCeCommand DeleteCommand
        {
            get => (SqlCeCommand)base.DeleteCommand;
            set => base.DeleteCommand = value;
        }

        // Adds the rows one at a time rather than in one load: Mono's CurrencyManager, on the
        // single reset that a load raises, reports a position change while its position is still
        // -1, and a bound form reading Current then fails.
        public new int Fill(DataTable dataTable)
        {
            var connection = SelectCommand.Connection;
            bool close = connection.State != ConnectionState.Open;
            if (close) connection.Open();
            try
            {
                int count = 0;
                using (var reader = SelectCommand.ExecuteReader())
                    while (reader.Read())
                    {
                        DataRow row = dataTable.NewRow();
                        for (int i = 0; i < reader.FieldCount; i++)
                        {
                            DataColumn column = dataTable.Columns[reader.GetName(i)];
                            // Columns that the reader returns but the table lacks are skipped,
                            // whereas DbDataAdapter.Fill by default adds them to the table.
                            if (column != null)
                                row[column] = reader.IsDBNull(i) ? DBNull.Value : Convert.ChangeType(reader.GetValue(i), column.DataType);
                        }
                        // A row whose primary key is already in the table makes Rows.Add throw,
                        // whereas DbDataAdapter.Fill merges it into the existing row.
                        dataTable.Rows.Add(row);
                        row.AcceptChanges();
                        count++;
                    }
                return count;
            }
            finally
            {
                if (close) connection.Close();
            }
        }
    }

    public sealed class SqlCeEngine
    {
        private readonly string connectionString;

        public SqlCeEngine(string connectionString) { this.connectionString = connectionString; }

        public void CreateDatabase()
        {
            string path = new SqlCeConnection(connectionString).DataSource;
            // Throws InvalidOperationException for an existing file, where SqlCeEngine throws
            // SqlCeException.
            if (File.Exists(path)) throw new InvalidOperationException("The database file already exists: " + path);
            SqliteConnection.CreateFile(path);
        }
    }
}
