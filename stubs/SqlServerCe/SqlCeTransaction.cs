// Stand-in for System.Data.SqlServerCe.SqlCeTransaction (SQL Server Compact): a SQLite transaction.
using System;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeTransaction : DbTransaction
    {
        private readonly SqlCeConnection connection;
        internal readonly SqliteTransaction Inner;

        internal SqlCeTransaction(SqlCeConnection connection, SqliteTransaction inner)
        {
            this.connection = connection;
            Inner = inner;
        }

        protected override DbConnection DbConnection { get { return connection; } }

        public override IsolationLevel IsolationLevel { get { return Inner.IsolationLevel; } }

        /// <summary>
        /// This stub has no Commit(CommitMode) overload, which the SQL Server Compact class has.
        /// </summary>
        public override void Commit()
        {
            try { Inner.Commit(); }
            catch (SqliteException ex) { throw SqlCeException.From(ex); }
        }

        public override void Rollback()
        {
            try { Inner.Rollback(); }
            catch (SqliteException ex) { throw SqlCeException.From(ex); }
        }
    }
}
