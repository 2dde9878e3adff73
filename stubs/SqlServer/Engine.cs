// Part of the SQL Server stand-in (see Program.cs): the T-SQL subset that the project's db/ scripts
// and programs use, run on SQLite. Tables keep their declared T-SQL types (so results are typed from
// them); uniqueidentifier and datetime values are stored as text, bit as 0/1; string and GUID
// columns compare without case, as under SQL Server's default collation. Stored procedures are kept
// in the table __procs (name, parameters, T-SQL body) and run statement by statement.
// Subset: GO batches; CREATE TABLE (IDENTITY, NOT NULL, PRIMARY KEY, DEFAULT, CONSTRAINT ... PRIMARY
// KEY/UNIQUE); CREATE PROCEDURE with parameters and defaults; SELECT / INSERT / UPDATE / DELETE;
// EXEC name args (by position or @name = value); SET @var; SET options, BEGIN/END and USE as no-ops;
// GETDATE(), ISNULL, N'...' literals, [bracketed] names and dbo. prefixes.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

enum ColType { Int1, Int2, Int4, Int8, Bit, Float, DateTime, Guid, NVarChar, NVarCharMax }

class ResultSet { public List<string> Names = new(); public List<ColType> Types = new(); public List<object[]> Rows = new(); }

enum K { Word, Ident, Str, Num, Param, Sym }

record Tok(K K, string T, int Pos)
{
    public bool Is(string s) => (K == K.Word || K == K.Sym) && string.Equals(T, s, StringComparison.OrdinalIgnoreCase);
    public string Sql => K switch
    {
        K.Ident => "\"" + T.Replace("\"", "\"\"") + "\"",
        K.Str => "'" + T.Replace("'", "''") + "'",
        K.Param => T.ToLowerInvariant(),
        _ => T,
    };
}

record ProcParam(string Name, string Type, string Default);

class Proc { public string Name; public List<ProcParam> Params = new(); public List<List<Tok>> Body; }

class Vars : Dictionary<string, object>
{
    public readonly Dictionary<string, string> Types = new(StringComparer.OrdinalIgnoreCase);
    public Vars() : base(StringComparer.OrdinalIgnoreCase) { }
}

/// <summary>A database by Initial Catalog, built from its script on first use.</summary>
class Db
{
    static readonly Dictionary<string, Db> open = new(StringComparer.OrdinalIgnoreCase);
    public readonly string Name;
    public readonly Engine Engine;
    Db(string name, string file) { Name = name; Engine = new Engine(file); }

    public static Db Get(string name)
    {
        if (string.IsNullOrWhiteSpace(name)) name = "master";
        lock (open)
        {
            if (open.TryGetValue(name, out var db)) return db;
            var file = Path.Combine(Program.DataDir, name + ".db");
            var script = Path.Combine(Program.ScriptsDir, name + ".sql");
            string hash = File.Exists(script) ? Convert.ToHexString(System.Security.Cryptography.SHA256.HashData(File.ReadAllBytes(script))) : "";
            if (File.Exists(file) && File.Exists(file + ".script") && File.ReadAllText(file + ".script") != hash)
            {
                Console.WriteLine($"SQL Server stand-in: {script} changed, building '{name}' anew");
                File.Delete(file);
            }
            if (!File.Exists(file))
            {
                bool master = name.Equals("master", StringComparison.OrdinalIgnoreCase);
                if (!File.Exists(script) && !master)
                    throw new SqlError($"Cannot open database \"{name}\" requested by the login. The login failed.", 4060);
                var tmp = file + ".building";
                foreach (var f in new[] { tmp, tmp + "-wal", tmp + "-shm" }) File.Delete(f);
                var e = new Engine(tmp);
                try { if (!master) e.Script(File.ReadAllText(script), Path.GetFileName(script)); }
                finally { e.Close(); }
                File.Move(tmp, file);
                File.WriteAllText(file + ".script", hash);
                Console.WriteLine($"SQL Server stand-in: built database '{name}' from {script}");
            }
            return open[name] = new Db(name, file);
        }
    }
}

class Engine
{
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    const StringComparison OIC = StringComparison.OrdinalIgnoreCase;
    readonly SqliteConnection conn;
    readonly Dictionary<string, Proc> procs = new(StringComparer.OrdinalIgnoreCase);

    public Engine(string file)
    {
        conn = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = file, Pooling = false }.ToString());
        conn.Open();
        Raw("PRAGMA journal_mode=DELETE; PRAGMA synchronous=OFF; CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT)");
    }

    public void Close() => conn.Dispose();

    public void Raw(string sql) { using var c = conn.CreateCommand(); c.CommandText = sql; c.ExecuteNonQuery(); }

    public static string DateText(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);

    public void Script(string text, string file)
    {
        int n = 0;
        foreach (var batch in Regex.Split(text, @"^[ \t]*GO[ \t]*(?:--[^\n]*)?\r?$", RegexOptions.Multiline | RegexOptions.IgnoreCase))
        {
            n++;
            try { Run(batch, new Vars(), new Tokens(), 0); }
            catch (Exception e) { throw new SqlError($"{file}, batch {n}: {Describe(e).Item2}", 4060); }
        }
    }

    // ---- entry points: a SQL batch, an RPC ----

    public void Batch(string sql, Tokens t)
    {
        try { Run(sql, new Vars(), t, 0); if (!t.EndsWithDone) t.Done(0xFD, 0, 0, 0); }
        catch (Exception e) { Fail(e, t, 0xFD, ""); }
    }

    public void Rpc(string proc, List<(string Name, object Value)> args, Tokens t)
    {
        try
        {
            if (proc.Equals("sp_executesql", OIC))
            {
                if (args.Count == 0 || args[0].Value is not string stmt) throw new SqlError("Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.", 214);
                var v = new Vars();
                foreach (var a in args.Skip(2)) v[a.Name ?? throw new SqlError("sp_executesql takes its values by name.")] = a.Value;
                Run(stmt, v, t, 1);
            }
            else Call(proc, args, t, 1);
            t.ReturnStatus(0);
            t.Done(0xFE, 0, 0, 0);
        }
        catch (Exception e) { Fail(e, t, 0xFE, proc); }
    }

    static void Fail(Exception e, Tokens t, byte done, string proc)
    {
        var (number, message) = Describe(e);
        t.Error(number, 16, message, proc);
        t.Done(done, 2, 0, 0);
    }

    static (int, string) Describe(Exception e)
    {
        if (e is SqlError se) return (se.Number, se.Message);
        if (e is not SqliteException) { Console.Error.WriteLine("SQL Server stand-in: " + e); return (50000, e.Message); }
        var m = e.Message;
        var w = Regex.Match(m, @"^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline);
        if (w.Success) m = w.Groups[1].Value;
        Match x;
        if ((x = Regex.Match(m, @"no such table: (\S+)")).Success) return (208, $"Invalid object name '{x.Groups[1].Value}'.");
        if ((x = Regex.Match(m, @"no such column: (\S+)")).Success) return (207, $"Invalid column name '{x.Groups[1].Value}'.");
        if ((x = Regex.Match(m, @"NOT NULL constraint failed: (\w+)\.(\w+)")).Success)
            return (515, $"Cannot insert the value NULL into column '{x.Groups[2].Value}', table '{x.Groups[1].Value}'; column does not allow nulls.");
        if (m.Contains("UNIQUE constraint failed")) return (2627, $"Violation of PRIMARY KEY constraint. Cannot insert duplicate key ({m}).");
        if ((x = Regex.Match(m, @"CHECK constraint failed: conv_(\w+)")).Success)
            return (245, $"Conversion failed when converting a value to the data type of column '{x.Groups[1].Value}'.");
        return (50000, m);
    }

    // ---- batches and statements ----

    void Run(string sql, Vars v, Tokens t, int depth)
    {
        var s = Lex(sql);
        if (s.Count == 0) return;
        if (s[0].Is("CREATE") && s.Count > 1 && (s[1].Is("PROC") || s[1].Is("PROCEDURE"))) { DefineProc(s, sql); return; }
        Statements(Split(s), v, t, depth);
    }

    void Statements(List<List<Tok>> list, Vars v, Tokens t, int depth)
    {
        foreach (var s0 in list)
        {
            var s = s0;
            string kw = s[0].T.ToUpperInvariant();
            switch (kw)
            {
                case "BEGIN": case "END": case "COMMIT": case "ROLLBACK": case "USE": case "PRINT": continue;
                case "SET":
                    if (s.Count > 2 && s[1].K == K.Param && s[2].Is("="))
                    {
                        Get(v, s[1].T);
                        v[s[1].T] = Coerce(Scalar(s.GetRange(3, s.Count - 3), v), v.Types.GetValueOrDefault(s[1].T));
                    }
                    continue;                                               // SET NOCOUNT and other options
                case "EXEC": case "EXECUTE": Exec(s, v, t, depth); continue;
                case "CREATE": Ddl(s); continue;
                case "SELECT": case "INSERT": case "UPDATE": case "DELETE": case "WITH": break;
                default: throw new SqlError($"The SQL Server stand-in does not run '{kw}' statements.", 156);
            }
            if (kw == "DELETE" && s.Count > 1 && !s[1].Is("FROM")) s = s.Take(1).Append(new Tok(K.Word, "FROM", 0)).Concat(s.Skip(1)).ToList();
            if (kw == "INSERT" && s.Count > 1 && !s[1].Is("INTO")) s = s.Take(1).Append(new Tok(K.Word, "INTO", 0)).Concat(s.Skip(1)).ToList();
            byte done = (byte)(depth > 0 ? 0xFF : 0xFD);
            using var cmd = Command(s, v);
            if (kw == "SELECT" || kw == "WITH")
            {
                var rs = Query(cmd);
                t.Result(rs);
                t.Done(done, 0x10, 0xC1, rs.Rows.Count);
            }
            else
            {
                int n = cmd.ExecuteNonQuery();
                t.Done(done, 0x10, (ushort)(kw == "INSERT" ? 0xC3 : kw == "DELETE" ? 0xC4 : 0xC5), n);
            }
        }
    }

    void Exec(List<Tok> s, Vars v, Tokens t, int depth)
    {
        int i = 1;
        string name = ReadName(s, ref i);
        var args = new List<(string, object)>();
        foreach (var a0 in Commas(s, i))
        {
            var a = a0;
            if (a.Count > 1 && (a[^1].Is("OUTPUT") || a[^1].Is("OUT"))) a = a.GetRange(0, a.Count - 1);
            string pn = null;
            if (a.Count > 2 && a[0].K == K.Param && a[1].Is("=")) { pn = a[0].T; a = a.GetRange(2, a.Count - 2); }
            args.Add((pn, Scalar(a, v)));
        }
        Call(name, args, t, depth + 1);
    }

    void Call(string name, List<(string Name, object Value)> args, Tokens t, int depth)
    {
        if (depth > 32) throw new SqlError("Maximum stored procedure nesting level exceeded (limit 32).", 217);
        int i = 0; var pn = ReadName(Lex(name), ref i);
        var p = GetProc(pn) ?? throw new SqlError($"Could not find stored procedure '{pn}'.", 2812);
        var v = new Vars(); int pos = 0;
        foreach (var (an, av) in args)
        {
            ProcParam prm;
            if (an == null)
                prm = pos < p.Params.Count ? p.Params[pos++] : throw new SqlError($"Procedure or function {p.Name} has too many arguments specified.", 8144);
            else
                prm = p.Params.FirstOrDefault(x => x.Name.Equals(an, OIC)) ?? throw new SqlError($"{an} is not a parameter for procedure {p.Name}.", 8145);
            v.Types[prm.Name] = prm.Type;
            v[prm.Name] = Coerce(av, prm.Type);
        }
        foreach (var prm in p.Params.Where(x => !v.ContainsKey(x.Name)))
        {
            if (prm.Default == null) throw new SqlError($"Procedure or function '{p.Name}' expects parameter '{prm.Name}', which was not supplied.", 201);
            v.Types[prm.Name] = prm.Type;
            v[prm.Name] = Coerce(Scalar(Lex(prm.Default), v), prm.Type);
        }
        Statements(p.Body, v, t, depth);
    }

    Proc GetProc(string name)
    {
        if (procs.TryGetValue(name, out var p)) return p;
        using var c = conn.CreateCommand();
        c.CommandText = "SELECT name, params, body FROM __procs WHERE name = @n";
        c.Parameters.AddWithValue("@n", name);
        using var r = c.ExecuteReader();
        if (!r.Read()) return null;
        p = new Proc { Name = r.GetString(0), Body = Split(Lex(r.GetString(2))) };
        foreach (var line in r.GetString(1).Split('\n', StringSplitOptions.RemoveEmptyEntries))
        {
            var f = line.Split('\t');
            p.Params.Add(new ProcParam(f[0], f[1], f[2] == "1" ? f[3] : null));
        }
        return procs[name] = p;
    }

    void DefineProc(List<Tok> s, string src)
    {
        int i = 2; string name = ReadName(s, ref i);
        bool paren = i < s.Count && s[i].Is("(");
        if (paren) i++;
        var ps = new StringBuilder();
        while (i < s.Count && s[i].K == K.Param)
        {
            string pn = s[i++].T;
            if (s[i].Is("AS")) i++;
            string type = s[i++].T.ToLowerInvariant();
            if (i < s.Count && s[i].Is("(")) i = SkipGroup(s, i);
            string def = null;
            if (i < s.Count && s[i].Is("="))
            {
                int ds = ++i;
                while (i < s.Count && !(s[i].Is(",") || s[i].Is("OUTPUT") || s[i].Is("OUT") || s[i].Is("READONLY") || s[i].Is("AS") || (paren && s[i].Is(")")))) i++;
                def = src.Substring(s[ds].Pos, s[Math.Min(i, s.Count - 1)].Pos - s[ds].Pos);
            }
            while (i < s.Count && (s[i].Is("OUTPUT") || s[i].Is("OUT") || s[i].Is("READONLY"))) i++;
            ps.Append($"{pn}\t{type}\t{(def == null ? "0\t" : "1\t" + def.Replace('\t', ' ').Replace('\n', ' '))}\n");
            if (i < s.Count && s[i].Is(",")) i++;
        }
        if (paren && i < s.Count && s[i].Is(")")) i++;
        while (i < s.Count && !s[i].Is("AS")) i++;                          // WITH options
        if (i >= s.Count) throw new SqlError($"Incorrect syntax in procedure '{name}': AS expected.", 102);
        string body = i + 1 < s.Count ? src.Substring(s[i + 1].Pos) : "";
        Split(Lex(body));                                                   // fails early on a bad body
        if (GetProc(name) != null) throw new SqlError($"There is already an object named '{name}' in the database.", 2714);
        using var c = conn.CreateCommand();
        c.CommandText = "INSERT OR REPLACE INTO __procs (name, params, body) VALUES (@n, @p, @b)";
        c.Parameters.AddWithValue("@n", name); c.Parameters.AddWithValue("@p", ps.ToString()); c.Parameters.AddWithValue("@b", body);
        c.ExecuteNonQuery();
        procs.Remove(name);
    }

    void Ddl(List<Tok> s)
    {
        if (s.Count < 2) throw new SqlError("Incorrect syntax.", 102);
        string what = s[1].T.ToUpperInvariant();
        if (what == "TABLE") { CreateTable(s); return; }
        using var cmd = conn.CreateCommand();
        cmd.CommandText = Translate(s.Where(x => !x.Is("CLUSTERED") && !x.Is("NONCLUSTERED")).ToList());
        cmd.ExecuteNonQuery();
    }

    void CreateTable(List<Tok> s)
    {
        int i = 2; string table = ReadName(s, ref i);
        if (i >= s.Count || !s[i].Is("(")) throw new SqlError("Incorrect syntax near CREATE TABLE.", 102);
        int end = SkipGroup(s, i) - 1;
        var items = Commas(s.GetRange(i + 1, end - i - 1), 0);
        var cols = new List<string>(); var keys = new List<(bool Primary, List<string> Cols)>();
        string identity = null; long seed = 1;
        foreach (var it0 in items)
        {
            var it = it0;
            if (it[0].Is("CONSTRAINT")) it = it.GetRange(2, it.Count - 2);
            if (it[0].Is("PRIMARY") || it[0].Is("UNIQUE"))
            {
                int g = it.FindIndex(x => x.Is("("));
                var names = Commas(it.GetRange(g + 1, SkipGroup(it, g) - g - 2), 0).Select(c => c[0].T).ToList();
                keys.Add((it[0].Is("PRIMARY"), names));
                continue;
            }
            if (it[0].Is("FOREIGN") || it[0].Is("CHECK")) continue;              // not enforced
            string col = it[0].T, type = it[1].T.ToLowerInvariant(), size = "";
            int j = 2;
            if (j < it.Count && it[j].Is("("))
            {
                int e = SkipGroup(it, j);
                if (!it.GetRange(j, e - j).Any(x => x.Is("max"))) size = string.Concat(it.GetRange(j, e - j).Select(x => x.T));
                j = e;
            }
            string def = null; bool notNull = false, pk = false, unique = false, ident = false;
            while (j < it.Count)
            {
                var a = it[j++];
                if (a.Is("IDENTITY"))
                {
                    ident = true;
                    if (j < it.Count && it[j].Is("(")) { seed = long.Parse(it[j + 1].T, Inv); j = SkipGroup(it, j); }
                }
                else if (a.Is("NOT")) { notNull = true; j++; }
                else if (a.Is("PRIMARY")) { pk = true; j++; }
                else if (a.Is("UNIQUE")) unique = true;
                else if (a.Is("CONSTRAINT") || a.Is("COLLATE")) j++;
                else if (a.Is("REFERENCES")) { j++; if (j < it.Count && it[j].Is("(")) j = SkipGroup(it, j); }
                else if (a.Is("CHECK")) j = SkipGroup(it, j);
                else if (a.Is("DEFAULT"))
                {
                    int ds = j;
                    if (it[j].Is("(")) j = SkipGroup(it, j);
                    else
                    {
                        if (it[j].Is("-") || it[j].Is("+")) j++;
                        if (++j < it.Count && it[j].Is("(")) j = SkipGroup(it, j);
                    }
                    def = Translate(it.GetRange(ds, j - ds));
                }
            }
            if (ident) { identity = col; cols.Add($"\"{col}\" INTEGER PRIMARY KEY AUTOINCREMENT"); continue; }
            var sb = new StringBuilder($"\"{col}\" {type}{size}");
            if (notNull) sb.Append(" NOT NULL");
            if (pk) sb.Append(" PRIMARY KEY");
            if (unique) sb.Append(" UNIQUE");
            if (def != null) sb.Append($" DEFAULT ({def})");
            if (type.Contains("char") || type.Contains("text") || type == "uniqueidentifier") sb.Append(" COLLATE NOCASE");
            if (type is "int" or "bigint" or "smallint" or "tinyint") sb.Append($" CONSTRAINT \"conv_{col}\" CHECK (typeof(\"{col}\") IN ('integer','null'))");
            if (type is "float" or "real") sb.Append($" CONSTRAINT \"conv_{col}\" CHECK (typeof(\"{col}\") IN ('integer','real','null'))");
            cols.Add(sb.ToString());
        }
        foreach (var (primary, names) in keys)
        {
            if (identity != null && names.Count == 1 && names[0].Equals(identity, OIC)) continue;
            cols.Add($"{(primary && identity == null ? "PRIMARY KEY" : "UNIQUE")} ({string.Join(", ", names.Select(n => $"\"{n}\""))})");
        }
        var sql = $"CREATE TABLE \"{table}\" ({string.Join(", ", cols)})";
        try { Raw(sql); } catch (SqliteException e) { throw new SqlError($"{Describe(e).Item2} in: {sql}", 102); }
        if (identity != null && seed != 1) Raw($"INSERT INTO sqlite_sequence (name, seq) VALUES ('{table.Replace("'", "''")}', {seed - 1})");
    }

    // ---- values ----

    SqliteCommand Command(List<Tok> s, Vars v)
    {
        var cmd = conn.CreateCommand();
        cmd.CommandText = Translate(s);
        foreach (var n in s.Where(x => x.K == K.Param).Select(x => x.T.ToLowerInvariant()).Distinct())
            cmd.Parameters.AddWithValue(n, Get(v, n) ?? DBNull.Value);
        return cmd;
    }

    static object Get(Vars v, string name) =>
        v.TryGetValue(name, out var x) ? x : throw new SqlError($"Must declare the scalar variable \"{name}\".", 137);

    object Scalar(List<Tok> e, Vars v)
    {
        if (e.Count == 0) return null;
        if (e.Count == 1 && e[0].K == K.Param) return Get(v, e[0].T);
        using var cmd = Command(new List<Tok> { new(K.Word, "SELECT", 0) }.Concat(e).ToList(), v);
        var r = cmd.ExecuteScalar();
        return r is DBNull ? null : r;
    }

    ResultSet Query(SqliteCommand cmd)
    {
        var rs = new ResultSet();
        using var r = cmd.ExecuteReader();
        var decl = new string[r.FieldCount];
        for (int i = 0; i < r.FieldCount; i++) { rs.Names.Add(r.GetName(i)); decl[i] = r.GetDataTypeName(i); }
        var raw = new List<object[]>();
        while (r.Read())
        {
            var row = new object[r.FieldCount];
            for (int i = 0; i < row.Length; i++) row[i] = r.IsDBNull(i) ? null : r.GetValue(i);
            raw.Add(row);
        }
        for (int i = 0; i < decl.Length; i++) rs.Types.Add(TypeOf(decl[i], raw.Select(x => x[i]).Where(x => x != null).ToList()));
        foreach (var row in raw) rs.Rows.Add(row.Select((x, i) => Out(x, rs.Types[i], rs.Names[i])).ToArray());
        return rs;
    }

    static ColType TypeOf(string decl, List<object> vs)
    {
        bool big = vs.Any(x => x is string s && s.Length > 4000);
        if (decl is null or "" or "INTEGER" or "REAL" or "TEXT" or "BLOB" && vs.Count > 0)  // no declared type: from the values
        {
            if (vs.All(x => x is long)) return vs.All(x => (long)x is >= int.MinValue and <= int.MaxValue) ? ColType.Int4 : ColType.Int8;
            if (vs.All(x => x is long || x is double)) return ColType.Float;
            return big ? ColType.NVarCharMax : ColType.NVarChar;
        }
        var d = (decl ?? "").ToLowerInvariant();
        if (d.IndexOf('(') is int paren and > 0) d = d[..paren].Trim();
        switch (d)
        {
            case "tinyint": return ColType.Int1;
            case "smallint": return ColType.Int2;
            case "int": case "integer": return ColType.Int4;
            case "bigint": return ColType.Int8;
            case "bit": return ColType.Bit;
            case "float": case "real": case "double": case "decimal": case "numeric": case "money": case "smallmoney": return ColType.Float;
            case "datetime": case "smalldatetime": case "date": case "datetime2": return ColType.DateTime;
            case "uniqueidentifier": return ColType.Guid;
            default: return big ? ColType.NVarCharMax : ColType.NVarChar;
        }
    }

    static object Out(object x, ColType t, string col)
    {
        if (x == null) return null;
        try
        {
            switch (t)
            {
                case ColType.Int1: case ColType.Int2: case ColType.Int4: case ColType.Int8:
                    return x is long l ? l : x is double d ? (long)d : long.Parse(((string)x).Trim(), Inv);
                case ColType.Bit: return (long)Coerce(x, "bit") != 0;
                case ColType.Float: return x is string fs ? double.Parse(fs, Inv) : Convert.ToDouble(x, Inv);
                case ColType.DateTime: return DateTime.Parse((string)x, Inv);
                case ColType.Guid: return Guid.Parse((string)x);
                default: return x is double dd ? dd.ToString("R", Inv) : Convert.ToString(x, Inv);
            }
        }
        catch (Exception e) when (e is FormatException or InvalidCastException or OverflowException or SqlError)
        {
            throw new SqlError($"Conversion failed when converting the value '{x}' in column '{col}' to {t}.", 245);
        }
    }

    /// <summary>Converts a value to what the stand-in stores for a declared T-SQL type.</summary>
    static object Coerce(object x, string type)
    {
        if (x == null || type == null) return x;
        if (x is string blank && blank.Trim().Length == 0 && type != "uniqueidentifier" && !type.Contains("char") && !type.Contains("text"))
            x = type.Contains("date") ? "1900-01-01" : "0";                  // as SQL Server converts ''
        try
        {
            switch (type)
            {
                case "int": case "bigint": case "smallint": case "tinyint":
                    if (x is long) return x;
                    if (x is double d) return (long)d;
                    return long.Parse(((string)x).Trim(), Inv);
                case "bit":
                    if (x is long l) return l != 0 ? 1L : 0L;
                    if (x is double db) return db != 0 ? 1L : 0L;
                    var s = ((string)x).Trim();
                    if (s == "1" || s.Equals("true", OIC)) return 1L;
                    if (s == "0" || s.Equals("false", OIC)) return 0L;
                    throw new FormatException();
                case "float": case "real": case "decimal": case "numeric": case "money":
                    return x is string fs ? double.Parse(fs, Inv) : Convert.ToDouble(x, Inv);
                case "datetime": case "smalldatetime": case "date": case "datetime2":
                    return DateText(DateTime.Parse((string)x, Inv));
                case "uniqueidentifier":
                    return Guid.Parse((string)x).ToString();
                default:
                    if (!type.Contains("char") && !type.Contains("text")) return x;
                    return x is double dd ? dd.ToString("R", Inv) : Convert.ToString(x, Inv);
            }
        }
        catch (Exception e) when (e is FormatException or InvalidCastException or OverflowException)
        {
            throw new SqlError($"Error converting data type {(x is string ? "nvarchar" : x.GetType().Name)} to {type}.", 8114);
        }
    }

    // ---- tokens ----

    static List<Tok> Lex(string s)
    {
        var r = new List<Tok>(); int i = 0;
        while (i < s.Length)
        {
            char c = s[i], n = i + 1 < s.Length ? s[i + 1] : '\0';
            int st = i;
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && n == '-') { while (i < s.Length && s[i] != '\n') i++; continue; }
            if (c == '/' && n == '*') { int e = s.IndexOf("*/", i + 2); i = e < 0 ? s.Length : e + 2; continue; }
            if ((c == 'N' || c == 'n') && n == '\'') { i++; c = '\''; }
            if (c == '\'' || c == '[' || c == '"')
            {
                char close = c == '[' ? ']' : c;
                var sb = new StringBuilder(); i++;
                while (true)
                {
                    if (i >= s.Length) throw new SqlError($"Unclosed quotation mark after the character string '{sb}'.", 105);
                    if (s[i] == close) { if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i += 2; continue; } i++; break; }
                    sb.Append(s[i++]);
                }
                r.Add(new Tok(c == '\'' ? K.Str : K.Ident, sb.ToString(), st));
            }
            else if (char.IsLetter(c) || c == '_' || c == '@' || c == '#')
            {
                while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] is '_' or '@' or '#' or '$')) i++;
                r.Add(new Tok(c == '@' ? K.Param : K.Word, s[st..i], st));
            }
            else if (char.IsDigit(c) || (c == '.' && char.IsDigit(n)))
            {
                while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.' || ((s[i] is 'e' or 'E') && i + 1 < s.Length && (char.IsDigit(s[i + 1]) || s[i + 1] is '-' or '+'))))
                    i += (s[i] is 'e' or 'E') ? 2 : 1;
                r.Add(new Tok(K.Num, s[st..i], st));
            }
            else
            {
                var two = i + 1 < s.Length ? s.Substring(i, 2) : "";
                i += two is "<=" or ">=" or "<>" or "!=" or "||" or "!<" or "!>" ? 2 : 1;
                r.Add(new Tok(K.Sym, s[st..i], st));
            }
        }
        return r;
    }

    /// <summary>Splits a batch into statements, at ';' or where a statement keyword starts one.</summary>
    static List<List<Tok>> Split(List<Tok> toks)
    {
        var res = new List<List<Tok>>(); var cur = new List<Tok>();
        int depth = 0, cases = 0; string kind = null; bool seenSet = false, seenValues = false;
        void Flush() { if (cur.Count > 0) res.Add(cur); cur = new List<Tok>(); }
        for (int i = 0; i < toks.Count; i++)
        {
            var k = toks[i];
            if (k.Is(";") && depth == 0) { Flush(); continue; }
            if (k.Is("(")) depth++;
            if (k.Is(")")) depth--;
            if (depth == 0 && k.K == K.Word)
            {
                string u = k.T.ToUpperInvariant();
                var prev = i > 0 ? toks[i - 1] : null;
                bool starts = false;
                if (u == "CASE") cases++;
                else if (u == "END" && cases > 0) cases--;
                else starts = u switch
                {
                    "INSERT" or "UPDATE" or "DELETE" or "EXEC" or "EXECUTE" or "BEGIN" or "END" or "COMMIT"
                        or "ROLLBACK" or "CREATE" or "USE" or "PRINT" or "IF" or "WHILE" => true,
                    "SELECT" => !(kind == "INSERT" && !seenValues) && !(prev != null && (prev.Is("UNION") || prev.Is("ALL") || prev.Is("EXCEPT") || prev.Is("INTERSECT"))),
                    "SET" => !(kind == "UPDATE" && !seenSet),
                    _ => false,
                };
                if (starts) { Flush(); kind = u; seenSet = seenValues = false; }
                if (u == "SET" && kind == "UPDATE") seenSet = true;
                if ((u == "VALUES" || u == "SELECT") && kind == "INSERT") seenValues = true;
            }
            cur.Add(k);
        }
        Flush();
        return res;
    }

    static int SkipGroup(List<Tok> s, int open)
    {
        int d = 0;
        for (int i = open; i < s.Count; i++)
        {
            if (s[i].Is("(")) d++;
            else if (s[i].Is(")") && --d == 0) return i + 1;
        }
        throw new SqlError("Incorrect syntax: ')' expected.", 102);
    }

    static List<List<Tok>> Commas(List<Tok> s, int from)
    {
        var res = new List<List<Tok>>(); var cur = new List<Tok>(); int d = 0;
        for (int i = from; i < s.Count; i++)
        {
            if (s[i].Is("(")) d++;
            if (s[i].Is(")")) d--;
            if (d == 0 && s[i].Is(",")) { res.Add(cur); cur = new List<Tok>(); continue; }
            cur.Add(s[i]);
        }
        if (cur.Count > 0 || res.Count > 0) res.Add(cur);
        return res;
    }

    /// <summary>Reads a possibly qualified name ([db].[dbo].[X], dbo.X) and returns its last part.</summary>
    static string ReadName(List<Tok> s, ref int i)
    {
        if (i >= s.Count) throw new SqlError("Incorrect syntax: a name is expected.", 102);
        string name = s[i++].T;
        while (i + 1 < s.Count && s[i].Is(".")) { name = s[i + 1].T; i += 2; }
        return name;
    }

    const string Now = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')";

    /// <summary>T-SQL tokens to SQLite text.</summary>
    static string Translate(List<Tok> s)
    {
        var o = new StringBuilder();
        for (int i = 0; i < s.Count; i++)
        {
            var k = s[i];
            Tok Next(int n) => i + n < s.Count ? s[i + n] : new Tok(K.Sym, "", 0);
            if (k.K is K.Word or K.Ident && k.T.Equals("dbo", OIC) && Next(1).Is(".")) { i++; continue; }
            string w = null;
            if (k.K == K.Word && Next(1).Is("("))
            {
                string f = k.T.ToUpperInvariant();
                if ((f == "GETDATE" || f == "SYSDATETIME") && Next(2).Is(")")) { w = Now; i += 2; }
                else if (f == "ISNULL") w = "IFNULL";
            }
            else if (k.Is("+") && ((i > 0 && s[i - 1].K == K.Str) || Next(1).K == K.Str)) w = "||";
            o.Append(w ?? k.Sql).Append(' ');
        }
        return o.ToString();
    }
}
