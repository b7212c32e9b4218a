// Rewrites parsed T-SQL (Sql.cs) into SQLite SQL; the helper functions it calls are in Functions.cs.
namespace SqlServerStandIn;

sealed class ColType
{
    public string Base = "nvarchar"; public int Len = -1, Prec = 18, Scale; public bool Max;
    public static ColType Parse(string s)
    {
        var t = new ColType();
        s = s.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "");
        int p = s.IndexOf('(');
        t.Base = (p < 0 ? s : s[..p]).Trim();
        if (t.Base.StartsWith("dbo.")) t.Base = t.Base[4..];
        if (t.Base == "numeric") t.Base = "decimal";
        if (t.Base is "decimal") { t.Prec = 18; t.Scale = 0; }
        if (p >= 0)
        {
            var a = s[(p + 1)..].TrimEnd(')', ' ').Split(',', StringSplitOptions.TrimEntries);
            if (a[0] == "max") t.Max = true;
            else if (t.Base is "decimal") { int.TryParse(a[0], out t.Prec); if (a.Length > 1) int.TryParse(a[1], out t.Scale); }
            else int.TryParse(a[0], out t.Len);
        }
        if (t.Base is "ntext" or "text" or "xml") t.Max = true;
        if (t.Base is "image") { t.Base = "varbinary"; t.Max = true; }
        return t;
    }
    public bool IsString => Base is "nvarchar" or "varchar" or "char" or "nchar" or "ntext" or "text" or "sysname" or "xml";
    public bool IsInt => Base is "int" or "bigint" or "smallint" or "tinyint";
    public string Affinity => IsString || Base is "uniqueidentifier" or "datetime" or "smalldatetime" or "date" or "time" or "datetime2" or "datetimeoffset" ? "TEXT"
        : IsInt || Base == "bit" ? "INTEGER" : Base is "float" or "real" ? "REAL" : Base is "varbinary" or "binary" or "timestamp" or "rowversion" ? "BLOB" : "NUMERIC";
    public override string ToString() => Base + (Max ? "(max)" : Base == "decimal" ? $"({Prec},{Scale})" : Len >= 0 ? $"({Len})" : "");
}

sealed class FuncDef { public string Name; public List<string> Params = new(); public string Body; }

sealed class Catalog
{
    public readonly Dictionary<string, Dictionary<string, ColType>> Tables = new(StringComparer.OrdinalIgnoreCase);
    public readonly Dictionary<string, string> Identity = new(StringComparer.OrdinalIgnoreCase); // table -> identity column
    public readonly Dictionary<string, long> Seed = new(StringComparer.OrdinalIgnoreCase);
    public readonly Dictionary<string, FuncDef> Funcs = new(StringComparer.OrdinalIgnoreCase);
    public ColType Lookup(string table, string col)
        => table != null && col != null && Tables.TryGetValue(table, out var t) && t.TryGetValue(col, out var c) ? c : null;
}

sealed class Translator
{
    readonly Catalog cat;
    int expand;
    public Translator(Catalog c) { cat = c; }

    static readonly HashSet<string> TableHints = new(StringComparer.OrdinalIgnoreCase) {
        "NOLOCK","READUNCOMMITTED","READCOMMITTED","ROWLOCK","UPDLOCK","HOLDLOCK","TABLOCK","TABLOCKX","PAGLOCK","READPAST","XLOCK","NOWAIT","SERIALIZABLE","REPEATABLEREAD" };
    static readonly HashSet<string> JoinWords = new(StringComparer.OrdinalIgnoreCase) { "JOIN", "INNER", "LEFT", "RIGHT", "FULL", "CROSS" };
    static readonly HashSet<string> FromEnd = new(StringComparer.OrdinalIgnoreCase) {
        "WHERE","GROUP","ORDER","HAVING","UNION","EXCEPT","INTERSECT","LIMIT","OPTION","FOR","SELECT","INSERT","UPDATE","DELETE","SET","INTO","VALUES" };

    // ------------------------------------------------------------ entry points
    public List<string> Hints; // declared types of the outer SELECT's expression columns, where the expression tells it

    public string Statement(List<N> toks, string kind)
    {
        Hints = null;
        var seq = Process(toks);
        if (kind == "UPDATE") seq = UpdateFrom(seq);
        else if (kind == "DELETE") seq = DeleteFrom(seq);
        else if (kind == "INSERT")
        {
            if (seq.Count > 1 && !seq[1].Is("INTO")) seq.Insert(1, new N(K.Word, "INTO"));
            int g = 3;
            while (g + 1 < seq.Count && seq[g].IsOp(".")) g += 2;
            if (g < seq.Count && seq[g].K == K.Group && !(seq[g].C.Count > 0 && seq[g].C[0].Is("SELECT"))) g++;
            if (g < seq.Count && seq[g].K == K.Group && seq[g].C.Count > 0 && seq[g].C[0].Is("SELECT"))
            { var inner = seq[g].C; seq.RemoveAt(g); seq.InsertRange(g, inner); } // INSERT ... (SELECT ...)
        }
        else if (kind == "SELECT") NameColumns(seq);
        return Sql.Emit(seq);
    }

    public string Expr(List<N> toks) => Sql.Emit(Process(toks));

    public List<N> Process(List<N> input)
    {
        var seq = Pre(input);
        foreach (var x in seq)
            if ((x.K == K.Group || x.K == K.Case) && x.C != null) x.C = Process(x.C);
        seq = Functions(seq);
        Top(seq);
        Bits(seq);
        ParamNumbers(seq);
        seq = Chains(seq);
        seq = Joins(seq);
        return seq;
    }

    // ------------------------------------------------------------ dbo., table functions, hints, collations
    List<N> Pre(List<N> seq)
    {
        var r = new List<N>();
        for (int i = 0; i < seq.Count; i++)
        {
            var x = seq[i];
            if (x.IsName && x.T.Equals("dbo", StringComparison.OrdinalIgnoreCase) && i + 2 < seq.Count && seq[i + 1].IsOp(".") && seq[i + 2].IsName) { i++; continue; }
            if (x.IsName && i + 1 < seq.Count && seq[i + 1].K == K.Group && cat.Funcs.TryGetValue(x.T, out var fd) && (r.Count == 0 || !r[^1].IsOp(".")))
            {
                // User functions may nest only 20 levels here, while SQL Server allows 32.
                if (++expand > 20) throw new SqlError("Maximum function nesting level exceeded.");
                var args = Sql.Split(seq[i + 1].C, a => a.IsOp(","));
                if (seq[i + 1].C.Count == 0) args.Clear();
                if (args.Count != fd.Params.Count) throw new SqlError($"An insufficient number of arguments were supplied for the procedure or function {fd.Name}.");
                // Functions are inlined: each parameter reference is replaced by a copy of the
                // argument's tokens. An argument used twice in the body is therefore evaluated
                // twice, whereas a SQL Server function call evaluates its arguments once.
                var body = Subst(Sql.Parse(fd.Body), fd.Params, args);
                r.Add(new N(K.Group, null, body));
                expand--;
                i++;
                var nx = i + 1 < seq.Count ? seq[i + 1] : null;
                bool alias = nx != null && (nx.K == K.QId || nx.Is("AS") || (nx.K == K.Word && !Sql.IsKeyword(nx.T)));
                if (!alias) r.Add(new N(K.QId, fd.Name));
                continue;
            }
            // Table hints are removed, so locking hints such as NOLOCK or UPDLOCK have no effect
            // here, unlike in SQL Server.
            if (x.Is("WITH") && i + 1 < seq.Count && seq[i + 1].K == K.Group && seq[i + 1].C.Count > 0 && seq[i + 1].C.All(h => h.IsOp(",") || (h.K == K.Word && TableHints.Contains(h.T)))) { i++; continue; }
            if (x.K == K.Group && x.C.Count == 1 && x.C[0].K == K.Word && TableHints.Contains(x.C[0].T) && r.Count > 0 && r[^1].IsName) continue;
            if (x.Is("COLLATE") && i + 1 < seq.Count && seq[i + 1].IsName)
            {
                // Only case sensitivity survives a COLLATE: a name containing _CS or _BIN becomes
                // BINARY and every other name becomes TSQL_CI. Other aspects of the named
                // collation, such as accent sensitivity, are not kept.
                r.Add(x); r.Add(new N(K.Word, seq[i + 1].T.Contains("_CS", StringComparison.OrdinalIgnoreCase) || seq[i + 1].T.Contains("_BIN", StringComparison.OrdinalIgnoreCase) ? "BINARY" : "TSQL_CI"));
                i++; continue;
            }
            r.Add(x);
        }
        return r;
    }

    static List<N> Subst(List<N> seq, List<string> names, List<List<N>> args)
    {
        var r = new List<N>();
        foreach (var x in seq)
        {
            int k = x.K == K.Param ? names.FindIndex(p => p.Equals(x.T, StringComparison.OrdinalIgnoreCase)) : -1;
            if (k >= 0) r.Add(new N(K.Group, null, new List<N>(args[k])));
            else if (x.C != null) r.Add(new N(x.K, x.T, Subst(x.C, names, args)));
            else r.Add(x);
        }
        return r;
    }

    // ------------------------------------------------------------ built-in functions
    static N Call(string name, params List<N>[] args)
    {
        var c = new List<N>();
        foreach (var a in args) { if (c.Count > 0) c.Add(new N(K.Op, ",")); c.AddRange(a); }
        return new N(K.Raw, name + "(" + Sql.Emit(c) + ")");
    }
    static List<N> L(params N[] x) => x.ToList();
    static N S(string s) => new N(K.Str, s);

    List<N> Functions(List<N> seq)
    {
        var r = new List<N>();
        for (int i = 0; i < seq.Count; i++)
        {
            var x = seq[i];
            // @@IDENTITY maps to the same call as SCOPE_IDENTITY. In SQL Server, @@IDENTITY also
            // sees identity values generated by triggers in other scopes.
            if (x.K == K.Param && x.T.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase)) { r.Add(new N(K.Raw, "tsql_scope_identity()")); continue; }
            // @@ROWCOUNT becomes SQLite's changes(), which counts only rows changed by the last
            // INSERT, UPDATE or DELETE. In SQL Server it also counts the rows returned by a
            // SELECT.
            if (x.K == K.Param && x.T.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase)) { r.Add(new N(K.Raw, "changes()")); continue; }
            if (x.Is("CURRENT_TIMESTAMP")) { r.Add(new N(K.Raw, "tsql_getdate()")); continue; }
            bool call = x.K == K.Word && i + 1 < seq.Count && seq[i + 1].K == K.Group && (r.Count == 0 || !r[^1].IsOp("."));
            if (!call) { r.Add(x); continue; }
            var g = seq[i + 1].C;
            var a = Sql.Split(g, t => t.IsOp(","));
            if (g.Count == 0) a.Clear();
            string nm = x.T.ToLowerInvariant();
            N rep = null;
            switch (nm)
            {
                case "isnull": rep = Call("ifnull", a.ToArray()); break;
                // SYSDATETIME maps to the same call as GETDATE, and both get the column hint
                // datetime, whereas SQL Server returns SYSDATETIME as datetime2.
                case "getdate": case "getutcdate": case "sysdatetime": rep = new N(K.Raw, nm == "getutcdate" ? "tsql_getutcdate()" : "tsql_getdate()"); break;
                case "newid": rep = new N(K.Raw, "tsql_newid()"); break;
                case "scope_identity": rep = new N(K.Raw, "tsql_scope_identity()"); break;
                // DATALENGTH becomes SQLite's length(), which counts the characters of a text
                // value. SQL Server's DATALENGTH counts bytes, two per nvarchar character.
                case "len": case "datalength": rep = Call(nm == "len" ? "tsql_len" : "length", a.ToArray()); break;
                case "left": case "right": case "day": case "month": case "year": case "charindex": case "space": case "replicate": case "isnumeric": case "str":
                    rep = Call("tsql_" + nm, a.ToArray()); break;
                case "substring": rep = Call("substr", a.ToArray()); break;
                case "ceiling": rep = Call("ceil", a.ToArray()); break;
                case "datepart": case "datename": case "dateadd": case "datediff":
                    if (a.Count < 2) throw new SqlError($"The {nm} function requires 2 or 3 arguments.");
                    a[0] = L(S(Sql.Emit(a[0]).Trim('\'', '"')));
                    rep = Call("tsql_" + nm, a.ToArray()); break;
                case "convert":
                    if (a.Count < 2) throw new SqlError("The convert function requires 2 to 3 arguments.");
                    a[0] = L(S(Sql.Emit(a[0])));
                    rep = Call("tsql_convert", a.ToArray()); break;
                case "cast":
                {
                    int k = g.FindLastIndex(t => t.Is("AS"));
                    if (k < 0) throw new SqlError("Incorrect syntax near 'CAST'.");
                    rep = Call("tsql_convert", L(S(Sql.Emit(g.GetRange(k + 1, g.Count - k - 1)))), g.GetRange(0, k)); break;
                }
                case "ident_current":
                {
                    if (a.Count != 1 || a[0].Count != 1 || a[0][0].K != K.Str) throw new SqlError("IDENT_CURRENT takes a table name literal.");
                    var t = a[0][0].T; if (t.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase)) t = t[4..];
                    t = t.Trim('[', ']');
                    long seed = cat.Seed.TryGetValue(t, out var sd) ? sd : 1;
                    rep = new N(K.Raw, $"ifnull((SELECT seq FROM sqlite_sequence WHERE name = '{t.Replace("'", "''")}' COLLATE NOCASE), {seed})"); break;
                }
            }
            if (rep == null) { r.Add(x); continue; }
            r.Add(rep); i++;
        }
        return r;
    }

    // ------------------------------------------------------------ TOP n -> LIMIT n
    static void Top(List<N> seq)
    {
        for (int i = 0; i < seq.Count; i++)
        {
            if (!seq[i].Is("SELECT")) continue;
            int j = i + 1;
            if (j < seq.Count && (seq[j].Is("DISTINCT") || seq[j].Is("ALL"))) j++;
            if (j + 1 >= seq.Count || !seq[j].Is("TOP")) continue;
            var v = seq[j + 1];
            int cnt = 2;
            bool pct = j + 2 < seq.Count && seq[j + 2].Is("PERCENT");
            if (pct) cnt++;
            if (j + cnt < seq.Count && seq[j + cnt].Is("WITH") && j + cnt + 1 < seq.Count && seq[j + cnt + 1].Is("TIES")) cnt += 2;
            // PERCENT and WITH TIES are dropped. TOP n PERCENT gets no limit at all, and TOP n
            // WITH TIES stops at exactly n rows, whereas SQL Server returns that share of the rows
            // or also includes the tied rows.
            seq.RemoveRange(j, cnt);
            if (!pct)
            {
                int end = seq.Count;
                for (int k = j; k < seq.Count; k++) if (seq[k].Is("UNION") || seq[k].Is("EXCEPT") || seq[k].Is("INTERSECT")) { end = k; break; }
                seq.Insert(end, new N(K.Word, "LIMIT")); seq.Insert(end + 1, v);
            }
        }
    }

    // ------------------------------------------------------------ 'True'/'False' compared with a bit column
    static void Bits(List<N> seq)
    {
        static bool Cmp(N n) => n.IsOp("=") || n.IsOp("<>") || n.IsOp("!=");
        for (int i = 0; i < seq.Count; i++)
        {
            var x = seq[i];
            if (x.K != K.Str || !(x.T.Equals("true", StringComparison.OrdinalIgnoreCase) || x.T.Equals("false", StringComparison.OrdinalIgnoreCase))) continue;
            bool left = i >= 2 && Cmp(seq[i - 1]) && seq[i - 2].K != K.Param && seq[i - 2].K != K.Str;
            bool right = i + 2 < seq.Count && Cmp(seq[i + 1]) && seq[i + 2].K != K.Param && seq[i + 2].K != K.Str;
            if (left || right) seq[i] = new N(K.Num, x.T.Equals("true", StringComparison.OrdinalIgnoreCase) ? "1" : "0");
        }
    }

    // ------------------------------------------------------------ a parameter compared with a number: T-SQL converts a string parameter to a number
    static void ParamNumbers(List<N> seq)
    {
        static bool Cmp(N n) => n.K == K.Op && n.T is "=" or "<>" or "!=" or "<" or ">" or "<=" or ">=";
        static bool Num(List<N> s, int i) => i < s.Count && (s[i].K == K.Num || (s[i].IsOp("-") && i + 1 < s.Count && s[i + 1].K == K.Num));
        for (int i = 0; i < seq.Count; i++)
            if (seq[i].K == K.Param && !seq[i].T.StartsWith("@@") && ((i + 2 < seq.Count && Cmp(seq[i + 1]) && Num(seq, i + 2)) || (i >= 2 && Cmp(seq[i - 1]) && seq[i - 2].K == K.Num)))
                seq[i] = new N(K.Raw, "CAST(" + Sql.Emit(new List<N> { seq[i] }) + " AS NUMERIC)");
    }

    // ------------------------------------------------------------ + and - : concatenation, date arithmetic, numbers
    static bool AtomStart(N x) => x.K is K.Num or K.Str or K.Param or K.Group or K.Case or K.Raw or K.QId
        || (x.K == K.Word && (!Sql.IsKeyword(x.T) || x.Is("NULL")));

    static int Primary(List<N> s, int j)
    {
        while (j < s.Count && (s[j].IsOp("-") || s[j].IsOp("+") || s[j].IsOp("~"))) j++;
        if (j >= s.Count || !AtomStart(s[j])) return -1;
        if (s[j].IsName && !s[j].Is("NULL"))
        {
            bool word = s[j].K == K.Word; j++;
            while (j + 1 < s.Count && s[j].IsOp(".") && s[j + 1].IsName) { word = s[j + 1].K == K.Word; j += 2; }
            if (word && j < s.Count && s[j].K == K.Group) j++;
            return j;
        }
        return j + 1;
    }

    static int Term(List<N> s, int j)
    {
        j = Primary(s, j);
        while (j > 0 && j < s.Count && (s[j].IsOp("*") || s[j].IsOp("/") || s[j].IsOp("%")))
        {
            int k = Primary(s, j + 1);
            if (k < 0) break;
            j = k;
        }
        return j;
    }

    static List<N> Chains(List<N> s)
    {
        var r = new List<N>();
        int i = 0;
        while (i < s.Count)
        {
            bool start = AtomStart(s[i]) || ((s[i].IsOp("-") || s[i].IsOp("+")) && (r.Count == 0 || r[^1].K == K.Op || (r[^1].K == K.Word && Sql.IsKeyword(r[^1].T))));
            int e = start ? Term(s, i) : -1;
            if (e < 0) { r.Add(s[i]); i++; continue; }
            var acc = s.GetRange(i, e - i);
            bool changed = false;
            while (e < s.Count && (s[e].IsOp("+") || s[e].IsOp("-")))
            {
                int k = Term(s, e + 1);
                if (k < 0) break;
                acc = L(Call(s[e].T == "+" ? "tsql_add" : "tsql_sub", acc, s.GetRange(e + 1, k - e - 1)));
                changed = true;
                e = k;
            }
            if (!changed) acc = s.GetRange(i, e - i);
            r.AddRange(acc);
            i = e;
        }
        return r;
    }

    // ------------------------------------------------------------ FROM clause: nested joins get parentheses
    List<N> Joins(List<N> s)
    {
        int f = s.FindIndex(x => x.Is("FROM"));
        if (f < 0) return s;
        var r = s.GetRange(0, f + 1);
        int i = f + 1;
        while (i < s.Count)
        {
            r.AddRange(TableSource(s, ref i, false));
            if (i < s.Count && s[i].IsOp(",")) { r.Add(s[i++]); continue; }
            break;
        }
        var rest = s.GetRange(i, s.Count - i);
        // a later FROM at this level (e.g. in a UNION branch)
        int u = rest.FindIndex(x => x.Is("SELECT"));
        if (u >= 0) rest = rest.GetRange(0, u).Concat(Joins(rest.GetRange(u, rest.Count - u))).ToList();
        r.AddRange(rest);
        return r;
    }

    static bool IsJoinStart(List<N> s, int i) => i < s.Count && s[i].K == K.Word && JoinWords.Contains(s[i].T) && !(i + 1 < s.Count && s[i + 1].K == K.Group && (s[i].Is("LEFT") || s[i].Is("RIGHT")));
    static bool FromStop(List<N> s, int i) => i >= s.Count || s[i].IsOp(",") || s[i].IsOp(";") || (s[i].K == K.Word && (FromEnd.Contains(s[i].T) || s[i].Is("ON"))) || IsJoinStart(s, i);

    List<N> TableSource(List<N> s, ref int i, bool nested)
    {
        var left = PrimarySource(s, ref i);
        bool joined = false;
        while (IsJoinStart(s, i))
        {
            var op = new List<N>();
            bool cross = s[i].Is("CROSS");
            while (i < s.Count && !s[i].Is("JOIN")) op.Add(s[i++]);
            if (i >= s.Count) throw new SqlError("Incorrect syntax near '" + Sql.Emit(op) + "'.");
            op.Add(s[i++]);
            var right = cross ? PrimarySource(s, ref i) : TableSource(s, ref i, true);
            left.AddRange(op);
            left.AddRange(right);
            if (!cross)
            {
                if (i >= s.Count || !s[i].Is("ON")) throw new SqlError("Incorrect syntax: JOIN without ON.");
                left.Add(s[i++]);
                while (!FromStop(s, i)) left.Add(s[i++]);
            }
            joined = true;
        }
        if (nested && joined) return L(new N(K.Group, null, left));
        return left;
    }

    static List<N> PrimarySource(List<N> s, ref int i)
    {
        var r = new List<N>();
        if (i >= s.Count) throw new SqlError("Incorrect syntax near the end of FROM.");
        if (s[i].K == K.Group || s[i].K == K.Raw) r.Add(s[i++]);
        else if (s[i].IsName)
        {
            r.Add(s[i++]);
            while (i + 1 < s.Count && s[i].IsOp(".") && s[i + 1].IsName) { r.Add(s[i++]); r.Add(s[i++]); }
            if (i < s.Count && s[i].K == K.Group) r.Add(s[i++]);
        }
        else throw new SqlError("Incorrect syntax near '" + s[i] + "'.");
        if (i < s.Count && s[i].Is("AS")) r.Add(s[i++]);
        if (i < s.Count && (s[i].K == K.QId || s[i].K == K.Str || (s[i].K == K.Word && !Sql.IsKeyword(s[i].T) && !s[i].Is("ON")))) r.Add(s[i++]);
        return r;
    }

    // ------------------------------------------------------------ UPDATE ... SET ... FROM ... / DELETE ... FROM ...
    static int Find(List<N> s, string w, int from) { for (int i = from; i < s.Count; i++) if (s[i].Is(w)) return i; return -1; }

    static string RealTable(List<N> from, string target)
    {
        for (int i = 0; i < from.Count; i++)
            if (from[i].IsName && from[i].T.Equals(target, StringComparison.OrdinalIgnoreCase) && i > 0)
            {
                int j = i - 1;
                if (from[j].Is("AS")) j--;
                if (j >= 0 && from[j].IsName && !Sql.IsKeyword(from[j].T) && !(j > 0 && from[j - 1].IsOp("."))) return from[j].T;
            }
        return target;
    }

    static string Q(string name) => "\"" + name.Replace("\"", "\"\"") + "\"";

    List<N> UpdateFrom(List<N> s)
    {
        int st = Find(s, "SET", 1);
        if (st < 0) throw new SqlError("Incorrect syntax near 'UPDATE'.");
        int f = Find(s, "FROM", st);
        var target = s.GetRange(1, st - 1);
        string tname = target[^1].T;
        int w = f < 0 ? Find(s, "WHERE", st) : Find(s, "WHERE", f);
        int setEnd = f >= 0 ? f : w >= 0 ? w : s.Count;
        var sets = Sql.Split(s.GetRange(st + 1, setEnd - st - 1), x => x.IsOp(","));
        var cols = new List<string>(); var exprs = new List<List<N>>();
        foreach (var a in sets)
        {
            int eq = a.FindIndex(x => x.IsOp("="));
            if (eq < 1) throw new SqlError("Incorrect syntax near 'SET'.");
            cols.Add(a[eq - 1].T); exprs.Add(a.GetRange(eq + 1, a.Count - eq - 1));
        }
        if (f < 0)
        {
            var txt = "UPDATE " + Sql.Emit(target) + " SET " + string.Join(", ", cols.Select((c, k) => Q(c) + " = " + Sql.Emit(exprs[k])));
            if (w >= 0) txt += " " + Sql.Emit(s.GetRange(w, s.Count - w));
            return L(new N(K.Raw, txt));
        }
        var from = s.GetRange(f + 1, (w >= 0 ? w : s.Count) - f - 1);
        string real = RealTable(from, tname);
        if (!from.Any(x => x.IsName && x.T.Equals(tname, StringComparison.OrdinalIgnoreCase)))
        {   // target not repeated in FROM: SQLite's UPDATE ... FROM means the same
            var txt = "UPDATE " + Sql.Emit(target) + " SET " + string.Join(", ", cols.Select((c, k) => Q(c) + " = " + Sql.Emit(exprs[k])))
                + " FROM " + Sql.Emit(from) + (w >= 0 ? " " + Sql.Emit(s.GetRange(w, s.Count - w)) : "");
            return L(new N(K.Raw, txt));
        }
        var sub = "SELECT " + Q(tname) + ".rowid AS \"__rid\"" + string.Concat(exprs.Select((e, k) => ", " + Sql.Emit(e) + " AS \"__c" + k + "\""))
            + " FROM " + Sql.Emit(from) + (w >= 0 ? " " + Sql.Emit(s.GetRange(w, s.Count - w)) : "");
        var t2 = "UPDATE " + Q(real) + " SET " + string.Join(", ", cols.Select((c, k) => Q(c) + " = \"__u\".\"__c" + k + "\""))
            + " FROM (" + sub + ") AS \"__u\" WHERE " + Q(real) + ".rowid = \"__u\".\"__rid\"";
        return L(new N(K.Raw, t2));
    }

    static List<N> DeleteFrom(List<N> s)
    {
        int i = 1;
        if (i < s.Count && s[i].Is("FROM")) i++;
        int ts = i;
        while (i < s.Count && !s[i].Is("FROM") && !s[i].Is("WHERE")) i++;
        var target = s.GetRange(ts, i - ts);
        if (i < s.Count && s[i].Is("FROM"))
        {
            int w = Find(s, "WHERE", i);
            var from = s.GetRange(i + 1, (w >= 0 ? w : s.Count) - i - 1);
            string tname = target[^1].T, real = RealTable(from, tname);
            return L(new N(K.Raw, "DELETE FROM " + Q(real) + " WHERE rowid IN (SELECT " + Q(tname) + ".rowid FROM " + Sql.Emit(from)
                + (w >= 0 ? " " + Sql.Emit(s.GetRange(w, s.Count - w)) : "") + ")"));
        }
        var r = L(new N(K.Word, "DELETE"), new N(K.Word, "FROM"));
        r.AddRange(s.GetRange(ts, s.Count - ts));
        return r;
    }

    // ------------------------------------------------------------ SQL Server leaves expression columns without alias unnamed
    static string Hint(List<N> item)
    {
        if (item.Count >= 2 && item[^2].Is("AS")) item = item.GetRange(0, item.Count - 2);
        else if (item.Count >= 2 && (item[^1].IsName || item[^1].K == K.Str) && item[^2].K != K.Op) item = item.GetRange(0, item.Count - 1);
        if (item.Count != 1) return null;
        var x = item[0];
        if (x.K == K.Param) return x.T.ToLowerInvariant();
        if (x.K != K.Raw) return null;
        if (x.T == "tsql_scope_identity()" || x.T.StartsWith("ifnull((SELECT seq FROM sqlite_sequence")) return "decimal(38,0)";
        if (x.T == "tsql_getdate()" || x.T == "tsql_getutcdate()") return "datetime";
        if (x.T == "tsql_newid()") return "uniqueidentifier";
        if (x.T.StartsWith("tsql_convert('")) { int e = x.T.IndexOf('\'', 14); return e > 14 ? x.T[14..e] : null; }
        return null;
    }

    void NameColumns(List<N> s)
    {
        if (s.Count == 0 || !s[0].Is("SELECT")) return;
        int i = 1;
        if (i < s.Count && (s[i].Is("DISTINCT") || s[i].Is("ALL"))) i++;
        int end = i;
        while (end < s.Count && !(s[end].K == K.Word && (s[end].Is("FROM") || s[end].Is("INTO") || s[end].Is("WHERE") || s[end].Is("UNION") || s[end].Is("ORDER")
            || s[end].Is("GROUP") || s[end].Is("LIMIT") || s[end].Is("EXCEPT") || s[end].Is("INTERSECT") || s[end].Is("HAVING")))) end++;
        var inserts = new List<int>();
        var hints = new List<string>();
        bool anyStar = false;
        int st = i;
        for (int k = i; k <= end; k++)
        {
            if (k < end && !s[k].IsOp(",")) continue;
            var item = s.GetRange(st, k - st);
            bool star = item.Count > 0 && item[^1].IsOp("*");
            bool colref = item.Count > 0 && item.Where((x, n) => n % 2 == 0 ? x.IsName : x.IsOp(".")).Count() == item.Count && item.Count % 2 == 1;
            bool alias = item.Count >= 2 && (item[^1].IsName || item[^1].K == K.Str) && item[^2].K != K.Op;
            if (item.Count > 0 && !star && !colref && !alias) inserts.Add(k);
            anyStar |= star;
            hints.Add(Hint(item));
            st = k + 1;
        }
        if (!anyStar) Hints = hints;
        for (int n = inserts.Count - 1; n >= 0; n--) { s.Insert(inserts[n], new N(K.QId, "")); s.Insert(inserts[n], new N(K.Word, "AS")); }
    }
}
