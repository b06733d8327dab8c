// Stand-in for SQL Server for this project's runs and tests (no SQL Server can be had here).
// A TDS listener on 127.0.0.1 that Mono's System.Data.SqlClient connects to; SQLite
// (Microsoft.Data.Sqlite) executes the SQL after the T-SQL the project uses is rewritten.
// Usage: dotnet SqlServerStandIn.dll --db <file.sqlite> --schema <file.sql> [--data <file.sql>] [--port 1433]
//        [--user sa] [--password <text>]
// A database file that does not exist is created from the schema (then --data is loaded into it). A login with
// another user or password is refused, as SQL Server does.
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    static class Program
    {
        static int Main(string[] args)
        {
            int port = 1433; string db = null, schema = null, data = null, user = "sa", password = "";
            for (int i = 0; i + 1 < args.Length; i += 2)
            {
                switch (args[i])
                {
                    case "--port": port = int.Parse(args[i + 1]); break;
                    case "--db": db = args[i + 1]; break;
                    case "--schema": schema = args[i + 1]; break;
                    case "--data": data = args[i + 1]; break;
                    case "--user": user = args[i + 1]; break;
                    case "--password": password = args[i + 1]; break;
                    default: Console.Error.WriteLine("unknown argument " + args[i]); return 2;
                }
            }
            if (db == null || (!File.Exists(db) && schema == null))
            {
                Console.Error.WriteLine("usage: SqlServerStandIn --db <file.sqlite> --schema <file.sql> [--data <file.sql>] [--port N] [--user U] [--password P]");
                return 2;
            }
            Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
            var store = new Store(Path.GetFullPath(db));
            try
            {
                if (!File.Exists(db)) store.Create(schema, data);
                store.Load();
            }
            catch (SqlError e)
            {
                Console.Error.WriteLine("schema/data: " + e.Message);
                return 1;
            }
            // Only the loopback address is served, with one database and one thread per client,
            // whereas SQL Server can serve many databases on any interface.
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in on 127.0.0.1:" + port + ", database " + store.DatabaseName + " (" + db + ")");
            while (true)
            {
                var client = listener.AcceptTcpClient();
                new Thread(() => new TdsSession(client, store, user, password).Run()) { IsBackground = true }.Start();
            }
        }
    }

    /// <summary>The SQLite file, the declared SQL Server column types and the procedures.</summary>
    sealed class Store
    {
        public readonly string File;
        public string DatabaseName => Path.GetFileNameWithoutExtension(File);
        readonly ConcurrentDictionary<string, ColType> types = new ConcurrentDictionary<string, ColType>(StringComparer.OrdinalIgnoreCase);
        readonly ConcurrentDictionary<string, bool> stringColumns = new ConcurrentDictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
        readonly ConcurrentDictionary<string, Proc> procs = new ConcurrentDictionary<string, Proc>(StringComparer.OrdinalIgnoreCase);

        public sealed class Param { public string Name, Type, Default; }
        public sealed class Proc { public string Name, Body; public List<Param> Params = new List<Param>(); }

        public Store(string file) { File = file; }

        public SqliteConnection Open(string file = null)
        {
            var c = new SqliteConnection("Data Source=" + (file ?? File) + ";Pooling=False");
            c.Open();
            using (var cmd = c.CreateCommand())
            {
                cmd.CommandText = "PRAGMA journal_mode=WAL; PRAGMA busy_timeout=15000;";
                cmd.ExecuteNonQuery();
            }
            return c;
        }

        public long SizeKb() => new FileInfo(File).Length / 1024;

        /// <summary>Creates the database from the T-SQL schema (and data) in a temporary file, then moves it in place.</summary>
        public void Create(string schema, string data)
        {
            string tmp = File + ".creating";
            if (System.IO.File.Exists(tmp)) System.IO.File.Delete(tmp);
            using (var c = Open(tmp))
            {
                using (var cmd = c.CreateCommand())
                {
                    cmd.CommandText = "CREATE TABLE __tsql_columns (tbl TEXT, col TEXT, type TEXT); CREATE TABLE __tsql_procs (name TEXT, source TEXT);";
                    cmd.ExecuteNonQuery();
                }
                var ex = new Executor(this, c);
                ex.RunBatch(System.IO.File.ReadAllText(schema), null, r => { });
                if (data != null) ex.RunBatch(System.IO.File.ReadAllText(data), null, r => { });
                using (var cmd = c.CreateCommand()) { cmd.CommandText = "PRAGMA journal_mode=DELETE"; cmd.ExecuteNonQuery(); }
            }
            SqliteConnection.ClearAllPools();
            System.IO.File.Move(tmp, File);
        }

        public void Load()
        {
            using var c = Open();
            using (var cmd = c.CreateCommand())
            {
                cmd.CommandText = "SELECT tbl, col, type FROM __tsql_columns";
                using var rd = cmd.ExecuteReader();
                while (rd.Read()) Remember(rd.GetString(0), rd.GetString(1), ColType.Parse(rd.GetString(2)));
            }
            using (var cmd = c.CreateCommand())
            {
                cmd.CommandText = "SELECT source FROM __tsql_procs";
                using var rd = cmd.ExecuteReader();
                while (rd.Read()) { var p = ParseProcedure(TSql.Tokenize(rd.GetString(0))); procs[p.Name] = p; }
            }
        }

        void Remember(string tbl, string col, ColType t)
        {
            types[tbl + "." + col] = t;
            if (t.IsChar) stringColumns[col] = true;
        }

        public ColType TypeOf(string table, string column) => types.TryGetValue(table + "." + column, out var t) ? t : null;
        public bool IsStringColumn(string column) => stringColumns.ContainsKey(column);
        public Proc GetProcedure(string name) => procs.TryGetValue(name, out var p) ? p : null;

        static void Exec(SqliteConnection c, string sql, params object[] values)
        {
            using var cmd = c.CreateCommand();
            cmd.CommandText = sql;
            for (int i = 0; i < values.Length; i++) cmd.Parameters.AddWithValue("$p" + i, values[i]);
            // Any SQLite failure here is reported as error 2714, SQL Server's number for an object
            // that already exists, whatever the real cause.
            try { cmd.ExecuteNonQuery(); }
            catch (SqliteException e) { throw new SqlError(2714, e.Message); }
        }

        static string Name(List<Tok> t, ref int i)
        {
            // Only the last part of a dotted name is kept, so schema and database qualifiers are
            // dropped, where SQL Server would resolve them.
            string name = t[i].Name ?? throw new SqlError(102, "Incorrect syntax near '" + t[i].T + "'.");
            i++;
            while (i + 1 < t.Count && t[i].K == TK.Dot) { name = t[i + 1].Name; i += 2; }
            return name;
        }

        /// <summary>CREATE TABLE in SQL Server DDL: made into SQLite DDL; the declared types are kept in __tsql_columns.</summary>
        public void CreateTable(SqliteConnection c, List<Tok> t)
        {
            int i = 2; string table = Name(t, ref i);
            if (i >= t.Count || t[i].K != TK.LParen) throw new SqlError(102, "Incorrect syntax near '" + table + "'.");
            int close = TSql.Match(t, i);
            var defs = new List<string>(); var cols = new List<(string, ColType)>();
            foreach (var (a, b) in TSql.Args(t, i + 1, close))
            {
                var first = t[a];
                if (first.Is("CONSTRAINT") || first.Is("PRIMARY") || first.Is("UNIQUE") || first.Is("FOREIGN") || first.Is("CHECK"))
                {
                    defs.Add(new Rewriter(this, null).Rewrite(t.GetRange(a, b - a).Where(x => !x.Is("CLUSTERED") && !x.Is("NONCLUSTERED")).ToList()));
                    continue;
                }
                string col = first.Name; int j = a + 1;
                var typeText = new StringBuilder(t[j].T); j++;
                if (j < b && t[j].K == TK.LParen) { int m = TSql.Match(t, j); for (int k = j; k <= m; k++) typeText.Append(t[k].T); j = m + 1; }
                var type = ColType.Parse(typeText.ToString());
                cols.Add((col, type));
                bool identity = false; var rest = new StringBuilder();
                while (j < b)
                {
                    var k = t[j];
                    // The IDENTITY seed and increment are skipped, so numbering comes from SQLite
                    // AUTOINCREMENT, unlike SQL Server, which uses the declared seed and
                    // increment.
                    if (k.Is("IDENTITY")) { identity = true; j++; if (j < b && t[j].K == TK.LParen) j = TSql.Match(t, j) + 1; continue; }
                    // SQLite has no clustered indexes, so both keywords are dropped.
                    if (k.Is("CLUSTERED") || k.Is("NONCLUSTERED")) { j++; continue; }
                    if (k.Is("PRIMARY") && identity) { j += 2; continue; }
                    if (k.Is("DEFAULT"))
                    {
                        int e = j + 1;
                        if (t[e].K == TK.Op) e++;                                    // a sign
                        if (t[e].K == TK.LParen) e = TSql.Match(t, e);
                        else if (e + 1 < b && t[e + 1].K == TK.LParen) e = TSql.Match(t, e + 1);
                        rest.Append(" DEFAULT (" + new Rewriter(this, null).Rewrite(t.GetRange(j + 1, e - j)) + ")");
                        j = e + 1; continue;
                    }
                    rest.Append(' ').Append(k.K == TK.QIdent ? "\"" + k.T + "\"" : k.T);
                    j++;
                }
                if (identity && rest.ToString().Contains("PRIMARY")) rest.Replace("PRIMARY KEY", "");
                // An IDENTITY column always becomes the primary key here, though in SQL Server
                // IDENTITY does not imply a key; NOCASE folds only ASCII letters.
                defs.Add("\"" + col + "\" " + (identity ? "INTEGER PRIMARY KEY AUTOINCREMENT" : type.SqliteType() + (type.IsChar ? " COLLATE NOCASE" : "")) + rest);
            }
            Exec(c, "CREATE TABLE \"" + table + "\" (" + string.Join(", ", defs) + ")");
            foreach (var (col, type) in cols)
            {
                Exec(c, "INSERT INTO __tsql_columns (tbl, col, type) VALUES ($p0, $p1, $p2)", table, col, type.ToString());
                Remember(table, col, type);
            }
        }

        public void CreateProcedure(SqliteConnection c, List<Tok> t)
        {
            var p = ParseProcedure(t);
            Exec(c, "INSERT INTO __tsql_procs (name, source) VALUES ($p0, $p1)", p.Name, Detok(t, 0, t.Count));
            procs[p.Name] = p;
        }

        static Proc ParseProcedure(List<Tok> t)
        {
            int i = t[1].Is("OR") ? 4 : 2;
            var p = new Proc { Name = Name(t, ref i) };
            int asAt = i, d = 0;
            for (; asAt < t.Count; asAt++)
            {
                if (t[asAt].K == TK.LParen) d++; else if (t[asAt].K == TK.RParen) d--;
                else if (d == 0 && t[asAt].Is("AS")) break;
            }
            int pa = i, pb = asAt;
            if (pa < pb && t[pa].K == TK.LParen) { pa++; pb--; }
            foreach (var (a, b) in TSql.Args(t, pa, pb))
            {
                var prm = new Param { Name = t[a].T };
                int eq = t.FindIndex(a, b - a, x => x.T == "=");
                int end = b; while (end > a && (t[end - 1].Is("OUTPUT") || t[end - 1].Is("OUT") || t[end - 1].Is("READONLY"))) end--;
                prm.Type = Detok(t, a + 1, eq < 0 ? end : eq);
                if (eq >= 0) prm.Default = Detok(t, eq + 1, end);
                p.Params.Add(prm);
            }
            int bs = asAt + 1, be = t.Count;
            while (be > bs && t[be - 1].K == TK.Semi) be--;
            if (bs < be && t[bs].Is("BEGIN") && t[be - 1].Is("END")) { bs++; be--; }
            p.Body = Detok(t, bs, be);
            return p;
        }

        static string Detok(List<Tok> t, int a, int b)
        {
            var sb = new StringBuilder();
            for (int i = a; i < b; i++)
            {
                if (sb.Length > 0 && t[i].K != TK.Dot && t[i - 1].K != TK.Dot) sb.Append(t[i].NewLineBefore ? '\n' : ' ');
                sb.Append(t[i].K == TK.QIdent ? "[" + t[i].T.Replace("]", "]]") + "]" : t[i].T);
            }
            return sb.ToString();
        }
    }
}
