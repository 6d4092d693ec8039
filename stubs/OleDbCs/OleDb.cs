// Stand-in for System.Data.OleDb with the Microsoft Jet 4.0 OLE DB provider (Microsoft Access .mdb
// files) in WindowsApplication1, which Mono lacks: the members that Form1 calls (OleDbConnection,
// OleDbCommand, OleDbDataAdapter, OleDbCommandBuilder). The "data source" names a SQLite database
// made from 001_Lornefen/src/Data/ChangeG.sql, opened through Mono.Data.Sqlite; Fill and Update are
// the framework's own (DbDataAdapter, DbCommandBuilder). As in the Visual Basic stand-in of
// Lornefen (stubs/OleDb), dates are stored as text 'yyyy-MM-dd HH:mm:ss', Yes/No as 1/0, and the
// Access function Year() of Form1's SQL is a SQLite function.
using System.Collections.Generic;
using System.Data.Common;
using System.Globalization;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    /// <summary>
    /// OleDbConnection opens the SQLite file named by the connection string. Each OleDbCommand
    /// attaches to that open connection when it runs, and the command builder hooks the adapter's
    /// RowUpdating event so that DbCommandBuilder generates the insert, update and delete commands.
    /// </summary>
    public sealed class OleDbConnection : DbConnection
    {
        internal SqliteConnection Inner;

        static OleDbConnection()
        {
            SqliteFunction.RegisterFunction(typeof(JetYear));
        }

        public override string ConnectionString { get; set; } = "";
        public override string Database => "";
        public override string ServerVersion => "04.00.0000";
        public override ConnectionState State => Inner == null ? ConnectionState.Closed : ConnectionState.Open;

        // The file named by "data source" (backslashes, any letter case of the file name).
        public override string DataSource
        {
            get
            {
                string source = "";
                foreach (string part in ConnectionString.Split(';'))
                {
                    int equals = part.IndexOf('=');
                    if (equals > 0 && part.Substring(0, equals).Trim().Equals("data source", StringComparison.OrdinalIgnoreCase))
                        source = part.Substring(equals + 1).Trim();
                }
                if (Path.DirectorySeparatorChar == '/') source = source.Replace('\\', '/');
                string folder = Path.GetDirectoryName(source);
                if (!File.Exists(source) && Directory.Exists(folder))
                    foreach (string entry in Directory.GetFiles(folder))
                        if (string.Equals(Path.GetFileName(entry), Path.GetFileName(source), StringComparison.OrdinalIgnoreCase)) source = entry;
                return source;
            }
        }

        public override void Open()
        {
            if (Inner != null) throw new InvalidOperationException("The connection was not closed. The connection's current state is open.");
            string path = DataSource;
            // A missing file throws FileNotFoundException here, while the real Jet provider
            // reports it as an OleDbException.
            if (!File.Exists(path)) throw new FileNotFoundException("Could not find file '" + path + "'.", path);
            Inner = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = path, FailIfMissing = true }.ConnectionString);
            Inner.Open();
        }

        public override void Close()
        {
            Inner?.Close();
            Inner = null;
        }

        public override void ChangeDatabase(string databaseName) => throw new NotSupportedException();
        /// <summary>
        /// Starting a transaction always throws here, while the real OleDbConnection starts one on
        /// a Jet connection.
        /// </summary>
        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel) => throw new NotSupportedException();
        protected override DbCommand CreateDbCommand() => new OleDbCommand("") { Connection = this };
    }

    public sealed class OleDbCommand : DbCommand
    {
        // Holds the parameters (those the command builder makes); its connection is set on each run.
        private readonly SqliteCommand inner = new SqliteCommand();

        public OleDbCommand(string cmdText) { CommandText = cmdText; }

        public new OleDbConnection Connection { get; set; }
        public override string CommandText { get; set; }
        public override int CommandTimeout { get; set; } = 30;
        public override CommandType CommandType { get; set; } = CommandType.Text;
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; }
        protected override DbConnection DbConnection { get => Connection; set => Connection = (OleDbConnection)value; }
        protected override DbParameterCollection DbParameterCollection => inner.Parameters;
        protected override DbTransaction DbTransaction { get => null; set { } }

        public override int ExecuteNonQuery() => Ready().ExecuteNonQuery();
        public override object ExecuteScalar() => Ready().ExecuteScalar();
        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) => Ready().ExecuteReader(behavior & ~CommandBehavior.CloseConnection);
        protected override DbParameter CreateDbParameter() => new SqliteParameter();
        public override void Prepare() { }
        public override void Cancel() { }

        // "?" parameters bind by position, as with Jet; values are stored as Access keeps them.
        private SqliteCommand Ready()
        {
            if (Connection?.Inner == null) throw new InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.");
            inner.Connection = Connection.Inner;
            inner.CommandText = CommandText;
            foreach (SqliteParameter p in inner.Parameters)
            {
                p.ParameterName = null;
                if (p.Value is DateTime d) p.Value = d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
                else if (p.Value is bool b) p.Value = b ? 1 : 0;
                else if (p.Value is decimal m) p.Value = (double)m;
            }
            return inner;
        }
    }

    public sealed class OleDbDataAdapter : DbDataAdapter
    {
        internal event EventHandler<RowUpdatingEventArgs> RowUpdating;

        public OleDbDataAdapter(OleDbCommand selectCommand) { SelectCommand = selectCommand; }

        protected override void OnRowUpdating(RowUpdatingEventArgs value) => RowUpdating?.Invoke(this, value);
    }

    public sealed class OleDbCommandBuilder : DbCommandBuilder
    {
        public OleDbCommandBuilder(OleDbDataAdapter adapter)
        {
            QuotePrefix = "[";
            QuoteSuffix = "]";
            DataAdapter = adapter;
        }

        /// <summary>
        /// Parameter types are not taken from the schema here, unlike the real OleDbCommandBuilder,
        /// which sets each column's OleDbType; Ready converts the values instead.
        /// </summary>
        protected override void ApplyParameterInfo(DbParameter parameter, DataRow row, StatementType statementType, bool whereClause) { }
        protected override string GetParameterName(int parameterOrdinal) => "p" + parameterOrdinal;
        protected override string GetParameterName(string parameterName) => "@" + parameterName;
        protected override string GetParameterPlaceholder(int parameterOrdinal) => "?";

        protected override void SetRowUpdatingHandler(DbDataAdapter adapter)
        {
            if (adapter == DataAdapter) ((OleDbDataAdapter)adapter).RowUpdating -= Updating;
            else ((OleDbDataAdapter)adapter).RowUpdating += Updating;
        }

        private void Updating(object sender, RowUpdatingEventArgs e) => RowUpdatingHandler(e);
    }

    // Year() of Access SQL, on the stored date text.
    [SqliteFunction(Name = "Year", Arguments = 1, FuncType = FunctionType.Scalar)]
    internal sealed class JetYear : SqliteFunction
    {
        public override object Invoke(object[] args) =>
            args[0] is string s && DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out DateTime d) ? (object)(long)d.Year : DBNull.Value;
    }
}
