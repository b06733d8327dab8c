// Part of the SQL Server stand-in for this project's runs and tests (see Program.cs): splits
// T-SQL batches into statements, rewrites the T-SQL the project uses into SQLite SQL, and runs
// the statements on SQLite, with the column types the schema declares.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    enum TK { Str, Ident, QIdent, Var, Num, Op, LParen, RParen, Comma, Semi, Dot }

    sealed class Tok
    {
        public TK K; public string T; public bool NewLineBefore;
        public Tok(TK k, string t) { K = k; T = t; }
        public bool Is(string word) => (K == TK.Ident) && string.Equals(T, word, StringComparison.OrdinalIgnoreCase);
        public string Name => K == TK.QIdent || K == TK.Ident ? T : null;
    }

    /// <summary>An error answered to the client as an ERROR token.</summary>
    sealed class SqlError : Exception
    {
        public int Number;
        public SqlError(int number, string message) : base(message) { Number = number; }
    }

    /// <summary>A SQL Server column type: base name (lower case) and length (-1 = max).</summary>
    sealed class ColType
    {
        public string Base; public int Length;
        public ColType(string b, int len) { Base = b; Length = len; }
        public bool IsChar => Base.Contains("char") || Base == "text" || Base == "ntext" || Base == "sysname";
        public bool IsDate => Base.StartsWith("date") || Base == "smalldatetime";
        public override string ToString() => Length == 0 ? Base : Base + "(" + (Length < 0 ? "max" : Length.ToString()) + ")";

        public static ColType Parse(string text)
        {
            text = text.Trim().ToLowerInvariant();
            int p = text.IndexOf('(');
            if (p < 0) return new ColType(text, text.Contains("char") ? 1 : 0);
            // Only the first argument is kept, so decimal(10,2) keeps precision 10 and loses its
            // scale.
            string arg = text.Substring(p + 1).TrimEnd(')').Split(',')[0].Trim();
            return new ColType(text.Substring(0, p).Trim(), arg == "max" ? -1 : int.Parse(arg));
        }

        public string SqliteType()
        {
            if (IsChar || IsDate || Base == "uniqueidentifier") return "TEXT";
            if (Base.Contains("int") || Base == "bit") return "INTEGER";
            if (Base.Contains("binary") || Base == "image") return "BLOB";
            // decimal, numeric, money and other types not matched above are stored as REAL
            // floating point, so exact decimal arithmetic as in SQL Server is not kept.
            return "REAL";
        }
    }

    sealed class Column { public string Name; public ColType Type; }

    /// <summary>The outcome of one statement: a result set (Columns not null) or a row count.</summary>
    sealed class StmtResult
    {
        public List<Column> Columns; public List<object[]> Rows;
        public long Count = -1; public ushort CurCmd;
        public bool InProc;            // statement ran inside a procedure
        public bool ProcEnd;           // end of an EXEC: RETURNSTATUS + DONEPROC
        public byte[] TranBegin, TranEnd; public byte TranEnvType;
    }

    static class TSql
    {
        public static List<Tok> Tokenize(string s)
        {
            var list = new List<Tok>();
            int i = 0; bool nl = true;
            while (i < s.Length)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { if (c == '\n') nl = true; i++; continue; }
                if (c == '-' && i + 1 < s.Length && s[i + 1] == '-') { while (i < s.Length && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < s.Length && s[i + 1] == '*')
                {
                    int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal);
                    i = e < 0 ? s.Length : e + 2; continue;
                }
                Tok t; int start = i;
                // The N prefix is dropped, so Unicode and non-Unicode literals become the same
                // SQLite string.
                if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < s.Length && s[i + 1] == '\''))
                {
                    if (c != '\'') i++;
                    var sb = new StringBuilder("'"); i++;
                    while (i < s.Length)
                    {
                        if (s[i] == '\'') { if (i + 1 < s.Length && s[i + 1] == '\'') { sb.Append("''"); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    t = new Tok(TK.Str, sb.Append('\'').ToString());
                }
                else if (c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : '"'; var sb = new StringBuilder(); i++;
                    while (i < s.Length)
                    {
                        if (s[i] == close) { if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    t = new Tok(TK.QIdent, sb.ToString());
                }
                else if (c == '@')
                {
                    i++; while (i < s.Length && (s[i] == '@' || char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                    t = new Tok(TK.Var, s.Substring(start, i - start));
                }
                else if (char.IsLetter(c) || c == '_' || c == '#')
                {
                    while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                    t = new Tok(TK.Ident, s.Substring(start, i - start));
                }
                else if (char.IsDigit(c) || (c == '.' && i + 1 < s.Length && char.IsDigit(s[i + 1])))
                {
                    while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i < s.Length && (s[i] == 'e' || s[i] == 'E')) { i++; if (i < s.Length && (s[i] == '+' || s[i] == '-')) i++; while (i < s.Length && char.IsDigit(s[i])) i++; }
                    t = new Tok(TK.Num, s.Substring(start, i - start));
                }
                else
                {
                    i++;
                    switch (c)
                    {
                        case '(': t = new Tok(TK.LParen, "("); break;
                        case ')': t = new Tok(TK.RParen, ")"); break;
                        case ',': t = new Tok(TK.Comma, ","); break;
                        case ';': t = new Tok(TK.Semi, ";"); break;
                        case '.': t = new Tok(TK.Dot, "."); break;
                        default:
                            string op = c.ToString();
                            if (i < s.Length && "<>!=|".IndexOf(c) >= 0 && "=>|".IndexOf(s[i]) >= 0) op += s[i++];
                            t = new Tok(TK.Op, op); break;
                    }
                }
                t.NewLineBefore = nl; nl = false;
                list.Add(t);
            }
            return list;
        }

        /// <summary>Splits a batch at top-level ';' and at GO lines; a CREATE PROCEDURE runs to the end (or GO).</summary>
        public static List<List<Tok>> Split(List<Tok> toks)
        {
            var res = new List<List<Tok>>(); var cur = new List<Tok>(); int depth = 0;
            for (int i = 0; i < toks.Count; i++)
            {
                var t = toks[i];
                // GO is a batch separator of client tools, not something SQL Server itself
                // accepts; here it splits statements inside the batch.
                bool isGo = t.Is("GO") && t.NewLineBefore && (i + 1 == toks.Count || toks[i + 1].NewLineBefore || toks[i + 1].K == TK.Semi);
                bool inProc = cur.Count > 1 && cur[0].Is("CREATE") && (cur[1].Is("PROC") || cur[1].Is("PROCEDURE") || (cur[1].Is("OR") && cur.Count > 3 && (cur[3].Is("PROC") || cur[3].Is("PROCEDURE"))));
                if (t.K == TK.LParen) depth++;
                if (t.K == TK.RParen) depth--;
                if (isGo || (t.K == TK.Semi && depth <= 0 && !inProc))
                {
                    if (cur.Count > 0) res.Add(cur);
                    cur = new List<Tok>(); depth = 0; continue;
                }
                if (t.K == TK.Semi && inProc) { cur.Add(t); continue; }
                cur.Add(t);
            }
            if (cur.Count > 0) res.Add(cur);
            return res;
        }

        public static int Match(List<Tok> t, int open)
        {
            int d = 0;
            for (int i = open; i < t.Count; i++)
            {
                if (t[i].K == TK.LParen) d++;
                else if (t[i].K == TK.RParen && --d == 0) return i;
            }
            throw new SqlError(102, "Incorrect syntax: missing ')'.");
        }

        /// <summary>Top-level comma-separated ranges [a, b) of t[from, to).</summary>
        public static List<(int, int)> Args(List<Tok> t, int from, int to)
        {
            var res = new List<(int, int)>(); int d = 0, s = from;
            for (int i = from; i < to; i++)
            {
                if (t[i].K == TK.LParen) d++;
                else if (t[i].K == TK.RParen) d--;
                else if (t[i].K == TK.Comma && d == 0) { res.Add((s, i)); s = i + 1; }
            }
            if (to > s) res.Add((s, to));
            return res;
        }
    }

    /// <summary>Rewrites one statement's tokens into SQLite SQL.</summary>
    sealed class Rewriter
    {
        readonly Store store; readonly IDictionary<string, object> pars;
        public readonly List<string> UsedParams = new List<string>();
        public Rewriter(Store s, IDictionary<string, object> p) { store = s; pars = p; }

        static readonly HashSet<string> StringFuncs = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "LOWER", "UPPER", "LTRIM", "RTRIM", "SUBSTRING", "REPLACE", "LEFT", "RIGHT", "CONCAT", "STR", "TRIM" };
        const string Now = "strftime('%Y-%m-%d %H:%M:%S','now','localtime')";

        public string Rewrite(List<Tok> t) { bool s; return Rw(t, 0, t.Count, out s); }

        public string Rw(List<Tok> t, int a, int b, out bool lastStr)
        {
            var sb = new StringBuilder(); lastStr = false; string limit = null;
            for (int i = a; i < b; i++)
            {
                var k = t[i];
                if (k.Name != null && k.T.Equals("dbo", StringComparison.OrdinalIgnoreCase) && i + 1 < b && t[i + 1].K == TK.Dot) { i++; continue; }
                switch (k.K)
                {
                    case TK.Str:
                        Emit(sb, i > a && t[i - 1].Is("AS") ? "\"" + Unquote(k.T).Replace("\"", "\"\"") + "\"" : k.T);
                        lastStr = !(i > a && t[i - 1].Is("AS")); break;
                    case TK.QIdent:
                        Emit(sb, "\"" + k.T.Replace("\"", "\"\"") + "\""); lastStr = store.IsStringColumn(k.T); break;
                    case TK.Var:
                        // @@IDENTITY and SCOPE_IDENTITY both become last_insert_rowid(), so SQL
                        // Server's distinction between scopes, as with triggers, is not kept.
                        if (k.T.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase)) { Emit(sb, "last_insert_rowid()"); lastStr = false; break; }
                        string pn = CanonParam(k.T);
                        Emit(sb, pn); lastStr = pars != null && pars.TryGetValue(pn, out var pv) && pv is string; break;
                    case TK.Num: Emit(sb, k.T); lastStr = false; break;
                    case TK.Dot: sb.Append('.'); break;
                    case TK.Comma: sb.Append(','); lastStr = false; break;
                    case TK.Semi: break;
                    case TK.LParen:
                        {
                            int m = TSql.Match(t, i);
                            bool inner; string body = Rw(t, i + 1, m, out inner);
                            Emit(sb, "(" + body + ")"); lastStr = inner; i = m; break;
                        }
                    case TK.RParen: throw new SqlError(102, "Incorrect syntax near ')'.");
                    case TK.Op:
                        // Whether + means concatenation is guessed from literals, parameter values
                        // and column names, using any table's column of that name, not from real
                        // expression types as SQL Server does.
                        if (k.T == "+" && (lastStr || RightIsString(t, i + 1, b))) Emit(sb, "||");
                        else if (k.T == "!=") Emit(sb, "<>");
                        else Emit(sb, k.T);
                        lastStr = false; break;
                    case TK.Ident:
                        {
                            string u = k.T.ToUpperInvariant();
                            bool call = i + 1 < b && t[i + 1].K == TK.LParen;
                            if (u == "TOP" && i + 1 < b)
                            {
                                // TOP is moved to a LIMIT at the end of the rewritten text; TOP
                                // PERCENT and WITH TIES are not handled.
                                if (t[i + 1].K == TK.Num) { limit = t[i + 1].T; i++; break; }
                                if (t[i + 1].K == TK.LParen) { int m = TSql.Match(t, i + 1); bool x; limit = Rw(t, i + 2, m, out x); i = m; break; }
                            }
                            if (call && (u == "CONVERT" || u == "CAST")) { i = Convert(sb, t, i, u == "CAST", out lastStr); break; }
                            if (call && (u == "GETDATE" || u == "SCOPE_IDENTITY" || u == "SYSDATETIME" || u == "CURRENT_TIMESTAMP"))
                            {
                                // GETDATE, SYSDATETIME and CURRENT_TIMESTAMP give local time to
                                // the whole second, without the fractional seconds SQL Server
                                // returns.
                                Emit(sb, u == "SCOPE_IDENTITY" ? "last_insert_rowid()" : Now);
                                i = TSql.Match(t, i + 1); lastStr = false; break;
                            }
                            // LENGTH counts trailing spaces, while SQL Server's LEN leaves them
                            // out.
                            string name = u == "ISNULL" ? "IFNULL" : u == "LEN" ? "LENGTH" : k.T;
                            Emit(sb, name);
                            lastStr = call ? StringFuncs.Contains(u) : store.IsStringColumn(k.T);
                            if (call)
                            {
                                int m = TSql.Match(t, i + 1); bool inner;
                                string body = Rw(t, i + 2, m, out inner);
                                sb.Append("(" + body + ")");
                                if (u == "ISNULL" || u == "IFNULL" || u == "COALESCE" || u == "MAX" || u == "MIN") lastStr = inner || StartsString(t, i + 2, m);
                                i = m;
                            }
                            break;
                        }
                }
            }
            if (limit != null) sb.Append(" LIMIT " + limit);
            return sb.ToString();
        }

        bool StartsString(List<Tok> t, int a, int b) => a < b && RightIsString(t, a, b);

        bool RightIsString(List<Tok> t, int i, int b)
        {
            if (i >= b) return false;
            var k = t[i];
            if (k.K == TK.Str) return true;
            if (k.K == TK.Var) return pars != null && pars.TryGetValue(CanonParam(k.T), out var v) && v is string;
            if (k.K == TK.LParen) return RightIsString(t, i + 1, b);
            if (k.K == TK.QIdent || k.K == TK.Ident)
            {
                if (i + 2 < b && t[i + 1].K == TK.Dot) return RightIsString(t, i + 2, b);
                if (i + 1 < b && t[i + 1].K == TK.LParen)
                {
                    if (k.Is("CONVERT")) return i + 2 < b && ColType.Parse(t[i + 2].T).IsChar;
                    if (k.Is("CAST")) { int m = TSql.Match(t, i + 1); return m > 0 && ColType.Parse(t[m - 1].K == TK.RParen ? t[m - 4].T : t[m - 1].T).IsChar; }
                    if (k.Is("ISNULL")) return RightIsString(t, i + 2, b);
                    return StringFuncs.Contains(k.T);
                }
                return store.IsStringColumn(k.T);
            }
            return false;
        }

        int Convert(StringBuilder sb, List<Tok> t, int i, bool isCast, out bool isStr)
        {
            int m = TSql.Match(t, i + 1);
            int typeFrom, typeTo, exprFrom, exprTo;
            if (isCast)
            {
                int asAt = -1, d = 0;
                for (int j = i + 2; j < m; j++)
                {
                    if (t[j].K == TK.LParen) d++; else if (t[j].K == TK.RParen) d--;
                    else if (d == 0 && t[j].Is("AS")) asAt = j;
                }
                if (asAt < 0) throw new SqlError(102, "Incorrect syntax near 'CAST'.");
                exprFrom = i + 2; exprTo = asAt; typeFrom = asAt + 1; typeTo = m;
            }
            else
            {
                var args = TSql.Args(t, i + 2, m);
                if (args.Count < 2) throw new SqlError(102, "Incorrect syntax near 'CONVERT'.");
                // A third CONVERT argument, the style, is ignored.
                typeFrom = args[0].Item1; typeTo = args[0].Item2; exprFrom = args[1].Item1; exprTo = args[1].Item2;
            }
            var sbType = new StringBuilder();
            for (int j = typeFrom; j < typeTo; j++) sbType.Append(t[j].T);
            var ct = ColType.Parse(sbType.ToString());
            bool x; string expr = Rw(t, exprFrom, exprTo, out x);
            isStr = ct.IsChar;
            // A conversion to a date type leaves the expression unchanged, so no date check or
            // reformatting happens as in SQL Server.
            Emit(sb, ct.IsDate ? "(" + expr + ")" : "CAST(" + expr + " AS " + ct.SqliteType() + ")");
            return m;
        }

        public string CanonParam(string name)
        {
            if (pars != null)
                foreach (var key in pars.Keys)
                    if (string.Equals(key, name, StringComparison.OrdinalIgnoreCase)) { if (!UsedParams.Contains(key)) UsedParams.Add(key); return key; }
            throw new SqlError(137, "Must declare the scalar variable \"" + name + "\".");
        }

        static string Unquote(string s) => s.Substring(1, s.Length - 2).Replace("''", "'");

        static void Emit(StringBuilder sb, string s)
        {
            if (sb.Length > 0 && sb[sb.Length - 1] != '.' && sb[sb.Length - 1] != '(') sb.Append(' ');
            sb.Append(s);
        }
    }

    /// <summary>Runs T-SQL batches on one SQLite connection (one per client session).</summary>
    sealed class Executor
    {
        readonly Store store; public readonly SqliteConnection Conn;
        public bool InTransaction; long tranCounter;
        public byte[] TranDescriptor = new byte[8];

        public Executor(Store s, SqliteConnection c) { store = s; Conn = c; }

        /// <summary>Runs a batch; each finished statement is handed to emit. Throws SqlError at the first failing statement.</summary>
        public void RunBatch(string sql, IDictionary<string, object> pars, Action<StmtResult> emit, bool inProc = false)
        {
            foreach (var stmt in TSql.Split(TSql.Tokenize(sql)))
            {
                var r = RunStatement(stmt, pars, emit, inProc);
                if (r != null) { r.InProc = inProc; emit(r); }
            }
        }

        StmtResult RunStatement(List<Tok> t, IDictionary<string, object> pars, Action<StmtResult> emit, bool inProc)
        {
            string first = t[0].K == TK.Ident ? t[0].T.ToUpperInvariant() : "";
            string second = t.Count > 1 && t[1].K == TK.Ident ? t[1].T.ToUpperInvariant() : "";
            switch (first)
            {
                case "EXEC":
                case "EXECUTE":
                    return Exec(t, pars, emit);
                case "SET":
                case "USE":
                case "PRINT":
                    // SET, USE and PRINT have no effect here: options are not applied, the
                    // database does not change and nothing is printed.
                    return new StmtResult();
                case "BEGIN":
                    if (second == "TRAN" || second == "TRANSACTION") return Begin();
                    break;
                case "COMMIT":
                    return EndTran(true);
                case "ROLLBACK":
                    return EndTran(false);
                case "CREATE":
                    if (second == "TABLE") { store.CreateTable(Conn, t); return new StmtResult(); }
                    if (second == "PROC" || second == "PROCEDURE") { store.CreateProcedure(Conn, t); return new StmtResult(); }
                    break;
            }
            var rw = new Rewriter(store, pars);
            string sql = rw.Rewrite(t);
            return Run(sql, rw.UsedParams, pars, first);
        }

        public StmtResult Begin()
        {
            // A nested BEGIN TRAN does nothing, so the first COMMIT or ROLLBACK ends the whole
            // transaction, unlike SQL Server's counted nesting.
            if (InTransaction) return new StmtResult();
            Sqlite("BEGIN IMMEDIATE");
            InTransaction = true;
            TranDescriptor = BitConverter.GetBytes(++tranCounter + ((long)Environment.ProcessId << 32));
            return new StmtResult { TranEnvType = 8, TranBegin = TranDescriptor };
        }

        public StmtResult EndTran(bool commit)
        {
            // ROLLBACK also gets 3902 here, while SQL Server reports 3903 for an unmatched
            // ROLLBACK.
            if (!InTransaction)
                throw new SqlError(3902, "The " + (commit ? "COMMIT" : "ROLLBACK") + " TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            InTransaction = false;
            Sqlite(commit ? "COMMIT" : "ROLLBACK");
            return new StmtResult { TranEnvType = (byte)(commit ? 9 : 10), TranEnd = TranDescriptor };
        }

        public void Reset() { if (InTransaction) { InTransaction = false; try { Sqlite("ROLLBACK"); } catch (SqlError) { } } }

        void Sqlite(string sql) { Run(sql, new List<string>(), null, ""); }

        StmtResult Run(string sql, List<string> used, IDictionary<string, object> pars, string first)
        {
            try
            {
                using var cmd = Conn.CreateCommand();
                cmd.CommandText = sql;
                foreach (var p in used) cmd.Parameters.AddWithValue(p, ToSqlite(pars[p]));
                using var rd = cmd.ExecuteReader();
                var r = new StmtResult();
                if (rd.FieldCount == 0)
                {
                    r.Count = rd.RecordsAffected;
                    r.CurCmd = first switch { "INSERT" => 0xC3, "UPDATE" => 0xC5, "DELETE" => 0xC4, _ => (ushort)0 };
                    if (r.CurCmd == 0) r.Count = -1;
                    return r;
                }
                r.Columns = new List<Column>(); r.Rows = new List<object[]>(); r.CurCmd = 0xC1;
                var declared = new ColType[rd.FieldCount];
                try
                {
                    var schema = rd.GetSchemaTable();
                    for (int i = 0; i < rd.FieldCount; i++)
                    {
                        var row = schema.Rows[i];
                        string tbl = row["BaseTableName"] as string, col = row["BaseColumnName"] as string;
                        if (tbl != null && col != null) declared[i] = store.TypeOf(tbl, col);
                    }
                }
                catch (Exception) { }
                while (rd.Read())
                {
                    var vals = new object[rd.FieldCount];
                    for (int i = 0; i < vals.Length; i++) vals[i] = rd.IsDBNull(i) ? null : rd.GetValue(i);
                    r.Rows.Add(vals);
                }
                for (int i = 0; i < rd.FieldCount; i++)
                {
                    string name = rd.GetName(i);                       // an expression without alias has no name
                    // An unaliased expression's column is left without a name, as SQL Server does;
                    // a declared table column keeps its name.
                    if (declared[i] == null && name.IndexOfAny("()'@+-*/|".ToCharArray()) >= 0) name = "";
                    r.Columns.Add(new Column { Name = name, Type = declared[i] ?? Infer(r.Rows, i) });
                }
                foreach (var vals in r.Rows)
                    for (int i = 0; i < vals.Length; i++) vals[i] = Typed(vals[i], r.Columns[i]);
                r.Count = r.Rows.Count;
                return r;
            }
            catch (SqliteException e)
            {
                // SQL Server error numbers are guessed from the SQLite message text, and anything
                // not recognized becomes 50000.
                int number = e.Message.Contains("UNIQUE") ? 2627 : e.Message.Contains("NOT NULL") ? 515
                    : e.Message.Contains("no such table") ? 208 : e.Message.Contains("no such column") ? 207
                    : e.Message.Contains("syntax error") ? 102 : 50000;
                throw new SqlError(number, e.Message);
            }
            catch (InvalidOperationException e) { throw new SqlError(50000, e.Message); }
        }

        static ColType Infer(List<object[]> rows, int i)
        {
            bool any = false, big = false, real = false, text = false, blob = false;
            foreach (var r in rows)
            {
                var v = r[i]; if (v == null) continue; any = true;
                if (v is long l) { if (l > int.MaxValue || l < int.MinValue) big = true; }
                else if (v is double) real = true;
                else if (v is byte[]) blob = true;
                else text = true;
            }
            if (!any) return new ColType("int", 0);
            if (text) return new ColType("nvarchar", 4000);
            if (blob) return new ColType("varbinary", 8000);
            if (real) return new ColType("float", 0);
            return new ColType(big ? "bigint" : "int", 0);
        }

        /// <summary>Converts a SQLite value to the CLR value of the declared SQL Server type.</summary>
        static object Typed(object v, Column c)
        {
            if (v == null) return null;
            var t = c.Type; var inv = CultureInfo.InvariantCulture;
            try
            {
                if (t.IsChar) return v is double d ? d.ToString("R", inv) : System.Convert.ToString(v, inv);
                if (t.IsDate) return v is string s ? ParseDate(s) : new DateTime(1900, 1, 1).AddDays(System.Convert.ToDouble(v, inv));
                switch (t.Base)
                {
                    case "bit": return v is string sb ? (sb == "1" || sb.Equals("true", StringComparison.OrdinalIgnoreCase)) : System.Convert.ToInt64(v, inv) != 0;
                    case "tinyint": return System.Convert.ToByte(v, inv);
                    case "smallint": return System.Convert.ToInt16(v, inv);
                    case "int": return System.Convert.ToInt32(v, inv);
                    case "bigint": return System.Convert.ToInt64(v, inv);
                    case "varbinary": case "binary": case "image": return v as byte[] ?? Encoding.UTF8.GetBytes(v.ToString());
                    default: return System.Convert.ToDouble(v, inv);
                }
            }
            catch (Exception e) when (e is FormatException || e is OverflowException || e is InvalidCastException || e is ArgumentException)
            {
                throw new SqlError(245, "Conversion failed when converting the value '" + v + "' to data type " + t.Base + " (column " + c.Name + ").");
            }
        }

        static readonly string[] DateFormats = { "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss" };

        public static DateTime ParseDate(string s)
        {
            if (DateTime.TryParseExact(s.Trim(), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, out var d)) return d;
            if (double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out var days)) return new DateTime(1900, 1, 1).AddDays(days);
            if (DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d;
            if (DateTime.TryParse(s, CultureInfo.GetCultureInfo("de-DE"), DateTimeStyles.None, out d)) return d;
            throw new FormatException();
        }

        public static string FormatDate(DateTime d) =>
            d.ToString(d.Millisecond == 0 ? "yyyy-MM-dd HH:mm:ss" : "yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);

        /// <summary>A parameter value as SQLite stores it.</summary>
        public static object ToSqlite(object v)
        {
            switch (v)
            {
                case null: return DBNull.Value;
                case bool b: return b ? 1L : 0L;
                case DateTime d: return FormatDate(d);
                case decimal m: return (m == Math.Truncate(m) && Math.Abs(m) < long.MaxValue) ? (object)(long)m : (double)m;
                case Guid g: return g.ToString();
                case float f: return (double)f;
                case byte or short or int or long: return System.Convert.ToInt64(v);
                default: return v;
            }
        }

        /// <summary>EXEC procedure [args]: sp_databases or a procedure of the schema.</summary>
        StmtResult Exec(List<Tok> t, IDictionary<string, object> pars, Action<StmtResult> emit)
        {
            int i = 1;
            if (i + 1 < t.Count && t[i].K == TK.Var && t[i + 1].T == "=") i += 2;   // EXEC @rc = proc
            var nameParts = new List<string>();
            while (i < t.Count && (t[i].Name != null)) { nameParts.Add(t[i].Name); i++; if (i < t.Count && t[i].K == TK.Dot) i++; else break; }
            if (nameParts.Count == 0) throw new SqlError(102, "Incorrect syntax near 'EXEC'.");
            string name = nameParts.Last();
            var positional = new List<object>(); var named = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            foreach (var (a, b) in TSql.Args(t, i, t.Count))
            {
                int from = a; string pname = null;
                if (b - a > 2 && t[a].K == TK.Var && t[a + 1].T == "=") { pname = t[a].T; from = a + 2; }
                // The OUTPUT marker is dropped and only the value is passed, so the caller's
                // variables never receive output values.
                int to = b; if (to - 1 > from && (t[to - 1].Is("OUTPUT") || t[to - 1].Is("OUT"))) to--;
                object v = Eval(t.GetRange(from, to - from), pars);
                if (pname != null) named[pname] = v; else positional.Add(v);
            }
            RunProcedure(name, positional, named, emit);
            return new StmtResult();
        }

        object Eval(List<Tok> expr, IDictionary<string, object> pars)
        {
            var rw = new Rewriter(store, pars);
            var r = Run("SELECT " + rw.Rewrite(expr), rw.UsedParams, pars, "SELECT");
            return r.Rows[0][0] is DateTime d ? FormatDate(d) : r.Rows[0][0];
        }

        public void RunProcedure(string name, List<object> positional, IDictionary<string, object> named, Action<StmtResult> emit)
        {
            if (name.Equals("sp_databases", StringComparison.OrdinalIgnoreCase))
            {
                // sp_databases always returns this one database and its file size in kilobytes.
                emit(new StmtResult { InProc = true, CurCmd = 0xC1, Count = 1,
                    Columns = new List<Column> {
                        new Column { Name = "DATABASE_NAME", Type = new ColType("nvarchar", 128) },
                        new Column { Name = "DATABASE_SIZE", Type = new ColType("int", 0) },
                        new Column { Name = "REMARKS", Type = new ColType("varchar", 254) } },
                    Rows = new List<object[]> { new object[] { store.DatabaseName, store.SizeKb(), null } } });
                emit(new StmtResult { ProcEnd = true });
                return;
            }
            var proc = store.GetProcedure(name) ?? throw new SqlError(2812, "Could not find stored procedure '" + name + "'.");
            var args = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            for (int k = 0; k < proc.Params.Count; k++)
            {
                var p = proc.Params[k];
                if (named.TryGetValue(p.Name, out var v)) args[p.Name] = v;
                else if (k < positional.Count) args[p.Name] = positional[k];
                else if (p.Default != null) args[p.Name] = Eval(TSql.Tokenize(p.Default), null);
                else throw new SqlError(201, "Procedure or function '" + name + "' expects parameter '" + p.Name + "', which was not supplied.");
            }
            RunBatch(proc.Body, args, emit, true);
            emit(new StmtResult { ProcEnd = true });
        }
    }
}
