// Stand-in for System.Data.SqlServerCe.SqlCeConnection (SQL Server Compact, a Windows-only engine).
// A connection names a database file; it is kept as a SQLite database through Mono.Data.Sqlite.
using System;
using System.Data;
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    /// <summary>
    /// Keeps one SqliteConnection, which Open creates for the file the Data Source names and Close
    /// drops; Inner gives it to commands and transactions only while it is open.
    /// </summary>
    public sealed class SqlCeConnection : DbConnection
    {
        private string connectionString = "";
        private SqliteConnection inner;

        public SqlCeConnection() { }

        public SqlCeConnection(string connectionString)
        {
            ConnectionString = connectionString;
        }

        // Setting the string only stores it; nothing is opened or checked until Open.
        public override string ConnectionString
        {
            get { return connectionString; }
            set { connectionString = value ?? ""; }
        }

        public override string Database { get { return ""; } }

        public override string DataSource { get { return HandheldPath.DataSourceOf(connectionString) ?? ""; } }

        /// <summary>
        /// This gives the version of the SQLite library, where the real class gives a SQL Server
        /// Compact version.
        /// </summary>
        public override string ServerVersion { get { return SqliteConnection.SQLiteVersion; } }

        public override ConnectionState State
        {
            get { return inner == null ? ConnectionState.Closed : inner.State; }
        }

        internal SqliteConnection Inner
        {
            get
            {
                if (State != ConnectionState.Open)
                    throw new InvalidOperationException("The connection is not open.");
                return inner;
            }
        }

        public override void Open()
        {
            if (State == ConnectionState.Open)
                throw new InvalidOperationException("The connection is already open.");
            string source = HandheldPath.DataSourceOf(connectionString);
            if (string.IsNullOrEmpty(source))
                throw new ArgumentException("The connection string names no Data Source.");
            string file = HandheldPath.ToHost(source);
            // A missing file is reported with the SQLite code for a file that cannot be opened,
            // not with a SQL Server Compact error number.
            if (!File.Exists(file))
                throw SqlCeException.ForFile("The database file cannot be found: " + source, file);
            var builder = new SqliteConnectionStringBuilder();
            builder.DataSource = file;
            builder.FailIfMissing = true;
            builder.Pooling = false;
            var connection = new SqliteConnection(builder.ConnectionString);
            try
            {
                connection.Open();
            }
            catch (SqliteException ex)
            {
                connection.Dispose();
                throw SqlCeException.From(ex);
            }
            inner = connection;
        }

        public override void Close()
        {
            if (inner != null)
            {
                inner.Dispose();
                inner = null;
            }
        }

        public new SqlCeTransaction BeginTransaction()
        {
            return Begin(IsolationLevel.Unspecified);
        }

        private SqlCeTransaction Begin(IsolationLevel isolationLevel)
        {
            try
            {
                var transaction = isolationLevel == IsolationLevel.Unspecified
                    ? Inner.BeginTransaction()
                    : Inner.BeginTransaction(isolationLevel);
                return new SqlCeTransaction(this, transaction);
            }
            catch (SqliteException ex)
            {
                throw SqlCeException.From(ex);
            }
        }

        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            return Begin(isolationLevel);
        }

        public override void ChangeDatabase(string databaseName)
        {
            throw new NotSupportedException("A database file holds a single database.");
        }

        protected override DbCommand CreateDbCommand()
        {
            return new SqlCeCommand { Connection = this };
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
                Close();
            base.Dispose(disposing);
        }
    }
}
