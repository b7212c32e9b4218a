// Runs T-SQL batches on SQLite: statements, variables, IF/BEGIN/END, DDL and the column type catalog (see Program.cs).
using System.Data;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

/// <summary>
/// Executes T-SQL text against a SQLite database. The constructor opens the file, registers Fn's
/// functions, and reloads into the catalog the column types, identity columns and inline functions
/// kept in its __tsql_ tables. Run takes one batch for a Session under a lock, binds the given
/// parameters as variables, parses and splits the text into statements and executes each one. It
/// then returns the bytes built by Tokens, with any exception written as an error token. RunScript
/// splits text on GO lines and runs each batch the same way, but throws on the first failure.
/// Session keeps SCOPE_IDENTITY, NOCOUNT and FMTONLY between batches, while variables last for one
/// batch only.
/// </summary>
sealed class Session { public long? ScopeIdentity; public bool NoCount, FmtOnly; }

sealed class Engine
{
    readonly SqliteConnection db;
    readonly Catalog cat = new();
    readonly Translator tr;
    readonly Dictionary<string, ColType[]> typeCache = new();
    public bool Verbose;
    public string LastError;

    Session cur;
    Dictionary<string, object> vars;
    Dictionary<string, ColType> varTypes;
    Tokens outp;

    public Engine(string dbPath)
    {
        db = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = dbPath, Pooling = false }.ToString());
        db.Open();
        Fn.Register(db);
        Fn.ScopeIdentity = () => cur?.ScopeIdentity;
        tr = new Translator(cat);
        Exec("CREATE TABLE IF NOT EXISTS __tsql_columns (tbl TEXT, col TEXT, type TEXT, ord INTEGER, ident INTEGER, seed INTEGER)");
        Exec("CREATE TABLE IF NOT EXISTS __tsql_seq (id INTEGER PRIMARY KEY AUTOINCREMENT)"); // makes sqlite_sequence exist
        Exec("CREATE TABLE IF NOT EXISTS __tsql_functions (name TEXT PRIMARY KEY, params TEXT, body TEXT)");
        using (var r = Reader("SELECT tbl, col, type, ident, seed FROM __tsql_columns ORDER BY tbl, ord"))
            while (r.Read())
            {
                string t = r.GetString(0), c = r.GetString(1);
                if (!cat.Tables.TryGetValue(t, out var cols)) cat.Tables[t] = cols = new(StringComparer.OrdinalIgnoreCase);
                cols[c] = ColType.Parse(r.GetString(2));
                if (r.GetInt64(3) != 0) { cat.Identity[t] = c; cat.Seed[t] = r.GetInt64(4); }
            }
        using (var r = Reader("SELECT name, params, body FROM __tsql_functions"))
            while (r.Read())
                cat.Funcs[r.GetString(0)] = new FuncDef { Name = r.GetString(0), Params = r.GetString(1).Split(',', StringSplitOptions.RemoveEmptyEntries).ToList(), Body = r.GetString(2) };
    }

    void Exec(string sql, params (string, object)[] ps)
    {
        using var c = db.CreateCommand(); c.CommandText = sql;
        foreach (var (n, v) in ps) c.Parameters.AddWithValue(n, v ?? DBNull.Value);
        c.ExecuteNonQuery();
    }
    SqliteDataReader Reader(string sql) { var c = db.CreateCommand(); c.CommandText = sql; return c.ExecuteReader(); }

    // ------------------------------------------------------------------ batches
    public byte[] Run(Session s, string text, Dictionary<string, object> prms, bool rpc)
    {
        lock (this)
        {
            var t = new Tokens(rpc);
            cur = s; outp = t;
            s.ScopeIdentity = null; // each batch or sp_executesql call is its own scope
            vars = new Dictionary<string, object>();
            varTypes = new Dictionary<string, ColType>();
            if (prms != null) foreach (var kv in prms) vars[kv.Key.ToLowerInvariant()] = ToSqlite(kv.Value);
            bool err = false; LastError = null;
            if (Verbose) Console.Error.WriteLine("<< " + text.Replace("\n", " ") + (prms != null ? "  [" + string.Join(", ", prms.Select(p => p.Key + "=" + p.Value)) + "]" : ""));
            try
            {
                foreach (var st in Sql.SplitBatch(Sql.Parse(text))) Exec(st);
            }
            catch (Exception e)
            {
                err = true; LastError = e.Message;
                // Error numbers here are 50000 plus the SQLite error code, 102 for any SqlError,
                // and 50000 otherwise. SQL Server instead reports its own number for each error,
                // such as 2627 for a duplicate key.
                int num = e is SqliteException se ? 50000 + se.SqliteErrorCode : e is SqlError ? 102 : 50000;
                if (e is not (SqlError or SqliteException or InvalidOperationException or FormatException or OverflowException or ArgumentException))
                    Console.Error.WriteLine("SqlServerStandIn: " + e);
                if (Verbose) Console.Error.WriteLine("!! " + e.Message);
                t.Error(num, e.Message);
            }
            t.End(err);
            outp = null; cur = null;
            return t.ToArray();
        }
    }

    public void RunScript(string text)
    {
        var batches = System.Text.RegularExpressions.Regex.Split(text, @"^\s*GO\s*(?:\d+\s*)?;?\s*$", System.Text.RegularExpressions.RegexOptions.Multiline | System.Text.RegularExpressions.RegexOptions.IgnoreCase);
        var s = new Session();
        int n = 0;
        foreach (var b in batches)
        {
            n++;
            if (string.IsNullOrWhiteSpace(b)) continue;
            lock (this)
            {
                cur = s; outp = new Tokens(false);
                vars = new(); varTypes = new();
                try { foreach (var st in Sql.SplitBatch(Sql.Parse(b))) Exec(st); }
                catch (Exception e) { throw new Exception($"script batch {n}: {e.Message}\n{b.Trim()[..Math.Min(400, b.Trim().Length)]}", e); }
                finally { cur = null; outp = null; }
            }
        }
    }

    static object ToSqlite(object v) => v switch
    {
        null or DBNull => DBNull.Value,
        bool b => b ? 1L : 0L,
        byte or sbyte or short or ushort or int or uint or long => Convert.ToInt64(v),
        float f => (double)f,
        decimal m => (double)m,
        DateTime d => Fn.Fmt(d),
        DateTimeOffset o => Fn.Fmt(o.DateTime),
        TimeSpan ts => Fn.Fmt(new DateTime(1900, 1, 1) + ts),
        Guid g => g.ToString("D").ToUpperInvariant(),
        _ => v
    };

    SqliteCommand Cmd(string sql)
    {
        if (Verbose) Console.Error.WriteLine(">> " + sql);
        var c = db.CreateCommand();
        c.CommandText = sql;
        foreach (var kv in vars) c.Parameters.AddWithValue(kv.Key, kv.Value ?? DBNull.Value);
        return c;
    }

    void CheckVars(List<N> toks)
    {
        foreach (var x in toks)
        {
            if (x.K == K.Param && !x.T.StartsWith("@@") && !vars.ContainsKey(x.T.ToLowerInvariant()))
                throw new SqlError($"Must declare the scalar variable \"{x.T}\".");
            if (x.C != null) CheckVars(x.C);
        }
    }

    object Scalar(string sql)
    {
        using var c = Cmd(sql);
        var v = c.ExecuteScalar();
        return v is DBNull ? null : v;
    }

    // ------------------------------------------------------------------ statements
    void Exec(Sql.Stmt st)
    {
        switch (st)
        {
            case Sql.Plain p: CheckVars(p.Toks); Plain(p); break;
            case Sql.Block b: foreach (var x in b.Body) Exec(x); break;
            case Sql.IfStmt f:
            {
                CheckVars(f.Cond);
                string cond = "SELECT CASE WHEN " + tr.Expr(f.Cond) + " THEN 1 ELSE 0 END";
                if (!f.While) { if (Convert.ToInt64(Scalar(cond)) == 1) Exec(f.Then); else if (f.Else != null) Exec(f.Else); break; }
                // A WHILE loop stops with an error once it has run more than 100000 times, a limit
                // SQL Server does not have.
                for (int n = 0; Convert.ToInt64(Scalar(cond)) == 1; n++) { if (n > 100000) throw new SqlError("WHILE loop limit reached."); Exec(f.Then); }
                break;
            }
            case Sql.Declare d:
                varTypes[d.Name] = ColType.Parse(d.Type);
                if (d.Init != null) CheckVars(d.Init);
                vars[d.Name] = d.Init == null ? null : Typed(d.Name, Scalar("SELECT " + tr.Expr(d.Init)));
                break;
            case Sql.SetVar sv:
                if (!vars.ContainsKey(sv.Name)) throw new SqlError($"Must declare the scalar variable \"{sv.Name}\".");
                CheckVars(sv.Expr);
                vars[sv.Name] = Typed(sv.Name, Scalar("SELECT " + tr.Expr(sv.Expr)));
                break;
            case Sql.SetOpt o:
                if (o.Option == "NOCOUNT") cur.NoCount = o.On;
                if (o.Option == "FMTONLY") cur.FmtOnly = o.On;
                break;
            case Sql.Ddl d: Ddl(d.Toks); break;
        }
    }

    object Typed(string name, object v) => varTypes.TryGetValue(name, out var t) && v != null ? Fn.Convert_(t.ToString(), v, null) ?? v : v;

    void Plain(Sql.Plain p)
    {
        string sql = tr.Statement(p.Toks, p.Kind);
        if (p.Kind is "SELECT" or "WITH")
        {
            using var c = Cmd(sql);
            using var r = c.ExecuteReader();
            int n = r.FieldCount;
            var names = new string[n];
            for (int i = 0; i < n; i++) names[i] = r.GetName(i);
            if (!typeCache.TryGetValue(sql, out var types))
            {
                types = new ColType[n];
                var schema = r.GetSchemaTable();
                for (int i = 0; i < n; i++)
                {
                    var row = schema.Rows[i];
                    types[i] = cat.Lookup(row["BaseTableName"] as string, row["BaseColumnName"] as string);
                }
                typeCache[sql] = types;
            }
            var rows = new List<object[]>();
            while (!cur.FmtOnly && r.Read()) { var v = new object[n]; r.GetValues(v); rows.Add(v); }
            var final = new ColType[n];
            var hints = tr.Hints != null && tr.Hints.Count == n ? tr.Hints : null;
            for (int i = 0; i < n; i++)
            {
                var h = hints?[i];
                ColType ht = h == null ? null : h.StartsWith('@') ? varTypes.GetValueOrDefault(h) : ColType.Parse(h);
                final[i] = types[i] ?? ht ?? Infer(rows, i);
            }
            outp.Result(names, final, rows);
            outp.StmtDone(0xC1, rows.Count, !cur.NoCount);
            return;
        }
        int count;
        using (var c = Cmd(sql)) count = c.ExecuteNonQuery();
        if (p.Kind == "INSERT")
        {
            int k = 1; if (p.Toks.Count > 1 && p.Toks[1].Is("INTO")) k = 2;
            while (k + 2 < p.Toks.Count && p.Toks[k + 1].IsOp(".")) k += 2;
            if (k < p.Toks.Count && cat.Identity.ContainsKey(p.Toks[k].T) && count > 0)
                cur.ScopeIdentity = (long)Scalar("SELECT last_insert_rowid()");
        }
        outp.StmtDone(p.Kind switch { "INSERT" => 0xC3, "DELETE" => 0xC4, _ => 0xC5 }, count, !cur.NoCount);
    }

    static ColType Infer(List<object[]> rows, int i)
    {
        bool any = false, allInt = true, allNum = true, allDate = true, allGuid = true, allBlob = true; long max = 0; int len = 0;
        foreach (var row in rows)
        {
            var v = row[i];
            if (Fn.Nul(v)) continue;
            any = true;
            if (v is long l) max = Math.Max(max, Math.Abs(l)); else allInt = false;
            if (v is not (long or double)) allNum = false;
            if (v is string s) { len = Math.Max(len, s.Length); if (!Fn.IsCanonDate(s)) allDate = false; if (!Fn.GuidRx.IsMatch(s)) allGuid = false; }
            else { allDate = false; allGuid = false; }
            if (v is not byte[]) allBlob = false;
        }
        if (!any) return ColType.Parse("nvarchar(4000)");
        if (allInt) return ColType.Parse(max > int.MaxValue ? "bigint" : "int");
        if (allNum) return ColType.Parse("float");
        if (allDate) return ColType.Parse("datetime");
        if (allGuid) return ColType.Parse("uniqueidentifier");
        if (allBlob) return ColType.Parse("varbinary(max)");
        return ColType.Parse(len > 4000 ? "nvarchar(max)" : "nvarchar(4000)");
    }

    // ------------------------------------------------------------------ DDL
    static string Q(string n) => "\"" + n.Replace("\"", "\"\"") + "\"";

    static int SkipName(List<N> t, int i, out string name)
    {
        name = t[i].T; i++;
        while (i + 1 < t.Count && t[i].IsOp(".") && t[i + 1].IsName) { name = t[i + 1].T; i += 2; }
        return i;
    }

    void Ddl(List<N> t)
    {
        typeCache.Clear();
        string verb = t[0].T.ToUpperInvariant();
        int i = 1;
        bool unique = false;
        if (verb == "CREATE" && i < t.Count && t[i].Is("UNIQUE")) { unique = true; i++; }
        while (i < t.Count && (t[i].Is("CLUSTERED") || t[i].Is("NONCLUSTERED"))) i++;
        string what = i < t.Count ? t[i].T.ToUpperInvariant() : "";
        i++;
        if (verb == "ALTER" && what == "TABLE") { AlterTable(t, i); return; }
        if (verb == "TRUNCATE")
        {
            SkipName(t, i, out var tn);
            Exec("DELETE FROM " + Q(tn)); Exec("DELETE FROM sqlite_sequence WHERE name = $n COLLATE NOCASE", ("$n", tn));
            return;
        }
        if (verb == "DROP")
        {
            bool ifex = false;
            if (i + 1 < t.Count && t[i].Is("IF") && t[i + 1].Is("EXISTS")) { ifex = true; i += 2; }
            foreach (var part in Sql.Split(t.GetRange(i, t.Count - i), x => x.IsOp(",")))
            {
                SkipName(part, 0, out var nm);
                if (what == "FUNCTION") { cat.Funcs.Remove(nm); Exec("DELETE FROM __tsql_functions WHERE name = $n COLLATE NOCASE", ("$n", nm)); continue; }
                // Only tables, views, indexes and inline functions can be dropped. DROP PROCEDURE,
                // DROP TRIGGER, DROP SCHEMA and the other forms SQL Server accepts give an error
                // here.
                if (what is not ("TABLE" or "VIEW" or "INDEX")) throw new SqlError($"DROP {what} is not supported.");
                Exec($"DROP {what} {(ifex ? "IF EXISTS " : "")}{Q(nm)}");
                if (what == "TABLE")
                {
                    cat.Tables.Remove(nm); cat.Identity.Remove(nm); cat.Seed.Remove(nm);
                    Exec("DELETE FROM __tsql_columns WHERE tbl = $n COLLATE NOCASE", ("$n", nm));
                }
            }
            return;
        }
        if (verb != "CREATE") throw new SqlError($"{verb} is not supported.");
        switch (what)
        {
            case "TABLE": CreateTable(t, i); break;
            case "VIEW":
            {
                i = SkipName(t, i, out var nm);
                string cols = "";
                if (i < t.Count && t[i].K == K.Group) cols = Sql.Emit(new List<N> { t[i++] });
                while (i < t.Count && !t[i].Is("AS")) i++;
                var body = t.GetRange(i + 1, t.Count - i - 1);
                Exec($"CREATE VIEW {Q(nm)}{(cols.Length > 0 ? " " + cols : "")} AS {tr.Expr(body)}");
                break;
            }
            case "FUNCTION":
            {
                i = SkipName(t, i, out var nm);
                if (i >= t.Count || t[i].K != K.Group) throw new SqlError("Incorrect syntax near 'FUNCTION'.");
                var ps = Sql.Split(t[i].C, x => x.IsOp(",")).Where(x => x.Count > 0).Select(x => x[0].T.ToLowerInvariant()).ToList();
                i++;
                // Only inline table-valued functions are accepted, whereas SQL Server also allows
                // scalar and multi-statement table-valued functions.
                if (!(i + 1 < t.Count && t[i].Is("RETURNS") && t[i + 1].Is("TABLE"))) throw new SqlError("Only inline table-valued functions (RETURNS TABLE) are supported.");
                while (i < t.Count && !t[i].Is("RETURN")) i++;
                var body = t.GetRange(i + 1, t.Count - i - 1);
                if (body.Count == 1 && body[0].K == K.Group) body = body[0].C;
                var fd = new FuncDef { Name = nm, Params = ps, Body = Sql.Emit(body) };
                tr.Expr(Sql.Parse(fd.Body));
                cat.Funcs[nm] = fd;
                Exec("INSERT OR REPLACE INTO __tsql_functions VALUES ($n, $p, $b)", ("$n", nm), ("$p", string.Join(",", ps)), ("$b", fd.Body));
                break;
            }
            case "INDEX":
            {
                i = SkipName(t, i, out var ix);
                if (i >= t.Count || !t[i].Is("ON")) throw new SqlError("Incorrect syntax near 'INDEX'.");
                i = SkipName(t, i + 1, out var tn);
                if (i >= t.Count || t[i].K != K.Group) throw new SqlError("Incorrect syntax near 'INDEX'.");
                Exec($"CREATE {(unique ? "UNIQUE " : "")}INDEX {Q(ix)} ON {Q(tn)} {Sql.Emit(new List<N> { t[i] })}");
                break;
            }
            default: throw new SqlError($"CREATE {what} is not supported.");
        }
    }

    static readonly HashSet<string> ColWords = new(StringComparer.OrdinalIgnoreCase) {
        "NOT","NULL","CONSTRAINT","PRIMARY","UNIQUE","IDENTITY","REFERENCES","CHECK","COLLATE","ROWGUIDCOL","DEFAULT","FOREIGN","SPARSE","CLUSTERED","NONCLUSTERED" };

    void CreateTable(List<N> t, int i)
    {
        i = SkipName(t, i, out var tn);
        if (i >= t.Count || t[i].K != K.Group) throw new SqlError("Incorrect syntax near 'TABLE'.");
        var items = Sql.Split(t[i].C, x => x.IsOp(","));
        var defs = new List<string>(); var types = new List<(string col, ColType type)>();
        var pk = new List<string>(); var uniques = new List<string>();
        string ident = null; long seed = 1;
        foreach (var it0 in items)
        {
            var it = it0;
            if (it.Count == 0) continue;
            if (it[0].Is("CONSTRAINT")) it = it.GetRange(2, it.Count - 2);
            if (it[0].Is("PRIMARY") || it[0].Is("UNIQUE"))
            {
                var g = it.First(x => x.K == K.Group);
                var cols = Sql.Split(g.C, x => x.IsOp(",")).Select(c => c[0].T).ToList();
                if (it[0].Is("PRIMARY")) pk.AddRange(cols); else uniques.Add(string.Join(", ", cols.Select(Q)));
                continue;
            }
            // FOREIGN KEY, CHECK and INDEX table items are dropped, and REFERENCES and CHECK on a
            // column are skipped below, so SQL Server's enforcement of them is absent.
            if (it[0].Is("FOREIGN") || it[0].Is("CHECK") || it[0].Is("INDEX")) continue;
            string col = it[0].T;
            int k = 1;
            if (k < it.Count && it[k].Is("AS"))
            {   // computed column
                defs.Add($"{Q(col)} AS ({tr.Expr(it.GetRange(k + 1, it.Count - k - 1))}) VIRTUAL");
                continue;
            }
            var tyt = new List<N>();
            if (k < it.Count && !ColWords.Contains(it[k].T)) { int e = SkipName(it, k, out _); tyt.AddRange(it.GetRange(k, e - k)); k = e; }
            if (k < it.Count && it[k].K == K.Group) tyt.Add(it[k++]);
            var ct = ColType.Parse(tyt.Count > 0 ? tyt[^1].K == K.Group ? tyt[^2].T + Sql.Emit(new List<N> { tyt[^1] }) : tyt[^1].T : "sql_variant");
            bool notNull = false, identity = false, binary = false; string def = null;
            while (k < it.Count)
            {
                var x = it[k];
                // Only the seed of IDENTITY(seed, increment) is read. The increment is ignored and
                // new values step by one as SQLite's AUTOINCREMENT does, whereas SQL Server steps
                // by the given increment.
                if (x.Is("IDENTITY")) { identity = true; k++; if (k < it.Count && it[k].K == K.Group) { var a = Sql.Split(it[k].C, y => y.IsOp(",")); if (a[0].Count > 0) long.TryParse(Sql.Emit(a[0]).Replace(" ", ""), out seed); k++; } }
                else if (x.Is("NOT") && k + 1 < it.Count && it[k + 1].Is("NULL")) { notNull = true; k += 2; }
                else if (x.Is("CONSTRAINT")) k += 2;
                else if (x.Is("DEFAULT"))
                {
                    k++; var d = new List<N>();
                    while (k < it.Count && !(it[k].K == K.Word && ColWords.Contains(it[k].T) && !it[k].Is("NULL"))) d.Add(it[k++]);
                    def = tr.Expr(d);
                }
                else if (x.Is("PRIMARY")) { pk.Add(col); k += 2; while (k < it.Count && (it[k].Is("CLUSTERED") || it[k].Is("NONCLUSTERED"))) k++; }
                else if (x.Is("UNIQUE")) { uniques.Add(Q(col)); k++; }
                else if (x.Is("COLLATE")) { binary = k + 1 < it.Count && (it[k + 1].T.Contains("_CS", StringComparison.OrdinalIgnoreCase) || it[k + 1].T.Contains("_BIN", StringComparison.OrdinalIgnoreCase)); k += 2; }
                else if (x.Is("CHECK")) k += 2;
                else if (x.Is("REFERENCES"))
                {
                    k++;
                    while (k < it.Count && !(it[k].K == K.Word && ColWords.Contains(it[k].T) && !it[k].Is("REFERENCES"))) k++;
                }
                else k++;
            }
            types.Add((col, ct));
            if (identity)
            {
                if (ident != null) throw new SqlError("Multiple identity columns specified for table '" + tn + "'.");
                ident = col;
                // An identity column becomes the table's SQLite rowid primary key, so it is a key
                // even where SQL Server would not make it one. A primary key declared on other
                // columns is then kept only as UNIQUE.
                defs.Add($"{Q(col)} INTEGER PRIMARY KEY AUTOINCREMENT");
                continue;
            }
            var sb = new System.Text.StringBuilder(Q(col) + " " + ct.Affinity);
            if (notNull) sb.Append(" NOT NULL");
            if (def != null) sb.Append(" DEFAULT (").Append(def).Append(')');
            if (ct.IsString || ct.Base == "uniqueidentifier") sb.Append(binary ? " COLLATE BINARY" : " COLLATE TSQL_CI");
            defs.Add(sb.ToString());
        }
        if (pk.Count > 0 && !(ident != null && pk.Count == 1 && pk[0].Equals(ident, StringComparison.OrdinalIgnoreCase)))
            defs.Add((ident != null ? "UNIQUE (" : "PRIMARY KEY (") + string.Join(", ", pk.Select(Q)) + ")");
        foreach (var u in uniques) defs.Add("UNIQUE (" + u + ")");
        Exec($"CREATE TABLE {Q(tn)} (\n  {string.Join(",\n  ", defs)}\n)");
        var cols2 = new Dictionary<string, ColType>(StringComparer.OrdinalIgnoreCase);
        int ord = 0;
        foreach (var (c, ty) in types)
        {
            cols2[c] = ty;
            Exec("INSERT INTO __tsql_columns VALUES ($t, $c, $y, $o, $i, $s)", ("$t", tn), ("$c", c), ("$y", ty.ToString()), ("$o", ord++), ("$i", c == ident ? 1 : 0), ("$s", seed));
        }
        cat.Tables[tn] = cols2;
        if (ident != null)
        {
            cat.Identity[tn] = ident; cat.Seed[tn] = seed;
            if (seed != 1) Exec("INSERT INTO sqlite_sequence (name, seq) VALUES ($n, $s)", ("$n", tn), ("$s", seed - 1));
        }
        Triggers(tn, types);
    }

    void Triggers(string tn, IEnumerable<(string col, ColType type)> types)
    {
        var fix = types.Where(x => x.type.Base is "bit" or "uniqueidentifier" or "datetime" or "smalldatetime" or "date").ToList();
        Exec($"DROP TRIGGER IF EXISTS {Q("__ins_" + tn)}");
        Exec($"DROP TRIGGER IF EXISTS {Q("__upd_" + tn)}");
        if (fix.Count == 0) return;
        string set = string.Join(", ", fix.Select(x => $"{Q(x.col)} = tsql_coerce('{x.type.Base}', {Q(x.col)})"));
        string when = string.Join(" OR ", fix.Select(x => $"NEW.{Q(x.col)} IS NOT tsql_coerce('{x.type.Base}', NEW.{Q(x.col)})"));
        Exec($"CREATE TRIGGER {Q("__ins_" + tn)} AFTER INSERT ON {Q(tn)} WHEN {when} BEGIN UPDATE {Q(tn)} SET {set} WHERE rowid = NEW.rowid; END");
        Exec($"CREATE TRIGGER {Q("__upd_" + tn)} AFTER UPDATE OF {string.Join(", ", fix.Select(x => Q(x.col)))} ON {Q(tn)} WHEN {when} BEGIN UPDATE {Q(tn)} SET {set} WHERE rowid = NEW.rowid; END");
    }

    void AlterTable(List<N> t, int i)
    {
        i = SkipName(t, i, out var tn);
        var rest = t.GetRange(i, t.Count - i);
        if (rest.Any(x => x.Is("DEFAULT")) && rest.Any(x => x.Is("FOR")))
            throw new SqlError("ALTER TABLE ... ADD ... DEFAULT ... FOR is not supported: put the DEFAULT in the CREATE TABLE column definition.");
        if (rest.Any(x => x.Is("CONSTRAINT") || x.Is("FOREIGN") || x.Is("CHECK") || x.Is("NOCHECK"))) return; // foreign keys and checks are not enforced
        if (rest.Count > 1 && rest[0].Is("ADD"))
        {
            var items = Sql.Split(rest.GetRange(1, rest.Count - 1), x => x.IsOp(","));
            foreach (var it in items)
            {
                // An added column gets only its type, DEFAULT and collation. Unlike SQL Server,
                // NOT NULL, IDENTITY, PRIMARY KEY and UNIQUE on it are not applied.
                var ct = ColType.Parse(it.Count > 2 && it[2].K == K.Group ? it[1].T + Sql.Emit(new List<N> { it[2] }) : it[1].T);
                string def = null;
                int d = it.FindIndex(x => x.Is("DEFAULT"));
                if (d >= 0) def = tr.Expr(it.GetRange(d + 1, it.Count - d - 1).TakeWhile(x => !(x.K == K.Word && ColWords.Contains(x.T) && !x.Is("NULL"))).ToList());
                Exec($"ALTER TABLE {Q(tn)} ADD COLUMN {Q(it[0].T)} {ct.Affinity}{(def != null ? " DEFAULT (" + def + ")" : "")}{(ct.IsString || ct.Base == "uniqueidentifier" ? " COLLATE TSQL_CI" : "")}");
                if (!cat.Tables.TryGetValue(tn, out var cols)) cat.Tables[tn] = cols = new(StringComparer.OrdinalIgnoreCase);
                cols[it[0].T] = ct;
                Exec("INSERT INTO __tsql_columns VALUES ($t, $c, $y, $o, 0, 1)", ("$t", tn), ("$c", it[0].T), ("$y", ct.ToString()), ("$o", cols.Count));
            }
            Triggers(tn, cat.Tables[tn].Select(kv => (kv.Key, kv.Value)));
            return;
        }
        throw new SqlError("This ALTER TABLE form is not supported.");
    }
}
