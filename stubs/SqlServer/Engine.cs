// SQL Server stand-in (replaces SQL Server's query processor): runs the statements of a batch or an RPC for one
// session. Ordinary DML/DDL goes to the session's SQLite connection (after Sql.cs's rewriting); the server-level
// statements the program's own code sends are carried out here: USE, SET, DECLARE, transactions, IF/TRY, EXEC of the
// system procedures used (sp_executesql, sp_helpuser, logins, users, roles), CREATE/DROP/ALTER DATABASE, BACKUP and
// RESTORE, logins/users/roles statements, ALTER INDEX ... REBUILD (REINDEX), and the sys.* / INFORMATION_SCHEMA views.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Threading;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    partial class Engine : IDisposable
    {
        readonly Session s;
        Server Srv => s.Server; Catalog Cat => Srv.Catalog;
        SqliteConnection conn; string db;
        int tranCount; byte[] tranDesc = new byte[8];
        bool noCount, fmtOnly;
        Dictionary<string, object> vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        int doneToken = 0xFD; long lastCount; SqlError lastError;

        const int CmdSelect = 0xC1, CmdInsert = 0xC3, CmdDelete = 0xC4, CmdUpdate = 0xC5;

        public Engine(Session session) { s = session; }
        public bool InTransaction => tranCount > 0;
        public void Dispose() { conn?.Dispose(); conn = null; }
        public void ResetOptions() { noCount = false; fmtOnly = false; }

        public void Open(string database)
        {
            // Here, USE inside an open transaction fails with 3916. SQL Server allows a change of
            // database while a transaction is open.
            if (InTransaction) throw new SqlError(3916, "The stand-in cannot change the database inside an open transaction.");
            var c = Cat.Connect(database, true);
            conn?.Dispose(); conn = c; db = database;
        }

        // ---------------- entry points ----------------
        public void RunBatch(string sql, Dictionary<string, object> prms, bool inProc)
        {
            var saveVars = vars; int saveToken = doneToken;
            vars = prms; doneToken = inProc ? 0xFF : 0xFD;
            try
            {
                foreach (var part in Sql.SplitGo(sql))
                    foreach (var st in Sql.Parse(Sql.Tokenize(part))) Exec(st);
            }
            catch (ReturnSignal) { }
            finally { vars = saveVars; doneToken = saveToken; }
        }

        public void RunRpc(string proc, List<KeyValuePair<string, object>> args)
        {
            string name = Sql.Unquote(proc).ToLowerInvariant();
            int saveToken = doneToken; doneToken = 0xFF;
            try
            {
                if (name == "sp_executesql") ExecuteSql(args);
                else CallProc(name, args);
            }
            finally { doneToken = saveToken; }
        }

        void ExecuteSql(List<KeyValuePair<string, object>> args)
        {
            if (args.Count == 0 || !(args[0].Value is string stmt)) throw new SqlError(214, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.");
            var prms = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            foreach (var a in args.Skip(2)) prms[a.Key.StartsWith("@") ? a.Key : "@" + a.Key] = a.Value;
            RunBatch(stmt, prms, true);
        }

        class ReturnSignal : Exception { }

        public SqlError Translate(Exception e)
        {
            if (e is SqlError se) return se;
            string m = e.Message;
            int at = m.IndexOf("\r\n"); if (at < 0) at = m.IndexOf('\n');
            string detail = at >= 0 ? m.Substring(at).Trim() : m;
            if (detail.StartsWith("no such table: ")) return new SqlError(208, "Invalid object name '" + detail.Substring(15) + "'.");
            if (detail.StartsWith("no such column: ")) return new SqlError(207, "Invalid column name '" + detail.Substring(16) + "'.");
            // Every SQLite UNIQUE failure becomes 2627. SQL Server reports a duplicate in a unique
            // index that is not a constraint as 2601.
            if (detail.Contains("UNIQUE constraint failed")) return new SqlError(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key (" + detail + ").", 14);
            if (detail.Contains("NOT NULL constraint failed")) return new SqlError(515, "Cannot insert the value NULL into a column that does not allow nulls (" + detail + ").");
            if (detail.Contains("already exists")) return new SqlError(2714, "There is already an object with that name in the database (" + detail + ").");
            if (detail.Contains("syntax error")) return new SqlError(102, "Incorrect syntax (" + detail + ").", 15);
            // Any other SQLite error gets number 50000, the same number SQL Server gives to a
            // RAISERROR that uses message text.
            if (e is SqliteException) return new SqlError(50000, detail);
            Console.Error.WriteLine(e);
            return new SqlError(50000, e.GetType().Name + ": " + e.Message);
        }

        // ---------------- statements ----------------
        void Exec(Stmt st)
        {
            switch (st)
            {
                case IfStmt i:
                    if (Condition(i.Cond)) Exec(i.Then); else if (i.Else != null) Exec(i.Else);
                    break;
                case BlockStmt b: foreach (var x in b.Body) Exec(x); break;
                case TryStmt t:
                    try { Exec(t.Try); }
                    catch (Exception e) when (!(e is ReturnSignal)) { lastError = Translate(e); Exec(t.Catch); }
                    break;
                default: ExecSimple(((SimpleStmt)st).T); break;
            }
        }

        bool Condition(List<Tok> cond)
        {
            RefreshViews(cond);
            return Convert.ToInt64(Scalar("SELECT CASE WHEN (" + Sql.ToSqlite(cond) + ") THEN 1 ELSE 0 END")) == 1;
        }

        static string Up(List<Tok> t, int i) => i < t.Count ? t[i].Up : null;

        void ExecSimple(List<Tok> t)
        {
            string a = Up(t, 0), b = Up(t, 1);
            switch (a)
            {
                case "USE": s.ChangeDatabase(AccessibleDb(Name(t[1]))); return;
                case "SET": SetStatement(t); return;
                case "DECLARE": Declare(t); return;
                case "PRINT": s.SendInfo(Convert.ToString(Eval(t.Skip(1).ToList()), CultureInfo.InvariantCulture)); return;
                case "RETURN": throw new ReturnSignal();
                case "RAISERROR":
                    {
                        var args = Sql.Args(t, 1, out _);
                        int sev = args.Count > 1 ? Convert.ToInt32(Eval(args[1])) : 16;
                        var msg = Convert.ToString(Eval(args[0]));
                        if (sev <= 10) { s.SendInfo(msg); return; }
                        // The message is used as evaluated: no printf-style arguments are
                        // substituted, a numeric message id is not looked up, and the state is
                        // ignored. The number is always 50000, and a severity above 16 is lowered
                        // to 16. SQL Server formats the message and keeps the severity it was
                        // given.
                        throw new SqlError(50000, msg, (byte)Math.Min(sev, 16));
                    }
                case "BEGIN": BeginTransaction(); return;
                case "COMMIT":
                    if (!InTransaction) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
                    EndTransaction(true); return;
                case "ROLLBACK":
                    if (!InTransaction) throw new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
                    // A named ROLLBACK TRAN always rolls back to a savepoint of that name. SQL
                    // Server also accepts the name given to the outermost BEGIN TRAN, and then
                    // rolls back the whole transaction.
                    if (t.Count > 2 && t[1].IsAny("TRAN", "TRANSACTION")) { RollbackToSavepoint(Value(t[2]).ToString()); return; }
                    EndTransaction(false); return;
                case "SAVE": Savepoint(Convert.ToString(Value(t[2]))); return;
                case "GRANT": case "REVOKE": case "DENY": return; // accepted; the stand-in checks database access, not object permissions
                case "EXEC": case "EXECUTE": ExecStatement(t); return;
                case "BACKUP": Backup(t); return;
                case "RESTORE": Restore(t); return;
                case "DBCC": Dbcc(t); return;
                // TRUNCATE runs as a plain DELETE, so SQLite's delete triggers fire and the DONE
                // carries no row count. SQL Server's TRUNCATE TABLE fires no DELETE triggers.
                case "TRUNCATE": Run("DELETE FROM " + Sql.Text(Sql.StripSchemas(t.Skip(2).ToList())), 0, false); return;
                case "CREATE":
                    switch (b)
                    {
                        case "DATABASE": CreateDatabase(Name(t[2])); return;
                        case "LOGIN": CreateLogin(t); return;
                        case "USER": CreateUser(t); return;
                        case "ROLE": CreateRole(Name(t[2])); return;
                        case "TABLE": case "INDEX": case "UNIQUE": case "CLUSTERED": case "NONCLUSTERED": Run(Sql.Text(Sql.Ddl(t)), 0, false); return;
                        case "VIEW": Run(Sql.ToSqlite(t), 0, false); return;
                        // CREATE SCHEMA dbo is accepted and does nothing, and any other name falls
                        // through to error 40000. In SQL Server, dbo already exists in every
                        // database, so CREATE SCHEMA dbo fails there, while other names create a
                        // schema.
                        case "SCHEMA": if (t.Count > 2 && Name(t[2]).Equals("dbo", StringComparison.OrdinalIgnoreCase)) return; break;
                    }
                    throw new SqlError(40000, "CREATE " + b + " is not supported by the stand-in.");
                case "DROP":
                    switch (b)
                    {
                        case "DATABASE": DropDatabases(t); return;
                        case "LOGIN": Admin("securityadmin"); Cat.DropLogin(Name(t[2])); return;
                        case "USER": DropUser(Name(t[2]), 15151); return;
                        case "ROLE": DropRole(Name(t[2])); return;
                        case "INDEX":
                            {
                                // DROP INDEX ix ON t | DROP INDEX t.ix
                                var names = t.Skip(2).TakeWhile(x => !x.Is("ON")).Where(x => x.IsName).ToList();
                                Run("DROP INDEX " + names[names.Count - 1].Sql(), 0, false); return;
                            }
                        case "TABLE": case "VIEW": Run(Sql.Text(Sql.StripSchemas(t)), 0, false); return;
                    }
                    throw new SqlError(40000, "DROP " + b + " is not supported by the stand-in.");
                case "ALTER":
                    switch (b)
                    {
                        case "DATABASE": AlterDatabase(t); return;
                        case "LOGIN": AlterLogin(t); return;
                        case "ROLE": AlterRole(t); return;
                        case "SERVER":
                            if (Up(t, 2) == "ROLE" && t.Count > 6) { Admin("securityadmin"); Cat.ServerRoleMember(Name(t[3]), Name(t[6]), Up(t, 4) == "ADD"); return; }
                            break;
                        case "TABLE": AlterTable(t); return;
                        case "INDEX":
                            // ALTER INDEX ALL|ix ON t REBUILD|REORGANIZE: SQLite's REINDEX rebuilds the table's indexes from its rows.
                            int on = t.FindIndex(x => x.Is("ON"));
                            Run("REINDEX " + Sql.StripSchemas(t.Skip(on + 1).ToList())[0].Sql(), 0, false); return;
                    }
                    throw new SqlError(40000, "ALTER " + b + " is not supported by the stand-in.");
                default: Dml(t); return;
            }
        }

        void Dml(List<Tok> t)
        {
            RefreshViews(t);
            foreach (var v in t.Where(x => x.Kind == K.Var && !x.Text.StartsWith("@@")))
                if (!vars.ContainsKey(v.Text)) throw new SqlError(137, "Must declare the scalar variable \"" + v.Text + "\".", 15);
            string a = t[0].Up;
            int cmd = a == "SELECT" || a == "WITH" ? CmdSelect : a == "INSERT" ? CmdInsert : a == "UPDATE" ? CmdUpdate : a == "DELETE" ? CmdDelete : 0;
            if (fmtOnly && cmd != CmdSelect) return;
            Run(Sql.ToSqlite(t), cmd, cmd != 0);
        }

        SqliteCommand Command(string sql)
        {
            var cmd = new SqliteCommand(sql, conn);
            foreach (var kv in vars)
                if (sql.IndexOf(kv.Key, StringComparison.OrdinalIgnoreCase) >= 0)
                    cmd.Parameters.AddWithValue(kv.Key, TdsValues.ToStorage(kv.Value));
            return cmd;
        }

        object Scalar(string sql)
        {
            using (var cmd = Command(sql))
            {
                var v = cmd.ExecuteScalar();
                return v is DBNull ? null : v;
            }
        }

        object Eval(List<Tok> expr)
        {
            if (expr.Count == 1 && expr[0].Kind == K.Var && !expr[0].Text.StartsWith("@@")) return Value(expr[0]);
            RefreshViews(expr);
            return Scalar("SELECT " + Sql.ToSqlite(expr));
        }

        /// <summary>Runs one SQLite statement: a result set when it returns columns, else DONE with the rows affected.</summary>
        void Run(string sql, int curCmd, bool counted)
        {
            using (var cmd = Command(sql))
            using (var r = cmd.ExecuteReader())
            {
                if (r.FieldCount > 0) { Send(Read(r, sql)); return; }
                lastCount = Math.Max(r.RecordsAffected, 0);
                Done(curCmd, lastCount, counted);
            }
        }

        void Done(int curCmd, long count, bool counted) =>
            s.Out.Done(doneToken, 1 | (counted && !noCount ? 0x10 : 0), curCmd, count);

        ResultSet Read(SqliteDataReader r, string sql)
        {
            var rs = new ResultSet(); int n = r.FieldCount;
            var known = new ColType?[n];
            for (int i = 0; i < n; i++)
            {
                string decl = r.GetDataTypeName(i);
                known[i] = TdsValues.FromDeclared(decl);
                // an expression without an alias has no column name in SQL Server (SQLite names it after its text)
                string name = r.GetName(i);
                if (known[i] == null && (name.Contains("(") || name.Contains(" ")) && !sql.Contains("\"" + name + "\"")) name = "";
                rs.Columns.Add(new Column(name, known[i] ?? ColType.NVarChar, TdsValues.ScaleOf(decl)));
            }
            if (!fmtOnly)
                while (r.Read())
                {
                    var row = new object[n];
                    for (int i = 0; i < n; i++)
                    {
                        try { row[i] = r.IsDBNull(i) ? null : r.GetValue(i); }
                        catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
                        { throw new SqlError(241, "Conversion failed when converting the value of column '" + r.GetName(i) + "' to " + r.GetDataTypeName(i) + "."); }
                    }
                    rs.Rows.Add(row);
                }
            for (int i = 0; i < n; i++)
                if (known[i] == null)
                {
                    var first = rs.Rows.Select(x => x[i]).FirstOrDefault(x => x != null);
                    if (first != null) rs.Columns[i].Type = TdsValues.FromValue(first);
                    if (rs.Columns[i].Type == ColType.Int && rs.Rows.Any(x => x[i] is long l && (l > int.MaxValue || l < int.MinValue))) rs.Columns[i].Type = ColType.BigInt;
                }
            return rs;
        }

        void Send(ResultSet rs)
        {
            var w = s.Out;
            TdsValues.WriteMetadata(w, rs.Columns);
            if (!fmtOnly)
                foreach (var row in rs.Rows)
                {
                    var v = new object[row.Length];
                    for (int i = 0; i < row.Length; i++)
                    {
                        try { v[i] = TdsValues.Coerce(row[i], rs.Columns[i].Type); }
                        catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
                        { throw new SqlError(245, "Conversion failed when converting the value '" + row[i] + "' of column '" + rs.Columns[i].Name + "'."); }
                    }
                    TdsValues.WriteRow(w, rs.Columns, v);
                }
            lastCount = rs.Rows.Count;
            Done(CmdSelect, rs.Rows.Count, true);
        }

        // ---------------- SET / DECLARE / values ----------------
        void SetStatement(List<Tok> t)
        {
            if (t.Count > 2 && t[1].Kind == K.Var && t[2].IsSym("=")) { vars[t[1].Text] = Eval(t.Skip(3).ToList()); return; }
            bool on = t.Count > 2 && t[t.Count - 1].Is("ON");
            if (t[1].Is("NOCOUNT")) noCount = on;
            else if (t[1].Is("FMTONLY")) fmtOnly = on;
            // other SET options (ANSI_*, QUOTED_IDENTIFIER, XACT_ABORT, TRANSACTION ISOLATION LEVEL, NO_BROWSETABLE, ...)
            // have no counterpart in SQLite and are accepted as they are.
        }

        void Declare(List<Tok> t)
        {
            var parts = Sql.Args(new List<Tok> { new Tok(K.Sym, "(") }.Concat(t.Skip(1)).Concat(new[] { new Tok(K.Sym, ")") }).ToList(), 0, out _);
            foreach (var p in parts)
            {
                if (p.Count == 0 || p[0].Kind != K.Var) throw new SqlError(102, "Incorrect syntax near 'DECLARE'.", 15);
                if (p.Count > 1 && p[1].Is("TABLE")) throw new SqlError(40000, "Table variables are not supported by the stand-in.");
                int eq = p.FindIndex(x => x.IsSym("="));
                vars[p[0].Text] = eq > 0 ? Eval(p.Skip(eq + 1).ToList()) : null;
            }
        }

        object Value(Tok t)
        {
            if (t.Kind == K.Var)
            {
                if (!vars.TryGetValue(t.Text, out var v)) throw new SqlError(137, "Must declare the scalar variable \"" + t.Text + "\".", 15);
                return v is DBNull ? null : v;
            }
            // A literal with a decimal point becomes a double. An integer literal is parsed as a
            // long, and one beyond that range throws an OverflowException. SQL Server types such
            // literals as decimal.
            if (t.Kind == K.Num) return t.Text.Contains(".") ? (object)double.Parse(t.Text, CultureInfo.InvariantCulture) : long.Parse(t.Text);
            if (t.Is("NULL")) return null;
            return t.Text;
        }

        /// <summary>A name given as identifier, string or variable.</summary>
        string Name(Tok t) => Convert.ToString(Value(t));

        string AccessibleDb(string name)
        {
            var real = Cat.DatabaseName(name);
            if (real == null) throw new SqlError(911, "Database '" + name + "' does not exist. Make sure that the name is entered correctly.");
            if (!Cat.HasDbAccess(real, s.Login))
                throw new SqlError(916, "The server principal \"" + s.Login + "\" is not able to access the database \"" + real + "\" under the current security context.", 14);
            return real;
        }

        // ---------------- transactions ----------------
        public void BeginTransaction()
        {
            if (tranCount == 0)
            {
                Catalog.Exec(conn, "BEGIN");
                tranDesc = BitConverter.GetBytes(Interlocked.Increment(ref Catalog.TranCounter));
                s.Out.EnvChangeBin(8, tranDesc, new byte[0]);
            }
            tranCount++;
        }

        public void EndTransaction(bool commit)
        {
            if (commit && tranCount > 1) { tranCount--; return; }
            tranCount = 0;
            try { Catalog.Exec(conn, commit ? "COMMIT" : "ROLLBACK"); }
            catch (SqliteException) when (!commit) { }
            catch (SqliteException) { try { Catalog.Exec(conn, "ROLLBACK"); } catch (SqliteException) { } s.Out.EnvChangeBin(10, new byte[0], tranDesc); throw; }
            s.Out.EnvChangeBin(commit ? 9 : 10, new byte[0], tranDesc);
        }

        public void Savepoint(string name)
        {
            if (!InTransaction) throw new SqlError(628, "Cannot issue SAVE TRANSACTION when there is no active transaction.");
            Catalog.Exec(conn, "SAVEPOINT \"" + name.Replace("\"", "\"\"") + "\"");
        }
        public void RollbackToSavepoint(string name) => Catalog.Exec(conn, "ROLLBACK TO \"" + name.Replace("\"", "\"\"") + "\"");

        // ---------------- scalar functions (called back from SQLite) ----------------
        public object Function(string name, object[] a)
        {
            string Arg(int i) => i < a.Length && a[i] != null && !(a[i] is DBNull) ? Convert.ToString(a[i], CultureInfo.InvariantCulture) : null;
            switch (name)
            {
                case "atat":
                    switch (Arg(0))
                    {
                        case "SERVERNAME": return s.ServerName;
                        case "SERVICENAME": return "MSSQLSERVER";
                        case "VERSION": return "SQL Server stand-in 11.0.0.0 (TDS 7.4 over SQLite " + conn.ServerVersion + ") on " + Environment.OSVersion;
                        case "SPID": return (long)s.GetHashCode() % 32000 + 51;
                        case "TRANCOUNT": return (long)tranCount;
                        case "ROWCOUNT": return lastCount;
                        // @@ERROR is always 0, even right after a failed statement or inside
                        // CATCH. SQL Server returns the error number of the last statement.
                        case "ERROR": return 0L;
                        // SQLite's last_insert_rowid gives the rowid of the latest insert on this
                        // connection, including inserts into tables that have no identity column.
                        // SQL Server's @@IDENTITY is NULL after an insert that touched no identity
                        // column.
                        case "IDENTITY": return Scalar("SELECT last_insert_rowid()");
                        case "LANGUAGE": return "us_english";
                        default: throw new SqlError(40000, "@@" + Arg(0) + " is not supported by the stand-in.");
                    }
                case "serverproperty": return ServerProperty(Arg(0));
                case "has_dbaccess":
                    {
                        var real = Cat.DatabaseName(Arg(0));
                        return real == null ? null : (object)(Cat.HasDbAccess(real, s.Login) ? 1L : 0L);
                    }
                case "is_srvrolemember":
                    {
                        string role = Arg(0), login = a.Length > 1 ? Arg(1) : s.Login;
                        if (!Catalog.ServerRoles.Contains(role, StringComparer.OrdinalIgnoreCase) || login == null || Cat.FindLogin(login) == null) return null;
                        return role.Equals("public", StringComparison.OrdinalIgnoreCase) || Cat.InServerRole(login, role) ? 1L : 0L;
                    }
                case "is_member": return IsMember(Arg(0));
                case "db_id": { var d = a.Length == 0 ? Cat.Database(db) : Cat.Database(Arg(0)); return d == null ? null : (object)(long)d.Id; }
                case "db_name":
                    {
                        if (a.Length == 0) return db;
                        return Cat.Databases().FirstOrDefault(d => d.Id.ToString() == Arg(0))?.Name;
                    }
                // With an argument, both functions give null here. SQL Server maps a SID or
                // principal id to the login's name.
                case "suser_sname": case "suser_name": return a.Length == 0 ? s.Login : null;
                case "user_name": return a.Length == 0 ? CurrentUser().Name : Principals().FirstOrDefault(p => p.Id.ToString() == Arg(0))?.Name;
                // The argument is ignored and the answer is always dbo. SQL Server returns the
                // schema with the given id, or the caller's default schema when there is no
                // argument.
                case "schema_name": return "dbo";
                case "databasepropertyex":
                    {
                        var d = Cat.Database(Arg(0)); if (d == null) return null;
                        // These answers are fixed for every database; for example, Recovery is
                        // always SIMPLE, whereas SQL Server reports each database's own setting.
                        switch ((Arg(1) ?? "").ToLowerInvariant())
                        {
                            case "status": return "ONLINE";
                            case "useraccess": return "MULTI_USER";
                            case "updateability": return "READ_WRITE";
                            case "recovery": return "SIMPLE";
                            case "collation": return "SQL_Latin1_General_CP1_CI_AS";
                            default: return null;
                        }
                    }
                case "error_message": return lastError?.Message;
                case "error_number": return lastError == null ? null : (object)(long)lastError.Number;
                case "objname": return Arg(0) == null ? null : Sql.Unquote(Arg(0));
                case "newid": return Guid.NewGuid();
                case "getdate": case "sysdatetime": return DateTime.Now;
                case "getutcdate": return DateTime.UtcNow;
                case "len": return Arg(0)?.TrimEnd(' ').Length;
                default: return null;
            }
        }

        object ServerProperty(string p)
        {
            switch ((p ?? "").ToLowerInvariant())
            {
                case "productversion": return "11.0.0.0";
                case "productlevel": return "RTM";
                case "edition": return "SQLite stand-in";
                case "engineedition": return 3L;
                case "machinename": case "servername": case "computernamephysicalnetbios": return s.ServerName;
                case "instancename": return null;
                case "isintegratedsecurityonly": case "isclustered": case "issingleuser": case "isfulltextinstalled": return 0L;
                case "collation": return "SQL_Latin1_General_CP1_CI_AS";
                case "instancedefaultdatapath": case "instancedefaultlogpath": return Srv.DataDir + "/";
                case "instancedefaultbackuppath": return Srv.BackupDir + "/";
                case "processid": return (long)System.Diagnostics.Process.GetCurrentProcess().Id;
                default: return null;
            }
        }
    }
}
