// SQL Server stand-in: replaces Microsoft SQL Server (which cannot be had on these machines) for 002 and 004.
// A small TDS 7.4 server on 127.0.0.1 that Mono's own, unchanged System.Data.SqlClient talks to (SQL authentication,
// no encryption). Each database is one SQLite file in the data folder (through Mono.Data.Sqlite); the T-SQL the program
// sends is handed on to SQLite after the smallest rewriting (Sql.cs), and the server-level statements the program's
// own code sends (databases, backup/restore, logins, users, roles, server properties) are carried out in Engine.cs.
// Start: mono SqlServerStandIn.exe --port 1433 --data DIR --admin-login NAME --admin-password PW
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace SqlServerStandIn
{
    /// <summary>
    /// Accepts TCP connections on the loopback address only and gives each client its own Session
    /// on a background thread. Each Session reads TDS messages and answers them through a
    /// TdsWriter, and statement and transaction work is handed to Engine. A shared Server holds the
    /// data folder, the catalog and the list of live sessions, which ROLLBACK IMMEDIATE handling
    /// and in-use checks look through. Unlike SQL Server, it offers no encryption and no Windows
    /// authentication.
    /// </summary>
    static class Program
    {
        static int Main(string[] args)
        {
            int port = 1433; string data = null, login = null, password = null;
            for (int i = 0; i + 1 < args.Length; i += 2)
                switch (args[i])
                {
                    case "--port": port = int.Parse(args[i + 1]); break;
                    case "--data": data = args[i + 1]; break;
                    case "--admin-login": login = args[i + 1]; break;
                    case "--admin-password": password = args[i + 1]; break;
                    default: Console.Error.WriteLine("unknown option " + args[i]); return 2;
                }
            if (data == null || login == null || password == null)
            {
                Console.Error.WriteLine("usage: SqlServerStandIn.exe [--port 1433] --data DIR --admin-login NAME --admin-password PW");
                return 2;
            }
            var server = new Server(Path.GetFullPath(data), login, password);
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" + port + ", data in " + server.DataDir);
            while (true)
            {
                var client = listener.AcceptTcpClient();
                var session = new Session(server, client);
                new Thread(session.Run) { IsBackground = true }.Start();
            }
        }
    }

    /// <summary>An error sent to the client as a TDS ERROR token (SqlException there).</summary>
    class SqlError : Exception
    {
        public readonly int Number; public readonly byte Class;
        public SqlError(int number, string message, byte cls = 16) : base(message) { Number = number; Class = cls; }
    }

    /// <summary>Builds TDS tokens and sends them as packets of the negotiated size.</summary>
    class TdsWriter
    {
        readonly Stream net; readonly MemoryStream buf = new MemoryStream();
        public int PacketSize = 4096;
        public TdsWriter(Stream net) { this.net = net; }
        public void B(int v) { buf.WriteByte((byte)v); }
        public void U16(int v) { B(v); B(v >> 8); }
        public void I32(int v) { U16(v); U16(v >> 16); }
        public void I64(long v) { I32((int)v); I32((int)(v >> 32)); }
        public void Bytes(byte[] b) { buf.Write(b, 0, b.Length); }
        public void BVar(string s) { s = s ?? ""; B(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void UsVar(string s) { s = s ?? ""; U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

        public void Done(int token, int status, int curCmd, long count)
        { B(token); U16(status); U16(curCmd); I64(count); }
        public void Message(bool error, int number, byte cls, string text, string server, int line = 1)
        {
            B(error ? 0xAA : 0xAB);
            U16(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4);
            I32(number); B(1); B(cls); UsVar(text); BVar(server); BVar(""); I32(line);
        }
        public void EnvChange(int type, string newValue, string oldValue)
        {
            B(0xE3); U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2); B(type); BVar(newValue); BVar(oldValue);
        }
        public void EnvChangeBin(int type, byte[] newValue, byte[] oldValue)
        {
            B(0xE3); U16(3 + newValue.Length + oldValue.Length); B(type);
            B(newValue.Length); Bytes(newValue); B(oldValue.Length); Bytes(oldValue);
        }

        /// <summary>Sends the buffered tokens as one TDS message of type 4 (tabular result).</summary>
        public void Flush(int type = 4)
        {
            byte[] all = buf.ToArray(); buf.SetLength(0);
            int max = PacketSize - 8, pos = 0, id = 1;
            do
            {
                int n = Math.Min(max, all.Length - pos);
                bool last = pos + n >= all.Length;
                var packet = new byte[n + 8];
                packet[0] = (byte)type; packet[1] = (byte)(last ? 1 : 0); packet[2] = (byte)((n + 8) >> 8); packet[3] = (byte)(n + 8); packet[6] = (byte)id++;
                Array.Copy(all, pos, packet, 8, n);
                net.Write(packet, 0, packet.Length); pos += n;
            } while (pos < all.Length);
            net.Flush();
        }
    }

    /// <summary>Reads the fields of a client message (LOGIN7, RPC, TM request).</summary>
    class TdsReader
    {
        public readonly byte[] D; public int P;
        public TdsReader(byte[] d, int p = 0) { D = d; P = p; }
        public bool More => P < D.Length;
        public byte B() => D[P++];
        public int U16() { int v = D[P] | D[P + 1] << 8; P += 2; return v; }
        public int I32() { int v = BitConverter.ToInt32(D, P); P += 4; return v; }
        public long I64() { long v = BitConverter.ToInt64(D, P); P += 8; return v; }
        public byte[] Bytes(int n) { var b = new byte[n]; Array.Copy(D, P, b, 0, n); P += n; return b; }
        public string Ucs2(int chars) { string s = Encoding.Unicode.GetString(D, P, chars * 2); P += chars * 2; return s; }
        public string BVar() => Ucs2(B());
        public void SkipAllHeaders() { P += BitConverter.ToInt32(D, P); }
    }

    /// <summary>The server: data folder, the server catalog (master) and the sessions that are connected.</summary>
    class Server
    {
        public readonly string DataDir, BackupDir;
        public readonly Catalog Catalog;
        public readonly List<Session> Sessions = new List<Session>();
        public Server(string dataDir, string adminLogin, string adminPassword)
        {
            DataDir = dataDir; BackupDir = Path.Combine(dataDir, "Backup");
            Directory.CreateDirectory(BackupDir);
            Catalog = new Catalog(this, adminLogin, adminPassword);
            Functions.Register();
        }
        /// <summary>Ends every other session that uses the database (what ROLLBACK IMMEDIATE does to them).</summary>
        public void KillUsers(string db, Session except)
        {
            List<Session> list;
            lock (Sessions) list = new List<Session>(Sessions);
            foreach (var s in list)
                if (s != except && string.Equals(s.Database, db, StringComparison.OrdinalIgnoreCase)) s.Kill();
        }
        public bool InUse(string db, Session except)
        {
            lock (Sessions)
                foreach (var s in Sessions)
                    if (s != except && string.Equals(s.Database, db, StringComparison.OrdinalIgnoreCase)) return true;
            return false;
        }
    }

    /// <summary>One client connection: the TDS conversation (PRELOGIN, LOGIN7, SQL batches, RPC, transactions).</summary>
    partial class Session
    {
        [ThreadStatic] public static Session Current;
        readonly Server server; readonly TcpClient client; readonly Stream net; readonly TdsWriter w;
        public string Login, LoginDatabase;
        public volatile string Database;
        public Engine Engine;
        public string ServerName => Environment.MachineName;

        public Session(Server server, TcpClient client)
        {
            this.server = server; this.client = client; client.NoDelay = true; net = client.GetStream(); w = new TdsWriter(net);
        }
        public Server Server => server;
        public void Kill() { try { client.Client.Shutdown(SocketShutdown.Both); client.Close(); } catch { } }

        byte[] ReadMessage(out int type, out int status)
        {
            var ms = new MemoryStream(); type = -1; status = 0;
            var head = new byte[8];
            while (true)
            {
                if (!ReadFull(head, 8)) return null;
                if (type < 0) { type = head[0]; status = head[1]; }
                int len = (head[2] << 8 | head[3]) - 8;
                var body = new byte[len];
                if (!ReadFull(body, len)) return null;
                ms.Write(body, 0, len);
                if ((head[1] & 1) != 0) return ms.ToArray();
            }
        }
        bool ReadFull(byte[] b, int n)
        {
            int got = 0;
            while (got < n) { int r = net.Read(b, got, n - got); if (r <= 0) return false; got += r; }
            return true;
        }

        public void Run()
        {
            Current = this;
            lock (server.Sessions) server.Sessions.Add(this);
            try
            {
                while (true)
                {
                    byte[] msg = ReadMessage(out int type, out int status);
                    if (msg == null) break;
                    switch (type)
                    {
                        case 0x12: PreLogin(); break;
                        case 0x10: if (!Login7(new TdsReader(msg))) return; break;
                        case 0x01: case 0x03: case 0x0E:
                            if ((status & 0x18) != 0) ResetConnection((status & 0x10) != 0);
                            if (type == 0x01) SqlBatch(msg); else if (type == 0x03) Rpc(msg); else TransactionRequest(msg);
                            break;
                        // The attention is acknowledged, but it cancels nothing: a batch or RPC
                        // always runs to completion before the next message is read. SQL Server
                        // stops the request that is running.
                        case 0x06: w.Done(0xFD, 0x20, 0, 0); w.Flush(); break;
                        default: throw new IOException("unexpected TDS message type " + type);
                    }
                }
            }
            catch (Exception e) when (e is IOException || e is ObjectDisposedException || e is SocketException) { }
            catch (Exception e) { Console.Error.WriteLine("session ended: " + e); }
            finally
            {
                lock (server.Sessions) server.Sessions.Remove(this);
                Engine?.Dispose();
                Database = null;
                try { client.Close(); } catch { }
            }
        }

        void PreLogin()
        {
            // Options: VERSION (6 bytes), ENCRYPTION = 2 (not supported), INSTOPT = 0, THREADID (4), MARS = 0.
            var opts = new[] { new byte[] { 11, 0, 0, 0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[4], new byte[] { 0 } };
            int off = opts.Length * 5 + 1;
            for (int i = 0; i < opts.Length; i++)
            {
                w.B(i); w.B(off >> 8); w.B(off); w.B(0); w.B(opts[i].Length); off += opts[i].Length;
            }
            w.B(0xFF);
            foreach (var o in opts) w.Bytes(o);
            w.Flush();
        }

        bool Login7(TdsReader r)
        {
            string Field(int at) { int o = BitConverter.ToUInt16(r.D, at), n = BitConverter.ToUInt16(r.D, at + 2); r.P = o; return r.Ucs2(n); }
            int packetSize = BitConverter.ToInt32(r.D, 8);
            bool integrated = (r.D[25] & 0x80) != 0;
            string user = Field(40), database = Field(68);
            r.P = BitConverter.ToUInt16(r.D, 44);
            var pw = r.Bytes(BitConverter.ToUInt16(r.D, 46) * 2);
            for (int i = 0; i < pw.Length; i++) { int b = pw[i] ^ 0xA5; pw[i] = (byte)((b << 4 | b >> 4) & 0xFF); }
            string password = Encoding.Unicode.GetString(pw);
            try
            {
                // Integrated (Windows) logins are always refused here, while SQL Server accepts
                // them when the server allows Windows authentication.
                if (integrated) throw new SqlError(18452, "Login failed. The login is from an untrusted domain and cannot be used with Integrated authentication.", 14);
                var info = server.Catalog.CheckLogin(user, password);
                if (info == null) throw new SqlError(18456, "Login failed for user '" + user + "'.", 14);
                Login = info.Name;
                if (string.IsNullOrEmpty(database)) database = info.DefaultDatabase;
                Engine = new Engine(this);
                string canonical = server.Catalog.DatabaseName(database);
                if (canonical == null || !server.Catalog.HasDbAccess(canonical, Login))
                    throw new SqlError(4060, "Cannot open database \"" + database + "\" requested by the login. The login failed.", 11);
                Engine.Open(canonical);
                Database = LoginDatabase = canonical;
            }
            catch (SqlError e)
            {
                w.Message(true, e.Number, e.Class, e.Message, ServerName);
                if (e.Number == 4060) w.Message(true, 18456, 14, "Login failed for user '" + user + "'.", ServerName);
                w.Done(0xFD, 2, 0, 0); w.Flush();
                return false;
            }
            w.EnvChange(1, Database, "master");
            w.EnvChangeBin(7, Catalog.Collation, new byte[0]);
            w.EnvChange(2, "us_english", "");
            // LOGINACK: interface 1, TDS 7.4, program name and version.
            string prog = "SQL Server stand-in";
            w.B(0xAD); w.U16(1 + 4 + 1 + prog.Length * 2 + 4); w.B(1);
            w.Bytes(new byte[] { 0x74, 0, 0, 4 }); w.BVar(prog); w.Bytes(new byte[] { 11, 0, 0, 0 });
            if (packetSize < 512 || packetSize > 32767) packetSize = 4096;
            w.EnvChange(4, packetSize.ToString(), "4096");
            w.Done(0xFD, 0, 0, 0);
            w.Flush();
            w.PacketSize = packetSize;
            return true;
        }

        /// <summary>A pooled connection is reused: back to the login's database, options off, open transaction rolled back.</summary>
        void ResetConnection(bool keepTransaction)
        {
            if (!keepTransaction && Engine.InTransaction) Engine.EndTransaction(false);
            Engine.ResetOptions();
            w.EnvChange(18, "", "");
            if (!string.Equals(Database, LoginDatabase, StringComparison.OrdinalIgnoreCase) && server.Catalog.DatabaseName(LoginDatabase) != null)
                ChangeDatabase(LoginDatabase);
        }

        public void ChangeDatabase(string db)
        {
            string old = Database;
            Engine.Open(db);
            Database = db;
            w.EnvChange(1, db, old ?? "");
        }

        public TdsWriter Out => w;

        public void SendError(SqlError e) => w.Message(true, e.Number, e.Class, e.Message, ServerName);
        /// <summary>Errors also go to the stand-in's own output, with the SQL that caused them (helps whoever reads the log).</summary>
        void Log(SqlError e, string sql)
        {
            if (sql != null && sql.Length > 400) sql = sql.Substring(0, 400) + "...";
            Console.Error.WriteLine("[" + Login + "@" + Database + "] error " + e.Number + ": " + e.Message + "\n    in: " + sql);
        }
        public void SendInfo(string text) => w.Message(false, 0, 0, text, ServerName);

        void SqlBatch(byte[] msg)
        {
            var r = new TdsReader(msg); r.SkipAllHeaders();
            string sql = Encoding.Unicode.GetString(msg, r.P, msg.Length - r.P);
            int status = 0;
            try { Engine.RunBatch(sql, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase), false); }
            catch (Exception e) { var se = Engine.Translate(e); SendError(se); Log(se, sql); status = 2; }
            w.Done(0xFD, status, 0, 0);
            w.Flush();
        }

        void Rpc(byte[] msg)
        {
            var r = new TdsReader(msg); r.SkipAllHeaders();
            while (r.More)
            {
                int nameLen = r.U16(); string proc;
                if (nameLen == 0xFFFF)
                {
                    int id = r.U16();
                    // Of the numbered system procedures, only id 10 is given its name. SQL Server
                    // also accepts the others by id, such as sp_prepare or sp_execute.
                    proc = id == 10 ? "sp_executesql" : "procid " + id;
                }
                else proc = r.Ucs2(nameLen);
                r.U16(); // option flags
                var args = new List<KeyValuePair<string, object>>();
                while (r.More && r.D[r.P] != 0xFF && r.D[r.P] != 0x80)
                {
                    string name = r.BVar(); r.B();
                    args.Add(new KeyValuePair<string, object>(name, TdsValues.ReadParameter(r)));
                }
                bool more = r.More; if (more) r.P++;
                int status = 0;
                try { Engine.RunRpc(proc, args); }
                catch (Exception e) { var se = Engine.Translate(e); SendError(se); Log(se, proc + " " + (args.Count > 0 ? args[0].Value : "")); status = 2; }
                w.B(0x79); w.I32(status == 0 ? 0 : 1);
                w.Done(0xFE, status | (more ? 1 : 0), 0xE0, 0);
            }
            w.Flush();
        }

        void TransactionRequest(byte[] msg)
        {
            var r = new TdsReader(msg); r.SkipAllHeaders();
            int kind = r.U16(); int status = 0;
            try
            {
                switch (kind)
                {
                    case 5: r.B(); Engine.BeginTransaction(); break;                      // TM_BEGIN_XACT
                    case 7: case 8:                                                        // TM_COMMIT_XACT / TM_ROLLBACK_XACT
                        string name = r.BVar();
                        if (kind == 8 && name.Length > 0 && Engine.InTransaction) { Engine.RollbackToSavepoint(name); break; }
                        Engine.EndTransaction(kind == 7);
                        if (r.More && (r.B() & 1) != 0) Engine.BeginTransaction();
                        break;
                    case 9: Engine.Savepoint(r.BVar()); break;                           // TM_SAVE_XACT
                    // Other transaction manager requests, such as distributed-transaction
                    // enlistment or promotion, are refused with error 40000. SQL Server handles
                    // them.
                    default: throw new SqlError(40000, "Transaction manager request " + kind + " is not supported by the stand-in.");
                }
            }
            catch (SqlError e) { SendError(e); status = 2; }
            catch (Exception e) { SendError(Engine.Translate(e)); status = 2; }
            w.Done(0xFD, status, 0, 0);
            w.Flush();
        }
    }
}
