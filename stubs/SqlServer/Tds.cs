// Part of the SQL Server stand-in for this project's runs and tests (see Program.cs): one TDS
// session as Mono's System.Data.SqlClient speaks it (PRELOGIN without encryption, LOGIN7,
// SQL batches, RPC sp_executesql and procedures, transaction manager requests, attention).
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn
{
    sealed class TdsSession
    {
        const byte PRELOGIN = 0x12, LOGIN7 = 0x10, SQLBATCH = 0x01, RPC = 0x03, TM = 0x0E, ATTENTION = 0x06, REPLY = 0x04;
        const ushort DONE_MORE = 0x1, DONE_ERROR = 0x2, DONE_COUNT = 0x10, DONE_ATTN = 0x20;
        // SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, CI/AI flags, sort id 52 (code page 1252).
        static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };

        readonly TcpClient client; readonly Stream net; readonly Store store;
        readonly string user, password;
        Executor ex; int packetSize = 4096; byte packetId; bool refused;
        readonly Encoding ansi = Encoding.GetEncoding(1252);

        public TdsSession(TcpClient c, Store s, string user, string password)
        {
            client = c; net = c.GetStream(); store = s; this.user = user; this.password = password;
        }

        public void Run()
        {
            try
            {
                using (client)
                using (var conn = store.Open())
                {
                    ex = new Executor(store, conn);
                    while (true)
                    {
                        var (type, status, msg) = ReadMessage();
                        if (type < 0) break;
                        if ((status & 0x18) != 0) ex.Reset();          // RESETCONNECTION / RESETCONNECTIONSKIPTRAN
                        switch (type)
                        {
                            case PRELOGIN: Send(PreloginReply()); break;
                            case LOGIN7: Send(Login(msg)); if (refused) return; break;
                            case SQLBATCH: Send(Batch(msg)); break;
                            case RPC: Send(Rpc(msg)); break;
                            case TM: Send(TransactionRequest(msg)); break;
                            case ATTENTION: { var w = new Tokens(); w.Done(0xFD, DONE_ATTN, 0, 0); Send(w); break; }
                            // Any other packet type, such as bulk load (type 7), ends the session
                            // here, whereas SQL Server accepts bulk load packets.
                            default: Console.Error.WriteLine("unsupported TDS packet type " + type); return;
                        }
                    }
                }
            }
            catch (IOException) { }
            catch (Exception e) { Console.Error.WriteLine("session ended: " + e); }
        }

        (int, int, byte[]) ReadMessage()
        {
            var body = new MemoryStream(); int type = -1, status0 = 0; bool first = true;
            while (true)
            {
                var h = new byte[8];
                if (!ReadExact(h, 8)) return (-1, 0, null);
                int len = (h[2] << 8) | h[3];
                var payload = new byte[len - 8];
                if (!ReadExact(payload, payload.Length)) return (-1, 0, null);
                if (first) { type = h[0]; status0 = h[1]; first = false; }
                body.Write(payload, 0, payload.Length);
                if ((h[1] & 0x01) != 0) return (type, status0, body.ToArray());
            }
        }

        bool ReadExact(byte[] b, int n)
        {
            int off = 0;
            while (off < n) { int r = net.Read(b, off, n - off); if (r <= 0) return false; off += r; }
            return true;
        }

        void Send(Tokens w)
        {
            var data = w.ToArray(); int max = packetSize - 8, off = 0;
            do
            {
                int n = Math.Min(max, data.Length - off);
                var pkt = new byte[n + 8];
                pkt[0] = REPLY; pkt[1] = (byte)(off + n >= data.Length ? 1 : 0);
                pkt[2] = (byte)((n + 8) >> 8); pkt[3] = (byte)(n + 8); pkt[4] = 0; pkt[5] = 51; pkt[6] = ++packetId; pkt[7] = 0;
                Buffer.BlockCopy(data, off, pkt, 8, n);
                net.Write(pkt, 0, pkt.Length);
                off += n;
            } while (off < data.Length);
            net.Flush();
        }

        Tokens PreloginReply()
        {
            // options: VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS; then the terminator.
            var opts = new (byte, byte[])[] { (0, new byte[] { 11, 0, 0x08, 0x34, 0, 0 }), (1, new byte[] { 2 }), (2, new byte[] { 0 }), (3, new byte[0]), (4, new byte[] { 0 }) };
            var w = new Tokens(); int off = opts.Length * 5 + 1;
            foreach (var (tok, val) in opts) { w.B(tok); w.BE16(off); w.BE16(val.Length); off += val.Length; }
            w.B(0xFF);
            foreach (var (_, val) in opts) w.Bytes(val);
            return w;
        }

        Tokens Login(byte[] m)
        {
            int requested = BitConverter.ToInt32(m, 8);
            if (requested >= 512 && requested <= 32767) packetSize = requested;
            int dbOff = BitConverter.ToUInt16(m, 68), dbLen = BitConverter.ToUInt16(m, 70);
            string db = dbLen > 0 ? Encoding.Unicode.GetString(m, dbOff, dbLen * 2) : store.DatabaseName;
            var w = new Tokens();
            string login = LoginField(m, 40, false);
            if (login != user || LoginField(m, 44, true) != password)
            {
                // as SQL Server refuses a login: error 18456, then the session ends
                refused = true;
                Error(w, new SqlError(18456, "Login failed for user '" + login + "'."));
                w.Done(0xFD, DONE_ERROR, 0, 0);
                return w;
            }
            // The database named in LOGIN7 is reported in the ENVCHANGE without being checked,
            // whereas SQL Server refuses a login to a database it cannot open, with error 4060.
            w.EnvString(1, db, "master");
            w.EnvBytes(7, Collation, new byte[0]);
            var ack = new Tokens();
            ack.B(1); ack.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); ack.BVarChar("Microsoft SQL Server"); ack.Bytes(new byte[] { 11, 0, 0x08, 0x34 });
            w.B(0xAD); w.U16(ack.Length); w.Bytes(ack.ToArray());
            w.EnvString(4, packetSize.ToString(), packetSize.ToString());
            w.Done(0xFD, 0, 0, 0);
            return w;
        }

        /// <summary>A text of LOGIN7 whose offset and length (in characters) stand at pos; the password's bytes come
        /// scrambled as the protocol does it (each byte's halves swapped, then XOR 0xA5) and are unscrambled.</summary>
        static string LoginField(byte[] m, int pos, bool scrambled)
        {
            int off = BitConverter.ToUInt16(m, pos), len = BitConverter.ToUInt16(m, pos + 2) * 2;
            var b = new byte[len];
            Buffer.BlockCopy(m, off, b, 0, len);
            if (scrambled)
                for (int i = 0; i < len; i++) { int x = b[i] ^ 0xA5; b[i] = (byte)((x << 4 | x >> 4) & 0xFF); }
            return Encoding.Unicode.GetString(b);
        }

        static int SkipAllHeaders(byte[] m) => m.Length >= 4 ? BitConverter.ToInt32(m, 0) : 0;

        Tokens Batch(byte[] m)
        {
            int off = SkipAllHeaders(m);
            string sql = Encoding.Unicode.GetString(m, off, m.Length - off);
            var w = new Tokens(); int lastDone = -1;
            try { ex.RunBatch(sql, null, r => lastDone = Write(w, r, false)); }
            catch (SqlError e) { Error(w, e); w.Done(0xFD, DONE_ERROR, 0, 0); return w; }
            if (lastDone < 0) w.Done(0xFD, 0, 0, 0);
            else w.ClearMore(lastDone);
            return w;
        }

        /// <summary>Writes one statement's tokens; returns the offset of its DONE token.</summary>
        int Write(Tokens w, StmtResult r, bool rpc)
        {
            if (r.TranEnvType == 8) w.EnvBytes(8, r.TranBegin, new byte[0]);
            else if (r.TranEnvType != 0) w.EnvBytes(r.TranEnvType, new byte[0], r.TranEnd);
            if (r.ProcEnd)
            {
                w.B(0x79); w.I32(0);
                int at = w.Length; w.Done(0xFE, DONE_MORE, 0, 0); return at;
            }
            if (r.Columns != null) WriteResultSet(w, r);
            int pos = w.Length;
            w.Done(rpc || r.InProc ? (byte)0xFF : (byte)0xFD, (ushort)(DONE_MORE | (r.Count >= 0 ? DONE_COUNT : 0)), r.CurCmd, Math.Max(r.Count, 0));
            return pos;
        }

        Tokens Rpc(byte[] m)
        {
            var w = new Tokens();
            var rd = new Reader(m, SkipAllHeaders(m), ansi);
            try
            {
                while (rd.Pos < m.Length)
                {
                    int nameLen = rd.U16(); string proc; int procId = 0;
                    // Only procedure id 10 (sp_executesql) is run. The other well-known ids, such
                    // as sp_prepare or sp_execute, fail with error 2812 in this stub, while SQL
                    // Server runs them.
                    if (nameLen == 0xFFFF) { procId = rd.U16(); proc = procId == 10 ? "sp_executesql" : "#" + procId; }
                    else proc = rd.Str(nameLen);
                    rd.U16();                                         // option flags
                    var values = new List<(string, object)>();
                    while (rd.Pos < m.Length && m[rd.Pos] != 0xFF && m[rd.Pos] != 0x80)
                    {
                        string name = rd.Str(rd.B());
                        rd.B();                                       // status flags
                        values.Add((name, rd.Value()));
                    }
                    if (rd.Pos < m.Length) rd.B();                    // batch separator
                    RunRpc(w, proc, values);
                }
            }
            catch (SqlError e) { Error(w, e); w.Done(0xFE, DONE_ERROR, 0, 0); }
            return w;
        }

        void RunRpc(Tokens w, string proc, List<(string, object)> values)
        {
            proc = proc.Trim('[', ']'); int dot = proc.LastIndexOf('.'); if (dot >= 0) proc = proc.Substring(dot + 1).Trim('[', ']');
            if (proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                if (values.Count == 0 || !(values[0].Item2 is string sql)) throw new SqlError(214, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.");
                var pars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                // The second sp_executesql argument, the parameter declarations, is skipped, and
                // values are bound by name only. SQL Server parses the declarations and converts
                // and checks the values against them.
                for (int i = 2; i < values.Count; i++) pars[values[i].Item1] = values[i].Item2;
                ex.RunBatch(sql, pars, r => Write(w, r, true));
            }
            else if (proc.StartsWith("#")) throw new SqlError(2812, "Could not find stored procedure with id " + proc.Substring(1) + ".");
            else
            {
                var named = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase); var positional = new List<object>();
                foreach (var (n, v) in values) { if (string.IsNullOrEmpty(n)) positional.Add(v); else named[n] = v; }
                ex.RunProcedure(proc, positional, named, r => { if (!r.ProcEnd) Write(w, r, true); });
            }
            w.B(0x79); w.I32(0);
            w.Done(0xFE, 0, 0, 0);
        }

        Tokens TransactionRequest(byte[] m)
        {
            var rd = new Reader(m, SkipAllHeaders(m), ansi);
            int type = rd.U16(); var w = new Tokens();
            try
            {
                switch (type)
                {
                    case 5: Write(w, ex.Begin(), false); break;                          // TM_BEGIN_XACT
                    case 7:                                                                // TM_COMMIT_XACT
                    case 8:                                                                // TM_ROLLBACK_XACT
                        {
                            rd.Str(rd.B());
                            int flags = rd.Pos < m.Length ? rd.B() : 0;
                            if (type == 8 && !ex.InTransaction) break;
                            Write(w, ex.EndTran(type == 7), false);
                            if ((flags & 1) != 0) Write(w, ex.Begin(), false);
                            break;
                        }
                    // TM_SAVE_XACT is acknowledged without recording a savepoint, whereas SQL
                    // Server records one.
                    case 9: break;                                                         // TM_SAVE_XACT
                    default: throw new SqlError(50000, "Transaction manager request " + type + " is not supported.");
                }
            }
            catch (SqlError e) { Error(w, e); w.Done(0xFD, DONE_ERROR, 0, 0); return w; }
            w.Done(0xFD, 0, 0, 0);
            return w;
        }

        static void Error(Tokens w, SqlError e)
        {
            Console.Error.WriteLine("error " + e.Number + ": " + e.Message);
            var t = new Tokens();
            t.I32(e.Number); t.B(1); t.B(16);
            string msg = e.Message.Length > 2000 ? e.Message.Substring(0, 2000) : e.Message;
            t.U16(msg.Length); t.Bytes(Encoding.Unicode.GetBytes(msg));
            t.BVarChar("localhost"); t.BVarChar(""); t.I32(1);
            w.B(0xAA); w.U16(t.Length); w.Bytes(t.ToArray());
        }

        // ---- result sets ----

        enum Wire { Int, Bit, Float, DateTime, VarChar, NVarChar, VarBinary }

        static Wire WireOf(ColType t)
        {
            if (t.IsDate) return Wire.DateTime;
            if (t.Base == "nvarchar" || t.Base == "nchar" || t.Base == "ntext" || t.Base == "sysname") return Wire.NVarChar;
            if (t.IsChar) return Wire.VarChar;
            if (t.Base == "bit") return Wire.Bit;
            if (t.Base.Contains("int")) return Wire.Int;
            if (t.Base.Contains("binary") || t.Base == "image") return Wire.VarBinary;
            // Any type the tests above don't match goes out as an 8-byte float, and any type
            // flagged as a date goes out as datetime. SQL Server sends DECIMALN, MONEYN, DATEN or
            // DATETIME2N for such columns, so clients get other CLR types and precision.
            return Wire.Float;
        }

        static int IntSize(ColType t) => t.Base == "tinyint" ? 1 : t.Base == "smallint" ? 2 : t.Base == "bigint" ? 8 : 4;

        void WriteResultSet(Tokens w, StmtResult r)
        {
            int n = r.Columns.Count;
            var wires = new Wire[n]; var maxLen = new int[n];                        // byte length, -1 = max (PLP)
            for (int i = 0; i < n; i++)
            {
                var t = r.Columns[i].Type; wires[i] = WireOf(t);
                if (wires[i] == Wire.VarChar || wires[i] == Wire.NVarChar || wires[i] == Wire.VarBinary)
                {
                    int unit = wires[i] == Wire.NVarChar ? 2 : 1;
                    int len = t.Length < 0 ? -1 : Math.Max(1, t.Length) * unit;
                    foreach (var row in r.Rows)
                    {
                        if (len < 0 || row[i] == null) continue;
                        int l = row[i] is byte[] b ? b.Length : ((string)row[i]).Length * unit;
                        if (l > len) len = l;
                    }
                    // Character and binary widths are widened to the longest value in the rows,
                    // and anything over 8000 bytes goes out as a max (PLP) type. SQL Server
                    // declares the column's own length.
                    maxLen[i] = len > 8000 ? -1 : len;
                }
            }
            w.B(0x81); w.U16(n);
            for (int i = 0; i < n; i++)
            {
                // Each column is described as nullable with user type 0, whatever its definition,
                // whereas SQL Server reports the column's real nullability and flags.
                w.I32(0); w.U16(0x0001);                                            // user type, flags: nullable
                var t = r.Columns[i].Type;
                switch (wires[i])
                {
                    case Wire.Int: w.B(0x26); w.B((byte)IntSize(t)); break;
                    case Wire.Bit: w.B(0x68); w.B(1); break;
                    case Wire.Float: w.B(0x6D); w.B(8); break;
                    case Wire.DateTime: w.B(0x6F); w.B(8); break;
                    case Wire.VarChar: w.B(0xA7); w.U16(maxLen[i] < 0 ? 0xFFFF : maxLen[i]); w.Bytes(Collation); break;
                    case Wire.NVarChar: w.B(0xE7); w.U16(maxLen[i] < 0 ? 0xFFFF : maxLen[i]); w.Bytes(Collation); break;
                    case Wire.VarBinary: w.B(0xA5); w.U16(maxLen[i] < 0 ? 0xFFFF : maxLen[i]); break;
                }
                string name = r.Columns[i].Name ?? ""; if (name.Length > 128) name = name.Substring(0, 128);
                w.BVarChar(name);
            }
            foreach (var row in r.Rows)
            {
                w.B(0xD1);
                for (int i = 0; i < n; i++)
                {
                    object v = row[i];
                    switch (wires[i])
                    {
                        case Wire.Int:
                            {
                                int size = IntSize(r.Columns[i].Type);
                                if (v == null) { w.B(0); break; }
                                long l = Convert.ToInt64(v); w.B((byte)size);
                                for (int k = 0; k < size; k++) w.B((byte)(l >> (8 * k)));
                                break;
                            }
                        case Wire.Bit: if (v == null) w.B(0); else { w.B(1); w.B((byte)((bool)v ? 1 : 0)); } break;
                        case Wire.Float: if (v == null) w.B(0); else { w.B(8); w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v))); } break;
                        case Wire.DateTime:
                            {
                                if (v == null) { w.B(0); break; }
                                var d = (DateTime)v;
                                int days = (d.Date - new DateTime(1900, 1, 1)).Days;
                                long ticks = (long)Math.Round((d - d.Date).Ticks / 10000.0 * 0.3);
                                if (ticks >= 25920000) { days++; ticks = 0; }
                                w.B(8); w.I32(days); w.I32((int)ticks);
                                break;
                            }
                        default:
                            {
                                byte[] b = v == null ? null : v is byte[] bb ? bb : wires[i] == Wire.NVarChar ? Encoding.Unicode.GetBytes((string)v) : ansi.GetBytes((string)v);
                                if (maxLen[i] < 0)
                                {
                                    if (b == null) { w.Bytes(BitConverter.GetBytes(ulong.MaxValue)); break; }
                                    w.Bytes(BitConverter.GetBytes((ulong)b.Length));
                                    if (b.Length > 0) { w.I32(b.Length); w.Bytes(b); }
                                    w.I32(0);
                                }
                                else if (b == null) w.U16(0xFFFF);
                                else { w.U16(b.Length); w.Bytes(b); }
                                break;
                            }
                    }
                }
            }
        }
    }

    /// <summary>A token stream being built (little-endian).</summary>
    sealed class Tokens
    {
        readonly MemoryStream ms = new MemoryStream();
        public int Length => (int)ms.Length;
        public byte[] ToArray() => ms.ToArray();
        public void B(byte b) => ms.WriteByte(b);
        public void Bytes(byte[] b) => ms.Write(b, 0, b.Length);
        public void U16(int v) { B((byte)v); B((byte)(v >> 8)); }
        public void BE16(int v) { B((byte)(v >> 8)); B((byte)v); }
        public void I32(int v) => Bytes(BitConverter.GetBytes(v));
        public void BVarChar(string s) { B((byte)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

        public void Done(byte token, ushort status, ushort curCmd, long count)
        {
            B(token); U16(status); U16(curCmd); Bytes(BitConverter.GetBytes(count));
        }

        /// <summary>Clears DONE_MORE on the DONE token at pos (the last one of the response).</summary>
        public void ClearMore(int pos)
        {
            var buf = ms.GetBuffer(); buf[pos + 1] &= 0xFE;
        }

        public void EnvString(byte type, string nv, string ov)
        {
            var t = new Tokens(); t.B(type); t.BVarChar(nv); t.BVarChar(ov);
            B(0xE3); U16(t.Length); Bytes(t.ToArray());
        }

        public void EnvBytes(byte type, byte[] nv, byte[] ov)
        {
            var t = new Tokens(); t.B(type); t.B((byte)nv.Length); t.Bytes(nv); t.B((byte)ov.Length); t.Bytes(ov);
            B(0xE3); U16(t.Length); Bytes(t.ToArray());
        }
    }

    /// <summary>Reads RPC and transaction requests, and the typed parameter values in them.</summary>
    sealed class Reader
    {
        readonly byte[] m; public int Pos; readonly Encoding ansi;
        public Reader(byte[] data, int pos, Encoding a) { m = data; Pos = pos; ansi = a; }
        public byte B() => m[Pos++];
        public int U16() { int v = BitConverter.ToUInt16(m, Pos); Pos += 2; return v; }
        public byte[] Take(int n) { var b = new byte[n]; Buffer.BlockCopy(m, Pos, b, 0, n); Pos += n; return b; }
        public string Str(int chars) { var s = Encoding.Unicode.GetString(m, Pos, chars * 2); Pos += chars * 2; return s; }

        static long Le(byte[] b) { long v = 0; for (int i = b.Length - 1; i >= 0; i--) v = (v << 8) | b[i]; return v; }

        /// <summary>TYPE_INFO followed by the value; returns a CLR value or null.</summary>
        public object Value()
        {
            byte type = B();
            switch (type)
            {
                case 0x30: return (long)B();                                         // INT1
                case 0x34: return Le(Take(2)) << 48 >> 48;                           // INT2
                case 0x38: return (long)BitConverter.ToInt32(Take(4), 0);            // INT4
                case 0x7F: return BitConverter.ToInt64(Take(8), 0);                  // INT8
                case 0x32: return B() != 0;                                          // BIT
                case 0x3E: return BitConverter.ToDouble(Take(8), 0);                 // FLT8
                case 0x3B: return (double)BitConverter.ToSingle(Take(4), 0);         // FLT4
                case 0x3D: return DateTime8(Take(8));                                // DATETIME
                case 0x26:                                                           // INTN
                    {
                        B(); int len = B(); if (len == 0) return null;
                        var b = Take(len);
                        return len == 1 ? b[0] : len == 2 ? BitConverter.ToInt16(b, 0) : len == 4 ? BitConverter.ToInt32(b, 0) : BitConverter.ToInt64(b, 0);
                    }
                case 0x68: { B(); int len = B(); return len == 0 ? null : (object)(B() != 0); }   // BITN
                case 0x6D:                                                           // FLTN
                    {
                        B(); int len = B(); if (len == 0) return null;
                        return len == 4 ? BitConverter.ToSingle(Take(4), 0) : BitConverter.ToDouble(Take(8), 0);
                    }
                case 0x6F:                                                           // DATETIMN
                    {
                        B(); int len = B(); if (len == 0) return null;
                        var b = Take(len);
                        if (len == 8) return DateTime8(b);
                        return new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2));
                    }
                case 0x6E:                                                           // MONEYN
                    {
                        B(); int len = B(); if (len == 0) return null;
                        var b = Take(len);
                        long raw = len == 4 ? BitConverter.ToInt32(b, 0) : ((long)BitConverter.ToInt32(b, 0) << 32) | BitConverter.ToUInt32(b, 4);
                        return raw / 10000m;
                    }
                case 0x6A: case 0x6C:                                                // DECIMALN, NUMERICN
                    {
                        B(); B(); int scale = B(); int len = B(); if (len == 0) return null;
                        int sign = B(); var b = Take(len - 1);
                        decimal v = 0; for (int i = b.Length - 1; i >= 0; i--) v = v * 256 + b[i];
                        for (int i = 0; i < scale; i++) v /= 10;
                        return sign == 1 ? v : -v;
                    }
                case 0x24: { B(); int len = B(); return len == 0 ? null : (object)new Guid(Take(16)); }  // GUIDN
                case 0x28: { int len = B(); return len == 0 ? null : (object)new DateTime(1, 1, 1).AddDays(Le(Take(3))); }  // DATEN
                case 0x2A:                                                           // DATETIME2N
                    {
                        int scale = B(); int len = B(); if (len == 0) return null;
                        var t = Take(len - 3); long units = Le(t);
                        for (int i = scale; i < 7; i++) units *= 10;
                        return new DateTime(1, 1, 1).AddDays(Le(Take(3))).AddTicks(units);
                    }
                case 0xA7: case 0xAF:                                                // BIGVARCHR, BIGCHAR
                    {
                        int max = U16(); Take(5);
                        var b = Bytes(max); return b == null ? null : ansi.GetString(b);
                    }
                case 0xE7: case 0xEF:                                                // NVARCHAR, NCHAR
                    {
                        int max = U16(); Take(5);
                        var b = Bytes(max); return b == null ? null : Encoding.Unicode.GetString(b);
                    }
                case 0xA5: case 0xAD: { int max = U16(); return Bytes(max); }       // BIGVARBIN, BIGBINARY
                case 0x23: case 0x63:                                                // TEXT, NTEXT
                    {
                        Take(4); Take(5); int len = BitConverter.ToInt32(Take(4), 0);
                        if (len < 0) return null;
                        var b = Take(len); return type == 0x63 ? Encoding.Unicode.GetString(b) : ansi.GetString(b);
                    }
                default: throw new SqlError(8016, "Parameter of TDS type 0x" + type.ToString("X2") + " is not supported by the stand-in.");
            }
        }

        byte[] Bytes(int max)
        {
            if (max != 0xFFFF)
            {
                int len = U16(); return len == 0xFFFF ? null : Take(len);
            }
            ulong total = BitConverter.ToUInt64(Take(8), 0);
            if (total == ulong.MaxValue) return null;
            var ms = new MemoryStream();
            while (true)
            {
                int chunk = BitConverter.ToInt32(Take(4), 0);
                if (chunk == 0) break;
                var b = Take(chunk); ms.Write(b, 0, b.Length);
            }
            return ms.ToArray();
        }

        static DateTime DateTime8(byte[] b)
        {
            int days = BitConverter.ToInt32(b, 0); uint ticks = BitConverter.ToUInt32(b, 4);
            return new DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0));
        }
    }
}
