// SQL Server stand-in (replaces SQL Server's T-SQL parser): splits T-SQL batches into statements (GO lines, ';',
// statement keywords, IF/ELSE, BEGIN...END, BEGIN TRY/CATCH) and rewrites ordinary DML/DDL into SQLite's dialect with
// the smallest changes: schema prefixes (dbo., [dbo]., db.dbo.) dropped, N'' literals, 0x literals, CONVERT -> CAST,
// ISNULL -> IFNULL, TOP n -> LIMIT n, table hints, (max), CLUSTERED/NONCLUSTERED, filegroups and index options dropped,
// OBJECT_ID(...) -> a lookup in sqlite_master, @@NAME -> a function call, and text/uniqueidentifier columns created
// with COLLATE NOCASE (SQL Server's default collation compares case-insensitively, and so do its GUIDs).
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace SqlServerStandIn
{
    enum K { Word, Ident, Str, Num, Var, Sym, Hex }

    class Tok
    {
        public K Kind; public string Text; public bool LineStart;
        public Tok(K kind, string text, bool lineStart = false) { Kind = kind; Text = text; LineStart = lineStart; }
        public bool Is(string word) => Kind == K.Word && string.Equals(Text, word, StringComparison.OrdinalIgnoreCase);
        public bool IsAny(params string[] words) => Kind == K.Word && words.Any(x => string.Equals(Text, x, StringComparison.OrdinalIgnoreCase));
        public bool IsSym(string s) => Kind == K.Sym && Text == s;
        public bool IsName => Kind == K.Word || Kind == K.Ident;
        public string Up => Kind == K.Word ? Text.ToUpperInvariant() : null;
        public string Sql()
        {
            switch (Kind)
            {
                case K.Ident: return "\"" + Text.Replace("\"", "\"\"") + "\"";
                case K.Str: return "'" + Text.Replace("'", "''") + "'";
                case K.Hex: return "X'" + Text + "'";
                default: return Text;
            }
        }
        public override string ToString() => Kind == K.Ident ? "[" + Text + "]" : Kind == K.Str ? "'" + Text + "'" : Text;
    }

    abstract class Stmt { }
    class SimpleStmt : Stmt { public List<Tok> T; public override string ToString() => string.Join(" ", T); }
    class IfStmt : Stmt { public List<Tok> Cond; public Stmt Then, Else; }
    class BlockStmt : Stmt { public List<Stmt> Body = new List<Stmt>(); }
    class TryStmt : Stmt { public BlockStmt Try = new BlockStmt(), Catch = new BlockStmt(); }

    static class Sql
    {
        /// <summary>Splits a script on lines that hold only GO (a client-side separator that the stand-in also accepts).</summary>
        public static List<string> SplitGo(string script)
        {
            var parts = new List<string>(); var cur = new StringBuilder();
            foreach (var line in script.Replace("\r\n", "\n").Split('\n'))
            {
                if (line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase)) { parts.Add(cur.ToString()); cur.Clear(); }
                else cur.Append(line).Append('\n');
            }
            parts.Add(cur.ToString());
            return parts.Where(p => p.Trim().Length > 0).ToList();
        }

        public static List<Tok> Tokenize(string s)
        {
            var list = new List<Tok>(); int i = 0; bool lineStart = true;
            while (i < s.Length)
            {
                char c = s[i];
                if (c == '\n') { lineStart = true; i++; continue; }
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < s.Length && s[i + 1] == '-') { while (i < s.Length && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < s.Length && s[i + 1] == '*')
                {
                    int end = s.IndexOf("*/", i + 2, StringComparison.Ordinal);
                    i = end < 0 ? s.Length : end + 2; continue;
                }
                Tok t; int start = i;
                if ((c == 'N' || c == 'n') && i + 1 < s.Length && s[i + 1] == '\'') { i++; c = '\''; }
                if (c == '\'' || c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : c; var sb = new StringBuilder(); i++;
                    while (true)
                    {
                        if (i >= s.Length) throw new SqlError(105, "Unclosed quotation mark after the character string '" + sb + "'.", 15);
                        if (s[i] == close) { if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    t = new Tok(c == '\'' ? K.Str : K.Ident, sb.ToString());
                }
                else if (c == '0' && i + 1 < s.Length && (s[i + 1] == 'x' || s[i + 1] == 'X'))
                {
                    i += 2; while (i < s.Length && Uri.IsHexDigit(s[i])) i++;
                    string hex = s.Substring(start + 2, i - start - 2);
                    t = new Tok(K.Hex, hex.Length % 2 == 1 ? "0" + hex : hex);
                }
                else if (char.IsDigit(c) || (c == '.' && i + 1 < s.Length && char.IsDigit(s[i + 1])))
                {
                    while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i < s.Length && (s[i] == 'e' || s[i] == 'E')) { i++; if (i < s.Length && (s[i] == '+' || s[i] == '-')) i++; while (i < s.Length && char.IsDigit(s[i])) i++; }
                    t = new Tok(K.Num, s.Substring(start, i - start));
                }
                else if (char.IsLetter(c) || c == '_' || c == '@' || c == '#')
                {
                    i++; while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '@' || s[i] == '#' || s[i] == '$')) i++;
                    string w = s.Substring(start, i - start);
                    t = new Tok(c == '@' ? K.Var : K.Word, w);
                }
                else
                {
                    string two = i + 1 < s.Length ? s.Substring(i, 2) : "";
                    if (two == "<=" || two == ">=" || two == "<>" || two == "!=" || two == "!<" || two == "!>" || two == "||") { t = new Tok(K.Sym, two); i += 2; }
                    else { t = new Tok(K.Sym, c.ToString()); i++; }
                }
                t.LineStart = lineStart; lineStart = false;
                list.Add(t);
            }
            return list;
        }

        // ---------------- statement structure ----------------
        static readonly HashSet<string> Starters = new HashSet<string>(StringComparer.OrdinalIgnoreCase) {
            "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "EXEC", "EXECUTE", "IF", "BEGIN", "END", "ELSE",
            "USE", "SET", "DECLARE", "PRINT", "BACKUP", "RESTORE", "GRANT", "REVOKE", "DENY", "COMMIT", "ROLLBACK", "SAVE",
            "TRUNCATE", "WHILE", "RETURN", "DBCC", "RAISERROR" };

        public static List<Stmt> Parse(List<Tok> t)
        {
            int i = 0; var list = new List<Stmt>();
            while (i < t.Count)
            {
                if (t[i].IsSym(";")) { i++; continue; }
                if (t[i].IsAny("END", "ELSE")) throw new SqlError(156, "Incorrect syntax near the keyword '" + t[i].Text + "'.", 15);
                list.Add(Statement(t, ref i));
            }
            return list;
        }

        static Stmt Statement(List<Tok> t, ref int i)
        {
            while (i < t.Count && t[i].IsSym(";")) i++;
            if (i >= t.Count) throw new SqlError(102, "Incorrect syntax near the end of the batch.", 15);
            var k = t[i];
            Tok next = i + 1 < t.Count ? t[i + 1] : null;
            if (k.Is("IF"))
            {
                i++;
                var s = new IfStmt { Cond = Collect(t, ref i, true) };
                s.Then = Statement(t, ref i);
                int j = i; while (j < t.Count && t[j].IsSym(";")) j++;
                if (j < t.Count && t[j].Is("ELSE")) { i = j + 1; s.Else = Statement(t, ref i); }
                return s;
            }
            if (k.Is("BEGIN") && next != null && next.Is("TRY"))
            {
                var s = new TryStmt(); i += 2;
                Block(t, ref i, s.Try.Body, "TRY");
                if (!(i + 1 < t.Count && t[i].Is("BEGIN") && t[i + 1].Is("CATCH"))) throw new SqlError(102, "Incorrect syntax: BEGIN CATCH expected.", 15);
                i += 2; Block(t, ref i, s.Catch.Body, "CATCH");
                return s;
            }
            if (k.Is("BEGIN") && !(next != null && next.IsAny("TRAN", "TRANSACTION", "DISTRIBUTED")))
            {
                var b = new BlockStmt(); i++;
                Block(t, ref i, b.Body, null);
                return b;
            }
            // SQL Server runs WHILE loops, but this stub rejects every WHILE statement with error
            // 40000 instead of executing it.
            if (k.Is("WHILE")) throw new SqlError(40000, "WHILE loops are not supported by the stand-in.");
            return new SimpleStmt { T = Collect(t, ref i, false) };
        }

        static void Block(List<Tok> t, ref int i, List<Stmt> body, string endWord)
        {
            while (true)
            {
                while (i < t.Count && t[i].IsSym(";")) i++;
                if (i >= t.Count) throw new SqlError(102, "Incorrect syntax: END expected.", 15);
                // After END in a TRY or CATCH block, the next token is skipped without checking
                // that it is TRY or CATCH. SQL Server requires that word to match the block that
                // was opened.
                if (t[i].Is("END")) { i++; if (endWord != null) i++; return; }
                body.Add(Statement(t, ref i));
            }
        }

        /// <summary>The tokens of one statement (or of an IF condition), up to where the next statement starts.</summary>
        static List<Tok> Collect(List<Tok> t, ref int i, bool condition)
        {
            var cur = new List<Tok>(); int depth = 0, caseDepth = 0;
            bool swallow = false;
            while (i < t.Count)
            {
                var k = t[i];
                if (depth == 0 && caseDepth == 0 && cur.Count > 0 && !swallow)
                {
                    if (k.IsSym(";")) { i++; break; }
                    if (k.Kind == K.Word && Starters.Contains(k.Text) &&
                        (condition || StartsNew(cur, k, cur[cur.Count - 1], i + 1 < t.Count ? t[i + 1] : null))) break;
                }
                if (k.IsSym("(")) depth++;
                else if (k.IsSym(")")) depth--;
                else if (k.Is("CASE")) caseDepth++;
                else if (k.Is("END") && caseDepth > 0) caseDepth--;
                cur.Add(k); i++;
                // CREATE VIEW / PROCEDURE / TRIGGER / FUNCTION / OR ALTER: the rest of the batch is the body
                if (cur.Count == 2 && cur[0].Is("CREATE") && k.IsAny("VIEW", "PROCEDURE", "PROC", "TRIGGER", "FUNCTION", "OR")) swallow = true;
            }
            return cur;
        }

        static bool StartsNew(List<Tok> cur, Tok t, Tok prev, Tok next)
        {
            string first = cur[0].Up, second = cur.Count > 1 ? cur[1].Up : null, u = t.Up;
            if (u == "END" || u == "ELSE") return true;
            if (prev.Is("ON")) return false;
            if (u == "IF" && prev.IsAny("TABLE", "VIEW", "DATABASE", "INDEX", "PROCEDURE", "PROC", "USER", "ROLE", "LOGIN", "SCHEMA", "FUNCTION", "TRIGGER")) return false;
            if (first == "GRANT" || first == "REVOKE" || first == "DENY")
                return t.LineStart && !t.IsAny("SELECT", "INSERT", "UPDATE", "DELETE", "EXEC", "EXECUTE", "ALTER", "CREATE");
            if (first == "ALTER" || first == "BACKUP" || first == "RESTORE" || (first == "CREATE" && (second == "LOGIN" || second == "USER" || second == "ROLE" || second == "DATABASE")))
            {
                if (u == "SET" || u == "ROLLBACK") return false;
                if ((u == "ALTER" || u == "DROP") && next != null && next.IsAny("COLUMN", "CONSTRAINT", "MEMBER", "INDEX")) return false;
                return t.LineStart;
            }
            if (u == "SELECT")
            {
                if (prev.IsAny("UNION", "ALL", "EXCEPT", "INTERSECT") || prev.IsSym("(")) return false;
                if (first == "INSERT" && !cur.Any(x => x.IsAny("VALUES", "SELECT"))) return false;
            }
            if (u == "SET" && first == "UPDATE" && !cur.Skip(1).Any(x => x.Is("SET"))) return false;
            return true;
        }

        // ---------------- rewriting for SQLite ----------------
        static readonly HashSet<string> TextTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase) {
            "nvarchar", "varchar", "nchar", "char", "ntext", "text", "uniqueidentifier", "sysname", "xml" };
        static readonly HashSet<string> Hints = new HashSet<string>(StringComparer.OrdinalIgnoreCase) {
            "NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "XLOCK", "READUNCOMMITTED", "PAGLOCK", "READCOMMITTED", "SERIALIZABLE" };

        /// <summary>Drops schema and database prefixes: dbo.T, [dbo].[T], db.dbo.T, db..T, master.sys.X -> sys.X.</summary>
        public static List<Tok> StripSchemas(List<Tok> t)
        {
            var r = new List<Tok>();
            for (int i = 0; i < t.Count; i++)
            {
                bool afterDot = r.Count > 0 && r[r.Count - 1].IsSym(".");
                if (t[i].IsName && !afterDot && i + 2 < t.Count && t[i + 1].IsSym("."))
                {
                    if (t[i + 2].IsSym(".") && i + 3 < t.Count) { i += 2; continue; }                       // db..T
                    if (i + 4 < t.Count && t[i + 2].IsName && t[i + 3].IsSym(".") && t[i + 4].IsName)      // db.schema.T
                    {
                        if (IsDbo(t[i + 2])) { i += 3; continue; }
                        if (IsSys(t[i + 2])) { i += 1; continue; }
                    }
                    if (IsDbo(t[i])) { i += 1; continue; }                                                 // dbo.T
                }
                r.Add(t[i]);
            }
            return r;
        }
        static bool IsDbo(Tok t) => t.IsName && t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase);
        static bool IsSys(Tok t) => t.IsName && (t.Text.Equals("sys", StringComparison.OrdinalIgnoreCase) || t.Text.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase));

        /// <summary>Rewrites one DML statement or expression into SQLite text.</summary>
        public static string ToSqlite(List<Tok> input)
        {
            var t = StripSchemas(input);
            var o = new List<Tok>(); string limit = null;
            for (int i = 0; i < t.Count; i++)
            {
                var k = t[i]; Tok next = i + 1 < t.Count ? t[i + 1] : null;
                if (k.Kind == K.Var && k.Text.StartsWith("@@"))
                {
                    o.Add(new Tok(K.Word, "atat")); o.Add(new Tok(K.Sym, "(")); o.Add(new Tok(K.Str, k.Text.Substring(2).ToUpperInvariant())); o.Add(new Tok(K.Sym, ")"));
                    continue;
                }
                if (i == 0 && next != null && (k.Is("INSERT") && !next.Is("INTO") || k.Is("DELETE") && !next.Is("FROM")))
                {   // T-SQL lets INTO / FROM out
                    o.Add(k); o.Add(new Tok(K.Word, k.Is("INSERT") ? "INTO" : "FROM")); continue;
                }
                if (k.Is("ISNULL") && next != null && next.IsSym("(")) { o.Add(new Tok(K.Word, "IFNULL")); continue; }
                // SCOPE_IDENTITY is mapped to SQLite's last_insert_rowid, so the value is a rowid
                // rather than an identity column value.
                if (k.Is("SCOPE_IDENTITY") && next != null && next.IsSym("(")) { o.Add(new Tok(K.Word, "last_insert_rowid")); continue; }
                if (k.Is("TOP") && i > 0 && (t[i - 1].Is("SELECT") || t[i - 1].Is("DISTINCT")))
                {
                    int j = i + 1; var n = new List<Tok>();
                    if (t[j].IsSym("(")) { j++; while (!t[j].IsSym(")")) n.Add(t[j++]); j++; } else n.Add(t[j++]);
                    // With TOP n PERCENT no LIMIT is set, so every row comes back, whereas SQL
                    // Server returns only that percentage of the rows.
                    if (j < t.Count && t[j].Is("PERCENT")) j++; else limit = string.Join(" ", n.Select(x => x.Sql()));
                    i = j - 1; continue;
                }
                // Locking hints such as NOLOCK or UPDLOCK are dropped, so none of the locking or
                // isolation changes SQL Server would make for them take place.
                if (k.Is("WITH") && next != null && next.IsSym("(") && i + 2 < t.Count && t[i + 2].Kind == K.Word && Hints.Contains(t[i + 2].Text))
                {
                    int j = i + 1; while (!t[j].IsSym(")")) j++;
                    i = j; continue;
                }
                if ((k.Is("CONVERT") || k.Is("TRY_CONVERT")) && next != null && next.IsSym("("))
                {
                    // A third CONVERT argument, the style, is ignored, so the style-dependent date
                    // and number formats SQL Server would produce are not applied.
                    var args = Args(t, i + 1, out int end);
                    o.Add(new Tok(K.Word, "CAST")); o.Add(new Tok(K.Sym, "("));
                    o.AddRange(Rewrite(args[1])); o.Add(new Tok(K.Word, "AS")); o.AddRange(CastType(args[0])); o.Add(new Tok(K.Sym, ")"));
                    i = end; continue;
                }
                if (k.Is("AS") && i > 0 && next != null && next.IsName && InCast(t, i))
                {
                    o.Add(k); var type = new List<Tok> { next }; int j = i + 2;
                    if (j < t.Count && t[j].IsSym("(")) { while (!t[j].IsSym(")")) type.Add(t[j++]); type.Add(t[j++]); }
                    o.AddRange(CastType(type)); i = j - 1; continue;
                }
                if (k.Is("OBJECT_ID") && next != null && next.IsSym("("))
                {
                    var args = Args(t, i + 1, out int end);
                    // Only tables and views are looked up, and a second argument naming an object
                    // type is ignored. SQL Server's OBJECT_ID also finds procedures, functions,
                    // constraints and other objects.
                    o.AddRange(Sql.Tokenize("(SELECT rowid FROM main.sqlite_master WHERE type IN ('table','view') AND name NOT LIKE '__si!_%' ESCAPE '!' AND name = objname("));
                    o.AddRange(Rewrite(args[0]));
                    o.AddRange(Sql.Tokenize(") COLLATE NOCASE)"));
                    i = end; continue;
                }
                o.Add(k);
            }
            var sb = new StringBuilder();
            foreach (var k in o) sb.Append(k.Sql()).Append(' ');
            if (limit != null) sb.Append("LIMIT ").Append(limit);
            return sb.ToString();
        }

        static List<Tok> Rewrite(List<Tok> t) => Tokenize(ToSqlite(t));

        static bool InCast(List<Tok> t, int asIndex)
        {
            int depth = 0;
            for (int j = asIndex - 1; j >= 0; j--)
            {
                if (t[j].IsSym(")")) depth++;
                else if (t[j].IsSym("(")) { if (depth == 0) return j > 0 && (t[j - 1].Is("CAST") || t[j - 1].Is("TRY_CAST")); depth--; }
            }
            return false;
        }

        /// <summary>A type name for CAST: (max) dropped; uniqueidentifier becomes TEXT (its name would give INTEGER affinity).</summary>
        static List<Tok> CastType(List<Tok> type)
        {
            if (type.Count > 0 && type[0].Text.Equals("uniqueidentifier", StringComparison.OrdinalIgnoreCase)) return new List<Tok> { new Tok(K.Word, "TEXT") };
            if (type.Count == 4 && type[2].Is("max")) return type.Take(1).ToList();
            return type;
        }

        /// <summary>The comma-separated arguments of the parenthesis that opens at t[open]; end = index of ')'.</summary>
        public static List<List<Tok>> Args(List<Tok> t, int open, out int end)
        {
            var args = new List<List<Tok>> { new List<Tok>() }; int depth = 0;
            for (int j = open + 1; j < t.Count; j++)
            {
                if (t[j].IsSym("(")) depth++;
                else if (t[j].IsSym(")")) { if (depth == 0) { end = j; return args; } depth--; }
                else if (t[j].IsSym(",") && depth == 0) { args.Add(new List<Tok>()); continue; }
                args[args.Count - 1].Add(t[j]);
            }
            throw new SqlError(102, "Incorrect syntax: ')' expected.", 15);
        }

        /// <summary>Rewrites CREATE TABLE / CREATE INDEX / ALTER TABLE ADD column definitions for SQLite.</summary>
        public static List<Tok> Ddl(List<Tok> input, bool alterAdd = false)
        {
            var t = StripSchemas(input); var o = new List<Tok>();
            int depth = 0; int colDepth = alterAdd ? 0 : 1;
            bool atColumnStart = alterAdd;
            for (int i = 0; i < t.Count; i++)
            {
                var k = t[i]; Tok next = i + 1 < t.Count ? t[i + 1] : null;
                if (k.IsAny("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL")) continue;
                if (k.Is("NOT") && next != null && next.Is("FOR")) { i += 2; continue; }             // NOT FOR REPLICATION
                if (k.Is("TEXTIMAGE_ON") || k.Is("FILESTREAM_ON")) { i++; continue; }
                if (k.Is("ON") && i > 0 && t[i - 1].IsSym(")") && next != null && !next.IsAny("DELETE", "UPDATE")) { i++; continue; }
                if (k.Is("WITH") && next != null && next.IsSym("("))                                  // index options
                {
                    Args(t, i + 1, out int end); i = end; continue;
                }
                if (k.Is("INCLUDE") && next != null && next.IsSym("(")) { Args(t, i + 1, out int end); i = end; continue; }
                if (k.IsSym("(") && next != null && next.Is("max") && i + 2 < t.Count && t[i + 2].IsSym(")")) { i += 2; continue; }
                if (k.Is("COLLATE") && next != null)
                {
                    // Only case sensitivity is kept from the collation name, so accent, kana and
                    // width settings are lost. SQLite's NOCASE folds only ASCII letters, whereas
                    // SQL Server's case-insensitive collations also fold other letters.
                    o.Add(k); o.Add(new Tok(K.Word, next.Text.IndexOf("_CS", StringComparison.OrdinalIgnoreCase) >= 0 || next.Text.EndsWith("_BIN", StringComparison.OrdinalIgnoreCase) ? "BINARY" : "NOCASE"));
                    i++; continue;
                }
                if (k.IsSym("(")) { depth++; if (depth == colDepth && !alterAdd) { atColumnStart = true; o.Add(k); continue; } }
                if (k.IsSym(")")) depth--;
                else if (k.IsSym(",") && depth == colDepth) { atColumnStart = true; o.Add(k); continue; }
                if (atColumnStart && depth == colDepth)
                {
                    atColumnStart = false;
                    if (k.IsName && !k.IsAny("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") && next != null && next.IsName)
                    {
                        // column definition: name type [(n[,m])] -> add COLLATE NOCASE for text and GUID types unless it has a COLLATE
                        o.Add(k); o.Add(new Tok(K.Word, next.Text)); i++;   // [int] -> int (a quoted type name would stay quoted)
                        int j = i + 1;
                        if (j < t.Count && t[j].IsSym("("))
                        {
                            if (t[j + 1].Is("max")) j += 3;
                            else { while (!t[j].IsSym(")")) o.Add(t[j++]); o.Add(t[j++]); }
                        }
                        i = j - 1;
                        if (TextTypes.Contains(next.Text) && !HasCollate(t, j, depth)) { o.Add(new Tok(K.Word, "COLLATE")); o.Add(new Tok(K.Word, "NOCASE")); }
                        continue;
                    }
                }
                o.Add(k);
            }
            return o;
        }

        static bool HasCollate(List<Tok> t, int from, int depth)
        {
            int d = 0;
            for (int j = from; j < t.Count; j++)
            {
                if (t[j].IsSym("(")) d++;
                else if (t[j].IsSym(")")) { if (d == 0) return false; d--; }
                else if (t[j].IsSym(",") && d == 0) return false;
                else if (t[j].Is("COLLATE")) return true;
            }
            return false;
        }

        public static string Text(IEnumerable<Tok> t) => string.Join(" ", t.Select(x => x.Sql()));
        public static string Unquote(string name)
        {
            var toks = Tokenize(name ?? "");
            var names = toks.Where(x => x.IsName).ToList();
            return names.Count > 0 ? names[names.Count - 1].Text : name;
        }
    }
}
