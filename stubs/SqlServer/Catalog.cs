// SQL Server stand-in (replaces SQL Server's server catalog): logins, server roles and the list of databases, kept in
// the data folder's master.sqlite; database users and roles, kept in each database's own SQLite file (so a backup
// carries them, as SQL Server's does); and the scalar functions T-SQL offers on them (registered with SQLite).
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    class LoginInfo { public string Name, DefaultDatabase; public int Id; public DateTime Created; }
    class DbInfo { public string Name, Owner; public int Id; public DateTime Created; }
    class Principal { public int Id; public string Name, Type, Login, Schema; public DateTime Created; public bool Fixed; }

    class Catalog
    {
        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
        public static long TranCounter;
        public static readonly string[] SystemDatabases = { "master", "tempdb", "model", "msdb" };
        public static readonly string[] ServerRoles = { "public", "sysadmin", "securityadmin", "serveradmin", "setupadmin", "processadmin", "diskadmin", "dbcreator", "bulkadmin" };
        readonly Server srv; readonly object lk = new object();

        public Catalog(Server server, string adminLogin, string adminPassword)
        {
            srv = server;
            using (var c = Connect("master"))
            {
                Exec(c, "CREATE TABLE IF NOT EXISTS __si_logins (name TEXT COLLATE NOCASE PRIMARY KEY, pwhash TEXT, principal_id INTEGER, default_db TEXT, create_date TEXT)");
                Exec(c, "CREATE TABLE IF NOT EXISTS __si_server_role_members (role TEXT COLLATE NOCASE, login TEXT COLLATE NOCASE, PRIMARY KEY (role, login))");
                Exec(c, "CREATE TABLE IF NOT EXISTS __si_databases (name TEXT COLLATE NOCASE PRIMARY KEY, database_id INTEGER, owner TEXT, create_date TEXT)");
                for (int i = 0; i < SystemDatabases.Length; i++)
                    Exec(c, "INSERT OR IGNORE INTO __si_databases VALUES (@p0, @p1, @p2, @p3)", SystemDatabases[i], i + 1, adminLogin, Now());
                if (FindLogin(adminLogin, c) == null) CreateLogin(adminLogin, adminPassword, "master", c);
                else Exec(c, "UPDATE __si_logins SET pwhash = @p1 WHERE name = @p0", adminLogin, Hash(adminLogin, adminPassword));
                Exec(c, "INSERT OR IGNORE INTO __si_server_role_members VALUES ('sysadmin', @p0)", adminLogin);
            }
        }

        static string Now() => DateTime.Now.ToString(TdsValues.DateFormat);
        /// <summary>
        /// The stored hash is an unsalted SHA-256 of the lower-cased login, a newline and the
        /// password, so the same name and password always give the same hash and the letter case of
        /// the login does not matter. SQL Server stores a salted password hash instead.
        /// </summary>
        static string Hash(string login, string pw) =>
            BitConverter.ToString(SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(login.ToLowerInvariant() + "\n" + pw))).Replace("-", "");
        /// <summary>
        /// The SID is an MD5 hash of the lower-cased name, so a login that is dropped and then
        /// created again under that name, in any letter case, gets the same SID. SQL Server
        /// generates a new SID for each SQL login unless one is supplied.
        /// </summary>
        public static byte[] Sid(string login) => login == null ? null : MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(login.ToLowerInvariant()));

        public string FileOf(string db) => Path.Combine(srv.DataDir, db + ".sqlite");

        /// <summary>Opens a database file (created if missing), in WAL mode, with the tables that hold its users and roles.</summary>
        public SqliteConnection Connect(string db, bool views = false)
        {
            var c = new SqliteConnection("Data Source=" + FileOf(db) + ";Pooling=False;Journal Mode=WAL;Default Timeout=30");
            c.Open();
            Exec(c, "PRAGMA busy_timeout=30000");
            Exec(c, "CREATE TABLE IF NOT EXISTS __si_principals (principal_id INTEGER PRIMARY KEY, name TEXT COLLATE NOCASE UNIQUE, type TEXT, login TEXT COLLATE NOCASE, default_schema TEXT, create_date TEXT)");
            Exec(c, "CREATE TABLE IF NOT EXISTS __si_role_members (role_id INTEGER, member_id INTEGER, PRIMARY KEY (role_id, member_id))");
            if (views) { Exec(c, "ATTACH DATABASE ':memory:' AS sys"); Exec(c, "ATTACH DATABASE ':memory:' AS INFORMATION_SCHEMA"); }
            return c;
        }

        public static int Exec(SqliteConnection c, string sql, params object[] args)
        {
            using (var cmd = Command(c, sql, args)) return cmd.ExecuteNonQuery();
        }
        public static List<object[]> Query(SqliteConnection c, string sql, params object[] args)
        {
            var rows = new List<object[]>();
            using (var cmd = Command(c, sql, args))
            using (var r = cmd.ExecuteReader())
                while (r.Read()) { var row = new object[r.FieldCount]; r.GetValues(row); rows.Add(row); }
            return rows;
        }
        static SqliteCommand Command(SqliteConnection c, string sql, object[] args)
        {
            var cmd = new SqliteCommand(sql, c);
            for (int i = 0; i < args.Length; i++) cmd.Parameters.AddWithValue("@p" + i, args[i] ?? DBNull.Value);
            return cmd;
        }
        static string Str(object v) => v == null || v is DBNull ? null : Convert.ToString(v);
        static DateTime Date(object v) => v is DateTime d ? d : DateTime.TryParse(Str(v), out var x) ? x : DateTime.Now;

        T Master<T>(Func<SqliteConnection, T> f)
        {
            lock (lk) using (var c = Connect("master")) return f(c);
        }

        // ---- logins and server roles ----
        public LoginInfo CheckLogin(string name, string password)
        {
            return Master(c =>
            {
                var r = Query(c, "SELECT pwhash FROM __si_logins WHERE name = @p0", name);
                return r.Count == 1 && Str(r[0][0]) == Hash(name, password) ? FindLogin(name, c) : null;
            });
        }
        public LoginInfo FindLogin(string name) => Master(c => FindLogin(name, c));
        LoginInfo FindLogin(string name, SqliteConnection c)
        {
            var r = Query(c, "SELECT name, principal_id, default_db, create_date FROM __si_logins WHERE name = @p0", name);
            return r.Count == 0 ? null : new LoginInfo { Name = Str(r[0][0]), Id = Convert.ToInt32(r[0][1]), DefaultDatabase = Str(r[0][2]) ?? "master", Created = Date(r[0][3]) };
        }
        public List<LoginInfo> Logins() => Master(c =>
            Query(c, "SELECT name FROM __si_logins ORDER BY principal_id").Select(r => FindLogin(Str(r[0]), c)).ToList());

        public void CreateLogin(string name, string password, string defaultDb) => Master(c => { CreateLogin(name, password, defaultDb, c); return 0; });
        void CreateLogin(string name, string password, string defaultDb, SqliteConnection c)
        {
            if (string.IsNullOrEmpty(name)) throw new SqlError(15007, "'' is not a valid login or you do not have permission.");
            if (FindLogin(name, c) != null) throw new SqlError(15025, "The server principal '" + name + "' already exists.");
            if (defaultDb != null && DatabaseName(defaultDb, c) == null) throw new SqlError(15010, "The database '" + defaultDb + "' does not exist. Supply a valid database name.");
            int id = Convert.ToInt32(Query(c, "SELECT IFNULL(MAX(principal_id), 255) + 1 FROM __si_logins")[0][0]);
            if (id < 256) id = 256;
            Exec(c, "INSERT INTO __si_logins VALUES (@p0, @p1, @p2, @p3, @p4)", name, Hash(name, password ?? ""), id, defaultDb ?? "master", Now());
        }
        public void DropLogin(string name) => Master(c =>
        {
            if (FindLogin(name, c) == null) throw new SqlError(15151, "Cannot drop the login '" + name + "', because it does not exist or you do not have permission.");
            // There is no check here for databases that name this login as owner, so
            // __si_databases keeps the dropped name as their owner. SQL Server refuses to drop a
            // login that owns a database.
            Exec(c, "DELETE FROM __si_logins WHERE name = @p0", name);
            Exec(c, "DELETE FROM __si_server_role_members WHERE login = @p0", name);
            return 0;
        });
        public void SetPassword(string name, string password) => Master(c =>
        {
            if (FindLogin(name, c) == null) throw new SqlError(15151, "Cannot alter the login '" + name + "', because it does not exist or you do not have permission.");
            return Exec(c, "UPDATE __si_logins SET pwhash = @p1 WHERE name = @p0", name, Hash(name, password));
        });
        public void SetDefaultDatabase(string name, string db) => Master(c => Exec(c, "UPDATE __si_logins SET default_db = @p1 WHERE name = @p0", name, db));
        public void ServerRoleMember(string role, string login, bool add) => Master(c =>
        {
            if (!ServerRoles.Contains(role, StringComparer.OrdinalIgnoreCase) || role == "public") throw new SqlError(15402, "'" + role + "' is not a fixed server role.");
            if (FindLogin(login, c) == null) throw new SqlError(15007, "'" + login + "' is not a valid login or you do not have permission.");
            return add ? Exec(c, "INSERT OR IGNORE INTO __si_server_role_members VALUES (@p0, @p1)", role.ToLowerInvariant(), login)
                       : Exec(c, "DELETE FROM __si_server_role_members WHERE role = @p0 AND login = @p1", role, login);
        });
        public bool InServerRole(string login, string role) => Master(c =>
            Query(c, "SELECT 1 FROM __si_server_role_members WHERE login = @p0 AND role IN (@p1, 'sysadmin')", login, role).Count > 0);
        public List<string[]> ServerRoleMembers() => Master(c =>
            Query(c, "SELECT role, login FROM __si_server_role_members").Select(r => new[] { Str(r[0]), Str(r[1]) }).ToList());

        // ---- databases ----
        public string DatabaseName(string name) => Master(c => DatabaseName(name, c));
        string DatabaseName(string name, SqliteConnection c)
        {
            var r = Query(c, "SELECT name FROM __si_databases WHERE name = @p0", name);
            return r.Count == 0 ? null : Str(r[0][0]);
        }
        public List<DbInfo> Databases() => Master(c =>
            Query(c, "SELECT name, database_id, owner, create_date FROM __si_databases ORDER BY database_id")
                .Select(r => new DbInfo { Name = Str(r[0]), Id = Convert.ToInt32(r[1]), Owner = Str(r[2]), Created = Date(r[3]) }).ToList());
        public DbInfo Database(string name) => Databases().FirstOrDefault(d => d.Name.Equals(name, StringComparison.OrdinalIgnoreCase));

        public void Register(string name, string owner) => Master(c =>
        {
            if (DatabaseName(name, c) != null) return 0;
            int id = Convert.ToInt32(Query(c, "SELECT MAX(database_id) + 1 FROM __si_databases")[0][0]);
            return Exec(c, "INSERT INTO __si_databases VALUES (@p0, @p1, @p2, @p3)", name, Math.Max(id, 5), owner, Now());
        });
        public void Unregister(string name) => Master(c => Exec(c, "DELETE FROM __si_databases WHERE name = @p0", name));
        public void Rename(string name, string newName) => Master(c => Exec(c, "UPDATE __si_databases SET name = @p1 WHERE name = @p0", name, newName));

        public void DeleteFiles(string db)
        {
            foreach (var suffix in new[] { "", "-wal", "-shm", "-journal" })
                if (File.Exists(FileOf(db) + suffix)) File.Delete(FileOf(db) + suffix);
        }

        /// <summary>HAS_DBACCESS: sysadmins and owners everywhere, everyone in master/tempdb/msdb (guest), else a database user for the login.</summary>
        public bool HasDbAccess(string db, string login)
        {
            var info = Database(db);
            if (info == null) return false;
            if (InServerRole(login, "sysadmin") || string.Equals(info.Owner, login, StringComparison.OrdinalIgnoreCase)) return true;
            if (info.Name.Equals("master", StringComparison.OrdinalIgnoreCase) || info.Name.Equals("tempdb", StringComparison.OrdinalIgnoreCase) || info.Name.Equals("msdb", StringComparison.OrdinalIgnoreCase)) return true;
            try
            {
                using (var c = Connect(info.Name))
                    return Query(c, "SELECT 1 FROM __si_principals WHERE type = 'S' AND login = @p0", login).Count > 0;
            }
            catch (SqliteException) { return false; }
        }

        // ---- database principals (users and roles of one database) ----
        static readonly string[] FixedRoles = { "db_owner", "db_accessadmin", "db_securityadmin", "db_ddladmin", null, "db_backupoperator", "db_datareader", "db_datawriter", "db_denydatareader", "db_denydatawriter" };

        public static List<Principal> Principals(SqliteConnection c, string owner)
        {
            var p = new List<Principal> {
                new Principal { Id = 0, Name = "public", Type = "R", Fixed = false },
                new Principal { Id = 1, Name = "dbo", Type = "S", Login = owner, Schema = "dbo" },
                new Principal { Id = 2, Name = "guest", Type = "S", Schema = "guest" },
                new Principal { Id = 3, Name = "INFORMATION_SCHEMA", Type = "S" },
                new Principal { Id = 4, Name = "sys", Type = "S" } };
            for (int i = 0; i < FixedRoles.Length; i++)
                if (FixedRoles[i] != null) p.Add(new Principal { Id = 16384 + i, Name = FixedRoles[i], Type = "R", Fixed = true });
            foreach (var r in Query(c, "SELECT principal_id, name, type, login, default_schema, create_date FROM __si_principals ORDER BY principal_id"))
                p.Add(new Principal { Id = Convert.ToInt32(r[0]), Name = Str(r[1]), Type = Str(r[2]), Login = Str(r[3]), Schema = Str(r[4]), Created = Date(r[5]) });
            foreach (var x in p) if (x.Created == default(DateTime)) x.Created = new DateTime(2003, 4, 8, 9, 10, 42);
            return p;
        }
        public static List<int[]> RoleMembers(SqliteConnection c)
        {
            var m = new List<int[]> { new[] { 16384, 1 } };
            m.AddRange(Query(c, "SELECT role_id, member_id FROM __si_role_members").Select(r => new[] { Convert.ToInt32(r[0]), Convert.ToInt32(r[1]) }));
            return m;
        }
    }

    /// <summary>T-SQL functions the rewritten SQL calls; they answer for the session running on this thread.</summary>
    static class Functions
    {
        public static void Register()
        {
            foreach (var t in typeof(Functions).GetNestedTypes(System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Public))
                if (t.IsSubclassOf(typeof(SqliteFunction))) SqliteFunction.RegisterFunction(t);
        }
        abstract class F : SqliteFunction
        {
            public override object Invoke(object[] args)
            {
                var name = ((SqliteFunctionAttribute)Attribute.GetCustomAttribute(GetType(), typeof(SqliteFunctionAttribute))).Name;
                var v = Session.Current.Engine.Function(name, args);
                return TdsValues.ToStorage(v);
            }
        }
        [SqliteFunction(Name = "atat", Arguments = 1, FuncType = FunctionType.Scalar)] class Atat : F { }
        [SqliteFunction(Name = "serverproperty", Arguments = 1, FuncType = FunctionType.Scalar)] class ServerProperty : F { }
        [SqliteFunction(Name = "has_dbaccess", Arguments = 1, FuncType = FunctionType.Scalar)] class HasDbAccess : F { }
        [SqliteFunction(Name = "is_srvrolemember", Arguments = -1, FuncType = FunctionType.Scalar)] class IsSrvRoleMember : F { }
        [SqliteFunction(Name = "is_member", Arguments = 1, FuncType = FunctionType.Scalar)] class IsMember : F { }
        [SqliteFunction(Name = "db_id", Arguments = -1, FuncType = FunctionType.Scalar)] class DbId : F { }
        [SqliteFunction(Name = "db_name", Arguments = -1, FuncType = FunctionType.Scalar)] class DbName : F { }
        [SqliteFunction(Name = "suser_sname", Arguments = -1, FuncType = FunctionType.Scalar)] class SuserSname : F { }
        [SqliteFunction(Name = "suser_name", Arguments = -1, FuncType = FunctionType.Scalar)] class SuserName : F { }
        [SqliteFunction(Name = "user_name", Arguments = -1, FuncType = FunctionType.Scalar)] class UserName : F { }
        [SqliteFunction(Name = "schema_name", Arguments = -1, FuncType = FunctionType.Scalar)] class SchemaName : F { }
        [SqliteFunction(Name = "databasepropertyex", Arguments = 2, FuncType = FunctionType.Scalar)] class DatabasePropertyEx : F { }
        [SqliteFunction(Name = "error_message", Arguments = 0, FuncType = FunctionType.Scalar)] class ErrorMessage : F { }
        [SqliteFunction(Name = "error_number", Arguments = 0, FuncType = FunctionType.Scalar)] class ErrorNumber : F { }
        [SqliteFunction(Name = "objname", Arguments = 1, FuncType = FunctionType.Scalar)] class ObjName : F { }
        [SqliteFunction(Name = "newid", Arguments = 0, FuncType = FunctionType.Scalar)] class NewId : F { }
        [SqliteFunction(Name = "getdate", Arguments = 0, FuncType = FunctionType.Scalar)] class GetDate : F { }
        [SqliteFunction(Name = "getutcdate", Arguments = 0, FuncType = FunctionType.Scalar)] class GetUtcDate : F { }
        [SqliteFunction(Name = "sysdatetime", Arguments = 0, FuncType = FunctionType.Scalar)] class SysDateTime : F { }
        [SqliteFunction(Name = "len", Arguments = 1, FuncType = FunctionType.Scalar)] class Len : F { }
    }
}
