// SQL Server stand-in (replaces SQL Server's administration statements): EXEC of the system procedures the program
// calls, logins, database users and roles, CREATE/DROP/ALTER DATABASE, BACKUP/RESTORE (a backup file is a SQLite copy
// of the database plus a header table), ALTER TABLE, and the sys.* / INFORMATION_SCHEMA views (filled on demand into
// in-memory schemas attached to the session's connection, so that any query over them runs in SQLite).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Threading;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    partial class Engine
    {
        // ---------------- EXEC ----------------
        void ExecStatement(List<Tok> t)
        {
            int i = 1; string returnVar = null;
            if (t.Count > 3 && t[1].Kind == K.Var && t[2].IsSym("=")) { returnVar = t[1].Text; i = 3; }
            if (t[i].IsSym("("))
            {
                // EXEC ('text' + @var ...): dynamic SQL, the pieces joined as strings
                var inner = Sql.Args(t, i, out _)[0].Select(x => x.IsSym("+") ? new Tok(K.Sym, "||") : x).ToList();
                RunBatch(Convert.ToString(Eval(inner)), vars, false);
                return;
            }
            var nameToks = new List<Tok>();
            while (i < t.Count && (t[i].IsName || t[i].IsSym("."))) nameToks.Add(t[i++]);
            string name = nameToks.Last(x => x.IsName).Text.ToLowerInvariant();
            var args = new List<KeyValuePair<string, object>>();
            if (i < t.Count)
            {
                var list = Sql.Args(new List<Tok> { new Tok(K.Sym, "(") }.Concat(t.Skip(i)).Concat(new[] { new Tok(K.Sym, ")") }).ToList(), 0, out _);
                foreach (var a0 in list)
                {
                    var a = a0.Where(x => !x.IsAny("OUTPUT", "OUT")).ToList();
                    string key = "";
                    if (a.Count > 2 && a[0].Kind == K.Var && a[1].IsSym("=")) { key = a[0].Text; a = a.Skip(2).ToList(); }
                    if (a.Count == 1 && a[0].Is("DEFAULT")) continue;
                    object v = a.Count == 1 ? Value(a[0]) : Eval(a);
                    args.Add(new KeyValuePair<string, object>(key, v));
                }
            }
            // Every name goes to CallProc, which knows only the system procedures in its switch.
            // EXEC of a procedure created in the database therefore fails with 2812, where SQL
            // Server runs it.
            CallProc(name, args);
            if (returnVar != null) vars[returnVar] = 0;
        }

        static string Arg(List<KeyValuePair<string, object>> a, int pos, string name)
        {
            foreach (var kv in a) if (string.Equals(kv.Key, name, StringComparison.OrdinalIgnoreCase)) return Str(kv.Value);
            return pos < a.Count && string.IsNullOrEmpty(a[pos].Key) ? Str(a[pos].Value) : null;
        }
        static string Str(object v) => v == null || v is DBNull ? null : Convert.ToString(v, CultureInfo.InvariantCulture);

        void CallProc(string name, List<KeyValuePair<string, object>> a)
        {
            switch (name)
            {
                case "sp_executesql":
                    ExecuteSql(a.Select((kv, i) => i < 2 ? new KeyValuePair<string, object>("", kv.Value) : kv).ToList()); return;
                case "sp_helpuser": HelpUser(Arg(a, 0, "@name_in_db")); return;
                case "sp_addlogin":
                    Admin("securityadmin");
                    Cat.CreateLogin(Arg(a, 0, "@loginame"), Arg(a, 1, "@passwd"), Arg(a, 2, "@defdb") ?? "master"); return;
                case "sp_droplogin": Admin("securityadmin"); Cat.DropLogin(Arg(a, 0, "@loginame")); return;
                // The old password at position 0 is never read, so a login changes its own
                // password without it. SQL Server asks for the old password unless the login has
                // ALTER ANY LOGIN.
                case "sp_password":
                    {
                        string login = Arg(a, 2, "@loginame") ?? s.Login;
                        if (!login.Equals(s.Login, StringComparison.OrdinalIgnoreCase)) Admin("securityadmin");
                        Cat.SetPassword(login, Arg(a, 1, "@new")); return;
                    }
                case "sp_addsrvrolemember": Admin("securityadmin"); Cat.ServerRoleMember(Arg(a, 1, "@rolename"), Arg(a, 0, "@loginame"), true); return;
                case "sp_dropsrvrolemember": Admin("securityadmin"); Cat.ServerRoleMember(Arg(a, 1, "@rolename"), Arg(a, 0, "@loginame"), false); return;
                case "sp_grantdbaccess": { string l = Arg(a, 0, "@loginame"); AddUser(Arg(a, 1, "@name_in_db") ?? l, l); return; }
                case "sp_adduser":
                    {
                        string l = Arg(a, 0, "@loginame"), u = Arg(a, 1, "@name_in_db") ?? l, role = Arg(a, 2, "@grpname");
                        AddUser(u, l); if (role != null) RoleMember(role, u, true); return;
                    }
                case "sp_revokedbaccess": DropUser(Arg(a, 0, "@name_in_db"), 15008); return;
                case "sp_dropuser": DropUser(Arg(a, 0, "@name_in_db"), 15008); return;
                case "sp_addrole": CreateRole(Arg(a, 0, "@rolename")); return;
                case "sp_droprole": DropRole(Arg(a, 0, "@rolename")); return;
                case "sp_addrolemember": RoleMember(Arg(a, 0, "@rolename"), Arg(a, 1, "@membername"), true); return;
                case "sp_droprolemember": RoleMember(Arg(a, 0, "@rolename"), Arg(a, 1, "@membername"), false); return;
                case "sp_databases":
                    {
                        var rs = new ResultSet("DATABASE_NAME:nvarchar", "DATABASE_SIZE:int", "REMARKS:nvarchar");
                        // SQL Server's sp_databases also lists tempdb. Here tempdb and any
                        // database whose file is missing are left out, and the size is the main
                        // file's byte length over 1024, without its -wal file.
                        foreach (var d in Cat.Databases())
                            if (d.Name != "tempdb" && File.Exists(Cat.FileOf(d.Name))) rs.Add(d.Name, (int)(new FileInfo(Cat.FileOf(d.Name)).Length / 1024), null);
                        Send(rs); return;
                    }
                // SQL Server sends a caution message about renaming; none is sent here. Every
                // @objtype other than COLUMN is renamed with ALTER TABLE ... RENAME TO.
                case "sp_rename":
                    {
                        string obj = Arg(a, 0, "@objname"), to = Arg(a, 1, "@newname"), kind = Arg(a, 2, "@objtype");
                        var parts = Sql.Tokenize(obj).Where(x => x.IsName).Select(x => x.Text).Where(x => !x.Equals("dbo", StringComparison.OrdinalIgnoreCase)).ToList();
                        string Q(string x) => "\"" + x.Replace("\"", "\"\"") + "\"";
                        if (string.Equals(kind, "COLUMN", StringComparison.OrdinalIgnoreCase))
                            Catalog.Exec(conn, "ALTER TABLE " + Q(parts[0]) + " RENAME COLUMN " + Q(parts[1]) + " TO " + Q(to));
                        else Catalog.Exec(conn, "ALTER TABLE " + Q(parts[parts.Count - 1]) + " RENAME TO " + Q(to));
                        return;
                    }
                case "sp_msforeachtable":
                    {
                        // Only @command1 and the '?' placeholder are used. SQL Server's procedure
                        // also takes @command2, @command3, @replacechar, @whereand, @precommand
                        // and @postcommand, and none of these has any effect here. Views are
                        // skipped.
                        string command = Arg(a, 0, "@command1");
                        foreach (var table in UserTables().Where(x => x[1] == "table").Select(x => x[0]))
                            RunBatch(command.Replace("?", "[dbo].[" + table.Replace("]", "]]") + "]"), vars, true);
                        return;
                    }
            }
            throw new SqlError(2812, "Could not find stored procedure '" + name + "'.");
        }

        // ---------------- logins ----------------
        void Admin(string role)
        {
            // master.sqlite and the database files are changed outside the session's transaction, which SQL Server refuses too
            if (InTransaction) throw new SqlError(226, "This server-level statement is not allowed within a multi-statement transaction.");
            if (!Cat.InServerRole(s.Login, role))
                throw new SqlError(15247, "User does not have permission to perform this action.", 14);
        }

        void CreateLogin(List<Tok> t)
        {
            Admin("securityadmin");
            string name = Name(t[2]), pw = null, defdb = "master";
            for (int i = 3; i + 2 < t.Count; i++)
            {
                if (t[i].Is("PASSWORD") && t[i + 1].IsSym("=")) pw = Name(t[i + 2]);
                if (t[i].Is("DEFAULT_DATABASE") && t[i + 1].IsSym("=")) defdb = Name(t[i + 2]);
            }
            if (pw == null) throw new SqlError(40000, "The stand-in supports SQL logins WITH PASSWORD only.");
            Cat.CreateLogin(name, pw, defdb);
        }

        void AlterLogin(List<Tok> t)
        {
            string name = Name(t[2]);
            if (!name.Equals(s.Login, StringComparison.OrdinalIgnoreCase)) Admin("securityadmin");
            if (Cat.FindLogin(name) == null) throw new SqlError(15151, "Cannot alter the login '" + name + "', because it does not exist or you do not have permission.");
            // OLD_PASSWORD is never checked, unlike SQL Server, which requires it from a login
            // changing its own password without ALTER ANY LOGIN.
            for (int i = 3; i + 2 < t.Count; i++)
            {
                if (t[i].Is("PASSWORD") && t[i + 1].IsSym("=")) Cat.SetPassword(name, Name(t[i + 2]));
                if (t[i].Is("DEFAULT_DATABASE") && t[i + 1].IsSym("=")) Cat.SetDefaultDatabase(name, Name(t[i + 2]));
            }
            // ENABLE / DISABLE and other options are accepted without effect.
        }

        // ---------------- database users and roles ----------------
        List<Principal> Principals() => Catalog.Principals(conn, Cat.Database(db)?.Owner);

        Principal FindPrincipal(string name) => Principals().FirstOrDefault(p => p.Name.Equals(name ?? "", StringComparison.OrdinalIgnoreCase));

        Principal CurrentUser()
        {
            var all = Principals();
            if (Cat.InServerRole(s.Login, "sysadmin")) return all.First(p => p.Id == 1);
            return all.FirstOrDefault(p => p.Type == "S" && string.Equals(p.Login, s.Login, StringComparison.OrdinalIgnoreCase)) ?? all.First(p => p.Id == 2);
        }

        HashSet<int> RolesOf(int principal)
        {
            var members = Catalog.RoleMembers(conn); var roles = new HashSet<int> { 0 };
            var todo = new Queue<int>(); todo.Enqueue(principal);
            while (todo.Count > 0)
            {
                int p = todo.Dequeue();
                foreach (var m in members) if (m[1] == p && roles.Add(m[0])) todo.Enqueue(m[0]);
            }
            return roles;
        }

        object IsMember(string role)
        {
            var r = FindPrincipal(role);
            if (r == null || r.Type != "R") return null;
            var me = CurrentUser();
            if (me.Id == 1 && r.Id == 16384) return 1L;
            return RolesOf(me.Id).Contains(r.Id) ? 1L : 0L;
        }

        /// <summary>Managing users and roles needs sysadmin, db_owner, db_accessadmin or db_securityadmin.</summary>
        void DbAdmin()
        {
            var me = CurrentUser();
            if (me.Id == 1) return;
            var roles = RolesOf(me.Id);
            if (!roles.Contains(16384) && !roles.Contains(16385) && !roles.Contains(16386))
                throw new SqlError(15247, "User does not have permission to perform this action.", 14);
        }

        int NewPrincipalId() => Math.Max(5, Convert.ToInt32(Catalog.Query(conn, "SELECT IFNULL(MAX(principal_id), 4) + 1 FROM __si_principals")[0][0]));

        void AddUser(string user, string login)
        {
            DbAdmin();
            var l = Cat.FindLogin(login ?? "");
            if (l == null) throw new SqlError(15007, "'" + login + "' is not a valid login or you do not have permission.");
            if (FindPrincipal(user) != null) throw new SqlError(15023, "User, group, or role '" + user + "' already exists in the current database.");
            if (Principals().Any(p => p.Type == "S" && string.Equals(p.Login, l.Name, StringComparison.OrdinalIgnoreCase)))
                throw new SqlError(15063, "The login already has an account under a different user name.");
            Catalog.Exec(conn, "INSERT INTO __si_principals VALUES (@p0, @p1, 'S', @p2, 'dbo', @p3)", NewPrincipalId(), user, l.Name, DateTime.Now.ToString(TdsValues.DateFormat));
        }

        void CreateUser(List<Tok> t)
        {
            string user = Name(t[2]), login = user;
            int at = t.FindIndex(x => x.Is("LOGIN"));
            if (at > 0 && at + 1 < t.Count) login = Name(t[at + 1]);
            if (t.Any(x => x.Is("WITHOUT"))) throw new SqlError(40000, "Users WITHOUT LOGIN are not supported by the stand-in.");
            AddUser(user, login);
        }

        void DropUser(string user, int notFound)
        {
            DbAdmin();
            var p = FindPrincipal(user);
            if (p == null || p.Type != "S")
                throw new SqlError(notFound, notFound == 15008 ? "User '" + user + "' does not exist in the current database." : "Cannot drop the user '" + user + "', because it does not exist or you do not have permission.");
            if (p.Id < 5) throw new SqlError(15150, "Cannot drop the user '" + p.Name + "'.");
            Catalog.Exec(conn, "DELETE FROM __si_role_members WHERE member_id = @p0", p.Id);
            Catalog.Exec(conn, "DELETE FROM __si_principals WHERE principal_id = @p0", p.Id);
        }

        void CreateRole(string role)
        {
            DbAdmin();
            if (FindPrincipal(role) != null) throw new SqlError(15023, "User, group, or role '" + role + "' already exists in the current database.");
            Catalog.Exec(conn, "INSERT INTO __si_principals VALUES (@p0, @p1, 'R', NULL, NULL, @p2)", NewPrincipalId(), role, DateTime.Now.ToString(TdsValues.DateFormat));
        }

        void DropRole(string role)
        {
            DbAdmin();
            var p = FindPrincipal(role);
            if (p == null || p.Type != "R") throw new SqlError(15151, "Cannot drop the role '" + role + "', because it does not exist or you do not have permission.");
            if (p.Id < 5 || p.Fixed) throw new SqlError(15142, "Cannot drop the role '" + p.Name + "'.");
            if (Catalog.RoleMembers(conn).Any(m => m[0] == p.Id)) throw new SqlError(15144, "The role has members. It must be empty before it can be dropped.");
            Catalog.Exec(conn, "DELETE FROM __si_role_members WHERE member_id = @p0", p.Id);
            Catalog.Exec(conn, "DELETE FROM __si_principals WHERE principal_id = @p0", p.Id);
        }

        void RoleMember(string role, string member, bool add)
        {
            DbAdmin();
            var r = FindPrincipal(role);
            if (r == null || r.Type != "R" || r.Id == 0) throw new SqlError(15014, "The role '" + role + "' does not exist in the current database.");
            var m = FindPrincipal(member);
            if (m == null || m.Id == 0) throw new SqlError(15410, "User or role '" + member + "' does not exist in this database.");
            if (add) Catalog.Exec(conn, "INSERT OR IGNORE INTO __si_role_members VALUES (@p0, @p1)", r.Id, m.Id);
            else Catalog.Exec(conn, "DELETE FROM __si_role_members WHERE role_id = @p0 AND member_id = @p1", r.Id, m.Id);
        }

        void AlterRole(List<Tok> t)
        {
            // ALTER ROLE r ADD|DROP MEMBER m
            if (t.Count < 6 || !t[4].Is("MEMBER")) throw new SqlError(40000, "ALTER ROLE supports ADD MEMBER / DROP MEMBER only in the stand-in.");
            RoleMember(Name(t[2]), Name(t[5]), t[3].Is("ADD"));
        }

        void HelpUser(string name)
        {
            var all = Principals(); var members = Catalog.RoleMembers(conn);
            Principal only = null;
            if (name != null)
            {
                only = all.FirstOrDefault(p => p.Name.Equals(name, StringComparison.OrdinalIgnoreCase));
                if (only == null) throw new SqlError(15198, "The name supplied (" + name + ") is not a user, role, or aliased login.");
                if (only.Type == "R")
                {
                    var rr = new ResultSet("Role_name:nvarchar", "Role_id:int", "Users_in_role:nvarchar", "Userid:int");
                    foreach (var m in members.Where(x => x[0] == only.Id))
                        rr.Add(only.Name, only.Id, all.First(p => p.Id == m[1]).Name, m[1]);
                    Send(rr); return;
                }
            }
            var rs = new ResultSet("UserName:nvarchar", "RoleName:nvarchar", "LoginName:nvarchar", "DefDBName:nvarchar", "DefSchemaName:nvarchar", "UserID:int", "SID:varbinary");
            foreach (var u in all.Where(p => p.Type == "S" && (only == null || p == only)).OrderBy(p => p.Name, StringComparer.OrdinalIgnoreCase))
            {
                var login = u.Login == null ? null : Cat.FindLogin(u.Login);
                var roles = members.Where(m => m[1] == u.Id).Select(m => all.First(p => p.Id == m[0]).Name).ToList();
                if (roles.Count == 0) roles.Add("public");
                foreach (var r in roles)
                    rs.Add(u.Name, r, login?.Name, login?.DefaultDatabase ?? (u.Id < 5 ? null : "master"), u.Schema, u.Id, u.Id == 1 ? new byte[] { 1 } : Catalog.Sid(u.Login));
            }
            Send(rs);
        }

        // ---------------- databases ----------------
        static void CheckDbName(string name)
        {
            if (string.IsNullOrWhiteSpace(name) || name.Length > 123 || name.IndexOfAny("/\\:*?\"<>|;".ToCharArray()) >= 0 || name.StartsWith("."))
                throw new SqlError(40000, "The database name '" + name + "' cannot be used by the stand-in (one file per database).");
        }

        void CreateDatabase(string name)
        {
            Admin("dbcreator"); CheckDbName(name);
            if (Cat.DatabaseName(name) != null) throw new SqlError(1801, "Database '" + name + "' already exists. Choose a different database name.");
            Cat.DeleteFiles(name);
            using (Cat.Connect(name)) { }
            Cat.Register(name, s.Login);
        }

        /// <summary>Ends the other sessions in the database and waits until they have closed their SQLite connections.</summary>
        void TakeOver(string name)
        {
            Srv.KillUsers(name, s);
            for (int i = 0; i < 100 && Srv.InUse(name, s); i++) Thread.Sleep(50);
        }

        void DropDatabases(List<Tok> t)
        {
            Admin("dbcreator");
            bool ifExists = t.Count > 3 && t[2].Is("IF") && t[3].Is("EXISTS");
            foreach (var nameTok in t.Skip(ifExists ? 4 : 2).Where(x => !x.IsSym(",")))
            {
                string name = Name(nameTok), real = Cat.DatabaseName(name);
                if (real == null) { if (ifExists) continue; throw new SqlError(3701, "Cannot drop the database '" + name + "', because it does not exist or you do not have permission.", 11); }
                if (Catalog.SystemDatabases.Contains(real.ToLowerInvariant())) throw new SqlError(3708, "Cannot drop the database '" + real + "' because it is a system database.");
                if (real.Equals(db, StringComparison.OrdinalIgnoreCase)) throw new SqlError(3702, "Cannot drop database \"" + real + "\" because it is currently in use.");
                // Other sessions in the database are ended first, so the drop goes ahead. SQL
                // Server refuses it with 3702 while another connection uses the database.
                TakeOver(real);
                Cat.Unregister(real);
                Cat.DeleteFiles(real);
            }
        }

        void AlterDatabase(List<Tok> t)
        {
            string name = Name(t[2]), real = Cat.DatabaseName(name);
            if (real == null) throw new SqlError(5011, "User does not have permission to alter database '" + name + "', the database does not exist, or the database is not in a state that allows access checks.", 14);
            Admin("dbcreator");
            // Other sessions are ended at once, but no single-user state is kept: they can connect
            // again straight away, unlike in SQL Server.
            if (t.Count > 4 && t[3].Is("SET") && t[4].Is("SINGLE_USER")) { TakeOver(real); return; }
            if (t.Count > 6 && t[3].Is("MODIFY") && t[4].Is("NAME"))
            {
                string to = Name(t[6]); CheckDbName(to);
                if (Cat.DatabaseName(to) != null) throw new SqlError(1801, "Database '" + to + "' already exists. Choose a different database name.");
                if (real.Equals(db, StringComparison.OrdinalIgnoreCase)) throw new SqlError(5030, "The database could not be exclusively locked to perform the operation.");
                // Other sessions are ended here. SQL Server instead fails with 5030 while another
                // connection holds the database.
                TakeOver(real);
                foreach (var suffix in new[] { "", "-wal", "-shm" })
                    if (File.Exists(Cat.FileOf(real) + suffix)) File.Move(Cat.FileOf(real) + suffix, Cat.FileOf(to) + suffix);
                Cat.Rename(real, to);
                return;
            }
            // SET MULTI_USER and the other database options have no counterpart in SQLite: accepted without effect.
        }

        /// <summary>A backup path as the client built it (possibly with '\'), on this machine's file system.</summary>
        string HostPath(string path)
        {
            if (string.IsNullOrEmpty(path)) throw new SqlError(3201, "Cannot open backup device ''.");
            path = path.Replace('\\', '/');
            while (path.Contains("//")) path = path.Replace("//", "/");
            return Path.IsPathRooted(path) ? path : Path.Combine(Srv.BackupDir, path);
        }

        string DiskPath(List<Tok> t)
        {
            int at = t.FindIndex(x => x.Is("DISK"));
            if (at < 0 || at + 2 >= t.Count) throw new SqlError(40000, "The stand-in supports backups TO DISK / FROM DISK only.");
            return HostPath(Name(t[at + 2]));
        }

        void Backup(List<Tok> t)
        {
            if (!t[1].Is("DATABASE")) throw new SqlError(40000, "BACKUP " + t[1].Text + " is not supported by the stand-in (databases are backed up whole).");
            string real = AccessibleDb(Name(t[2]));
            if (CurrentUser().Id != 1 && !Cat.InServerRole(s.Login, "sysadmin")) Admin("sysadmin");
            string path = DiskPath(t), dir = Path.GetDirectoryName(path);
            if (!Directory.Exists(dir)) throw new SqlError(3201, "Cannot open backup device '" + path + "'. Operating system error 3(The system cannot find the path specified.).");
            string tmp = path + ".tmp";
            if (File.Exists(tmp)) File.Delete(tmp);
            var start = DateTime.Now;
            using (var c = Cat.Connect(real)) Catalog.Exec(c, "VACUUM INTO @p0", tmp);
            using (var c = new SqliteConnection("Data Source=" + tmp + ";Pooling=False"))
            {
                c.Open();
                Catalog.Exec(c, "CREATE TABLE __si_backup (DatabaseName TEXT, ServerName TEXT, UserName TEXT, BackupStartDate TEXT, BackupFinishDate TEXT, DatabaseCreationDate TEXT)");
                Catalog.Exec(c, "INSERT INTO __si_backup VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", real, s.ServerName, s.Login,
                    start.ToString(TdsValues.DateFormat), DateTime.Now.ToString(TdsValues.DateFormat), Cat.Database(real).Created.ToString(TdsValues.DateFormat));
            }
            // WITH INIT and NOINIT alike: the file holds one backup set, this one.
            if (File.Exists(path)) File.Delete(path);
            File.Move(tmp, path);
            long pages = new FileInfo(path).Length / 8192;
            // SQL Server's messages also give the time taken, the rate in MB/sec and a line for
            // the log file. Here there are only page counts, taken as the file length over 8192.
            s.SendInfo("Processed " + pages + " pages for database '" + real + "', file '" + real + "' on file 1.");
            s.SendInfo("BACKUP DATABASE successfully processed " + pages + " pages.");
        }

        /// <summary>Reads the header of a backup file written by Backup.</summary>
        object[] BackupHeader(string path)
        {
            if (!File.Exists(path)) throw new SqlError(3201, "Cannot open backup device '" + path + "'. Operating system error 2(The system cannot find the file specified.).");
            try
            {
                using (var c = new SqliteConnection("Data Source=" + path + ";Pooling=False;Read Only=True"))
                {
                    c.Open();
                    return Catalog.Query(c, "SELECT DatabaseName, ServerName, UserName, BackupStartDate, BackupFinishDate, DatabaseCreationDate FROM __si_backup")[0];
                }
            }
            catch (Exception e) when (e is SqliteException || e is ArgumentOutOfRangeException)
            {
                throw new SqlError(3241, "The media family on device '" + path + "' is incorrectly formed. SQL Server cannot process this media family.");
            }
        }

        void Restore(List<Tok> t)
        {
            string path = DiskPath(t);
            var h = BackupHeader(path);
            string source = Str(h[0]);
            DateTime D(object v) => DateTime.Parse(Str(v), CultureInfo.InvariantCulture);
            switch (t[1].Up)
            {
                case "HEADERONLY":
                    {
                        // This is a subset of SQL Server's HEADERONLY columns. Collation, recovery
                        // model, type and position are fixed; only the names and times stored in
                        // the backup vary.
                        var rs = new ResultSet("BackupName:nvarchar", "BackupDescription:nvarchar", "BackupType:int", "ExpirationDate:datetime", "Compressed:int",
                            "Position:int", "DeviceType:int", "UserName:nvarchar", "ServerName:nvarchar", "DatabaseName:nvarchar", "DatabaseVersion:int",
                            "DatabaseCreationDate:datetime", "BackupSize:bigint", "BackupStartDate:datetime", "BackupFinishDate:datetime", "Collation:nvarchar", "RecoveryModel:nvarchar");
                        rs.Add(null, null, 1, null, 0, 1, 2, Str(h[2]), Str(h[1]), source, 706, D(h[5]), new FileInfo(path).Length, D(h[3]), D(h[4]), "SQL_Latin1_General_CP1_CI_AS", "SIMPLE");
                        Send(rs); return;
                    }
                case "FILELISTONLY":
                    {
                        var rs = new ResultSet("LogicalName:nvarchar", "PhysicalName:nvarchar", "Type:nvarchar", "FileGroupName:nvarchar", "Size:bigint", "MaxSize:bigint", "FileId:bigint", "BackupSizeInBytes:bigint", "IsReadOnly:bit");
                        long size = new FileInfo(path).Length;
                        rs.Add(source, Cat.FileOf(source), "D", "PRIMARY", size, 35184372080640L, 1L, size, false);
                        rs.Add(source + "_log", Cat.FileOf(source) + "-wal", "L", null, 0L, 2199023255552L, 2L, 0L, false);
                        Send(rs); return;
                    }
                case "VERIFYONLY":
                    // Only the header read above is checked, while SQL Server reads the whole
                    // backup set.
                    s.SendInfo("The backup set on file 1 is valid."); return;
                case "DATABASE": break;
                default: throw new SqlError(40000, "RESTORE " + t[1].Text + " is not supported by the stand-in.");
            }
            Admin("dbcreator");
            string target = Name(t[2]); CheckDbName(target);
            string existing = Cat.DatabaseName(target);
            bool replace = t.Any(x => x.Is("REPLACE"));
            if (existing != null && !replace && !existing.Equals(source, StringComparison.OrdinalIgnoreCase))
                throw new SqlError(3154, "The backup set holds a backup of a database other than the existing '" + existing + "' database.");
            if (existing != null) target = existing;
            if (target.Equals(db, StringComparison.OrdinalIgnoreCase))
                throw new SqlError(3102, "RESTORE cannot process database '" + target + "' because it is in use by this session. It is recommended that the master database be used when performing this operation.");
            // SQL Server fails with 3101 when other connections use the target database; here they
            // are ended first.
            TakeOver(target);
            // WITH MOVE: the restored database is always the file <name>.sqlite in the data folder, so the MOVE targets are not used.
            string tmp = Cat.FileOf(target) + ".restore";
            File.Copy(path, tmp, true);
            using (var c = new SqliteConnection("Data Source=" + tmp + ";Pooling=False")) { c.Open(); Catalog.Exec(c, "DROP TABLE __si_backup"); }
            Cat.DeleteFiles(target);
            File.Move(tmp, Cat.FileOf(target));
            Cat.Register(target, s.Login);
            long pages = new FileInfo(Cat.FileOf(target)).Length / 8192;
            s.SendInfo("Processed " + pages + " pages for database '" + target + "', file '" + source + "' on file 1.");
            s.SendInfo("RESTORE DATABASE successfully processed " + pages + " pages.");
        }

        void Dbcc(List<Tok> t)
        {
            switch (Up(t, 1))
            {
                case "DBREINDEX":
                    {
                        var args = Sql.Args(t, 2, out _);
                        // Only the table name is used. The index name and fill factor that SQL
                        // Server accepts are ignored, and SQLite's REINDEX rebuilds every index of
                        // the table.
                        Run("REINDEX \"" + Sql.Unquote(Name(args[0][0])).Replace("\"", "\"\"") + "\"", 0, false); return;
                    }
                case "CHECKDB":
                    {
                        // A database name argument is ignored and the session's current database
                        // is checked, unlike SQL Server.
                        var r = Convert.ToString(Scalar("PRAGMA integrity_check"));
                        if (r != "ok") throw new SqlError(8939, "DBCC CHECKDB found errors: " + r);
                        s.SendInfo("CHECKDB found 0 allocation errors and 0 consistency errors in database '" + db + "'."); return;
                    }
                // Target sizes and file names are ignored and no result set is returned, where SQL
                // Server returns a row per file shrunk.
                case "SHRINKDATABASE": case "SHRINKFILE": Catalog.Exec(conn, "VACUUM"); return;
            }
            throw new SqlError(40000, "DBCC " + Up(t, 1) + " is not supported by the stand-in.");
        }

        // ---------------- ALTER TABLE ----------------
        void AlterTable(List<Tok> input)
        {
            var t = Sql.StripSchemas(input);
            int i = 2; var table = new List<Tok>();
            while (i < t.Count && (t[i].IsName || t[i].IsSym(".")) && !t[i].IsAny("ADD", "DROP", "ALTER", "WITH", "CHECK", "NOCHECK")) table.Add(t[i++]);
            string T = Sql.Text(table);
            if (i < t.Count && t[i].Is("WITH")) i += 2;  // WITH CHECK | NOCHECK
            if (i < t.Count && t[i].IsAny("CHECK", "NOCHECK")) return;   // enabling constraints: no counterpart in SQLite
            var rest = t.Skip(i + 1).ToList();
            switch (Up(t, i))
            {
                case "ADD":
                    {
                        var items = Sql.Args(new List<Tok> { new Tok(K.Sym, "(") }.Concat(rest).Concat(new[] { new Tok(K.Sym, ")") }).ToList(), 0, out _);
                        foreach (var item in items)
                        {
                            var it = item; string cname = null;
                            if (it[0].Is("CONSTRAINT")) { cname = it[1].Text; it = it.Skip(2).ToList(); }
                            if (it[0].IsAny("PRIMARY", "UNIQUE"))
                            {
                                int open = it.FindIndex(x => x.IsSym("("));
                                var cols = Sql.StripSchemas(it.Skip(open).ToList());
                                // SQL Server refuses a PRIMARY KEY on nullable columns. Here it
                                // becomes only a unique index, which accepts such columns.
                                Run("CREATE UNIQUE INDEX \"" + (cname ?? "UQ_" + Guid.NewGuid().ToString("N")).Replace("\"", "") + "\" ON " + T + " " + Sql.Text(CloseParen(cols)), 0, false);
                            }
                            else if (it[0].IsAny("FOREIGN", "CHECK", "DEFAULT"))
                            {
                                // SQLite cannot add constraints to an existing table; foreign keys are not enforced by the stand-in anyway.
                            }
                            else Run("ALTER TABLE " + T + " ADD COLUMN " + Sql.Text(Sql.Ddl(it, true)), 0, false);
                        }
                        return;
                    }
                case "DROP":
                    {
                        var items = Sql.Args(new List<Tok> { new Tok(K.Sym, "(") }.Concat(rest).Concat(new[] { new Tok(K.Sym, ")") }).ToList(), 0, out _);
                        foreach (var item in items)
                        {
                            if (item[0].Is("COLUMN")) Run("ALTER TABLE " + T + " DROP COLUMN " + Sql.Text(item.Skip(1)), 0, false);
                            else
                            {
                                // DROP CONSTRAINT name: an index when it was a PRIMARY KEY/UNIQUE added later, else nothing to drop in SQLite.
                                var name = item[item.Count - 1];
                                Run("DROP INDEX IF EXISTS " + name.Sql(), 0, false);
                            }
                        }
                        return;
                    }
                case "ALTER":
                    if (Up(t, i + 1) == "COLUMN") { AlterColumn(table[table.Count - 1].Text, t.Skip(i + 2).ToList()); return; }
                    break;
            }
            throw new SqlError(40000, "This form of ALTER TABLE is not supported by the stand-in.");
        }

        static List<Tok> CloseParen(List<Tok> cols)
        {
            int depth = 0; var r = new List<Tok>();
            foreach (var c in cols) { r.Add(c); if (c.IsSym("(")) depth++; else if (c.IsSym(")") && --depth == 0) break; }
            return r;
        }

        /// <summary>ALTER COLUMN: SQLite cannot change a column's declaration, so the table is rebuilt with the new one.</summary>
        void AlterColumn(string table, List<Tok> def)
        {
            var sqlRow = Catalog.Query(conn, "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @p0 COLLATE NOCASE", table);
            if (sqlRow.Count == 0) throw new SqlError(4902, "Cannot find the object \"" + table + "\" because it does not exist or you do not have permissions.");
            var old = Sql.Tokenize(Str(sqlRow[0][0]));
            int open = old.FindIndex(x => x.IsSym("("));
            var items = Sql.Args(old, open, out int close);
            bool found = false;
            for (int k = 0; k < items.Count; k++)
                if (items[k].Count > 0 && items[k][0].IsName && items[k][0].Text.Equals(def[0].Text, StringComparison.OrdinalIgnoreCase))
                {
                    var nd = Sql.Ddl(new List<Tok> { new Tok(K.Sym, "(") }.Concat(def).Concat(new[] { new Tok(K.Sym, ")") }).ToList());
                    var keep = items[k].SkipWhile(x => !x.IsAny("PRIMARY", "UNIQUE", "DEFAULT", "CONSTRAINT", "CHECK", "REFERENCES")).ToList();
                    items[k] = nd.Skip(1).Take(nd.Count - 2).Concat(keep).ToList();
                    found = true;
                }
            if (!found) throw new SqlError(4924, "ALTER TABLE ALTER COLUMN failed because column '" + def[0].Text + "' does not exist in table '" + table + "'.");
            string tmp = "__si_rebuild_" + table;
            string create = "CREATE TABLE \"" + tmp + "\" (" + string.Join(", ", items.Select(x => Sql.Text(x))) + ")";
            var indexes = Catalog.Query(conn, "SELECT sql FROM sqlite_master WHERE type = 'index' AND tbl_name = @p0 COLLATE NOCASE AND sql IS NOT NULL", table).Select(x => Str(x[0])).ToList();
            string Q(string x) => "\"" + x.Replace("\"", "\"\"") + "\"";
            bool own = !InTransaction;
            if (own) Catalog.Exec(conn, "BEGIN");
            try
            {
                Catalog.Exec(conn, create);
                Catalog.Exec(conn, "INSERT INTO " + Q(tmp) + " SELECT * FROM " + Q(table));
                Catalog.Exec(conn, "DROP TABLE " + Q(table));
                Catalog.Exec(conn, "ALTER TABLE " + Q(tmp) + " RENAME TO " + Q(table));
                foreach (var ix in indexes) Catalog.Exec(conn, ix);
                if (own) Catalog.Exec(conn, "COMMIT");
            }
            catch { if (own) Catalog.Exec(conn, "ROLLBACK"); throw; }
            Done(0, 0, false);
        }

        // ---------------- sys.* and INFORMATION_SCHEMA views ----------------
        List<string[]> UserTables() =>
            Catalog.Query(conn, "SELECT name, type, rowid FROM main.sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite!_%' ESCAPE '!' AND name NOT LIKE '!_!_si!_%' ESCAPE '!' ORDER BY name")
                .Select(r => new[] { Str(r[0]), Str(r[1]), Str(r[2]) }).ToList();

        void RefreshViews(List<Tok> t)
        {
            for (int i = 0; i + 2 < t.Count; i++)
                if (t[i].IsName && t[i + 1].IsSym(".") && t[i + 2].IsName &&
                    (t[i].Text.Equals("sys", StringComparison.OrdinalIgnoreCase) || t[i].Text.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)))
                    FillView(t[i].Text.ToLowerInvariant(), t[i + 2].Text.ToLowerInvariant());
        }

        void View(string schema, string name, string columns, IEnumerable<object[]> rows)
        {
            var cols = columns.Split(',').Select(c => c.Trim().Split(' ')).ToList();
            string decl = string.Join(", ", cols.Select(c => c[0] + " " + c[1] + (c[1] == "nvarchar" ? " COLLATE NOCASE" : "")));
            Catalog.Exec(conn, "CREATE TABLE IF NOT EXISTS " + schema + "." + name + " (" + decl + ")");
            Catalog.Exec(conn, "DELETE FROM " + schema + "." + name);
            string ins = "INSERT INTO " + schema + "." + name + " VALUES (" + string.Join(", ", cols.Select((c, k) => "@p" + k)) + ")";
            foreach (var r in rows) Catalog.Exec(conn, ins, r.Select(TdsValues.ToStorage).ToArray());
        }

        void FillView(string schema, string name)
        {
            var dbs = Cat.Databases();
            DateTime created = dbs.FirstOrDefault(d => d.Name.Equals(db, StringComparison.OrdinalIgnoreCase))?.Created ?? DateTime.Now;
            switch (schema + "." + name)
            {
                case "sys.databases":
                    // Every database reports the same compatibility level, collation, MULTI_USER
                    // access, ONLINE state and SIMPLE recovery, whatever its real settings.
                    View("sys", "databases", "name nvarchar, database_id int, source_database_id int, owner_sid varbinary, create_date datetime, compatibility_level int, collation_name nvarchar, user_access int, user_access_desc nvarchar, is_read_only bit, state int, state_desc nvarchar, recovery_model int, recovery_model_desc nvarchar",
                        dbs.Select(d => new object[] { d.Name, d.Id, null, Catalog.Sid(d.Owner), d.Created, 110, "SQL_Latin1_General_CP1_CI_AS", 0, "MULTI_USER", false, 0, "ONLINE", 3, "SIMPLE" }));
                    return;
                case "sys.server_principals": case "sys.sql_logins":
                    {
                        var rows = Cat.Logins().Select(l => new object[] { l.Name, l.Id, Catalog.Sid(l.Name), "S", "SQL_LOGIN", false, l.Created, l.Created, l.DefaultDatabase, "us_english" }).ToList();
                        if (name == "server_principals")
                            rows.AddRange(Catalog.ServerRoles.Select((r, k) => new object[] { r, k == 0 ? 2 : k + 2, new byte[] { (byte)(k + 2) }, "R", "SERVER_ROLE", false, new DateTime(2009, 4, 13), new DateTime(2009, 4, 13), null, null }));
                        View("sys", name, "name nvarchar, principal_id int, sid varbinary, type nvarchar, type_desc nvarchar, is_disabled bit, create_date datetime, modify_date datetime, default_database_name nvarchar, default_language_name nvarchar", rows);
                        return;
                    }
                case "sys.server_role_members":
                    {
                        var logins = Cat.Logins();
                        View("sys", name, "role_principal_id int, member_principal_id int",
                            Cat.ServerRoleMembers().Select(m => new object[] { Array.FindIndex(Catalog.ServerRoles, r => r == m[0]) + 2, logins.FirstOrDefault(l => l.Name.Equals(m[1], StringComparison.OrdinalIgnoreCase))?.Id }));
                        return;
                    }
                case "sys.database_principals":
                    View("sys", name, "name nvarchar, principal_id int, type nvarchar, type_desc nvarchar, default_schema_name nvarchar, create_date datetime, modify_date datetime, owning_principal_id int, sid varbinary, is_fixed_role bit",
                        Principals().Select(p => new object[] { p.Name, p.Id, p.Type, p.Type == "R" ? "DATABASE_ROLE" : "SQL_USER", p.Schema, p.Created, p.Created, p.Type == "R" ? (object)1 : null, p.Id == 1 ? new byte[] { 1 } : Catalog.Sid(p.Login), p.Fixed }));
                    return;
                case "sys.database_role_members":
                    View("sys", name, "role_principal_id int, member_principal_id int", Catalog.RoleMembers(conn).Select(m => new object[] { m[0], m[1] }));
                    return;
                case "sys.tables": case "sys.views": case "sys.objects":
                    // Only tables and views appear, where SQL Server's sys.objects also holds
                    // constraints and procedures. create_date and modify_date are the database's
                    // creation time in every row.
                    View("sys", name, "name nvarchar, object_id int, principal_id int, schema_id int, parent_object_id int, type nvarchar, type_desc nvarchar, create_date datetime, modify_date datetime, is_ms_shipped bit",
                        UserTables().Where(x => name == "objects" || (name == "tables") == (x[1] == "table"))
                            .Select(x => new object[] { x[0], int.Parse(x[2]), null, 1, 0, x[1] == "table" ? "U" : "V", x[1] == "table" ? "USER_TABLE" : "VIEW", created, created, false }));
                    return;
                case "sys.schemas":
                    // SQL Server also lists the fixed-role schemas and any created ones; here
                    // there are only these four.
                    View("sys", name, "name nvarchar, schema_id int, principal_id int",
                        new[] { new object[] { "dbo", 1, 1 }, new object[] { "guest", 2, 2 }, new object[] { "INFORMATION_SCHEMA", 3, 3 }, new object[] { "sys", 4, 4 } });
                    return;
                case "sys.columns":
                    // is_identity is always false here, and only user tables and views are listed.
                    View("sys", name, "object_id int, name nvarchar, column_id int, max_length int, is_nullable bit, is_identity bit",
                        Columns().Select(c => new object[] { c.ObjectId, c.Name, c.Ordinal, c.MaxLength, c.Nullable, false }));
                    return;
                case "sys.master_files": case "sys.database_files":
                    {
                        var list = name == "database_files" ? dbs.Where(d => d.Name.Equals(db, StringComparison.OrdinalIgnoreCase)) : dbs;
                        var rows = new List<object[]>();
                        foreach (var d in list)
                        {
                            long size = File.Exists(Cat.FileOf(d.Name)) ? new FileInfo(Cat.FileOf(d.Name)).Length / 8192 : 0;
                            rows.Add(new object[] { d.Id, 1, 0, "ROWS", d.Name, Cat.FileOf(d.Name), "ONLINE", size });
                            rows.Add(new object[] { d.Id, 2, 1, "LOG", d.Name + "_log", Cat.FileOf(d.Name) + "-wal", "ONLINE", 0L });
                        }
                        View("sys", name, "database_id int, file_id int, type int, type_desc nvarchar, name nvarchar, physical_name nvarchar, state_desc nvarchar, size int", rows);
                        return;
                    }
                case "information_schema.tables":
                    // TABLE_SCHEMA is always dbo.
                    View("INFORMATION_SCHEMA", "TABLES", "TABLE_CATALOG nvarchar, TABLE_SCHEMA nvarchar, TABLE_NAME nvarchar, TABLE_TYPE nvarchar",
                        UserTables().Select(x => new object[] { db, "dbo", x[0], x[1] == "table" ? "BASE TABLE" : "VIEW" }));
                    return;
                case "information_schema.columns":
                    View("INFORMATION_SCHEMA", "COLUMNS", "TABLE_CATALOG nvarchar, TABLE_SCHEMA nvarchar, TABLE_NAME nvarchar, COLUMN_NAME nvarchar, ORDINAL_POSITION int, COLUMN_DEFAULT nvarchar, IS_NULLABLE nvarchar, DATA_TYPE nvarchar, CHARACTER_MAXIMUM_LENGTH int",
                        Columns().Select(c => new object[] { db, "dbo", c.Table, c.Name, c.Ordinal, c.Default, c.Nullable ? "YES" : "NO", c.DataType, c.CharLength }));
                    return;
            }
            throw new SqlError(208, "Invalid object name '" + schema + "." + name + "' (not offered by the stand-in).");
        }

        class ColumnInfo { public string Table, Name, DataType, Default; public int ObjectId, Ordinal, MaxLength; public int? CharLength; public bool Nullable; }

        List<ColumnInfo> Columns()
        {
            var list = new List<ColumnInfo>();
            foreach (var table in UserTables())
                foreach (var r in Catalog.Query(conn, "SELECT cid, name, type, \"notnull\", dflt_value, pk FROM pragma_table_info(@p0)", table[0]))
                {
                    string type = Str(r[2]) ?? "", baseType = type.Split('(')[0].Trim().ToLowerInvariant();
                    int? len = null;
                    if (TdsValues.FromDeclared(type) == ColType.NVarChar || baseType.EndsWith("binary"))
                        len = baseType == "ntext" || baseType == "text" ? 1073741823 : type.Contains("(") && int.TryParse(type.Split('(')[1].TrimEnd(')'), out int n) ? n : -1;
                    bool wide = baseType.StartsWith("n");
                    list.Add(new ColumnInfo
                    {
                        Table = table[0], ObjectId = int.Parse(table[2]), Name = Str(r[1]), Ordinal = Convert.ToInt32(r[0]) + 1, DataType = baseType,
                        Default = Str(r[4]), Nullable = Convert.ToInt64(r[3]) == 0 && Convert.ToInt64(r[5]) == 0, CharLength = len,
                        MaxLength = len == null ? 8 : len < 0 || len > 8000 ? -1 : (int)len * (wide ? 2 : 1)
                    });
                }
            return list;
        }
    }
}
