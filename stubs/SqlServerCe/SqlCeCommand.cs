// Stand-in for System.Data.SqlServerCe.SqlCeCommand (SQL Server Compact): the statement runs on the
// SQLite database of its connection. "?" markers bind the parameters by position.
using System;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    /// <summary>
    /// Runs its text on the SQLite connection behind its SqlCeConnection: Build makes a fresh
    /// SqliteCommand for each execution, copies the text, timeout, transaction and parameters into
    /// it, and turns SQLite errors into SqlCeException.
    /// </summary>
    public sealed class SqlCeCommand : DbCommand
    {
        private readonly SqlCeParameterCollection parameters = new SqlCeParameterCollection();
        private string commandText = "";

        public SqlCeCommand()
        {
            CommandTimeout = 30;
            CommandType = CommandType.Text;
            UpdatedRowSource = UpdateRowSource.Both;
        }

        public SqlCeCommand(string commandText, SqlCeConnection connection) : this()
        {
            CommandText = commandText;
            Connection = connection;
        }

        public override string CommandText
        {
            get { return commandText; }
            set { commandText = value ?? ""; }
        }

        public override int CommandTimeout { get; set; }
        public override CommandType CommandType { get; set; }
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; }

        public new SqlCeConnection Connection { get; set; }
        public new SqlCeTransaction Transaction { get; set; }
        public new SqlCeParameterCollection Parameters { get { return parameters; } }

        protected override DbConnection DbConnection
        {
            get { return Connection; }
            set { Connection = (SqlCeConnection)value; }
        }

        protected override DbTransaction DbTransaction
        {
            get { return Transaction; }
            set { Transaction = (SqlCeTransaction)value; }
        }

        protected override DbParameterCollection DbParameterCollection { get { return parameters; } }

        protected override DbParameter CreateDbParameter() { return new SqlCeParameter(); }

        // The SQL text is checked when it runs; there is nothing to keep between runs.
        public override void Prepare()
        {
            // The real Prepare makes a prepared version of the command on the data source, but
            // this one only checks that the connection is open.
            if (Connection == null || Connection.State != ConnectionState.Open)
                throw new InvalidOperationException("Prepare needs an open connection.");
        }

        public override void Cancel() { }

        public override int ExecuteNonQuery()
        {
            using (var command = Build())
            {
                try { return command.ExecuteNonQuery(); }
                catch (SqliteException ex) { throw SqlCeException.From(ex); }
            }
        }

        public override object ExecuteScalar()
        {
            using (var command = Build())
            {
                try { return command.ExecuteScalar(); }
                catch (SqliteException ex) { throw SqlCeException.From(ex); }
            }
        }

        public new SqlCeDataReader ExecuteReader()
        {
            return ExecuteReader(CommandBehavior.Default);
        }

        public new SqlCeDataReader ExecuteReader(CommandBehavior behavior)
        {
            var command = Build();
            try
            {
                var reader = command.ExecuteReader(behavior & ~CommandBehavior.CloseConnection);
                return new SqlCeDataReader(reader, command,
                    (behavior & CommandBehavior.CloseConnection) != 0 ? Connection : null);
            }
            catch (SqliteException ex)
            {
                command.Dispose();
                throw SqlCeException.From(ex);
            }
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior)
        {
            return ExecuteReader(behavior);
        }

        private SqliteCommand Build()
        {
            if (Connection == null)
                throw new InvalidOperationException("The command has no connection.");
            var command = Connection.Inner.CreateCommand();
            command.CommandText = commandText;
            command.CommandTimeout = CommandTimeout;
            if (Transaction != null)
                command.Transaction = Transaction.Inner;
            foreach (SqlCeParameter parameter in parameters)
                command.Parameters.Add(parameter.ToSqlite());
            return command;
        }
    }
}
